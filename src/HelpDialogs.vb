''' <summary>
''' ecs returns the single shared HelpDialogs form, making a new one when none exists or the last
''' was disposed.
''' </summary>
Friend Class HelpDialogs
    Inherits System.Windows.Forms.Form

    Private Shared m_instance As HelpDialogs

    Public Shared Function ecs() As HelpDialogs
        If m_instance Is Nothing OrElse m_instance.IsDisposed Then
            m_instance = New HelpDialogs()
        End If
        Return m_instance
    End Function

End Class
