Partial Module Calculator

    ''' <summary>
    ''' Handles both phases of one formula. With a TreeView source it prepares the main form for the
    ''' formula named by nodeText: labels, stage controls, status, pictures and help. With a Button
    ''' source it reads the input boxes, computes that formula and shows the results in the modal
    ''' frmsolutions dialog. Both phases pick the formula by matching nodeText against resource
    ''' strings in the Select below, so each phase must pass the same node text. Results go into
    ''' module-level fields, not into a return value.
    ''' </summary>
    Public Sub HandleSelection(ByVal nodeText As String, ByVal source As Control)
        ' Starts empty, so a tree selection whose case assigns no help text passes an empty string
        ' to the SetHelpText call after the Select.
        Dim helpText As String = String.Empty
        ' Any runtime error below, such as a failed CDbl conversion, jumps straight to L1. The
        ' rest of the case is skipped, including the results dialog, and ReportError reports
        ' the error. There is no Resume, so the method ends after L1.
        On Error GoTo L1
        If TypeOf source Is TreeView Then
            ' This is the default status for a tree selection. Cases that don't assign
            ' _currentStatus keep this value, and it is what SetPictureImages receives after the
            ' Select.
            _currentStatus = ResourceStrings.GetString(133226529)
            ' VB's And does not short-circuit, so all four strings are fetched every time. Only
            ' node text outside these four switches the form into equation mode. For the four
            ' listed texts the controls stay as they are, though the heading and the Select below
            ' still run.
            If nodeText <> ResourceStrings.GetString(133228076) And nodeText <> ResourceStrings.GetString(133227391) And nodeText <> ResourceStrings.GetString(133227746) And nodeText <> ResourceStrings.GetString(133228225) Then
                ShowEquationControls()
                HideCalculatorControls()
            End If
        End If
        ' Both phases share the main form's DefInstance. The tree phase writes captions into its
        ' labels, and the button phase reads numbers from its input boxes.
        With WindowsApplication4.MainForm.DefInstance
            ' Set on both phases, so the heading always shows a fixed resource prefix followed by
            ' nodeText.
            .GetLabEquname().Text = ResourceStrings.GetString(133226573) & nodeText
            If TypeOf source Is Button Then
                ' The outcome of this call is read through the module fields HasValue and
                ' LastFilledText. When HasValue is set afterwards, LastFilledText appears in a
                ' critical message box titled ItemText1, the flag is reset to False, and the
                ' method returns before any input is read. This Return leaves before L1, so
                ' ReportError is not called on this path.
                CaptureNonEmptyField(1)
                If HasValue Then
                    MsgBox(ResourceStrings.GetString(133226598) & LastFilledText, MsgBoxStyle.Critical, ItemText1)
                    HasValue = False
                    Return
                End If
                ' All parsed fields are zeroed first. If a CDbl below fails, the boxes already
                ' read keep their new values, and the fields after the failure hold 0 instead of
                ' numbers from the previous calculation.
                DimensionA = 0
                DimensionB = 0
                DimensionC = 0
                DimensionD = 0
                DimensionE = 0
                ThirdParameter = 0
                _calcValue7 = 0
                _calcValue8 = 0
                _calcValue9 = 0
                _calcValue10 = 0
                _calcValue11 = 0
                ' Boxes map to fields as follows: InputBox10 to DimensionA, InputBox01 to
                ' DimensionB, 02 to DimensionC, 03 to DimensionD, 04 to DimensionE, 05 to
                ' ThirdParameter, and 06 to 09 to _calcValue7 to _calcValue10. CDbl parses with
                ' the current culture, so empty or non-numeric text throws and control goes to L1.
                ' Every box is parsed for every formula, even boxes the chosen formula ignores, so
                ' each one must hold a convertible number.
                DimensionA = CDbl(.GetInputBox10().Text)
                DimensionB = CDbl(.GetInputBox01().Text)
                DimensionC = CDbl(.GetInputBox02().Text)
                DimensionD = CDbl(.GetInputBox03().Text)
                DimensionE = CDbl(.GetInputBox04().Text)
                ThirdParameter = CDbl(.GetInputBox05().Text)
                _calcValue7 = CDbl(.GetInputBox06().Text)
                _calcValue8 = CDbl(.GetInputBox07().Text)
                _calcValue9 = CDbl(.GetInputBox08().Text)
                _calcValue10 = CDbl(.GetInputBox09().Text)
                ' Runs only after all ten conversions succeed, and before any case calls
                ' ShowLevelControls with its own count of answers.
                HideSolutionLabels()
            End If
            ' Each case pairs a tree branch and a button branch for one formula. Matching is by
            ' exact text, and the first match wins. A nodeText that matches no case computes
            ' nothing and relabels no fields, but a tree selection still reaches SetPictureImages
            ' and SetHelpText below. Tree branches caption fields in the fixed order Label102,
            ' Label01, Label02, Label03, Label04, Label052, Label062, Label072, Label082.
            Select Case nodeText
                Case ResourceStrings.GetString(133227605)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133230365)
                        ' ShowStageControls receives the number of input fields this formula uses.
                        ' Here that is four, matching the four captions set below.
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133230344)
                        .GetLabel01().Text = ResourceStrings.GetString(133230428)
                        .GetLabel02().Text = ResourceStrings.GetString(133230444)
                        .GetLabel03().Text = ResourceStrings.GetString(133230476)
                        helpText = ResourceStrings.GetString(133230508)
                        ' This case applies its help text immediately. The same text is applied
                        ' again by the call after the Select.
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' Computes _lastResult = A × (1 + B × (D − C)) and SecondResult = D − C.
                        ' Example: A = 100, B = 0.000012, C = 20, D = 120 gives SecondResult 100
                        ' and _lastResult 100 × 1.0012 = 100.12. When D is below C, SecondResult
                        ' is negative and _lastResult falls below A.
                        _lastResult = DimensionA * (1 + DimensionB * (DimensionD - DimensionC))
                        SecondResult = DimensionD - DimensionC
                        ' The nested With switches the implicit target to the results dialog.
                        ' Until End With, every dotted member belongs to frmsolutions, not to the
                        ' main form.
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133230251)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133230272)
                            ' Two answers: the difference goes in Prs7 and the result in Prs8.
                            ' Both are formatted with the shared NumberFormat pattern.
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(_lastResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            ' ShowDialog is modal, so the method waits here until the user closes
                            ' the results, and only then reaches L1.
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227631)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133230315)
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133229848)
                        .GetLabel01().Text = ResourceStrings.GetString(133230428)
                        .GetLabel02().Text = ResourceStrings.GetString(133230444)
                        .GetLabel03().Text = ResourceStrings.GetString(133230476)
                        helpText = ResourceStrings.GetString(133229868)
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' Same as the previous formula with the coefficient doubled. With A = 100,
                        ' B = 0.000012, C = 20, D = 120 it gives 100 × (1 + 0.0024) = 100.24.
                        _lastResult = DimensionA * (1 + 2 * DimensionB * (DimensionD - DimensionC))
                        SecondResult = DimensionD - DimensionC
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133230251)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133229617)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(_lastResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                ' This case makes no SetHelpText call. The helpText assigned in its tree branch is
                ' applied by the call after the Select.
                Case ResourceStrings.GetString(133227659)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133229656)
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133229640)
                        .GetLabel01().Text = ResourceStrings.GetString(133230428)
                        .GetLabel02().Text = ResourceStrings.GetString(133230444)
                        .GetLabel03().Text = ResourceStrings.GetString(133230476)
                        helpText = ResourceStrings.GetString(133229722)
                    ElseIf TypeOf source Is Button Then
                        ' Coefficient tripled: the same inputs give 100 × 1.0036 = 100.36.
                        _lastResult = DimensionA * (1 + 3 * DimensionB * (DimensionD - DimensionC))
                        SecondResult = DimensionD - DimensionC
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133229467)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133229489)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(_lastResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                ' This tree branch does not assign _currentStatus, so SetPictureImages receives
                ' the default status set before the With block.
                Case ResourceStrings.GetString(133227685)
                    If TypeOf source Is TreeView Then
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133229640)
                        .GetLabel01().Text = ResourceStrings.GetString(133229526)
                        .GetLabel02().Text = ResourceStrings.GetString(133230444)
                        .GetLabel03().Text = ResourceStrings.GetString(133230476)
                        helpText = ResourceStrings.GetString(133229722)
                    ElseIf TypeOf source Is Button Then
                        ' The arithmetic is identical to the first case. Only the tree captions,
                        ' help text and answer captions differ.
                        _lastResult = DimensionA * (1 + DimensionB * (DimensionD - DimensionC))
                        SecondResult = DimensionD - DimensionC
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133230251)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133229489)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(_lastResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227772)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133229542)
                        ' Five inputs, captioned from Label102 through Label04.
                        ShowStageControls(5)
                        .GetLabel102().Text = ResourceStrings.GetString(133229079)
                        .GetLabel01().Text = ResourceStrings.GetString(133229106)
                        .GetLabel02().Text = ResourceStrings.GetString(133230444)
                        .GetLabel03().Text = ResourceStrings.GetString(133230476)
                        .GetLabel04().Text = ResourceStrings.GetString(133229131)
                        helpText = ResourceStrings.GetString(133229157)
                    ElseIf TypeOf source Is Button Then
                        SecondResult = DimensionD - DimensionC
                        ' ^ binds tighter than * and /, so only DimensionA is squared: B × A² × (D
                        ' − C) ÷ E. Example: A = 2, B = 3, C = 10, D = 20, E = 5 gives
                        ' SecondResult 10 and _lastResult 3 × 4 × 10 ÷ 5 = 24. With E = 0, Double
                        ' division yields an infinity or NaN instead of raising an error, so the
                        ' dialog shows whatever Format makes of that value.
                        _lastResult = DimensionB * DimensionA ^ 2 * SecondResult / DimensionE
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133230251)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133228866)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(_lastResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133228900), ResourceStrings.GetString(133227343)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133228945)
                        ' Four inputs. Three of the captions differ from the earlier expansion
                        ' cases, so the same boxes carry different quantities here.
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133228929)
                        .GetLabel01().Text = ResourceStrings.GetString(133229016)
                        .GetLabel02().Text = ResourceStrings.GetString(133228571)
                        .GetLabel03().Text = ResourceStrings.GetString(133228598)
                        helpText = ResourceStrings.GetString(133228634)
                    ElseIf TypeOf source Is Button Then
                        ' _lastResult = −C × D × A ÷ 1000, and SecondResult adds B ÷ 1000 × D ×
                        ' 13.6 to it. Example: A = 2, B = 100, C = 1000, D = 9.81 gives
                        ' _lastResult −19.62. The added term is 0.1 × 9.81 × 13.6 = 13.3416, so
                        ' SecondResult = −6.2784.
                        _lastResult = -DimensionC * DimensionD * DimensionA / 1000
                        SecondResult = _lastResult + DimensionB / 1000 * DimensionD * 13.6
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133232435)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133232473)
                            ShowLevelControls(2)
                            ' Unlike the earlier cases, _lastResult is shown first in Prs7 and
                            ' SecondResult second in Prs8.
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133228067)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133232448)
                        ' Three inputs, captioned through Label102, Label01 and Label02.
                        ShowStageControls(3)
                        .GetLabel102().Text = ResourceStrings.GetString(133232495)
                        .GetLabel01().Text = ResourceStrings.GetString(133232521)
                        .GetLabel02().Text = ResourceStrings.GetString(133232549)
                        helpText = ResourceStrings.GetString(133232576)
                    ElseIf TypeOf source Is Button Then
                        ' A single product, A × (C − B). Example: A = 4, B = 10, C = 25 gives 60.
                        ' C below B makes it negative.
                        _lastResult = DimensionA * (DimensionC - DimensionB)
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133232350)
                            ShowLevelControls(1)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133228146)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133232335)
                        ShowStageControls(5)
                        .GetLabel102().Text = ResourceStrings.GetString(133232381)
                        .GetLabel01().Text = ResourceStrings.GetString(133231901)
                        .GetLabel02().Text = ResourceStrings.GetString(133231873)
                        .GetLabel03().Text = ResourceStrings.GetString(133231963)
                        .GetLabel04().Text = ResourceStrings.GetString(133231988)
                        helpText = ResourceStrings.GetString(133232016)
                    ElseIf TypeOf source Is Button Then
                        ' Halves DimensionB ÷ 1000 before squaring, then scales by ElasticModulus.
                        ' B = 100 gives 0.05² = 0.0025 times ElasticModulus. SecondResult and
                        ' _calcValue15 below are built from this value, so it must be computed
                        ' first.
                        _lastResult = ElasticModulus * (DimensionB / 1000 / 2) ^ 2
                        ' The ×1000 and ÷1000 cancel, so SecondResult = A × _lastResult × C.
                        ' Likewise _calcValue15 = E × _lastResult × C, while _calcValue14 = D × C
                        ' ÷ 1000 keeps its scaling. _calcValue16 is what remains of SecondResult
                        ' after subtracting both. Example: A = 3, C = 2, D = 500, E = 1 gives 6L,
                        ' 1, 2L and 4L − 1, where L is _lastResult.
                        SecondResult = DimensionA * 1000 * _lastResult * DimensionC / 1000
                        _calcValue14 = DimensionD * DimensionC / 1000
                        _calcValue15 = DimensionE * 1000 * _lastResult * DimensionC / 1000
                        _calcValue16 = SecondResult - _calcValue14 - _calcValue15
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133231854)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133231378)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133231406)
                            .GetAnswer4Label().Text = ResourceStrings.GetString(133231428)
                            .GetAnswer5Label().Text = ResourceStrings.GetString(133231475)
                            ShowLevelControls(5)
                            ' The display order differs from the computation order. Prs7 to Prs10
                            ' show SecondResult, _calcValue14, _calcValue15 and _calcValue16, and
                            ' the intermediate _lastResult comes last in Prs11.
                            .GetAnswerPrs7Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(_calcValue14, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue15, NumberFormat)
                            .GetAnswerPrs10Label().Text = Format(_calcValue16, NumberFormat)
                            .GetAnswerPrs11Label().Text = Format(_lastResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133228222)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133231509)
                        ' Four inputs, all with captions not shared by the neighbouring cases.
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133231546)
                        .GetLabel01().Text = ResourceStrings.GetString(133231583)
                        .GetLabel02().Text = ResourceStrings.GetString(133231612)
                        .GetLabel03().Text = ResourceStrings.GetString(133231585)
                        helpText = ResourceStrings.GetString(133231104)
                    ElseIf TypeOf source Is Button Then
                        ' Equivalent to (C − A) × (B + D) ÷ 2, the mean of B and D times the span
                        ' C − A. Example: A = 0, C = 10, B = 6, D = 2 gives 2 × 10 + 0.5 × 4 × 10
                        ' = 40, the same as 10 × 8 ÷ 2.
                        _lastResult = DimensionD * (DimensionC - DimensionA) + 0.5 * (DimensionB - DimensionD) * (DimensionC - DimensionA)
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133230876)
                            ShowLevelControls(1)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133228246)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133230904)
                        ShowStageControls(5)
                        .GetLabel102().Text = ResourceStrings.GetString(133230882)
                        .GetLabel01().Text = ResourceStrings.GetString(133230916)
                        .GetLabel02().Text = ResourceStrings.GetString(133231006)
                        .GetLabel03().Text = ResourceStrings.GetString(133230982)
                        .GetLabel04().Text = ResourceStrings.GetString(133231061)
                        helpText = ResourceStrings.GetString(133231077)
                    ElseIf TypeOf source Is Button Then
                        ' A chain in which each value builds on the previous one. First
                        ' _lastResult = 60 ÷ C ÷ D and SecondResult = A × B ÷ _lastResult. Then
                        ' _calcValue14 divides SecondResult by (100 − E) ÷ 100. Example: C = 1500,
                        ' D = 2, A = 0.5, B = 0.001, E = 20 gives 0.02, then 0.025, then 0.025 ÷
                        ' 0.8 = 0.03125. C or D of 0 makes _lastResult infinite and SecondResult
                        ' 0. E = 100 divides by zero.
                        _lastResult = 60 / DimensionC / DimensionD
                        SecondResult = DimensionA * DimensionB / _lastResult
                        _calcValue14 = SecondResult / ((100 - DimensionE) / 100)
                        ' Scales by 1000 and divides by ElasticModulus × C ÷ 30. C = 1500 makes
                        ' that divisor 50 × ElasticModulus.
                        _calcValue15 = _calcValue14 * 1000 / (ElasticModulus * (DimensionC / 30))
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133234465)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133234499)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133234529)
                            .GetAnswer4Label().Text = ResourceStrings.GetString(133234614)
                            ShowLevelControls(4)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .GetAnswerPrs10Label().Text = Format(_calcValue15, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133228276)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133234636)
                        ' Nine inputs, the largest count in this Select, captioned through
                        ' Label082. All ten boxes are still parsed on calculate.
                        ShowStageControls(9)
                        .GetLabel102().Text = ResourceStrings.GetString(133234682)
                        .GetLabel01().Text = ResourceStrings.GetString(133234207)
                        .GetLabel02().Text = ResourceStrings.GetString(133234228)
                        .GetLabel03().Text = ResourceStrings.GetString(133234255)
                        .GetLabel04().Text = ResourceStrings.GetString(133234329)
                        .GetLabel052().Text = ResourceStrings.GetString(133234362)
                        .GetLabel062().Text = ResourceStrings.GetString(133234385)
                        .GetLabel072().Text = ResourceStrings.GetString(133233950)
                        .GetLabel082().Text = ResourceStrings.GetString(133233968)
                        helpText = ResourceStrings.GetString(133233987)
                    ElseIf TypeOf source Is Button Then
                        ' Two differences drive four values. (C − B) is used for _lastResult and
                        ' SecondResult, and (_calcValue8 − C) for _calcValue14 and _calcValue15.
                        ' Each pair shares the factors A × D and E × ThirdParameter. Example: A =
                        ' 2, D = 4, E = 1, ThirdParameter = 3, B = 20, C = 50, _calcValue8 = 60
                        ' gives 240, 90, 80 and 30.
                        _lastResult = DimensionA * DimensionD * (DimensionC - DimensionB)
                        SecondResult = DimensionE * ThirdParameter * (DimensionC - DimensionB)
                        _calcValue14 = DimensionA * DimensionD * (_calcValue8 - DimensionC)
                        _calcValue15 = DimensionE * ThirdParameter * (_calcValue8 - DimensionC)
                        ' A separate product, _calcValue7 × E × _calcValue9 ÷ 100. For example, 5
                        ' × 1 × 40 ÷ 100 = 2.
                        _calcValue16 = _calcValue7 * DimensionE * _calcValue9 / 100
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133233737)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133233766)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133233798)
                            .GetAnswer4Label().Text = ResourceStrings.GetString(133233842)
                            .GetAnswer5Label().Text = ResourceStrings.GetString(133233915)
                            .GetAnswer6Label().Text = ResourceStrings.GetString(133233411)
                            .GetAnswer7Label().Text = ResourceStrings.GetString(133233499)
                            ShowLevelControls(7)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .GetAnswerPrs10Label().Text = Format(_calcValue15, NumberFormat)
                            .GetAnswerPrs11Label().Text = Format(_calcValue16, NumberFormat)
                            .GetAnswerPrs12Label().Text = Format(_calcValue14, NumberFormat)
                            .GetAnswerPrs13Label().Text = Format(_calcValue15, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227799)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133233520)
                        ' Six inputs, captioned through Label052. Two of the captions match ones
                        ' used by the previous case.
                        ShowStageControls(6)
                        .GetLabel102().Text = ResourceStrings.GetString(133233562)
                        .GetLabel01().Text = ResourceStrings.GetString(133233539)
                        .GetLabel02().Text = ResourceStrings.GetString(133234207)
                        .GetLabel03().Text = ResourceStrings.GetString(133234228)
                        .GetLabel04().Text = ResourceStrings.GetString(133233627)
                        .GetLabel052().Text = ResourceStrings.GetString(133233652)
                        helpText = ResourceStrings.GetString(133233165)
                    ElseIf TypeOf source Is Button Then
                        ' _lastResult = A × B × (D − C). It is then divided by E ÷ 100, and that
                        ' result by ThirdParameter × 1000. Example: A = 2, B = 4.2, C = 20, D =
                        ' 70, E = 80, ThirdParameter = 1 gives 420, 525 and 0.525. E = 0 or
                        ' ThirdParameter = 0 makes a divisor zero.
                        _lastResult = DimensionA * DimensionB * (DimensionD - DimensionC)
                        SecondResult = _lastResult / (DimensionE / 100)
                        _calcValue14 = SecondResult / (ThirdParameter * 1000)
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133233019)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133232993)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133233025)
                            ShowLevelControls(3)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227837)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133233117)
                        ' Six inputs; the first caption is shared with the previous case and the
                        ' rest are its own.
                        ShowStageControls(6)
                        .GetLabel102().Text = ResourceStrings.GetString(133233562)
                        .GetLabel01().Text = ResourceStrings.GetString(133233097)
                        .GetLabel02().Text = ResourceStrings.GetString(133233135)
                        .GetLabel03().Text = ResourceStrings.GetString(133232655)
                        .GetLabel04().Text = ResourceStrings.GetString(133232685)
                        .GetLabel052().Text = ResourceStrings.GetString(133232719)
                        helpText = ResourceStrings.GetString(133232742)
                    ElseIf TypeOf source Is Button Then
                        ' Each term is an input times E × 60 ÷ 1000, with C and D entering
                        ' negated. SecondResult is subtracted and _calcValue14 is added, so
                        ' _calcValue15 = (B + C − D) × E × 60 ÷ 1000. Example: B = 10, C = 2, D =
                        ' 3, E = 50 gives 30, −6 and −9, so _calcValue15 = 30 + 6 − 9 = 27.
                        _lastResult = DimensionB * DimensionE * 60 / 1000
                        SecondResult = -DimensionC * DimensionE * 60 / 1000
                        _calcValue14 = -DimensionD * DimensionE * 60 / 1000
                        _calcValue15 = _lastResult - SecondResult + _calcValue14
                        ' Scales the net value by 1000 and divides by A × ThirdParameter. With A =
                        ' 2 and ThirdParameter = 4.5, 27 becomes 3000.
                        _calcValue16 = _calcValue15 * 1000 / (DimensionA * ThirdParameter)
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133220326)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133219845)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133219873)
                            .GetAnswer4Label().Text = ResourceStrings.GetString(133219913)
                            .GetAnswer5Label().Text = ResourceStrings.GetString(133219993)
                            ShowLevelControls(5)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .GetAnswerPrs10Label().Text = Format(_calcValue15, NumberFormat)
                            .GetAnswerPrs11Label().Text = Format(_calcValue16, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227852)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133220015)
                        ' Seven inputs, captioned through Label062.
                        ShowStageControls(7)
                        .GetLabel102().Text = ResourceStrings.GetString(133220059)
                        .GetLabel01().Text = ResourceStrings.GetString(133220032)
                        .GetLabel02().Text = ResourceStrings.GetString(133219611)
                        .GetLabel03().Text = ResourceStrings.GetString(133219645)
                        .GetLabel04().Text = ResourceStrings.GetString(133219664)
                        .GetLabel052().Text = ResourceStrings.GetString(133219690)
                        .GetLabel062().Text = ResourceStrings.GetString(133219712)
                        helpText = ResourceStrings.GetString(133219803)
                    ElseIf TypeOf source Is Button Then
                        ' (0 − D) flips the sign of D. _lastResult and SecondResult are the two
                        ' fixed terms that _calcValue15 below has to offset.
                        _lastResult = DimensionC * ThirdParameter * (0 - DimensionD)
                        SecondResult = DimensionC * _calcValue7
                        _calcValue14 = DimensionC * DimensionE
                        ' _calcValue15 solves A × E × (x − B) + _lastResult + SecondResult + C × E
                        ' × x = 0 for x. So, when A × E + _calcValue14 is nonzero, Prs11 is the
                        ' negative of Prs7 up to rounding. Example: A = 1, B = 80, C = 2, D = 1, E
                        ' = 4, ThirdParameter = 10, _calcValue7 = 5 gives _lastResult −20,
                        ' SecondResult 10 and _calcValue14 8. Then _calcValue15 = (320 + 10) ÷ 12
                        ' = 27.5, _calcValue16 = −210, _calcValue17 = 220 and Prs11 = 210.
                        _calcValue15 = (DimensionB * DimensionE * DimensionA - (_lastResult + SecondResult)) / (DimensionA * DimensionE + _calcValue14)
                        _calcValue16 = DimensionA * DimensionE * (_calcValue15 - DimensionB)
                        _calcValue17 = DimensionC * DimensionE * _calcValue15
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133219124)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133219150)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133219219)
                            .GetAnswer4Label().Text = ResourceStrings.GetString(133219247)
                            .GetAnswer5Label().Text = ResourceStrings.GetString(133219314)
                            .GetAnswer6Label().Text = ResourceStrings.GetString(133218822)
                            ShowLevelControls(6)
                            .GetAnswerPrs7Label().Text = Format(_calcValue16, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs10Label().Text = Format(_calcValue17, NumberFormat)
                            .GetAnswerPrs11Label().Text = Format(_lastResult + SecondResult + _calcValue17, NumberFormat)
                            ' The solved value uses CStr, not Format. It appears in the default
                            ' culture conversion of a Double instead of the NumberFormat pattern.
                            .GetAnswerPrs12Label().Text = CStr(_calcValue15)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227931)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133218911)
                        ' Five inputs. The status text and first two captions are shared with the
                        ' next case.
                        ShowStageControls(5)
                        .GetLabel102().Text = ResourceStrings.GetString(133218890)
                        .GetLabel01().Text = ResourceStrings.GetString(133218922)
                        .GetLabel02().Text = ResourceStrings.GetString(133218952)
                        .GetLabel03().Text = ResourceStrings.GetString(133219039)
                        .GetLabel04().Text = ResourceStrings.GetString(133219059)
                        helpText = ResourceStrings.GetString(133218575)
                    ElseIf TypeOf source Is Button Then
                        ' _calcValue14 is the excess of B × C over A × D × E, and _calcValue15
                        ' divides that excess by E. Example: A = 2, D = 3, E = 4, B = 10, C = 5
                        ' gives 24, 50, 26 and 6.5. E = 0 makes _lastResult 0 and _calcValue15
                        ' infinite.
                        _lastResult = DimensionA * DimensionD * DimensionE
                        SecondResult = DimensionB * DimensionC
                        _calcValue14 = SecondResult - _lastResult
                        _calcValue15 = _calcValue14 / DimensionE
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133218412)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133218443)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133218474)
                            .GetAnswer4Label().Text = ResourceStrings.GetString(133218556)
                            ShowLevelControls(4)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .GetAnswerPrs10Label().Text = Format(_calcValue15, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227906)
                    If TypeOf source Is TreeView Then
                        ' Reuses the previous case's status and first two captions. Its Label02 to
                        ' Label04 captions differ, so the same boxes are read as different
                        ' quantities.
                        _currentStatus = ResourceStrings.GetString(133218911)
                        ShowStageControls(5)
                        .GetLabel102().Text = ResourceStrings.GetString(133218890)
                        .GetLabel01().Text = ResourceStrings.GetString(133218922)
                        .GetLabel02().Text = ResourceStrings.GetString(133219039)
                        .GetLabel03().Text = ResourceStrings.GetString(133219059)
                        .GetLabel04().Text = ResourceStrings.GetString(133222156)
                        helpText = ResourceStrings.GetString(133222185)
                    ElseIf TypeOf source Is Button Then
                        ' Sums A × C × D and E × D, then divides by B. Example: A = 2, C = 3, D =
                        ' 4, E = 5, B = 11 gives 24 + 20 = 44, and 44 ÷ 11 = 4.
                        _lastResult = DimensionA * DimensionC * DimensionD
                        SecondResult = DimensionE * DimensionD
                        _calcValue14 = _lastResult + SecondResult
                        _calcValue15 = _calcValue14 / DimensionB
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133218412)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133222042)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133222073)
                            .GetAnswer4Label().Text = ResourceStrings.GetString(133222101)
                            ShowLevelControls(4)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .GetAnswerPrs10Label().Text = Format(_calcValue15, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227945)
                    If TypeOf source Is TreeView Then
                        ' No status assignment here either, so the default status from the top of
                        ' the method drives the pictures.
                        ShowStageControls(6)
                        .GetLabel102().Text = ResourceStrings.GetString(133222128)
                        .GetLabel01().Text = ResourceStrings.GetString(133221646)
                        .GetLabel02().Text = ResourceStrings.GetString(133221678)
                        .GetLabel03().Text = ResourceStrings.GetString(133221700)
                        .GetLabel04().Text = ResourceStrings.GetString(133221787)
                        .GetLabel052().Text = ResourceStrings.GetString(133221812)
                        helpText = ResourceStrings.GetString(133221839)
                    ElseIf TypeOf source Is Button Then
                        ' _calcValue14 divides the product E × ThirdParameter × (D − C) by the
                        ' difference B − A. Example: E = 2, ThirdParameter = 4, D = 50, C = 30, B
                        ' = 10, A = 6 gives 160 ÷ 4 = 40. Equal A and B divide by zero. The
                        ' display order is SecondResult, _lastResult, _calcValue14.
                        _lastResult = DimensionE * ThirdParameter * (DimensionD - DimensionC)
                        SecondResult = DimensionB - DimensionA
                        _calcValue14 = _lastResult / SecondResult
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133221145)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133221177)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133221203)
                            ShowLevelControls(3)
                            .GetAnswerPrs7Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227987)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133221232)
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133221278)
                        .GetLabel01().Text = ResourceStrings.GetString(133221303)
                        .GetLabel02().Text = ResourceStrings.GetString(133221328)
                        .GetLabel03().Text = ResourceStrings.GetString(133221349)
                        helpText = ResourceStrings.GetString(133220924)
                    ElseIf TypeOf source Is Button Then
                        ' Divides by 1 − D ÷ 100, which treats D as a percentage removed. Example:
                        ' B = 5, A = 100, C = 20, D = 20 gives 400, and 400 ÷ 0.8 = 500. D = 100
                        ' divides by zero.
                        _lastResult = DimensionB * (DimensionA - DimensionC)
                        SecondResult = _lastResult / (1 - DimensionD / 100)
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133220718)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133221177)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133228029)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133220738)
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133220787)
                        .GetLabel01().Text = ResourceStrings.GetString(133220809)
                        .GetLabel02().Text = ResourceStrings.GetString(133220380)
                        .GetLabel03().Text = ResourceStrings.GetString(133220402)
                        helpText = ResourceStrings.GetString(133220425)
                    ElseIf TypeOf source Is Button Then
                        ' Takes the two absolute differences Δ1 = |C − A| and Δ2 = |D − B|.
                        ' _lastResult is their arithmetic mean and SecondResult their logarithmic
                        ' mean (Δ1 − Δ2) ÷ ln(Δ1 ÷ Δ2). Example: A = 20, C = 80, B = 30, D = 50
                        ' gives Δ1 = 60, Δ2 = 20, mean 40 and log mean 40 ÷ ln 3 ≈ 36.41. Equal
                        ' differences give 0 ÷ 0 = NaN. A single zero difference drives the log to
                        ' an infinity and SecondResult to 0, and no exception is raised.
                        _lastResult = (Math.Abs(DimensionC - DimensionA) + Math.Abs(DimensionD - DimensionB)) / 2
                        SecondResult = (Math.Abs(DimensionC - DimensionA) - Math.Abs(DimensionD - DimensionB)) / Math.Log(Math.Abs(DimensionC - DimensionA) / Math.Abs(DimensionD - DimensionB))
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133224227)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133224296)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227545)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133224377)
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133220787)
                        .GetLabel01().Text = ResourceStrings.GetString(133220809)
                        .GetLabel02().Text = ResourceStrings.GetString(133220380)
                        .GetLabel03().Text = ResourceStrings.GetString(133220402)
                        helpText = ResourceStrings.GetString(133224361)
                    ElseIf TypeOf source Is Button Then
                        ' Same two formulas as the previous case. Only the status and help text
                        ' set in the tree branch differ.
                        _lastResult = (Math.Abs(DimensionC - DimensionA) + Math.Abs(DimensionD - DimensionB)) / 2
                        SecondResult = (Math.Abs(DimensionC - DimensionA) - Math.Abs(DimensionD - DimensionB)) / Math.Log(Math.Abs(DimensionC - DimensionA) / Math.Abs(DimensionD - DimensionB))
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133224227)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133224296)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227572)
                    ' Assigned outside the source check, so a calculate click also overwrites
                    ' _currentStatus. Nothing later in a button call reads it.
                    _currentStatus = ResourceStrings.GetString(133224066)
                    If TypeOf source Is TreeView Then
                        ShowStageControls(9)
                        .GetLabel102().Text = ResourceStrings.GetString(133220787)
                        .GetLabel01().Text = ResourceStrings.GetString(133220809)
                        .GetLabel02().Text = ResourceStrings.GetString(133220380)
                        .GetLabel03().Text = ResourceStrings.GetString(133220402)
                        .GetLabel04().Text = ResourceStrings.GetString(133224158)
                        .GetLabel052().Text = ResourceStrings.GetString(133224183)
                        .GetLabel062().Text = ResourceStrings.GetString(133223696)
                        .GetLabel072().Text = ResourceStrings.GetString(133223721)
                        .GetLabel082().Text = ResourceStrings.GetString(133223806)
                        helpText = ResourceStrings.GetString(133223835)
                    ElseIf TypeOf source Is Button Then
                        ' _lastResult = E × _calcValue7 × (B − A) ÷ 60. SecondResult is a
                        ' logarithmic mean like the two cases above, but pairs the inputs
                        ' differently: |C − B| with |D − A|. Example: E = 2, _calcValue7 = 3, A =
                        ' 20, B = 50 gives _lastResult 3. With C = 80 and D = 40 the differences
                        ' are 30 and 20, and SecondResult = 10 ÷ ln 1.5 ≈ 24.66.
                        _lastResult = DimensionE * _calcValue7 * (DimensionB - DimensionA) / 60
                        SecondResult = (Math.Abs(DimensionC - DimensionB) - Math.Abs(DimensionD - DimensionA)) / Math.Log(Math.Abs(DimensionC - DimensionB) / Math.Abs(DimensionD - DimensionA))
                        ' Both further values divide _lastResult. _calcValue14 divides it by
                        ' _calcValue8 × (C − D). _calcValue15 scales it by 1000 and divides by
                        ' ThirdParameter × SecondResult × _calcValue9. With _calcValue8 = 0.5 and
                        ' the inputs above, _calcValue14 = 3 ÷ 20 = 0.15.
                        _calcValue14 = _lastResult / (_calcValue8 * (DimensionC - DimensionD))
                        _calcValue15 = _lastResult * 1000 / (ThirdParameter * (SecondResult * _calcValue9))
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133223588)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133224296)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133223623)
                            .GetAnswer4Label().Text = ResourceStrings.GetString(133223648)
                            ShowLevelControls(4)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .GetAnswerPrs10Label().Text = Format(_calcValue15, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227317)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133223174)
                        ' Seven inputs, captioned through Label062.
                        ShowStageControls(7)
                        .GetLabel102().Text = ResourceStrings.GetString(133223223)
                        .GetLabel01().Text = ResourceStrings.GetString(133223257)
                        .GetLabel02().Text = ResourceStrings.GetString(133223288)
                        .GetLabel03().Text = ResourceStrings.GetString(133223310)
                        .GetLabel04().Text = ResourceStrings.GetString(133223330)
                        .GetLabel052().Text = ResourceStrings.GetString(133223368)
                        .GetLabel062().Text = ResourceStrings.GetString(133223403)
                        helpText = ResourceStrings.GetString(133222917)
                    ElseIf TypeOf source Is Button Then
                        ' The ElasticModulus × d² ÷ 4 form appears twice: once with A for
                        ' _lastResult and once with B for _calcValue16. SecondResult = C ×
                        ' _lastResult × D and _calcValue14 = E × ThirdParameter. Their sum is
                        ' _calcValue15, and _calcValue17 divides that sum by _calcValue16 ×
                        ' _calcValue7. Example: A = B = 2 makes both area terms equal
                        ' ElasticModulus.
                        _lastResult = ElasticModulus * DimensionA ^ 2 / 4
                        SecondResult = DimensionC * _lastResult * DimensionD
                        _calcValue14 = DimensionE * ThirdParameter
                        _calcValue15 = SecondResult + _calcValue14
                        _calcValue16 = ElasticModulus * DimensionB ^ 2 / 4
                        _calcValue17 = _calcValue15 / (_calcValue16 * _calcValue7)
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133222674)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133222711)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133222745)
                            .GetAnswer4Label().Text = ResourceStrings.GetString(133222771)
                            .GetAnswer5Label().Text = ResourceStrings.GetString(133222798)
                            .GetAnswer6Label().Text = ResourceStrings.GetString(133222827)
                            ShowLevelControls(6)
                            ' Shown out of computation order: _calcValue16 sits in Prs8, between
                            ' _lastResult and SecondResult.
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(_calcValue16, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs10Label().Text = Format(_calcValue14, NumberFormat)
                            .GetAnswerPrs11Label().Text = Format(_calcValue15, NumberFormat)
                            .GetAnswerPrs12Label().Text = Format(_calcValue17, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227282)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133222856)
                        ShowStageControls(3)
                        .GetLabel102().Text = ResourceStrings.GetString(133222905)
                        .GetLabel01().Text = ResourceStrings.GetString(133222881)
                        .GetLabel02().Text = ResourceStrings.GetString(133222403)
                        helpText = ResourceStrings.GetString(133222435)
                    ElseIf TypeOf source Is Button Then
                        ' Reuses the d² ÷ 4 term. _calcValue14 = B × _lastResult, and SecondResult
                        ' is that times C. Example: A = 2, B = 3, C = 4 gives _lastResult =
                        ' ElasticModulus, _calcValue14 = 3 × ElasticModulus and SecondResult = 12
                        ' × ElasticModulus.
                        _lastResult = ElasticModulus * DimensionA ^ 2 / 4
                        SecondResult = DimensionB * _lastResult * DimensionC
                        _calcValue14 = DimensionB * _lastResult
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133226263)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133226301)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133226326)
                            ShowLevelControls(3)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227369)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133226350)
                        ' Nine inputs. The last caption is shared with the answer caption used by
                        ' an earlier heat case.
                        ShowStageControls(9)
                        .GetLabel102().Text = ResourceStrings.GetString(133226394)
                        .GetLabel01().Text = ResourceStrings.GetString(133226421)
                        .GetLabel02().Text = ResourceStrings.GetString(133226444)
                        .GetLabel03().Text = ResourceStrings.GetString(133226471)
                        .GetLabel04().Text = ResourceStrings.GetString(133225989)
                        .GetLabel052().Text = ResourceStrings.GetString(133226019)
                        .GetLabel062().Text = ResourceStrings.GetString(133226049)
                        .GetLabel072().Text = ResourceStrings.GetString(133226140)
                        .GetLabel082().Text = ResourceStrings.GetString(133223648)
                        helpText = ResourceStrings.GetString(133226171)
                    ElseIf TypeOf source Is Button Then
                        ' Three ratios are summed in series: D ÷ A, E ÷ B and ThirdParameter ÷ C.
                        ' _calcValue15 is the reciprocal of their sum, and _calcValue16 multiplies
                        ' it by _calcValue9 and by _calcValue8 − _calcValue7. Example: D = 0.2, A
                        ' = 1, E = 0.1, B = 0.5, ThirdParameter = 0.3, C = 0.5 gives 0.2 + 0.2 +
                        ' 0.6 = 1, so _calcValue15 = 1. With _calcValue9 = 2, _calcValue8 = 100
                        ' and _calcValue7 = 20, _calcValue16 = 160.
                        _lastResult = DimensionD / DimensionA
                        SecondResult = DimensionE / DimensionB
                        _calcValue14 = ThirdParameter / DimensionC
                        _calcValue15 = 1 / (_lastResult + SecondResult + _calcValue14)
                        _calcValue16 = _calcValue15 * _calcValue9 * (_calcValue8 - _calcValue7)
                        ' _calcValue17 steps down from _calcValue8 using the first ratio, and
                        ' _calcValue18 steps up from _calcValue7 using the third. Both use
                        ' _calcValue16 and _calcValue9, so they depend on the lines above running
                        ' first. A zero A, B or C makes a ratio infinite and _calcValue15 zero.
                        _calcValue17 = _calcValue8 - _calcValue16 * _lastResult / _calcValue9
                        _calcValue18 = _calcValue7 + _calcValue16 * _calcValue14 / _calcValue9
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133225838)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133225881)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133225856)
                            .GetAnswer4Label().Text = ResourceStrings.GetString(133225899)
                            .GetAnswer5Label().Text = ResourceStrings.GetString(133225939)
                            .GetAnswer6Label().Text = ResourceStrings.GetString(133225978)
                            .GetAnswer7Label().Text = ResourceStrings.GetString(133225481)
                            ShowLevelControls(7)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .GetAnswerPrs10Label().Text = Format(_calcValue15, NumberFormat)
                            .GetAnswerPrs11Label().Text = Format(_calcValue16, NumberFormat)
                            .GetAnswerPrs12Label().Text = Format(_calcValue17, NumberFormat)
                            .GetAnswerPrs13Label().Text = Format(_calcValue18, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227448)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133225556)
                        ' Six inputs are enabled, but captions are written to Label102, Label01,
                        ' Label02, Label04 and Label052 only.
                        ShowStageControls(6)
                        .GetLabel102().Text = ResourceStrings.GetString(133225541)
                        .GetLabel01().Text = ResourceStrings.GetString(133225573)
                        .GetLabel02().Text = ResourceStrings.GetString(133225602)
                        .GetLabel04().Text = ResourceStrings.GetString(133225678)
                        .GetLabel052().Text = ResourceStrings.GetString(133225242)
                        helpText = ResourceStrings.GetString(133225268)
                    ElseIf TypeOf source Is Button Then
                        ' Divides by ln((B + A) ÷ A), so the ratio must be positive for a real
                        ' logarithm. Example: A = 0.05, B = 0.05 gives ln 2 ≈ 0.693, so the result
                        ' is 2 × ElasticModulus × E × (D − C) ÷ 0.693. B = 0 makes the logarithm 0
                        ' and the result infinite or NaN.
                        _lastResult = 2 * ElasticModulus * DimensionE * (DimensionD - DimensionC) / Math.Log((DimensionB + DimensionA) / DimensionA)
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133225419)
                            ShowLevelControls(1)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227480)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133225440)
                        ShowStageControls(7)
                        .GetLabel102().Text = ResourceStrings.GetString(133224974)
                        .GetLabel01().Text = ResourceStrings.GetString(133225573)
                        .GetLabel02().Text = ResourceStrings.GetString(133225007)
                        .GetLabel03().Text = ResourceStrings.GetString(133225602)
                        .GetLabel04().Text = ResourceStrings.GetString(133225678)
                        .GetLabel052().Text = ResourceStrings.GetString(133225033)
                        .GetLabel062().Text = ResourceStrings.GetString(133225111)
                        helpText = ResourceStrings.GetString(133225125)
                    ElseIf TypeOf source Is Button Then
                        ' Builds cumulative sums: _lastResult = A + B and SecondResult = A + B +
                        ' C. _calcValue14 then adds two log-ratio terms, each divided by its own
                        ' input, ThirdParameter and _calcValue7. Only _calcValue15 and
                        ' _calcValue16 are displayed.
                        _lastResult = DimensionA + DimensionB
                        SecondResult = _lastResult + DimensionC
                        _calcValue14 = Math.Log(_lastResult / DimensionA) / ThirdParameter + Math.Log(SecondResult / _lastResult) / _calcValue7
                        _calcValue15 = 2 * ElasticModulus * (DimensionE - DimensionD) / _calcValue14
                        ' _calcValue16 is the share of E − D that falls on the first log term. It
                        ' reduces to (E − D) × term1 ÷ _calcValue14, because ElasticModulus
                        ' cancels. Example: A = 1, B = 1, C = 2, ThirdParameter = _calcValue7 = 1
                        ' makes both terms ln 2, so _calcValue16 = (E − D) ÷ 2. E − D = 100 gives
                        ' 50.
                        _calcValue16 = _calcValue15 * Math.Log(_lastResult / DimensionA) / (2 * ElasticModulus * ThirdParameter)
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133224809)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133224847)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_calcValue15, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(_calcValue16, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227504)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133224877)
                        ShowStageControls(7)
                        .GetLabel102().Text = ResourceStrings.GetString(133224922)
                        .GetLabel01().Text = ResourceStrings.GetString(133224957)
                        .GetLabel02().Text = ResourceStrings.GetString(133224479)
                        .GetLabel03().Text = ResourceStrings.GetString(133224498)
                        .GetLabel04().Text = ResourceStrings.GetString(133224533)
                        .GetLabel052().Text = ResourceStrings.GetString(133224568)
                        .GetLabel062().Text = ResourceStrings.GetString(133224607)
                        helpText = ResourceStrings.GetString(133224631)
                    ElseIf TypeOf source Is Button Then
                        ' _lastResult = 2 × ThirdParameter × ElasticModulus × (A² − B²) ÷ 4. The two
                        ' further values multiply it by (C − _calcValue7), with D for SecondResult
                        ' and E for _calcValue14. If the other factors are positive, A smaller
                        ' than B makes all three negative.
                        _lastResult = 2 * ThirdParameter * ElasticModulus * (DimensionA ^ 2 - DimensionB ^ 2) / 4
                        SecondResult = DimensionD * _lastResult * (DimensionC - _calcValue7)
                        _calcValue14 = DimensionE * _lastResult * (DimensionC - _calcValue7)
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133244824)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133244847)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133244873)
                            ShowLevelControls(3)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227067)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133244900)
                        ShowStageControls(3)
                        .GetLabel102().Text = ResourceStrings.GetString(133244431)
                        .GetLabel01().Text = ResourceStrings.GetString(133244466)
                        .GetLabel02().Text = ResourceStrings.GetString(133244505)
                        helpText = ResourceStrings.GetString(133244533)
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' _lastResult = A ÷ B, and SecondResult = C ÷ _lastResult, which is C × B
                        ' ÷ A. _calcValue14 = ½ × SecondResult × _lastResult². Example: A = 10, B
                        ' = 2, C = 20 gives 5, 4 and 0.5 × 4 × 25 = 50. A = 0 makes _lastResult 0
                        ' and SecondResult infinite.
                        _lastResult = DimensionA / DimensionB
                        SecondResult = DimensionC / _lastResult
                        _calcValue14 = 0.5 * SecondResult * _lastResult ^ 2
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133244369)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133244394)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133243908)
                            ShowLevelControls(3)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227046)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133243944)
                        ShowStageControls(3)
                        .GetLabel102().Text = ResourceStrings.GetString(133243978)
                        .GetLabel01().Text = ResourceStrings.GetString(133244008)
                        .GetLabel02().Text = ResourceStrings.GetString(133244045)
                        helpText = ResourceStrings.GetString(133244081)
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' _lastResult = −B ÷ (2C), and SecondResult scales it by A. Example: B =
                        ' 10, C = 2, A = 4 gives −2.5 and −10.
                        _lastResult = -DimensionB / (2 * DimensionC)
                        SecondResult = DimensionA * _lastResult
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133243813)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133243902)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227091)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133243417)
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133243392)
                        .GetLabel01().Text = ResourceStrings.GetString(133243430)
                        .GetLabel02().Text = ResourceStrings.GetString(133243467)
                        .GetLabel03().Text = ResourceStrings.GetString(133243502)
                        helpText = ResourceStrings.GetString(133243547)
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' Division binds first, so this is −C − (B ÷ D). Example: B = 6, D = 3, C
                        ' = 1 gives −1 − 2 = −3, and A = 2 then gives −6.
                        _lastResult = -DimensionC - DimensionB / DimensionD
                        SecondResult = _lastResult * DimensionA
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133242921)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133242949)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133242981)
                    ' This case assigns no helpText, so a tree selection of this formula sends the
                    ' empty string to SetHelpText after the Select.
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133243021)
                        ShowStageControls(3)
                        .GetLabel102().Text = ResourceStrings.GetString(133243392)
                        .GetLabel01().Text = ResourceStrings.GetString(133243061)
                        .GetLabel02().Text = ResourceStrings.GetString(133243091)
                    ElseIf TypeOf source Is Button Then
                        ' Both results scale by A: A × B and C × A.
                        _lastResult = DimensionA * DimensionB
                        SecondResult = DimensionC * DimensionA
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133243121)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133246739)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227132)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133246773)
                        ShowStageControls(3)
                        .GetLabel102().Text = ResourceStrings.GetString(133246812)
                        .GetLabel01().Text = ResourceStrings.GetString(133246784)
                        .GetLabel02().Text = ResourceStrings.GetString(133246820)
                        helpText = ResourceStrings.GetString(133246862)
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' _lastResult = A × C ÷ (A + B), and SecondResult is A times that.
                        ' Example: A = 2, B = 3, C = 10 gives 4 and 8. A + B = 0 divides by zero.
                        _lastResult = DimensionA * DimensionC / (DimensionA + DimensionB)
                        SecondResult = DimensionA * _lastResult
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133246610)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133246639)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227106)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133246677)
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133243392)
                        .GetLabel01().Text = ResourceStrings.GetString(133246715)
                        .GetLabel02().Text = ResourceStrings.GetString(133246691)
                        .GetLabel03().Text = ResourceStrings.GetString(133246820)
                        helpText = ResourceStrings.GetString(133246219)
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' Math.Sin and Math.Cos take radians, so B and C are used as radians.
                        ' _calcValue14 must come first because SecondResult divides it. With r =
                        ' cos C ÷ cos B, SecondResult = A × D ÷ (r × (sin B + sin C)) and
                        ' _lastResult = r × SecondResult. Example: B = C = π/6 gives r = 1 and a
                        ' sine sum of 1, so both equal A × D. B = C = 0 makes the sum 0 and
                        ' SecondResult infinite.
                        _calcValue14 = DimensionA * DimensionD
                        SecondResult = _calcValue14 / (Math.Cos(DimensionC) / Math.Cos(DimensionB) * (Math.Sin(DimensionB) + Math.Sin(DimensionC)))
                        _lastResult = Math.Cos(DimensionC) / Math.Cos(DimensionB) * SecondResult
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133246444)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133245968)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133246004)
                            ShowLevelControls(3)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227139)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133246040)
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133243392)
                        .GetLabel01().Text = ResourceStrings.GetString(133246715)
                        .GetLabel02().Text = ResourceStrings.GetString(133246070)
                        .GetLabel03().Text = ResourceStrings.GetString(133246820)
                        helpText = ResourceStrings.GetString(133246102)
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' _lastResult = D × sin B, with B in radians, and SecondResult = √(2C ÷
                        ' _lastResult). Example: D = 9.81, B = π/2, C = 19.62 gives 9.81 and √4 =
                        ' 2. A negative quotient gives NaN from Math.Sqrt, and sin B = 0 gives
                        ' infinity.
                        _lastResult = DimensionD * Math.Sin(DimensionB)
                        SecondResult = Math.Sqrt(2 * DimensionC / _lastResult)
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133245849)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133245874)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227171)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133245905)
                        ShowStageControls(3)
                        .GetLabel102().Text = ResourceStrings.GetString(133243392)
                        .GetLabel01().Text = ResourceStrings.GetString(133246715)
                        .GetLabel02().Text = ResourceStrings.GetString(133246820)
                        helpText = ResourceStrings.GetString(133245944)
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' A × C × sin B, with B in radians. Example: A = 2, C = 3, B = π/2 gives
                        ' 6.
                        _lastResult = DimensionA * DimensionC * Math.Sin(DimensionB)
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133246639)
                            ShowLevelControls(1)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133227252)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133245184)
                        ShowStageControls(3)
                        .GetLabel102().Text = ResourceStrings.GetString(133246812)
                        .GetLabel01().Text = ResourceStrings.GetString(133246784)
                        .GetLabel02().Text = ResourceStrings.GetString(133246820)
                        helpText = ResourceStrings.GetString(133245231)
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' Example: A = 1, B = 3, C = 10 gives _lastResult = 10 × 2 ÷ 4 = 5 and
                        ' SecondResult = 10 + 5 = 15. Equal A and B make _lastResult 0 and
                        ' SecondResult A × C.
                        _lastResult = DimensionC * ((DimensionB - DimensionA) / (DimensionA + DimensionB))
                        SecondResult = DimensionA * DimensionC + DimensionA * _lastResult
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133246610)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133246639)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133226778)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133244948)
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133246812)
                        .GetLabel01().Text = ResourceStrings.GetString(133246784)
                        .GetLabel02().Text = ResourceStrings.GetString(133244982)
                        .GetLabel03().Text = ResourceStrings.GetString(133246820)
                        helpText = ResourceStrings.GetString(133245017)
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' _lastResult = (B × D − A × D × sin C) ÷ (A + B). Example: A = 1, B = 3,
                        ' D = 10, C = π/6 gives (30 − 5) ÷ 4 = 6.25, and SecondResult = 5 + 6.25 = 11.25.
                        _lastResult = (DimensionB * DimensionD - DimensionA * DimensionD * Math.Sin(DimensionC)) / (DimensionA + DimensionB)
                        SecondResult = DimensionA * DimensionD * Math.Sin(DimensionC) + DimensionA * _lastResult
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133246610)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133246639)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133226804)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133248892)
                        ShowStageControls(5)
                        .GetLabel102().Text = ResourceStrings.GetString(133246812)
                        .GetLabel01().Text = ResourceStrings.GetString(133246784)
                        .GetLabel02().Text = ResourceStrings.GetString(133246715)
                        .GetLabel03().Text = ResourceStrings.GetString(133246691)
                        .GetLabel04().Text = ResourceStrings.GetString(133246820)
                        helpText = ResourceStrings.GetString(133248924)
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' Uses two angles in radians: C weighted by A and D weighted by B.
                        ' Example: A = B = 1, C = 0, D = π/2, E = 10 gives (1 − 0) × 10 ÷ 2 = 5,
                        ' and SecondResult = 0 + 5 = 5.
                        _lastResult = (DimensionB * Math.Sin(DimensionD) - DimensionA * Math.Sin(DimensionC)) * DimensionE / (DimensionA + DimensionB)
                        SecondResult = DimensionA * DimensionE * Math.Sin(DimensionC) + DimensionA * _lastResult
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133246610)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133246639)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133226823)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133248699)
                        ShowStageControls(5)
                        .GetLabel102().Text = ResourceStrings.GetString(133243392)
                        .GetLabel01().Text = ResourceStrings.GetString(133243430)
                        .GetLabel02().Text = ResourceStrings.GetString(133243467)
                        .GetLabel03().Text = ResourceStrings.GetString(133248732)
                        .GetLabel04().Text = ResourceStrings.GetString(133246820)
                        helpText = ResourceStrings.GetString(133248705)
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' ^ binds before −, so this is (C² − B²) ÷ (2D). Example: C = 10, B = 0, D
                        ' = 5, E = 2 gives 10 and 5. D = 0 or E = 0 divides by zero.
                        _lastResult = (DimensionC ^ 2 - DimensionB ^ 2) / (2 * DimensionD)
                        SecondResult = _lastResult / DimensionE
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133248008)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133248044)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133226911)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133248078)
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133246812)
                        .GetLabel01().Text = ResourceStrings.GetString(133246784)
                        .GetLabel02().Text = ResourceStrings.GetString(133248117)
                        .GetLabel03().Text = ResourceStrings.GetString(133246820)
                        helpText = ResourceStrings.GetString(133248131)
                        SetHelpText(9, helpText)
                    ElseIf TypeOf source Is Button Then
                        ' Example: A = 1, B = 3, C = 2, D = 4 gives (12 − 8) ÷ 4 = 1, and
                        ' SecondResult = 8 + 1 = 9. A + B = 0 divides by zero.
                        _lastResult = (DimensionB * DimensionD - DimensionC * DimensionA * DimensionD) / (DimensionA + DimensionB)
                        SecondResult = DimensionC * DimensionA * DimensionD + DimensionA * _lastResult
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133248008)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133247917)
                            ShowLevelControls(2)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133247960)
                    If TypeOf source Is TreeView Then
                        _currentStatus = ResourceStrings.GetString(133247973)
                        ' Seven inputs are enabled but only captions up to Label052 are written,
                        ' and no helpText is assigned, so the help text ends up empty.
                        ShowStageControls(7)
                        .GetLabel102().Text = ResourceStrings.GetString(133243392)
                        .GetLabel01().Text = ResourceStrings.GetString(133247549)
                        .GetLabel02().Text = ResourceStrings.GetString(133247583)
                        .GetLabel03().Text = ResourceStrings.GetString(133247614)
                        .GetLabel04().Text = ResourceStrings.GetString(133247588)
                        .GetLabel052().Text = ResourceStrings.GetString(133246820)
                    ElseIf TypeOf source Is Button Then
                        ' The denominator is 2 × _calcValue7 × sin D minus ThirdParameter × cos D,
                        ' with D in radians. Example: D = 0 makes the denominator −ThirdParameter,
                        ' so C = 5, B = 3, ThirdParameter = 2 gives 16 ÷ −2 = −8.
                        _lastResult = (DimensionC ^ 2 - DimensionB ^ 2) / (2 * _calcValue7 * Math.Sin(DimensionD) - ThirdParameter * Math.Cos(DimensionD))
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133247618)
                            ShowLevelControls(1)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133226958)
                    If TypeOf source Is TreeView Then
                        ' Single-input formula: only Label102 receives a caption.
                        ShowStageControls(1)
                        .GetLabel102().Text = ResourceStrings.GetString(133247652)
                        helpText = ResourceStrings.GetString(133247686)
                    ElseIf TypeOf source Is Button Then
                        ' Complement to 100: A = 30 gives 70.
                        _lastResult = 100 - DimensionA
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133247268)
                            ShowLevelControls(1)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133226982)
                    If TypeOf source Is TreeView Then
                        ShowStageControls(3)
                        .GetLabel102().Text = ResourceStrings.GetString(133247652)
                        .GetLabel01().Text = ResourceStrings.GetString(133247301)
                        .GetLabel02().Text = ResourceStrings.GetString(133247332)
                        helpText = ResourceStrings.GetString(133247367)
                    ElseIf TypeOf source Is Button Then
                        ' A weighted blend: A percent of B plus the remaining 100 − A percent of
                        ' C. Example: A = 25, B = 40, C = 80 gives 10 + 60 = 70. Only the blend is
                        ' shown, not the complement.
                        _lastResult = 100 - DimensionA
                        SecondResult = DimensionA * DimensionB / 100 + _lastResult * DimensionC / 100
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133246983)
                            ShowLevelControls(1)
                            .GetAnswerPrs7Label().Text = Format(SecondResult, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
                Case ResourceStrings.GetString(133226556)
                    If TypeOf source Is TreeView Then
                        ShowStageControls(4)
                        .GetLabel102().Text = ResourceStrings.GetString(133247014)
                        .GetLabel01().Text = ResourceStrings.GetString(133247051)
                        .GetLabel02().Text = ResourceStrings.GetString(133247132)
                        .GetLabel03().Text = ResourceStrings.GetString(133247158)
                        helpText = ResourceStrings.GetString(133247187)
                    ElseIf TypeOf source Is Button Then
                        ' Example: B = 2, C = 3, D = 4, A = 8 gives 6, 24 and 3. A = 0 divides by
                        ' zero.
                        _lastResult = DimensionB * DimensionC
                        SecondResult = _lastResult * DimensionD
                        _calcValue14 = SecondResult / DimensionA
                        With WindowsApplication4.frmsolutions.DefInstance
                            .lab_ans_1.Text = ResourceStrings.GetString(133251060)
                            .GetAnswer2Label().Text = ResourceStrings.GetString(133250591)
                            .GetAnswer3Label().Text = ResourceStrings.GetString(133250616)
                            ShowLevelControls(3)
                            .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                            .GetAnswerPrs8Label().Text = Format(SecondResult, NumberFormat)
                            .GetAnswerPrs9Label().Text = Format(_calcValue14, NumberFormat)
                            .lab_solution.Text = nodeText
                            .ShowDialog()
                        End With
                    End If
            End Select
        End With
        ' Only tree selections refresh the pictures and help; a calculate click finishes once its
        ' dialog closes. _currentStatus here is either the case's own status or the default set at
        ' the top.
        If TypeOf source Is TreeView Then
            SetPictureImages(_currentStatus)
            SetHelpText(9, helpText)
        End If
' Reached on normal completion and after any error caught by On Error. ReportError therefore runs
' on every path except the early Return after the validation message.
L1:
        ApplicationHelper.ReportError()
    End Sub

End Module
