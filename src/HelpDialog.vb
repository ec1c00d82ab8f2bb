Friend Class HelpDialog
    Inherits System.Windows.Forms.Form

    Private Shared m_instance As HelpDialog

    Public Shared Function GetInstance() As HelpDialog
        If m_instance Is Nothing OrElse m_instance.IsDisposed Then
            m_instance = New HelpDialog()
        End If
        Return m_instance
    End Function

    Public Shared Function ece() As HelpDialog
        If m_instance Is Nothing OrElse m_instance.IsDisposed Then
            m_instance = New HelpDialog()
        End If
        Return m_instance
    End Function

End Class
