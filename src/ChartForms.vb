''' <summary>
''' eca returns a new ChartForms on each call, and edj returns a new, empty Form.
''' </summary>
Friend Class ChartForms

    Public Shared Function eca() As ChartForms
        Return New ChartForms()
    End Function

    Public Function edj() As System.Windows.Forms.Form
        Return New System.Windows.Forms.Form()
    End Function

End Class
