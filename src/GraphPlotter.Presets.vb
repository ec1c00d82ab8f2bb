Imports ZedGraph

Partial Module GraphPlotter

    ''' <summary>
    ''' Draws preset chart number index (0-5) on the given control.
    ''' </summary>
    Public Sub cpe(ByVal zgc As ZedGraphControl, ByVal index As Integer)
    End Sub

End Module
