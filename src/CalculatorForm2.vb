''' <summary>
''' DefaultInstance hands out one shared form, creating a new one on the first call or once the
''' previous one was disposed.
''' </summary>
Friend Class CalculatorForm2
    Inherits System.Windows.Forms.Form

    Private Shared m_instance As CalculatorForm2

    Public Shared Function DefaultInstance() As CalculatorForm2
        If m_instance Is Nothing OrElse m_instance.IsDisposed Then
            m_instance = New CalculatorForm2()
        End If
        Return m_instance
    End Function

End Class
