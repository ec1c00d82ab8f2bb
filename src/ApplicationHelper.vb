''' <summary>
''' The tail that the calculations run after a normal end and after a trapped error. It reports
''' the pending run-time error, when there is one, and stays silent otherwise.
''' </summary>
Module ApplicationHelper

    Public Sub ReportError()
        If Err.Number <> 0 Then
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
            Err.Clear()
        End If
    End Sub

End Module
