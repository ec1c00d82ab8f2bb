Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Converts the typed character with Asc and calls Calculator.ShowHelpReminder when its code
    ''' falls in the listed ranges. The printable codes outside every range are 45 '-', 46 '.', 48
    ''' to 57 (digits), 63 '?', 69 'E' and 101 'e'. The reminder never blocks the key, because
    ''' e.Handled is set only for code 0, so the character is still typed. Example: 'x' is 120,
    ''' which lies inside 102 To 126, so the reminder fires and the 'x' still appears.
    ''' </summary>
    Private Sub KeyInputGuard1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                ' This runs once per KeyPress, so a held-down key that auto-repeats calls the
                ' reminder once for each repeat.
                Calculator.ShowHelpReminder()
        End Select
        ' Only a NUL character gives code 0, and it is the only one this guard suppresses. Setting
        ' e.Handled stops the control from inserting it.
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Same ranges as KeyInputGuard1. A space (32) triggers the reminder, while '3' (51) passes
    ''' silently.
    ''' </summary>
    Private Sub KeyInputGuard2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Same ranges again. '.' (46) sits in the gap between 32 To 44 and 47, so a decimal point
    ''' passes.
    ''' </summary>
    Private Sub KeyInputGuard3(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Wider set than KeyInputGuard1: 32 To 45 also catches '-' (45), and 58 To 68 also catches '?'
    ''' (63). Among printable characters, only '.', the digits, 'E' and 'e' pass silently. Example:
    ''' typing a minus here shows the reminder, whereas in KeyInputGuard1 it does not.
    ''' </summary>
    Private Sub KeyInputGuard4(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Same ranges as KeyInputGuard4. '2.5E3' passes with no reminder, because 50, 46, 53, 69 and
    ''' 51 all fall outside the ranges.
    ''' </summary>
    Private Sub KeyInputGuard5(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' With these ranges, '-4' shows the reminder once, for the 45, and the '4' (52) passes.
    ''' </summary>
    Private Sub KeyInputGuard6(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Lowercase 'e' (101) sits between 70 To 100 and 102 To 126, and 'E' (69) sits between 58 To
    ''' 68 and 70 To 100, so both exponent letters pass.
    ''' </summary>
    Private Sub KeyInputGuard7(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' '?' (63) is inside 58 To 68 here, unlike in the narrower guards, where 58 To 62 and 64 To 68
    ''' leave it out.
    ''' </summary>
    Private Sub KeyInputGuard8(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Control codes under 32, such as Enter (13) or Backspace (8), match no range in any of these
    ''' guards and pass silently.
    ''' </summary>
    Private Sub KeyInputGuard9(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Back to the narrower ranges of KeyInputGuard1, so '-' (45) and '?' (63) pass without the
    ''' reminder.
    ''' </summary>
    Private Sub KeyInputGuard10(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' 'a' (97) lies in 70 To 100 and triggers the reminder. 'A' (65) lies in 64 To 68 and does
    ''' too.
    ''' </summary>
    Private Sub KeyInputGuard11(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Codes above 126, for example DEL (127), match no range and pass silently.
    ''' </summary>
    Private Sub KeyInputGuard12(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' '/' (47) is listed on its own because the first range stops at 44, which leaves '-' (45) and
    ''' '.' (46) free. A division slash therefore shows the reminder.
    ''' </summary>
    Private Sub KeyInputGuard13(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' '*' (42) and '+' (43) fall in 32 To 44, so operator characters typed directly show the
    ''' reminder.
    ''' </summary>
    Private Sub KeyInputGuard14(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' '(' (40) and ')' (41) are also in 32 To 44.
    ''' </summary>
    Private Sub KeyInputGuard15(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' '^' (94) lies in 70 To 100.
    ''' </summary>
    Private Sub KeyInputGuard16(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' '=' (61) and '&lt;' (60) are in 58 To 62.
    ''' </summary>
    Private Sub KeyInputGuard17(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' 64 To 68 starts at '@' (64) and ends at 'D' (68), just before 'E' (69).
    ''' </summary>
    Private Sub KeyInputGuard18(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' 70 To 100 starts at 'F' (70) and ends at 'd' (100), just before 'e' (101).
    ''' </summary>
    Private Sub KeyInputGuard19(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' '~' (126) is the last code checked. '{' (123) and '|' (124) also trigger the reminder.
    ''' </summary>
    Private Sub KeyInputGuard20(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' ':' (58) begins 58 To 62, the first code after the digit block 48 to 57.
    ''' </summary>
    Private Sub KeyInputGuard21(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' '_' (95) lies in 70 To 100.
    ''' </summary>
    Private Sub KeyInputGuard22(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' '!' (33) and '#' (35) fall in 32 To 44.
    ''' </summary>
    Private Sub KeyInputGuard23(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    Private Sub KeyInputGuard24(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' ',' (44) is the last code of 32 To 44, so a comma triggers the reminder in these guards.
    ''' </summary>
    Private Sub KeyInputGuard25(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    Private Sub KeyInputGuard26(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' '&gt;' (62) ends 58 To 62, and the next code, '?' (63), is skipped before 64 To 68 begins.
    ''' </summary>
    Private Sub KeyInputGuard27(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' Redraws ZedGraphControl2 through GraphPlotter.PlotFunction, with every boolean argument
    ''' False and both string arguments empty. It then switches the tab control of
    ''' MainForm.DefInstance rather than of Me. SelectTab is zero-based, so index 1 is the second
    ''' page.
    ''' </summary>
    Private Sub ReplotAndShowTabOne(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnApplyGraph.Click
        GraphPlotter.PlotFunction(ZedGraphControl2, False, String.Empty, False, String.Empty, False)
        MainForm.DefInstance.GetTabControl1().SelectTab(1)
    End Sub
    ''' <summary>
    ''' Shows the dialog returned by GetColourDialog, and only on OK copies its Color to Label47's
    ''' background. Cancel leaves the label unchanged.
    ''' </summary>
    Private Sub PickPanelColorOne(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnColour.Click
        If MainForm.DefInstance.GetColourDialog().ShowDialog() = Windows.Forms.DialogResult.OK Then
            MainForm.DefInstance.GetLabel47().BackColor = MainForm.DefInstance.GetColourDialog().Color
        End If
        ' Dispose is called on whatever GetColourDialog returns after every showing, whether or
        ' not OK was chosen.
        MainForm.DefInstance.GetColourDialog().Dispose()
    End Sub
    ''' <summary>
    ''' Both the ComboBox6 SelectedText and each resource string are upper-cased, so the match
    ''' ignores case. SelectedText is the highlighted part of the combo's editable text, not the
    ''' chosen item, and it is an empty string when nothing is highlighted.
    ''' </summary>
    Private Sub CheckSelectedFunction(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim selected As String = GetComboBox6().SelectedText.ToUpper
        Select Case selected
            Case UCase(ResourceStrings.GetString(133200463))
            Case UCase( _
   ResourceStrings.GetString(133205344))
            Case UCase( _
                 ResourceStrings.GetString(133205388))
            Case UCase(ResourceStrings.GetString(133200507))
            Case UCase(ResourceStrings.GetString(133200487))
            Case UCase(ResourceStrings.GetString(133200487))
            Case UCase(ResourceStrings.GetString(133200530))
            Case UCase(ResourceStrings.GetString(133200562))
            Case UCase(ResourceStrings.GetString(133200545))
            Case UCase(ResourceStrings.GetString(133200593))
        End Select
    End Sub
    ''' <summary>
    ''' Makes the same PlotFunction call as ReplotAndShowTabOne but leaves the selected tab alone.
    ''' </summary>
    Private Sub ReplotGraph(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAplyGrp.Click
        GraphPlotter.PlotFunction(ZedGraphControl2, False, String.Empty, False, String.Empty, False)
    End Sub
    ''' <summary>
    ''' Index 2 is the third page of the zero-based tab collection.
    ''' </summary>
    Private Sub ShowTabTwo(ByVal sender As Object, ByVal e As System.EventArgs)
        MainForm.DefInstance.GetTabControl1().SelectTab(2)
    End Sub
    ''' <summary>
    ''' Follows the same OK-only rule as PickPanelColorOne, applied to Button20's background.
    ''' </summary>
    Private Sub PickPanelColorTwo(ByVal sender As Object, ByVal e As System.EventArgs)
        If MainForm.DefInstance.GetColourDialog().ShowDialog() = Windows.Forms.DialogResult.OK Then
            MainForm.DefInstance.GetButton20().BackColor = MainForm.DefInstance.GetColourDialog().Color
        End If
        MainForm.DefInstance.GetColourDialog().Dispose()
    End Sub
    ''' <summary>
    ''' Bound through Handles to _Operator_1. It passes its index 1 to Calculator.HandleKeypad, and
    ''' the operator buttons 0, 2, 3, 5 and 6 follow the same button-number-to-argument pattern.
    ''' </summary>
    Private Sub SetModeOne(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Operator_1.Click
        Calculator.HandleKeypad(1)
    End Sub
    ''' <summary>
    ''' Each ApplyOption handler passes the digit in its name to Calculator.InsertDigit, and each is
    ''' bound through Handles to the keypad button Btn0 to Btn9 with the same digit.
    ''' </summary>
    Private Sub ApplyOption7(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn7.Click
        Calculator.InsertDigit(7)
    End Sub
    Private Sub ApplyOption0(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn0.Click
        Calculator.InsertDigit(0)
    End Sub
    Private Sub ApplyOption8(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn8.Click
        Calculator.InsertDigit(8)
    End Sub
    Private Sub ApplyOption9(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn9.Click
        Calculator.InsertDigit(9)
    End Sub
    Private Sub ApplyOption4(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn4.Click
        Calculator.InsertDigit(4)
    End Sub
    Private Sub ApplyOption5(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn5.Click
        Calculator.InsertDigit(5)
    End Sub
    Private Sub ApplyOption6(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn6.Click
        Calculator.InsertDigit(6)
    End Sub
    Private Sub ApplyOption3(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn3.Click
        Calculator.InsertDigit(3)
    End Sub
    Private Sub ApplyOption2(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn2.Click
        Calculator.InsertDigit(2)
    End Sub
    Private Sub ApplyOption1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn1.Click
        Calculator.InsertDigit(1)
    End Sub
    ''' <summary>
    ''' Passes the resource text for id 133180268 to Calculator.InsertText. The id is fixed, so the
    ''' inserted text depends only on the resource table.
    ''' </summary>
    Private Sub SelectFunction1(ByVal sender As Object, ByVal e As System.EventArgs)
        Calculator.InsertText(ResourceStrings.GetString(133180268))
    End Sub
    Private Sub SetModeThree(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Operator_3.Click
        Calculator.HandleKeypad(3)
    End Sub
    Private Sub SetModeTwo(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Operator_2.Click
        Calculator.HandleKeypad(2)
    End Sub
    Private Sub SetModeZero(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Operator_0.Click
        Calculator.HandleKeypad(0)
    End Sub
    ''' <summary>
    ''' Wipes the plot in this order: the RichTextBox43 text, the pane's GraphObjList (text and
    ''' shape objects), the CurveList (plotted curves), GraphPlotter.Points, a repaint of the
    ''' formula input, and last GraphPlotter.ClearGraph. This handler does not itself request a
    ''' repaint of ZedGraphControl2 after the lists are emptied.
    ''' </summary>
    Private Sub ClearAllGraphData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.Click
        GetRichTextBox43().Text = String.Empty
        ZedGraphControl2.GraphPane.GraphObjList.Clear()
        ZedGraphControl2.GraphPane.CurveList.Clear()
        GraphPlotter.Points.Clear()
        DefInstance.GetFormulaInput().Refresh()
        GraphPlotter.ClearGraph()
    End Sub
    Private Sub SelectFunction2(ByVal sender As Object, ByVal e As System.EventArgs)
        Calculator.InsertText(ResourceStrings.GetString(133205433))
    End Sub
    ''' <summary>
    ''' Passes 4 to HandleKeypad, which plots the equation. There is no _Operator_4 button; the plot
    ''' command is BtnPlotGraph.
    ''' </summary>
    Private Sub SetModeFour(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPlotGraph.Click
        Calculator.HandleKeypad(4)
    End Sub
    ''' <summary>
    ''' Bound to the sqrt button. It inserts the text for resource 133184273, and sqr and ypx below
    ''' work the same way with their own ids.
    ''' </summary>
    Private Sub SelectFunction3(ByVal sender As Object, ByVal e As System.EventArgs) Handles sqrt.Click
        Calculator.InsertText(ResourceStrings.GetString(133184273))
    End Sub
    Private Sub SelectFunction4(ByVal sender As Object, ByVal e As System.EventArgs) Handles sqr.Click
        Calculator.InsertText(ResourceStrings.GetString(133184280))
    End Sub
    Private Sub SelectFunction5(ByVal sender As Object, ByVal e As System.EventArgs) Handles PowerYxButton.Click
        Calculator.InsertText(ResourceStrings.GetString(133184429))
    End Sub
    ''' <summary>
    ''' ccsin, cccos and TanButton always insert the same resource id. Their captions change with
    ''' ToggleTrigMode but the inserted id does not, so any hyperbolic or inverse behaviour must
    ''' come from Calculator's flags.
    ''' </summary>
    Private Sub SelectFunction6(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccsin.Click
        Calculator.InsertText(ResourceStrings.GetString(133182594))
    End Sub
    Private Sub SelectFunction7(ByVal sender As Object, ByVal e As System.EventArgs) Handles cccos.Click
        Calculator.InsertText(ResourceStrings.GetString(133182563))
    End Sub
    Private Sub SelectFunction8(ByVal sender As Object, ByVal e As System.EventArgs) Handles TanButton.Click
        Calculator.InsertText(ResourceStrings.GetString(133184260))
    End Sub
    Private Sub SetModeFive(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Operator_5.Click
        Calculator.HandleKeypad(5)
    End Sub
    Private Sub SetModeSix(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Operator_6.Click
        Calculator.HandleKeypad(6)
    End Sub
    ''' <summary>
    ''' The HypButton caption is the only record of which mode the buttons show. Caption 133205425
    ''' always goes with IsHyperbolic = True, and caption 133205408 with False. Any caption other
    ''' than 133205425, including a designer default, takes the Else branch and switches to
    ''' hyperbolic.
    ''' </summary>
    Private Sub ToggleTrigMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles HypButton.Click
        If HypButton.Text = ResourceStrings.GetString(133205425) Then
            HypButton.Text = ResourceStrings.GetString(133205408)
            ccsin.Text = ResourceStrings.GetString(133180839)
            cccos.Text = ResourceStrings.GetString(133180860)
            TanButton.Text = ResourceStrings.GetString(133181864)
            Calculator.IsHyperbolic = False
            ' CurrentFunction is set in the same branch as IsHyperbolic, so both describe the same
            ' mode after every click.
            Calculator.CurrentFunction = ResourceStrings.GetString(133181737)
        Else
            HypButton.Text = ResourceStrings.GetString(133205425)
            ccsin.Text = ResourceStrings.GetString(133181906)
            cccos.Text = ResourceStrings.GetString(133182382)
            TanButton.Text = ResourceStrings.GetString(133181897)
            Calculator.IsHyperbolic = True
            Calculator.CurrentFunction = ResourceStrings.GetString(133181919)
        End If
    End Sub
    ''' <summary>
    ''' Caption 133200329 always pairs with UseDegrees = True. If the starting caption and
    ''' UseDegrees disagree, the first click brings them back in step.
    ''' </summary>
    Private Sub ToggleModeButton(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModeButton.Click
        If ModeButton.Text = ResourceStrings.GetString(133200329) Then
            ModeButton.Text = ResourceStrings.GetString(133205456)
            Calculator.UseDegrees = False
        Else
            ModeButton.Text = ResourceStrings.GetString(133200329)
            Calculator.UseDegrees = True
        End If
    End Sub
    ''' <summary>
    ''' Caption 133205491 pairs with IsInverse = True, and 133205440 with False. Any other starting
    ''' caption makes the first click set IsInverse to False.
    ''' </summary>
    Private Sub ToggleInvertButton(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_inv_trig.Click
        If cmd_inv_trig.Text = ResourceStrings.GetString(133205440) Then
            cmd_inv_trig.Text = ResourceStrings.GetString(133205491)
            Calculator.IsInverse = True
        Else
            cmd_inv_trig.Text = ResourceStrings.GetString(133205440)
            Calculator.IsInverse = False
        End If
    End Sub
    Private Sub OnNoOpClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Index 0 is the first page. ShowGraphTab and ReplotAndShowTabOne use index 1.
    ''' </summary>
    Private Sub ShowTabOne(ByVal sender As Object, ByVal e As System.EventArgs)
        DefInstance.GetTabControl1().SelectTab(0)
    End Sub

    Private Sub ShowGraphTab(ByVal sender As Object, ByVal e As System.EventArgs)
        DefInstance.GetTabControl1().SelectTab(1)
    End Sub

    ''' <summary>
    ''' Runs the same clearing steps as ClearAllGraphData, except that RichTextBox43 keeps its text
    ''' and GraphPlotter.ClearGraph runs first instead of last.
    ''' </summary>
    Private Sub ResetGraphAndRefresh(ByVal sender As Object, ByVal e As System.EventArgs)
        GraphPlotter.ClearGraph()
        ZedGraphControl2.GraphPane.GraphObjList.Clear()
        ZedGraphControl2.GraphPane.CurveList.Clear()
        GraphPlotter.Points.Clear()
        DefInstance.GetFormulaInput().Refresh()

    End Sub

    ''' <summary>
    ''' Targets Label47, the same label as PickPanelColorOne, so whichever handler runs last sets
    ''' its colour.
    ''' </summary>
    Private Sub PickPanelColorThree(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnOptColour.Click
        If DefInstance.GetColourDialog().ShowDialog() = Windows.Forms.DialogResult.OK Then
            DefInstance.GetLabel47().BackColor = DefInstance.GetColourDialog().Color
        End If
        DefInstance.GetColourDialog().Dispose()

    End Sub

    ''' <summary>
    ''' Follows the same OK-only update and unconditional Dispose as the other pickers, applied to
    ''' Label52.
    ''' </summary>
    Private Sub PickPanelColorFour(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnChrtFill.Click
        If DefInstance.GetColourDialog().ShowDialog() = Windows.Forms.DialogResult.OK Then
            DefInstance.GetLabel52().BackColor = DefInstance.GetColourDialog().Color
        End If
        DefInstance.GetColourDialog().Dispose()

    End Sub

    ''' <summary>
    ''' Same pattern, applied to Label55.
    ''' </summary>
    Private Sub PickPanelColorFive(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBckFill.Click
        If DefInstance.GetColourDialog().ShowDialog() = Windows.Forms.DialogResult.OK Then
            DefInstance.GetLabel55().BackColor = DefInstance.GetColourDialog().Color
        End If
        DefInstance.GetColourDialog().Dispose()

    End Sub

    ''' <summary>
    ''' Reacts only to clicks in columns 1 and 2. A row-header click gives ColumnIndex -1 and is
    ''' ignored. The colouring uses CurrentCell, so it relies on the clicked cell being the current
    ''' one.
    ''' </summary>
    Private Sub PickCellColorOnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView61.CellClick
        If (e.ColumnIndex = 1 Or e.ColumnIndex = 2) AndAlso e.RowIndex >= 0 Then
            If DefInstance.GetColourDialog().ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Fore and back colours get the same value, so any text in the cell is drawn in
                ' its own background colour and only the fill shows.
                DefInstance.GetDataGridView61().CurrentCell.Style.ForeColor = DefInstance.GetColourDialog().Color
                DefInstance.GetDataGridView61().CurrentCell.Style.BackColor = DefInstance.GetColourDialog().Color
                ' The Color itself is stored as the cell's Value at the clicked column and row.
                ' For example, a click at column 2, row 3 writes Item(2, 3).
                DefInstance.GetDataGridView61().Item(e.ColumnIndex, e.RowIndex).Value = DefInstance.GetColourDialog().Color
            End If
            ' Dispose runs here only for columns 1 and 2. For other columns no dialog is shown at
            ' all.
            DefInstance.GetColourDialog().Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Differs from ReplotGraph only in passing True as the fourth argument to PlotFunction.
    ''' </summary>
    Private Sub PlotWithLabels(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPieChart.Click
        GraphPlotter.PlotFunction(ZedGraphControl2, False, String.Empty, True, String.Empty, False)
    End Sub
    ''' <summary>
    ''' Passes the raw TextBoxOne text as the fifth argument, with the last flag True. Any exception
    ''' thrown while plotting is caught here and does not propagate, and the graph is left in
    ''' whatever state PlotFunction reached.
    ''' </summary>
    Private Sub PlotFromInputText(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim Function_compiled As String = DefInstance.GetTextBoxOne().Text
        Try
            GraphPlotter.PlotFunction(ZedGraphControl2, False, String.Empty, False, Function_compiled, True)
        Catch ex As Exception
            MsgBox(ResourceStrings.GetString(133205477) _
                   & ex.Message, MsgBoxStyle.Critical, Calculator.ItemText1)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the narrow ranges, so '1e-3' passes fully: 49, 101, 45 and 51 match no range.
    ''' </summary>
    Private Sub KeyInputGuard28(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    Private Sub KeyInputGuard29(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' '"' (34) and '$' (36) fall in 32 To 44 and show the reminder.
    ''' </summary>
    Private Sub KeyInputGuard30(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    Private Sub KeyInputGuard31(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    ''' <summary>
    ''' '[' (91) and ']' (93) lie in 70 To 100.
    ''' </summary>
    Private Sub KeyInputGuard32(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
    Private Sub KeyInputGuard33(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Same OK-only pattern, applied to LabelSix's background.
    ''' </summary>
    Private Sub PickPanelColorSix(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSymColour.Click
        If DefInstance.GetColourDialog().ShowDialog() = Windows.Forms.DialogResult.OK Then
            DefInstance.GetLabelSix().BackColor = DefInstance.GetColourDialog().Color
        End If
        DefInstance.GetColourDialog().Dispose()

    End Sub

    ''' <summary>
    ''' '&amp;' (38) and an apostrophe (39) are in 32 To 44.
    ''' </summary>
    Private Sub KeyInputGuard34(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub

    Private Sub OnEmptyEventA(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' ';' (59) lies in 58 To 62.
    ''' </summary>
    Private Sub KeyInputGuard35(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub

    Private Sub OnEmptyEventB(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' 'z' (122) lies in 102 To 126.
    ''' </summary>
    Private Sub KeyInputGuard36(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub

    Private Sub OnEmptyEventC(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' 'Z' (90) lies in 70 To 100, so every letter except 'E' and 'e' shows the reminder.
    ''' </summary>
    Private Sub KeyInputGuard37(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim kc As Short = Asc(e.KeyChar)
        Select Case kc
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If kc = 0 Then e.Handled = True
    End Sub
End Class
