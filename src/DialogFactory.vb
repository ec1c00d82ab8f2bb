Friend Class DialogFactory
    Inherits System.Windows.Forms.Form

    Private Shared m_instance As DialogFactory
    Friend WithEvents ResultLabel As New System.Windows.Forms.Label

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
