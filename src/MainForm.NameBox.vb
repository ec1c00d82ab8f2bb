' Declares a TextBox field on the form whose events methods can handle with Handles clauses.
Partial Public Class MainForm
    Inherits Form

    Friend WithEvents TboxName As TextBox
End Class
