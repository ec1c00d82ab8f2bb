Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
''' <summary>
''' The form keeps one shared default instance, which GetDefaultInstance creates on demand or the
''' constructor claims when this form is the program's entry type. Command1's click handler weights
''' five text box values, writes the sum to a label on the main form, and then closes that default
''' instance.
''' </summary>
Friend NotInheritable Class CalculatorForm6

	Public Sub New()
		MyBase.New()
		' The default slot is only filled while it is empty; the flag set by GetDefaultInstance
		' makes the new form claim it directly.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any failure while reading the entry point is swallowed, and the slot stays
				' empty.
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As CalculatorForm6
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Function GetDefaultInstance() As CalculatorForm6
        ' A disposed instance is replaced, so callers get an open form.
        If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
            m_InitializingDefInstance = True
            m_vb6FormDefInstance = New CalculatorForm6()
            m_InitializingDefInstance = False
        End If
        GetDefaultInstance = m_vb6FormDefInstance
    End Function

    Public Shared Sub SetDefaultInstance(ByVal Value As CalculatorForm6)
        m_vb6FormDefInstance = Value
    End Sub
#End Region

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error GoTo ErrHandler

        Dim ticks1 As Double
        ' Val gives 0 for text that is not a number, so such boxes are skipped, as are zero and
        ' negative values; for example, "2" adds 72.02.
        If Val(_comp_con_23.Text) > 0 Then ticks1 = ticks1 + _comp_con_23.Text * 36.01
        If Val(_comp_con_24.Text) > 0 Then ticks1 = ticks1 + _comp_con_24.Text * 25.12
        If Val(_comp_con_25.Text) > 0 Then ticks1 = ticks1 + _comp_con_25.Text * 37.68
        If Val(_comp_con_26.Text) > 0 Then ticks1 = ticks1 + _comp_con_26.Text * 16.75
        If Val(_comp_con_27.Text) > 0 Then ticks1 = ticks1 + _comp_con_27.Text * 36.01

        WindowsApplication4.MainForm.DefInstance.GetLabel35().Text = ticks1

        GetDefaultInstance().Close()


ErrHandler:
        ApplicationHelper.ReportError()
    End Sub
End Class
