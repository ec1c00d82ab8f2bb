''' <summary>
''' Converts the value wl with the factor wm: wn() multiplies (source unit to target unit), wo()
''' divides (the reverse direction, when checkBox1 is ticked).
''' </summary>
Public Class UnitConverter
    Public wm As Double
    Public wl As Double

    Public Function wn() As Double
        Return wl * wm
    End Function

    Public Function wo() As Double
        Return wl / wm
    End Function
End Class
