''' <summary>
''' All controls come from the designer half; no handlers are defined here.
''' </summary>
Public Class frmstartmnu

End Class
