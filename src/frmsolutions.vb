Public Class frmsolutions

    ''' <summary>
    ''' Holds the shared default instance, which the DefInstance getter replaces whenever it is
    ''' empty or disposed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmsolutions
    ''' <summary>
    ''' Set only while the DefInstance getter is constructing a form, so the constructor knows to
    ''' register that form as the default.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' A new form becomes the default only if none exists, and then only when DefInstance built
        ' it or when this class declares the program's entry point; any exception from that check
        ' leaves the default unset.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
    End Sub

    Public Shared Property DefInstance() As frmsolutions
        Get
            ' Once the default form is disposed, the next read builds a fresh window showing
            ' InitializeComponent's starting label texts.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmsolutions()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmsolutions)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub btn_back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sol.Click
        ' Back is the window's only action and just closes it.
        Me.Close()
    End Sub

    Private Sub frmsolutions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub lab_ans_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_ans_7.Click

    End Sub

    Private Sub lab_ans_prs_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_ans_prs_13.Click

    End Sub

    Private Sub lab_ans_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_ans_1.Click

    End Sub

    Private Sub lab_ans_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_ans_4.Click

    End Sub

End Class
