' Stand-in for the program's hidden string table, which is not part of this source.
' Every id returns the placeholder "#" & id, so equal ids give equal texts.
Module ResourceStrings

    Public Function cpn(ByVal id As Integer) As String
        Return "#" & id
    End Function

    Public Function GetString(ByVal id As Integer) As String
        Return cpn(id)
    End Function

End Module
