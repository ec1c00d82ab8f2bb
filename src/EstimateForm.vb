Partial Friend NotInheritable Class EstimateForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared default instance: the constructor fills it when DefaultInstance is building a form,
    ''' or when this class declares the entry point.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As EstimateForm
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        '*****defined by self*****
        If m_vb6FormDefInstance Is Nothing Then
            ' True only while the DefaultInstance getter runs New, so that new form registers
            ' itself.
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
        '^^^^^defined by self^^^^^
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Shared Property DefaultInstance() As EstimateForm
        Get
            ' A disposed default is replaced by a fresh form on the next access.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New EstimateForm
                m_InitializingDefInstance = False
            End If
            DefaultInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As EstimateForm)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CalculateButton.Click
        On Error GoTo ErrorHandler
        Dim tetat As Double

        ' Val reads the leading number, so blank and zero boxes are skipped; for example, "2" adds
        ' 2 × 44.8 = 89.6. Text like "2x" passes Val but fails the implicit conversion in the
        ' product, which jumps to ErrorHandler.
        If Val(FirstQuantityBox.Text) > 0 Then tetat = tetat + (FirstQuantityBox.Text * 44.8)
        If Val(SecondQuantityBox.Text) > 0 Then tetat = tetat + (SecondQuantityBox.Text * 33.49)
        If Val(ThirdQuantityBox.Text) > 0 Then tetat = tetat + (ThirdQuantityBox.Text * 14.65)

        ' The Double sum becomes the label text through implicit conversion.
        WindowsApplication4.MainForm.DefInstance.Label33.Text = tetat

        EstimateForm.DefaultInstance.Close()
ErrorHandler:
        ApplicationHelper.ReportError()
    End Sub
End Class
