Public Class frmsplash

    ''' <summary>
    ''' Shared instance returned by DefInstance, so every caller of that property gets the same
    ''' form.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmsplash
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Creates a fresh form whenever the stored one is Nothing or already disposed, so once the
    ''' splash closes the next read yields a new instance; assigning Nothing forces the same on the
    ''' next read.
    ''' </summary>
    Public Shared Property DefInstance() As frmsplash
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmsplash()
                m_InitializingDefInstance = False
            End If
            Return m_vb6FormDefInstance
        End Get
        Set(ByVal value As frmsplash)
            m_vb6FormDefInstance = value
        End Set
    End Property

    ''' <summary>
    ''' Both labels are filled once at load from Calculator's ItemText1 and ItemText8, so later
    ''' changes to those values are not shown.
    ''' </summary>
    Private Sub frmsplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbcopyright.Text = Calculator.ItemText1 & " " & Calculator.ItemText8 & "."
        lbpurchase.Text = "Licensee: " & Calculator.ItemText1 & " " & "Sole Discretion to purchase and download Calcs (Calculations Library)" & "."

    End Sub

    ''' <summary>
    ''' The loop runs on the UI thread without waiting for the timer; Interval only sets the stride,
    ''' e.g. Interval 100 gives a = 0, 100 … 500, six steps taking the bar from 1 to 7, before the
    ''' form closes.
    ''' </summary>
    Private Sub RunProgress()
        Timer1.Start()
        ProgressBar1.Value = 1
        ProgressBar1.Step = 1
        Dim a As Integer
        For a = 0 To 599 Step Timer1.Interval
            ProgressBar1.PerformStep()
        Next
        Timer1.Stop()
        Me.Close()
    End Sub

    Private Sub lbpurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbpurchase.Click
    End Sub

    ''' <summary>
    ''' End stops the whole application at once rather than closing just this form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Calculator.RunSplash()
    End Sub

    Public Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    ''' <summary>
    ''' Opens a fixed address, not the link text.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Calculator.OpenFile("www.vendor.example")

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Calculator.OpenFile("www.vendor.example/calcslibrary.htm")

    End Sub

    Private Sub lbcopyright_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbcopyright.Click

    End Sub
End Class
