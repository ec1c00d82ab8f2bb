Option Strict Off
Option Explicit On

Partial Module Calculator

    ''' <summary>
    ''' Sets the main window's input-step layout and captions for formula number e. A Select Case
    ''' over e picks a branch. Each branch first calls ShowStepControls with a count, then writes
    ''' one resource string into each of that many labels. The labels are filled in a fixed order:
    ''' Label102, Label01, Label02, Label03, Label04 and Label052. All labels belong to the form
    ''' from MainForm.DefInstance. An On Error handler routes any failure to
    ''' ApplicationHelper.ReportError.
    ''' </summary>
    Public Sub SetStepLabels(ByVal e As Integer)
        ' Any runtime error after this point jumps straight to L0. This includes a failing label
        ' getter or a resource lookup that throws. The remaining assignments in the branch are
        ' then skipped, so some labels may already hold the new formula's captions while later
        ' ones still hold the old text.
        On Error GoTo L0
        ' DefInstance is read once, so every branch below writes to the same form object. If it
        ' cannot supply the form, the first label access raises an error and control goes to L0.
        Dim Main As WindowsApplication4.MainForm = WindowsApplication4.MainForm.DefInstance
        ' The Case values are distinct constants, so only one branch runs, whatever order they are
        ' listed in. Values with no Case skip the Select entirely. These include 35, 0, negatives
        ' and anything above 55. For those, no step count is set and every label keeps its earlier
        ' text.
        Select Case e
            ' This is the only branch that uses six steps, and the only one that writes Label052.
            ' In every branch the count passed to ShowStepControls equals the number of labels
            ' then assigned. A new or changed Case should keep the two in step, or a shown step
            ' will carry a stale caption.
            Case 55
                Call ShowStepControls(6)
                Main.GetLabel102().Text = ResourceStrings.GetString(133302175)
                Main.GetLabel01().Text = ResourceStrings.GetString(133302206)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301785)
                Main.GetLabel03().Text = ResourceStrings.GetString(133301874)
                Main.GetLabel04().Text = ResourceStrings.GetString(133301905)
                Main.GetLabel052().Text = ResourceStrings.GetString(133301926)
            ' Five steps here. Label04 is filled only by this branch and the six-step one above.
            ' The first three captions are the same resource ids as in case 55, but Label03 and
            ' Label04 use different ones.
            Case 54
                Call ShowStepControls(5)
                Main.GetLabel102().Text = ResourceStrings.GetString(133302175)
                Main.GetLabel01().Text = ResourceStrings.GetString(133302206)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301785)
                Main.GetLabel03().Text = ResourceStrings.GetString(133301952)
                Main.GetLabel04().Text = ResourceStrings.GetString(133301519)
            ' Cases 53, 52 and 44 pass the same count and write the same four resource ids to the
            ' same labels. Editing one of them changes only that formula, so the others must be
            ' edited too if they are to stay alike.
            Case 53
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301598)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301575)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301606)
                Main.GetLabel03().Text = ResourceStrings.GetString(133301643)
            Case 52
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301598)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301575)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301606)
                Main.GetLabel03().Text = ResourceStrings.GetString(133301643)
            ' Cases 51 and 49 are identical two-step layouts. Resource 133301606 is Label102's
            ' caption here, but it sits in Label01 or Label02 in other branches. Captions are tied
            ' to resource ids, not to positions, so the same text can appear at any step.
            Case 51
                Call ShowStepControls(2)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301606)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301669)
            ' Cases 50 and 48 set the same two captions. With a count of 2, only Label102 and
            ' Label01 are written; Label02 and above keep whatever text they held before.
            Case 50
                Call ShowStepControls(2)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301758)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301731)
            Case 49
                Call ShowStepControls(2)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301606)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301669)
            Case 48
                Call ShowStepControls(2)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301758)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301731)
            ' Worked example: for e = 47, ShowStepControls receives 3. Label102, Label01 and
            ' Label02 then get resources 133301308, 133301606 and 133301285. Label03, Label04 and
            ' Label052 are not touched.
            Case 47
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301308)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301606)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301285)
            ' Differs from cases 53, 52 and 44 only in Label102's resource id. The last three
            ' captions match theirs.
            Case 46
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301308)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301575)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301606)
                Main.GetLabel03().Text = ResourceStrings.GetString(133301643)
            ' Three steps. Label02 uses resource 133301320, which returns in cases 20, 19, 5, 6, 8
            ' and 13 at other positions.
            Case 45
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301598)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301606)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301320)
            Case 44
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301598)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301575)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301606)
                Main.GetLabel03().Text = ResourceStrings.GetString(133301643)
            Case 43
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301285)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301356)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301643)
            Case 42
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301395)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301575)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301606)
            Case 41
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301606)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301575)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301356)
            Case 40
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301575)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301606)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301356)
            Case 39
                Call ShowStepControls(2)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301425)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301356)
            ' Cases 38, 37 and 36 all pass 4 but share few captions. Each branch has to be read on
            ' its own; none is a copy of a neighbour.
            Case 38
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301461)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301486)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301001)
                Main.GetLabel03().Text = ResourceStrings.GetString(133301034)
            Case 37
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301073)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301101)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301461)
                Main.GetLabel03().Text = ResourceStrings.GetString(133290853)
            Case 36
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301073)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301034)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301486)
                Main.GetLabel03().Text = ResourceStrings.GetString(133301121)
            ' The Case list jumps from 36 to 34 with no branch for 35. A value of 35 therefore
            ' leaves both the step count and the captions as they were.
            Case 34
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301073)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301198)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301226)
            Case 33
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300741)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301034)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300827)
                Main.GetLabel03().Text = ResourceStrings.GetString(133300859)
            ' Cases 33 and 32 share only Label01's id, 133301034. That id is also Label01 in cases
            ' 36, 27 and 33 and Label102 in case 22.
            Case 32
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300832)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301034)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300958)
                Main.GetLabel03().Text = ResourceStrings.GetString(133300981)
            Case 31
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300541)
                Main.GetLabel01().Text = ResourceStrings.GetString(133300575)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300859)
            ' Cases 31 and 30 start with the same Label102 resource but pass 3 and 4. Only the
            ' four-step branch writes Label03.
            Case 30
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300541)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301198)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300859)
                Main.GetLabel03().Text = ResourceStrings.GetString(133300596)
            Case 29
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300626)
                Main.GetLabel01().Text = ResourceStrings.GetString(133300645)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300596)
            Case 28
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300645)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301198)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300859)
            Case 27
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300672)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301034)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300252)
                Main.GetLabel03().Text = ResourceStrings.GetString(133300307)
            Case 26
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300575)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301198)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300626)
            Case 25
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300575)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301198)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300596)
                Main.GetLabel03().Text = ResourceStrings.GetString(133300859)
            ' Cases 25 and 24 use the same four resource ids in a different order across the
            ' labels. Swapping ids between positions changes which caption each step shows without
            ' changing the count.
            Case 24
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300596)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301198)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300859)
                Main.GetLabel03().Text = ResourceStrings.GetString(133300626)
            Case 23
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300596)
                Main.GetLabel01().Text = ResourceStrings.GetString(133300367)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300626)
            Case 22
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301034)
                Main.GetLabel01().Text = ResourceStrings.GetString(133300596)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300399)
            Case 21
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300433)
                Main.GetLabel01().Text = ResourceStrings.GetString(133300859)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300399)
            ' Cases 20 and 19 are identical four-step layouts. Their Label03 resource, 133290853,
            ' is also used by cases 18 and 37.
            Case 20
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300459)
                Main.GetLabel01().Text = ResourceStrings.GetString(133300859)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301320)
                Main.GetLabel03().Text = ResourceStrings.GetString(133290853)
            Case 19
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300459)
                Main.GetLabel01().Text = ResourceStrings.GetString(133300859)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301320)
                Main.GetLabel03().Text = ResourceStrings.GetString(133290853)
            ' Same as cases 20 and 19 except Label02, which takes 133304074 here. That id appears
            ' in no other branch.
            Case 18
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300459)
                Main.GetLabel01().Text = ResourceStrings.GetString(133300859)
                Main.GetLabel02().Text = ResourceStrings.GetString(133304074)
                Main.GetLabel03().Text = ResourceStrings.GetString(133290853)
            ' From here the Case values run upward from 1 to 17, while the earlier ones ran down
            ' from 55 to 18. Because only matching decides which branch runs, this ordering has no
            ' effect on behaviour.
            Case 1
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133304110)
                Main.GetLabel01().Text = ResourceStrings.GetString(133304135)
                Main.GetLabel02().Text = ResourceStrings.GetString(133304166)
            Case 2
                ' Cases 2 and 3 share their Label02 and Label03 ids with case 1's Label01 and
                ' Label02. Each of them adds one extra caption at the front, which is why they
                ' pass 4 where case 1 passes 3.
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133304201)
                Main.GetLabel01().Text = ResourceStrings.GetString(133304286)
                Main.GetLabel02().Text = ResourceStrings.GetString(133304135)
                Main.GetLabel03().Text = ResourceStrings.GetString(133304166)
            Case 3
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133304313)
                Main.GetLabel01().Text = ResourceStrings.GetString(133300859)
                Main.GetLabel02().Text = ResourceStrings.GetString(133304135)
                Main.GetLabel03().Text = ResourceStrings.GetString(133304166)
            ' Cases 4, 5 and 6 all begin with 133301598 in Label102. They differ only in which two
            ' ids fill Label01 and Label02.
            Case 4
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301598)
                Main.GetLabel01().Text = ResourceStrings.GetString(133303837)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300859)
            Case 5
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301598)
                Main.GetLabel01().Text = ResourceStrings.GetString(133303837)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301320)
            Case 6
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133301598)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301320)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300859)
            Case 7
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133303870)
                Main.GetLabel01().Text = ResourceStrings.GetString(133303893)
                Main.GetLabel02().Text = ResourceStrings.GetString(133303837)
            Case 8
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133303920)
                Main.GetLabel01().Text = ResourceStrings.GetString(133301320)
                Main.GetLabel02().Text = ResourceStrings.GetString(133303893)
            Case 9
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133303944)
                Main.GetLabel01().Text = ResourceStrings.GetString(133303893)
                Main.GetLabel02().Text = ResourceStrings.GetString(133303969)
            ' Label102 takes 133300859 here. That id is used at every position from Label102 to
            ' Label03 across the branches.
            Case 10
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133300859)
                Main.GetLabel01().Text = ResourceStrings.GetString(133303893)
                Main.GetLabel02().Text = ResourceStrings.GetString(133304003)
            Case 11
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133304036)
                Main.GetLabel01().Text = ResourceStrings.GetString(133303560)
                Main.GetLabel02().Text = ResourceStrings.GetString(133303893)
            Case 12
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133303598)
                Main.GetLabel01().Text = ResourceStrings.GetString(133303629)
                Main.GetLabel02().Text = ResourceStrings.GetString(133300859)
            Case 13
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133303663)
                Main.GetLabel01().Text = ResourceStrings.GetString(133303629)
                Main.GetLabel02().Text = ResourceStrings.GetString(133301320)
            Case 14
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133303686)
                Main.GetLabel01().Text = ResourceStrings.GetString(133303774)
                Main.GetLabel02().Text = ResourceStrings.GetString(133303804)
            Case 15
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133303316)
                Main.GetLabel01().Text = ResourceStrings.GetString(133303560)
                Main.GetLabel02().Text = ResourceStrings.GetString(133303774)
            Case 16
                Call ShowStepControls(3)
                Main.GetLabel102().Text = ResourceStrings.GetString(133303560)
                Main.GetLabel01().Text = ResourceStrings.GetString(133303774)
                Main.GetLabel02().Text = ResourceStrings.GetString(133303893)
            ' This is the last branch and the highest step count among the single-digit-to-17
            ' group. Its four resource ids appear in no other branch.
            Case 17
                Call ShowStepControls(4)
                Main.GetLabel102().Text = ResourceStrings.GetString(133303341)
                Main.GetLabel01().Text = ResourceStrings.GetString(133303410)
                Main.GetLabel02().Text = ResourceStrings.GetString(133303485)
                Main.GetLabel03().Text = ResourceStrings.GetString(133303543)
        End Select
        ' This clears only the local variable. The form and its labels stay reachable through
        ' DefInstance, so the captions written above remain in place.
        Main = Nothing
' Target of the On Error jump set at the start. Any error raised during a resource lookup or label
' write lands here.
L0:
        ' This line is reached both from the error jump and by running on from the line above,
        ' because nothing between them exits the Sub. ReportError is therefore called on every
        ' pass through this method.
        ApplicationHelper.ReportError()
    End Sub

End Module
