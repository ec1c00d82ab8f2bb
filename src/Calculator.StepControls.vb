Partial Friend Module Calculator

    ''' <summary>
    ''' Makes the first count caption/input pairs of the main form visible. It always starts from
    ''' Label102 with InputBox10 and adds one pair per step of count, so case n is case n-1 plus one
    ''' more pair. It only ever sets Visible to True: pairs beyond count keep whatever state they
    ''' already had, so hiding unused pairs must happen elsewhere before a smaller count is shown. A
    ''' count of 0 or above 10 matches no case and changes nothing.
    ''' </summary>
    Private Sub ShowStepControls(ByVal count As Byte)
        ' Every control is reached through MainForm.DefInstance, accessed through the type rather
        ' than passed in, so all cases act on that one form object.
        With WindowsApplication4.MainForm.DefInstance
            Select Case count
                ' One pair: the leading caption Label102 and its input InputBox10, which also head
                ' every larger case.
                Case 1
                    .GetLabel102().Visible = True
                    .GetInputBox10().Visible = True
                Case 2
                    .GetLabel102().Visible = True
                    .GetLabel01().Visible = True
                    .GetInputBox10().Visible = True
                    .GetInputBox01().Visible = True
                Case 3
                    .GetLabel102().Visible = True
                    .GetLabel01().Visible = True
                    .GetLabel02().Visible = True
                    .GetInputBox10().Visible = True
                    .GetInputBox01().Visible = True
                    .GetInputBox02().Visible = True
                Case 4
                    .GetLabel102().Visible = True
                    .GetLabel01().Visible = True
                    .GetLabel02().Visible = True
                    .GetLabel03().Visible = True
                    .GetInputBox10().Visible = True
                    .GetInputBox01().Visible = True
                    .GetInputBox02().Visible = True
                    .GetInputBox03().Visible = True
                Case 5
                    .GetLabel102().Visible = True
                    .GetLabel01().Visible = True
                    .GetLabel02().Visible = True
                    .GetLabel03().Visible = True
                    .GetLabel04().Visible = True
                    .GetInputBox10().Visible = True
                    .GetInputBox01().Visible = True
                    .GetInputBox02().Visible = True
                    .GetInputBox03().Visible = True
                    .GetInputBox04().Visible = True
                ' From the sixth pair on, the caption names change pattern while the inputs keep
                ' plain numbering. The pairs are Label052 with InputBox05, Label06 with
                ' InputBox06, Label072 with InputBox07, Label082 with InputBox08 and Label09 with
                ' InputBox09.
                Case 6
                    .GetLabel102().Visible = True
                    .GetLabel01().Visible = True
                    .GetLabel02().Visible = True
                    .GetLabel03().Visible = True
                    .GetLabel04().Visible = True
                    .GetLabel052().Visible = True
                    .GetInputBox10().Visible = True
                    .GetInputBox01().Visible = True
                    .GetInputBox02().Visible = True
                    .GetInputBox03().Visible = True
                    .GetInputBox04().Visible = True
                    .GetInputBox05().Visible = True
                Case 7
                    .GetLabel102().Visible = True
                    .GetLabel01().Visible = True
                    .GetLabel02().Visible = True
                    .GetLabel03().Visible = True
                    .GetLabel04().Visible = True
                    .GetLabel052().Visible = True
                    .GetLabel06().Visible = True
                    .GetInputBox10().Visible = True
                    .GetInputBox01().Visible = True
                    .GetInputBox02().Visible = True
                    .GetInputBox03().Visible = True
                    .GetInputBox04().Visible = True
                    .GetInputBox05().Visible = True
                    .GetInputBox06().Visible = True
                Case 8
                    .GetLabel102().Visible = True
                    .GetLabel01().Visible = True
                    .GetLabel02().Visible = True
                    .GetLabel03().Visible = True
                    .GetLabel04().Visible = True
                    .GetLabel052().Visible = True
                    .GetLabel06().Visible = True
                    .GetLabel072().Visible = True
                    .GetInputBox10().Visible = True
                    .GetInputBox01().Visible = True
                    .GetInputBox02().Visible = True
                    .GetInputBox03().Visible = True
                    .GetInputBox04().Visible = True
                    .GetInputBox05().Visible = True
                    .GetInputBox06().Visible = True
                    .GetInputBox07().Visible = True
                Case 9
                    .GetLabel102().Visible = True
                    .GetLabel01().Visible = True
                    .GetLabel02().Visible = True
                    .GetLabel03().Visible = True
                    .GetLabel04().Visible = True
                    .GetLabel052().Visible = True
                    .GetLabel06().Visible = True
                    .GetLabel072().Visible = True
                    .GetLabel082().Visible = True
                    .GetInputBox10().Visible = True
                    .GetInputBox01().Visible = True
                    .GetInputBox02().Visible = True
                    .GetInputBox03().Visible = True
                    .GetInputBox04().Visible = True
                    .GetInputBox05().Visible = True
                    .GetInputBox06().Visible = True
                    .GetInputBox07().Visible = True
                    .GetInputBox08().Visible = True
                ' Largest supported count: all ten pairs, Label102/InputBox10 plus the nine
                ' numbered pairs; SetStepState never asks for more than five.
                Case 10
                    .GetLabel102().Visible = True
                    .GetLabel01().Visible = True
                    .GetLabel02().Visible = True
                    .GetLabel03().Visible = True
                    .GetLabel04().Visible = True
                    .GetLabel052().Visible = True
                    .GetLabel06().Visible = True
                    .GetLabel072().Visible = True
                    .GetLabel082().Visible = True
                    .GetLabel09().Visible = True
                    .GetInputBox10().Visible = True
                    .GetInputBox01().Visible = True
                    .GetInputBox02().Visible = True
                    .GetInputBox03().Visible = True
                    .GetInputBox04().Visible = True
                    .GetInputBox05().Visible = True
                    .GetInputBox06().Visible = True
                    .GetInputBox07().Visible = True
                    .GetInputBox08().Visible = True
                    .GetInputBox09().Visible = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Entry point for selecting a step: it resets the status, shows as many pairs as the step has
    ''' captions and writes those captions. stepIndex values 1 to 6 and 8 to 14 are handled; 7, 0
    ''' and anything above 14 only leave the fallback status and touch no control. ShowStepControls
    ''' never hides anything, so pairs shown for an earlier step with more fields stay visible
    ''' unless something else hides them before this call.
    ''' </summary>
    Public Sub SetStepState(ByVal stepIndex As Byte)
        ' The fallback status is set before the Select so that an unmatched stepIndex still leaves
        ' a defined value rather than the previous step's status.
        _currentStatus = ResourceStrings.cpn(133226529)

        With WindowsApplication4.MainForm.DefInstance
            ' In each case the count passed to ShowStepControls equals the number of captions
            ' written next, so every pair made visible here gets caption text from this step. Only
            ' captions are set; the input boxes keep their existing contents.
            Select Case stepIndex
                Case 1
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.cpn(133288544)
                    .GetLabel01().Text = ResourceStrings.cpn(133288619)
                    .GetLabel02().Text = ResourceStrings.cpn(133288691)
                    ' Steps 1 to 6 all record this same status entry, while steps 8 to 14 record a
                    ' different one, so the status splits the steps into two groups.
                    _currentStatus = ResourceStrings.cpn(133288248)
                Case 2
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.cpn(133288228)
                    .GetLabel01().Text = ResourceStrings.cpn(133288299)
                    ' The key used for Label02 here also fills Label03 in step 3 and Label04 in
                    ' step 13, so one caption text can sit at different positions depending on the
                    ' step.
                    .GetLabel02().Text = ResourceStrings.cpn(133288372)
                    _currentStatus = ResourceStrings.cpn(133288248)
                Case 3
                    ' Worked example: step 3 asks for 4 pairs. That makes Label102, Label01,
                    ' Label02 and Label03 visible along with InputBox10, InputBox01, InputBox02
                    ' and InputBox03, then gives each of those four captions a text.
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.cpn(133288409)
                    .GetLabel01().Text = ResourceStrings.cpn(133288619)
                    .GetLabel02().Text = ResourceStrings.cpn(133288425)
                    .GetLabel03().Text = ResourceStrings.cpn(133288372)
                    _currentStatus = ResourceStrings.cpn(133288248)
                Case 4
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.cpn(133287979)
                    .GetLabel01().Text = ResourceStrings.cpn(133288049)
                    .GetLabel02().Text = ResourceStrings.cpn(133288409)
                    _currentStatus = ResourceStrings.cpn(133288248)
                Case 5
                    ' Steps 5, 13 and 14 are the largest, with five pairs, which reach Label04 and
                    ' InputBox04; no step uses the sixth pair or beyond.
                    ShowStepControls(5)
                    .GetLabel102().Text = ResourceStrings.cpn(133288106)
                    .GetLabel01().Text = ResourceStrings.cpn(133288176)
                    .GetLabel02().Text = ResourceStrings.cpn(133288372)
                    .GetLabel03().Text = ResourceStrings.cpn(133288619)
                    .GetLabel04().Text = ResourceStrings.cpn(133288425)
                    _currentStatus = ResourceStrings.cpn(133288248)
                Case 6
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.cpn(133287979)
                    .GetLabel01().Text = ResourceStrings.cpn(133288106)
                    .GetLabel02().Text = ResourceStrings.cpn(133288372)
                    .GetLabel03().Text = ResourceStrings.cpn(133288425)
                    _currentStatus = ResourceStrings.cpn(133288248)
                ' There is no case 7, so stepIndex 7 falls through the Select, keeps the fallback
                ' status from the start of the method and changes no controls.
                Case 8
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.cpn(133291820)
                    .GetLabel01().Text = ResourceStrings.cpn(133291881)
                    .GetLabel02().Text = ResourceStrings.cpn(133288372)
                    ' First step of the second group: from here to step 14 the status is this
                    ' shared entry instead of the one used by steps 1 to 6.
                    _currentStatus = ResourceStrings.cpn(133291938)
                Case 9
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.cpn(133291981)
                    .GetLabel01().Text = ResourceStrings.cpn(133291881)
                    .GetLabel02().Text = ResourceStrings.cpn(133288372)
                    .GetLabel03().Text = ResourceStrings.cpn(133292004)
                    _currentStatus = ResourceStrings.cpn(133291938)
                Case 10
                    ' Steps 9 and 10 differ only in the first two captions; both end with the same
                    ' two keys on Label02 and Label03.
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.cpn(133291601)
                    .GetLabel01().Text = ResourceStrings.cpn(133291620)
                    .GetLabel02().Text = ResourceStrings.cpn(133288372)
                    .GetLabel03().Text = ResourceStrings.cpn(133292004)
                    _currentStatus = ResourceStrings.cpn(133291938)
                Case 11
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.cpn(133291743)
                    .GetLabel01().Text = ResourceStrings.cpn(133291981)
                    .GetLabel02().Text = ResourceStrings.cpn(133288619)
                    _currentStatus = ResourceStrings.cpn(133291938)
                Case 12
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.cpn(133291601)
                    .GetLabel01().Text = ResourceStrings.cpn(133291981)
                    .GetLabel02().Text = ResourceStrings.cpn(133291765)
                    _currentStatus = ResourceStrings.cpn(133291938)
                Case 13
                    ShowStepControls(5)
                    .GetLabel102().Text = ResourceStrings.cpn(133291274)
                    .GetLabel01().Text = ResourceStrings.cpn(133291981)
                    .GetLabel02().Text = ResourceStrings.cpn(133288619)
                    .GetLabel03().Text = ResourceStrings.cpn(133288425)
                    .GetLabel04().Text = ResourceStrings.cpn(133288372)
                    _currentStatus = ResourceStrings.cpn(133291938)
                Case 14
                    ' Step 14 is the highest handled index; values 15 to 255, which the Byte
                    ' parameter allows, match no case and behave like step 7.
                    ShowStepControls(5)
                    .GetLabel102().Text = ResourceStrings.cpn(133291981)
                    .GetLabel01().Text = ResourceStrings.cpn(133291881)
                    .GetLabel02().Text = ResourceStrings.cpn(133291354)
                    .GetLabel03().Text = ResourceStrings.cpn(133291388)
                    .GetLabel04().Text = ResourceStrings.cpn(133292004)
                    ' After this assignment the module-level status holds the second-group entry
                    ' until the next SetStepState call replaces it.
                    _currentStatus = ResourceStrings.cpn(133291938)
            End Select
        End With
    End Sub
End Module
