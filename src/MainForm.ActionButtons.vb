Imports System.Math
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Array
Imports System.Text

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the action that the calculator's current mode label selects on the selected tree node.
    ''' The label text is upper-cased before the Select Case, so the match ignores the label's
    ''' casing as long as the keys it is compared with are upper case. Cases are tried in order and
    ''' the first match wins. A label that matches none of them does nothing.
    ''' </summary>
    Private Sub HandleTreeNodeAction(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton01.Click
        ' The parent is read up front so both branches can reject a root node. A root node has no
        ' parent, so temp is Nothing and only the information message is shown.
        Dim temp As TreeNode = treeView1.SelectedNode.Parent
        Select Case Calculator.LabelText1.ToUpper
            Case ResourceStrings.GetString(133210539)
                'nothing to do
            Case ResourceStrings.GetString(133210566)
                ' Second mode: only the node text and the sender are passed on, so HandleSelection
                ' gets no position information in this branch.
                If Not IsNothing(temp) Then
                    Calculator.HandleSelection(treeView1.SelectedNode.Text, sender)
                Else
                    MsgBox(ResourceStrings.GetString(133214046), MsgBoxStyle.Information)
                End If
            Case ResourceStrings.GetString(133210206)
                If Not IsNothing(temp) Then
                    ' Third mode: the parent's Index is the parent's position among its own
                    ' siblings, and the node's Index is its position under that parent. For
                    ' example, the third child of the second root gives parent index 1 and node
                    ' index 2.
                    Calculator.HandleSelection(treeView1.SelectedNode.Text, treeView1.SelectedNode.Parent.Index, treeView1.SelectedNode.Index, sender)
                Else
                    MsgBox(ResourceStrings.GetString(133214046), MsgBoxStyle.Information)
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Fires whenever the data combo box changes selection. The selected tree node's upper-cased
    ''' text picks a record source key, and the combo text is passed along as the lookup value. A
    ''' node that matches none of the eight cases loads nothing. The key 133214138 also appears in
    ''' ApplyNodeCommand, so editing that resource string affects both handlers.
    ''' </summary>
    Private Sub LoadDataForSelectedNode(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combox_dataload.SelectedIndexChanged
        Dim temp As String
        temp = treeView1.SelectedNode.Text.ToUpper
        Select Case temp
            Case ResourceStrings.GetString(133214066)
                RecordFileLoader.LookupRecord(ResourceStrings.GetString(133214094), Combox_dataload.Text)
            Case ResourceStrings.GetString(133214138)
                RecordFileLoader.LookupRecord(ResourceStrings.GetString(133214168), Combox_dataload.Text)
            Case ResourceStrings.GetString(133213864)
                RecordFileLoader.LookupRecord(ResourceStrings.GetString(133213917), Combox_dataload.Text)
            Case ResourceStrings.GetString(133213798)
                RecordFileLoader.LookupRecord(ResourceStrings.GetString(133213848), Combox_dataload.Text)
            Case ResourceStrings.GetString(133213831)
                RecordFileLoader.LookupRecord(ResourceStrings.GetString(133213883), Combox_dataload.Text)
            Case ResourceStrings.GetString(133213510)
                RecordFileLoader.LookupRecord(ResourceStrings.GetString(133213547), Combox_dataload.Text)
            Case ResourceStrings.GetString(133213446)
                RecordFileLoader.LookupRecord(ResourceStrings.GetString(133213497), Combox_dataload.Text)
            Case ResourceStrings.GetString(133213479)
                RecordFileLoader.LookupRecord(ResourceStrings.GetString(133213529), Combox_dataload.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Each of the Show*Dialog handlers reads the caption of one action button and opens the dialog
    ''' mapped to that caption. ShowDialog is modal, so the handler does not return until the dialog
    ''' closes. A caption that matches no case opens nothing.
    ''' </summary>
    Private Sub ShowMainDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton09.Click
        Select Case GetActionButton09().Text
            Case ResourceStrings.GetString(133202127)
                CalculatorForm4.GetInstance().ShowDialog()
            Case ResourceStrings.GetString(133202174)
                CalculatorForm2.DefaultInstance().ShowDialog()
            Case ResourceStrings.GetString(133202153)
                ' The flag must be set before ShowDialog, because the modal call blocks.
                ' ShowSecondaryDialog opens the same WeightCalculatorForm2 with the flag set to
                ' False, so this flag is the only thing that separates the two entry points.
                Calculator.IsModeActive = True
                WeightCalculatorForm2.GetInstance().ShowDialog()
            Case ResourceStrings.GetString(133205772)
                StreamDialog.GetInstance().ShowDialog()
            Case ResourceStrings.GetString(133205811)
                ScoreForm.GetInstance().ShowDialog()
        End Select
    End Sub
    Private Sub ShowSecondaryDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton08.Click
        Select Case GetActionButton08().Text
            Case ResourceStrings.GetString(133205852)
                RateCalculatorForm.GetInstance().ShowDialog()
            Case ResourceStrings.GetString(133205843)
                CalculatorForm3.GetDefaultInstance().ShowDialog()
            Case ResourceStrings.GetString(133205825)
                ' This is the counterpart of the True assignment in ShowMainDialog. It is set here
                ' for the same reason: the dialog instance is shared, and it reads the flag only
                ' while it is open.
                Calculator.IsModeActive = False
                WeightCalculatorForm2.GetInstance().ShowDialog()
            Case ResourceStrings.GetString(133177310)
                ConverterForm.GetInstance().ShowDialog()
            Case ResourceStrings.GetString(133177452)
                ' Show is non-modal, unlike every other branch here, so the preview stays open
                ' while the user keeps working in this form.
                PreviewForm.GetInstance().Show()

        End Select

    End Sub
    ''' <summary>
    ''' The caption keys 133173306 and 133205863 are also used in ShowPairedDialog. The same caption
    ''' opens a different dialog depending on which button carries it.
    ''' </summary>
    Private Sub ShowTertiaryDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton07.Click
        Select Case GetActionButton07().Text
            Case ResourceStrings.GetString(133173306)
                CalculatorForm7.GetInstance().ShowDialog()
            Case ResourceStrings.GetString(133205863)
                WeightCalculatorForm3.DefaultInstance().ShowDialog()
        End Select

    End Sub
    ''' <summary>
    ''' The mapping runs in the opposite direction to ShowTertiaryDialog: key 133205863 opens
    ''' TotalsForm here, and key 133173306 opens CalculatorForm6.
    ''' </summary>
    Private Sub ShowPairedDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton06.Click
        Select Case GetActionButton06().Text
            Case ResourceStrings.GetString(133205863)
                TotalsForm.GetInstance().ShowDialog()
            Case ResourceStrings.GetString(133173306)
                CalculatorForm6.GetDefaultInstance().ShowDialog()
        End Select

    End Sub
    ''' <summary>
    ''' Opens one of two setup dialogs, chosen by the fifth action button's caption.
    ''' </summary>
    Private Sub ShowSetupDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton05.Click
        Select Case GetActionButton05().Text
            Case ResourceStrings.GetString(133205912)
                CalculatorForm5.GetDefaultInstance().ShowDialog()
            Case ResourceStrings.GetString(133205899)
                WeightCalculatorForm.GetDefaultInstance().ShowDialog()
        End Select

    End Sub
    ''' <summary>
    ''' Opens one of the two estimation dialogs, chosen by the fourth action button's caption.
    ''' </summary>
    Private Sub ShowCalibrationDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton04.Click
        Select Case GetActionButton04().Text
            Case ResourceStrings.GetString(133205946)
                EstimateForm2.Instance().ShowDialog()
            Case ResourceStrings.GetString(133205932)
                EstimateForm.DefaultInstance().ShowDialog()
        End Select

    End Sub
    ''' <summary>
    ''' Unlike its siblings, this handler does not check any caption. It always opens CalculatorForm
    ''' modally.
    ''' </summary>
    Private Sub ShowRunDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton03.Click
        CalculatorForm.GetInstance().ShowDialog()
    End Sub
    ''' <summary>
    ''' Maps the selected tree node's upper-cased text to a solution key and hands that key to the
    ''' calculator. Nodes outside the eight listed cases are ignored.
    ''' </summary>
    Private Sub ApplyNodeCommand(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnApply.Click
         Select Case treeView1.SelectedNode.Text.ToUpper
            Case ResourceStrings.GetString(133214147)
                Calculator.CalculateSolution(ResourceStrings.GetString(133205975))
            Case ResourceStrings.GetString(133213727)
                Calculator.CalculateSolution(ResourceStrings.GetString(133205958))
            Case ResourceStrings.GetString(133214138)
                Calculator.CalculateSolution(ResourceStrings.GetString(133206004))
            Case ResourceStrings.GetString(133213751)
                Calculator.CalculateSolution(ResourceStrings.GetString(133205989))
            Case ResourceStrings.GetString(133213776)
                Calculator.CalculateSolution(ResourceStrings.GetString(133205522))
            Case ResourceStrings.GetString(133213899)
                Calculator.CalculateSolution(ResourceStrings.GetString(133205506))
            Case ResourceStrings.GetString(133213932)
                Calculator.CalculateSolution(ResourceStrings.GetString(133205556))
            Case ResourceStrings.GetString(133213464)
                Calculator.CalculateSolution(ResourceStrings.GetString(133205536))
        End Select
    End Sub
    ''' <summary>
    ''' Loads the record source used for case 133213510 in LoadDataForSelectedNode, without checking
    ''' which node is selected. The combo box text is still the lookup value.
    ''' </summary>
    Private Sub LoadDefaultDataset(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RecordFileLoader.LookupRecord(ResourceStrings.GetString(133213547), Combox_dataload.Text)
    End Sub
    ''' <summary>
    ''' The handler name and the dialog it opens differ: a click on menuItem2 opens the help dialog
    ''' modally.
    ''' </summary>
    Private Sub ShowGraphDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuItem2.Click
        HelpDialog.GetInstance().ShowDialog()
    End Sub
    ''' <summary>
    ''' Always computes with one fixed solution key, whatever node or button state is current.
    ''' </summary>
    Private Sub RunSelectedAction(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button02.Click
        Calculator.CalculateSolution(ResourceStrings.GetString(133205582))
    End Sub
    ''' <summary>
    ''' Exactly one of Label5 and Label6 ever receives the text of label eleven, and the other is
    ''' cleared. Checked puts the text in Label5; unchecked puts it in Label6.
    ''' </summary>
    Private Sub UpdateLabelsFromCheckBox(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBox1.CheckedChanged
        If checkBox1.Checked Then
            Label5.Text = GetLabelEleven().Text
            Label6.Text = String.Empty
        Else
            Label5.Text = String.Empty
            Label6.Text = GetLabelEleven().Text
        End If
    End Sub
    ''' <summary>
    ''' Runs once on form load. The offsets are taken from the picture box after AutoSize is
    ''' switched on, so they reflect the image's own size. For a 401 by 300 image: OffsetX is
    ''' CInt(200.5), which rounds to even and gives 200; OffsetY is 300; LineCount is 150;
    ''' LastStepValue is 401.
    ''' </summary>
    Private Sub ConfigurePictureBox(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With AutoScroll on, the container shows scroll bars whenever the picture box is larger
        ' than it, which is what lets PanPictureOnDrag move the view.
        GetImpan().AutoScroll = True
        ' This must come before the size reads below. Otherwise Width and Height would be the
        ' designer size rather than the image size.
        GetPb1().SizeMode = PictureBoxSizeMode.AutoSize
        OffsetX = CInt(GetPb1().Width / 2)
        OffsetY = GetPb1().Height
        LineCount = CInt(GetPb1().Height / 2)
        LastStepValue = GetPb1().Width
        ' The mass-balance grid gets its rows, headers and row captions once, before dresults
        ' fills it.
        SplitSolver.InitializeResultGrid()
    End Sub
    ''' <summary>
    ''' Pans the container while the left button is held down, by moving its scroll position against
    ''' the mouse movement. LastMousePoint is only read here and is never updated, so dx and dy are
    ''' measured from the point stored for it, not from the previous move event.
    ''' </summary>
    Private Sub PanPictureOnDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pb1.MouseMove
        If e.Button = MouseButtons.Left Then
            Dim dx, dy As Integer

            ' A positive dx means the mouse moved left of the stored point, which scrolls the
            ' content further right into view.
            dx = (LastMousePoint.X - e.X)
            dy = LastMousePoint.Y - e.Y
            ' AutoScrollPosition reads back as negative offsets but is set with positive ones, so
            ' subtracting the value read adds the current scroll amount. For example, when
            ' scrolled 100 pixels (X reads -100) with dx 10, the new position is 10 minus -100,
            ' which is 110. The control limits the value it accepts to its scrollable range.
            GetImpan().AutoScrollPosition = New Point(dx - GetImpan().AutoScrollPosition.X, dy - GetImpan().AutoScrollPosition.Y)
            ' These are computed after the assignment above, so they use the updated scroll
            ' position. In the example, if 110 is accepted, StepCounter becomes 10 minus -110,
            ' which is 120, rather than the 110 just set.
            StepCounter = dx - GetImpan().AutoScrollPosition.X
            ZoomLevel = dy - GetImpan().AutoScrollPosition.Y
        End If
    End Sub
    Private Sub PaintPenPreview(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim drawPen As Pen
        Dim canvas As Graphics
    drawPen = New Pen(Color.Red, 3)
    canvas = e.Graphics
    drawPen.Dispose()
    End Sub
    ''' <summary>
    ''' Shows a message box for each page the print engine requests. HasMorePages stays at its
    ''' default of False, so printing ends after one page.
    ''' </summary>
    Private Sub PrintPageNotice(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        MsgBox(ResourceStrings.GetString(133205568))
    End Sub
    Private Sub NoOpHandler01(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub NoOpHandler02(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Checks the stream counts and then prepares the calculator's arrays and enables the input
    ''' controls. Val reads a leading number and returns 0 for text that does not start with one.
    ''' For example, "3x" gives 3 and "x" gives 0, so a non-numeric count shows the message instead.
    ''' </summary>
    Private Sub EnableComputeControls(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' And evaluates both sides, but Val does not throw, so the only effect is that both counts
        ' must be positive.
        If Val(pstreams.Text) > 0 And Val(fstreams.Text) > 0 Then
        next_comp.Enabled = True
        ' Unlike the two stream counts, pchange is not checked by the guard, so text without a
        ' leading number gives 0. Its value becomes the countdown that UpdateTimerTick decrements.
        Calculator.PhaseChangesLeft = CShort(Val(pchange.Text))
        ' ReDim without Preserve discards any earlier values and zero-fills. Each array gets
        ' bounds 0 to 1 by 0 to n, so fstreams "3" gives 2 by 4 elements. CInt rounds to even, so
        ' "2.5" gives 2.
        ReDim Calculator.FStreamValues(1, CInt(Val(fstreams.Text)))
        ReDim Calculator.PStreamValues(1, CInt(Val(pstreams.Text)))
        ReDim Calculator._transformMatrix3(1, CInt(Val(pchange.Text)))
        n_num_lab.Enabled = True
        Label4.Enabled = True
        _Label10_1.Enabled = True
        nstream.Enabled = True
        Label11.Enabled = True
        Label5.Enabled = True
        Label6.Enabled = True
        _Label7_0.Enabled = True
        _Label8_0.Enabled = True
        Label15.Enabled = True
        ncomp.Enabled = True
        Text4.Enabled = True
        com_name.Enabled = True
        _Text5_1.Enabled = True
        _Text5_2.Enabled = True
        Temp_change.Enabled = True
        Label38.Enabled = True
        Label39.Enabled = True
        ' Disabling the okay button prevents this setup from running again until ResetAllInputs
        ' enables it.
        en_okay.Enabled = False
    Else
        ' The title joins the calculator's ItemText1 with a resource string. No arrays are resized
        ' on this path.
        MsgBox(ResourceStrings.GetString(133205617), MsgBoxStyle.Information, Calculator.ItemText1 & ResourceStrings.GetString(133205738))
        End If
    End Sub
    ''' <summary>
    ''' Adds the product of _Text5_2 and _Text5_1 to the running total in _Text5_7 and counts down
    ''' the steps left. With 10, 2 and 3 the total becomes 16. When pchange was 2, the first call
    ''' leaves 1 step and shows the message; the second call leaves 0, disables h_change and writes
    ''' the summary rows.
    ''' </summary>
    Private Sub UpdateTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Any error jumps straight to the refresh at L0 and skips the remaining updates. The
        ' refresh therefore always runs, whether or not the step succeeded.
        On Error GoTo L0
        _Text5_7.Text = CStr(Val(_Text5_7.Text) + Val(_Text5_2.Text) * Val(_Text5_1.Text))
        Calculator.PhaseChangeCount += 1
        Calculator.PhaseChangesLeft -= 1
        ' Uses <= rather than =, so a countdown that starts at zero or below also ends at the
        ' first call.
        If Calculator.PhaseChangesLeft <= 0 Then
            h_change.Enabled = False
        Else
            MsgBox(ResourceStrings.GetString(133205273) & Calculator.PhaseChangesLeft)
        End If
        ' This tests the control's state, not the counter. So if h_change was disabled earlier for
        ' any reason, including by ResetAllInputs, the summary rows are written on every call.
        If Not h_change.Enabled Then
            Calculator.WriteSummaryRows()
        End If
' Reached both after normal completion and after an error, so the display is refreshed in either
' case.
L0:     ApplicationHelper.ReportError()
    End Sub
    ''' <summary>
    ''' Restores the form and the calculator's counters to their starting state and re-enables the
    ''' okay button, so EnableComputeControls can run again. Numbers assigned to Text properties are
    ''' converted to their string form, for example 0 becomes "0".
    ''' </summary>
    Private Sub ResetAllInputs(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error GoTo L0
        ' Shrinks the arrays back to 2 by 2, discarding all values from the previous run.
        ReDim Calculator.FStreamValues(1, 1)
        ReDim Calculator.PStreamValues(1, 1)
        ReDim Calculator._transformMatrix3(1, 1)
        Calculator.FStreamValues(1, 1) = 0
        Calculator.PStreamValues(1, 1) = 0
        Calculator._transformMatrix3(1, 1) = 0
        next_comp.Enabled = False
        prod_comp.Enabled = False
        h_change.Enabled = False
        Label11.Text = ResourceStrings.GetString(133187888)
        Label5.Text = ResourceStrings.GetString(133188220)
        Label5.Enabled = False
        Label6.Text = ResourceStrings.GetString(133188252)
        Label6.Enabled = False
        _Label7_0.Text = ResourceStrings.GetString(133188281)
        _Label7_0.Enabled = False
        _Label8_0.Text = ResourceStrings.GetString(133188302)
        _Label8_0.Enabled = False
        Label15.Enabled = False
        ncomp.Text = 0
        Text4.Text = 0
        Text4.Enabled = True
        _Text5_5.Text = 0
        _Text5_6.Text = 0
        _Text5_7.Text = 0
        Temp_change.Enabled = False
        Temp_change.Text = 1
        fstreams.Text = 1
        pstreams.Text = 1
        pchange.Text = 1
        nstream.Text = 1
        ' The row and column cursors restart at 2, while most counters restart at 0 or 1.
        ' AdvanceStep depends on EnteredRows being 1 after a reset.
        Calculator.RecordIndex = 2
        Calculator.CurrentColumnIndex = 2
        Calculator.ShortValue18 = 0
        Calculator.PhaseChangeCount = 1
        Calculator.ShortValue17 = 0
        Calculator.ShortValue19 = 0
        Calculator.ShortValue16 = 0
        Calculator.ShortValue20 = 0
        Calculator.StreamNumber = 1
        Calculator.EnteredRows = 1
        Calculator.HeadersWritten = 0
        ' Re-enabling the okay button ends the reset. It matches the Enabled = False set at the
        ' end of EnableComputeControls.
        en_okay.Enabled = True
' Normal flow also reaches this label. With no error, Err.Number is 0, which matches no case, and
' the sub ends.
L0:     Select Case Err.Number
            ' For error numbers 1 through 1000, a message is shown and execution resumes at the
            ' statement after the one that failed, so the rest of the reset still runs.
            Case 1 To 1000
                MsgBox(ResourceStrings.GetString(133205288))
                Resume Next
            ' These three error numbers are resumed without any message.
            Case 3009, 30010, 30014
                Resume Next
        End Select
    End Sub
    ''' <summary>
    ''' The first-table row count is EnteredRows plus 8, and both values are assigned before
    ''' ExportGridToFile is called. After a reset EnteredRows is 1, so FirstTableRows is 9 and one
    ''' decimal place is used.
    ''' </summary>
    Private Sub AdvanceStep(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Calculator.FirstTableRows = Calculator.EnteredRows + 8
        Calculator.DecimalPlaces = 1
        Calculator.ExportGridToFile()
    End Sub
    Private Sub NoOpHandler03(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub NoOpHandler04(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub NoOpHandler05(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub NoOpHandler06(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub NoOpHandler07(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub NoOpHandler08(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Shows the shared instance from DialogFactory modally.
    ''' </summary>
    Private Sub ShowReportDialog(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogFactory.GetInstance().ShowDialog()
    End Sub
    Private Sub NoOpHandler09(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub NoOpHandler10(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub NoOpHandler11(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' The name and the code differ: Label5 receives the selection box's text, and Label6 is not
    ''' read.
    ''' </summary>
    Private Sub CopyLabel6TextToLabel5(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label5.Text = GetSelectionBox().Text
    End Sub
    Private Sub NoOpHandler12(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub NoOpHandler13(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub NoOpHandler14(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub NoOpHandler15(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub NoOpHandler16(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub NoOpHandler17(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' The key filters are copies of one body, and each one works on the key's character code from
    ''' Asc. Codes in the listed ranges only call ShowHelpReminder, and the key is not cancelled.
    ''' Only code 0 is marked handled. Codes below 32, above 126, and 45, 46, 48 to 57, 63, 69 and
    ''' 101 never trigger the reminder in this first group.
    ''' </summary>
    Private Sub FilterKeyPress01(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        ' Ranges are checked in order, and a code matching several of them still calls the
        ' reminder once. For example, 50 matches nothing, while 40 falls in 32 To 44.
        Select Case key_value
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        ' Handled is set only for code 0. Every other key, including those that triggered the
        ' reminder, still reaches the text box.
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress02(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
     Private Sub FilterKeyPress03(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress04(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress05(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub FilterKeyPress06(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' FilterKeyPress07 through FilterKeyPress27 widen the reminder ranges to 32 To 45 and 58 To
    ''' 68. So codes 45 and 63, which pass silently in FilterKeyPress01 to 06, show the reminder
    ''' here.
    ''' </summary>
    Private Sub FilterKeyPress07(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            ' Codes 46, 48 to 57, 69 and 101 are still outside every range, so they never trigger
            ' the reminder.
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress08(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress09(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress10(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress11(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress12(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress13(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress14(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress15(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress16(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress17(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress18(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress19(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress20(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress21(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress22(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress23(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress24(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress25(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FilterKeyPress26(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' This is the last of the second-group copies. A change to the accepted codes must be repeated
    ''' in every FilterKeyPress handler, because each one keeps its own ranges.
    ''' </summary>
    Private Sub FilterKeyPress27(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim key_value As Int16
        key_value = Asc(e.KeyChar)
        Select Case key_value
            Case 47, 32 To 45, 58 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If key_value = 0 Then
            e.Handled = True
        End If
    End Sub
End Class
