Partial Module Calculator
    ''' <summary>
    ''' Solves the formula chosen by formulaId for whichever input box holds the marker text from
    ''' ResourceStrings.cpn(133194484), and stores the answer as a string in _lastResult through
    ''' CStr, so its format follows the current culture. Below, boxNN means the text of
    ''' .GetInputBoxNN(). Cases take their numbers in one of three ways: from value1 to value4
    ''' (cases 53, 246, 263 and 265), from the module's DimensionA to DimensionE, ElasticModulus and
    ''' ThirdParameter members, or from CDbl of box text at solve time. In each group the first
    ''' quantity (value1, DimensionA or box10) is the one the forward formula computes.
    ''' </summary>
    Public Sub CalculateFormula(ByVal formulaId As Integer, ByVal value1 As Double, ByVal value2 As Double, ByVal value3 As Double, ByVal value4 As Double, ByVal value5 As Double, ByVal value6 As Double)
        ' Any runtime error jumps straight to L0, for example CDbl failing on text that is not a
        ' number. The failing branch then writes nothing, and _lastResult keeps whatever it held
        ' before. Floating-point division by zero, and Math.Sqrt, Math.Log or Math.Pow with
        ' out-of-range arguments, raise no error. They yield Infinity or NaN, which CStr turns
        ' into text that is stored as the result.
        On Error GoTo L0
        ' Every .GetInputBoxNN() call below goes to the form instance returned by
        ' WindowsApplication4.MainForm.DefInstance, so the boxes compared and read are that
        ' instance's boxes.
        With WindowsApplication4.MainForm.DefInstance

            ' An id that matches no Case falls through without touching _lastResult. Ids listed
            ' together in one Case share exactly the same formula and box layout, so changing that
            ' body changes all of them.
            Select Case formulaId
                Case 274
                    ' Each case picks its unknown with an If/ElseIf chain in the order box10,
                    ' box01, box02, box03, box04. If several boxes hold the marker text, only the
                    ' first in that order is solved, and if none does, the case writes nothing.
                    ' Case 274's forward formula is DimensionA =
                    ' 2·ElasticModulus·DimensionB·DimensionC·DimensionD/ln(DimensionE/ThirdParameter).
                    ' The logarithm needs a positive ratio, and a ratio of exactly 1 makes ln zero
                    ' and the quotient infinite.
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(2*ElasticModulus*DimensionB*DimensionC*(DimensionD/Math.Log(DimensionE/ThirdParameter)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' The box01 branch divides DimensionA by every other factor of the forward
                        ' product. The box02 branch below does the same with DimensionB in place
                        ' of DimensionC.
                        _lastResult = CStr(DimensionA/(2*ElasticModulus*DimensionC*(DimensionD/Math.Log(DimensionE/ThirdParameter))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA/(2*ElasticModulus*DimensionB*(DimensionD/Math.Log(DimensionE/ThirdParameter))))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        ' For box03 and box04 this case does not solve anything. It shows one of
                        ' two information messages and writes "0" to the result instead of leaving
                        ' the previous value in place.
                        MsgBox(ResourceStrings.cpn(133303089), MsgBoxStyle.Information)
                        _lastResult = CStr(0)
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        MsgBox(ResourceStrings.cpn(133303113), MsgBoxStyle.Information)
                        _lastResult = CStr(0)
                    End If
                Case 53
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 53: value1 = value2·value3/value4. Example: value2 6, value3 4,
                        ' value4 3 gives 6·4/3 = 8. The box01 branch then recovers value2 as 8·3/4
                        ' = 6, and the box03 branch recovers value4 as 6·4/8 = 3.
                        _lastResult = CStr(value2*value3/value4)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1*value4/value3)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1*value4/value2)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2*value3/value1)
                    End If
                Case 273
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 273 reads the box text directly: box10 = box01·box02·box03/box04.
                        ' Example 3, 2, 4, 6 gives 3·2·4/6 = 4, and the box01 branch gives back
                        ' 4·6/(2·4) = 3. A zero box04 in the forward direction yields Infinity,
                        ' not an error.
                        _lastResult = CStr((CDbl(.GetInputBox02().Text)*CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox03().Text)) / CDbl(.GetInputBox04().Text))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox04().Text)) / (CDbl(.GetInputBox02().Text)*CDbl(.GetInputBox03().Text)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox04().Text)) / (CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox03().Text)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox04().Text)) / (CDbl(.GetInputBox02().Text)*CDbl(.GetInputBox01().Text)))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)*CDbl(.GetInputBox03().Text)) / CDbl(.GetInputBox10().Text))
                    End If
                Case 272
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 272: DimensionA =
                        ' 1.7320508075688772·DimensionB·DimensionC·cos(DimensionD). Math.Cos takes
                        ' DimensionD as radians. A cosine of zero makes the box01 and box02
                        ' divisions below infinite.
                        _lastResult = CStr(1.7320508075688772 * DimensionB * DimensionC * Math.Cos(DimensionD))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then

                        _lastResult = CStr(DimensionA / (1.7320508075688772 * DimensionC * Math.Cos(DimensionD)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then

                        _lastResult = CStr(DimensionA / (1.7320508075688772 * DimensionB * Math.Cos(DimensionD)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then

                        ' For box03 the branch returns the angle whose cosine is
                        ' DimensionA/(1.7320508075688772·DimensionB·DimensionC).
                        _lastResult = CStr(Math.Acos(DimensionA / (1.7320508075688772 * DimensionB * DimensionC)))

                    End If

                Case 271
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 271 mirrors case 272 with Math.Sin in place of Math.Cos. A
                        ' DimensionD of 0 makes the sine zero and the box01 and box02 results
                        ' infinite.
                        _lastResult = CStr(1.7320508075688772 * DimensionB * DimensionC * Math.Sin(DimensionD))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then

                        _lastResult = CStr(DimensionA / (1.7320508075688772 * DimensionC * Math.Sin(DimensionD)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then

                        _lastResult = CStr(DimensionA / (1.7320508075688772 * DimensionB * Math.Sin(DimensionD)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then

                        ' As in case 272, the box03 result is the angle, here through its sine.
                        _lastResult = CStr(Math.Asin(DimensionA / (1.7320508075688772 * DimensionB * DimensionC)))

                    End If

                Case 270
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 270 and 267 share this two-quantity form: DimensionA =
                        ' 1.7320508075688772·DimensionB, and the box01 branch divides by the same
                        ' constant. Example: DimensionB 10 gives 17.320508075688772, and dividing
                        ' that back returns 10 up to rounding.
                        _lastResult = CStr(DimensionB * 1.7320508075688772)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA / 1.7320508075688772)
                    End If
                Case 251
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 251: DimensionA = 0.5·DimensionB²·DimensionC/DimensionD. Example
                        ' DimensionB 4, DimensionC 3, DimensionD 2 gives 0.5·16·3/2 = 12. The
                        ' box01 branch gives √(12·2/1.5) = √16 = 4, and the box03 branch gives
                        ' 0.5·16·3/12 = 2.
                        _lastResult = CStr(0.5 * Math.Pow(DimensionB, 2) * DimensionC / DimensionD)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' Only the non-negative root is returned. If
                        ' DimensionA·DimensionD/(0.5·DimensionC) is negative, Math.Sqrt yields
                        ' NaN.
                        _lastResult = CStr(Math.Sqrt(DimensionA * DimensionD / (0.5 * DimensionC)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA * DimensionD / (0.5 * Math.Pow(DimensionB, 2)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(0.5 * Math.Pow(DimensionB, 2) * DimensionC / DimensionA)
                    End If
                Case 267
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionB * 1.7320508075688772)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA / 1.7320508075688772)
                    End If
                Case 268
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 268 and 269 treat the two quantities as equal, so the unknown is
                        ' just a copy of the other member's value.
                        _lastResult = CStr(DimensionB)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA)
                    End If
                Case 269
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionB)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA)
                    End If
                Case 41, 264, 266
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 41, 264 and 266: box10 = box01·box02². Example box01 3, box02 2
                        ' gives 12. Solving box02 from 12 and 3 gives √4 = 2, always the
                        ' non-negative root, and a negative ratio gives NaN.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*Math.Pow(CDbl(.GetInputBox02().Text), 2))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/Math.Pow(CDbl(.GetInputBox02().Text), 2))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt((CDbl(.GetInputBox10().Text)/CDbl(.GetInputBox01().Text))))
                    End If

                Case 42, 245
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 42 and 245: box10 = box01²/box02. Example box01 6, box02 4 gives
                        ' 36/4 = 9. The box01 branch gives √(9·4) = 6, and the box02 branch gives
                        ' 36/9 = 4.
                        _lastResult = CStr(Math.Pow(CDbl(.GetInputBox01().Text), 2)/CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox02().Text)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(CDbl(.GetInputBox01().Text), 2)/CDbl(.GetInputBox10().Text))
                    End If
                Case 43
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 43, and the identical cases 48 and 250 below: box10 =
                        ' 0.5·box01·box02². Example box01 2, box02 3 gives 0.5·2·9 = 9. box01
                        ' comes back as 9·2/9 = 2, and box02 as √(18/2) = 3.
                        _lastResult = CStr(0.5*CDbl(.GetInputBox01().Text)*Math.Pow(CDbl(.GetInputBox02().Text), 2))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*2/Math.Pow(CDbl(.GetInputBox02().Text), 2))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(CDbl(.GetInputBox10().Text)*2/CDbl(.GetInputBox01().Text)))
                    End If

                Case 44
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 44, 45, 46 and 50 share the product form of the 40 group: box10 =
                        ' box01·box02, and each factor is box10 divided by the other. Example 5
                        ' and 4 give 20, and 20/4 returns 5.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/CDbl(.GetInputBox01().Text))
                    End If
                Case 45
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/CDbl(.GetInputBox01().Text))
                    End If
                Case 46
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/CDbl(.GetInputBox01().Text))
                    End If

                Case 47
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 47: box10 = 1/(2·ElasticModulus·box01·box02). The product
                        ' box10·box01·box02 always equals 1/(2·ElasticModulus), so all three
                        ' unknowns take one shape: the reciprocal of 2·ElasticModulus times the
                        ' other two. A zero ElasticModulus or a zero known value yields Infinity.
                        _lastResult = CStr(1/(2*ElasticModulus*CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(1/(2*ElasticModulus*CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox02().Text)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(1/(2*ElasticModulus*CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox01().Text)))
                    End If
                Case 48, 250
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(0.5*CDbl(.GetInputBox01().Text)*Math.Pow(CDbl(.GetInputBox02().Text), 2))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*2/Math.Pow(CDbl(.GetInputBox02().Text), 2))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(CDbl(.GetInputBox10().Text)*2/CDbl(.GetInputBox01().Text)))
                    End If
                Case 49
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 49 is a ratio: box10 = box01/box02. Example 10 and 4 give 2.5.
                        ' box01 is then 2.5·4 = 10, and box02 is 10/2.5 = 4.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)/CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)/CDbl(.GetInputBox10().Text))
                    End If
                Case 50
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/CDbl(.GetInputBox01().Text))
                    End If

                Case 51
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 51: box10 = 2·ElasticModulus·box01·box02. Each factor is box10 over
                        ' 2·ElasticModulus times the other factor.
                        _lastResult = CStr(2*ElasticModulus*CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/(2*ElasticModulus*CDbl(.GetInputBox02().Text)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/(2*ElasticModulus*CDbl(.GetInputBox01().Text)))
                    End If

                Case 52
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 52: box10 = 1/(2·ElasticModulus·√(box01·box02)). Solving gives
                        ' √(box01·box02) = 1/(2·ElasticModulus·box10), so the inverse branches
                        ' square that reciprocal and divide by the other known value. A negative
                        ' product box01·box02 makes the forward result NaN.
                        _lastResult = CStr(1/(2*ElasticModulus*Math.Sqrt(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(1/(2*ElasticModulus*CDbl(.GetInputBox10().Text)), 2)/ (CDbl(.GetInputBox02().Text)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(1/(2*ElasticModulus*CDbl(.GetInputBox10().Text)), 2)/ (CDbl(.GetInputBox01().Text)))
                    End If
                Case 40, 247, 253, 254, 259, 261, 262
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 40, 247, 253, 254, 259, 261 and 262 all use box10 = box01·box02,
                        ' so changing this body changes every one of them.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/CDbl(.GetInputBox01().Text))
                    End If
                Case 34
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 34: DimensionA = DimensionB²·DimensionD·DimensionC. The box01
                        ' branch takes the non-negative root of
                        ' DimensionA/(DimensionC·DimensionD). The box02 branch divides out
                        ' DimensionB²·DimensionD.
                        _lastResult = CStr(Math.Pow(DimensionB, 2)*DimensionD*DimensionC)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(DimensionA/(DimensionC*DimensionD)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA/(Math.Pow(DimensionB, 2)*DimensionD))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA/(DimensionC*Math.Pow(DimensionB, 2)))
                    End If
                Case 35
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 35: DimensionA = DimensionB²·DimensionD/DimensionC. Example
                        ' DimensionB 2, DimensionD 3, DimensionC 4 gives 4·3/4 = 3. The box01
                        ' branch gives √(3·4/3) = 2, box02 gives 4·3/3 = 4, and box03 gives 3·4/4
                        ' = 3.
                        _lastResult = CStr(Math.Pow(DimensionB, 2)*DimensionD/DimensionC)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt(DimensionA*DimensionC/DimensionD))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(DimensionB, 2)*DimensionD/DimensionA)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA*DimensionC/Math.Pow(DimensionB, 2))
                    End If
                Case 36, 252, 255, 256, 257
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 36, 252, 255, 256 and 257: DimensionA =
                        ' DimensionB·DimensionC·DimensionD. Each factor is DimensionA divided by
                        ' the product of the other two. Example 2, 3, 4 gives 24, and DimensionC
                        ' comes back as 24/(2·4) = 3.
                        _lastResult = CStr(DimensionB*DimensionC*DimensionD)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA/(DimensionC*DimensionD))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA/(DimensionB*DimensionD))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA/(DimensionB*DimensionC))
                    End If
                Case 37
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 37: subtracting a negated value is addition, so box10 =
                        ' box01·box02/(box01 + box02). Example 6 and 3 give 18/9 = 2. The box01
                        ' branch gives 3·2/(3 − 2) = 6, and box02 gives 6·2/(6 − 2) = 3. Equal
                        ' values in a denominator difference yield Infinity or NaN rather than an
                        ' error.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)/(CDbl(.GetInputBox01().Text)-(-CDbl(.GetInputBox02().Text))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox02().Text)*CDbl(.GetInputBox10().Text)/(CDbl(.GetInputBox02().Text)-CDbl(.GetInputBox10().Text)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox10().Text)/(CDbl(.GetInputBox01().Text)-CDbl(.GetInputBox10().Text)))
                    End If
                Case 38
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 38: box10 = box01·box03/(box03 + box02). Example box01 10, box02 2,
                        ' box03 3 gives 30/5 = 6. box01 is recovered as 6·5/3 = 10, box02 as (10·3
                        ' − 6·3)/6 = 2, and box03 as 6·2/(10 − 6) = 3.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox03().Text)/(CDbl(.GetInputBox03().Text)-(-CDbl(.GetInputBox02().Text))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*(CDbl(.GetInputBox03().Text)-(-CDbl(.GetInputBox02().Text)))/CDbl(.GetInputBox03().Text))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox03().Text)-CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox03().Text))/CDbl(.GetInputBox10().Text))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox02().Text)/(CDbl(.GetInputBox01().Text)-CDbl(.GetInputBox10().Text)))
                    End If
                Case 39
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 39 moves box02 into the numerator: box10 = box01·box02/(box03 +
                        ' box02). Example box01 10, box02 3, box03 2 gives 30/5 = 6. box01 is
                        ' 6·5/3 = 10, box02 is 6·2/(10 − 6) = 3, and box03 is (30 − 18)/6 = 2.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)/(CDbl(.GetInputBox03().Text)-(-CDbl(.GetInputBox02().Text))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*(CDbl(.GetInputBox03().Text)-(-CDbl(.GetInputBox02().Text)))/CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox03().Text)/(CDbl(.GetInputBox01().Text)-CDbl(.GetInputBox10().Text)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)-CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox02().Text))/CDbl(.GetInputBox10().Text))
                    End If
                Case 33, 242, 248, 260
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 33, 242, 248 and 260, and case 32 further down with the same body:
                        ' DimensionA = DimensionB/DimensionC. Example 12 and 4 give 3. DimensionB
                        ' is then 3·4 = 12, and DimensionC is 12/3 = 4.
                        _lastResult = CStr(DimensionB/DimensionC)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA*DimensionC)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionB/DimensionA)
                    End If

                Case 1
                    ' Ids 1 and 3 hand off to SolveDerivedValue, and ids 2 and 5 to
                    ' SolveAlternateValue. Each passes the literal 1 for all five arguments,
                    ' whatever values this method received, and this procedure writes nothing to
                    ' _lastResult for these ids.
                    SolveDerivedValue(1, 1, 1, 1, 1)
                Case 2
                    SolveAlternateValue(1, 1, 1, 1, 1)
                Case 3
                    SolveDerivedValue(1, 1, 1, 1, 1)
                Case 4
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 4: box10 = 2·√(box01·box02). Example 4 and 9 give 2·6 = 12. The
                        ' box01 branch gives 144/(4·9) = 4, and the box02 branch gives 144/(4·4) =
                        ' 9.
                        _lastResult = CStr(2*Math.Sqrt(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(CDbl(.GetInputBox10().Text), 2)/(4*(CDbl(.GetInputBox02().Text))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(CDbl(.GetInputBox10().Text), 2)/(4*(CDbl(.GetInputBox01().Text))))
                    End If
                Case 5
                    SolveAlternateValue(1, 1, 1, 1, 1)
                Case 6
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 6: box10 = box01·box02·box03. Each factor is box10 over the product
                        ' of the other two.
                        _lastResult = CStr((CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)*CDbl(.GetInputBox03().Text)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/((CDbl(.GetInputBox02().Text)*CDbl(.GetInputBox03().Text))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/((CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox03().Text))))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/((CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text))))
                    End If

                Case 7
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 7: box10 = (2/3)·box01·box02·√(2·box03)·(box05^1.5 − box04^1.5). In
                        ' Visual Basic the / operator always divides as Double, so 2/3, 3/2 and
                        ' 1/2 here are fractions, not integer quotients. Only box10, box01 and
                        ' box02 are solved; with another box blank nothing is written. A negative
                        ' box04 or box05 makes Math.Pow return NaN.
                        _lastResult = CStr((2/3)*CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)*Math.Sqrt(2*CDbl(.GetInputBox03().Text))*(Math.Pow(CDbl(.GetInputBox05().Text), (3/2))-Math.Pow(CDbl(.GetInputBox04().Text), (3/2))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' Multiplying box10 by 3/2 undoes the leading 2/3. Dividing by the
                        ' remaining factors then isolates box01, and the box02 branch below works
                        ' the same way.
                        _lastResult = CStr((CDbl(.GetInputBox10().Text)*3/2)/(CDbl(.GetInputBox02().Text)*Math.Sqrt(2*CDbl(.GetInputBox03().Text))*(Math.Pow(CDbl(.GetInputBox05().Text), (3/2))-Math.Pow(CDbl(.GetInputBox04().Text), (3/2)))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((CDbl(.GetInputBox10().Text)*3/2)/(CDbl(.GetInputBox01().Text)*Math.Sqrt(2*CDbl(.GetInputBox03().Text))*(Math.Pow(CDbl(.GetInputBox05().Text), (3/2))-Math.Pow(CDbl(.GetInputBox04().Text), (3/2)))))
                    End If

                Case 8
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 8: x − (−y)/z is x + y/z, so box10 = box01·√(2·(box02·box03 +
                        ' box04/box05)). Example box01 2, box02 3, box03 2, box04 4, box05 2: 6 +
                        ' 2 = 8, √16 = 4, result 8. The box02 branch reverses this: (64/4/2 − 2)/2
                        ' = 3.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*Math.Sqrt(2*(CDbl(.GetInputBox02().Text)*CDbl(.GetInputBox03().Text)-(-CDbl(.GetInputBox04().Text))/CDbl(.GetInputBox05().Text))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/Math.Sqrt(2*(CDbl(.GetInputBox02().Text)*CDbl(.GetInputBox03().Text)-(-CDbl(.GetInputBox04().Text))/CDbl(.GetInputBox05().Text))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((Math.Pow(CDbl(.GetInputBox10().Text), 2)/Math.Pow(CDbl(.GetInputBox01().Text), 2)/2-CDbl(.GetInputBox04().Text)/CDbl(.GetInputBox05().Text))/CDbl(.GetInputBox03().Text))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((Math.Pow(CDbl(.GetInputBox10().Text), 2)/Math.Pow(CDbl(.GetInputBox01().Text), 2)/2-CDbl(.GetInputBox04().Text)/CDbl(.GetInputBox05().Text))/CDbl(.GetInputBox02().Text))
                    End If
                Case 9
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 9 is case 8 with one more leading factor: box10 =
                        ' box01·box02·√(2·(box03·box04 + box05/box06)). The box03 and box04
                        ' branches square box10/(box01·box02), halve it, subtract box05/box06, and
                        ' divide by whichever of box03 or box04 is known.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)*Math.Sqrt(2*(CDbl(.GetInputBox03().Text)*CDbl(.GetInputBox04().Text)-(-CDbl(.GetInputBox05().Text))/(CDbl(.GetInputBox06().Text)))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/((CDbl(.GetInputBox02().Text)*Math.Sqrt(2*(CDbl(.GetInputBox03().Text)*CDbl(.GetInputBox04().Text)-(-CDbl(.GetInputBox05().Text))/(CDbl(.GetInputBox06().Text)))))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/((CDbl(.GetInputBox01().Text)*Math.Sqrt(2*(CDbl(.GetInputBox03().Text)*CDbl(.GetInputBox04().Text)-(-CDbl(.GetInputBox05().Text))/(CDbl(.GetInputBox06().Text)))))))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((Math.Pow(CDbl(.GetInputBox10().Text)/(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)), 2)/2-CDbl(.GetInputBox05().Text)/CDbl(.GetInputBox06().Text))/CDbl(.GetInputBox04().Text))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((Math.Pow(CDbl(.GetInputBox10().Text)/(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)), 2)/2-CDbl(.GetInputBox05().Text)/CDbl(.GetInputBox06().Text))/CDbl(.GetInputBox03().Text))
                    End If
                Case 10
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 10: box10 = box01·√(2·box02/box03). Example box01 3, box02 8, box03
                        ' 4 gives 3·√4 = 6. box02 comes back as (6/3)²·4/2 = 8, and box03 as
                        ' 2·8/(6/3)² = 4.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*Math.Sqrt(2*(CDbl(.GetInputBox02().Text)/CDbl(.GetInputBox03().Text))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/Math.Sqrt(2*(CDbl(.GetInputBox02().Text)/CDbl(.GetInputBox03().Text))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(CDbl(.GetInputBox10().Text)/CDbl(.GetInputBox01().Text), 2)*CDbl(.GetInputBox03().Text)/2)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(2*CDbl(.GetInputBox02().Text)/Math.Pow(CDbl(.GetInputBox10().Text)/CDbl(.GetInputBox01().Text), 2))
                    End If
                Case 11
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 11 adds a second leading factor: box10 =
                        ' box01·box02·√(2·box03/box04). The box03 and box04 branches square
                        ' box10/(box01·box02), then multiply or divide by box04 or box03 as in
                        ' case 10.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)*Math.Sqrt(2*(CDbl(.GetInputBox03().Text)/CDbl(.GetInputBox04().Text))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)/(CDbl(.GetInputBox02().Text)*Math.Sqrt(2*(CDbl(.GetInputBox03().Text)/CDbl(.GetInputBox04().Text)))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((CDbl(.GetInputBox10().Text)/(CDbl(.GetInputBox01().Text)*Math.Sqrt(2*(CDbl(.GetInputBox03().Text)/CDbl(.GetInputBox04().Text))))))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow((CDbl(.GetInputBox10().Text)/(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text))), 2)*CDbl(.GetInputBox04().Text)/2)
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox03().Text)*2/Math.Pow((CDbl(.GetInputBox10().Text)/(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text))), 2))
                    End If
                Case 12
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 12 and 13 share one formula: box10 = box01/√(1 −
                        ' (box02/box03)^4)·√(2·(box04 − box05)/box06). In Visual Basic ^ binds
                        ' tighter than − and /, so only the ratio is raised to the fourth power.
                        ' If |box02/box03| is 1 or more, or (box04 − box05)/box06 is negative, the
                        ' result is Infinity or NaN.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)/Math.Sqrt(1-(CDbl(.GetInputBox02().Text)/CDbl(.GetInputBox03().Text))^4)*Math.Sqrt(2*(CDbl(.GetInputBox04().Text)-CDbl(.GetInputBox05().Text))/(CDbl(.GetInputBox06().Text))))
                    ' box01 is found by multiplying box10 by the first root and dividing by the
                    ' second. Any other blank box, or no matching box at all, reaches the Else
                    ' that only shows a message, so _lastResult keeps its previous value. Case
                    ' 13's message comes from a different resource id.
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*Math.Sqrt(1-(CDbl(.GetInputBox02().Text)/CDbl(.GetInputBox03().Text))^4)/Math.Sqrt(2*(CDbl(.GetInputBox04().Text)-CDbl(.GetInputBox05().Text))/(CDbl(.GetInputBox06().Text))))
                    Else : MsgBox(ResourceStrings.cpn(133303137))
                    End If
                Case 13
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)/Math.Sqrt(1-(CDbl(.GetInputBox02().Text)/CDbl(.GetInputBox03().Text))^4)*Math.Sqrt(2*(CDbl(.GetInputBox04().Text)-CDbl(.GetInputBox05().Text))/(CDbl(.GetInputBox06().Text))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*Math.Sqrt(1-(CDbl(.GetInputBox02().Text)/CDbl(.GetInputBox03().Text))^4)/Math.Sqrt(2*(CDbl(.GetInputBox04().Text)-CDbl(.GetInputBox05().Text))/(CDbl(.GetInputBox06().Text))))
                    Else : MsgBox(ResourceStrings.cpn(133303224))
                    End If
                Case 14
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 14 and 15 share one body: box10 = (ElasticModulus/4)·box01²·box02.
                        ' The inner CDbl wraps a value that is already Double. Example with
                        ' ElasticModulus 4, box01 3, box02 2: 1·9·2 = 18. box01 comes back as
                        ' √(18·4/(4·2)) = 3.
                        _lastResult = CStr((ElasticModulus/4)*CDbl((Math.Pow((CDbl(.GetInputBox01().Text)), 2))*CDbl(.GetInputBox02().Text)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt((CDbl(.GetInputBox10().Text)*4/((ElasticModulus)*CDbl(.GetInputBox02().Text)))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*4/((ElasticModulus)*Math.Pow(CDbl(.GetInputBox01().Text), 2)))
                    End If
                Case 15
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((ElasticModulus/4)*CDbl((Math.Pow((CDbl(.GetInputBox01().Text)), 2))*CDbl(.GetInputBox02().Text)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Sqrt((CDbl(.GetInputBox10().Text)*4/((ElasticModulus)*CDbl(.GetInputBox02().Text)))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*4/((ElasticModulus)*Math.Pow(CDbl(.GetInputBox01().Text), 2)))
                    End If
                Case 16
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 16: box10 = box01 − box02. Example 10 and 3 give 7. box01 is 7 + 3
                        ' = 10, written as 7 − (−3), and box02 is 10 − 7 = 3.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)-CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)-(-CDbl(.GetInputBox02().Text)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)-CDbl(.GetInputBox10().Text))
                    End If
                Case 17
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 17 and 18 share box10 = box01 + box02 + box03, with each addition
                        ' written as − (−x). Each addend is box10 minus the other two. Example 1,
                        ' 2, 3 gives 6, and box02 is 6 − 1 − 3 = 2.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)-(-CDbl(.GetInputBox02().Text))-(-CDbl(.GetInputBox03().Text)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)-CDbl(.GetInputBox02().Text)-CDbl(.GetInputBox03().Text))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)-CDbl(.GetInputBox01().Text)-CDbl(.GetInputBox03().Text))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)-CDbl(.GetInputBox01().Text)-CDbl(.GetInputBox02().Text))
                    End If
                Case 18
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)-(-CDbl(.GetInputBox02().Text))-(-CDbl(.GetInputBox03().Text)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)-CDbl(.GetInputBox02().Text)-CDbl(.GetInputBox03().Text))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)-CDbl(.GetInputBox01().Text)-CDbl(.GetInputBox03().Text))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)-CDbl(.GetInputBox01().Text)-CDbl(.GetInputBox02().Text))
                    End If
                Case 19
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 19: box10 = box01²/(2·box02). Example 6 and 2 give 36/4 = 9. box01
                        ' is (9·2·2)^(1/2) = 6, where 1/2 is 0.5 because / divides as Double, and
                        ' box02 is 36/(2·9) = 2.
                        _lastResult = CStr(Math.Pow((CDbl(.GetInputBox01().Text)), 2)/(2*CDbl(.GetInputBox02().Text)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(CDbl(.GetInputBox10().Text)*2*CDbl(.GetInputBox02().Text), (1/2)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((Math.Pow((CDbl(.GetInputBox01().Text)), 2))/(2*CDbl(.GetInputBox10().Text)))
                    End If
                Case 20
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 20 evaluates left to right as ((box01·box02)/3.599)·1000000. The
                        ' inverse branches multiply box10 by 3.599 and divide by 1000000 and by the
                        ' other factor, which reverses that scaling up to rounding.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)/3.599*1000000)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*3.599/1000000/CDbl(.GetInputBox02().Text))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*3.599/1000000/CDbl(.GetInputBox01().Text))
                    End If
                Case 21
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 21: box10 = box01 − box02 − box03, and box01 is box10 + box02 +
                        ' box03. The box02 and box03 branches compute −box10 + box01 − the other
                        ' value. Example 10, 3, 2 gives 5, and box02 comes back as −5 + 10 − 2 =
                        ' 3.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)-CDbl(.GetInputBox02().Text)-CDbl(.GetInputBox03().Text))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)-(-CDbl(.GetInputBox02().Text))-(-CDbl(.GetInputBox03().Text)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((-CDbl(.GetInputBox10().Text))-(-CDbl(.GetInputBox01().Text))-CDbl(.GetInputBox03().Text))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((-CDbl(.GetInputBox10().Text))-(-CDbl(.GetInputBox01().Text))-CDbl(.GetInputBox02().Text))
                    End If
                Case 22
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 22: box10 = box01 + box02 − box03 + box04. Example 5, 2, 3, 1 gives
                        ' 5. box01 comes back as 5 − 2 + 3 − 1 = 5, and box03 as −5 + 5 + 2 + 1 =
                        ' 3.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)-(-CDbl(.GetInputBox02().Text))-CDbl(.GetInputBox03().Text)-(-CDbl(.GetInputBox04().Text)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)-CDbl(.GetInputBox02().Text)-(-CDbl(.GetInputBox03().Text))-CDbl(.GetInputBox04().Text))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)-CDbl(.GetInputBox01().Text)-(-CDbl(.GetInputBox03().Text))-CDbl(.GetInputBox04().Text))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr((-CDbl(.GetInputBox10().Text))-(-CDbl(.GetInputBox01().Text))-(-CDbl(.GetInputBox02().Text))-(-CDbl(.GetInputBox04().Text)))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)-CDbl(.GetInputBox01().Text)-CDbl(.GetInputBox02().Text)-(-CDbl(.GetInputBox03().Text)))
                    End If
                Case 23
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 23: box10 = box01·√box02/(box03·box04)^(3/4). Example box01 2,
                        ' box02 16, box03 4, box04 4: 2·4/16^0.75 = 8/8 = 1. box01 comes back as
                        ' 1·8/4 = 2, and box02 as (1·8/2)² = 16.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*Math.Pow(CDbl(.GetInputBox02().Text), 1/2)/Math.Pow(CDbl(.GetInputBox03().Text)*CDbl(.GetInputBox04().Text), 3/4))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*Math.Pow(CDbl(.GetInputBox03().Text)*CDbl(.GetInputBox04().Text), 3/4)/Math.Pow(CDbl(.GetInputBox02().Text), 1/2))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(CDbl(.GetInputBox10().Text)*Math.Pow(CDbl(.GetInputBox03().Text)*CDbl(.GetInputBox04().Text), 3/4)/CDbl(.GetInputBox01().Text), 2))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(CDbl(.GetInputBox01().Text)*Math.Pow(CDbl(.GetInputBox02().Text), 1/2)/(Math.Pow(CDbl(.GetInputBox04().Text), 3/4)*CDbl(.GetInputBox10().Text)), 4/3))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(CDbl(.GetInputBox01().Text)*Math.Pow(CDbl(.GetInputBox02().Text), 1/2)/(Math.Pow(CDbl(.GetInputBox03().Text), 3/4)*CDbl(.GetInputBox10().Text)), 4/3))
                    End If
                Case 25
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 25 has the same shape as case 273: box10 = box01·box02·box03/box04.
                        ' Example 2, 3, 4, 6 gives 4, and box04 comes back as 24/4 = 6.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)*CDbl(.GetInputBox03().Text)/CDbl(.GetInputBox04().Text))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox04().Text)/(CDbl(.GetInputBox03().Text)*CDbl(.GetInputBox02().Text)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox04().Text)/(CDbl(.GetInputBox03().Text)*CDbl(.GetInputBox01().Text)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*CDbl(.GetInputBox04().Text)/(CDbl(.GetInputBox02().Text)*CDbl(.GetInputBox01().Text)))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox02().Text)*CDbl(.GetInputBox03().Text)/CDbl(.GetInputBox10().Text))
                    End If
                Case 26
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 26: box10 = box01·box02^0.5/box03^0.75. The box03 branch raises
                        ' box01·√box02/box10 to the power 1/(3/4), which is 4/3, undoing the 0.75.
                        ' Example box01 1, box02 4, box03 16: 2/8 = 0.25, and box03 comes back as
                        ' 8^(4/3), which is 16 up to rounding.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*Math.Pow(CDbl(.GetInputBox02().Text), 1/2)/Math.Pow(CDbl(.GetInputBox03().Text), 3/4))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*Math.Pow(CDbl(.GetInputBox03().Text), 3/4)/Math.Pow(CDbl(.GetInputBox02().Text), 1/2))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(CDbl(.GetInputBox10().Text)*Math.Pow(CDbl(.GetInputBox03().Text), 3/4)/CDbl(.GetInputBox01().Text), 2))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(CDbl(.GetInputBox01().Text)*Math.Pow(CDbl(.GetInputBox02().Text), 1/2)/CDbl(.GetInputBox10().Text), (1/(3/4))))
                    End If
                Case 27
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 27: box10 = box01·box02^(1/4)/box03^(1/2). Example box01 3, box02
                        ' 16, box03 4: 3·2/2 = 3. box02 comes back as (3·2/3)^4 = 16, and box03 as
                        ' (3·2/3)² = 4.
                        _lastResult = CStr(CDbl(.GetInputBox01().Text)*Math.Pow(CDbl(.GetInputBox02().Text), 1/4)/Math.Pow(CDbl(.GetInputBox03().Text), 1/2))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(.GetInputBox10().Text)*Math.Pow(CDbl(.GetInputBox03().Text), 1/2)/Math.Pow(CDbl(.GetInputBox02().Text), 1/4))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(CDbl(.GetInputBox10().Text)*Math.Pow(CDbl(.GetInputBox03().Text), 1/2)/CDbl(.GetInputBox01().Text), 4))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(Math.Pow(CDbl(.GetInputBox01().Text)*Math.Pow(CDbl(.GetInputBox02().Text), 1/4)/CDbl(.GetInputBox10().Text), 2))
                    End If
                Case 30
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 30 solves only for box10: (1/box01)·√(2·(box03 −
                        ' box04)·box05·box06/(box04·((box01/box02)² − 1))). Equal box01 and box02
                        ' make the inner denominator zero. Any other blank box gets only a message
                        ' and leaves _lastResult unchanged.
                        _lastResult = CStr(1/(CDbl(.GetInputBox01().Text))*Math.Sqrt(2*(CDbl(.GetInputBox03().Text) - CDbl(.GetInputBox04().Text))*CDbl(.GetInputBox05().Text)*CDbl(.GetInputBox06().Text)/(CDbl(.GetInputBox04().Text)*((Math.Pow(CDbl(.GetInputBox01().Text)/CDbl(.GetInputBox02().Text), 2)-1)))))
                    Else : MsgBox(ResourceStrings.cpn(133303251))
                    End If

                Case 31
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 31 also solves only for box10: box01·box03/√(1 −
                        ' (box03/box02)²)·√(2·(box05 − box04)/box06). If |box03| is not smaller
                        ' than |box02|, the first root is NaN or a zero divisor. Any other blank
                        ' box gets only a message.
                        _lastResult = CStr((CDbl(.GetInputBox01().Text)*CDbl(.GetInputBox03().Text))/(Math.Sqrt(1-(Math.Pow(CDbl(.GetInputBox03().Text)/CDbl(.GetInputBox02().Text), 2))))*Math.Sqrt(2*(CDbl(.GetInputBox05().Text)-CDbl(.GetInputBox04().Text))/(CDbl(.GetInputBox06().Text))))
                    Else : MsgBox(ResourceStrings.cpn(133303281))
                    End If
                Case 32
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 32 repeats the body of cases 33, 242, 248 and 260.
                        _lastResult = CStr(DimensionB/DimensionC)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA*DimensionC)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionB/DimensionA)
                    End If
                Case 263, 265
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 263 and 265 take their numbers from the parameters: value1 =
                        ' value2·value3·value4. Each factor is value1 over the product of the
                        ' other two. Example 2, 3, 4 gives 24, and value3 comes back as 24/(4·2) =
                        ' 3.
                        _lastResult = CStr(value2*value3*value4)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1/(value4*value3))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1/(value4*value2))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1/(value2*value3))
                    End If
                Case 249
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 249: DimensionA = 0.5·DimensionB·DimensionC·DimensionD. Example 2,
                        ' 3, 4 gives 12, and DimensionB comes back as 12/(0.5·3·4) = 2.
                        _lastResult = CStr(0.5*DimensionB*DimensionC*DimensionD)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA/(0.5*DimensionC* DimensionD))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA/(0.5*DimensionD*DimensionB))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA/(0.5*DimensionC*DimensionB))
                    End If

                Case 243, 244
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 243 and 244 apply case 53's formula to the module members:
                        ' DimensionA = DimensionB·DimensionC/DimensionD. The multiply-and-divide
                        ' inverses follow the same pattern, so 6, 4, 3 gives 8, and 8·3/4 returns
                        ' 6.
                        _lastResult = CStr(DimensionB*DimensionC/DimensionD)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA*DimensionD/DimensionC)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionA*DimensionD/DimensionB)
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(DimensionB*DimensionC/DimensionA)
                    End If
                Case 246
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Case 246: value1 = value2/(value3·value4). Example 24, 2, 3 gives 4.
                        ' value2 comes back as 4·2·3 = 24, value3 as 24/(3·4) = 2, and value4 as
                        ' 24/(2·4) = 3.
                        _lastResult = CStr(value2/(value3*value4))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value1*value3*value4)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2/(value4*value1))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(value2/(value3*value1))
                    End If
            End Select

        End With
' L0 is reached both when the Select ends normally and after any runtime error above.
' ApplicationHelper.ReportError() therefore runs on both paths out of this procedure.
L0:
        ApplicationHelper.ReportError()
    End Sub
End Module
