Imports System.Math

Partial Module Calculator

    ''' <summary>
    ''' Evaluates the formula picked by formulaIndex and leaves the answer as text in _lastResult.
    ''' Inputs come from DimensionA to DimensionE, ThirdParameter, ElasticModulus and _calcValue7,
    ''' each converted with CDbl. An index with no matching Case leaves _lastResult as it was, with
    ''' no message, because the Select has no Case Else.
    ''' </summary>
    Public Sub CalculateFormula(ByVal formulaIndex As Integer)
        ' A runtime error anywhere below jumps straight to label 1 and skips the pending
        ' assignment, so _lastResult keeps its earlier value. One example is CDbl meeting text it
        ' cannot convert. Double division by zero, Log of zero or a negative, and Sqrt of a
        ' negative raise no error. They give Infinity or NaN, and CStr stores that as the result.
        On Error GoTo 1
        ' These three locals are used only by case 395, which splits its expression into three
        ' logarithmic terms.
        Dim logNumerator, logLower, logUpper As Double

        ' Every GetInputBoxNN call below reads from this single form instance. So the box that
        ' gets tested and the Dimension values that get used all belong to the same form.
        With WindowsApplication4.MainForm.DefInstance()
            ' Select Case matches by value, so the non-numeric order of the cases, such as 400
            ' sitting between 392 and 393, has no effect.
            Select Case formulaIndex
                Case 1000 'Area of a parallelogram
                    ' Most cases compute only when box 10 holds the text from
                    ' ResourceStrings.cpn(133194484). Any other state shows a case-specific
                    ' message and stores "0". Example for this case: B=3 and C=4 give 12.
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC))
                    Else
                        MsgBox(ResourceStrings.cpn(133302865), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                ' Same expression as case 364, only with a different message string.
                Case 363 'Volume of trucated rectangular pyramid
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' B·C·D / (2·E·ThirdParameter + B·(D − 0.2)). When the denominator is
                        ' exactly zero, the result is Infinity rather than an error.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) * CDbl(DimensionD) / (2 * CDbl(DimensionE) * CDbl(ThirdParameter) + CDbl(DimensionB) * (CDbl(DimensionD) - 0.2)))
                    Else
                        MsgBox(ResourceStrings.cpn(133302933), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 379 'Dynamic friction speed
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' The factor 1000 is applied before dividing by C. C = 0 gives Infinity,
                        ' or NaN when B is also zero.
                        _lastResult = CStr(CDbl(DimensionB) * 1000 / CDbl(DimensionC))
                    Else
                        MsgBox(ResourceStrings.cpn(133302946), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 380 'Modern Rittingers formula
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: B=100, C=2 and D=10 give 100/(40+10) = 2.
                        _lastResult = CStr(CDbl(DimensionB) / ((CDbl(20) * CDbl(DimensionC)) + CDbl(DimensionD)))
                    Else
                        MsgBox(ResourceStrings.cpn(133303028), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 381 'Diagonal of rond beam
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' 2·√(2BC − C²). Example: B=5 and C=2 give √16 = 4, so the result is 8.
                        ' When C > 2B the radicand is negative and the result is NaN.
                        _lastResult = CStr(CDbl(2) * CDbl(2 * CDbl(DimensionB) * CDbl(DimensionC) - CDbl(DimensionC) ^ 2) ^ 0.5)
                    Else
                        MsgBox(ResourceStrings.cpn(133302536), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 382 'Stocks formula
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' B² is evaluated before the other multiplications because ^ binds tighter
                        ' than *.
                        _lastResult = CStr(CDbl(DimensionB) ^ 2 * CDbl(DimensionC) * (CDbl(DimensionD) - CDbl(DimensionE)) / (18 * CDbl(ThirdParameter)))
                    Else
                        MsgBox(ResourceStrings.cpn(133302620), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 383 'Smith diagra
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Moves from C toward B by the fraction D/E. Example: B=10, C=2, D=1 and
                        ' E=4 give 8·0.25 + 2 = 4.
                        _lastResult = CStr((CDbl(DimensionB) - CDbl(DimensionC)) * CDbl(DimensionD) / CDbl(DimensionE) + CDbl(DimensionC))
                    Else
                        MsgBox(ResourceStrings.cpn(133302641), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 384 'Total skin friction formula
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' 1/B and C/(D·E) are added. Only B, or the product D·E, being zero makes
                        ' the sum infinite.
                        _lastResult = CStr(1 / CDbl(DimensionB) + CDbl(DimensionC) / (CDbl(DimensionD) * CDbl(DimensionE)))
                    Else
                        MsgBox(ResourceStrings.cpn(133302658), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 385 'Concerning the skin friction index and surface area
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' (B − C) / ln((D − C)/(D − B)). Example: B=3, C=1 and D=5 give ratio 2,
                        ' ln 2 ≈ 0.693, and result ≈ 2.885. Case 397 reuses this message string.
                        _lastResult = CStr((CDbl(DimensionB) - CDbl(DimensionC)) / Log((CDbl(DimensionD) - CDbl(DimensionC)) / (CDbl(DimensionD) - CDbl(DimensionB))))
                    Else
                        MsgBox(ResourceStrings.cpn(133302740), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 386 'Length of steady-tate skin friction area for bow
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 386, 387 and 390 share this cube-root expression and differ only
                        ' in the leading factor (0.76, 0.95 and 0.0926).
                        ' ThirdParameter/_calcValue7 sits in the denominator of the radicand, so
                        ' _calcValue7 acts as a multiplier.
                        _lastResult = CStr(CDbl(0.76) * CDbl(DimensionB) * (CDbl(DimensionC) * (CDbl(DimensionC) - CDbl(DimensionD)) * CDbl(DimensionE) / (CDbl(ThirdParameter) / CDbl(_calcValue7))) ^ (CDbl(1) / 3))
                    Else
                        MsgBox(ResourceStrings.cpn(133302759), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 387 'Skin friction area for stern region occupied by rudder, propeller, shafts, and bossings
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' The same expression as case 386, with the leading factor 0.95.
                        _lastResult = CStr(CDbl(0.95) * CDbl(DimensionB) * (CDbl(DimensionC) * (CDbl(DimensionC) - CDbl(DimensionD)) * CDbl(DimensionE) / (CDbl(ThirdParameter) / CDbl(_calcValue7))) ^ (CDbl(1) / 3))
                    Else
                        MsgBox(ResourceStrings.cpn(133302327), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 388 'Frontal section area
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: B=3 and C=2 give 4·3/2 = 6.
                        _lastResult = CStr(CDbl(4) * CDbl(DimensionB) / CDbl(DimensionC))
                    Else
                        MsgBox(ResourceStrings.cpn(133302343), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 389 'Frontal area coefficient
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' ElasticModulus is one of the three factors in the denominator. If any
                        ' factor is zero, the result is Infinity or NaN rather than an error.
                        _lastResult = CStr(CDbl(DimensionB) / (CDbl(DimensionC) * CDbl(ElasticModulus) * CDbl(DimensionD)))
                    Else
                        MsgBox(ResourceStrings.cpn(133302425), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 390 'Extent of entrance effect in the propeller advance
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' The same cube-root expression as cases 386 and 387, with the leading
                        ' factor 0.0926. It also shows the same message string as case 386.
                        _lastResult = CStr(CDbl(0.0926) * CDbl(DimensionB) * (CDbl(DimensionC) * (CDbl(DimensionC) - CDbl(DimensionD)) * CDbl(DimensionE) / (CDbl(ThirdParameter) / CDbl(_calcValue7))) ^ (CDbl(1) / 3))
                    Else
                        MsgBox(ResourceStrings.cpn(133302759), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 391 'Friction constants for Kempfs formula, grate
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' The ratio D/E is raised to −0.14, so a larger D lowers the result
                        ' slightly. A negative ratio gives NaN.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) ^ CDbl(0.67) * (CDbl(DimensionD) / CDbl(DimensionE)) ^ (-0.14))
                    Else
                        MsgBox(ResourceStrings.cpn(133302442), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 392 'Friction constants for Kempfs formula, smooth plank fastened on rongeron
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Both the product B·C and the ratio D/E use the exponent 0.33, while
                        ' ThirdParameter/_calcValue7 uses 0.14.
                        _lastResult = CStr(1.86 * (CDbl(DimensionB) * CDbl(DimensionC)) ^ 0.33 * (CDbl(DimensionD) / CDbl(DimensionE)) ^ 0.33 * (CDbl(ThirdParameter) / CDbl(_calcValue7)) ^ 0.14)
                    Else
                        MsgBox(ResourceStrings.cpn(133302527), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 400 'Gauss dist function
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' ^ binds before the multiplication by −0.0225, so the square applies to
                        ' Log(B) alone. Example: with B = e, Log gives 1 and the result is
                        ' 0.0225·e^(−0.0225) ≈ 0.022. B ≤ 0 gives NaN or 0 instead of an error.
                        _lastResult = CStr(0.0225 * Exp(-0.0225 * Log(CDbl(DimensionB)) ^ 2))
                    Else
                        MsgBox(ResourceStrings.cpn(133306128), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 393 'Friction constants for Kempfs formula, rivet
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Both exponents are negative, so a larger C or D lowers the result. C or
                        ' D equal to zero gives Infinity.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) ^ CDbl(-0.205) * CDbl(DimensionD) ^ CDbl(-0.505))
                    Else
                        MsgBox(ResourceStrings.cpn(133306148), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 394 'Friction constants for Kempfs formula, smooth plank fastened on rivet
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Shares its message string with case 392.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) ^ CDbl(0.8) * CDbl(DimensionD) ^ CDbl(0.33) * (CDbl(DimensionE) / CDbl(ThirdParameter)) ^ CDbl(0.14))
                    Else
                        MsgBox(ResourceStrings.cpn(133302527), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 395 'Hunegnos formula
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Holds (B² + 1)·ln((1 − C)/(1 − BC)). If either factor of that ratio
                        ' changes sign, Log returns NaN.
                        logNumerator = (CDbl(DimensionB) ^ 2 + 1) * Log((1 - CDbl(DimensionC)) / (1 - CDbl(DimensionB) * CDbl(DimensionC)))
                        ' logLower and logUpper differ only in the sign in front of √(B² + 1).
                        logLower = (CDbl(DimensionB) - 1) * Log(2 - CDbl(DimensionC) * (CDbl(DimensionB) + 1 - Sqrt(CDbl(DimensionB) ^ 2 + 1)))
                        ' When B = 1, both logLower and logUpper become 0. The division on the
                        ' next step is then 0/0, and the result is NaN.
                        logUpper = (CDbl(DimensionB) - 1) * Log(2 - CDbl(DimensionC) * (CDbl(DimensionB) + 1 + Sqrt(CDbl(DimensionB) ^ 2 + 1)))
                        ' Dividing by logLower/logUpper is the same as multiplying by
                        ' logUpper/logLower.
                        _lastResult = CStr(logNumerator / (logLower / logUpper))
                    Else
                        MsgBox(ResourceStrings.cpn(133306233), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 396 'Density of matter within control volume
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: B=10, C=4, D=5 and E=2 give 6/3 = 2. D = E gives Infinity.
                        _lastResult = CStr((CDbl(DimensionB) - CDbl(DimensionC)) / (CDbl(DimensionD) - CDbl(DimensionE)))
                    Else
                        MsgBox(ResourceStrings.cpn(133306250), , )
                        _lastResult = CStr(CDbl(0))
                    End If

                Case 397 'Original formula
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' x/ln(x), with x = (B − C) − (D − E). Example: x = e gives e ≈ 2.718. x =
                        ' 1 makes the Log zero and gives Infinity. x ≤ 0 gives NaN or 0.
                        _lastResult = CStr((CDbl(DimensionB) - CDbl(DimensionC) - (CDbl(DimensionD) - CDbl(DimensionE))) / Log(CDbl(DimensionB) - CDbl(DimensionC) - (CDbl(DimensionD) - CDbl(DimensionE))))
                    Else
                        MsgBox(ResourceStrings.cpn(133302740), , )
                        _lastResult = CStr(CDbl(0))
                    End If

                Case 398 'Laminar flow beside, or in stack layer boundary
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' The exponent is 1/E. Example: B=2, C=8, D=1 and E=3 give 2·8^(1/3) = 4.
                        ' E = 0 makes the exponent Infinity.
                        _lastResult = CStr(CDbl(DimensionB) * (CDbl(DimensionC) / CDbl(DimensionD)) ^ (CDbl(1) / CDbl(DimensionE)))
                    Else
                        MsgBox(ResourceStrings.cpn(133306354), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 399 'Laminar flow boundary layer equation
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Like case 398, except that E is used directly as the exponent instead of
                        ' 1/E.
                        _lastResult = CStr(CDbl(DimensionB) * (CDbl(DimensionC) / CDbl(DimensionD)) ^ CDbl(DimensionE))
                    Else
                        MsgBox(ResourceStrings.cpn(133305863), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 350 'Mnot understanded
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Only D is squared. Example: B=2, C=3 and D=4 give 0.5·2·3·16 = 48.
                        _lastResult = CStr(0.5 * CDbl(DimensionB) * CDbl(DimensionC) * CDbl(DimensionD) ^ 2)
                    Else
                        MsgBox(ResourceStrings.cpn(133305944), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 351 'Rule of rectangular section modulus
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' 0.8·C is added to D before multiplying, so C enters the expression
                        ' twice.
                        _lastResult = CStr(CDbl(240) * CDbl(DimensionB) * CDbl(DimensionC) * (CDbl(DimensionD) + CDbl(0.8) * CDbl(DimensionC)) * CDbl(DimensionE))
                    Else
                        MsgBox(ResourceStrings.cpn(133305965), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 352 'Rule of rectangular section modulus
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' The trailing 0.001 scales the whole product. Like case 351, it adds
                        ' 0.8·C to a further term, here ThirdParameter.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(ElasticModulus) * CDbl(DimensionC) * CDbl(DimensionD) * CDbl(DimensionE) * (CDbl(ThirdParameter) + CDbl(0.8) * CDbl(DimensionC)) * CDbl(_calcValue7) * CDbl(0.001))
                    Else
                        MsgBox(ResourceStrings.cpn(133305965), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 353 'Radiard diameter
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Unlike most cases, the other branch shows no message. For any box state
                        ' other than box 10, it returns DimensionA/0.5, which is 2·A.
                        _lastResult = CStr(CDbl(0.5) * DimensionB)
                    Else
                        _lastResult = CStr(CDbl(DimensionA) / CDbl(0.5))
                    End If
                Case 354 'Torsional rigidity
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 354 and 355 differ only in the sign before D. D multiplies (B −
                        ' C)² + 4E² directly, with no square root. Example: B=3, C=1, D=1 and E=0
                        ' give 0.5·(4 − 4) = 0 here and 4 in case 355.
                        _lastResult = CStr(CDbl(0.5) * (CDbl(DimensionB) + CDbl(DimensionC) - CDbl(DimensionD) * ((CDbl(DimensionB) - CDbl(DimensionC)) ^ 2 + CDbl(4) * CDbl(DimensionE) ^ 2)))
                    Else
                        MsgBox(ResourceStrings.cpn(133306046), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 355 'Tobschky equation
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' See case 354. The D term is added here instead of subtracted.
                        _lastResult = CStr(CDbl(0.5) * (CDbl(DimensionB) + CDbl(DimensionC) + CDbl(DimensionD) * ((CDbl(DimensionB) - CDbl(DimensionC)) ^ 2 + CDbl(4) * CDbl(DimensionE) ^ 2)))
                    Else
                        MsgBox(ResourceStrings.cpn(133306067), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 356 'Tube formula
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' D is halved before E is added. Example: B=12, C=2, D=4 and E=1 give
                        ' 12/(2·3) = 2.
                        _lastResult = CStr(CDbl(DimensionB) / (CDbl(DimensionC) * ((CDbl(DimensionD) / 2) + CDbl(DimensionE))))
                    Else
                        MsgBox(ResourceStrings.cpn(133306084), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 357 'Warping area of thin walled channels
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' The numerator is ElasticModulus. B = C makes the denominator zero and
                        ' gives Infinity.
                        _lastResult = CStr(CDbl(ElasticModulus) / (64 * (CDbl(DimensionB) ^ 4 - CDbl(DimensionC) ^ 4)))
                    Else
                        MsgBox(ResourceStrings.cpn(133305657), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 358 'Wave formula for shallow water
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' D appears twice, once inside the sum and once as a separate factor.
                        _lastResult = CStr(CDbl(DimensionB) / (CDbl(ElasticModulus) * (CDbl(DimensionC) + CDbl(DimensionD)) * CDbl(DimensionD)))
                    Else
                        MsgBox(ResourceStrings.cpn(133305674), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 361 'Flier strength coefficient
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Uses √(3(1 − E²)), so |E| > 1 gives NaN. Example: B=1, C=3, D=2 and
                        ' E=0.5 give 2·9/(4·1.5) = 3.
                        _lastResult = CStr(2 * CDbl(DimensionB) * CDbl(DimensionC) ^ 2 / (CDbl(DimensionD) ^ 2 * Sqrt(3 * (1 - CDbl(DimensionE) ^ 2))))
                    Else
                        MsgBox(ResourceStrings.cpn(133305674), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 362 'Radiard formula
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' The branches are rearrangements of A = 24·B·C/D³. They show that box 10
                        ' pairs with DimensionA, 01 with B, 02 with C and 03 with D. Example: B=1,
                        ' C=2 and D=2 give A=6. With A=6 and box 03 chosen, D = (48/6)^(1/3) = 2.
                        ' If none of the four boxes match, nothing is assigned and no message is
                        ' shown.
                        _lastResult = CStr(CDbl(24) * CDbl(DimensionB) * CDbl(DimensionC) / CDbl(DimensionD) ^ 3)
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for B.
                        _lastResult = CStr(CDbl(DimensionA) * CDbl(DimensionD) ^ 3 / (CDbl(24) * CDbl(DimensionC)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for C.
                        _lastResult = CStr(CDbl(DimensionA) * CDbl(DimensionD) ^ 3 / (CDbl(24) * CDbl(DimensionB)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for D with a cube root. A negative radicand gives NaN.
                        _lastResult = CStr((24 * CDbl(DimensionB) * CDbl(DimensionC) / CDbl(DimensionA)) ^ (CDbl(1) / 3))
                    End If
                Case 364 'Formula of trucated rectangular pyramid
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Same expression as case 363.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) * CDbl(DimensionD) / (CDbl(2) * CDbl(DimensionE) * CDbl(ThirdParameter) + CDbl(DimensionB) * (CDbl(DimensionD) - CDbl(0.2))))
                    Else
                        MsgBox(ResourceStrings.cpn(133305674), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 365 'Trucked pyramid
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' A = B·C / (2·D·E − 0.2·B). Only box 02, which solves for C, has a
                        ' rearrangement. Boxes 01, 03 and 04 show messages, and any other state
                        ' leaves _lastResult unchanged.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / (CDbl(2) * CDbl(DimensionD) * CDbl(DimensionE) - CDbl(0.2) * CDbl(DimensionB)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        MsgBox(ResourceStrings.cpn(133305758), , )
                        _lastResult = CStr(CDbl(0))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for C = A·(2DE − 0.2B)/B, the inverse of the box-10 branch.
                        _lastResult = CStr(CDbl(DimensionA) * (CDbl(2) * CDbl(DimensionD) * CDbl(DimensionE) - CDbl(0.2) * CDbl(DimensionB)) / CDbl(DimensionB))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        MsgBox(ResourceStrings.cpn(133305778), , )
                        _lastResult = CStr(CDbl(0))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        MsgBox(ResourceStrings.cpn(133305801), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 366
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' A = B·C/(4D − B). Example: B=2, C=3 and D=1 give 6/2 = 3. Box 02 inverts
                        ' it for C, and boxes 01 and 03 show messages.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / (CDbl(4) * CDbl(DimensionD) - CDbl(DimensionB)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        MsgBox(ResourceStrings.cpn(133305758), , )
                        _lastResult = CStr(CDbl(0))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' With A=3, B=2 and D=1 this gives 3·2/2 = 3, which recovers C from the
                        ' example above.
                        _lastResult = CStr(CDbl(DimensionA) * (CDbl(4) * CDbl(DimensionD) - CDbl(DimensionB)) / CDbl(DimensionB))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        MsgBox(ResourceStrings.cpn(133305801), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 367 'Trucked
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' The same pattern as case 366, with 2·D in place of 4·D.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / (CDbl(2) * CDbl(DimensionD) - CDbl(DimensionB)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        MsgBox(ResourceStrings.cpn(133305758), , )
                        _lastResult = CStr(CDbl(0))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Inverse of the box-10 branch, solving for C.
                        _lastResult = CStr(CDbl(DimensionA) * (CDbl(2) * CDbl(DimensionD) - CDbl(DimensionB)) / CDbl(DimensionB))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        MsgBox(ResourceStrings.cpn(133305801), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 369 'Truck
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 369 and 370 differ only in the sign of ThirdParameter in both the
                        ' numerator and the denominator of the second factor. E = ThirdParameter
                        ' gives Infinity here.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / (CDbl(2) * CDbl(DimensionD)) * ((CDbl(2) * CDbl(DimensionE) - CDbl(ThirdParameter)) / (CDbl(DimensionE) - CDbl(ThirdParameter))))
                    Else
                        MsgBox(ResourceStrings.cpn(133306046), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 370 'Truck
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' See case 369, with + instead of −.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / (CDbl(2) * CDbl(DimensionD)) * ((CDbl(2) * CDbl(DimensionE) + CDbl(ThirdParameter)) / (CDbl(DimensionE) + CDbl(ThirdParameter))))
                    Else
                        MsgBox(ResourceStrings.cpn(133306046), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 371
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' C·E appears both in the numerator and in the denominator of the
                        ' correction term. The correction term is subtracted from 1.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / CDbl(DimensionD) * (CDbl(1) - CDbl(DimensionC) * CDbl(DimensionE) / (CDbl(2) * (CDbl(ThirdParameter) + CDbl(DimensionC) * CDbl(DimensionE)))))
                    Else
                        MsgBox(ResourceStrings.cpn(133306046), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 372
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' The correction factor 1 − 0.5·C/E becomes zero when C = 2E, which makes
                        ' the whole result zero.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / CDbl(DimensionD) * (CDbl(1) - CDbl(0.5) * (CDbl(DimensionC) / CDbl(DimensionE))))
                    Else
                        MsgBox(ResourceStrings.cpn(133306046), , )
                        _lastResult = CStr(CDbl(0))
                    End If
                Case 373 'Torsional section modulus
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Five-way rearrangement of A = B·C²/(2·D·E). Example: B=2, C=3, D=1 and
                        ' E=3 give 18/6 = 3.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) ^ 2 / (CDbl(2) * CDbl(DimensionD) * CDbl(DimensionE)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for B. Using the example above, 2·3·1·3/9 = 2.
                        _lastResult = CStr(CDbl(2) * CDbl(DimensionA) * CDbl(DimensionD) * CDbl(DimensionE) / CDbl(DimensionC) ^ 2)
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for C as a square root, so only the non-negative root is
                        ' returned.
                        _lastResult = CStr(Sqrt(CDbl(2) * CDbl(DimensionA) * CDbl(DimensionD) * CDbl(DimensionE) / CDbl(DimensionB)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for D.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) ^ 2 / (CDbl(2) * CDbl(DimensionA) * CDbl(DimensionE)))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for E.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) ^ 2 / (CDbl(2) * CDbl(DimensionA) * CDbl(DimensionD)))
                    End If
                Case 374 'Thrust of stern bearinghousing
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cos from System.Math takes radians, so DimensionE is read as an angle in
                        ' radians. Every branch divides or multiplies by Cos(E). Near π/2 that
                        ' factor approaches zero.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / (CDbl(DimensionD) * Cos(CDbl(DimensionE))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for B from A = B·C/(D·cos E).
                        _lastResult = CStr(CDbl(DimensionA) * CDbl(DimensionD) * Cos(CDbl(DimensionE)) / CDbl(DimensionC))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for C.
                        _lastResult = CStr(CDbl(DimensionA) * CDbl(DimensionD) * Cos(CDbl(DimensionE)) / CDbl(DimensionB))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for D.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / (CDbl(DimensionA) * Cos(CDbl(DimensionE))))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        ' Box 04 returns the angle E whose cosine is B·C/(A·D).
                        _lastResult = CStr(Acos(CDbl(DimensionB) * CDbl(DimensionC) / (CDbl(DimensionA) * CDbl(DimensionD))))
                    End If
                Case 375 'Twist rudder formular
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' The same structure as case 374, with an extra factor 2 in the
                        ' denominator of the box-10 form.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / (2 * CDbl(DimensionD) * Cos(CDbl(DimensionE))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for B.
                        _lastResult = CStr(2 * CDbl(DimensionA) * CDbl(DimensionD) * Cos(CDbl(DimensionE)) / CDbl(DimensionC))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for C.
                        _lastResult = CStr((2 * CDbl(DimensionA) * CDbl(DimensionD) * Cos(CDbl(DimensionE)) / CDbl(DimensionB)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for D.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / (CDbl(2) * CDbl(DimensionA) * Cos(CDbl(DimensionE))))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        ' Box 04 returns the angle E whose cosine is B·C/(2·A·D).
                        _lastResult = CStr(Acos(CDbl(DimensionB) * CDbl(DimensionC) / (CDbl(2) * CDbl(DimensionA) * CDbl(DimensionD))))
                    End If
                Case 378 'Triangle raes
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' A = (B − C)/2. Example: B=10 and C=4 give 3. The two other branches
                        ' invert it.
                        _lastResult = CStr((CDbl(DimensionB) - CDbl(DimensionC)) / CDbl(2))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' B = 2A + C. With A=3 and C=4 this gives 10.
                        _lastResult = CStr((CDbl(2) * CDbl(DimensionA) + CDbl(DimensionC)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' C = B − 2A. With A=3 and B=10 this gives 4.
                        _lastResult = CStr((-CDbl(2) * CDbl(DimensionA) + CDbl(DimensionB)))
                    End If
                Case 368 'Triange
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' A = B·C/(2D). Example: B=4, C=3 and D=2 give 3. Boxes 01 to 03 give the
                        ' inverses for B, C and D.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / (2 * CDbl(DimensionD)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for B.
                        _lastResult = CStr(2 * CDbl(DimensionA) * CDbl(DimensionD) / CDbl(DimensionC))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for C.
                        _lastResult = CStr(2 * CDbl(DimensionA) * CDbl(DimensionD) / CDbl(DimensionB))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then

                        ' Solves for D. With A=3, B=4 and C=3 this gives 12/6 = 2.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / (CDbl(2) * CDbl(DimensionA)))
                    End If
                Case 377 'Triangle
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' The same structure as case 368, with the factor 4 in place of 2.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / (4 * CDbl(DimensionD)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for B.
                        _lastResult = CStr(4 * CDbl(DimensionA) * CDbl(DimensionD) / CDbl(DimensionC))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for C.
                        _lastResult = CStr(4 * CDbl(DimensionA) * CDbl(DimensionD) / CDbl(DimensionB))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        ' Solves for D.
                        _lastResult = CStr(CDbl(DimensionB) * CDbl(DimensionC) / (4 * CDbl(DimensionA)))
                    End If
            End Select
        End With
1:
        ' Both the normal exit from the Select and any error jump from On Error GoTo 1 arrive
        ' here, so this call runs after every evaluation attempt.
        ApplicationHelper.ReportError()


    End Sub

End Module
