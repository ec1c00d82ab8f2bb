Partial Module Calculator

    ''' <summary>
    ''' Takes a Byte selector and sets up the main form for it. It calls ShowStepControls with a
    ''' count and fills Label102, then Label01, Label02, Label03 and Label04 as far as that count
    ''' reaches. It then stores a string in _currentStatus. Selectors with no Case, such as 0, 19,
    ''' 28, 33, 41, 47, 52, 60, 64, 70, 76 or anything above 79, only reset the status. In that case
    ''' the labels keep the captions an earlier call gave them.
    ''' </summary>
    Public Sub ApplyLayout(ByVal e As Byte)
        ' Runs before the Select so that cases with no status line end with this value. Cases 79
        ' to 65 and case 17 rely on it. Moving this line below the Select would make those cases
        ' keep the previous call's status instead.
        _currentStatus = ResourceStrings.GetString(133226529)

        ' The With block resolves MainForm.DefInstance once. Every GetLabel call below then goes
        ' to that same form instance. Labels are never cleared here, only overwritten, so a
        ' caption is only as fresh as the last case that wrote it.
        With WindowsApplication4.MainForm.DefInstance
            ' Each Case sets a fixed set of captions from integer ids. There is no fall-through
            ' between cases, and the order of cases in the source has no effect on which one runs.
            ' Across every case, the number passed to ShowStepControls equals the number of
            ' captions that case writes.
            Select Case e
                Case 79
                    ShowStepControls(2)
                    .GetLabel102().Text = ResourceStrings.GetString(133291394)
                    .GetLabel01().Text = ResourceStrings.GetString(133291462)
                ' Passes 3 and writes three captions, Label102 through Label02, in the same order
                ' as the count. The status keeps the default.
                Case 78
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133291011)
                    .GetLabel01().Text = ResourceStrings.GetString(133291081)
                    .GetLabel02().Text = ResourceStrings.GetString(133291127)
                ' Passes 2, the same shape as 79. Its ids differ from every other case.
                Case 77
                    ShowStepControls(2)
                    .GetLabel102().Text = ResourceStrings.GetString(133291151)
                    .GetLabel01().Text = ResourceStrings.GetString(133291218)
                ' Its Label02 id, 133290853, is the most reused caption id in the method. It
                ' appears in many cases and in every label slot. Changing the string behind that
                ' id therefore alters many layouts at once.
                Case 75
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133290762)
                    .GetLabel01().Text = ResourceStrings.GetString(133290788)
                    .GetLabel02().Text = ResourceStrings.GetString(133290853)
                ' Its Label02 id, 133290962, is also the Label02 id in case 68. Its Label01 id,
                ' 133290928, reappears as Label01 in case 72.
                Case 74
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133290897)
                    .GetLabel01().Text = ResourceStrings.GetString(133290928)
                    .GetLabel02().Text = ResourceStrings.GetString(133290962)
                ' Passes 4, so a fourth caption, Label03, is written. Its Label02 and Label03 ids,
                ' 133290536 and 133290562, match case 67 exactly.
                Case 73
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133290988)
                    .GetLabel01().Text = ResourceStrings.GetString(133290506)
                    .GetLabel02().Text = ResourceStrings.GetString(133290536)
                    .GetLabel03().Text = ResourceStrings.GetString(133290562)
                ' Uses the same Label102 id as case 71, 133290673. The two cases differ only in
                ' Label01 and Label02.
                Case 72
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133290673)
                    .GetLabel01().Text = ResourceStrings.GetString(133290928)
                    .GetLabel02().Text = ResourceStrings.GetString(133290853)
                ' Its Label02 id, 133290506, is the Label01 id of case 73. An id is not tied to
                ' one label slot.
                Case 71
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133290673)
                    .GetLabel01().Text = ResourceStrings.GetString(133290747)
                    .GetLabel02().Text = ResourceStrings.GetString(133290506)
                ' Its Label01 id, 133290245, is the Label102 id of case 68, so the same caption
                ' moves between slots.
                Case 69
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133290721)
                    .GetLabel01().Text = ResourceStrings.GetString(133290245)
                    .GetLabel02().Text = ResourceStrings.GetString(133290853)
                ' Label01 here, 133290282, is also Label01 of case 66 and Label102 of case 65.
                Case 68
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133290245)
                    .GetLabel01().Text = ResourceStrings.GetString(133290282)
                    .GetLabel02().Text = ResourceStrings.GetString(133290962)
                ' A four-caption case with no status line. Its Label03 and the status therefore
                ' follow the same rules as case 73.
                Case 67
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133290321)
                    .GetLabel01().Text = ResourceStrings.GetString(133290360)
                    .GetLabel02().Text = ResourceStrings.GetString(133290536)
                    .GetLabel03().Text = ResourceStrings.GetString(133290562)
                ' Shares Label01 with case 68 and Label02 with case 72.
                Case 66
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133290393)
                    .GetLabel01().Text = ResourceStrings.GetString(133290282)
                    .GetLabel02().Text = ResourceStrings.GetString(133290853)
                ' Its Label01 id, 133290747, is also Label01 of case 71. Its Label02 id,
                ' 133290360, is the Label01 of case 67.
                Case 65
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133290282)
                    .GetLabel01().Text = ResourceStrings.GetString(133290747)
                    .GetLabel02().Text = ResourceStrings.GetString(133290360)
                ' The first case in source order that replaces the default status. Cases 63, 62
                ' and 61 all store id 133290045.
                Case 63
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133290409)
                    .GetLabel01().Text = ResourceStrings.GetString(133290447)
                    .GetLabel02().Text = ResourceStrings.GetString(133290474)
                    .GetLabel03().Text = ResourceStrings.GetString(133290853)
                    ' The status is written after the captions. This is the same order used in
                    ' every case that sets a status, so either order gives the same result.
                    _currentStatus = ResourceStrings.GetString(133290045)
                ' Passes 3 rather than 4. It reuses Label102 id 133290024, which in case 61 sits
                ' in Label02, and it stores the same status as 63.
                Case 62
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133290024)
                    .GetLabel01().Text = ResourceStrings.GetString(133290474)
                    .GetLabel02().Text = ResourceStrings.GetString(133290853)
                    _currentStatus = ResourceStrings.GetString(133290045)
                ' A four-caption case. Label01 is 133290447, the same as in 63 and in cases 59 to
                ' 53.
                Case 61
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133290059)
                    .GetLabel01().Text = ResourceStrings.GetString(133290447)
                    .GetLabel02().Text = ResourceStrings.GetString(133290024)
                    .GetLabel03().Text = ResourceStrings.GetString(133290474)
                    _currentStatus = ResourceStrings.GetString(133290045)
                ' Writes exactly the same counts, ids and status as case 58. Each copy must be
                ' edited separately to keep the two layouts alike.
                Case 59
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133290853)
                    .GetLabel01().Text = ResourceStrings.GetString(133290447)
                    .GetLabel02().Text = ResourceStrings.GetString(133290095)
                    .GetLabel03().Text = ResourceStrings.GetString(133290474)
                    ' Id 133290127 is the status for every case from 59 down to 53. All of them
                    ' share one status string.
                    _currentStatus = ResourceStrings.GetString(133290127)
                ' Mirrors case 59 line for line.
                Case 58
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133290853)
                    .GetLabel01().Text = ResourceStrings.GetString(133290447)
                    .GetLabel02().Text = ResourceStrings.GetString(133290095)
                    .GetLabel03().Text = ResourceStrings.GetString(133290474)
                    _currentStatus = ResourceStrings.GetString(133290127)
                ' Differs from 58 only in Label102, 133290173. Label01 to Label03 are the same
                ' ids.
                Case 57
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133290173)
                    .GetLabel01().Text = ResourceStrings.GetString(133290447)
                    .GetLabel02().Text = ResourceStrings.GetString(133290095)
                    .GetLabel03().Text = ResourceStrings.GetString(133290474)
                    _currentStatus = ResourceStrings.GetString(133290127)
                ' Also keeps the 58 pattern but puts 133290024 in Label102. That is the Label102
                ' of case 62 as well.
                Case 56
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133290024)
                    .GetLabel01().Text = ResourceStrings.GetString(133290447)
                    .GetLabel02().Text = ResourceStrings.GetString(133290095)
                    .GetLabel03().Text = ResourceStrings.GetString(133290474)
                    _currentStatus = ResourceStrings.GetString(133290127)
                ' Uses the same Label102 as case 63 but swaps the order. 133290474 moves to
                ' Label02 and 133290024 takes Label03.
                Case 55
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133290409)
                    .GetLabel01().Text = ResourceStrings.GetString(133290447)
                    .GetLabel02().Text = ResourceStrings.GetString(133290474)
                    .GetLabel03().Text = ResourceStrings.GetString(133290024)
                    _currentStatus = ResourceStrings.GetString(133290127)
                ' The only case in the 50s that passes 5. It is therefore the only one there that
                ' writes Label04.
                Case 54
                    ShowStepControls(5)
                    .GetLabel102().Text = ResourceStrings.GetString(133290024)
                    .GetLabel01().Text = ResourceStrings.GetString(133290447)
                    .GetLabel02().Text = ResourceStrings.GetString(133290853)
                    .GetLabel03().Text = ResourceStrings.GetString(133290095)
                    ' Label04 is written only in the five-count cases: 54, 12, 14, 16, 26, 39 and
                    ' 40.
                    .GetLabel04().Text = ResourceStrings.GetString(133290474)
                    _currentStatus = ResourceStrings.GetString(133290127)
                ' Same ids as the first four captions of 54, except that Label102 is 133290059.
                ' Label04 is left untouched because the count is 4.
                Case 53
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133290059)
                    .GetLabel01().Text = ResourceStrings.GetString(133290447)
                    .GetLabel02().Text = ResourceStrings.GetString(133290853)
                    .GetLabel03().Text = ResourceStrings.GetString(133290095)
                    _currentStatus = ResourceStrings.GetString(133290127)
                ' Cases 1, 2 and 3 share status 133290236 and the Label01 and Label02 ids
                ' 133290206 and 133290095.
                Case 1
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133269919)
                    .GetLabel01().Text = ResourceStrings.GetString(133290206)
                    .GetLabel02().Text = ResourceStrings.GetString(133290095)
                    .GetLabel03().Text = ResourceStrings.GetString(133290853)
                    _currentStatus = ResourceStrings.GetString(133290236)
                ' Differs from case 1 only in Label03, which is 133290059 instead of 133290853.
                Case 2
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133269919)
                    .GetLabel01().Text = ResourceStrings.GetString(133290206)
                    .GetLabel02().Text = ResourceStrings.GetString(133290095)
                    .GetLabel03().Text = ResourceStrings.GetString(133290059)
                    _currentStatus = ResourceStrings.GetString(133290236)

                ' Differs from case 1 only in Label102. The id 133290059 that case 2 uses for
                ' Label03 is used here for Label102.
                Case 3
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133290059)
                    .GetLabel01().Text = ResourceStrings.GetString(133290206)
                    .GetLabel02().Text = ResourceStrings.GetString(133290095)
                    .GetLabel03().Text = ResourceStrings.GetString(133290853)
                    _currentStatus = ResourceStrings.GetString(133290236)
                ' Passes 3. Its status id, 133290216, is used by no other case.
                Case 4
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133269919)
                    .GetLabel01().Text = ResourceStrings.GetString(133290059)
                    .GetLabel02().Text = ResourceStrings.GetString(133290853)
                    _currentStatus = ResourceStrings.GetString(133290216)

                ' Its Label01 id, 133310211, recurs as Label01 in cases 7 and 8. Its Label102,
                ' 133310230, appears as Label01 in cases 9 and 10.
                Case 5
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133310230)
                    .GetLabel01().Text = ResourceStrings.GetString(133310211)
                    .GetLabel02().Text = ResourceStrings.GetString(133290095)
                    _currentStatus = ResourceStrings.GetString(133310252)

                ' Puts 133290095 in Label102, while most other cases use that id for Label02 or
                ' Label03. Label02 here, 133292761, reappears in cases 35, 36, 48, 49 and 50.
                Case 6
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133290095)
                    .GetLabel01().Text = ResourceStrings.GetString(133269919)
                    .GetLabel02().Text = ResourceStrings.GetString(133292761)
                    _currentStatus = ResourceStrings.GetString(133310296)

                ' Three captions. The status, 133310311, is unique to this case.
                Case 7
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133310276)
                    .GetLabel01().Text = ResourceStrings.GetString(133310211)
                    .GetLabel02().Text = ResourceStrings.GetString(133269919)
                    _currentStatus = ResourceStrings.GetString(133310311)

                ' Passes 4. Label02 and Label03 use ids 133275101 and 133284527, which no other
                ' case uses.
                Case 8
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133310356)
                    .GetLabel01().Text = ResourceStrings.GetString(133310211)
                    .GetLabel02().Text = ResourceStrings.GetString(133275101)
                    .GetLabel03().Text = ResourceStrings.GetString(133284527)

                    _currentStatus = ResourceStrings.GetString(133310389)

                ' Cases 9 and 10 write the same Label01 and Label02 and differ only in Label102
                ' and status. Case 9's status id, 133310413, is reused by case 11.
                Case 9
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133310370)
                    .GetLabel01().Text = ResourceStrings.GetString(133310230)
                    .GetLabel02().Text = ResourceStrings.GetString(133290059)

                    _currentStatus = ResourceStrings.GetString(133310413)
                ' Its Label102 id, 133310459, also appears in cases 43 and 46.
                Case 10
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133310459)
                    .GetLabel01().Text = ResourceStrings.GetString(133310230)
                    .GetLabel02().Text = ResourceStrings.GetString(133290059)

                    _currentStatus = ResourceStrings.GetString(133310439)
                ' Three captions, all with ids used by no other case. It borrows case 9's status.
                Case 11
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133309970)
                    .GetLabel01().Text = ResourceStrings.GetString(133310014)
                    .GetLabel02().Text = ResourceStrings.GetString(133309992)
                    _currentStatus = ResourceStrings.GetString(133310413)
                ' Passes 5 and fills Label102 through Label04. Label04 is 133290059, the id that
                ' fills Label03 in case 2.
                Case 12
                    ShowStepControls(5)
                    .GetLabel102().Text = ResourceStrings.GetString(133310021)
                    .GetLabel01().Text = ResourceStrings.GetString(133310062)
                    .GetLabel02().Text = ResourceStrings.GetString(133310094)
                    .GetLabel03().Text = ResourceStrings.GetString(133310124)
                    .GetLabel04().Text = ResourceStrings.GetString(133290059)
                    _currentStatus = ResourceStrings.GetString(133310154)
                ' Label01 here, 133310179, is reused in cases 40, 42, 46, 48 and 49.
                Case 13
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133310201)
                    .GetLabel01().Text = ResourceStrings.GetString(133310179)
                    .GetLabel02().Text = ResourceStrings.GetString(133309708)

                    _currentStatus = ResourceStrings.GetString(133309740)
                ' Passes 5. Label01 id 133309817 is shared with cases 15 and 16, and Label04 id
                ' 133309947 is shared with case 16.
                Case 14
                    ShowStepControls(5)
                    .GetLabel102().Text = ResourceStrings.GetString(133309786)
                    .GetLabel01().Text = ResourceStrings.GetString(133309817)
                    .GetLabel02().Text = ResourceStrings.GetString(133309835)
                    .GetLabel03().Text = ResourceStrings.GetString(133309859)
                    .GetLabel04().Text = ResourceStrings.GetString(133309947)
                    _currentStatus = ResourceStrings.GetString(133309459)
                ' Passes 4 and keeps the same Label01 as 14 and 16. Label02 and Label03 are its
                ' own.
                Case 15
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133309500)
                    .GetLabel01().Text = ResourceStrings.GetString(133309817)
                    .GetLabel02().Text = ResourceStrings.GetString(133309532)
                    .GetLabel03().Text = ResourceStrings.GetString(133309567)
                    _currentStatus = ResourceStrings.GetString(133309571)
                ' Same count and shape as 14, with the same Label01 and Label04. Label102,
                ' Label02, Label03 and the status differ.
                Case 16
                    ShowStepControls(5)
                    .GetLabel102().Text = ResourceStrings.GetString(133309615)
                    .GetLabel01().Text = ResourceStrings.GetString(133309817)
                    .GetLabel02().Text = ResourceStrings.GetString(133309644)
                    .GetLabel03().Text = ResourceStrings.GetString(133309668)
                    .GetLabel04().Text = ResourceStrings.GetString(133309947)
                    _currentStatus = ResourceStrings.GetString(133309244)
                Case 17

                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133309224)
                    .GetLabel01().Text = ResourceStrings.GetString(133309256)
                    .GetLabel02().Text = ResourceStrings.GetString(133309290)
                ' Its Label01 id, 133309224, is the Label102 id of case 17.
                Case 18
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133309327)
                    .GetLabel01().Text = ResourceStrings.GetString(133309224)
                    .GetLabel02().Text = ResourceStrings.GetString(133309351)
                    _currentStatus = ResourceStrings.GetString(133309383)
                ' Cases 20 to 23 share status 133308996. Label102 id 133309429 also opens cases
                ' 21, 30 and 31 and is Label02 in case 24.
                Case 20
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133309429)
                    .GetLabel01().Text = ResourceStrings.GetString(133308953)
                    .GetLabel02().Text = ResourceStrings.GetString(133308974)
                    _currentStatus = ResourceStrings.GetString(133308996)
                ' Passes 4. Label01 to Label03 use ids found nowhere else.
                Case 21
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133309429)
                    .GetLabel01().Text = ResourceStrings.GetString(133309044)
                    .GetLabel02().Text = ResourceStrings.GetString(133309081)
                    .GetLabel03().Text = ResourceStrings.GetString(133309109)
                    _currentStatus = ResourceStrings.GetString(133308996)

                ' Label102 id 133309137 opens every case from 22 to 27.
                Case 22
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133309137)
                    .GetLabel01().Text = ResourceStrings.GetString(133309166)
                    .GetLabel02().Text = ResourceStrings.GetString(133308692)
                    _currentStatus = ResourceStrings.GetString(133308996)
                ' Same Label01 and Label02 as case 20. Only Label102 differs.
                Case 23
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133309137)
                    .GetLabel01().Text = ResourceStrings.GetString(133308953)
                    .GetLabel02().Text = ResourceStrings.GetString(133308974)
                    _currentStatus = ResourceStrings.GetString(133308996)
                ' Cases 24 and 25 share status 133308757 and Label01 133308722 and differ only in
                ' Label02.
                Case 24
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133309137)
                    .GetLabel01().Text = ResourceStrings.GetString(133308722)
                    .GetLabel02().Text = ResourceStrings.GetString(133309429)
                    _currentStatus = ResourceStrings.GetString(133308757)
                Case 25
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133309137)
                    .GetLabel01().Text = ResourceStrings.GetString(133308722)
                    .GetLabel02().Text = ResourceStrings.GetString(133308738)
                    _currentStatus = ResourceStrings.GetString(133308757)
                ' Passes 5. It reuses 133308722 as Label02 and shares status 133308870 with case
                ' 27.
                Case 26

                    ShowStepControls(5)
                    .GetLabel102().Text = ResourceStrings.GetString(133309137)
                    .GetLabel01().Text = ResourceStrings.GetString(133308774)
                    .GetLabel02().Text = ResourceStrings.GetString(133308722)
                    .GetLabel03().Text = ResourceStrings.GetString(133308800)
                    .GetLabel04().Text = ResourceStrings.GetString(133308837)
                    _currentStatus = ResourceStrings.GetString(133308870)
                ' Three captions. Label01 and Label02 are unique to this case.
                Case 27
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133309137)
                    .GetLabel01().Text = ResourceStrings.GetString(133308916)
                    .GetLabel02().Text = ResourceStrings.GetString(133308432)
                    _currentStatus = ResourceStrings.GetString(133308870)

                ' The only case that sets a status without calling ShowStepControls or writing any
                ' label. The form keeps whatever count and captions an earlier call left.
                Case 29
                    _currentStatus = ResourceStrings.GetString(133308460)

                ' Starts with 133309429 like case 20 but has its own Label01, Label02 and status.
                Case 30
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133309429)
                    .GetLabel01().Text = ResourceStrings.GetString(133308507)
                    .GetLabel02().Text = ResourceStrings.GetString(133308535)
                    _currentStatus = ResourceStrings.GetString(133308560)
                ' Passes 2, so only Label102 and Label01 are written.
                Case 31
                    ShowStepControls(2)
                    .GetLabel102().Text = ResourceStrings.GetString(133309429)
                    .GetLabel01().Text = ResourceStrings.GetString(133308604)
                    _currentStatus = ResourceStrings.GetString(133308635)
                ' Four captions. The status, 133312441, is unique to this case.
                Case 32
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133308615)
                    .GetLabel01().Text = ResourceStrings.GetString(133312281)
                    .GetLabel02().Text = ResourceStrings.GetString(133312298)
                    .GetLabel03().Text = ResourceStrings.GetString(133312371)
                    _currentStatus = ResourceStrings.GetString(133312441)
                ' Cases 34 to 36 share status 133312050. Label02 id 133312480 reappears as Label03
                ' in case 35.
                Case 34
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133312420)
                    .GetLabel01().Text = ResourceStrings.GetString(133312449)
                    .GetLabel02().Text = ResourceStrings.GetString(133312480)
                    _currentStatus = ResourceStrings.GetString(133312050)
                ' Passes 4. Label102 id 133312035 is also used by case 36, and Label02 id
                ' 133312066 reappears in case 48.
                Case 35
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133312035)
                    .GetLabel01().Text = ResourceStrings.GetString(133292761)
                    .GetLabel02().Text = ResourceStrings.GetString(133312066)
                    .GetLabel03().Text = ResourceStrings.GetString(133312480)
                    _currentStatus = ResourceStrings.GetString(133312050)
                ' Same Label102 and Label01 as case 35, but only three captions. Its Label02 is
                ' case 34's Label01.
                Case 36
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133312035)
                    .GetLabel01().Text = ResourceStrings.GetString(133292761)
                    .GetLabel02().Text = ResourceStrings.GetString(133312449)
                    _currentStatus = ResourceStrings.GetString(133312050)
                ' Cases 37 to 40 share status 133312215.
                Case 37
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133312420)
                    .GetLabel01().Text = ResourceStrings.GetString(133312158)
                    .GetLabel02().Text = ResourceStrings.GetString(133312136)
                    _currentStatus = ResourceStrings.GetString(133312215)
                ' Label01, Label02 and Label03 (133311774, 133290474 and 133311803) reappear in
                ' cases 39 and 40 in other slot orders.
                Case 38
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133312196)
                    .GetLabel01().Text = ResourceStrings.GetString(133311774)
                    .GetLabel02().Text = ResourceStrings.GetString(133290474)
                    .GetLabel03().Text = ResourceStrings.GetString(133311803)
                    _currentStatus = ResourceStrings.GetString(133312215)
                ' Passes 5. It places the three ids shared with case 38 in Label01 to Label03 in a
                ' different order and adds Label04 133311867.
                Case 39
                    ShowStepControls(5)
                    .GetLabel102().Text = ResourceStrings.GetString(133311777)
                    .GetLabel01().Text = ResourceStrings.GetString(133290474)
                    .GetLabel02().Text = ResourceStrings.GetString(133311803)
                    .GetLabel03().Text = ResourceStrings.GetString(133311774)
                    .GetLabel04().Text = ResourceStrings.GetString(133311867)
                    _currentStatus = ResourceStrings.GetString(133312215)
                ' Passes 5. Label01 is 133310179, followed by the same three ids as case 38 in yet
                ' another order.
                Case 40
                    ShowStepControls(5)
                    .GetLabel102().Text = ResourceStrings.GetString(133311887)
                    .GetLabel01().Text = ResourceStrings.GetString(133310179)
                    .GetLabel02().Text = ResourceStrings.GetString(133290474)
                    .GetLabel03().Text = ResourceStrings.GetString(133311774)
                    .GetLabel04().Text = ResourceStrings.GetString(133311803)

                    _currentStatus = ResourceStrings.GetString(133312215)
                ' Cases 42 to 46 share status 133311970.
                Case 42
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133311913)
                    .GetLabel01().Text = ResourceStrings.GetString(133310179)
                    .GetLabel02().Text = ResourceStrings.GetString(133311942)

                    _currentStatus = ResourceStrings.GetString(133311970)


                ' Its Label102 is case 42's Label02, and its Label01 is case 10's Label102.
                Case 43
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133311942)
                    .GetLabel01().Text = ResourceStrings.GetString(133310459)
                    .GetLabel02().Text = ResourceStrings.GetString(133311505)

                    _currentStatus = ResourceStrings.GetString(133311970)

                ' Passes 2. Label102 here, 133311530, becomes Label01 in case 45.
                Case 44
                    ShowStepControls(2)
                    .GetLabel102().Text = ResourceStrings.GetString(133311530)
                    .GetLabel01().Text = ResourceStrings.GetString(133311569)

                    _currentStatus = ResourceStrings.GetString(133311970)

                ' Passes 2 with the ids of case 44 shifted. It has its own Label102 and uses 44's
                ' Label102 as Label01.
                Case 45
                    ShowStepControls(2)
                    .GetLabel102().Text = ResourceStrings.GetString(133311598)
                    .GetLabel01().Text = ResourceStrings.GetString(133311530)

                    _currentStatus = ResourceStrings.GetString(133311970)


                ' Same three-caption shape. It reuses 133310459, 133311942 and 133310179, all of
                ' which appear in cases 42 and 43.
                Case 46
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133310459)
                    .GetLabel01().Text = ResourceStrings.GetString(133311942)
                    .GetLabel02().Text = ResourceStrings.GetString(133310179)

                    _currentStatus = ResourceStrings.GetString(133311970)


                ' Cases 48 to 51 share status 133311658. Label102 id 133311628 is shared with case
                ' 49.
                Case 48
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133311628)
                    .GetLabel01().Text = ResourceStrings.GetString(133310179)
                    .GetLabel02().Text = ResourceStrings.GetString(133312066)
                    .GetLabel03().Text = ResourceStrings.GetString(133292761)
                    _currentStatus = ResourceStrings.GetString(133311658)
                ' Differs from case 48 only in Label02, which is 133269919 instead of 133312066.
                Case 49
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.GetString(133311628)
                    .GetLabel01().Text = ResourceStrings.GetString(133310179)
                    .GetLabel02().Text = ResourceStrings.GetString(133269919)
                    .GetLabel03().Text = ResourceStrings.GetString(133292761)
                    _currentStatus = ResourceStrings.GetString(133311658)
                ' Three captions. Label02 here, 133311705, is the Label01 of case 51.
                Case 50
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.GetString(133269919)
                    .GetLabel01().Text = ResourceStrings.GetString(133292761)
                    .GetLabel02().Text = ResourceStrings.GetString(133311705)

                    _currentStatus = ResourceStrings.GetString(133311658)
                ' The last case. It passes 2, so only Label102 and Label01 change and Label02 and
                ' later keep older captions.
                Case 51
                    ShowStepControls(2)
                    .GetLabel102().Text = ResourceStrings.GetString(133311694)
                    .GetLabel01().Text = ResourceStrings.GetString(133311705)
                    _currentStatus = ResourceStrings.GetString(133311658)

            End Select
        End With


    End Sub

End Module
