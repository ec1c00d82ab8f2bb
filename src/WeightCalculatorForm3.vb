Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
''' <summary>
''' Entry window that turns ten typed quantities into one total weight shown on the main window.
''' </summary>
Friend NotInheritable Class WeightCalculatorForm3
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		' Becomes the shared default only if none exists: always while DefaultInstance builds it,
		' otherwise only when this type declares the entry point. Any failure of that lookup is
		' swallowed.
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
	Private Shared m_vb6FormDefInstance As WeightCalculatorForm3
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefaultInstance() As WeightCalculatorForm3
		Get
			' A closed, disposed form is replaced, so each read after closing yields a fresh,
			' empty window.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New WeightCalculatorForm3
				m_InitializingDefInstance = False
			End If
			DefaultInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As WeightCalculatorForm3)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	
	Private Sub CalculateButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CalculateButton.Click
		
		' Any conversion error skips the label write and the Close, and lands at L0.
		On Error GoTo L0
		
		Dim t1_length As Double
		t1_length = 0
		' Val takes the leading number, so blank text is skipped, while the product converts the
		' whole text. Example: 2 here and 1 in QuantityInput3 give 2×35.17 + 79.97 = 150.31.
		If Val(QuantityInput0.Text) > 0 Then t1_length = t1_length + QuantityInput0.Text * 35.17
        If Val(QuantityInput1.Text) > 0 Then t1_length = t1_length + QuantityInput1.Text * 53
        If Val(QuantityInput2.Text) > 0 Then t1_length = t1_length + QuantityInput2.Text * 53
		If Val(QuantityInput3.Text) > 0 Then t1_length = t1_length + QuantityInput3.Text * 79.97
        If Val(QuantityInput4.Text) > 0 Then t1_length = t1_length + QuantityInput4.Text * 60.71
        If Val(QuantityInput5.Text) > 0 Then t1_length = t1_length + QuantityInput5.Text * 73.27
        If Val(QuantityInput6.Text) > 0 Then t1_length = t1_length + QuantityInput6.Text * 76.2
        If Val(QuantityInput7.Text) > 0 Then t1_length = t1_length + QuantityInput7.Text * 111.37
        If Val(QuantityInput8.Text) > 0 Then t1_length = t1_length + QuantityInput8.Text * 44.8
        If Val(QuantityInput9.Text) > 0 Then t1_length = t1_length + QuantityInput9.Text * 119.32
		' The Double total is converted to text implicitly.
		WindowsApplication4.MainForm.DefInstance.Label292.Text = t1_length
		DefaultInstance.Close()
		
L0: 
        ' Runs after both a normal finish and an error.
        ApplicationHelper.ReportError()
	End Sub
End Class
