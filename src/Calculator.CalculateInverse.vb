Option Strict Off
Option Explicit On

Imports System.Math
Imports VB = Microsoft.VisualBasic

Partial Module Calculator
    ''' <summary>
    ''' Solves one formula, picked by formulaIndex, for whichever input is marked as unknown, and
    ''' stores the answer as text in the module field _lastResult. The formulas pair resultValue
    ''' with input box 10 and value1 to value4 with boxes 01 to 04. The branch for a box never reads
    ''' that box's own parameter, so whatever the caller passes for the unknown slot is ignored. If
    ''' formulaIndex matches no case, or no box in the chosen case is marked, _lastResult keeps its
    ''' earlier value.
    ''' </summary>
    Public Sub CalculateInverse(ByVal formulaIndex As Integer, ByVal resultValue As Double, ByVal value1 As Double, ByVal value2 As Double, ByVal value3 As Double, ByVal value4 As Double)
        ' Any runtime error below jumps straight to err_, skipping the rest of the Select and
        ' leaving _lastResult as it was. An example is CDbl failing on non-numeric box text in
        ' formula 76. Plain Double division by zero does not raise here, because it gives Infinity
        ' or NaN, and CStr turns those into text.
        On Error GoTo err_

        ' Every box lookup goes through the form's DefInstance, so the boxes tested are those of
        ' that one shared form, not of any other MainForm object.
        With WindowsApplication4.MainForm.DefInstance
            ' Select Case matches by value, and every listed index appears only once, so the order
            ' of the Case blocks has no effect. Inside a case, the boxes are tested in a fixed
            ' order with result box 10 first, and the first box whose text equals the marker
            ' resource string wins. If several boxes are marked, only the earliest in that order
            ' is solved.
            Select Case formulaIndex
                ' Formula 54 is result = 1 / (1 - value1 / value2). Example: value1 = 2 and value2
                ' = 4 give 1 / (1 - 0.5) = 2.
                Case 54
                    ' The string comparison is the only test of which slot is unknown. A box
                    ' holding 0, or any other number, counts as given.
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        ' When value1 equals value2 the denominator is 0, so the stored text is an
                        ' infinity rather than an error.
                        _lastResult = CStr(1 / (1 - value1 / value2))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' Since 1 / result = 1 - value1 / value2, value1 = (1 - 1 / result) *
                        ' value2, written here with the sign pulled out. With result = 2 and
                        ' value2 = 4 this gives 0.5 * 4 = 2, matching the forward example.
                        _lastResult = CStr(-(1 / resultValue - 1) * value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' Solves for value2 = value1 / (1 - 1 / result). A result of exactly 1
                        ' makes the divisor zero.
                        _lastResult = CStr(-value1 / (1 / resultValue - 1))
                    End If
                ' Formula 55 is result = (value1 - value2) / (value1 - value3). Example: 10, 4 and
                ' 7 give 6 / 3 = 2.
                Case 55
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr((value1 - value2) / (value1 - value3))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' value1 appears in both the numerator and the denominator, and this
                        ' branch does not rearrange it. It only shows the resource message and
                        ' leaves _lastResult unchanged.
                        MsgBox(ResourceStrings.GetString(133302017))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' value2 = value1 - result * (value1 - value3). With result 2, value1 10
                        ' and value3 7 this is 10 - 6 = 4.
                        _lastResult = CStr(-resultValue * (value1 - value3) + value1)
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        ' value3 = value1 - (value1 - value2) / result. Here 10 - 6 / 2 = 7
                        ' recovers the example.
                        _lastResult = CStr(-((value1 - value2) / resultValue) + value1)
                    End If
                ' Formula 56 is the ratio result = value1 / value2. The same three-branch ratio
                ' pattern recurs in formulas 59, 69, 72, 73, 75, 77, 78, 79, 81 and 100.
                Case 56
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' value1 = result * value2. The next branch recovers value2 as value1 /
                        ' result.
                        _lastResult = CStr(resultValue * value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' A result of 0 makes this infinite, or NaN when value1 is also 0.
                        _lastResult = CStr(value1 / resultValue)
                    End If
                ' Formula 57 is result = 1 / (value1 / value2 - 1). Its inverses start from 1 /
                ' result = value1 / value2 - 1.
                Case 57
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(1 / (value1 / value2 - 1))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' value1 = (1 / result + 1) * value2. Example: value1 6 and value2 2 give
                        ' result 1 / (3 - 1) = 0.5, and back (2 + 1) * 2 = 6.
                        _lastResult = CStr((1 / resultValue + 1) * value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' value2 = value1 / (1 / result + 1), so 6 / 3 = 2 in the example above.
                        _lastResult = CStr(value1 / (1 / resultValue + 1))
                    End If
                ' Formula 58 mirrors 55 with the denominator reversed: result = (value1 - value2)
                ' / (value3 - value1). Example: 10, 4 and 13 give 6 / 3 = 2.
                Case 58
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr((value1 - value2) / (value3 - value1))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' As in formula 55, value1 sits on both sides of the fraction, and this
                        ' branch only shows a message.
                        MsgBox(ResourceStrings.GetString(133302094))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' value2 = value1 - result * (value3 - value1). In the example this is 10
                        ' - 2 * 3 = 4.
                        _lastResult = CStr(value1 - resultValue * (value3 - value1))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        ' value3 = (value1 - value2) / result + value1. In the example this is 6 /
                        ' 2 + 10 = 13.
                        _lastResult = CStr((value1 - value2) / resultValue + value1)
                    End If
                ' Formula 59 uses the same ratio and inverses as formula 56.
                Case 59
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / resultValue)
                    End If
                ' Formulas 60, 61 and 62 share the difference result = value1 - value2. So value1
                ' = result + value2, and value2 = value1 - result.
                Case 60
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 - value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue + value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' -resultValue + value1 is value1 - result. For example, value1 9 and
                        ' result 4 give value2 5.
                        _lastResult = CStr(-resultValue + value1)
                    End If
                Case 61
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 - value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue + value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(-resultValue + value1)
                    End If
                Case 62
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 - value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue + value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(-resultValue + value1)
                    End If
                ' Formula 63 is the product result = value1 * value2, and each factor is the
                ' result divided by the other. The same pattern serves formulas 80, 82, 84 and 85.
                Case 63
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' A value1 of 0 gives an infinite or NaN text instead of an error.
                        _lastResult = CStr(resultValue / value1)
                    End If
                ' Formula 64 is result = value1 + value2 * value3. Example: 1, 2 and 3 give 7.
                Case 64
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 + value2 * value3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue - value2 * value3)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' value2 = (result - value1) / value3, so (7 - 1) / 3 = 2. The value3
                        ' branch below is the same with value2 as the divisor.
                        _lastResult = CStr((resultValue - value1) / value3)
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr((resultValue - value1) / value2)
                    End If
                ' Formula 65 is the sum result = value1 + value2. Each addend is the result minus
                ' the other.
                Case 65
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 + value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue - value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue - value1)
                    End If
                ' Formula 66 is result = value1 * (value2 - value3). Example: 2, 5 and 3 give 4.
                Case 66
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * (value2 - value3))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' When value2 equals value3 this divisor is zero.
                        _lastResult = CStr(resultValue / (value2 - value3))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' value2 = result / value1 + value3. In the example this is 4 / 2 + 3 = 5.
                        _lastResult = CStr(resultValue / value1 + value3)
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        ' value3 = value2 - result / value1. In the example this is 5 - 4 / 2 = 3.
                        _lastResult = CStr(-(resultValue / value1) + value2)
                    End If
                ' Formula 67 is result = value1 * value2 / value3. The same four-branch pattern is
                ' repeated for formulas 71, 89, 92, 93, 94 and 98.
                Case 67
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / value3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value1)
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        ' value3 = value1 * value2 / result. Example: 3 * 4 / 2 = 6 when the
                        ' forward result was 3 * 4 / 6 = 2.
                        _lastResult = CStr(value1 * value2 / resultValue)
                    End If
                ' Formula 68 divides by the square of value3. Example: 2, 8 and 2 give 16 / 4 = 4.
                Case 68
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / System.Math.Pow(value3, 2))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * System.Math.Pow(value3, 2) / value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * System.Math.Pow(value3, 2) / value1)
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        ' Sqrt returns only the non-negative root, so a negative value3 used in
                        ' the forward direction comes back positive. A negative quotient gives
                        ' NaN. In the example, Sqrt(16 / 4) = 2.
                        _lastResult = CStr(Sqrt(value1 * value2 / resultValue))
                    End If
                ' Formula 69 uses the same ratio as 56.
                Case 69
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / resultValue)
                    End If
                ' Formula 70 is result = value1 / (value2 * value3 * value4). Example: 24, 2, 3
                ' and 2 give 24 / 12 = 2.
                Case 70
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / (value2 * value3 * value4))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' value1 is the product of the result and the other three values. In the
                        ' example this is 2 * 2 * 3 * 2 = 24.
                        _lastResult = CStr(resultValue * value2 * value3 * value4)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / (resultValue * value3 * value4))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        ' value3 = value1 / (result * value2 * value4). In the example this is 24
                        ' / (2 * 2 * 2) = 3.
                        _lastResult = CStr(value1 / (resultValue * value2 * value4))
                    ElseIf .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / (resultValue * value2 * value3))
                    End If
                Case 71
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / value3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value1)
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / resultValue)
                    End If
                Case 72
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / resultValue)
                    End If
                Case 73
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / resultValue)
                    End If
                ' Formulas 74, 246, 277 and 282 share result = value1 / (value2 * value3).
                ' Example: 12, 2 and 3 give 2.
                Case 74, 246, 277, 282
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / (value2 * value3))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' value1 = result * value2 * value3. In the example this is 2 * 2 * 3 =
                        ' 12.
                        _lastResult = CStr(resultValue * value2 * value3)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' value2 = value1 / (value3 * result). The factors are written in the
                        ' other order, but the value is the same: 12 / 6 = 2.
                        _lastResult = CStr(value1 / (value3 * resultValue))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / (value2 * resultValue))
                    End If
                Case 75
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / resultValue)
                    End If
                ' Formula 76 reads the box texts directly with CDbl instead of using the
                ' parameters. Its numbers are therefore parsed from the form under the current
                ' culture, and a non-numeric entry raises an error that jumps to err_. This case
                ' also tests the boxes in the order 10, 02, 04, 01, 03.
                Case 76
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        ' box10 = box04 * box03 * box01 / box02. Example: 2 * 3 * 4 / 6 = 4.
                        _lastResult = CStr(CDbl(.GetInputBox04().Text) * CDbl(.GetInputBox03().Text) * CDbl(.GetInputBox01().Text) / CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' box02 = box04 * box03 * box01 / box10. In the example this is 24 / 4 =
                        ' 6.
                        _lastResult = CStr(CDbl(.GetInputBox04().Text) * CDbl(.GetInputBox03().Text) * CDbl(.GetInputBox01().Text) / CDbl(.GetInputBox10().Text))
                    ElseIf .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        ' box04 = box10 * box02 / (box03 * box01). In the example this is 4 * 6 /
                        ' 12 = 2.
                        _lastResult = CStr(CDbl(.GetInputBox10().Text) * CDbl(.GetInputBox02().Text) / (CDbl(.GetInputBox03().Text) * CDbl(.GetInputBox01().Text)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' Boxes 01 and 03 enter only through their product. Their two inverses are
                        ' therefore the same form, each dividing by the other box: 24 / (2 * 3) =
                        ' 4 here.
                        _lastResult = CStr(CDbl(.GetInputBox10().Text) * CDbl(.GetInputBox02().Text) / (CDbl(.GetInputBox04().Text) * CDbl(.GetInputBox03().Text)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text) * CDbl(.GetInputBox02().Text) / (CDbl(.GetInputBox04().Text) * CDbl(.GetInputBox01().Text)))
                    End If
                ' Formula 77 uses the same ratio as 56.
                Case 77
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / resultValue)
                    End If
                Case 81
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / resultValue)
                    End If
                Case 82
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / value1)
                    End If
                Case 84
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / value1)
                    End If
                Case 85
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / value1)
                    End If
                ' Formula 83 is result = value1 * value2 * (value4 - value3). The same five
                ' branches are repeated for formulas 87, 88, 95 and 96. Example: 2, 3, 10 and 15
                ' give 6 * 5 = 30.
                Case 83
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 * (value4 - value3))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' When value4 equals value3 this divisor is zero.
                        _lastResult = CStr(resultValue / (value2 * (value4 - value3)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value1 * (value4 - value3)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        ' value3 = value4 - result / (value1 * value2). In the example this is 15
                        ' - 30 / 6 = 10.
                        _lastResult = CStr(-resultValue / (value1 * value2) + value4)
                    ElseIf .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        ' value4 = result / (value1 * value2) + value3. In the example this is 5 +
                        ' 10 = 15.
                        _lastResult = CStr(resultValue / (value1 * value2) + value3)
                    End If
                Case 87
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 * (value4 - value3))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value2 * (value4 - value3)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value1 * (value4 - value3)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(-resultValue / (value1 * value2) + value4)
                    ElseIf .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value1 * value2) + value3)
                    End If
                Case 88
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 * (value4 - value3))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value2 * (value4 - value3)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value1 * (value4 - value3)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(-resultValue / (value1 * value2) + value4)
                    ElseIf .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value1 * value2) + value3)
                    End If
                ' Formula 91 is result = value1 * value2 * value3 / value4. Example: 2, 3, 4 and 6
                ' give 24 / 6 = 4.
                Case 91
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 * value3 / value4)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' value1 = result * value4 / (value2 * value3). In the example this is 4 *
                        ' 6 / 12 = 2.
                        _lastResult = CStr(resultValue * value4 / (value2 * value3))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value4 / (value1 * value3))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value4 / (value1 * value2))
                    ElseIf .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        ' value4 = value1 * value2 * value3 / result. In the example this is 24 /
                        ' 4 = 6.
                        _lastResult = CStr(value1 * value2 * value3 / resultValue)
                    End If
                Case 89
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / value3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value1)
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / resultValue)
                    End If
                Case 92
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / value3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value1)
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / resultValue)
                    End If
                ' Formulas 86, 263 and 265 are a three-factor product. Each factor is the result
                ' over the product of the other two. Example: 2, 3 and 4 give 24, and box 02
                ' recovers 24 / (4 * 2) = 3.
                Case 86, 263, 265
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 * value3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value3 * value2))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value3 * value1))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value1 * value2))
                    End If
                ' Formula 78 uses the same ratio as 56.
                Case 78
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / resultValue)
                    End If
                ' Formula 100 uses the same ratio as well.
                Case 100
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / resultValue)
                    End If
                Case 79
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 / resultValue)
                    End If
                Case 80
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / value1)
                    End If
                ' Formula 93 repeats the formula 67 pattern.
                Case 93
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / value3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value1)
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / resultValue)
                    End If
                Case 94
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / value3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value1)
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / resultValue)
                    End If
                Case 95
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 * (value4 - value3))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value2 * (value4 - value3)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value1 * (value4 - value3)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(-resultValue / (value1 * value2) + value4)
                    ElseIf .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value1 * value2) + value3)
                    End If
                Case 96
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 * (value4 - value3))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value2 * (value4 - value3)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value1 * (value4 - value3)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(-resultValue / (value1 * value2) + value4)
                    ElseIf .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue / (value1 * value2) + value3)
                    End If
                ' Formula 97 is the difference result = value1 - value2.
                Case 97
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 - value2)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' Subtracting -value2 is the same as adding it, so value1 = result +
                        ' value2.
                        _lastResult = CStr(resultValue - -value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' value2 = value1 - result. For example, value1 9 and result 4 give 5.
                        _lastResult = CStr(value1 - resultValue)
                    End If
                Case 98
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / value3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(resultValue * value3 / value1)
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value1 * value2 / resultValue)
                    End If
                ' Formula 99 is result = value2 * (value3 / value1) ^ value4, written as a
                ' quotient of powers. Example: value1 4, value2 10, value3 2 and value4 2 give 10
                ' * 4 / 16 = 2.5.
                Case 99
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CStr(value2 * (value3 ^ value4) / (value1 ^ value4))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' value1 = value3 * (value2 / result) ^ (1 / value4). In the example this
                        ' is 2 * 4 ^ 0.5 = 4. A negative base with a fractional exponent yields
                        ' NaN, and value4 = 0 makes the exponent infinite.
                        _lastResult = CStr(value3 * ((value2 / resultValue) ^ (1 / value4)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' value2 = result * value1 ^ value4 / value3 ^ value4. In the example this
                        ' is 2.5 * 16 / 4 = 10.
                        _lastResult = CStr(resultValue * (value1 ^ value4) / (value3 ^ value4))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        ' value3 = value1 * (result / value2) ^ (1 / value4). In the example this
                        ' is 4 * 0.25 ^ 0.5 = 2.
                        _lastResult = CStr(value1 * ((resultValue / value2) ^ (1 / value4)))
                    End If
                ' Formula 90 is a reciprocal sum: 1 / result = 1 / value1 + value2 / value3 + 1 /
                ' value4. The forward line writes the additions as subtraction of negatives.
                Case 90
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        ' Example: value1 2, value2 1, value3 4 and value4 4 give 1 / (0.5 + 0.25
                        ' + 0.25) = 1.
                        _lastResult = CStr(1 / (1 / value1 - -value2 / value3 - -1 / value4))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' value1 = 1 / (1 / result - value2 / value3 - 1 / value4). In the example
                        ' this is 1 / (1 - 0.25 - 0.25) = 2.
                        _lastResult = CStr(1 / (1 / resultValue - value2 / value3 - 1 / value4))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' value2 is the leftover reciprocal times value3. In the example this is
                        ' (1 - 0.5 - 0.25) * 4 = 1.
                        _lastResult = CStr((1 / resultValue - 1 / value1 - 1 / value4) * value3)
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        ' value3 = value2 divided by the same leftover. In the example this is 1 /
                        ' 0.25 = 4.
                        _lastResult = CStr(value2 / (1 / resultValue - 1 / value1 - 1 / value4))
                    ElseIf .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        ' value4 mirrors the value1 branch, with value1 taking the place of
                        ' value4. In the example this is 1 / (1 - 0.25 - 0.5) = 4.
                        _lastResult = CStr(1 / (1 / resultValue - value2 / value3 - 1 / value1))
                    End If
            End Select
        End With

' Control reaches this label both through the error jump and by falling through after End With.
' ReportError therefore runs on every path out of the Select, whether or not a result was stored.
err_:
        Call ApplicationHelper.ReportError()
    End Sub

End Module
