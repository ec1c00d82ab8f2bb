''' <summary>
''' GetInstance hands out one shared window, building a fresh one only when none exists or the last
''' was disposed.
''' </summary>
Friend Class PreviewForm
    Inherits System.Windows.Forms.Form

    Private Shared m_instance As PreviewForm

    Public Shared Function GetInstance() As PreviewForm
        If m_instance Is Nothing OrElse m_instance.IsDisposed Then
            m_instance = New PreviewForm()
        End If
        Return m_instance
    End Function

End Class
