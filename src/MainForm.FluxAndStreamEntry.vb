Imports System.Math
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports ZedGraph

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label

    Private Sub OnFormLoadStub(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Characters in the listed ASCII ranges only show the help reminder: Enter (13), space through
    ''' comma, '/', ':' through '&gt;', and '@' through '~'. Digits, '-', '.', '?' and control codes
    ''' below 32 pass without it. The key is suppressed only when its own code is 0, so flagged
    ''' characters still reach the box.
    ''' </summary>
    Private Sub ValidateKeyPressStrict(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Select Case KeyAscii

            Case 13, 47,
            32 To 44, 58 To 62, 64 To 126
                Call Calculator.ShowHelpReminder()

        End Select

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub OnComponentTabLoad(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' This is the same check as ValidateKeyPressStrict, except that Enter (13) and comma (44) are
    ''' not flagged. A typed comma or Enter therefore reaches the box without the reminder.
    ''' </summary>
    Private Sub ValidateNumericKeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Select Case KeyAscii

            Case 47,
            32 To 43, 58 To 62, 64 To 126
                Call Calculator.ShowHelpReminder()

        End Select

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub OnProductTabLoad(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' The ranges skip 69 and 101, the ASCII codes of 'E' and 'e'. Besides digits, '-', '.' and
    ''' '?', this handler also passes exponent letters without the reminder, as in 1.5E-3. Enter is
    ''' not flagged either.
    ''' </summary>
    Private Sub ValidateKeyPressWide(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Select Case KeyAscii

            Case 47,
            32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Call Calculator.ShowHelpReminder()

        End Select

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub OnRecycleChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' These are the same ranges as ValidateKeyPressWide, so both handlers accept exactly the same
    ''' characters. A change to one list has to be copied to the other if the two boxes are to keep
    ''' behaving alike.
    ''' </summary>
    Private Sub ValidateKeyPressAlt(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Select Case KeyAscii

            Case 47,
            32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Call Calculator.ShowHelpReminder()

        End Select

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub OnSummaryChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RedrawGraph(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDrwGraphOptions.Click
        'Have graph redraw using axes data
        GraphPlotter.PlotFunction(ZedGraphControl2, False, String.Empty, False, String.Empty, False)

    End Sub

    ''' <summary>
    ''' RefreshPlot, ResetPlotData and UpdatePlotView do the same thing: each only clears
    ''' GraphPlotter's graph. Wiring any of them to an event empties the plot rather than redrawing
    ''' it.
    ''' </summary>
    Private Sub RefreshPlot(ByVal sender As Object, ByVal e As EventArgs)
        GraphPlotter.ClearGraph()

    End Sub

    Private Sub ResetPlotData(ByVal sender As Object, ByVal e As EventArgs)
        GraphPlotter.ClearGraph()
    End Sub

    Private Sub UpdatePlotView(ByVal sender As Object, ByVal e As EventArgs)
        GraphPlotter.ClearGraph()
    End Sub

    Private Sub OnStripChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub OnVolumeChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub OnGraphPaint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub RunCalculationOne(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MainFormActions.ShowGridForCount()
    End Sub

    ''' <summary>
    ''' Computes both stage counts in two passes through the shared SplitSolver fields. Each pass
    ''' loads the factors, the three coefficients, RatioJ and UnitLabel, calls SolveEquilibrium, and
    ''' reads ResultLogS before the next pass overwrites the inputs, so the order of assignments and
    ''' reads must stay as it is.
    ''' </summary>
    Private Sub CalculateFluxStrips(ByVal sender As Object, ByVal e As EventArgs)
        ' An empty or non-numeric box makes CDbl throw and jumps to careful, skipping every later
        ' step. The label of the failing pass, and of any pass after it, keeps its old text.
        On Error GoTo careful

        ' The rectifying pass sets IsFirstRootRequested and clears IsSecondRootRequested. The
        ' stripping pass later sets IsSecondRootRequested without clearing the first flag, so both
        ' flags are True during the second solve.
        SplitSolver.IsSecondRootRequested = False
        SplitSolver.IsFirstRootRequested = True
        ' Example with R_flux 2, tops_text 0.95 and RelativeVolumeBox 2.5: FactorI = 2/3 ≈ 0.667,
        ' ReferenceFactorK = 0.95/3 ≈ 0.317, QuadraticCoefficient = 0.667 × 1.5 = 1.0,
        ' LinearCoefficient ≈ 0.667 + 0.475 − 2.5 = −1.358, and ConstantTerm ≈ 0.317. An R_flux of
        ' −1 zeroes both denominators, and Double division then gives infinite or NaN values
        ' instead of an error.
        SplitSolver.FactorI = CDbl(R_flux.Text) / (CDbl(R_flux.Text) + 1)
        SplitSolver.ReferenceFactorK = CDbl(tops_text.Text) / (CDbl(R_flux.Text) + 1)
        SplitSolver.QuadraticCoefficient = SplitSolver.FactorI * (CDbl(RelativeVolumeBox.Text) - 1)
        SplitSolver.LinearCoefficient = SplitSolver.FactorI + SplitSolver.ReferenceFactorK * (CDbl(RelativeVolumeBox.Text) - 1) - CDbl(RelativeVolumeBox.Text)
        SplitSolver.ConstantTerm = SplitSolver.ReferenceFactorK
        SplitSolver.RatioJ = CDbl(RelativeVolumeBox.Text)
        SplitSolver.UnitLabel = ResourceStrings.GetString(133205091)
        SplitSolver.SolveEquilibrium()
        Rect_num.Text = Format(SplitSolver.ResultLogS, Calculator.NumberFormat)

        ' Continuing the example with f_text 0.5 and bots_text 0.05: the numerator is 2 × 0.5 +
        ' 0.95 − 3 × 0.05 = 1.8 and the denominator is 3 × 0.45 = 1.35, so FactorI ≈ 1.333.
        ' ReferenceFactorK = (0.5 − 0.95) × 0.05 / 1.35 ≈ −0.0167. Equal f_text and bots_text zero
        ' the shared denominator.
        SplitSolver.FactorI = (CDbl(R_flux.Text) * CDbl(f_text.Text) + CDbl(tops_text.Text) - (CDbl(R_flux.Text) + 1) * CDbl(bots_text.Text)) / ((CDbl(R_flux.Text) + 1) * (CDbl(f_text.Text) - CDbl(bots_text.Text)))
        SplitSolver.ReferenceFactorK = (CDbl(f_text.Text) - CDbl(tops_text.Text)) * CDbl(bots_text.Text) / ((CDbl(R_flux.Text) + 1) * (CDbl(f_text.Text) - CDbl(bots_text.Text)))
        ' The coefficients are built exactly as in the first pass, but with rel_strip in place of
        ' RelativeVolumeBox, so the two sections can use different ratios. In both passes
        ' ConstantTerm simply repeats ReferenceFactorK.
        SplitSolver.QuadraticCoefficient = SplitSolver.FactorI * (CDbl(rel_strip.Text) - 1)
        SplitSolver.LinearCoefficient = SplitSolver.FactorI + SplitSolver.ReferenceFactorK * (CDbl(rel_strip.Text) - 1) - CDbl(rel_strip.Text)
        SplitSolver.ConstantTerm = SplitSolver.ReferenceFactorK
        SplitSolver.IsSecondRootRequested = True
        SplitSolver.RatioJ = CDbl(rel_strip.Text)
        SplitSolver.UnitLabel = ResourceStrings.GetString(133205128)
        SplitSolver.SolveEquilibrium()
        strip_num.Text = Format(SplitSolver.ResultLogS, Calculator.NumberFormat)
careful:
        ApplicationHelper.ReportError()

    End Sub

    Private Sub OnTabChangedStub(ByVal sender As Object, ByVal e As EventArgs) Handles Tabunits.Click
    End Sub

    Private Sub OnMainTabSelected(ByVal sender As Object, ByVal e As EventArgs) Handles tabmain.Click
        Dim Rel_Node As System.Windows.Forms.TreeNode

        ' Each tab is allowed only for certain values of Calculator.ItemText15: tab 1 for 0 or 1,
        ' tabs 2 and 3 for 0 or 2, tab 4 for 0, 1 or 3, tab 5 for 0, 1 or 2, tab 6 for 0 or 3, and
        ' tabs 0 and 7 always. Any other value shows a message and sends the user back to tab 0.
        Select Case tabmain.SelectedIndex
            Case 4
                Select Case Calculator.ItemText15
                    Case 0, 1, 3
                        Calculator.LabelText1 = UCase(ResourceStrings.GetString(133175727))
                        ' An allowed tab runs its steps in a fixed order: set the caption, rebuild
                        ' or reset the view, point _activeTree at treeView1, select a starting
                        ' node, then load that tab's help text.
                        GraphPlotter.ResetGraph(ZedGraphControl2)
                        _activeTree = treeView1
                        ' Selecting Nodes(1).Nodes(0) needs the rebuilt tree to have at least two
                        ' root nodes, with a child under the second. This handler has no error
                        ' trap, so a shorter tree throws here.
                        _activeTree.SelectedNode = treeView1.Nodes.Item(1).Nodes.Item(0)
                        Calculator.SetHelpText(5, String.Empty)
                    Case Else
                        MsgBox(ResourceStrings.GetString(133205168))

                        ' Setting SelectedIndex to 0 raises SelectedIndexChanged, so
                        ' ResetOnFirstTab rebuilds the first tab's tree right after the message.
                        tabmain.SelectedIndex = 0
                End Select
            Case 3
                Select Case Calculator.ItemText15
                    Case 0, 2
                        Calculator.LabelText1 = UCase(ResourceStrings.GetString(133210242))
                        MainFormActions.PopulateTree()
                        _activeTree = treeView1
                        _activeTree.SelectedNode = treeView1.Nodes.Item(1).Nodes.Item(0)
                        Calculator.SetHelpText(6, String.Empty)
                    Case Else
                        MsgBox(ResourceStrings.GetString(133205168))

                        tabmain.SelectedIndex = 0
                End Select
            Case 2
                Select Case Calculator.ItemText15
                    Case 0, 2
                        Calculator.LabelText1 = ResourceStrings.GetString(133210607)
                        Calculator.PopulateFullTree(ResourceStrings.GetString(133210136))
                        _activeTree = treeView1
                        _activeTree.SelectedNode = treeView1.Nodes.Item(0)
                        Calculator.SetHelpText(2, String.Empty)
                    Case Else
                        MsgBox(ResourceStrings.GetString(133205168))

                        tabmain.SelectedIndex = 0
                End Select
            Case 1
                Select Case Calculator.ItemText15
                    Case 0, 1
                        Calculator.LabelText1 = ResourceStrings.GetString(133210206)
                        Calculator.PopulateTree()
                        _activeTree = treeView1
                        Rel_Node = treeView1.Nodes(0)

                        _activeTree.SelectedNode = treeView1.Nodes.Item(0).Nodes.Item(0)
                        ' Only tab 1 also passes the selected node's text to HandleSelection. Its
                        ' content therefore appears without the user clicking a node.
                        Calculator.HandleSelection(_activeTree.SelectedNode.Text, 0, 0, _activeTree)
                        Calculator.SetHelpText(3, String.Empty)
                    Case Else
                        MsgBox(ResourceStrings.GetString(133205168))
                        tabmain.SelectedIndex = 0
                End Select
            ' Tab 0 has no ItemText15 check. The same steps are repeated in ResetOnFirstTab, and
            ' both handlers can run for one switch to this tab, so the two copies must be kept in
            ' step.
            Case 0
                Calculator.LabelText1 = ResourceStrings.GetString(133210539)
                Calculator.BuildTreeView()
                Calculator.ApplyChoice(ResourceStrings.GetString(133210579))
                _activeTree = treeView1

                _activeTree.SelectedNode = treeView1.Nodes.Item(0).Nodes.Item(0)
                Calculator.SetHelpText(0, String.Empty)
            Case 5
                Select Case Calculator.ItemText15
                    Case 0, 1, 2
                        Calculator.LabelText1 = ResourceStrings.GetString(133175590)
                        Calculator.BuildMainTree()
                        _activeTree = treeView1
                        _activeTree.SelectedNode = treeView1.Nodes.Item(0).Nodes.Item(0)
                        Calculator.SetHelpText(4, String.Empty)
                    Case Else
                        MsgBox(ResourceStrings.GetString(133205168))

                        tabmain.SelectedIndex = 0
                End Select

            ' Tabs 7 and 6 rebuild their tree and set help text, but leave _activeTree and the
            ' tree selection as they were.
            Case 7
                Calculator.LabelText1 = ResourceStrings.GetString(133210327)
                Calculator.PopulateSimpleTree()
                Calculator.SetHelpText(21, String.Empty)
            Case 6
                Select Case Calculator.ItemText15
                    Case 0, 3
                        Calculator.LabelText1 = ResourceStrings.GetString(133210308)
                        Calculator.PopulateEditionTree()
                        Calculator.SetHelpText(20, String.Empty)
                    Case Else
                        MsgBox(ResourceStrings.GetString(133205168))
                        tabmain.SelectedIndex = 0
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Runs on every change of tab but acts only when the new index is 0. This also covers the
    ''' forced return to tab 0 from OnMainTabSelected.
    ''' </summary>
    Private Sub ResetOnFirstTab(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabmain.SelectedIndexChanged
        Select Case tabmain.SelectedIndex
            Case 0
                Calculator.LabelText1 = ResourceStrings.GetString(133210539)
                Calculator.BuildTreeView()
                Calculator.ApplyChoice(ResourceStrings.GetString(133210579))
                _activeTree = treeView1
                _activeTree.SelectedNode = treeView1.Nodes.Item(0).Nodes.Item(0)
                Calculator.SetHelpText(0, String.Empty)
        End Select
    End Sub

    Private Sub OnNameChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pchange.TextChanged
    End Sub

    ''' <summary>
    ''' Opens component entry only when both stream counts are positive numbers and pchange is a number. Its
    ''' text becomes Calculator.PhaseChangesLeft, the number of phase changes still to enter, which
    ''' AccumulateWeightedSum counts down.
    ''' </summary>
    Private Sub EnableComponentInputs(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles en_okay.Click

        ' Val reads only a leading number, while the array bounds below convert the whole text.
        ' IsNumeric therefore requires the whole text of the counts and of pchange to be a number,
        ' so text such as "3x" is refused here rather than failing at the ReDim.
        If IsNumeric(pstreams.Text) And IsNumeric(fstreams.Text) And IsNumeric(pchange.Text) And Val(pstreams.Text) > 0 And Val(fstreams.Text) > 0 Then

            next_comp.Enabled = True
            Calculator.PhaseChangesLeft = pchange.Text
            ' Each array gets two rows (0 and 1) and one column per stream plus index 0; three
            ' feed streams give FStreamValues(1, 3), eight elements. ReDim without Preserve
            ' discards any earlier contents.
            ReDim Calculator.FStreamValues(1, fstreams.Text)
            ReDim Calculator.PStreamValues(1, pstreams.Text)
            ReDim Calculator._transformMatrix3(1, pchange.Text)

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
            ' Disabling en_okay stops the arrays from being resized in the middle of entry. Only
            ' ResetAllInputs2 turns it back on.
            en_okay.Enabled = False
        Else
            MsgBox(ResourceStrings.GetString(133205617),
                   MsgBoxStyle.Information, Calculator.ItemText1 & ResourceStrings.GetString(133205738))
        End If


    End Sub

    Private Sub AdvanceToNextComponent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles next_comp.Click
        On Error GoTo careful


        ' A zero component count ends the click before any counter moves. Finishing a feed stream
        ' sets ncomp to 0, so the user must type the next stream's count before continuing.
        If Val(ncomp.Text) = 0 Then
            MsgBox(ResourceStrings.GetString(133204753),
                   MsgBoxStyle.OkOnly, Nothing)
            Exit Sub
        Else

            ' Calculator.ComponentsLeft counts down the components left in the current stream; it is
            ' displayed first, and a column is appended only while it is above zero. With a count
            ' of 2, the first two clicks show 2 and 1 and append two columns. The third shows 0,
            ' appends nothing and closes the stream.
            n_num_lab.Text = Calculator.ComponentsLeft

            ' These three counters advance on every accepted click, including the closing one that
            ' appends no column. EnteredRows later sets the export row count in
            ' StartProductionRun.
            Calculator.RecordIndex = Calculator.RecordIndex + 1
            Calculator.CurrentColumnIndex = Calculator.CurrentColumnIndex + 1
            Calculator.EnteredRows = Calculator.EnteredRows + 1
            If CInt(n_num_lab.Text) > 0 Then
                Call Calculator.AppendFStreamColumn()

            End If

            ' Closing a stream: if more feed streams remain, nstream moves on and the counts
            ' reset. After the last feed stream, nstream returns to 1 for the product streams and
            ' prod_comp takes over from next_comp.
            If Calculator.ComponentsLeft = 0 And Val(fstreams.Text) <> Val(nstream.Text) Then

                ' Adding 1 to the label text converts the text to a number first, so "2" becomes
                ' 3, not "21".
                nstream.Text = nstream.Text + 1

                ncomp.Text = 0

                Calculator.ComponentsLeft = ncomp.Text
                MsgBox(ResourceStrings.GetString(133204912) & Val(nstream.Text), MsgBoxStyle.OkOnly, Nothing)
                Calculator.StreamNumber = Calculator.StreamNumber + 1
                _Text5_5.Text = 0


            ElseIf Calculator.ComponentsLeft = 0 And Val(fstreams.Text) = Val(nstream.Text) Then

                next_comp.Enabled = False
                nstream.Text = 1
                Calculator.ComponentsLeft = 0
                n_num_lab.Text = Calculator.ComponentsLeft
                MsgBox(ResourceStrings.GetString(133204939) & Val(nstream.Text), MsgBoxStyle.OkOnly, Nothing)
                Label4.Text = ResourceStrings.GetString(133204964)
                prod_comp.Enabled = True
                ncomp.Text = Calculator.ComponentsLeft


            End If
            ' After a closing click the counter drops from 0 to −1, which is displayed as 0 rather
            ' than a negative count.
            Calculator.ComponentsLeft = Calculator.ComponentsLeft - 1


            If Calculator.ComponentsLeft <> -1 Then

                n_num_lab.Text = Calculator.ComponentsLeft
            Else
                n_num_lab.Text = 0
            End If
            com_name.Text = ""

            _Text5_1.Text = 1
            _Text5_2.Text = 1


        End If
        Exit Sub
careful:
        ApplicationHelper.ReportError()

    End Sub

    ''' <summary>
    ''' This is the product-side counterpart of AdvanceToNextComponent. It also advances
    ''' Calculator.NameColumn, and once the last product stream closes it moves on to phase-change
    ''' entry or writes the summary.
    ''' </summary>
    Private Sub ProduceComponent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prod_comp.Click
        On Error GoTo careful

        If Val(ncomp.Text) = 0 Then
            MsgBox(ResourceStrings.GetString(133204753), MsgBoxStyle.OkOnly, Nothing)
            Exit Sub
        Else

            n_num_lab.Text = Calculator.ComponentsLeft 'component number label


            Calculator.EnteredRows = Calculator.EnteredRows + 1
            Calculator.RecordIndex = Calculator.RecordIndex + 1
            Calculator.NameColumn = Calculator.NameColumn + 1
            Calculator.CurrentColumnIndex = Calculator.CurrentColumnIndex + 1
            If CInt(n_num_lab.Text) > 0 Then
                Call Calculator.AppendPStreamColumn()
            End If

            ' Unlike the feed side, ncomp is not reset when moving to the next product stream, so
            ' the previous count stays in the box.
            If Calculator.ComponentsLeft = 0 And Val(pstreams.Text) <> Val(nstream.Text) Then

                nstream.Text = Val(nstream.Text) + 1


                MsgBox(ResourceStrings.GetString(133204912) & Val(nstream.Text), MsgBoxStyle.OkOnly, Nothing
                       )
                _Text5_6.Text = 0

            End If ' the loop goes from component n (last one for that stream) down to zero
            ' at zero we fall through to the next statement

            com_name.Text = ""

            _Text5_1.Text = 1
            _Text5_2.Text = 1

            ' The next test depends on prod_comp being disabled here: with both buttons off, every
            ' feed and product stream has been entered.
            If Calculator.ComponentsLeft = 0 And Val(pstreams.Text) = Val(nstream.Text) Then
                prod_comp.Enabled = False

            End If
            ' With phase changes pending, the component entry controls are switched off and
            ' h_change is enabled. With none, the summary rows are written at once. A negative
            ' pchange matches neither branch.
            If Val(pchange.Text) > 0 And next_comp.Enabled = False And prod_comp.Enabled = False Then
                MsgBox(ResourceStrings.GetString(133205273) & Calculator.PhaseChangesLeft, MsgBoxStyle.OkOnly, Nothing)
                _Label7_0.Text = ResourceStrings.GetString(133204497)
                _Label8_0.Text = ResourceStrings.GetString(133204535)
                Label6.Enabled = False
                com_name.Enabled = False
                Label4.Enabled = False
                ncomp.Enabled = False
                Label11.Enabled = False
                nstream.Enabled = False
                Label38.Enabled = False
                Label39.Enabled = False
                h_change.Enabled = True

            ElseIf Val(pchange.Text) = 0 And next_comp.Enabled = False And prod_comp.Enabled = False Then
                Call Calculator.WriteSummaryRows()

            End If


            ' Same countdown as on the feed side: a closing click leaves −1, which is shown as 0.
            Calculator.ComponentsLeft = Calculator.ComponentsLeft - 1

            If Calculator.ComponentsLeft <> -1 Then

                n_num_lab.Text = Calculator.ComponentsLeft
            Else
                n_num_lab.Text = 0
            End If


        End If
        Exit Sub
careful:
        ApplicationHelper.ReportError()

    End Sub


    ''' <summary>
    ''' Each click adds the product of the two entry boxes to the running total in _Text5_7; a total
    ''' of 10 with entries 3 and 4 becomes 22. Val reads blank text as 0.
    ''' </summary>
    Private Sub AccumulateWeightedSum(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h_change.Click

        On Error GoTo careful


        _Text5_7.Text = Val(_Text5_7.Text) + Val(_Text5_2.Text) * Val(_Text5_1.Text)
        Calculator.PhaseChangeCount = Calculator.PhaseChangeCount + 1

        ' Counts down the phase changes taken from pchange. With 2, the first click reports 1
        ' left, and the second disables h_change and writes the summary rows, so the summary is
        ' written once, after the last change.
        Calculator.PhaseChangesLeft = Calculator.PhaseChangesLeft - 1
        If Calculator.PhaseChangesLeft <= 0 Then
            h_change.Enabled = False
        Else
            MsgBox(ResourceStrings.GetString(133205273) & Calculator.PhaseChangesLeft, MsgBoxStyle.OkOnly, Nothing)
        End If
        'reset the click event to enter each individual phase change.

        If h_change.Enabled = False Then

            Call Calculator.WriteSummaryRows()
        End If
        Exit Sub
careful:
        ApplicationHelper.ReportError()

    End Sub


    ''' <summary>
    ''' FirstTableRows is EnteredRows plus 8. EnteredRows starts at 1 after a reset and grows by one
    ''' per component click, so five clicks give 6 + 8 = 14. Both settings are made before
    ''' ExportGridToFile reads them.
    ''' </summary>
    Private Sub StartProductionRun(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        Calculator.FirstTableRows = Calculator.EnteredRows + 8
        Calculator.DecimalPlaces = 1
        Calculator.ExportGridToFile()

    End Sub

    ''' <summary>
    ''' Returns the form to its starting state: arrays shrink to one slot each, entry buttons go
    ''' off, labels and boxes are restored and counters reset. en_okay is re-enabled so
    ''' EnableComponentInputs can size the arrays again.
    ''' </summary>
    Private Sub ResetAllInputs2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click

        On Error GoTo careful

        ReDim Calculator.FStreamValues(1, 1)
        ReDim Calculator.PStreamValues(1, 1)
        ReDim Calculator._transformMatrix3(1, 1)
        Calculator.FStreamValues(1, 1) = 0
        Calculator.PStreamValues(1, 1) = 0
        Calculator._transformMatrix3(1, 1) = 0 'this clears the feed and product stream matrices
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
        ncomp.Text = 0 'the number of components in the stream 
        Text4.Text = 0
        Text4.Enabled = True
        _Text5_5.Text = 0
        _Text5_6.Text = 0
        _Text5_7.Text = 0
        Temp_change.Enabled = False
        Temp_change.Text = 1 'increment of temperature change

        fstreams.Text = 1 ' the total number of feed streams
        pstreams.Text = 1 'the total number of product streams
        pchange.Text = 1
        nstream.Text = 1
        ' RecordIndex and CurrentColumnIndex restart at 2; StreamNumber, EnteredRows and
        ' PhaseChangeCount restart at 1; the rest restart at 0. The component and phase-change
        ' handlers count on from these values.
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

        en_okay.Enabled = True

        Form_Grid.Rows.Clear()
        Form_Grid.Refresh()
        Exit Sub
careful:
        ' Error codes 1 to 1000 show a message and resume at the statement after the failing one.
        ' Codes 3009, 30010 and 30014 resume silently. Any other code leaves the handler without
        ' resuming.
        Select Case Err.Number
            Case 1 To 1000
                MsgBox(ResourceStrings.GetString(133205288), MsgBoxStyle.OkOnly, Nothing)
                Resume Next
            Case 3009
                Resume Next
            Case 30010
                Resume Next
            Case 30014
                Resume Next
        End Select


    End Sub
End Class
