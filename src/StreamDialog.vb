''' <summary>
''' GetInstance returns the one shared dialog, creating a new one when none exists or the previous
''' one was disposed.
''' </summary>
Friend Class StreamDialog
    Inherits System.Windows.Forms.Form

    Private Shared m_instance As StreamDialog

    Public Shared Function GetInstance() As StreamDialog
        If m_instance Is Nothing OrElse m_instance.IsDisposed Then
            m_instance = New StreamDialog()
        End If
        Return m_instance
    End Function

End Class
