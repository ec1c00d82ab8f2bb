Option Strict Off
Option Explicit On
Partial Friend NotInheritable Class WeightCalculatorForm
	Inherits System.Windows.Forms.Form
	
	#Region "Upgrade Support "
	''' <summary>
	''' Shared by all instances; holds the form that GetDefaultInstance returns.
	''' </summary>
	Private Shared m_vb6FormDefInstance As WeightCalculatorForm
	Private Shared m_InitializingDefInstance As Boolean

	''' <summary>
	''' The new form becomes the default only while GetDefaultInstance is building it, or when this
	''' form's type declares the entry point.
	''' </summary>
	Public Sub New()
		MyBase.New()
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
		InitializeComponent()
	End Sub

	Public Shared Function GetDefaultInstance() As WeightCalculatorForm
		' A disposed default is replaced, so callers never get a closed form.
		If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
			m_InitializingDefInstance = True
			m_vb6FormDefInstance = New WeightCalculatorForm()
			m_InitializingDefInstance = False
		End If
		GetDefaultInstance = m_vb6FormDefInstance
	End Function

	Public Shared Sub SetDefaultInstance(ByVal Value As WeightCalculatorForm)
		m_vb6FormDefInstance = Value
	End Sub
	#End Region
	
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error GoTo ERR_Renamed
        Dim summ As Double
        summ = 0
        ' Val gates each term; text like 2abc passes Val as 2 but fails the implicit conversion
        ' and jumps to ERR_Renamed. Example: 2 adds 2 × 31.4 = 62.8.
        If Val(ThirdInput.Text) > 0 Then summ = summ + ThirdInput.Text * 31.4
        If Val(FirstInput.Text) > 0 Then summ = summ + FirstInput.Text * 58.62
        If Val(SecondInput.Text) > 0 Then summ = summ + SecondInput.Text * 43.96
        If Val(FourthInput.Text) > 0 Then summ = summ + FourthInput.Text * 18.84
        If Val(FifthInput.Text) > 0 Then summ = summ + FifthInput.Text * 58.7
        WindowsApplication4.MainForm.DefInstance.GetLabel34().Text = summ
        ' Closes the shared default instance, creating one first if none exists.
        GetDefaultInstance().Close()
' Reached after a normal run and on any error, so ReportError always runs.
ERR_Renamed:
        ReportError()
    End Sub
End Class
