Imports WindowsApplication4

''' <summary>
''' The balances on the main window's chemical tab, driven through MainForm.DefInstance
''' and its buttons. Every click runs with a timer that closes message boxes, so no path can
''' hang; the number of boxes it closed is returned.
''' </summary>
Public Class ChemicalBalanceTests
    Implements IDisposable

    Private shownHere As Boolean

    ' The buttons click only while their page shows; the menu command that opens the chemical
    ' tab brings it up (its trial notice is closed). A window shown here is disposed after the
    ' test, so the next use of DefInstance builds a fresh one, as later tests expect.
    Private Function Start() As MainForm
        Dim f As MainForm = MainForm.DefInstance
        If Not f.Visible Then
            MessageBoxes.Closed(Sub() f.Show())
            shownHere = True
        End If
        MessageBoxes.Closed(Sub() Menus.Leaf(f.Menu.MenuItems, ResourceStrings.cpn(133210607)).PerformClick())
        Assert.Same(f.Tabchemical, f.tabmain.SelectedTab)
        Return f
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If shownHere Then MainForm.DefInstance.Dispose()
    End Sub

    Private Shared Sub SetStreams(ByVal f As MainForm, ByVal ParamArray texts() As String)
        f._stream_info_0.Text = texts(0)
        f._stream_info_1.Text = texts(1)
        f._stream_info_2.Text = texts(2)
        f._stream_info_3.Text = texts(3)
        f._stream_info_4.Text = texts(4)
        f._stream_info_5.Text = texts(5)
    End Sub

    <Fact>
    Public Sub SplitBalanceSolvesTheMarkedProductPercentAndFillsTheThreeBlocks()
        Dim f As MainForm = Start()
        Dim marker As String = ResourceStrings.cpn(133194484)
        ' A value left from an earlier run must not leak into stream 2's block.
        SplitSolver.Split3Percent = 99
        SetStreams(f, "40", "40", "60", "20", "100", marker)
        Assert.Empty(MessageBoxes.Closed(Sub() f.dresults.PerformClick()))

        Dim g As DataGridView = f.m_dgv_MB
        Assert.Equal(28.0, SplitSolver.Split5Percent, 6)
        Assert.Equal(16.0, CDbl(g(1, 2).Value), 6)
        Assert.Equal(40.0, CDbl(g(1, 4).Value), 6)
        Assert.Equal(12.0, CDbl(g(1, 7).Value), 6)
        Assert.Equal(48.0, CDbl(g(1, 8).Value), 6)
        Assert.Equal(0.2, CDbl(g(2, 7).Value), 6)
        Assert.Equal(28.0, CDbl(g(1, 12).Value), 6)
        Assert.Equal(100.0, CDbl(g(1, 14).Value), 6)
        Assert.Equal(0.72, CDbl(g(2, 13).Value), 6)
    End Sub

    <Fact>
    Public Sub SplitBalanceWithBothFeedPercentsUnknownFillsNothing()
        Dim f As MainForm = Start()
        Dim marker As String = ResourceStrings.cpn(133194484)
        For r As Integer = 0 To f.m_dgv_MB.RowCount - 1
            f.m_dgv_MB(1, r).Value = Nothing
        Next
        SetStreams(f, "40", marker, "60", marker, "100", "30")
        MessageBoxes.Closed(Sub() f.dresults.PerformClick())
        For r As Integer = 0 To f.m_dgv_MB.RowCount - 1
            Assert.Null(f.m_dgv_MB(1, r).Value)
        Next
    End Sub

    <Fact>
    Public Sub StoichiometricBalanceFindsTheLimitingStreamAndWorksBackFromTheProduct()
        Dim f As MainForm = Start()
        f.amol.Text = "1" : f.bmol.Text = "2" : f.cmol.Text = "1"
        f.Channel1MaxText.Text = "100" : f.Channel1MaxWidthText.Text = "2" : f._aconBox.Text = "50"
        f.Channel2MaxText.Text = "120" : f.Channel2MaxWidthText.Text = "4" : f._bconBox.Text = "100"
        f.Channel3MaxText.Text = "" : f.Channel3MaxWidthText.Text = "2"
        f.mmswap.Checked = False
        Assert.Empty(MessageBoxes.Closed(Sub() f.calch.PerformClick()))
        Assert.Equal(25.0, CDbl(f._Label7_1.Text), 2)
        Assert.Equal(15.0, CDbl(f._Label7_2.Text), 2)
        Assert.Equal(15.0, CDbl(f._Label9_3.Text), 2)
        Assert.Equal(10.0, CDbl(f._Label7_3.Text), 2)
        ' B limits, so none of it is left.
        Assert.Equal(0.0, CDbl(f._Label8_3.Text), 2)

        ' The ticked swap box scales the per-width results back by the widths, then unticks.
        f.mmswap.Checked = True
        Assert.Empty(MessageBoxes.Closed(Sub() f.calch.PerformClick()))
        Assert.Equal(50.0, CDbl(f._Label7_1.Text), 2)
        Assert.Equal(120.0, CDbl(f._Label8_6.Text), 2)
        Assert.Equal(20.0, CDbl(f._Label7_3.Text), 2)
        Assert.Equal(30.0, CDbl(f._Label9_3.Text), 2)
        Assert.False(f.mmswap.Checked)

        ' Reverse: only the product stream is given; A and B are C·amol/cmol and C·bmol/cmol.
        f.cmol.Text = "2"
        f.Channel1MaxText.Text = "" : f._aconBox.Text = "50" : f._bconBox.Text = "50"
        f.Channel3MaxText.Text = "40" : f.Channel3MaxWidthText.Text = "4" : f._cconBox.Text = "50"
        Assert.Empty(MessageBoxes.Closed(Sub() f.calch.PerformClick()))
        Assert.Equal(5.0, CDbl(f._Label9_3.Text), 2)
        Assert.Equal(5.0, CDbl(f._Label7_2.Text), 2)
        Assert.Equal(10.0, CDbl(f._Label8_5.Text), 2)

        ' An empty molar ratio gets the balance's own warning.
        f.amol.Text = ""
        Assert.Equal({"Outage"}, MessageBoxes.Closed(Sub() f.calch.PerformClick()).ToArray())
    End Sub

    <Fact>
    Public Sub CompositionSheetRecordsEachComponentAndTotalsAtTheLast()
        ' A fresh window, whose OK button is not yet locked by an earlier count.
        MainForm.DefInstance.Dispose()
        Dim f As MainForm = Start()
        f.compn.Text = "2"
        ' The natural order: the count's OK lays the grid out before a mode is picked.
        Assert.Empty(MessageBoxes.Closed(Sub() f.mol_okay.PerformClick()))
        f.weights.Checked = True
        Dim rows() As String = {"A", "30", "60", "B", "20", "40"}
        For i As Integer = 0 To 3 Step 3
            f._data_1_0.Text = "100"
            f.comp_name.Text = rows(i)
            f._data_1_1.Text = rows(i + 1)
            f._data_1_2.Text = rows(i + 2)
            Assert.Empty(MessageBoxes.Closed(Sub() f.Command4.PerformClick()))
        Next

        Dim g As DataGridView = f.DataGrid
        Assert.Equal("B", g(0, 2).Value)
        Assert.Equal("TOTAL", g(0, 4).Value)
        Assert.Equal(60.0, CDbl(g(1, 1).Value), 6)
        Assert.Equal(50.0, CDbl(g(5, 1).Value), 6)
        Assert.Equal(0.5, CDbl(g(6, 2).Value), 6)
        Assert.Equal(100.0, CDbl(g(1, 4).Value), 6)
        Assert.Equal(100.0, CDbl(g(5, 4).Value), 6)
        Assert.Equal(1.0, CDbl(g(6, 4).Value), 6)
        Assert.False(f.Command4.Enabled)
    End Sub

    <Fact>
    Public Sub CompositionSheetByVolumeGivesMoleFractionsOfTheColumnFourTotal()
        MainForm.DefInstance.Dispose()
        Dim f As MainForm = Start()
        f.compn.Text = "2"
        Assert.Empty(MessageBoxes.Closed(Sub() f.mol_okay.PerformClick()))
        f.volume.Checked = True
        Dim rows() As String = {"A", "2", "50", "3", "B", "4", "50", "1"}
        For i As Integer = 0 To 4 Step 4
            f._data_1_0.Text = "100"
            f.comp_name.Text = rows(i) : f._data_1_1.Text = rows(i + 1) : f._data_1_2.Text = rows(i + 2) : f._data_1_3.Text = rows(i + 3)
            Assert.Empty(MessageBoxes.Closed(Sub() f.Command4.PerformClick()))
        Next
        ' Column 6 is column 4 over its own total: 3 of 4 and 1 of 4.
        Assert.Equal(0.75, CDbl(f.DataGrid(6, 1).Value), 6)
        Assert.Equal(0.25, CDbl(f.DataGrid(6, 2).Value), 6)
    End Sub

    <Fact>
    Public Sub StreamHeatSheetWritesEachStreamAndTheBalance()
        Dim f As MainForm = Start()
        MessageBoxes.Closed(Sub() f.Command1.PerformClick())
        ' A count with trailing letters, or an empty phase-change count, gets the message and no entry.
        f.fstreams.Text = "1x" : f.pstreams.Text = "1" : f.pchange.Text = "0"
        Assert.Single(MessageBoxes.Closed(Sub() f.en_okay.PerformClick()))
        f.fstreams.Text = "1" : f.pchange.Text = ""
        Assert.Single(MessageBoxes.Closed(Sub() f.en_okay.PerformClick()))
        Assert.False(f.next_comp.Enabled)
        f.pchange.Text = "0"
        Assert.Empty(MessageBoxes.Closed(Sub() f.en_okay.PerformClick()))

        ' A minus sign typed first into the component count is reported, not thrown.
        Assert.Single(MessageBoxes.Closed(Sub() f.ncomp.Text = "-"))

        ' Two components a side, whose products carry decimals into the totals.
        EnterComponents(f, f.next_comp, "feed", "2.5", "1.2", "3", "feed2", "1.5", "0.9", "3")
        ' The closing click of the last feed stream tells the user so and hands over to prod_comp.
        Assert.Equal(1, MessageBoxes.Closed(Sub() f.next_comp.PerformClick()).Count)
        Assert.True(f.prod_comp.Enabled)

        EnterComponents(f, f.prod_comp, "product", "4", "1.1", "2.5", "product2", "0.35", "2", "3")
        MessageBoxes.Closed(Sub() f.prod_comp.PerformClick())

        Dim g As DataGridView = f.GetForm_Grid()
        Assert.Equal("feed", g(0, 2).Value)
        Assert.Equal(9.0, CDbl(g(1, 2).Value), 6)
        Assert.Equal("product2", g(0, 7).Value)
        Assert.Equal(2.1, CDbl(g(2, 7).Value), 6)
        Assert.Equal(13.05, CDbl(g(1, 11).Value), 6)
        Assert.Equal(13.1, CDbl(g(1, 13).Value), 6)
        Assert.Equal(0.05, CDbl(g(1, 15).Value), 6)
    End Sub

    ' Types each component's name and three factors into the stream sheet and clicks its button.
    Private Shared Sub EnterComponents(ByVal f As MainForm, ByVal button As Button, ByVal ParamArray texts() As String)
        f.ncomp.Text = CStr(texts.Length \ 4)
        For i As Integer = 0 To texts.Length - 1 Step 4
            f.com_name.Text = texts(i) : f._Text5_1.Text = texts(i + 1) : f._Text5_2.Text = texts(i + 2) : f.Temp_change.Text = texts(i + 3)
            Assert.Empty(MessageBoxes.Closed(Sub() button.PerformClick()))
        Next
    End Sub

    <Fact>
    Public Sub StreamHeatSheetTakesItsFirstEntryOnAFreshWindow()
        ' No reset first: the boxes start with the counts and totals that the reset restores.
        MainForm.DefInstance.Dispose()
        Dim f As MainForm = Start()
        Assert.Empty(MessageBoxes.Closed(Sub() f.en_okay.PerformClick()))
        f.ncomp.Text = "1"
        f.com_name.Text = "feed" : f._Text5_1.Text = "2" : f._Text5_2.Text = "3" : f.Temp_change.Text = "4"
        Assert.Empty(MessageBoxes.Closed(Sub() f.next_comp.PerformClick()))
        Dim g As DataGridView = f.GetForm_Grid()
        Assert.Equal("feed", g(0, Calculator.RecordIndex - 1).Value)
        Assert.Equal(24.0, CDbl(g(1, Calculator.RecordIndex - 1).Value), 6)
    End Sub

    <Fact>
    Public Sub DistillationCountsRectifyingAndStrippingStagesWithTheirOwnVolatility()
        Dim f As MainForm = Start()
        f.R_flux.Text = "2" : f.tops_text.Text = "0.95" : f.f_text.Text = "0.5" : f.bots_text.Text = "0.05"
        f.RelativeVolumeBox.Text = "2.5" : f.rel_strip.Text = "3"
        Assert.Empty(MessageBoxes.Closed(Sub() f.Command5.PerformClick()))
        Assert.Equal(4.83, CDbl(f.Rect_num.Text), 2)
        Assert.Equal(4.17, CDbl(f.strip_num.Text), 2)
    End Sub

End Class
