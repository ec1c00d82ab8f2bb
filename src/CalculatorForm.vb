Option Strict Off
Option Explicit On
''' <summary>
''' Reads two quantities from the text boxes, turns them into three figures and writes those into
''' labels on the main window's shared instance. A shared default instance lets other code reach the
''' dialog through GetInstance, and its Exit button closes whatever instance that returns.
''' </summary>
Friend Class CalculatorForm
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()
		' Only the first instance can become the default: the one GetInstance is building, or one
		' whose type declares the program's entry point.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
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
	Private Shared m_vb6FormDefInstance As CalculatorForm
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Function GetInstance() As CalculatorForm
		' A disposed default is replaced, so callers never get a closed form.
		If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
			m_InitializingDefInstance = True
			m_vb6FormDefInstance = New CalculatorForm
			m_InitializingDefInstance = False
		End If
		GetInstance = m_vb6FormDefInstance
	End Function
	Public Shared Sub SetDefaultInstance(ByVal Value As CalculatorForm)
		m_vb6FormDefInstance = Value
	End Sub
#End Region 
	
    Private Sub CalculateButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CalculateButton.Click
        ' If any step fails, the label writes are skipped, but the jump still reaches ReportError.
        On Error GoTo L0
        Dim euro As Double
        Dim time_peak As Double
        Dim peak As Double
        euro = 0
        time_peak = 0
        peak = 0

        ' Val gives 0 for blank or non-numeric text, so that box is skipped. For example, 10 and
        ' 20 give euro 0.3 + 0.6 = 0.9, and time_peak 5.4 is reset to 0 by the second box.
        If Val(FirstValueBox.Text) > 0 Then
            euro = (FirstValueBox.Text * 0.03) + euro
            time_peak = (FirstValueBox.Text * 0.54) + time_peak
            peak = 0
        End If
        If Val(SecondValueBox.Text) > 0 Then
            euro = (SecondValueBox.Text * 0.03) + euro
            time_peak = 0
            peak = 0
        End If

        WindowsApplication4.MainForm.DefInstance.Label322.Text = euro
        WindowsApplication4.MainForm.DefInstance.Label08.Text = time_peak
        WindowsApplication4.MainForm.DefInstance.Label10.Text = peak
L0:
        ApplicationHelper.ReportError()
    End Sub
	
	Private Sub ExitButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ExitButton.Click
		GetInstance().Close()
	End Sub
	
	Private Sub SecondValueBox_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles SecondValueBox.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			' This list covers printable characters other than the digits 48 to 57.
			Case 47, 46, 32 To 45, 58 To 126
				Calculator.ShowHelpReminder()
		End Select

		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
