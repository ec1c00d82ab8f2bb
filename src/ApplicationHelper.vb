''' <summary>
''' The tail that the calculations run after a normal end and after a trapped error. It reports
''' the pending run-time error, when there is one, and stays silent otherwise. Each name below is
''' the one a caller uses; all do the same.
''' </summary>
Module ApplicationHelper

    Public Sub ReportError()
        If Err.Number <> 0 Then
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
            Err.Clear()
        End If
    End Sub

    Public Sub wj()
        ReportError()
    End Sub

    Public Sub EndOperation()
        ReportError()
    End Sub

    Public Sub Finish()
        ReportError()
    End Sub

    Public Sub HandleCalculationError()
        ReportError()
    End Sub

    Public Sub HandleError()
        ReportError()
    End Sub

    Public Sub ID()
        ReportError()
    End Sub

    Public Sub Cod_t()
        ReportError()
    End Sub

    Public Sub PROC_ERR_v()
        ReportError()
    End Sub

    Public Sub PowerCompare()
        ReportError()
    End Sub

    Public Sub Refresh()
        ReportError()
    End Sub

    Public Sub RefreshResults()
        ReportError()
    End Sub

    Public Sub UnkError()
        ReportError()
    End Sub

    Public Sub prg_bar_next()
        ReportError()
    End Sub

    Public Sub coment()
        ReportError()
    End Sub

End Module
