Partial Friend NotInheritable Class CalculatorForm4
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Shared default instance handed out by GetInstance; it is replaced when missing or disposed,
	''' or by SetInstance.
	''' </summary>
	Private Shared defaultInstance As CalculatorForm4
	''' <summary>
	''' True only while GetInstance runs the constructor, so that new form registers itself as the
	''' default.
	''' </summary>
	Private Shared initializingDefaultInstance As Boolean

	Public Sub New()
		MyBase.New()
		' Only the first qualifying instance becomes the default; later instances leave it
		' untouched.
		If defaultInstance Is Nothing Then
			If initializingDefaultInstance Then
				defaultInstance = Me
			Else
				' Any exception here, such as when the assembly has no entry point, is swallowed
				' and the form simply is not registered.
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
						defaultInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	''' <summary>
	''' Lazily builds the default form, and builds a new one after the old one was closed and
	''' disposed.
	''' </summary>
	Public Shared Function GetInstance() As CalculatorForm4
		If defaultInstance Is Nothing OrElse defaultInstance.IsDisposed Then
			initializingDefaultInstance = True
			defaultInstance = New CalculatorForm4()
			initializingDefaultInstance = False
		End If
		GetInstance = defaultInstance
	End Function

	''' <summary>
	''' Replaces the default without checks; passing Nothing makes the next GetInstance build a
	''' fresh form.
	''' </summary>
	Public Shared Sub SetInstance(ByVal formInstance As CalculatorForm4)
		defaultInstance = formInstance
	End Sub

	''' <summary>
	''' Multiplies each entered share by fixed H2O, CaO and SO3 factors, sums the results and writes
	''' the three totals to the main form.
	''' </summary>
	Private Sub CalculateButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CalculateButton.Click
        ' A failed conversion jumps straight to ErrorHandler, which skips the label updates and
        ' the close.
        On Error GoTo ErrorHandler

        Dim H2O As Double
        Dim CaO As Double
        Dim SO3 As Double
        H2O = 0
        CaO = 0
        SO3 = 0

        ' Val reads only the leading number, so empty, zero, negative or non-numeric boxes are
        ' skipped; text like 3a passes Val as 3, but CDbl then throws. For example, 10 here adds
        ' 0.2 H2O, 2.27 CaO and 0.55 SO3.
        If Val(InputBox0.Text) > 0 Then
            H2O = CDbl(InputBox0.Text) * 0.02 + H2O
            CaO = CDbl(InputBox0.Text) * 0.227 + CaO
            SO3 = CDbl(InputBox0.Text) * 0.055 + SO3
        End If

        If Val(InputBox1.Text) > 0 Then
            H2O = CDbl(InputBox1.Text) * 0.02 + H2O
            CaO = CDbl(InputBox1.Text) * 0.227 + CaO
            SO3 = CDbl(InputBox1.Text) * 0.055 + SO3
        End If


        If Val(InputBox2.Text) > 0 Then
            H2O = CDbl(InputBox2.Text) * 0.012 + H2O
            CaO = CDbl(InputBox2.Text) * 0.21 + CaO
            SO3 = CDbl(InputBox2.Text) * 0.051 + SO3
        End If

        If Val(InputBox3.Text) > 0 Then
            H2O = CDbl(InputBox3.Text) * 0 + H2O
            CaO = CDbl(InputBox3.Text) * 0.21 + CaO
            SO3 = CDbl(InputBox3.Text) * 0.041 + SO3
        End If


        If Val(InputBox4.Text) > 0 Then
            H2O = CDbl(InputBox4.Text) * 0.018 + H2O
            CaO = CDbl(InputBox4.Text) * 0.198 + CaO
            SO3 = CDbl(InputBox4.Text) * 0.045 + SO3
        End If


        If Val(InputBox5.Text) > 0 Then
            H2O = CDbl(InputBox5.Text) * 0.018 + H2O
            CaO = CDbl(InputBox5.Text) * 0.198 + CaO
            SO3 = CDbl(InputBox5.Text) * 0.045 + SO3
        End If

        If Val(InputBox6.Text) > 0 Then
            H2O = CDbl(InputBox6.Text) * 0 + H2O
            CaO = CDbl(InputBox6.Text) * 0.198 + CaO
            SO3 = CDbl(InputBox6.Text) * 0.036 + SO3
        End If

        If Val(InputBox7.Text) > 0 Then
            H2O = CDbl(InputBox7.Text) * 0 + H2O
            CaO = CDbl(InputBox7.Text) * 0.198 + CaO
            SO3 = CDbl(InputBox7.Text) * 0.036 + SO3
        End If

        If Val(InputBox8.Text) > 0 Then
            H2O = CDbl(InputBox8.Text) * 0.005 + H2O
            CaO = CDbl(InputBox8.Text) * 0.153 + CaO
            SO3 = CDbl(InputBox8.Text) * 0.036 + SO3
        End If


        ' All three factors are zero, so this box never changes the totals; the order of the boxes
        ' does not matter because only sums are built.
        If Val(InputBox10.Text) > 0 Then
            H2O = CDbl(InputBox10.Text) * 0 + H2O
            CaO = CDbl(InputBox10.Text) * 0 + CaO
            SO3 = CDbl(InputBox10.Text) * 0 + SO3
        End If

        If Val(InputBox9.Text) > 0 Then
            H2O = CDbl(InputBox9.Text) * 0.005 + H2O
            CaO = CDbl(InputBox9.Text) * 0.153 + CaO
            SO3 = CDbl(InputBox9.Text) * 0.036 + SO3
        End If

        ' Totals are written as plain Double text; with 10 in InputBox0 and 5 in InputBox2 they
        ' come to 0.26, 3.32 and 0.805.
        WindowsApplication4.MainForm.DefInstance.GetLabel27().Text = CStr(H2O)
        WindowsApplication4.MainForm.DefInstance.GetLabel312().Text = CStr(CaO)
        WindowsApplication4.MainForm.DefInstance.GetLabel07().Text = CStr(SO3)

        ' Closes the default instance, which is not necessarily the form whose button was clicked.
        GetInstance().Close()

' Reached both after an error and after a normal run, so ReportError is called on every click.
ErrorHandler:
        ApplicationHelper.ReportError()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        GetInstance().Close()
    End Sub

    Private Sub CalculatorForm4_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

    End Sub
End Class
