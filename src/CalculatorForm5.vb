Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Friend NotInheritable Class CalculatorForm5
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Shared default instance, handed out by GetDefaultInstance and closed by the handlers below.
	''' </summary>
	Private Shared m_vb6FormDefInstance As CalculatorForm5
	Private Shared m_InitializingDefInstance As Boolean
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' The flag is true only while GetDefaultInstance runs its own New, so that instance
			' registers itself.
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
#End Region 
	Public Shared Function GetDefaultInstance() As CalculatorForm5
		' A closed form is disposed, so the next call builds a fresh form with empty boxes.
		If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
			m_InitializingDefInstance = True
			m_vb6FormDefInstance = New CalculatorForm5()
			m_InitializingDefInstance = False
		End If
		GetDefaultInstance = m_vb6FormDefInstance
	End Function
	Public Shared Sub SetDefaultInstance(ByVal Value As CalculatorForm5)
		m_vb6FormDefInstance = Value
	End Sub
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComputeButton.Click
		' A failed CDbl jumps to label 100. The success path also falls through after Close, so ReportError
		' runs either way.
		On Error GoTo 100 'this is asking the program if there is an error dont quit that form  Just go to wj.
		Dim Nitrogen, Carbon, Iron As Double
		Nitrogen = 0
		Carbon = 0
		Iron = 0
		' Val reads only the leading number and gives 0 for blank text, so empty boxes are
		' skipped. Text like "3a" passes here as 3, but CDbl then fails and jumps to 100. Example:
		' AmountBox1 = 10 adds 0.31, 0.95 and 0.28.
		If Val(AmountBox1.Text) > 0 Then
			Nitrogen = CDbl(AmountBox1.Text) * 0.031 + Nitrogen
			Carbon = CDbl(AmountBox1.Text) * 0.095 + Carbon
			Iron = CDbl(AmountBox1.Text) * 0.028 + Iron
		End If
		If Val(AmountBox2.Text) > 0 Then
			Nitrogen = CDbl(AmountBox2.Text) * 0.031 + Nitrogen
			' This is the only negative weight, so AmountBox2 lowers Carbon; 10 subtracts 1.35.
			Carbon = CDbl(AmountBox2.Text) * -0.135 + Carbon
			Iron = CDbl(AmountBox2.Text) * 0.037 + Iron
		End If
		If Val(AmountBox3.Text) > 0 Then
			Nitrogen = CDbl(AmountBox3.Text) * 0.024 + Nitrogen
			Carbon = CDbl(AmountBox3.Text) * 0.09 + Carbon
			Iron = CDbl(AmountBox3.Text) * 0.027 + Iron
		End If
		If Val(AmountBox4.Text) > 0 Then
			Nitrogen = CDbl(AmountBox4.Text) * 0.014 + Nitrogen
			Carbon = CDbl(AmountBox4.Text) * 0.17 + Carbon
			Iron = CDbl(AmountBox4.Text) * 0.042 + Iron
		End If
		If Val(AmountBox5.Text) > 0 Then
			Nitrogen = CDbl(AmountBox5.Text) * 0.007 + Nitrogen
			Carbon = CDbl(AmountBox5.Text) * 0.013 + Carbon
			Iron = CDbl(AmountBox5.Text) * 0.032 + Iron
		End If
		If Val(AmountBox6.Text) > 0 Then
			Nitrogen = CDbl(AmountBox6.Text) * 0.06 + Nitrogen
			Carbon = CDbl(AmountBox6.Text) * 0.36 + Carbon
			Iron = CDbl(AmountBox6.Text) * 0.08 + Iron
		End If
		If Val(AmountBox7.Text) > 0 Then
			Nitrogen = CDbl(AmountBox7.Text) * 0.055 + Nitrogen
			Carbon = CDbl(AmountBox7.Text) * 0.42 + Carbon
			Iron = CDbl(AmountBox7.Text) * 0.078 + Iron
		End If
		' The three totals go to the main window as unformatted CStr text.
		WindowsApplication4.MainForm.DefInstance.GetLabel34().Text = CStr(Nitrogen)
		WindowsApplication4.MainForm.DefInstance.GetLabel362().Text = CStr(Carbon)
		WindowsApplication4.MainForm.DefInstance.GetLabel042().Text = CStr(Iron)
		GetDefaultInstance().Close()
100:
		Call ApplicationHelper.ReportError()
	End Sub
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		GetDefaultInstance().Close()
	End Sub
	Private Sub Text5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles AmountBox7.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			' The ranges cover every printable ASCII code from 32 to 126 except the digits 48 to
			' 57. The key is never blocked, so it still reaches the box.
			Case 47, 46, 32 To 45, 58 To 126
				Call Calculator.ShowHelpReminder()
		End Select
		' KeyAscii is 0 only for a NUL character.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
