Partial Friend NotInheritable Class EstimateForm2
    Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As EstimateForm2
    Private Shared m_InitializingDefInstance As Boolean
    Public Sub New()
        MyBase.New()
        ' Set by the constructor when Instance is building the form, or when the form is the
        ' program's start-up type. Instance and SetInstance read and replace it.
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
#End Region

    ''' <summary>
    ''' A new form is built if none exists or the old one was disposed, so after a close the next
    ''' call gets a fresh, empty dialog.
    ''' </summary>
    Public Shared Function Instance() As EstimateForm2
        If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
            m_InitializingDefInstance = True
            m_vb6FormDefInstance = New EstimateForm2()
            m_InitializingDefInstance = False
        End If
        Instance = m_vb6FormDefInstance
    End Function

    Public Shared Sub SetInstance(ByVal value As EstimateForm2)
        m_vb6FormDefInstance = value
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Any conversion error, for example text like "3a" that Val reads as 3 but multiplication
        ' cannot convert, jumps past the main-window updates and the close.
        On Error GoTo ExitLabel

        Dim sum2 As Double
        Dim sum1 As Double = 0
        sum2 = 0
        Dim sum3 As Double = 0

        ' Val of empty or non-numeric text is 0, so blank, zero or negative boxes add nothing. For
        ' example, 10 in this box alone gives sum1 0.15, sum2 2.7 and sum3 0.55.
        If Val(_s_s_0.Text) > 0 Then
            sum1 = _s_s_0.Text * 0.015 + sum1
            sum2 = _s_s_0.Text * 0.27 + sum2
            sum3 = _s_s_0.Text * 0.055 + sum3
        End If

        If Val(_s_s_1.Text) > 0 Then
            sum1 = _s_s_1.Text * 0.015 + sum1
            sum2 = _s_s_1.Text * 0.27 + sum2
            sum3 = _s_s_1.Text * 0.055 + sum3
        End If

        If Val(_s_s_2.Text) > 0 Then
            sum1 = _s_s_2.Text * 0.008 + sum1
            sum2 = _s_s_2.Text * 0.24 + sum2
            sum3 = _s_s_2.Text * 0.045 + sum3
        End If

        If Val(_s_s_3.Text) > 0 Then
            sum1 = _s_s_3.Text * 0.003 + sum1
            sum2 = _s_s_3.Text * 0.24 + sum2
            sum3 = _s_s_3.Text * 0.047 + sum3
        End If

        ' All three totals are written as plain CStr text, so there is no rounding.
        WindowsApplication4.MainForm.DefInstance.GetLabel33().Text = CStr(sum1)
        WindowsApplication4.MainForm.DefInstance.GetPdeTermLabel().Text = CStr(sum2)
        WindowsApplication4.MainForm.DefInstance.GetLabel032().Text = CStr(sum3)

        Instance().Close()
' Both the success path and the error path reach this call.
ExitLabel:
        ApplicationHelper.ReportError()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Instance().Close()
    End Sub

    Private Sub s_s_0_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _s_s_0.KeyPress
        Dim KeyCodeConstants As Short = Asc(eventArgs.KeyChar)
        Select Case KeyCodeConstants
            ' Codes 32 to 47 and 58 to 126 cover every printable character except digits. The
            ' reminder does not block the key, and control keys such as backspace pass silently.
            Case 47, 46, 32 To 45, 58 To 126
                Calculator.ShowHelpReminder()
        End Select

        If KeyCodeConstants = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
