''' <summary>
''' Modal help window of the help menu: it shows the help text that Calculator.SetHelpText last
''' built for the current command (Calculator.DisplayText).
''' </summary>
Friend Class HelpDialog
    Inherits System.Windows.Forms.Form

    Private Shared m_instance As HelpDialog
    Friend WithEvents HelpText As System.Windows.Forms.RichTextBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Returns the shared form, creating a new one on the first call or after the previous one was
    ''' disposed.
    ''' </summary>
    Public Shared Function GetInstance() As HelpDialog
        If m_instance Is Nothing OrElse m_instance.IsDisposed Then
            m_instance = New HelpDialog()
        End If
        Return m_instance
    End Function

    Private Sub InitializeComponent()
        Me.HelpText = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'HelpText
        '
        Me.HelpText.Location = New System.Drawing.Point(0, 0)
        Me.HelpText.Name = "HelpText"
        Me.HelpText.ReadOnly = True
        Me.HelpText.Size = New System.Drawing.Size(530, 300)
        Me.HelpText.TabIndex = 0
        '
        'HelpDialog
        '
        Me.ClientSize = New System.Drawing.Size(530, 300)
        Me.Controls.Add(Me.HelpText)
        Me.Name = "HelpDialog"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' The text is copied only when the form loads, so it holds Calculator.DisplayText from that
    ''' moment and does not follow later changes.
    ''' </summary>
    Private Sub HelpDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HelpText.Text = Calculator.DisplayText
    End Sub

End Class
