Partial Module Calculator

    ''' <summary>
    ''' Solves the formula chosen by formulaId for the one quantity whose box holds the unknown marker, and stores
    ''' the answer as text in _lastResult. Each formula's branches leave out the value that pairs
    ''' with the marked box: value1 with GetInputBox10, value2 with GetInputBox01, value3 with
    ''' GetInputBox02, and so on. Math.Sin, Cos, Tan and Acos work in radians, so angle inputs and
    ''' angle results are in radians. value6 is never read here.
    ''' </summary>
    Public Sub SolveFormula(ByVal formulaId As Integer, ByVal value1 As Double, ByVal value2 As Double, ByVal value3 As Double, ByVal value4 As Double, ByVal value5 As Double, ByVal value6 As Double)
        ' Any runtime error jumps straight to L0 and skips the rest of the branch, so _lastResult
        ' keeps its earlier value. Double division by zero raises no error here: it yields
        ' Infinity or NaN, and Math.Sqrt of a negative number yields NaN, which CStr turns into
        ' text.
        On Error GoTo L0
        ' Every GetInputBox call reads from this one form instance. The test compares Text with
        ' the unknown marker, as the Calculate and CalculateInverse it delegates to do.
        With WindowsApplication4.MainForm.DefInstance
            ' A formulaId that matches no Case assigns nothing, and control still reaches L0.
            Select Case formulaId
                ' The boxes are tested in the order 10, 01, 02, 03 (and 04), and only the first
                ' marked one is solved. If none is marked, _lastResult is left as it was. Example
                ' for box10: value2 = 10, value3 = 5, value4 = 0 gives 10 / (5 · cos 0) = 2.
                Case 277, 282
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 / (value3 * Math.Cos(value4)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * (value3 * Math.Cos(value4)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 / (value1 * Math.Cos(value4)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        ' Acos returns NaN when its argument falls outside -1..1. Example: value2
                        ' = 5, value1 = 2, value3 = 5 gives acos(0.5) ≈ 1.0472.
                        _lastResult = CStr(Math.Acos(value2 / (value1 * value3)))
                    End If
                ' Plain ratio and product. Example: value2 = 6, value3 = 3 gives 2 for box10, and
                ' value1 = 2, value3 = 3 gives 6 for box01.
                Case 278, 283
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 / value3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * value3)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 / value1)
                    End If
                ' Each box is solved by negating the other value, so value2 = 4 gives -4 for
                ' box10.
                Case 285
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(-value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(-value1)
                    End If
                ' Six ids share this body. Box10 multiplies value2 by value3, box01 divides
                ' value1 by value3, and box02 divides value1 by value2. Example: value2 = 4,
                ' value3 = 0.5 gives 2.
                Case 276, 279, 280, 281, 284, 286
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * value3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / value3)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / value2)
                    End If
                ' Math.Log is the natural logarithm, so value2 = 2 gives ln 2 / 2 ≈ 0.3466. Zero
                ' gives Infinity rather than an error.
                Case 287
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Log(2) / value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Log(2) / value1)
                    End If
                Case 104
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 3, value3 = 2, value4 = 2 gives √(9 + 4·4) = 5.
                        _lastResult = CStr(Math.Sqrt(Math.Pow(value2, 2) + (Math.Pow(value3, 2) * Math.Pow(value4, 2))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' When the subtracted product exceeds value1², the root is NaN. The same
                        ' happens in the next two branches when value2 exceeds value1.
                        _lastResult = CStr(Math.Sqrt(Math.Pow(value1, 2) - (Math.Pow(value3, 2) * Math.Pow(value4, 2))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt((Math.Pow(value1, 2) - Math.Pow(value2, 2)) / Math.Pow(value4, 2)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt((Math.Pow(value1, 2) - Math.Pow(value2, 2)) / Math.Pow(value3, 2)))
                    End If
                Case 105
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 2, value3 = 3 gives -2·9/2 = -9.
                        _lastResult = CStr(-value2 * Math.Pow(value3, 2) / 2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(-2 * value1 / Math.Pow(value3, 2))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' This result is not a bare number. It is the text from
                        ' ResourceStrings.cpn(133311687) followed by the root, and & turns the
                        ' Double into text. Case 109 uses the same prefix.
                        _lastResult = ResourceStrings.cpn(133311687) & Math.Sqrt(-2 * value1 / value2)
                    End If
                Case 106
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 4, value3 = 2, value4 = 1 gives 4 · √4 = 8.
                        _lastResult = CStr(value2 * Math.Sqrt(2 * value3 / value4))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / Math.Sqrt(2 * value3 / value4))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(value1 / value2, 2) * value4 / 2)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(2 * value3 / Math.Pow(value1 / value2, 2))
                    End If
                Case 107
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 10, value3 = π/6 (sine 0.5), value4 = 10 gives
                        ' 2·10·0.5/10 = 1.
                        _lastResult = CStr(2 * value2 * Math.Sin(value3) / value4)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * value4 / (2 * Math.Sin(value3)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' The angle is found as Atan(x / √(1 − x²)), which equals arcsin x. For
                        ' tmp7 = 0.5 this gives atan(0.5774) ≈ 0.5236. If |tmp7| > 1 the root is
                        ' NaN. If tmp7 is exactly 1 the division gives Infinity and Atan returns
                        ' π/2.
                        Dim tmp7 As Double = value1 * value4 / (2 * value2)
                        _lastResult = CStr(Math.Atan(tmp7 / Math.Sqrt(-tmp7 * tmp7 + 1)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(2 * value2 * Math.Sin(value3) / value1)
                    End If
                ' Same layout as 107 without the factor 2. Example: value2 = 10, value3 = π/6,
                ' value4 = 5 gives 1.
                Case 108
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * Math.Sin(value3) / value4)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * value4 / Math.Sin(value3))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' The same arcsin-through-Atan step as case 107, with the same NaN result
                        ' when |tmp8| > 1.
                        Dim tmp8 As Double = value1 * value4 / value2
                        _lastResult = CStr(Math.Atan(tmp8 / Math.Sqrt(-tmp8 * tmp8 + 1)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * Math.Sin(value3) / value1)
                    End If
                Case 109
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 10, value3 = π/4 (sin 2x = 1), value4 = 10 gives 100 ·
                        ' 1 / 10 = 10.
                        _lastResult = CStr(Math.Pow(value2, 2) * Math.Sin(2 * value3) / value4)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = ResourceStrings.cpn(133311687) & Math.Sqrt(value1 * value4 / Math.Sin(2 * value3))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' For this box only a message box is shown. Nothing is assigned, so
                        ' _lastResult keeps its previous text.
                        MsgBox(("@) ?? в одном выражении"))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(value2, 2) * Math.Sin(2 * value3) / value1)
                    End If
                Case 110
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' 2·sin·cos equals sin(2x). Example: value2 = 10, value3 = π/4, value4 =
                        ' 10 gives 100 · 1 / 20 = 5.
                        _lastResult = CStr(Math.Pow(value2, 2) * 2 * Math.Sin(value3) * Math.Cos(value3) / (2 * value4))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(value1 * 2 * value4 / (2 * Math.Sin(value3) * Math.Cos(value3))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' As in case 109, this box only shows a message and leaves _lastResult
                        ' unchanged.
                        MsgBox(("@) ?? в одном выражении"))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(value2, 2) * 2 * Math.Sin(value3) * Math.Cos(value3) / (2 * value1))
                    End If
                Case 111
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' These two branches prefix the root with ResourceStrings.cpn(133311292),
                        ' a different resource entry from the one used in cases 105 and 109. The
                        ' other two branches return bare numbers.
                        _lastResult = ResourceStrings.cpn(133311292) & Math.Sqrt(Math.Pow(value2, 2) - (2 * value3 * value4))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = ResourceStrings.cpn(133311292) & Math.Sqrt(Math.Pow(value1, 2) + (2 * value3 * value4))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' In VB, ^ binds tighter than unary minus, so -value1 ^ 2 is −(value1²).
                        ' Example: value1 = 3, value2 = 5, value4 = 2 gives (−9 + 25) / 4 = 4.
                        _lastResult = CStr((-value1 ^ 2 + value2 ^ 2) / (2 * value4))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((-value1 ^ 2 + value2 ^ 2) / (2 * value3))
                    End If
                Case 112
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * value3 * Math.Sin(value4) - (value5 * Math.Pow(value3, 2) / 2))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((value1 + (value5 * Math.Pow(value3, 2) / 2)) / (value3 * Math.Sin(value4)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Builds a discriminant and two roots and joins them as "x1; x2". The
                        ' inner 4·(−value5·−value1/2) equals 2·value5·value1, and the divisor
                        ' 2·(−value5/2) equals −value5. A negative discriminant makes both roots
                        ' NaN, and value5 = 0 makes them Infinity or NaN.
                        Dim tmp32 As Double = Math.Sqrt(Math.Pow(value2 * Math.Sin(value4), 2) - 4 * (-value5 * -value1 / 2))
                        Dim x1 As Double = (-value2 * Math.Sin(value4) + tmp32) / (2 * (-value5 / 2))
                        Dim x2 As Double = (-value2 * Math.Sin(value4) - tmp32) / (2 * (-value5 / 2))
                        _lastResult = x1 & ("; ") & x2
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        ' The same arcsin-through-Atan step as in case 107, with NaN once |tmp33|
                        ' > 1.
                        Dim tmp33 As Double = (value5 * Math.Pow(value3, 2) / 2 + value1) / (value2 * value3)
                        _lastResult = CStr(Math.Atan(tmp33 / Math.Sqrt(-tmp33 * tmp33 + 1)))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves box04 last, so this branch runs only when boxes 10 through 03 are
                        ' all filled.
                        _lastResult = CStr(2 * ((-value1 + value2 * value3 * Math.Sin(value4)) / Math.Pow(value3, 2)))
                    End If
                Case 113
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * value3 * Math.Cos(value4))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (value3 * Math.Cos(value4)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (value2 * Math.Cos(value4)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        Dim tmp34 As Double = value1 / (value2 * value3)
                        ' 2·Atan(1) is π/2, so π/2 minus arcsin gives arccos. For tmp34 = 0.5 this
                        ' gives −0.5236 + 1.5708 ≈ 1.0472.
                        _lastResult = CStr(Math.Atan(-tmp34 / Math.Sqrt(-tmp34 * tmp34 + 1)) + 2 * Math.Atan(1))
                    End If
                Case 114
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Subtracting a negated product is addition. Example: value2 = 2, value3 =
                        ' 3, value4 = 4 gives 14.
                        _lastResult = CStr(value2 - (-value3 * value4))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 - value3 * value4)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((value1 - value2) / value4)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((value1 - value2) / value3)
                    End If
                Case 115
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 3, value3 = 2, value4 = 4 gives √(9 + 16) = 5. In the
                        ' box01 branch, a product larger than value1² gives NaN.
                        _lastResult = CStr(Math.Sqrt(Math.Pow(value2, 2) - (-2 * value3 * value4)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(Math.Pow(value1, 2) - (2 * value3 * value4)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((Math.Pow(value1, 2) - Math.Pow(value2, 2)) / (2 * value4))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((Math.Pow(value1, 2) - Math.Pow(value2, 2)) / (2 * value3))
                    End If
                Case 116
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' In VB, / is floating division, so 1 / 2 is 0.5. Example: value2 = 2,
                        ' value4 = 3, value3 = 4 gives 6 + 0.5·4·9 = 24.
                        _lastResult = CStr(value2 * value4 - (-(1 / 2) * value3 * Math.Pow(value4, 2)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((value1 - (1 / 2) * value3 * Math.Pow(value4, 2)) / value4)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((value1 - value2 * value4) / ((1 / 2) * Math.Pow(value4, 2)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        ' tmp48 is value2² + 2·value3·value1. A negative value ends the method
                        ' after a warning box. Example: value2 = 2, value3 = 2, value1 = 4 gives
                        ' tmp48 = 20, x1 ≈ (−2 − 4.472)/2 = −3.236 and x2 ≈ 1.236.
                        Dim tmp48 As Double = Math.Pow(value2, 2) - 2 * value3 * -value1
                        ' Exit Sub leaves before L0, so ApplicationHelper.ReportError is not reached on
                        ' this path.
                        If tmp48 < 0 Then MsgBox(("Ошибка! Ответ невозможен!"), MsgBoxStyle.Exclamation, ("Предупреждение")) : Exit Sub
                        Dim x1 As Double = (-value2 - Math.Sqrt(tmp48)) / (1 * value3)
                        Dim x2 As Double = (-value2 - -Math.Sqrt(tmp48)) / (1 * value3)
                        _lastResult = x1 & ("; ") & x2
                    End If
                ' This case checks no input box itself. It passes the module values DimensionA,
                ' DimensionB and DimensionC rather than the value arguments, plus three 1s.
                Case 117 : Calculate(DimensionA, DimensionB, DimensionC, 1, 1, 1)
                Case 118 : CalculateInverse(DimensionA, DimensionB, DimensionC, 1, 1, 1)
                Case 119
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 4, value3 = 2 gives 8. The box01 branch returns the
                        ' positive root only.
                        _lastResult = CStr(Math.Pow(value2, 2) / value3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(value1 * value3))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(value2, 2) / value1)
                    End If
                Case 120
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 2, value3 = 3 gives 0.5 · 2 · 9 = 9.
                        _lastResult = CStr(0.5 * (value2 * Math.Pow(value3, 2)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (0.5 * Math.Pow(value3, 2)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(value1 / (0.5 * value2)))
                    End If
                Case 121
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Each branch divides value1 by the product of the two other known values.
                        ' For example, value1 = 24 with value3 = 3 and value4 = 4 gives 2 for
                        ' box01.
                        _lastResult = CStr(value2 * value3 * value4)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (value3 * value4))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (value2 * value4))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (value2 * value3))
                    End If
                ' Cases 122 through 124 pass only value1 to value3 onward, with three 1s, and
                ' check no box here.
                Case 122 : CalculateInverse(value1, value2, value3, 1, 1, 1)
                Case 123 : CalculateInverse(value1, value2, value3, 1, 1, 1)
                Case 124 : CalculateInverse(value1, value2, value3, 1, 1, 1)
                Case 125
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 125 and 127 have identical bodies. Example for box04: value2 = 2,
                        ' value3 = 3, value4 = 6, value1 = 9 gives √(36/9) = 2.
                        _lastResult = CStr(value3 * value2 * value4 / Math.Pow(value5, 2))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * Math.Pow(value5, 2) / (value3 * value4))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * Math.Pow(value5, 2) / (value2 * value4))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * Math.Pow(value5, 2) / (value3 * value2))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(value2 * value3 * value4 / value1))
                    End If
                Case 126
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 2, value3 = 3 gives 18, and box02 with value1 = 18,
                        ' value2 = 2 gives 3.
                        _lastResult = CStr(value2 * Math.Pow(value3, 2))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / Math.Pow(value3, 2))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(value1 / value2))
                    End If
                Case 127
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value3 * value2 * value4 / Math.Pow(value5, 2))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * Math.Pow(value5, 2) / (value3 * value4))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * Math.Pow(value5, 2) / (value2 * value4))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * Math.Pow(value5, 2) / (value3 * value2))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(value2 * value3 * value4 / value1))
                    End If
                Case 128
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 2, value3 = 8, value4 = 2 gives 4. Box03 reverses this
                        ' with √(2·8/4) = 2.
                        _lastResult = CStr(value3 * value2 / Math.Pow(value4, 2))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * Math.Pow(value4, 2) / value3)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * Math.Pow(value4, 2) / value2)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(value2 * value3 / value1))
                    End If
                Case 129, 273
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Like case 125, but value5 is not squared, so box04 needs no root.
                        ' Example: value2·value3·value4 = 24 with value1 = 6 gives 4.
                        _lastResult = CStr(value3 * value2 * value4 / value5)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * value5 / (value3 * value4))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * value5 / (value2 * value4))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * value5 / (value3 * value2))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * value3 * value4 / value1)
                    End If
                ' Cases 130 and 131 forward value1 to value3 with three 1s to Calculate or
                ' CalculateInverse, and check no box here.
                Case 130 : Calculate(value1, value2, value3, 1, 1, 1)
                Case 131 : CalculateInverse(value1, value2, value3, 1, 1, 1)
                Case 132
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Subtracting −1/value3 adds it, so this is the reciprocal of a sum.
                        ' Example: value2 = 2, value3 = 3 gives 1 / (0.5 + 0.333) = 1.2. The other
                        ' branches subtract reciprocals instead.
                        _lastResult = CStr(1 / ((1 / value2) - (-1 / value3)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(1 / ((1 / value1) - (1 / value3)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(1 / ((1 / value1) - (1 / value2)))
                    End If
                Case 133
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Both "- -1 /" terms add. Example: value2 = 1.5, value3 = 1, value4 = 1
                        ' gives 1 / (0.5 · 2) = 1.
                        _lastResult = CStr(1 / ((value2 - 1) * (1 / value3 - -1 / value4)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value1 = 1, value3 = 1, value4 = 1 gives 1 + 1/2 = 1.5.
                        _lastResult = CStr(1 - -1 / (value1 * (1 / value3 - -1 / value4)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(1 / ((1 / (value1 * (value2 - 1))) - 1 / value4))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(1 / ((1 / (value1 * (value2 - 1))) - 1 / value3))
                    End If
                Case 134 : Calculate(value1, value2, value3, 1, 1, 1)
                Case 135 : Calculate(value1, value2, value3, 1, 1, 1)
                Case 136
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' "- -1" adds 1. Example: value2 = 3, value3 = 2 gives 2.5. A value1 of 1
                        ' makes the box02 branch divide by zero.
                        _lastResult = CStr(value2 / value3 - -1)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((value1 - 1) * value3)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 / (value1 - 1))
                    End If
                Case 137 : Calculate(value1, value2, value3, 1, 1, 1)
                Case 138
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 6, value3 = 4, value4 = 2, value5 = 3 gives 4.
                        _lastResult = CStr(value3 * value2 / (value4 * value5))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * value5 * value4 / value3)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * value5 * value4 / value2)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * value3 / (value5 * value1))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * value3 / (value4 * value1))
                    End If
                Case 139 : CalculateInverse(value1, value2, value3, 1, 1, 1)
                Case 140
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Same body as case 132: value2 = 2, value3 = 3 gives 1.2.
                        _lastResult = CStr(1 / ((1 / value2) - (-1 / value3)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(1 / ((1 / value1) - (1 / value3)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(1 / ((1 / value1) - (1 / value2)))
                    End If
                Case 141
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Box10 halves value2 and box01 doubles value1, both with a sign change.
                        ' For example, value2 = 4 gives −2.
                        _lastResult = CStr(-value2 / 2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(-2 * value1)
                    End If
                Case 142
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * (Math.Sin(value3) / Math.Sin(value4)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * (Math.Sin(value4) / Math.Sin(value3)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' The angle whose sine is (value1 / value2) · sin(value4). Example:
                        ' value1 = 2, value2 = 4, value4 = π/2 gives asin 0.5 ≈ 0.5236.
                        _lastResult = CStr(Math.Asin(value1 / value2 * Math.Sin(value4)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Asin(value2 * Math.Sin(value3) / value1))
                    End If
                Case 143
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' ElasticModulus is read from module state, not from the arguments, and
                        ' Pow(x, 0.5) is the square root. Example: value2/value3 = 4 gives 4 ·
                        ' ElasticModulus.
                        _lastResult = CStr(2 * ElasticModulus * Math.Pow(value2 / value3, 0.5))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow((value1 / (2 * ElasticModulus)), 2) * value3)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Inverts the box10 relation by squaring. Cases 146 and 150 write the same
                        ' value as a division by value1².
                        _lastResult = CStr(value2 * Math.Pow(2 * ElasticModulus / value1, 2))
                    End If
                Case 144
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Box10 returns the angle whose tangent is the ratio. The other branches
                        ' apply Math.Tan to value1, so they read value1 as an angle in radians.
                        _lastResult = CStr(Math.Atan(value2 * Math.Pow(value3, 2) / value4))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Tan(value1) * value4 / Math.Pow(value3, 2))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(Math.Tan(value1) * value4 / value2))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * Math.Pow(value3, 2) / Math.Tan(value1))
                    End If
                Case 145
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Box10 is the angle whose tangent is the ratio. Box01 and box02 read value1
                        ' through Math.Tan, so they treat value1 as an angle in radians.
                        _lastResult = CStr(Math.Atan(value2 / value3))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Tan(value1) * value3)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 / Math.Tan(value1))
                    End If
                Case 146
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Same body as case 143. Only the box02 expression is grouped differently,
                        ' and it gives the same number.
                        _lastResult = CStr(2 * ElasticModulus * Math.Pow(value2 / value3, 0.5))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow((value1 / (2 * ElasticModulus)), 2) * value3)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * Math.Pow(2 * ElasticModulus, 2) / Math.Pow(value1, 2))
                    End If
                Case 147
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 2, value3 = 8, value4 = 2 gives 2 · √4 = 4.
                        _lastResult = CStr(value2 * Math.Pow(value3 / value4, 0.5))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / Math.Pow(value3 / value4, 0.5))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(value1 / value2, 2) * value4)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value3 * (Math.Pow(value2, 2) / Math.Pow(value1, 2)))
                    End If
                Case 148
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' A negative value before the root gives NaN. Example: value2 = 1, value3
                        ' = 1, value4 = 5, value5 = 3 gives √16 = 4.
                        _lastResult = CStr(Math.Pow(value2 / value3 * ((Math.Pow(value4, 2)) - (Math.Pow(value5, 2))), 0.5))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(value1, 2) * value3 / ((Math.Pow(value4, 2)) - (Math.Pow(value5, 2))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((value2 * ((Math.Pow(value4, 2)) - (Math.Pow(value5, 2)))) / (Math.Pow(value1, 2)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        ' "- -Pow" adds value5². With value1 = 4, value3 = 1, value2 = 1, value5 =
                        ' 3 this gives √(16 + 9) = 5.
                        _lastResult = CStr(Math.Sqrt(Math.Pow(value1, 2) * value3 / value2 - -Math.Pow(value5, 2)))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(Math.Pow(value4, 2) - Math.Pow(value1, 2) * value3 / value2))
                    End If
                Case 149
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 2, value3 = 3, value4 = 2, value5 = 1 gives 6 · 4/2 =
                        ' 12.
                        _lastResult = CStr(value2 * value3 * ((Math.Pow(value4, 2)) / (2 * value5)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (value3 * (Math.Pow(value4, 2) / (2 * value5))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (value2 * ((Math.Pow(value4, 2)) / (2 * value5))))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(2 * value1 * value5 / (value2 * value3), 0.5))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * value3 * Math.Pow(value4, 2) / (2 * value1))
                    End If
                Case 150
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Same body as case 146.
                        _lastResult = CStr(2 * ElasticModulus * Math.Pow(value2 / value3, 0.5))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow((value1 / (2 * ElasticModulus)), 2) * value3)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * Math.Pow(2 * ElasticModulus, 2) / Math.Pow(value1, 2))
                    End If
                Case 151 : Calculate(value1, value2, value3, 1, 1, 1)
                Case 152
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Reciprocal in both directions. Zero gives Infinity.
                        _lastResult = CStr(1 / value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(1 / value1)
                    End If
                Case 153
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Same body as case 158. Twice ElasticModulus scales value2, and box01
                        ' divides it back out.
                        _lastResult = CStr(2 * ElasticModulus * value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (2 * ElasticModulus))
                    End If
                Case 154
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 8, value3 = 2 gives 2. Box01 reverses this as 2² · 2 =
                        ' 8.
                        _lastResult = CStr(Math.Pow(value2 / value3, 0.5))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(value1, 2) * value3)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 / Math.Pow(value1, 2))
                    End If
                Case 155
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 2, value3 = 3, value4 = 1 gives 18. Box02 recovers
                        ' √(18/2) = 3.
                        _lastResult = CStr(value2 * Math.Pow(value3, 2) * value4)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (Math.Pow(value3, 2) * value4))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(value1 / (value2 * value4)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (value2 * Math.Pow(value3, 2)))
                    End If
                Case 156
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 2, value3 = 3, value4 = 6 gives 3. Box02 recovers
                        ' √(3·6/2) = 3.
                        _lastResult = CStr(value2 * Math.Pow(value3, 2) / value4)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 * value4 / Math.Pow(value3, 2))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(value1 * value4 / value2))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2 * Math.Pow(value3, 2) / value1)
                    End If
                Case 157
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 2, value3 = 3 gives 12 · ElasticModulus. Each other
                        ' branch divides value1 by 2 · ElasticModulus times the remaining value.
                        _lastResult = CStr(2 * ElasticModulus * value2 * value3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (2 * ElasticModulus * value3))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (2 * ElasticModulus * value2))
                    End If
                Case 158
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(2 * ElasticModulus * value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1 / (2 * ElasticModulus))
                    End If
            End Select
        End With
' Both normal completion and any runtime error land here, so ApplicationHelper.ReportError runs on every
' path except the Exit Sub in case 116.
L0:
        ApplicationHelper.ReportError()
    End Sub

End Module
