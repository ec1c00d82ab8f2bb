Option Strict Off
Option Explicit On
''' <summary>
''' Sums six numeric entries into three weighted totals, writes them to the main window's result
''' fields, then closes. A shared default instance is kept: GetInstance builds one on demand, and
''' the constructor adopts itself as the default while GetInstance is constructing it or when this
''' type declares the entry point. The click handler always ends by refreshing results, even after
''' an error.
''' </summary>
Friend NotInheritable Class RateCalculatorForm
	Inherits System.Windows.Forms.Form

	Private Shared m_vb6FormDefInstance As RateCalculatorForm
	''' <summary>
	''' True only around the constructor call in GetInstance, so the new form registers itself as
	''' the default instance.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub

	Public Shared Function GetInstance() As RateCalculatorForm
		' A disposed default is replaced, so callers never get back a closed form.
		If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
			m_InitializingDefInstance = True
			m_vb6FormDefInstance = New RateCalculatorForm()
			m_InitializingDefInstance = False
		End If
		Return m_vb6FormDefInstance
	End Function

	Public Shared Sub SetInstance(ByVal Value As RateCalculatorForm)
		m_vb6FormDefInstance = Value
	End Sub

	Private Sub ActionButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ActionButton.Click
		' Any run-time error jumps to khg, skipping the outputs and the close but still refreshing
		' results. For example, text like 12x passes the Val test but fails the multiplication.
		On Error GoTo khg
		Dim ge, ge_den, ge_phot As Double
		ge = 0 : ge_den = 0 : ge_phot = 0
		''uran
		If Val(InputBox0.Text) > 0 Then
			ge = InputBox0.Text * 0.013 + ge
			ge_den = InputBox0.Text * 0.184 + ge_den
			ge_phot = InputBox0.Text * 0.0445 + ge_phot
		End If
		''torii
		If Val(InputBox1.Text) > 0 Then
			ge = InputBox1.Text * 0.012 + ge
			ge_den = InputBox1.Text * 0.192 + ge_den
			ge_phot = InputBox1.Text * 0.046 + ge_phot
		End If
		''xayri
		If Val(InputBox2.Text) > 0 Then
			ge = InputBox2.Text * 0.007 + ge
			ge_den = InputBox2.Text * 0.154 + ge_den
			ge_phot = InputBox2.Text * 0.031 + ge_phot
		End If
		'' 'barium
		If Val(InputBox3.Text) > 0 Then
			ge = InputBox3.Text * 0.011 + ge
			ge_den = InputBox3.Text * 0.154 + ge_den
			ge_phot = InputBox3.Text * 0.037 + ge_phot
		End If
		'' 'strontzi
		If Val(InputBox4.Text) > 0 Then
			ge = InputBox4.Text * 0.011 + ge
			ge_den = InputBox4.Text * 0.154 + ge_den
			ge_phot = InputBox4.Text * 0.036 + ge_phot
		End If
		'' 'calci
		If Val(InputBox5.Text) > 0 Then
			ge = InputBox5.Text * 0.011 + ge
			ge_den = InputBox5.Text * 0.154 + ge_den
			ge_phot = InputBox5.Text * 0.036 + ge_phot
		End If
		WindowsApplication4.MainForm.DefInstance.GetInitialYValue().Text = CStr(ge)
		WindowsApplication4.MainForm.DefInstance.GetLabel30().Text = CStr(ge_den)
		WindowsApplication4.MainForm.DefInstance.GetLabel06().Text = CStr(ge_phot)
		' Closes the shared default instance rather than Me, creating one first if none exists.
		RateCalculatorForm.GetInstance().Close()
khg: ApplicationHelper.ReportError()

	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		RateCalculatorForm.GetInstance().Close()
	End Sub

	Private Sub InputBox5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles InputBox5.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			' Matches every printable character except the digits 48 to 57. The key still goes
			' into the box; only the reminder is shown.
			Case 47, 46, 32 To 45, 58 To 126
				Calculator.ShowHelpReminder()
		End Select
		' KeyAscii is never reassigned, so this suppresses only a NUL key press.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
