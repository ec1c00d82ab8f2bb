' Every test builds a fresh, shown window with Main2 and picks a stage with SelectNode. Before
' clicking a button that opens a dialog, it arms WhenShown, because PerformClick does not return
' until ShowDialog ends and the timer's ticks run inside that modal loop. Results are read from
' labels or, through Calculate, from frmsolutions, and are checked with Near. xUnit makes a new
' class instance per test and calls Dispose after it, which disposes the window Main2 kept in
' _form.
Imports WindowsApplication4

' Property-estimation stages on main tab 2: a tree node lays out the stage panel, an action button
' opens its dialog, the dialog's own button writes its total into a result slot, and the
' calculate button shows the answers in frmsolutions. Dialogs are modal, so a Timer drives them
' while ShowDialog runs.
Public Class PropertyEstimationTests
    Implements IDisposable

    ''' <summary>
    ''' Set only by Main2, so Dispose releases this window and not whatever DefInstance returns
    ''' later.
    ''' </summary>
    Private _form As MainForm

    ' The main window is shown (its buttons and tree act only then) and is disposed after each
    ' test, so the next user of MainForm.DefInstance gets a fresh one.
    Private Function Main2() As MainForm
        ' A window another test has shown would dispatch tree clicks under its own mode.
        If MainForm.DefInstance.IsHandleCreated Then MainForm.DefInstance.Dispose()
        _form = MainForm.DefInstance
        ' What tab 2's click runs once its edition check has passed (that check is left to the
        ' program's start): the mode and the full tree.
        Calculator.LabelText1 = ResourceStrings.GetString(133210607)
        Calculator.PopulateFullTree(ResourceStrings.GetString(133210136))
        _form.tabmain.SelectedIndex = 2
        _form.Show()
        Return _form
    End Function

    ''' <summary>
    ''' _form is Nothing only when Main2 never ran for this test instance.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If _form IsNot Nothing Then _form.Dispose()
    End Sub

    ' Selects the full-tree node whose caption is the id the dispatcher tests. The tree captions of
    ' stages 1, 3, 4, 6 and 7 are hidden ids that code cannot pair with their cases, so for those
    ' the node carrying the tested id is added first.
    Private Shared Sub SelectNode(ByVal f As MainForm, ByVal id As Integer)
        Dim text As String = ResourceStrings.cpn(id)
        Dim found As TreeNode = Nothing
        ' Only root nodes are searched, and there is no early exit, so a caption that occurs twice
        ' resolves to the last such root.
        For Each n As TreeNode In f.treeView1.Nodes
            If n.Text = text Then found = n
        Next
        If found Is Nothing Then
            found = New TreeNode(text)
            f.treeView1.Nodes.Add(found)
        End If
        ' The assertions that follow in each test check the layout this selection produces, such
        ' as an action button's caption or a visible group box.
        f.treeView1.SelectedNode = found
    End Sub

    ' Runs act on the form once it is shown modally, then makes sure it is closed.
    Private Shared Sub WhenShown(Of T As Form)(ByVal getForm As Func(Of T), ByVal act As Action(Of T))
        ' Polls every 50 ms, and with the 100-tick limit below it gives up after about 5 seconds
        ' (101 ticks × 50 ms) if the form never becomes visible.
        Dim tm As New Timer With {.Interval = 50}
        Dim tries As Integer = 0
        AddHandler tm.Tick, Sub()
                                tries += 1
                                ' getForm is called on every tick rather than once, so the form
                                ' acted on is whatever the accessor returns at the moment it
                                ' shows.
                                Dim d As T = getForm()
                                If d.Visible Then
                                    tm.Stop()
                                    ' Any exception from act is dropped so the close below still
                                    ' runs and ShowDialog returns; a failed act shows up only as
                                    ' wrong values in the test's later assertions.
                                    Try
                                        act(d)
                                    Catch
                                    End Try
                                    ' Closing ends ShowDialog, which lets the PerformClick that
                                    ' opened the dialog return to the test.
                                    If d.Visible Then d.Close()
                                ElseIf tries > 100 Then
                                    tm.Stop()
                                End If
                            End Sub
        tm.Start()
    End Sub

    ' Clicks the calculate control and returns the value column of frmsolutions (rows 1 to 3).
    Private Shared Function Calculate(ByVal button As Button) As String()
        ' Three slots, indexes 0 to 2; a slot left Nothing because frmsolutions never showed
        ' converts to 0, and Near then fails on it.
        Dim answers(2) As String
        Dim s As frmsolutions = frmsolutions.DefInstance
        ' Armed before the click below; the lambda fills answers inside the modal loop, so they
        ' are set by the time button.PerformClick returns.
        WhenShown(Function() frmsolutions.DefInstance, Sub(d As frmsolutions)
                                                           answers(0) = d.lab_ans_prs_7.Text
                                                           answers(1) = d.lab_ans_prs_8.Text
                                                           answers(2) = d.lab_ans_prs_9.Text
                                                           ' btn_sol is pressed only after the three labels are
                                                           ' read; if the window is still visible afterwards,
                                                           ' WhenShown closes it.
                                                           d.btn_sol.PerformClick()
                                                       End Sub)
        button.PerformClick()
        Return answers
    End Function

    Private Shared Sub Near(ByVal expected As Double, ByVal text As String)
        ' Relative check within one part in a million: for expected 0.26 and text "0.2600001",
        ' 0.2600001 / 0.26 − 1 ≈ 3.8e-7, which passes. Expected must not be zero, since the ratio
        ' is then infinite or NaN and the assertion fails.
        Assert.True(Math.Abs(CDbl(text) / expected - 1) < 0.000001, expected & " <> " & text)
    End Sub

    <Fact>
    Public Sub Stage1ThreeTotalsFeedTheThreeAnswers()
        Dim f As MainForm = Main2()
        ' A nonzero value here lets the next assertions show that selecting the stage resets
        ' Label10 to 0.
        f.Label10.Text = "7"
        SelectNode(f, 133214147)
        Assert.Equal(ResourceStrings.cpn(133202127), f.ActionButton09.Text)
        Assert.Equal("0", f.Label10.Text)
        Dim c As CalculatorForm4 = CalculatorForm4.GetInstance()
        ' Armed before ActionButton09 is clicked; that click blocks until the timer has filled the
        ' dialog and it is closed.
        WhenShown(Function() CalculatorForm4.GetInstance(), Sub(d As CalculatorForm4)
                                                                d.InputBox0.Text = "10"
                                                                d.InputBox2.Text = "5"
                                                                d.CalculateButton.PerformClick()
                                                            End Sub)
        f.ActionButton09.PerformClick()
        ' The dialog's results land in these three labels, which together with InputBox12 and
        ' InputBox11 feed the three answers checked below.
        Near(0.26, f.Label27.Text)
        Near(3.32, f.Label312.Text)
        Near(0.805, f.Label07.Text)
        f.InputBox12.Text = "500"
        f.InputBox11.Text = "40"
        Dim a As String() = Calculate(f.BtnApply)
        Near(658.414537792994, a(0))
        Near(2.98605512257756, a(1))
        Near(0.845, a(2))
    End Sub

    <Fact>
    Public Sub Stage2WeightedTotalGoesToTheSecondSlot()
        Dim f As MainForm = Main2()
        SelectNode(f, 133213727)
        Assert.Equal(ResourceStrings.cpn(133205843), f.ActionButton08.Text)
        Dim c As CalculatorForm3 = CalculatorForm3.GetDefaultInstance()
        ' Same pattern: answered before ActionButton08's click returns, with the weighted total
        ' then read through GetInitialYValue.
        WhenShown(Function() CalculatorForm3.GetDefaultInstance(), Sub(d As CalculatorForm3)
                                                                       d.ValueInput0.Text = "1.5"
                                                                       d.ValueInput14.Text = "2"
                                                                       d.CalculateButton.PerformClick()
                                                                   End Sub)
        f.ActionButton08.PerformClick()
        Near(0.0204, f.GetInitialYValue().Text)
        f.InputBox12.Text = "2"
        f.InputBox11.Text = "18"
        f.TextBox02.Text = "298"
        f.TextBox01.Text = "1"
        Near(2.16714228502299E-09, Calculate(f.BtnApply)(0))
    End Sub

    <Fact>
    Public Sub Stage3WeightCalculatorForm2WritesOneSlotPerMode()
        Dim f As MainForm = Main2()
        SelectNode(f, 133213751)
        Dim c As WeightCalculatorForm2 = WeightCalculatorForm2.GetInstance()
        ' The same dialog serves both slots: this first run fills only WeightInput0 and belongs to
        ' ActionButton09, whose result Label27 shows.
        WhenShown(Function() WeightCalculatorForm2.GetInstance(), Sub(d As WeightCalculatorForm2)
                                                                      d.WeightInput0.Text = "2"
                                                                      d.WeightInput1.Text = ""
                                                                      d.CalculateButton.PerformClick()
                                                                  End Sub)
        f.ActionButton09.PerformClick()
        ' A second WhenShown is needed because the first timer stopped after answering; this run
        ' fills only WeightInput1, and its total reaches the second slot.
        WhenShown(Function() WeightCalculatorForm2.GetInstance(), Sub(d As WeightCalculatorForm2)
                                                                      d.WeightInput0.Text = ""
                                                                      d.WeightInput1.Text = "1"
                                                                      d.CalculateButton.PerformClick()
                                                                  End Sub)
        f.ActionButton08.PerformClick()
        Near(33, f.Label27.Text)
        Near(1.98, f.GetInitialYValue().Text)
        f.InputBox12.Text = "2"
        f.InputBox11.Text = "32"
        f.TextBox02.Text = "1"
        f.TextBox01.Text = "300"
        Near(0.0000801531005461401, Calculate(f.BtnApply)(0))
    End Sub

    <Fact>
    Public Sub Stage4SumsTheDialogTotalsWithTheInputs()
        Dim f As MainForm = Main2()
        SelectNode(f, 133213776)
        Dim c As ConverterForm = ConverterForm.GetInstance()
        Dim e As EstimateForm = EstimateForm.DefaultInstance
        ' Two dialogs, each armed just before its own button: ConverterForm for ActionButton08 and
        ' EstimateForm for ActionButton04.
        WhenShown(Function() ConverterForm.GetInstance(), Sub(d As ConverterForm)
                                                              d.FirstInputBox.Text = "2"
                                                              d.SecondInputBox.Text = "1"
                                                              d.CalculateButton.PerformClick()
                                                          End Sub)
        f.ActionButton08.PerformClick()
        WhenShown(Function() EstimateForm.DefaultInstance, Sub(d As EstimateForm)
                                                               d.FirstQuantityBox.Text = "1"
                                                               d.CalculateButton.PerformClick()
                                                           End Sub)
        f.ActionButton04.PerformClick()
        Near(59.03, f.GetInitialYValue().Text)
        Near(44.8, f.Label33.Text)
        f.InputBox12.Text = "2"
        f.InputBox11.Text = "10"
        Near(56.915, Calculate(f.BtnApply)(0))
    End Sub

    <Fact>
    Public Sub Stage5ScoreFeedsTheViscosity()
        Dim f As MainForm = Main2()
        SelectNode(f, 133213899)
        Dim c As ScoreForm = ScoreForm.GetInstance()
        ' ScoreForm is answered through _am_1 and Command1, and its score shows in Label27 once
        ' ActionButton09's click returns.
        WhenShown(Function() ScoreForm.GetInstance(), Sub(d As ScoreForm)
                                                          d._am_1.Text = "2"
                                                          d.Command1.PerformClick()
                                                      End Sub)
        f.ActionButton09.PerformClick()
        Near(59.4, f.Label27.Text)
        f.InputBox12.Text = "100"
        f.InputBox11.Text = "800"
        Near(0.100869555082317, Calculate(f.BtnApply)(0))
    End Sub

    <Fact>
    Public Sub Stage6CalculatesFromItsThreeBoxes()
        Dim f As MainForm = Main2()
        SelectNode(f, 133213932)
        ' Stage 6 hides the action button, so no dialog is involved and only the three boxes feed
        ' the result.
        Assert.False(f.ActionButton09.Visible)
        f.InputBox12.Text = "2"
        f.InputBox11.Text = "2"
        f.TextBox02.Text = "1000"
        Near(0.0712, Calculate(f.BtnApply)(0))
    End Sub

    <Fact>
    Public Sub Stage7CalculatesFromItsThreeBoxes()
        Dim f As MainForm = Main2()
        SelectNode(f, 133213464)
        f.InputBox12.Text = "2"
        f.InputBox11.Text = "1"
        f.TextBox02.Text = "8"
        Near(4.6, Calculate(f.BtnApply)(0))
    End Sub

    <Fact>
    Public Sub ParachorPanelGivesParachorAndSurfaceTension()
        Dim f As MainForm = Main2()
        SelectNode(f, 133213590)
        Assert.True(f.GroupBox01.Visible)
        f.Tbox1.Text = "2"
        f.Tbox2.Text = "1"
        f.TextBox06.Text = "267"
        f.TextBox07.Text = "100"
        f.TextBox08.Text = "0"
        ' Here Button02 rather than BtnApply opens frmsolutions, and the first two rows are
        ' compared.
        Dim a As String() = Calculate(f.Button02)
        Near(26.7, a(0))
        Near(0.00000001, a(1))
    End Sub

End Class
