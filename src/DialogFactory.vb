''' <summary>
''' A small form with a single label, shared through one static instance. GetInstance and ecu have
''' the same body and the same m_instance, so either returns the same form, and a new form is
''' created only when none exists yet or the last was disposed.
''' </summary>
Friend Class DialogFactory
    Inherits System.Windows.Forms.Form

    Private Shared m_instance As DialogFactory
    Friend WithEvents ResultLabel As System.Windows.Forms.Label

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.ResultLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ResultLabel
        '
        Me.ResultLabel.Location = New System.Drawing.Point(12, 12)
        Me.ResultLabel.Name = "ResultLabel"
        Me.ResultLabel.Size = New System.Drawing.Size(160, 23)
        Me.ResultLabel.TabIndex = 0
        '
        'DialogFactory
        '
        Me.ClientSize = New System.Drawing.Size(184, 47)
        Me.Controls.Add(Me.ResultLabel)
        Me.Name = "DialogFactory"
        Me.ResumeLayout(False)
    End Sub

    Public Shared Function GetInstance() As DialogFactory
        If m_instance Is Nothing OrElse m_instance.IsDisposed Then
            m_instance = New DialogFactory()
        End If
        Return m_instance
    End Function

    Public Shared Function ecu() As DialogFactory
        If m_instance Is Nothing OrElse m_instance.IsDisposed Then
            m_instance = New DialogFactory()
        End If
        Return m_instance
    End Function

End Class
