Option Strict Off
Option Explicit On
Partial Friend NotInheritable Class ConverterForm
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As ConverterForm
	''' <summary>
	''' True only while GetInstance builds a new form, so the constructor takes that object as the
	''' default instance.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any exception from the entry-point lookup is swallowed, and no default instance
				' is set.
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
	'UPGRADE_INFO (#0150): This is a generated code.
	Public Shared Function GetInstance() As ConverterForm
		' A form that was closed and disposed earlier is replaced by a new one, not returned.
		If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
			m_InitializingDefInstance = True
			m_vb6FormDefInstance = New ConverterForm
			m_InitializingDefInstance = False
		End If
		Return m_vb6FormDefInstance
	End Function
	'UPGRADE_INFO (#0009): Form was converted to a class but must maintain single instance behavior.
	Public Shared Sub SetInstance(ByVal Val As ConverterForm)
		m_vb6FormDefInstance = Val
	End Sub
#End Region 
    Private Sub CalculateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateButton.Click
        On Error GoTo Err_CalculateButton_Click
        Dim result As Double
        result = 0

        ' Val skips empty or non-numeric boxes. A box that counts has its text converted
        ' implicitly, so "2" adds 2 * 18.42 = 36.84.
        If Val(FirstInputBox.Text) > 0 Then result = result + FirstInputBox.Text * 18.42
        If Val(FourthInputBox.Text) > 0 Then result = result + FourthInputBox.Text * 12.14
        If Val(SecondInputBox.Text) > 0 Then result = result + SecondInputBox.Text * 22.19
        If Val(ThirdInputBox.Text) > 0 Then result = result + ThirdInputBox.Text * 25.96

        ' The sum is written unformatted to the main form's InitialYValue slot.
        WindowsApplication4.MainForm.DefInstance.GetInitialYValue().Text = CStr(result)
        GetInstance().Close()
' Runtime errors above, such as a failed implicit conversion, jump here.
Err_CalculateButton_Click:
        ApplicationHelper.ReportError()
    End Sub
End Class
