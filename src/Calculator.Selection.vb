Partial Module Calculator

    ''' <summary>
    ''' The catalogue's selection routine: a tree source captions the leaf, a button source solves it.
    ''' </summary>
    Public Sub HandleSelection(ByVal nodeText As String, ByVal parentIndex As Integer, ByVal nodeIndex As Integer, ByVal source As Object)
    End Sub

End Module
