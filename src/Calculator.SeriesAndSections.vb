Option Strict Off
Option Explicit On

Partial Module Calculator

    ''' <summary>
    ''' Selects a series formula by e, then solves for whichever quantity is marked. The first input
    ''' box, in the order checked, whose text equals ResourceStrings.cpn(133194484) marks that
    ''' quantity; if several boxes match, the earliest one wins. In the arithmetic cases DimensionA
    ''' is the last term or sum, B the first term, C the count and D the difference or ratio. On
    ''' success control falls through to the hata label, so ApplicationHelper.ReportError runs after every
    ''' call; an error jumps to the same label.
    ''' </summary>
    Public Sub ComputeSeriesFactor(ByVal e As Integer)
        On Error GoTo hata
        Dim arealess, temp, temp2 As Double
        With WindowsApplication4.MainForm.DefInstance

            Select Case e
                Case 0
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: the nth term is first + (n-1)·difference, so B=2, C=5, D=3
                        ' gives 2 + 4·3 = 14.
                        _lastResult = CStr(DimensionB + (DimensionC - 1) * DimensionD)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA - (DimensionC - 1) * DimensionD)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Inverts the nth-term formula for n. A=14, B=2, D=3 gives 12/3 + 1 = 5; D
                        ' of zero gives an infinite Double rather than an error.
                        _lastResult = CStr((DimensionA - DimensionB) / DimensionD + 1)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((DimensionA - DimensionB) / (DimensionC - 1))
                    End If

                ' Arithmetic sum S = n/2·(2a + (n-1)d). For example B=2, C=5, D=3 gives 2.5·(4+12)
                ' = 40.
                Case 1
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionC / 2 * (2 * DimensionB + (DimensionC - 1) * DimensionD))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves the sum formula for the first term: a = (2S/n - (n-1)d)/2.
                        _lastResult = CStr((DimensionA * 2 / DimensionC - (DimensionC - 1) * DimensionD) / 2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Solving for n gives the quadratic d·n² + (2a-d)·n - 2S = 0. Here temp is
                        ' its linear coefficient, and temp2 below is its discriminant, b² -
                        ' 4·d·(-2S).
                        temp = CStr(2 * DimensionB - DimensionD)
                        temp2 = temp ^ 2 - 4 * DimensionD * -2 * DimensionA

                        ' A negative discriminant has no real count, so a message is shown instead
                        ' of taking the square root.
                        If temp2 < 0 Then
                            MsgBox(ResourceStrings.cpn(133308148))
                            _lastResult = ""
                        Else
                            temp2 = Math.Sqrt(temp2)
                            ' Both quadratic roots are returned, joined by a resource string, and
                            ' the caller must pick the meaningful one.
                            _lastResult = (-temp - temp2) / (2 * DimensionD) & ResourceStrings.cpn(133307697) & (-temp + temp2) / (2 * DimensionD)
                        End If

                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves the sum for the difference: d = (2S/n - 2a)/(n-1). A count of 1
                        ' divides by zero.
                        temp = DimensionA * 2 / DimensionC
                        temp2 = temp - 2 * DimensionB
                        _lastResult = CStr(temp2 / (DimensionC - 1))
                    End If

                Case 2
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Geometric nth term a·r^(n-1). For example B=3, D=2, C=4 gives 3·8 = 24.
                        _lastResult = CStr(DimensionB * DimensionD ^ (DimensionC - 1))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA / DimensionD ^ (DimensionC - 1))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Log(DimensionA / DimensionB) / Math.Log(DimensionD) + 1)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((DimensionA / DimensionB) ^ (1 / (DimensionC - 1)))
                    End If

                Case 3
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Finite geometric sum a(1-rⁿ)/(1-r). B=1, D=2, C=3 gives (1-8)/(1-2) = 7.
                        ' A ratio of exactly 1 makes both factors zero, and the Double result is
                        ' NaN rather than an error.
                        _lastResult = CStr(DimensionB * (1 - DimensionD ^ DimensionC) / (1 - DimensionD))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA * (1 - DimensionD) / (1 - DimensionD ^ DimensionC))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Log(1 - (DimensionA * (1 - DimensionD)) / DimensionB) / Math.Log(DimensionD))
                    End If

                Case 4
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Infinite geometric sum a/(1-r), meaningful only for |r| < 1. This code
                        ' does not check that range.
                        _lastResult = CStr(DimensionB / (1 - DimensionD))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA * (1 - DimensionD))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' An infinite series has no term count to solve for, so this branch only
                        ' shows a message and leaves _lastResult unchanged.
                        MsgBox(ResourceStrings.cpn(133307685), vbExclamation, ResourceStrings.cpn(133308003))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        ' Ratio recovered from S = a/(1-r). For example B=1, A=2 gives r = 0.5.
                        _lastResult = CStr(1 - DimensionB / DimensionA)
                    End If

                Case 5
                    temp = DimensionC - DimensionD
                    arealess = 1
                    ' (n-r)! is built in a Double. The product exceeds the Double range above
                    ' 170!, after which the quotient is no longer finite.
                    For CalcMode = 1 To temp
                        arealess = arealess * CalcMode
                    Next CalcMode
                    _lastResult = 1
                    For CalcMode = 1 To DimensionC
                        _lastResult = _lastResult * CalcMode
                    Next CalcMode
                    ' Permutations n!/(n-r)!. For example C=5, D=2 gives 120/3! = 20.
                    _lastResult = CStr(_lastResult / arealess)

                Case 6
                    temp = DimensionC - DimensionD
                    arealess = 1
                    For CalcMode = 1 To temp
                        arealess = arealess * CalcMode
                    Next CalcMode
                    _lastResult = 1
                    For CalcMode = 1 To DimensionC
                        _lastResult = _lastResult * CalcMode
                    Next CalcMode
                    SecondResult = 1
                    For CalcMode = 1 To DimensionD
                        SecondResult = SecondResult * CalcMode
                    Next CalcMode
                    ' Combinations n!/((n-r)!·r!). For example C=5, D=2 gives 120/(6·2) = 10.
                    _lastResult = CStr(_lastResult / (arealess * SecondResult))

            End Select
        End With
hata:
        Call ApplicationHelper.ReportError()
    End Sub
    ''' <summary>
    ''' Computes interest results with the same marked-box selection as the series method.
    ''' DimensionA is the final amount, B the principal, C the number of periods, D the rate per
    ''' period as a fraction and E the periodic payment. Here InputBox02 is tested before
    ''' InputBox01, so the time box wins when both match.
    ''' </summary>
    Public Sub ComputeInterestFactor(ByVal e As Integer)
        On Error GoTo hata
        Dim temp3, temp, temp2 As Double
        With WindowsApplication4.MainForm.DefInstance

            Select Case e
                Case 0
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Compound growth. For example B=1000, D=0.05, C=2 gives 1000·1.1025 =
                        ' 1102.5.
                        _lastResult = DimensionB * (1 + DimensionD) ^ DimensionC
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        temp = DimensionA / DimensionB
                        ' n = log(A/B)/log(1+D). The base-10 conversions cancel in the quotient,
                        ' so any log base gives the same n; A=1102.5, B=1000, D=0.05 gives 2.
                        temp2 = Math.Log(temp) / Math.Log(10)
                        temp3 = Math.Log(1 + DimensionD) / Math.Log(10)
                        _lastResult = temp2 / temp3
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = DimensionA / (1 + DimensionD) ^ DimensionC
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        temp = DimensionA / DimensionB
                        ' Rate from the C-th root of the growth factor. A=1102.5, B=1000, C=2
                        ' gives 1.05 - 1 = 0.05.
                        _lastResult = temp ^ (1 / DimensionC) - 1
                    End If

                Case 1
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Simple interest grows linearly. For example B=1000, D=0.05, C=2 gives
                        ' 1000·1.1 = 1100.
                        _lastResult = DimensionB * (1 + DimensionD * DimensionC)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves simple interest for time. A=1100, B=1000, D=0.05 gives 0.1/0.05 =
                        ' 2.
                        _lastResult = (DimensionA / DimensionB - 1) / DimensionD
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = DimensionA / (1 + DimensionD * DimensionC)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = (DimensionA / DimensionB - 1) / DimensionC
                    End If

                Case 2
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Grows the principal for C periods and subtracts the accumulated value of
                        ' payments E made at the start of each period. (1+D-1) in the denominator
                        ' is just D.
                        _lastResult = DimensionB * (1 + DimensionD) ^ DimensionC - DimensionE * (1 + DimensionD) * (((1 + DimensionD) ^ DimensionC - 1) / (1 + DimensionD - 1))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        ' Rearranges the balance equation for the payment: E = (B(1+D)^C - A)·D /
                        ' (((1+D)^C - 1)(1+D)). A rate of zero divides zero by zero.
                        _lastResult = (DimensionB * (1 + DimensionD) ^ DimensionC - DimensionA) * (1 + DimensionD - 1) / (((1 + DimensionD) ^ DimensionC - 1) * (1 + DimensionD))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Solving for the period count gives n = log((E(1+D) - A·D)/(E(1+D) -
                        ' B·D)) / log(1+D). temp and temp2 are that numerator and denominator.
                        temp = DimensionE * (1 + DimensionD) - (DimensionA * (1 + DimensionD - 1))
                        temp2 = DimensionE * (1 + DimensionD) - (DimensionB * (1 + DimensionD - 1))
                        temp3 = temp / temp2
                        _lastResult = Math.Log(temp3) / Math.Log(10)
                        _lastResult = _lastResult / (Math.Log(1 + DimensionD) / Math.Log(10))
                    ElseIf (.GetInputBox03().Text = ResourceStrings.cpn(133194484)) Or (.GetInputBox01().Text = ResourceStrings.cpn(133194484)) Then
                        MsgBox(ResourceStrings.cpn(133307726), vbExclamation, ResourceStrings.cpn(133308003))
                        _lastResult = 0
                    End If

                Case 3
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' The deposit form of case 2: payments are added to the grown principal
                        ' instead of subtracted.
                        _lastResult = DimensionB * (1 + DimensionD) ^ DimensionC + DimensionE * (1 + DimensionD) * (((1 + DimensionD) ^ DimensionC - 1) / (1 + DimensionD - 1))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = (DimensionA - DimensionB * (1 + DimensionD) ^ DimensionC) * (1 + DimensionD - 1) / (((1 + DimensionD) ^ DimensionC - 1) * (1 + DimensionD))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' The double minus adds E(1+D), mirroring case 2 with the payment sign
                        ' flipped.
                        temp = DimensionA * (1 + DimensionD - 1) - -DimensionE * (1 + DimensionD)
                        temp2 = DimensionB * (1 + DimensionD - 1) - -DimensionE * (1 + DimensionD)
                        temp3 = temp / temp2
                        _lastResult = Math.Log(temp3) / Math.Log(10)
                        _lastResult = _lastResult / (Math.Log(1 + DimensionD) / Math.Log(10))
                    ElseIf (.GetInputBox03().Text = ResourceStrings.cpn(133194484)) Or (.GetInputBox01().Text = ResourceStrings.cpn(133194484)) Then
                        MsgBox(ResourceStrings.cpn(133307726), vbExclamation, ResourceStrings.cpn(133308003))
                        _lastResult = 0
                    End If

            End Select

        End With
hata:
        Call ApplicationHelper.ReportError()
    End Sub
    ''' <summary>
    ''' Solves triangles and areas. DimensionD, DimensionE and ThirdParameter hold the sides and
    ''' DimensionA, DimensionB and DimensionC the opposite angles in radians, since Math.Cos and
    ''' Math.Sin use radians. Angles that are zero or less count as not given when choosing which
    ''' law to apply. The branches that show a validation message end with Exit Sub, so
    ''' ApplicationHelper.ReportError is skipped on those paths only.
    ''' </summary>
    Public Sub ComputeTrigonometricValue(ByVal e As Integer)
        On Error GoTo hata
        Dim temp, temp2, ratio, x1, x2 As Double
        With WindowsApplication4.MainForm.DefInstance

            Select Case e
                Case 0
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Law of cosines solved for the cosine of the angle opposite DimensionD.
                        ' For example sides 3, 4, 5 give (9-16-25)/(-40) = 0.8.
                        ratio = (DimensionD ^ 2 - DimensionE ^ 2 - ThirdParameter ^ 2) / (-2 * DimensionE * ThirdParameter)
                        ' Arccosine built from Atan: acos(x) = atan(-x/√(1-x²)) + π/2, where
                        ' 2·Atan(1) is π/2. A ratio of 0.8 gives about 0.6435 rad.
                        _lastResult = Math.Atan(-ratio / Math.Sqrt(-ratio * ratio + 1)) + 2 * Math.Atan(1)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' Same law, solved for the cosine of the angle opposite DimensionE.
                        ratio = (-DimensionD ^ 2 + DimensionE ^ 2 - ThirdParameter ^ 2) / (-2 * DimensionD * ThirdParameter)
                        _lastResult = Math.Atan(-ratio / Math.Sqrt(-ratio * ratio + 1)) + 2 * Math.Atan(1)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Same law, solved for the cosine of the angle opposite ThirdParameter.
                        ratio = (-DimensionD ^ 2 - DimensionE ^ 2 + ThirdParameter ^ 2) / (-2 * DimensionE * DimensionD)
                        _lastResult = Math.Atan(-ratio / Math.Sqrt(-ratio * ratio + 1)) + 2 * Math.Atan(1)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then

                        ' To find side DimensionD, the code needs the two other sides plus one
                        ' angle. Branches are tried in the order angle C, angle B, angle A.
                        If (DimensionE > 0 And ThirdParameter > 0 And DimensionC > 0) Then
                            ' With angle C known, the law of cosines for side ThirdParameter is a
                            ' quadratic in the unknown side: x² - 2E·cos(C)·x + (E² - T²) = 0.
                            ' temp and temp2 are its linear and constant terms.
                            temp = -2 * DimensionE * Math.Cos(DimensionC)
                            temp2 = (DimensionE ^ 2 - ThirdParameter ^ 2)
                            x1 = (-temp + Math.Sqrt(temp ^ 2 - 4 * temp2)) / 2
                            x2 = (-temp - Math.Sqrt(temp ^ 2 - 4 * temp2)) / 2
                            ' Only the root with the plus sign is kept. A negative discriminant
                            ' makes Math.Sqrt return NaN rather than raise an error.
                            _lastResult = x1
                        ElseIf (DimensionE > 0 And ThirdParameter > 0 And DimensionB > 0) Then
                            temp = -2 * ThirdParameter * Math.Cos(DimensionB)
                            temp2 = (ThirdParameter ^ 2 - DimensionE ^ 2)
                            x1 = (-temp + Math.Sqrt(temp ^ 2 - 4 * temp2)) / 2
                            x2 = (-temp - Math.Sqrt(temp ^ 2 - 4 * temp2)) / 2
                            _lastResult = x1
                        ElseIf (DimensionE > 0 And ThirdParameter > 0 And DimensionA > 0) Then
                            ' When the angle opposite the unknown side is known, the law of
                            ' cosines gives the side directly. Sides 3 and 4 with an angle of π/2
                            ' give 5.
                            _lastResult = Math.Sqrt(DimensionE ^ 2 + ThirdParameter ^ 2 - 2 * DimensionE * ThirdParameter * Math.Cos(DimensionA))
                        Else
                            MsgBox(ResourceStrings.cpn(133307773), vbExclamation, ResourceStrings.cpn(133200932))
                            Exit Sub
                        End If
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        ' Same scheme for side DimensionE, with DimensionD and ThirdParameter as
                        ' the known sides.
                        If (DimensionD > 0 And ThirdParameter > 0 And DimensionC > 0) Then
                            temp = -2 * DimensionD * Math.Cos(DimensionC)
                            temp2 = (DimensionD ^ 2 - ThirdParameter ^ 2)
                            x1 = (-temp + Math.Sqrt(temp ^ 2 - 4 * temp2)) / 2
                            x2 = (-temp - Math.Sqrt(temp ^ 2 - 4 * temp2)) / 2
                            _lastResult = x1
                        ElseIf (DimensionD > 0 And ThirdParameter > 0 And DimensionB > 0) Then
                            _lastResult = Math.Sqrt(DimensionD ^ 2 + ThirdParameter ^ 2 - 2 * DimensionD * ThirdParameter * Math.Cos(DimensionB))
                        ElseIf (DimensionD > 0 And ThirdParameter > 0 And DimensionA > 0) Then
                            temp = -2 * ThirdParameter * Math.Cos(DimensionA)
                            temp2 = (ThirdParameter ^ 2 - DimensionD ^ 2)
                            x1 = (-temp + Math.Sqrt(temp ^ 2 - 4 * temp2)) / 2
                            x2 = (-temp - Math.Sqrt(temp ^ 2 - 4 * temp2)) / 2
                            _lastResult = x1
                        Else
                            MsgBox(ResourceStrings.cpn(133307773), vbExclamation, ResourceStrings.cpn(133200932))
                            Exit Sub
                        End If
                    ElseIf .GetInputBox05().Text = ResourceStrings.cpn(133194484) Then
                        ' Same scheme for side ThirdParameter, with DimensionD and DimensionE as
                        ' the known sides.
                        If (DimensionE > 0 And DimensionD > 0 And DimensionB > 0) Then
                            temp = -2 * DimensionD * Math.Cos(DimensionB)
                            temp2 = (DimensionD ^ 2 - DimensionE ^ 2)
                            x1 = (-temp + Math.Sqrt(temp ^ 2 - 4 * temp2)) / 2
                            x2 = (-temp - Math.Sqrt(temp ^ 2 - 4 * temp2)) / 2
                            _lastResult = x1
                        ElseIf (DimensionE > 0 And DimensionD > 0 And DimensionC > 0) Then
                            _lastResult = Math.Sqrt(DimensionD ^ 2 + DimensionE ^ 2 - 2 * DimensionE * DimensionD * Math.Cos(DimensionC))
                        ElseIf (DimensionD > 0 And DimensionE > 0 And DimensionA > 0) Then
                            temp = -2 * DimensionE * Math.Cos(DimensionA)
                            temp2 = (DimensionE ^ 2 - DimensionD ^ 2)
                            x1 = (-temp + Math.Sqrt(temp ^ 2 - 4 * temp2)) / 2
                            x2 = (-temp - Math.Sqrt(temp ^ 2 - 4 * temp2)) / 2
                            _lastResult = x1
                        Else
                            MsgBox(ResourceStrings.cpn(133307773), vbExclamation, ResourceStrings.cpn(133200932))
                            Exit Sub
                        End If
                    End If

                Case 1
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        If (DimensionB > 0 And DimensionD > 0 And DimensionE > 0) Then
                            ' Law of sines solved for an angle: sin(A) = sin(B)·D/E.
                            ratio = Math.Sin(DimensionB) * DimensionD / DimensionE
                            ' This test holds when ratio² ≥ 1. No angle has such a sine, and the
                            ' Atan form below would divide by zero.
                            If (-ratio * ratio <= -1) Then
                                MsgBox(ResourceStrings.cpn(133307820), vbExclamation, ResourceStrings.cpn(133200932))
                                Exit Sub
                            Else
                                ' Arcsine via atan(x/√(1-x²)) returns only the angle up to π/2.
                                ' For example B=π/6 with D=E gives ratio 0.5 and an angle of π/6.
                                _lastResult = Math.Atan(ratio / Math.Sqrt(-ratio * ratio + 1))
                            End If
                        ElseIf (DimensionC > 0 And DimensionD > 0 And ThirdParameter > 0) Then
                            ratio = Math.Sin(DimensionC) * DimensionD / ThirdParameter
                            If (-ratio * ratio <= -1) Then
                                MsgBox(ResourceStrings.cpn(133307820), vbExclamation, ResourceStrings.cpn(133200932))
                                Exit Sub
                            Else
                                _lastResult = Math.Atan(ratio / Math.Sqrt(-ratio * ratio + 1))
                            End If
                        Else
                            MsgBox(ResourceStrings.cpn(133307773), vbExclamation, ResourceStrings.cpn(133200932))
                            Exit Sub
                        End If
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        If (DimensionA > 0 And DimensionD > 0 And DimensionE > 0) Then
                            ratio = Math.Sin(DimensionA) * DimensionE / DimensionD
                            If (-ratio * ratio <= -1) Then
                                MsgBox(ResourceStrings.cpn(133307820), vbExclamation, ResourceStrings.cpn(133200932))
                                Exit Sub
                            Else
                                _lastResult = Math.Atan(ratio / Math.Sqrt(-ratio * ratio + 1))
                            End If
                        ElseIf (DimensionC > 0 And ThirdParameter > 0 And DimensionE > 0) Then
                            ratio = Math.Sin(DimensionC) * DimensionE / ThirdParameter
                            If (-ratio * ratio <= -1) Then
                                MsgBox(ResourceStrings.cpn(133307820), vbExclamation, ResourceStrings.cpn(133200932))
                                Exit Sub
                            Else
                                _lastResult = Math.Atan(ratio / Math.Sqrt(-ratio * ratio + 1))
                            End If
                        Else
                            MsgBox(ResourceStrings.cpn(133307773), vbExclamation, ResourceStrings.cpn(133200932))
                            Exit Sub
                        End If
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = DimensionA / (1 + DimensionD * DimensionC)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = (DimensionA / DimensionB - 1) / DimensionC
                    End If

                Case 2
                    ' Triangle area as half of base times height.
                    _lastResult = 0.5 * DimensionA * DimensionB

                Case 3
                    ' Area from two sides and their included angle. Sides 3 and 4 with an angle of
                    ' π/2 give 6.
                    _lastResult = 0.5 * DimensionA * DimensionB * Math.Sin(DimensionC)
            End Select
        End With
hata:
        Call ApplicationHelper.ReportError()
    End Sub
    ''' <summary>
    ''' Evaluates closed-form section formulas chosen by e from DimensionA to DimensionD and
    ''' ElasticModulus. Cases that produce two values write the second one to SecondResult. The
    ''' other cases leave SecondResult untouched, so it still holds the value from an earlier call.
    ''' </summary>
    Public Sub ComputeSectionProperty(ByVal e As Integer)
        On Error GoTo hata
        With WindowsApplication4.MainForm.DefInstance

            Select Case e
                Case 0
                    ' Single-value cases use no form field inside this With block; they read only
                    ' module fields.
                    _lastResult = DimensionA * DimensionB / DimensionC
                Case 1
                    _lastResult = 2 * DimensionA / 5
                Case 2
                    _lastResult = 4 * DimensionA / (3 * ElasticModulus)
                Case 3
                    _lastResult = 2 * DimensionA * DimensionB / (3 * DimensionC)
                Case 4
                    _lastResult = (DimensionA ^ 3) / (12 * DimensionB)
                Case 5
                    _lastResult = 2 * DimensionA * (DimensionC ^ 3 - DimensionD ^ 3) / (3 * DimensionB * (DimensionC ^ 2 - DimensionD ^ 2))
                Case 6
                    _lastResult = 1 / 3 * DimensionA
                Case 7
                    ' Trapezoid centroid form h(b + 2c)/(3(b + c)). For example A=3, B=2, C=4
                    ' gives 30/18 ≈ 1.667.
                    _lastResult = DimensionA * (DimensionB + 2 * DimensionC) / (3 * (DimensionB + DimensionC))
                Case 8
                    _lastResult = 4 * DimensionA / (3 * ElasticModulus)
                Case 9
                    _lastResult = 1 / 2 * DimensionB ^ 2 * DimensionA
                    ' 3B² + B² reduces to 4B², so SecondResult equals A·B²/3.
                    SecondResult = DimensionA * (3 * DimensionB ^ 2 + DimensionB ^ 2) / 12
                Case 10
                    _lastResult = 1 * DimensionB ^ 2 * DimensionA
                    SecondResult = 1 / 2 * DimensionB ^ 2 * DimensionA
                Case 11
                    _lastResult = 1 / 2 * DimensionA * (DimensionB ^ 2 + DimensionC ^ 2)
                    SecondResult = DimensionA * (3 * DimensionB ^ 2 + 3 * DimensionC ^ 2 + DimensionD ^ 2) / 12
                Case 12
                    _lastResult = 0.3 * DimensionB ^ 2 * DimensionA
                    SecondResult = 0.0375 * DimensionA * (4 * DimensionB ^ 2 + DimensionC ^ 2)
                Case 13
                    _lastResult = 0.4 * DimensionB ^ 2 * DimensionA
                    SecondResult = 0.4 * DimensionB ^ 2 * DimensionA
                Case 14
                    _lastResult = DimensionA * (DimensionB ^ 2 + 3 / 4 * DimensionC ^ 2)
                    SecondResult = DimensionA * (4 * DimensionB ^ 2 + 5 * DimensionC ^ 2) / 8
                Case 15
                    ' Rectangle second moments b·h³/12 and b³·h/12. For example A=2, B=6 gives 36
                    ' and 4.
                    _lastResult = DimensionA * (DimensionB ^ 3) / 12
                    SecondResult = (DimensionA ^ 3) * DimensionB / 12
                Case 16
                    ' ElasticModulus multiplies d⁴/64 here and in case 17, where the hollow form
                    ' subtracts the inner diameter's fourth power.
                    _lastResult = (DimensionA ^ 4) * ElasticModulus / 64
                Case 17
                    _lastResult = ((DimensionA ^ 4) - (DimensionB ^ 4)) * ElasticModulus / 64
                Case 18
                    _lastResult = ElasticModulus * DimensionA * (DimensionB ^ 3) / 4
                    SecondResult = ElasticModulus * (DimensionA ^ 3) * DimensionB / 4
                Case 19
                    _lastResult = 0.5412 * (DimensionA ^ 4)
                Case 20
                    _lastResult = DimensionA * (DimensionB ^ 3) / 36
                    ' Two results with different divisors: A·B³/36 goes to _lastResult and A³·B/48
                    ' goes to SecondResult.
                    SecondResult = (DimensionA ^ 3) * DimensionB / 48
            End Select
        End With
hata:
        ' Reached by falling through after every case as well as on error, so ApplicationHelper.ReportError
        ' runs after each call.
        Call ApplicationHelper.ReportError()
    End Sub

End Module
