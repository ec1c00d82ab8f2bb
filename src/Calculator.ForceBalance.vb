Imports System.Math

Partial Module Calculator
    ''' <summary>
    ''' Reads every box on MainForm.DefInstance, builds a key naming the boxes that hold the marker
    ''' text, then picks a formula in two steps: e chooses the problem family (0 to 7 are handled,
    ''' and any other value computes nothing) and the key chooses which quantity to solve for.
    ''' Results go to the shared _lastResult, SecondResult and _calcValue14, paired with
    ''' ResultLabel, SymbolOne and SymbolTwo. A branch that sets only one or two results leaves the
    ''' others holding whatever they had before.
    ''' </summary>
    Public Sub SolveCase(ByVal e As Integer)
        ' Forces f1 to f6 and angles a1 to a6, one per form box. Each starts at zero and stays
        ' zero when its box is not numeric, so the marked unknown reads as zero in any formula
        ' that still mentions it.
        Dim f1, f2, f3, f4, f5, f6, a1, a2, a3, a4, a5, a6 As Double
        ' Cosine and sine of each angle, computed once up front so every formula reads the same
        ' values. An angle left at zero gives cos 1 and sin 0.
        Dim cos_a1, cos_a2, cos_a3, cos_a4, cos_a5, cos_a6, sin_a1, sin_a2, sin_a3, sin_a4, sin_a5, sin_a6 As Double
        ' Distances x1 to x6, plus aux, a scratch Double that carries a value solved in one
        ' equation into a later equation of the same case.
        Dim x1, x2, x3, x4, x5, x6, aux As Double
        ' Key built from one fixed piece per marked box, always in the order f1..f6, a1..a6,
        ' x1..x6. The case labels below only match when they follow that same order.
        Dim no_simbolos As String

        ' An empty format string makes Format below produce the general text form of each cosine
        ' and sine. That text converts back to Double on assignment, so the values keep only the
        ' precision of the text form.
        Dim formato As String = String.Empty

        ' Any runtime error from here on, such as a failing CDbl conversion, jumps to escape and
        ' skips the rest of the calculation. Division by zero on Doubles raises nothing; it yields
        ' Infinity or NaN, which then flows into the results.
        On Error GoTo escape
        ' Reset the key so each call starts with no marked boxes.
        no_simbolos = String.Empty

        ' All reads and writes below go to the default MainForm instance, so the method works on
        ' whatever that form shows at call time.
        With WindowsApplication4.MainForm.DefInstance
            ' A visible box left blank stops the run with a critical message before anything is
            ' computed. This Exit Sub returns directly, so the call after escape does not run on
            ' this path. A box holding the marker text is not blank and passes this check.
            If .txt_f1.Visible = True And .txt_f1.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            ' A hidden box is given the text 1, so it parses as 1 below. The write stays in the
            ' box, so later calls see 1 there too.
            If Not .txt_f1.Visible Then .txt_f1.Text = 1
            If .txt_f2.Visible = True And .txt_f2.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_f2.Visible Then .txt_f2.Text = 1
            If .txt_f3.Visible = True And .txt_f3.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_f3.Visible Then .txt_f3.Text = 1
            If .txt_f4.Visible = True And .txt_f4.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_f4.Visible Then .txt_f4.Text = 1
            If .txt_f5.Visible = True And .txt_f5.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_f5.Visible Then .txt_f5.Text = 1
            If .txt_f6.Visible = True And .txt_f6.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_f6.Visible Then .txt_f6.Text = 1

            ' Angle boxes follow the same rule. A hidden angle becomes 1 before scaling, not zero,
            ' so its cosine and sine are not 1 and 0.
            If .txt_a1.Visible = True And .txt_a1.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_a1.Visible Then .txt_a1.Text = 1
            If .txt_a2.Visible = True And .txt_a2.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_a2.Visible Then .txt_a2.Text = 1
            If .txt_a3.Visible = True And .txt_a3.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_a3.Visible Then .txt_a3.Text = 1
            If .txt_a4.Visible = True And .txt_a4.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_a4.Visible Then .txt_a4.Text = 1
            If .txt_a5.Visible = True And .txt_a5.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_a5.Visible Then .txt_a5.Text = 1
            If .txt_a6.Visible = True And .txt_a6.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_a6.Visible Then .txt_a6.Text = 1

            ' Distance boxes follow the same rule, so a hidden distance enters the moment formulas
            ' as 1.
            If .txt_x1.Visible = True And .txt_x1.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_x1.Visible Then .txt_x1.Text = 1
            If .txt_x2.Visible = True And .txt_x2.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_x2.Visible Then .txt_x2.Text = 1
            If .txt_x3.Visible = True And .txt_x3.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_x3.Visible Then .txt_x3.Text = 1
            If .txt_x4.Visible = True And .txt_x4.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_x4.Visible Then .txt_x4.Text = 1
            If .txt_x5.Visible = True And .txt_x5.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_x5.Visible Then .txt_x5.Text = 1
            If .txt_x6.Visible = True And .txt_x6.Text = String.Empty Then MsgBox(ResourceStrings.cpn(133305372), MsgBoxStyle.Critical, ItemText1) : Exit Sub
            If Not .txt_x6.Visible Then .txt_x6.Text = 1

            ' Each box whose text equals the marker string appends its own piece. With one marked
            ' box the key is that piece alone; with several it is their concatenation in box
            ' order. The first line assigns rather than appends, which gives the same result
            ' because the key was just emptied.
            If .txt_f1.Text = ResourceStrings.cpn(133194484) Then no_simbolos = ResourceStrings.cpn(133180234)
            If .txt_f2.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133180614)
            If .txt_f3.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133180654)
            If .txt_f4.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133180182)
            If .txt_f5.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133180482)
            If .txt_f6.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133180522)

            ' Angle pieces come after all force pieces, so a key mixing a force and an angle
            ' always lists the force first.
            If .txt_a1.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133180562)
            If .txt_a2.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133180914)
            If .txt_a3.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133180442)
            If .txt_a4.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133180418)
            If .txt_a5.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133305458)
            If .txt_a6.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133305451)

            ' Distance pieces come last. A marked x1 alone produces the key that families 2, 4 and
            ' 5 test in order to solve for x1.
            If .txt_x1.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133305440)
            If .txt_x2.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133305494)
            If .txt_x3.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133305484)
            If .txt_x4.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133305474)
            If .txt_x5.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133305528)
            If .txt_x6.Text = ResourceStrings.cpn(133194484) Then no_simbolos &= ResourceStrings.cpn(133305518)

            ' Only numeric text is parsed, so a marked or non-numeric force stays at zero.
            ' IsNumeric and CDbl both follow the current culture's number format, so decimal
            ' separators must match it.
            If IsNumeric(.txt_f1.Text) Then f1 = CDbl(.txt_f1.Text)
            If IsNumeric(.txt_f2.Text) Then f2 = CDbl(.txt_f2.Text)
            If IsNumeric(.txt_f3.Text) Then f3 = CDbl(.txt_f3.Text)
            If IsNumeric(.txt_f4.Text) Then f4 = CDbl(.txt_f4.Text)
            If IsNumeric(.txt_f5.Text) Then f5 = CDbl(.txt_f5.Text)
            If IsNumeric(.txt_f6.Text) Then f6 = CDbl(.txt_f6.Text)

            ' Each angle is multiplied by ElasticModulus / 180 before Cos and Sin are applied. The
            ' single-angle results in families 6 and 7 apply the reverse factor 180 /
            ' ElasticModulus, so the two must be changed together.
            If IsNumeric(.txt_a1.Text) Then a1 = CDbl(.txt_a1.Text) * ElasticModulus / 180
            If IsNumeric(.txt_a2.Text) Then a2 = CDbl(.txt_a2.Text) * ElasticModulus / 180
            If IsNumeric(.txt_a3.Text) Then a3 = CDbl(.txt_a3.Text) * ElasticModulus / 180
            If IsNumeric(.txt_a4.Text) Then a4 = CDbl(.txt_a4.Text) * ElasticModulus / 180
            If IsNumeric(.txt_a5.Text) Then a5 = CDbl(.txt_a5.Text) * ElasticModulus / 180
            If IsNumeric(.txt_a6.Text) Then a6 = CDbl(.txt_a6.Text) * ElasticModulus / 180

            ' a1 is already a Double, so this test passes for any value and the cosine and sine
            ' are always computed. An unknown angle left at zero gives cos 1 and sin 0 to any
            ' formula that reads it.
            If IsNumeric(a1) Then cos_a1 = Format(Cos(a1), formato)
            If IsNumeric(a1) Then sin_a1 = Format(Sin(a1), formato)

            If IsNumeric(a2) Then cos_a2 = Format(Cos(a2), formato)
            If IsNumeric(a2) Then sin_a2 = Format(Sin(a2), formato)

            If IsNumeric(a3) Then cos_a3 = Format(Cos(a3), formato)
            If IsNumeric(a3) Then sin_a3 = Format(Sin(a3), formato)

            If IsNumeric(a4) Then cos_a4 = Format(Cos(a4), formato)
            If IsNumeric(a4) Then sin_a4 = Format(Sin(a4), formato)

            ' Same computation for a5 and a6, written on one line each.
            If IsNumeric(a5) Then cos_a5 = Format(Cos(a5), formato) : sin_a5 = Format(Sin(a5), formato)

            If IsNumeric(a6) Then cos_a6 = Format(Cos(a6), formato) : sin_a6 = Format(Sin(a6), formato)

            ' Distances are parsed last. Like forces, a marked or non-numeric distance stays zero.
            If IsNumeric(.txt_x1.Text) Then x1 = CDbl(.txt_x1.Text)
            If IsNumeric(.txt_x2.Text) Then x2 = CDbl(.txt_x2.Text)
            If IsNumeric(.txt_x3.Text) Then x3 = CDbl(.txt_x3.Text)
            If IsNumeric(.txt_x4.Text) Then x4 = CDbl(.txt_x4.Text)
            If IsNumeric(.txt_x5.Text) Then x5 = CDbl(.txt_x5.Text)
            If IsNumeric(.txt_x6.Text) Then x6 = CDbl(.txt_x6.Text)

            ' e picks the problem family. Each family is one inner Select on the key, and a key
            ' not listed in that family assigns nothing.
            Select Case e
                ' Family 0 formulas rest on three sums: vertical, f1 + f5 = f3·sin_a3 + f4·sin_a4;
                ' horizontal, f2 = f6 + f3·cos_a3 + f4·cos_a4; and moment, x1·f3·sin_a3 +
                ' x2·f4·sin_a4 = x3·f5. Each case rearranges one or more of these.
                Case 0
                    Select Case no_simbolos
                        ' Only f1 marked: solved directly from the vertical sum. Example: f5 = 2,
                        ' f3 = 10, sin_a3 = 0.5, f4 = 0 gives 10·0.5 − 2 = 3.
                        Case ResourceStrings.cpn(133180234)
                            _lastResult = -f5 + f3 * sin_a3 + f4 * sin_a4
                            ResultLabel = ResourceStrings.cpn(133305508)
                        ' Only f2 marked: the horizontal sum with every other force known.
                        Case ResourceStrings.cpn(133180614)
                            _lastResult = f6 + f3 * cos_a3 + f4 * cos_a4
                            ResultLabel = ResourceStrings.cpn(133305560)
                        ' Only f3 marked: the vertical terms are divided by sin_a3. When sin_a3 is
                        ' exactly 0, that division would give Infinity, so the horizontal terms
                        ' divided by cos_a3 are used instead. The exact-zero test only fires when
                        ' the rounded sine text converts back to exactly 0.
                        Case ResourceStrings.cpn(133180654)
                            If sin_a3 = 0 Then
                                _lastResult = CStr((-f4 * cos_a4 + f6 - f2) / cos_a3)
                            Else
                                _lastResult = CStr(-(f4 * sin_a4 - f5 - f1) / sin_a3)
                            End If
                            ResultLabel = ResourceStrings.cpn(133305548)
                        ' Only f4 marked: the f3 case with angle 3 and angle 4 swapped, including
                        ' the same zero-sine switch.
                        Case ResourceStrings.cpn(133180182)
                            If sin_a4 = 0 Then
                                _lastResult = CStr((-f3 * cos_a3 + f6 - f2) / cos_a4)
                            Else
                                _lastResult = CStr(-(f3 * sin_a3 - f5 - f1) / sin_a4)
                            End If
                            ResultLabel = ResourceStrings.cpn(133305539)
                        ' Only f5 marked: the vertical sum rearranged for f5.
                        Case ResourceStrings.cpn(133180482)
                            _lastResult = -f1 + f3 * sin_a3 + f4 * sin_a4
                            ResultLabel = ResourceStrings.cpn(133305590)
                        ' Only f6 marked: the horizontal sum rearranged for f6.
                        Case ResourceStrings.cpn(133180522)
                            _lastResult = f2 - f3 * cos_a3 - f4 * cos_a4
                            ResultLabel = ResourceStrings.cpn(133305578)
                        ' The moment sum is solved for the f3 slot first, then aux feeds it into
                        ' the vertical and horizontal sums. Example: x1 = 2, x2 = 1, x3 = 3, f4 =
                        ' 0, f5 = 4, sin_a3 = 1 gives aux = 12 / 2 = 6. A zero x1 or sin_a3 gives
                        ' Infinity or NaN, not an error.
                        Case ResourceStrings.cpn(133305118)
                            aux = (-x2 * f4 * sin_a4 + f5 * x3) / (x1 * sin_a3)
                            _lastResult = aux
                            SecondResult = -f5 + aux * sin_a3 + f4 * sin_a4
                            _calcValue14 = f6 + aux * cos_a3 + f4 * cos_a4
                            ResultLabel = ResourceStrings.cpn(133305548)
                            SymbolOne = ResourceStrings.cpn(133305508)
                            SymbolTwo = ResourceStrings.cpn(133305560)
                        ' The first result comes from a moment expression over (x2 − x1)·sin_a4,
                        ' so equal x1 and x2 give a zero denominator. The second line reads
                        ' _lastResult back as a number and puts it into the f3 formula, so the two
                        ' lines must stay in this order.
                        Case ResourceStrings.cpn(133204565)
                            _lastResult = CStr(((x3 - x1) * f5 - f1 * x1) / ((x2 - x1) * sin_a4))
                            SecondResult = CStr(-((_lastResult * sin_a4 - f5 - f1) / sin_a3))
                            ResultLabel = ResourceStrings.cpn(133305539)
                            SymbolOne = ResourceStrings.cpn(133305548)
                        ' The moment sum is solved for the f4 slot, then substituted into both
                        ' force sums for the second and third results.
                        Case ResourceStrings.cpn(133305108)
                            aux = (x3 * f5 - f3 * x1 * sin_a3) / (x2 * sin_a4)
                            _lastResult = aux
                            SecondResult = -f5 + f3 * sin_a3 + aux * sin_a4
                            _calcValue14 = f6 + f3 * cos_a3 + aux * cos_a4
                            ResultLabel = ResourceStrings.cpn(133305539)
                            SymbolOne = ResourceStrings.cpn(133305508)
                            SymbolTwo = ResourceStrings.cpn(133305560)
                        ' aux comes from x1, x2, x3, f1 and f4 over −(x3 − x1), so x3 equal to x1
                        ' gives a zero denominator. aux then sits where f5 sits in the vertical
                        ' sum, and the third result is the horizontal sum rearranged for f6.
                        Case ResourceStrings.cpn(133305098)
                            aux = (-x1 * f1 - (x2 - x1) * f4 * sin_a4) / -(x3 - x1)
                            _lastResult = aux
                            SecondResult = CStr(-((f4 * sin_a4 - aux - f1) / sin_a3))
                            _calcValue14 = -f4 * cos_a4 - f3 * cos_a3 + f2
                            ResultLabel = ResourceStrings.cpn(133305590)
                            SymbolOne = ResourceStrings.cpn(133305548)
                            SymbolTwo = ResourceStrings.cpn(133305578)
                        ' aux comes from a moment expression over −(x3 − x2) and takes the f4 slot
                        ' in both the vertical sum and the horizontal sum. Equal x3 and x2 give a
                        ' zero denominator.
                        Case ResourceStrings.cpn(133305088)
                            aux = (-x3 * f1 + (x3 - x1) * f3 * sin_a3) / -(x3 - x2)
                            _lastResult = aux
                            SecondResult = -f1 + f3 * sin_a3 + aux * sin_a4
                            _calcValue14 = -aux * cos_a4 - f3 * cos_a3 + f2
                            ResultLabel = ResourceStrings.cpn(133305539)
                            SymbolOne = ResourceStrings.cpn(133305590)
                            SymbolTwo = ResourceStrings.cpn(133305578)
                        ' Two independent sums: the vertical one for f1 and the horizontal one for
                        ' f6. Neither result depends on the other.
                        Case ResourceStrings.cpn(133204582)
                            _lastResult = -f5 + f3 * sin_a3 + f4 * sin_a4
                            SecondResult = f2 - f3 * cos_a3 - f4 * cos_a4
                            ResultLabel = ResourceStrings.cpn(133305508)
                            SymbolOne = ResourceStrings.cpn(133305578)
                        ' aux takes the f5 slot from a moment expression divided by x3, so x3 of
                        ' zero gives Infinity or NaN. The vertical sum then gives the f1 slot from
                        ' aux.
                        Case ResourceStrings.cpn(133204593)
                            aux = -(-f4 * x2 * sin_a4 - x1 * f3 * sin_a3) / x3
                            _lastResult = aux
                            SecondResult = -aux + f3 * sin_a3 + f4 * sin_a4
                            ResultLabel = ResourceStrings.cpn(133305590)
                            SymbolOne = ResourceStrings.cpn(133305508)
                        ' Two independent sums: the vertical one for f5 and the horizontal one for
                        ' f2.
                        Case ResourceStrings.cpn(133204713)
                            _lastResult = -f1 + f3 * sin_a3 + f4 * sin_a4
                            SecondResult = f6 + f3 * cos_a3 + f4 * cos_a4
                            ResultLabel = ResourceStrings.cpn(133305590)
                            SymbolOne = ResourceStrings.cpn(133305560)
                    End Select

                ' Family 1 reuses the family 0 sums with the sixth force removed, and shows its
                ' own labels for several results.
                Case 1
                    ' f6 is zeroed, so every f6 term below drops out whatever the box held. a6 and
                    ' x6 are not read again in this family, and cos_a6 and sin_a6 were already
                    ' computed before this point.
                    f6 = 0 : a6 = 0 : x6 = 0
                    Select Case no_simbolos
                        ' The single-unknown cases follow family 0. The f3 and f4 cases here
                        ' always divide by the sine, so a zero sin_a3 or sin_a4 yields Infinity or
                        ' NaN.
                        Case ResourceStrings.cpn(133180234)
                            _lastResult = -f5 + f3 * sin_a3 + f4 * sin_a4
                            ResultLabel = ResourceStrings.cpn(133305142)
                        Case ResourceStrings.cpn(133180614)
                            _lastResult = f6 + f3 * cos_a3 + f4 * cos_a4
                            ResultLabel = ResourceStrings.cpn(133305130)
                        Case ResourceStrings.cpn(133180654)
                            _lastResult = CStr(-(f4 * sin_a4 - f5 - f1) / sin_a3)
                            ResultLabel = ResourceStrings.cpn(133305548)
                        Case ResourceStrings.cpn(133180182)
                            _lastResult = CStr(-(f3 * sin_a3 - f5 - f1) / sin_a4)
                            ResultLabel = ResourceStrings.cpn(133305539)
                        Case ResourceStrings.cpn(133180482)
                            _lastResult = -f1 + f3 * sin_a3 + f4 * sin_a4
                            ResultLabel = ResourceStrings.cpn(133305182)
                        ' Same moment-then-substitute sequence as family 0. With f6 at zero, the
                        ' third result is only the horizontal projection of the f3 slot and f4.
                        Case ResourceStrings.cpn(133305118)
                            aux = (-x2 * f4 * sin_a4 + f5 * x3) / (x1 * sin_a3)
                            _lastResult = aux
                            SecondResult = -f5 + aux * sin_a3 + f4 * sin_a4
                            _calcValue14 = f6 + aux * cos_a3 + f4 * cos_a4
                            ResultLabel = ResourceStrings.cpn(133305548)
                            SymbolOne = ResourceStrings.cpn(133305170)
                            SymbolTwo = ResourceStrings.cpn(133305158)
                        ' Same formulas as the matching family 0 case. _lastResult must be
                        ' assigned before the next line reads it back.
                        Case ResourceStrings.cpn(133204565)
                            _lastResult = CStr(((x3 - x1) * f5 - f1 * x1) / ((x2 - x1) * sin_a4))
                            SecondResult = CStr(-((_lastResult * sin_a4 - f5 - f1) / sin_a3))
                            ResultLabel = ResourceStrings.cpn(133305539)
                            SymbolOne = ResourceStrings.cpn(133305548)
                        Case ResourceStrings.cpn(133305108)
                            aux = (x3 * f5 - f3 * x1 * sin_a3) / (x2 * sin_a4)
                            _lastResult = aux
                            SecondResult = -f5 + f3 * sin_a3 + aux * sin_a4
                            _calcValue14 = f6 + f3 * cos_a3 + aux * cos_a4
                            ResultLabel = ResourceStrings.cpn(133305539)
                            SymbolOne = ResourceStrings.cpn(133305142)
                            SymbolTwo = ResourceStrings.cpn(133305130)
                        ' The moment expression over −(x3 − x1) gives the f5 slot in aux, which
                        ' feeds the vertical sum for the f3 slot. Only two results are set here.
                        Case ResourceStrings.cpn(133204639)
                            aux = (-x1 * f1 - (x2 - x1) * f4 * sin_a4) / -(x3 - x1)
                            _lastResult = aux
                            SecondResult = CStr(-((f4 * sin_a4 - aux - f1) / sin_a3))
                            ResultLabel = ResourceStrings.cpn(133305210)
                            SymbolOne = ResourceStrings.cpn(133305548)
                        ' aux takes the f4 slot from an expression over −(x3 − x2), then the
                        ' vertical sum gives the f5 slot from it.
                        Case ResourceStrings.cpn(133204247)
                            aux = (-x3 * f1 + (x3 - x1) * f3 * sin_a3) / -(x3 - x2)
                            _lastResult = aux
                            SecondResult = -f1 + f3 * sin_a3 + aux * sin_a4
                            ResultLabel = ResourceStrings.cpn(133305539)
                            SymbolOne = ResourceStrings.cpn(133305182)
                        ' aux takes the f5 slot from an expression divided by x3, then the
                        ' vertical sum gives the f1 slot.
                        Case ResourceStrings.cpn(133204593)
                            aux = -(-f4 * x2 * sin_a4 - x1 * f3 * sin_a3) / x3
                            _lastResult = aux
                            SecondResult = -aux + f3 * sin_a3 + f4 * sin_a4
                            ResultLabel = ResourceStrings.cpn(133305182)
                            SymbolOne = ResourceStrings.cpn(133305170)
                        ' Independent sums: the vertical one for the f1 slot and the horizontal
                        ' one, now without f6, for the second result.
                        Case ResourceStrings.cpn(133204713)
                            _lastResult = -f1 + f3 * sin_a3 + f4 * sin_a4
                            SecondResult = f6 + f3 * cos_a3 + f4 * cos_a4
                            ResultLabel = ResourceStrings.cpn(133305182)
                            SymbolOne = ResourceStrings.cpn(133305158)
                    End Select
                ' Family 2 uses only f1, f3 and x1: the pair −f3·x1/2 and −f3·x1²/12, the standard
                ' end reaction and end moment forms for a uniform load over length x1. Example: f3
                ' = 4, x1 = 3 gives −6 and −3.
                Case 2
                    Select Case no_simbolos
                        Case ResourceStrings.cpn(133180234)
                            _lastResult = CStr(-f3 * x1 / 2)
                            SecondResult = CStr(-f3 * x1 ^ 2 / 12)
                            ResultLabel = ResourceStrings.cpn(133305198)
                            SymbolOne = ResourceStrings.cpn(133305189)
                        ' The f2 key gives the same two numbers as the f1 key, only under a
                        ' different label.
                        Case ResourceStrings.cpn(133180614)
                            _lastResult = CStr(-f3 * x1 / 2)
                            SecondResult = CStr(-f3 * x1 ^ 2 / 12)
                            ResultLabel = ResourceStrings.cpn(133305240)
                            SymbolOne = ResourceStrings.cpn(133305189)
                        ' Inverse of the f1 case: f3 comes from f1 and x1, then the moment is
                        ' computed from that f3. Example: f1 = −6, x1 = 3 gives 4, then −4·9/12 =
                        ' −3, matching the forward example. x1 of zero gives Infinity.
                        Case ResourceStrings.cpn(133180654)
                            _lastResult = CStr(-2 * f1 / x1)
                            ' Reading _lastResult back into aux turns the stored value into a
                            ' Double for the next formula.
                            aux = _lastResult
                            SecondResult = CStr(-aux * x1 ^ 2 / 12)
                            ResultLabel = ResourceStrings.cpn(133305231)
                            SymbolOne = ResourceStrings.cpn(133305189)
                        ' Key equal to the piece txt_x1 appends: solves x1 = −2·f1/f3. Example: f1
                        ' = −6, f3 = 4 gives 3. The moment then uses aux as the length.
                        Case ResourceStrings.cpn(133305440)
                            _lastResult = CStr(-2 * f1 / f3)
                            aux = _lastResult
                            SecondResult = CStr(-f3 * aux ^ 2 / 12)
                            ResultLabel = ResourceStrings.cpn(133305218)
                            SymbolOne = ResourceStrings.cpn(133305189)
                    End Select
                ' Family 3 uses f3 at distances x1 and x2 from the two ends, with span x1 + x2.
                ' The three results are −f3·x2²·(3·x1 + x2)/(x1 + x2)³ and the end moments
                ' −f3·x1·x2²/(x1 + x2)² and f3·x1²·x2/(x1 + x2)². Example: f3 = 10, x1 = x2 = 1
                ' gives −5, −2.5 and 2.5.
                Case 3
                    Select Case no_simbolos
                        Case ResourceStrings.cpn(133180234)
                            _lastResult = CStr(-(f3 * x2 ^ 2) * (3 * x1 + x2) / (x1 + x2) ^ 3)
                            SecondResult = CStr(-(f3 * x1 * x2 ^ 2) / (x1 + x2) ^ 2)
                            _calcValue14 = CStr(f3 * x1 ^ 2 * x2 / (x1 + x2) ^ 2)
                            ResultLabel = ResourceStrings.cpn(133305198)
                            SymbolOne = ResourceStrings.cpn(133305272)
                            SymbolTwo = ResourceStrings.cpn(133305260)
                        ' The f2 key gives the other end's reaction by swapping the roles of x1
                        ' and x2 in the first formula. With the example above it is also −5, and
                        ' the two reactions sum to −f3. The moments are the same as for the f1
                        ' key.
                        Case ResourceStrings.cpn(133180614)
                            _lastResult = CStr(-(f3 * x1 ^ 2) * (x1 + 3 * x2) / (x1 + x2) ^ 3)
                            SecondResult = CStr(-(f3 * x1 * x2 ^ 2) / (x1 + x2) ^ 2)
                            _calcValue14 = CStr(f3 * x1 ^ 2 * x2 / (x1 + x2) ^ 2)
                            ResultLabel = ResourceStrings.cpn(133305240)
                            SymbolOne = ResourceStrings.cpn(133305272)
                            SymbolTwo = ResourceStrings.cpn(133305260)
                        ' Inverse of the f1 case: f3 comes from f1, then both moments follow from
                        ' it. Example: f1 = −5, x1 = x2 = 1 gives 5·8/4 = 10. x2 of zero makes the
                        ' denominator zero.
                        Case ResourceStrings.cpn(133180654)
                            _lastResult = CStr(-(f1 * (x1 + x2) ^ 3) / (x2 ^ 2 * (3 * x1 + x2)))
                            aux = _lastResult
                            SecondResult = CStr(-(aux * x1 * x2 ^ 2) / (x1 + x2) ^ 2)
                            _calcValue14 = CStr(aux * x1 ^ 2 * x2 / (x1 + x2) ^ 2)
                            ResultLabel = ResourceStrings.cpn(133305248)
                            SymbolOne = ResourceStrings.cpn(133305272)
                            SymbolTwo = ResourceStrings.cpn(133305260)
                    End Select
                ' Family 4 uses f3 over length x1, with factors 3/20 and 7/20 for the two
                ' reactions and 1/30 and 1/20 for the two moments, so the reactions sum to
                ' −f3·x1/2. Example: f3 = 20, x1 = 1 gives −3 (−7 for the f2 key), then −0.667 and
                ' 1.
                Case 4
                    Select Case no_simbolos
                        Case ResourceStrings.cpn(133180234)
                            _lastResult = CStr(-3 * f3 * x1 / 20)
                            SecondResult = CStr(-f3 * x1 ^ 2 / 30)
                            _calcValue14 = CStr(f3 * x1 ^ 2 / 20)
                            ResultLabel = ResourceStrings.cpn(133305198)
                            SymbolOne = ResourceStrings.cpn(133305272)
                            SymbolTwo = ResourceStrings.cpn(133305260)
                        Case ResourceStrings.cpn(133180614)
                            _lastResult = CStr(-7 * f3 * x1 / 20)
                            SecondResult = CStr(-f3 * x1 ^ 2 / 30)
                            _calcValue14 = CStr(f3 * x1 ^ 2 / 20)
                            ResultLabel = ResourceStrings.cpn(133305240)
                            SymbolOne = ResourceStrings.cpn(133305272)
                            SymbolTwo = ResourceStrings.cpn(133305260)
                        ' Inverse for f3: −20·f1/(3·x1). Example: f1 = −3, x1 = 1 gives 20,
                        ' matching the forward example, and both moments follow from aux.
                        Case ResourceStrings.cpn(133180654)
                            _lastResult = CStr(-20 * f1 / (3 * x1))
                            aux = _lastResult
                            SecondResult = CStr(-aux * x1 ^ 2 / 30)
                            _calcValue14 = CStr(aux * x1 ^ 2 / 20)
                            ResultLabel = ResourceStrings.cpn(133305231)
                            SymbolOne = ResourceStrings.cpn(133305272)
                            SymbolTwo = ResourceStrings.cpn(133305260)
                        ' Inverse for x1 with f3 known: f1 = −3, f3 = 20 gives 1. Both moments are
                        ' then evaluated with aux as the length.
                        Case ResourceStrings.cpn(133305440)
                            _lastResult = CStr(-20 * f1 / (f3 * 3))
                            aux = _lastResult
                            SecondResult = CStr(-f3 * aux ^ 2 / 30)
                            _calcValue14 = CStr(f3 * aux ^ 2 / 20)
                            ResultLabel = ResourceStrings.cpn(133305218)
                            SymbolOne = ResourceStrings.cpn(133305272)
                            SymbolTwo = ResourceStrings.cpn(133305260)
                    End Select
                ' Family 5 uses no angles. Its formulas rest on a vertical sum f1 + f5 = f3 + f4,
                ' f2 and f6 cancelling each other, and a moment sum x1·f2 + x2·f3 + x3·f4 = 0.
                Case 5
                    Select Case no_simbolos
                        ' Only f2 marked: it is the negative of f6. The f6 case that follows
                        ' mirrors this.
                        Case ResourceStrings.cpn(133180614)
                            _lastResult = -f6
                            ResultLabel = ResourceStrings.cpn(133305560)
                        Case ResourceStrings.cpn(133180522)
                            _lastResult = -f2
                            ResultLabel = ResourceStrings.cpn(133305578)
                        ' The vertical sum solved for f1. The next three cases solve the same sum
                        ' for f5, f3 and f4.
                        Case ResourceStrings.cpn(133180234)
                            _lastResult = -f5 + f3 + f4
                            ResultLabel = ResourceStrings.cpn(133305508)
                        Case ResourceStrings.cpn(133180482)
                            _lastResult = -f1 + f3 + f4
                            ResultLabel = ResourceStrings.cpn(133305590)
                        Case ResourceStrings.cpn(133180654)
                            _lastResult = -f4 + f5 + f1
                            ResultLabel = ResourceStrings.cpn(133305548)
                        Case ResourceStrings.cpn(133180182)
                            _lastResult = -f3 + f5 + f1
                            ResultLabel = ResourceStrings.cpn(133305539)
                        ' Only x1 marked: the moment sum divided by f2. Example: f2 = 2, f3 = 3,
                        ' f4 = 1, x2 = 1, x3 = 2 gives (−2 − 3)/2 = −2.5, and −2.5·2 + 1·3 + 2·1 =
                        ' 0 checks. f2 of zero gives Infinity or NaN.
                        Case ResourceStrings.cpn(133305440)
                            _lastResult = CStr((-x3 * f4 - x2 * f3) / f2)
                            ResultLabel = ResourceStrings.cpn(133305302)
                        ' x2 and x3 are solved the same way, dividing by f3 and by f4.
                        Case ResourceStrings.cpn(133305494)
                            _lastResult = CStr((-x3 * f4 - x1 * f2) / f3)
                            ResultLabel = ResourceStrings.cpn(133305293)
                        Case ResourceStrings.cpn(133305484)
                            _lastResult = CStr((-x1 * f2 - x2 * f3) / f4)
                            ResultLabel = ResourceStrings.cpn(133305280)
                        ' The moment sum divided by x1 gives the f2 slot, and the second result is
                        ' its negative, from the f2/f6 balance.
                        Case ResourceStrings.cpn(133204254)
                            _lastResult = CStr((-x3 * f4 - x2 * f3) / x1)
                            aux = _lastResult
                            SecondResult = -aux
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305578)
                        ' From here the cases pair a horizontal result with one vertical or moment
                        ' result. They are independent except where aux carries the first into the
                        ' second.
                        Case ResourceStrings.cpn(133204572)
                            _lastResult = -f6
                            SecondResult = -f5 + f3 + f4
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305508)
                        Case ResourceStrings.cpn(133204713)
                            _lastResult = -f6
                            SecondResult = -f1 + f3 + f4
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305590)
                        Case ResourceStrings.cpn(133204621)
                            _lastResult = -f6
                            SecondResult = -f1 - f5 + f4
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305548)
                        Case ResourceStrings.cpn(133204610)
                            _lastResult = -f6
                            SecondResult = -f1 - f5 + f3
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305539)
                        ' −f6 is the f2 value, and aux carries it into the moment sum solved for
                        ' x1.
                        Case ResourceStrings.cpn(133305335)
                            _lastResult = -f6
                            aux = _lastResult
                            SecondResult = CStr((-x3 * f4 - x2 * f3) / aux)
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305302)
                        ' aux again stands for f2, and the moment sum is solved for x2 over f3.
                        Case ResourceStrings.cpn(133305322)
                            _lastResult = -f6
                            aux = _lastResult
                            SecondResult = CStr((-x3 * f4 - x1 * aux) / f3)
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305293)
                        ' aux stands for f2, and the moment sum is solved for x3 over f4.
                        Case ResourceStrings.cpn(133305313)
                            _lastResult = -f6
                            aux = _lastResult
                            SecondResult = CStr((-x1 * aux - x2 * f3) / f4)
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305280)
                        ' Three results: f2 from the moment sum over x1, f6 as its negative, then
                        ' f1 from the vertical sum.
                        Case ResourceStrings.cpn(133304852)
                            _lastResult = CStr((-x3 * f4 - x2 * f3) / x1)
                            aux = _lastResult
                            SecondResult = -aux
                            _calcValue14 = -f5 + f3 + f4
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305578)
                            SymbolTwo = ResourceStrings.cpn(133305508)
                        ' Same as the case above, except the third result is f5 from the vertical
                        ' sum.
                        Case ResourceStrings.cpn(133304842)
                            _lastResult = CStr((-x3 * f4 - x2 * f3) / x1)
                            aux = _lastResult
                            SecondResult = -aux
                            _calcValue14 = -f1 + f3 + f4
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305578)
                            SymbolTwo = ResourceStrings.cpn(133305590)
                        ' The vertical terms are computed first, and aux carries them into the f3
                        ' slot of the moment sum over x1. The third result negates SecondResult,
                        ' converted back to a number.
                        Case ResourceStrings.cpn(133304832)
                            _lastResult = -f1 - f5 + f4
                            aux = _lastResult
                            SecondResult = CStr((-x3 * f4 - x2 * aux) / x1)
                            _calcValue14 = CStr(-SecondResult)
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305548)
                            SymbolTwo = ResourceStrings.cpn(133305578)
                        ' Here the vertical result takes the f4 slot of the moment sum, and the
                        ' third result is again the negative of the second.
                        Case ResourceStrings.cpn(133304886)
                            _lastResult = -f1 - f5 + f3
                            aux = _lastResult
                            SecondResult = CStr((-x3 * aux - x2 * f3) / x1)
                            _calcValue14 = CStr(-SecondResult)
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305539)
                            SymbolTwo = ResourceStrings.cpn(133305578)
                        ' −f2 is the f6 value, paired with an independent vertical result. The
                        ' following three cases change only which vertical force is solved.
                        Case ResourceStrings.cpn(133204582)
                            _lastResult = -f2
                            SecondResult = -f5 + f3 + f4
                            ResultLabel = ResourceStrings.cpn(133305578)
                            SymbolOne = ResourceStrings.cpn(133305508)
                        Case ResourceStrings.cpn(133204554)
                            _lastResult = -f2
                            SecondResult = -f1 + f3 + f4
                            ResultLabel = ResourceStrings.cpn(133305578)
                            SymbolOne = ResourceStrings.cpn(133305590)
                        Case ResourceStrings.cpn(133204628)
                            _lastResult = -f2
                            SecondResult = -f1 - f5 + f4
                            ResultLabel = ResourceStrings.cpn(133305578)
                            SymbolOne = ResourceStrings.cpn(133305548)
                        Case ResourceStrings.cpn(133204236)
                            _lastResult = -f2
                            SecondResult = -f1 - f5 + f3
                            ResultLabel = ResourceStrings.cpn(133305578)
                            SymbolOne = ResourceStrings.cpn(133305539)
                        ' aux is −f2, so the extra outer minus makes the quotient equal to (−x3·f4
                        ' − x2·f3)/f2, which is the moment sum solved for x1.
                        Case ResourceStrings.cpn(133304876)
                            _lastResult = -f2
                            aux = _lastResult
                            SecondResult = CStr(-(-x3 * f4 - x2 * f3) / aux)
                            ResultLabel = ResourceStrings.cpn(133305578)
                            SymbolOne = ResourceStrings.cpn(133305302)
                        ' aux sits in the x1·f2 term of the moment expression, which is then
                        ' divided by f3.
                        Case ResourceStrings.cpn(133304867)
                            _lastResult = -f2
                            aux = _lastResult
                            SecondResult = CStr(-(-x3 * f4 - x1 * aux) / f3)
                            ResultLabel = ResourceStrings.cpn(133305578)
                            SymbolOne = ResourceStrings.cpn(133305293)
                        ' aux sits in the x1·f2 term, and the moment expression is divided by f4.
                        Case ResourceStrings.cpn(133304918)
                            _lastResult = -f2
                            aux = _lastResult
                            SecondResult = CStr((-x1 * aux - x2 * f3) / f4)
                            ResultLabel = ResourceStrings.cpn(133305578)
                            SymbolOne = ResourceStrings.cpn(133305280)
                        ' Three results: the moment sum over x2 for the f3 slot, f2's negative as
                        ' the second, and f4 + f3 − f5 as the third.
                        Case ResourceStrings.cpn(133304909)
                            _lastResult = CStr((-x1 * f2 - x3 * f4) / x2)
                            aux = _lastResult
                            SecondResult = -f2
                            _calcValue14 = f4 + f3 - f5
                            ResultLabel = ResourceStrings.cpn(133305548)
                            SymbolOne = ResourceStrings.cpn(133305578)
                            SymbolTwo = ResourceStrings.cpn(133305508)
                        ' The moment sum over x3 gives the f4 slot. The second and third results
                        ' are the same as in the case above.
                        Case ResourceStrings.cpn(133304899)
                            _lastResult = CStr((-x1 * f2 - x2 * f3) / x3)
                            aux = _lastResult
                            SecondResult = -f2
                            _calcValue14 = f4 + f3 - f5
                            ResultLabel = ResourceStrings.cpn(133305539)
                            SymbolOne = ResourceStrings.cpn(133305578)
                            SymbolTwo = ResourceStrings.cpn(133305508)
                        ' The f6 value comes first, then the moment sum over x2 gives the f3 slot.
                        ' aux carries that into f4 + aux − f1 for the third result.
                        Case ResourceStrings.cpn(133304953)
                            _lastResult = -f6
                            SecondResult = CStr((-x1 * f2 - x3 * f4) / x2)
                            aux = SecondResult
                            _calcValue14 = f4 + aux - f1
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305548)
                            SymbolTwo = ResourceStrings.cpn(133305590)
                        ' The moment sum over x3 gives the second result, and aux then enters the
                        ' third formula f4 + aux − f1.
                        Case ResourceStrings.cpn(133304943)
                            _lastResult = -f6
                            SecondResult = CStr((-x1 * f2 - x2 * f3) / x3)
                            aux = SecondResult
                            _calcValue14 = f4 + aux - f1
                            ResultLabel = ResourceStrings.cpn(133305560)
                            SymbolOne = ResourceStrings.cpn(133305539)
                            SymbolTwo = ResourceStrings.cpn(133305590)
                    End Select

                ' Family 6 rests on the sine relation f2·sin_a1 + f1·sin_a2 = f3, as the f3 and
                ' angle cases show. Note the pairing: f1 multiplies sin_a2 and f2 multiplies
                ' sin_a1.
                Case 6
                    Select Case no_simbolos
                        Case ResourceStrings.cpn(133180234)
                            ' When sin_a2 is exactly 0 the division cannot be used, so the cosine
                            ' relation −f2·cos_a1/cos_a2 is used instead. Example: f2 = 10, cos_a1
                            ' = 0.5, cos_a2 = −1 gives 5.
                            If sin_a2 = 0 Then
                                _lastResult = CStr(-f2 * cos_a1 / cos_a2)
                            Else
                                _lastResult = CStr((f3 - f2 * sin_a1) / sin_a2)
                            End If
                            ResultLabel = ResourceStrings.cpn(133192163)
                        Case ResourceStrings.cpn(133180614)
                            ' Mirror of the f1 case with indices 1 and 2 swapped.
                            If sin_a1 = 0 Then
                                _lastResult = CStr(-f1 * cos_a2 / cos_a1)
                            Else
                                _lastResult = CStr((f3 - f1 * sin_a2) / sin_a1)
                            End If
                            ResultLabel = ResourceStrings.cpn(133192184)
                        Case ResourceStrings.cpn(133180654)
                            _lastResult = CStr(-(-f1 * sin_a2 - f2 * sin_a1))
                            ResultLabel = ResourceStrings.cpn(133304933)
                        ' The sine relation is solved for the missing sine, and Atan(aux/√(1 −
                        ' aux²)), the arcsine, turns it into an angle before the 180 /
                        ' ElasticModulus factor is applied. A ratio beyond ±1 makes the root NaN;
                        ' exactly ±1 divides by zero, giving Atan of Infinity. Neither raises an
                        ' error. Example: aux = 0.5 gives the angle whose sine is 0.5.
                        Case ResourceStrings.cpn(133180562)
                            aux = (f3 - f1 * sin_a2) / f2
                            _lastResult = CStr(Math.Atan(aux / Sqrt(-aux * aux + 1)) * 180 / ElasticModulus)
                            ResultLabel = ResourceStrings.cpn(133192048)
                        ' Same for a2, dividing by f1. f1 of zero gives an infinite aux.
                        Case ResourceStrings.cpn(133180914)
                            aux = (f3 - f2 * sin_a1) / f1
                            _lastResult = CStr(Math.Atan(aux / Sqrt(-aux * aux + 1)) * 180 / ElasticModulus)
                            ResultLabel = ResourceStrings.cpn(133192016)
                    End Select

                ' Family 7 has three angled forces: f3 at a1, f2 at a2 and f5 at a3. They balance
                ' a cosine sum f1 = f3·cos_a1 + f2·cos_a2 + f5·cos_a3 + f6 and a sine sum f4 =
                ' f3·sin_a1 + f2·sin_a2 + f5·sin_a3.
                Case 7
                    Select Case no_simbolos
                        Case ResourceStrings.cpn(133180234)
                            _lastResult = -(-f5 * cos_a3 - f2 * cos_a2 - f3 * cos_a1 - f6)
                            ResultLabel = ResourceStrings.cpn(133192163)
                        Case ResourceStrings.cpn(133180614)
                            ' f2 comes from the sine sum over sin_a2. When sin_a2 is exactly 0, it
                            ' comes from the cosine terms over cos_a2 instead.
                            If sin_a2 = 0 Then
                                _lastResult = CStr((-f5 * cos_a3 + f1 - f3 * cos_a1 - f6) / cos_a2)
                            Else
                                _lastResult = CStr((-f3 * sin_a1 - f5 * sin_a3 + f4) / sin_a2)
                            End If
                            ResultLabel = ResourceStrings.cpn(133192184)
                        Case ResourceStrings.cpn(133180654)
                            ' Same pattern for f3, dividing by sin_a1 or switching to cos_a1.
                            If sin_a1 = 0 Then
                                _lastResult = CStr((-f5 * cos_a3 - f2 * cos_a2 + f1 - f6) / cos_a1)
                            Else
                                _lastResult = CStr((-f2 * sin_a2 - f5 * sin_a3 + f4) / sin_a1)
                            End If
                            ResultLabel = ResourceStrings.cpn(133304933)
                        ' f4 is the sine sum itself, so no division is needed.
                        Case ResourceStrings.cpn(133180182)
                            _lastResult = CStr(-(-f3 * sin_a1 - f2 * sin_a2 - f5 * sin_a3))
                            ResultLabel = ResourceStrings.cpn(133304984)
                        Case ResourceStrings.cpn(133180482)
                            ' f5 over sin_a3, with the cosine switch over cos_a3 when that sine is
                            ' exactly 0.
                            If sin_a3 = 0 Then
                                _lastResult = CStr((-f2 * cos_a2 - f3 * cos_a1 + f1 - f6) / cos_a3)
                            Else
                                _lastResult = CStr((-f3 * sin_a1 - f2 * sin_a2 + f4) / sin_a3)
                            End If
                            ResultLabel = ResourceStrings.cpn(133304975)
                        Case ResourceStrings.cpn(133180522)
                            ' f6 is whatever part of f1 the three cosine terms leave.
                            _lastResult = f1 - f3 * cos_a1 - f2 * cos_a2 - f5 * cos_a3
                            ResultLabel = ResourceStrings.cpn(133304962)
                        ' Single unknown angles follow the family 6 arcsine pattern: the missing
                        ' sine is isolated from the sine sum and divided by its force. A force of
                        ' zero or a ratio beyond ±1 gives Infinity or NaN.
                        Case ResourceStrings.cpn(133180562)
                            aux = (-f5 * sin_a3 - f2 * sin_a2 + f4) / f3
                            _lastResult = CStr(Math.Atan(aux / Sqrt(-aux * aux + 1)) * 180 / ElasticModulus)
                            ResultLabel = ResourceStrings.cpn(133192048)
                        Case ResourceStrings.cpn(133180914)
                            aux = (-f5 * sin_a3 - f3 * sin_a1 + f4) / f2
                            _lastResult = CStr(Math.Atan(aux / Sqrt(-aux * aux + 1)) * 180 / ElasticModulus)
                            ResultLabel = ResourceStrings.cpn(133192016)
                        Case ResourceStrings.cpn(133180442)
                            aux = (-f2 * sin_a2 - f3 * sin_a1 + f4) / f5
                            _lastResult = CStr(Math.Atan(aux / Sqrt(-aux * aux + 1)) * 180 / ElasticModulus)
                            ResultLabel = ResourceStrings.cpn(133191984)
                        ' From here the keys carry two unknowns, one taken from the sine sum and
                        ' one from the cosine sum. aux carries the first into the second when the
                        ' second needs it.
                        Case ResourceStrings.cpn(133204236)
                            _lastResult = CStr(-(-f3 * sin_a1 - f2 * sin_a2 - f5 * sin_a3))
                            SecondResult = f1 - f3 * cos_a1 - f2 * cos_a2 - f5 * cos_a3
                            ResultLabel = ResourceStrings.cpn(133305017)
                            SymbolOne = ResourceStrings.cpn(133305004)
                        ' f3 from the sine sum over sin_a1, then aux feeds it into the cosine sum
                        ' for the f6 slot.
                        Case ResourceStrings.cpn(133204628)
                            _lastResult = CStr((-f5 * sin_a3 - f2 * sin_a2 + f4) / sin_a1)
                            aux = _lastResult
                            SecondResult = f1 - aux * cos_a1 - f2 * cos_a2 - f5 * cos_a3
                            ResultLabel = ResourceStrings.cpn(133304995)
                            SymbolOne = ResourceStrings.cpn(133305004)
                        ' The same f3 value, but the cosine sum is solved for f1 instead.
                        Case ResourceStrings.cpn(133204547)
                            _lastResult = CStr((-f5 * sin_a3 - f2 * sin_a2 + f4) / sin_a1)
                            aux = _lastResult
                            SecondResult = -(-f5 * cos_a3 - f2 * cos_a2 - aux * cos_a1 - f6)
                            ResultLabel = ResourceStrings.cpn(133304995)
                            SymbolOne = ResourceStrings.cpn(133305548)
                        ' f4 and f1, each taken directly from its own sum.
                        Case ResourceStrings.cpn(133204600)
                            _lastResult = CStr(-(-f3 * sin_a1 - f2 * sin_a2 - f5 * sin_a3))
                            aux = _lastResult
                            SecondResult = -(-f5 * cos_a3 - f2 * cos_a2 - f3 * cos_a1 - f6)
                            ResultLabel = ResourceStrings.cpn(133305017)
                            SymbolOne = ResourceStrings.cpn(133305548)
                        ' f2 from the sine sum over sin_a2, carried through aux into the cosine
                        ' sum for f1.
                        Case ResourceStrings.cpn(133204572)
                            _lastResult = CStr((-f5 * sin_a3 - f3 * sin_a1 + f4) / sin_a2)
                            aux = _lastResult
                            SecondResult = -(-f5 * cos_a3 - aux * cos_a2 - f3 * cos_a1 - f6)
                            ResultLabel = ResourceStrings.cpn(133305539)
                            SymbolOne = ResourceStrings.cpn(133305548)
                        ' f5 over sin_a3, then the cosine sum gives the f6 slot using it through
                        ' aux.
                        Case ResourceStrings.cpn(133204554)
                            _lastResult = CStr((-f2 * sin_a2 - f3 * sin_a1 + f4) / sin_a3)
                            aux = _lastResult
                            SecondResult = f1 - f3 * cos_a1 - f2 * cos_a2 - aux * cos_a3
                            ResultLabel = ResourceStrings.cpn(133305046)
                            SymbolOne = ResourceStrings.cpn(133305004)
                        ' f5 over sin_a3, and f1 from the cosine sum using the box values.
                        Case ResourceStrings.cpn(133204593)
                            _lastResult = CStr((-f2 * sin_a2 - f3 * sin_a1 + f4) / sin_a3)
                            aux = _lastResult
                            SecondResult = -(-f5 * cos_a3 - f2 * cos_a2 - f3 * cos_a1 - f6)
                            ResultLabel = ResourceStrings.cpn(133305046)
                            SymbolOne = ResourceStrings.cpn(133305548)
                        ' An angle plus a force: the arcsine for a1 is computed, and aux then
                        ' takes it back into Cos(aux). This replaces cos_a1, so the cosine sum
                        ' gives the f6 slot with the new angle.
                        Case ResourceStrings.cpn(133305037)
                            aux = (-f5 * sin_a3 - f2 * sin_a2 + f4) / f3
                            _lastResult = CStr(Math.Atan(aux / Sqrt(-aux * aux + 1)))
                            aux = _lastResult
                            SecondResult = f1 - f3 * Cos(aux) - f2 * cos_a2 - f5 * cos_a3
                            ResultLabel = ResourceStrings.cpn(133192048)
                            SymbolOne = ResourceStrings.cpn(133305004)
                        ' Same two-step pattern for a2, with f2 multiplying Cos(aux).
                        Case ResourceStrings.cpn(133305026)
                            aux = (-f5 * sin_a3 - f3 * sin_a1 + f4) / f2
                            _lastResult = CStr(Math.Atan(aux / Sqrt(-aux * aux + 1)))
                            aux = _lastResult
                            SecondResult = f1 - f3 * cos_a1 - f2 * Cos(aux) - f5 * cos_a3
                            ResultLabel = ResourceStrings.cpn(133192016)
                            SymbolOne = ResourceStrings.cpn(133305004)
                        ' Same for a3, with f5 multiplying Cos(aux).
                        Case ResourceStrings.cpn(133305083)
                            aux = (-f2 * sin_a2 - f3 * sin_a1 + f4) / f5
                            _lastResult = CStr(Math.Atan(aux / Sqrt(-aux * aux + 1)))
                            aux = _lastResult
                            SecondResult = f1 - f3 * cos_a1 - f2 * cos_a2 - f5 * Cos(aux)
                            ResultLabel = ResourceStrings.cpn(133191984)
                            SymbolOne = ResourceStrings.cpn(133305004)
                        ' Angle a1 as above, but the cosine sum is solved for the f1 slot.
                        Case ResourceStrings.cpn(133305072)
                            aux = (-f5 * sin_a3 - f2 * sin_a2 + f4) / f3
                            _lastResult = CStr(Math.Atan(aux / Sqrt(-aux * aux + 1)))
                            aux = _lastResult
                            SecondResult = -(-f5 * cos_a3 - f2 * cos_a2 - f3 * Cos(aux) - f6)
                            ResultLabel = ResourceStrings.cpn(133192048)
                            SymbolOne = ResourceStrings.cpn(133305548)
                        ' Angle a2 with the cosine sum solved for the f1 slot.
                        Case ResourceStrings.cpn(133305065)
                            aux = (-f5 * sin_a3 - f3 * sin_a1 + f4) / f2
                            _lastResult = CStr(Math.Atan(aux / Sqrt(-aux * aux + 1)))
                            aux = _lastResult
                            SecondResult = -(-f5 * cos_a3 - f2 * Cos(aux) - f3 * cos_a1 - f6)
                            ResultLabel = ResourceStrings.cpn(133192016)
                            SymbolOne = ResourceStrings.cpn(133305548)
                        ' Angle a3 with the cosine sum solved for the f1 slot.
                        Case ResourceStrings.cpn(133304606)
                            aux = (-f2 * sin_a2 - f3 * sin_a1 + f4) / f5
                            _lastResult = CStr(Math.Atan(aux / Sqrt(-aux * aux + 1)))
                            aux = _lastResult
                            SecondResult = -(-f5 * Cos(aux) - f2 * cos_a2 - f3 * cos_a1 - f6)
                            ResultLabel = ResourceStrings.cpn(133191984)
                            SymbolOne = ResourceStrings.cpn(133305548)
                    End Select
            End Select
        End With

' Both normal completion and every trapped error reach this label, so the call below runs after a
' successful solve and after a failed one. Only the blank-box exits above bypass it.
escape:
        ApplicationHelper.ReportError()
    End Sub


End Module
