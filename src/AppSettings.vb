''' <summary>
''' Shares two application-wide fields, IsEnabled and ProfileName, across the project.
''' </summary>
Module AppSettings
#Region "3D Graph Variables"
    Public IsEnabled As Boolean '' global variable for 3D forms
    Public ProfileName As String   '' global variable for 3D forms
#End Region
    ''' <summary>
    ''' True when the character may stand just before an opening bracket without an implied
    ''' multiplication: an operator, another opening bracket, or a function letter s, c or t.
    ''' </summary>
    Public Function wi(ByVal c As String) As Boolean
        Return c <> "" AndAlso InStr("+-*/^(sct", c) > 0
    End Function

End Module
