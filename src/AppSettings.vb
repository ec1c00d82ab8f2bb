''' <summary>
''' Shares two application-wide fields, IsEnabled and ProfileName, across the project.
''' </summary>
Module AppSettings
#Region "3D Graph Variables"
    Public IsEnabled As Boolean '' global variable for 3D forms
    Public ProfileName As String   '' global variable for 3D forms
#End Region
End Module
