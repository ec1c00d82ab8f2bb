Partial Module Calculator

    Public Sub CalculateSolution(ByVal e As String)
        ' Any runtime error, such as CDbl on blank or non-numeric text, jumps straight to Cein.
        ' That skips ShowDialog, so no dialog appears, and any solution labels already written
        ' before the failure keep their new text.
        On Error GoTo Cein
        ' Runs before any case sets Visible, so the Visible = True assignments in the matching
        ' case are the last word on those labels.
        HideSolutionControls()
        ' These working variables are reused with a different meaning in each case; px103, px106
        ' and px109 are used only by one case.
        Dim px101, px104, px107 As Double
        Dim px103, px106, px109 As Double
        px104 = 0 : px107 = 0 : px101 = 0
        ' e is compared against each resource string in order and the first match wins. If nothing
        ' matches, no answer labels are filled, but the dialog is still shown.
        Select Case e
            Case ResourceStrings.GetString(133205975)
                With MainForm.DefInstance
                    ' Each of these three lines sums seven different MainForm labels, giving three
                    ' independent totals that feed the three answers below.
                    px104 = CDbl(.GetLabel27().Text) + CDbl(.GetInitialYValue().Text) + CDbl(.GetLabel292().Text) + CDbl(.GetLabel35().Text) + CDbl(.GetLabel34().Text) + CDbl(.GetLabel33().Text) + CDbl(.GetLabel322().Text)
                    px107 = CDbl(.GetLabel312().Text) + CDbl(.GetLabel30().Text) + CDbl(.GetLabel022().Text) + CDbl(.GetLabel372().Text) + CDbl(.GetLabel362().Text) + CDbl(.GetPdeTermLabel().Text) + CDbl(.GetLabel08().Text)
                    px101 = CDbl(.GetLabel07().Text) + CDbl(.GetLabel06().Text) + CDbl(.GetLabel11().Text) + CDbl(.GetLabel05().Text) + CDbl(.GetLabel042().Text) + CDbl(.GetLabel032().Text) + CDbl(.GetLabel10().Text)
                    ' Inside this nested With, the leading dot refers to the solutions dialog, so
                    ' MainForm values must be named in full.
                    With frmsolutions.DefInstance
                        .lab_ans_1.Visible = True : .GetAnswer2Label().Visible = True : .GetAnswer3Label().Visible = True : .GetAnswerPrs7Label().Visible = True : .GetAnswerPrs8Label().Visible = True : .GetAnswerPrs9Label().Visible = True
                        .lab_ans_1.Text = ResourceStrings.GetString(133249262)
                        .GetAnswer2Label().Text = ResourceStrings.GetString(133236501)
                        .GetAnswer3Label().Text = ResourceStrings.GetString(133236530)
                        ' For example, InputBox12 = 10 and px104 = 0.5 give 0.567 + 0.5 − 0.25 =
                        ' 0.817 in the denominator, so the answer is about 12.24.
                        .GetAnswerPrs7Label().Text = Format(CDbl(MainForm.DefInstance.GetInputBox12().Text) / (0.567 + px104 - (px104 ^ 2)), NumberFormat)
                        ' Because ^ binds tighter than /, the square applies to the sum only. For
                        ' example, InputBox11 = 2 and px107 = 0.66 give 2 / 1.0² = 2.
                        .GetAnswerPrs8Label().Text = Format(CDbl(MainForm.DefInstance.GetInputBox11().Text) / (0.34 + px107) ^ 2, NumberFormat)
                        .GetAnswerPrs9Label().Text = Format(0.04 + px101, NumberFormat)
                        .lab_solution.Text = ResourceStrings.GetString(133236558)
                    End With
                End With
            Case ResourceStrings.GetString(133205958)
                ' Takes the square root of the product of the two input boxes; for example, 4 and
                ' 9 give 6 before scaling by TextBox02.
                px104 = 1.1730000000000002E-13 * ((CDbl(MainForm.DefInstance.GetInputBox12().Text) * CDbl(MainForm.DefInstance.GetInputBox11().Text)) ^ 0.5) * CDbl(MainForm.DefInstance.GetTextBox02().Text)
                ' The sum of Label27 and Label28 is raised to 0.6 and multiplied by TextBox01;
                ' this becomes the divisor on the next answer line.
                px107 = CDbl(MainForm.DefInstance.GetTextBox01().Text) * (CDbl(MainForm.DefInstance.GetLabel27().Text) + CDbl(MainForm.DefInstance.GetInitialYValue().Text)) ^ 0.6
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True : .GetAnswerPrs7Label().Visible = True
                    .lab_ans_1.Text = ResourceStrings.GetString(133236589)
                    ' Division by a zero px107 does not raise an error for Double; Format shows
                    ' Infinity or NaN instead.
                    .GetAnswerPrs7Label().Text = Format(px104 / px107, NumberFormat)
                    .lab_solution.Text = ResourceStrings.GetString(133236619)
                End With
            Case ResourceStrings.GetString(133205989)
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True : .GetAnswerPrs7Label().Visible = True
                    .lab_ans_1.Text = ResourceStrings.GetString(133236656)
                    .lab_solution.Text = ResourceStrings.GetString(133236691)
                    ' The reciprocal sum is square-rooted; for example, both boxes at 2 give (0.5
                    ' + 0.5)^0.5 = 1.
                    px104 = 1.0129999999999999E-07 * ((CDbl(MainForm.DefInstance.GetTextBox01().Text)) ^ 1.75) * ((1 / CDbl(MainForm.DefInstance.GetInputBox12().Text) + 1 / CDbl(MainForm.DefInstance.GetInputBox11().Text)) ^ 0.5)
                    ' The cube roots are added and then squared; for example, Label27 = 8 and
                    ' Label28 = 27 give (2 + 3)² = 25, times TextBox02.
                    px107 = CDbl(MainForm.DefInstance.GetTextBox02().Text) * ((CDbl(MainForm.DefInstance.GetLabel27().Text) ^ (1 / 3) + CDbl(MainForm.DefInstance.GetInitialYValue().Text) ^ (1 / 3)) ^ 2)
                    .GetAnswerPrs7Label().Text = Format(px104 / px107, NumberFormat)
                End With
            Case ResourceStrings.GetString(133205522)
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True : .GetAnswerPrs7Label().Visible = True
                    .lab_ans_1.Text = ResourceStrings.GetString(133236733)
                    .lab_solution.Text = ResourceStrings.GetString(133236245)
                    ' Sums six of the seven labels from the first case, without Label322.
                    ' InputBox11 is then added, and the total is divided by InputBox12.
                    px104 = CDbl(MainForm.DefInstance.GetLabel27().Text) + CDbl(MainForm.DefInstance.GetInitialYValue().Text) + CDbl(MainForm.DefInstance.GetLabel292().Text) + CDbl(MainForm.DefInstance.GetLabel35().Text) + CDbl(MainForm.DefInstance.GetLabel34().Text) + CDbl(MainForm.DefInstance.GetLabel33().Text)
                    px104 += CDbl(MainForm.DefInstance.GetInputBox11().Text)
                    .GetAnswerPrs7Label().Text = Format(px104 / CDbl(MainForm.DefInstance.GetInputBox12().Text), NumberFormat)
                End With
            Case ResourceStrings.GetString(133205506)
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True : .GetAnswerPrs7Label().Visible = True
                    .lab_ans_1.Text = ResourceStrings.GetString(133236267)
                    .lab_solution.Text = ResourceStrings.GetString(133236303)
                    px104 = CDbl(MainForm.DefInstance.GetLabel27().Text) * CDbl(MainForm.DefInstance.GetInputBox11().Text) * 0.001 / CDbl(MainForm.DefInstance.GetInputBox12().Text) - 2.9
                    px104 = 10 ^ px104
                    .GetAnswerPrs7Label().Text = Format(10 ^ px104 / 10, NumberFormat)
                End With
            Case ResourceStrings.GetString(133205556)
                px107 = CDbl(MainForm.DefInstance.GetInputBox12().Text)
                px101 = CDbl(MainForm.DefInstance.GetInputBox11().Text)
                px104 = CDbl(MainForm.DefInstance.GetTextBox02().Text)
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True : .GetAnswerPrs7Label().Visible = True
                    .lab_ans_1.Text = ResourceStrings.GetString(133236328)
                    .lab_solution.Text = ResourceStrings.GetString(133236352)
                    ' For example, px101 = 2 and px107 = 2 give 16 / 2 = 8, whose cube root is 2;
                    ' that is then scaled by px104 and the constant.
                    .GetAnswerPrs7Label().Text = Format(3.5600000000000005E-05 * px104 * ((px101 ^ 4 / px107) ^ (1 / 3)), NumberFormat)
                End With
            Case ResourceStrings.GetString(133205536)
                px103 = CDbl(MainForm.DefInstance.GetInputBox12().Text)
                px106 = CDbl(MainForm.DefInstance.GetInputBox11().Text)
                px109 = CDbl(MainForm.DefInstance.GetTextBox02().Text)
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True : .GetAnswerPrs7Label().Visible = True
                    ' Uses the same caption text as the previous case.
                    .lab_ans_1.Text = ResourceStrings.GetString(133236328)
                    .lab_solution.Text = ResourceStrings.GetString(133236447)
                    ' For example, 2, 1 and 5.2 give 10.4 / 5.2 = 2 and 1 + 2 = 3, so the answer
                    ' is 6.
                    .GetAnswerPrs7Label().Text = Format(px103 * (px106 + 10.4 / px109), NumberFormat)
                End With
            Case ResourceStrings.GetString(133205582)
                ' Each box with a positive Val adds its count times a fixed weight. For example,
                ' Tbox1 = 2 and Tbox2 = 1 give 9.6 + 17.1 = 26.7.
                px101 = 0
                ' Val returns 0 for blank or non-numeric text, so such boxes are skipped. Text
                ' that starts with a number but is not wholly numeric passes Val, yet makes CDbl
                ' fail and jumps to Cein.
                If Val(CStr(MainForm.DefInstance.GetTbox1().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTbox1().Text) * 4.8
                If Val(CStr(MainForm.DefInstance.GetTbox2().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTbox2().Text) * 17.1
                If Val(CStr(MainForm.DefInstance.GetTbox3().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTbox3().Text) * 11.3
                If Val(CStr(MainForm.DefInstance.GetTextBox28().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox28().Text) * 20
                If Val(CStr(MainForm.DefInstance.GetTextBox27().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox27().Text) * 60
                If Val(CStr(MainForm.DefInstance.GetTextBox26().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox26().Text) * 12.5
                If Val(CStr(MainForm.DefInstance.GetTextBox25().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox25().Text) * 48.2
                If Val(CStr(MainForm.DefInstance.GetTextBox24().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox24().Text) * 37.7
                If Val(CStr(MainForm.DefInstance.GetTextBox23().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox23().Text) * 25.7
                If Val(CStr(MainForm.DefInstance.GetTextBox22().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox22().Text) * 54.3
                If Val(CStr(MainForm.DefInstance.GetTextBox21().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox21().Text) * 68
                If Val(CStr(MainForm.DefInstance.GetTextBox20().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox20().Text) * 91
                If Val(CStr(MainForm.DefInstance.GetTextBox19().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox19().Text) * 62.5
                If Val(CStr(MainForm.DefInstance.GetTextBox18().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox18().Text) * 25
                If Val(CStr(MainForm.DefInstance.GetTextBox17().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox17().Text) * 38.6
                If Val(CStr(MainForm.DefInstance.GetTextBox16().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox16().Text) * 57.9
                If Val(CStr(MainForm.DefInstance.GetTextBox15().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox15().Text) * 50.1
                If Val(CStr(MainForm.DefInstance.GetTextBox14().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox14().Text) * 23.2
                If Val(CStr(MainForm.DefInstance.GetTextBox13().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox13().Text) * 46.6
                If Val(CStr(MainForm.DefInstance.GetTextBox12().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox12().Text) * 16.7
                If Val(CStr(MainForm.DefInstance.GetTextBox11().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox11().Text) * 11.6
                If Val(CStr(MainForm.DefInstance.GetTextBox10().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox10().Text) * 8.5
                If Val(CStr(MainForm.DefInstance.GetTextBox09().Text)) > 0 Then px101 += CDbl(MainForm.DefInstance.GetTextBox09().Text) * 6.1
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True : .GetAnswer2Label().Visible = True : .GetAnswerPrs7Label().Visible = True : .GetAnswerPrs8Label().Visible = True
                    .lab_ans_1.Text = ResourceStrings.GetString(133236476)
                    .GetAnswer2Label().Text = ResourceStrings.GetString(133236450)
                    .lab_solution.Text = ResourceStrings.GetString(133235970)
                    ' The weighted total is shown as-is and also reused in the next answer.
                    .GetAnswerPrs7Label().Text = Format(px101, NumberFormat)
                    ' The quotient is raised to the fourth power and scaled by 1e-12. For example,
                    ' px101 = 10, TextBox07 − TextBox08 = 100 and TextBox06 = 10 give 100^4 ×
                    ' 1e-12 = 1e-4.
                    .GetAnswerPrs8Label().Text = Format(((px101 * (CDbl(MainForm.DefInstance.GetTextBox07().Text) - CDbl(MainForm.DefInstance.GetTextBox08().Text))) / CDbl(MainForm.DefInstance.GetTextBox06().Text)) ^ 4 * 0.000000000001, NumberFormat)
                End With
        End Select
        ' Modal call, reached after any case, including the one where nothing matched. Execution
        ' waits here until the dialog closes.
        frmsolutions.DefInstance.ShowDialog()
' Reached both by falling through after the dialog closes and by the error jump. ReportError therefore
' runs on every exit from this sub.
Cein:
        ApplicationHelper.ReportError()
    End Sub
End Module
