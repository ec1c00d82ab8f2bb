Partial Friend NotInheritable Class TotalsForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Collects milligram amounts for ten pesticide groups. On the button click it adds them into
	''' three weighted totals, writes those to three labels on the main form's default instance and
	''' closes the shared instance. The shared defaultInstance slot is filled by the constructor
	''' only while GetInstance is building a form or when this form's type declares the entry point.
	''' FilterKeyPress overwrites that slot directly.
	''' </summary>
	Private Shared defaultInstance As TotalsForm
	Private Shared initializingDefaultInstance As Boolean

	Public Sub New()
		MyBase.New()
		If defaultInstance Is Nothing Then
			If initializingDefaultInstance Then
				defaultInstance = Me
			Else
				Try
					' Any exception from the entry-point lookup is swallowed, which leaves
					' defaultInstance empty.
					If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
						defaultInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub

	Public Shared Function GetInstance() As TotalsForm
		' A closed form that has been disposed is replaced by a new one, so callers never get a
		' disposed form.
		If defaultInstance Is Nothing OrElse defaultInstance.IsDisposed Then
			initializingDefaultInstance = True
			defaultInstance = New TotalsForm()
			initializingDefaultInstance = False
		End If
		Return defaultInstance
	End Function

	Public Shared Sub FilterKeyPress(ByVal instance As TotalsForm)
		defaultInstance = instance
	End Sub

	Private Sub CalculateButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CalculateButton.Click

		On Error GoTo ErrorHandler
		Dim TUALG As Double
		Dim TUD As Double
		Dim TUAZ As Double
		TUALG = 0
		TUD = 0
		TUAZ = 0
		' Val is only the guard; the multiplications below convert the Text itself. Text that Val
		' accepts but the conversion rejects, such as "2x", jumps to ErrorHandler. Example:
		' valueBox0 = "2" adds 0.164 to TUALG, 0.12 to TUD and 0.036 to TUAZ.
		If Val(valueBox0.Text) > 0 Then
			TUALG = (valueBox0.Text * 0.082) + TUALG
			TUD = (valueBox0.Text * 0.06) + TUD
			TUAZ = (valueBox0.Text * 0.018) + TUAZ
		End If
		If Val(valueBox1.Text) > 0 Then
			TUALG = (valueBox1.Text * 0.031) + TUALG
			' This is the only negative factor, so this box lowers TUD.
			TUD = (valueBox1.Text * -0.02) + TUD
			TUAZ = (valueBox1.Text * 0.03) + TUAZ
		End If
		If Val(valueBox2.Text) > 0 Then
			TUALG = (valueBox2.Text * 0.021) + TUALG
			TUD = (valueBox2.Text * 0.16) + TUD
			TUAZ = (valueBox2.Text * 0.02) + TUAZ
		End If
		If Val(valueBox3.Text) > 0 Then
			TUALG = (valueBox3.Text * 0.014) + TUALG
			TUD = (valueBox3.Text * 0.12) + TUD
			TUAZ = (valueBox3.Text * 0.08) + TUAZ
		End If
		If Val(valueBox4.Text) > 0 Then
			TUALG = (valueBox4.Text * 0.04) + TUALG
			TUD = (valueBox4.Text * 0.29) + TUD
			TUAZ = (valueBox4.Text * 0.06) + TUAZ
		End If
		If Val(valueBox5.Text) > 0 Then
			TUALG = (valueBox5.Text * 0.033) + TUALG
			TUD = (valueBox5.Text * 0.2) + TUD
			TUAZ = (valueBox5.Text * 0.05) + TUAZ
		End If
		If Val(valueBox6.Text) > 0 Then
			TUALG = (valueBox6.Text * 0.048) + TUALG
			TUD = (valueBox6.Text * 0.33) + TUD
			TUAZ = (valueBox6.Text * 0.073) + TUAZ
		End If
		If Val(valueBox7.Text) > 0 Then
			TUALG = (valueBox7.Text * 0.085) + TUALG
			TUD = (valueBox7.Text * 0.4) + TUD
			TUAZ = (valueBox7.Text * 0.08) + TUAZ
		End If
		If Val(valueBox8.Text) > 0 Then
			TUALG = (valueBox8.Text * 0.047) + TUALG
			TUD = (valueBox8.Text * 0.47) + TUD
			TUAZ = (valueBox8.Text * 0.08) + TUAZ
		End If
		
		If Val(valueBox9.Text) > 0 Then
			TUALG = (valueBox9.Text * 0.02) + TUALG
			TUD = (valueBox9.Text * 0.12) + TUD
			TUAZ = (valueBox9.Text * 0.011) + TUAZ
		End If
		
		WindowsApplication4.MainForm.DefInstance.GetLabel35().Text = TUALG
		WindowsApplication4.MainForm.DefInstance.GetLabel372().Text = TUD
		WindowsApplication4.MainForm.DefInstance.GetLabel05().Text = TUAZ
		
		GetInstance().Close()
		
' The successful path falls through to this label as well, so ApplicationHelper.ReportError runs after
' every click. On an error the label writes and the Close call are skipped.
ErrorHandler: 
		ApplicationHelper.ReportError()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		GetInstance().Close()
	End Sub
	
	Private Sub valueBox9_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles valueBox9.KeyPress
		
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			' Every printable key except the digits 48 to 57 shows the reminder. For example, "a"
			' (97) shows it and is still typed, because Handled stays false.
			Case 47, 46, 32 To 45, 58 To 126
				Calculator.ShowHelpReminder()
		End Select
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
End Class
