' Drives the graph tab of the shared main window through its own controls and checks what lands on
' ZedGraphControl2's pane: keypad expressions, coefficient leaves, typed points, pie slices and
' presets. Every test that uses the window calls OpenGraphs first, which runs the graph menu
' command, shows the window if needed and clears the pane. Dispose closes a window shown here, so
' DefInstance is rebuilt for the next test. MessageBoxes.Closed closes any message box, and its
' list is asserted empty where none is expected.
Imports System.Collections.Generic
Imports System.Linq
Imports WindowsApplication4
Imports ZedGraph

''' <summary>
''' The keypad plotter, graph-tab function leaves, typed points, pie and presets on
''' ZedGraphControl2, reached through the graph menu command as a user reaches them.
''' </summary>
Public Class GraphTests
    Implements IDisposable

    ''' <summary>
    ''' Set only when OpenGraphs showed the window itself, so Dispose leaves alone a window that was
    ''' already visible.
    ''' </summary>
    Private shownHere As MainForm

    ''' <summary>A window these tests showed is closed again, so later tests find it as it was.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If shownHere IsNot Nothing Then shownHere.Dispose()
    End Sub

    Private Function OpenGraphs() As MainForm
        Dim f As MainForm = MainForm.DefInstance
        Dim graphs = Menus.Leaf(f.Menu.MenuItems, ResourceStrings.cpn(133175727))
        ' The graph command runs before the window is first shown, so the tree selection that
        ' showing it replays is a graph-tree one.
        graphs.PerformClick()
        ' The window is shown once; later calls find it visible and leave shownHere unset.
        If Not f.Visible Then
            f.Show()
            shownHere = f
        End If
        ' The second click runs the command on the shown window. Cancel then empties the pane and
        ' the keypad readout, as the first test checks, so each test starts with no curves.
        graphs.PerformClick()
        f.Cancel.PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' Plots append, so the newest curve is the last entry in CurveList.
    ''' </summary>
    Private Shared Function LastCurve(ByVal f As MainForm) As CurveItem
        Dim list = f.ZedGraphControl2.GraphPane.CurveList
        Return list(list.Count - 1)
    End Function

    <Fact>
    Public Sub KeypadExpressionPlotsOverTheRangeAndCancelClears()
        Dim f As MainForm = OpenGraphs()
        ' The caller's culture is restored in Finally, so the German culture cannot leak into
        ' later tests even when the plot fails.
        Dim saved = Threading.Thread.CurrentThread.CurrentCulture
        ' A comma-decimal culture, negative x, and x passing near zero in exponent form (-1.39E-16).
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            f.MinXAxis.Value = -1D
            f.MaxXAxis.Value = 1D
            f.NumStep.Value = 0.1D
            f.RichTxtReadout.Text = "X^2+"
            ' The caret at 4 sits after the plus sign, where Btn3 inserts its digit, giving X^2+3.
            f.RichTxtReadout.SelectionStart = 4
            f.Btn3.PerformClick()
            Assert.Equal("X^2+3", f.RichTxtReadout.Text)
            Assert.Empty(MessageBoxes.Closed(Sub() f.BtnPlotGraph.PerformClick()))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = saved
        End Try

        ' From −1 to 1 by 0.1 there are 20 steps, so at least 20 points are required, each lying
        ' on y = x² + 3.
        Dim pts = LastCurve(f).Points
        Assert.True(pts.Count >= 20)
        For i As Integer = 0 To pts.Count - 1
            Assert.Equal(pts(i).X * pts(i).X + 3, pts(i).Y, 9)
        Next
        ' Index 10 is x = −1 + 10·0.1 = 0, where y = 3.
        Assert.Equal(3.0, pts(10).Y, 9)
        ' The graph lies in the panel that the plot refreshes, so the curve shows at once.
        Assert.Same(f.PanelGraphs, f.ZedGraphControl2.Parent)
        Assert.True(f.PanelGraphs.ClientRectangle.Contains(f.ZedGraphControl2.Bounds))

        ' Cancel must remove every curve and empty the readout.
        f.Cancel.PerformClick()
        Assert.Equal(0, f.ZedGraphControl2.GraphPane.CurveList.Count)
        Assert.Equal(String.Empty, f.RichTxtReadout.Text)
    End Sub

    <Fact>
    Public Sub FunctionTokenAfterAnOperatorIsAccepted()
        Dim total As Double
        Dim ok As Boolean
        ' Evaluate must take COS straight after a plus sign, raise no message box and report
        ' success.
        Assert.Empty(MessageBoxes.Closed(Sub() ok = Calculator.Evaluate("X+COS(X)", total, 0, Nothing, Nothing, 2)))
        Assert.True(ok)
    End Sub

    <Fact>
    Public Sub FunctionLeafPlotsItsCurveFromTheCoefficients()
        Dim f As MainForm = OpenGraphs()
        ' The fourth leaf under the graph root shows four coefficient boxes and hides the fifth.
        Dim cubic = f.treeView1.Nodes(1).Nodes(3)
        f.treeView1.SelectedNode = cubic
        Assert.Equal(cubic.Text, f.LbGraphEq.Text)
        Assert.True(f.NNum4.Visible)
        Assert.False(f.NNum5.Visible)

        ' With 1, 0, −1, 0 over x = 0, 1, 2, the expected values of 0 and 6 at x = 1 and 2 match
        ' x³ − x.
        f.NNum1.Value = 1D : f.NNum2.Value = 0D : f.NNum3.Value = -1D : f.NNum4.Value = 0D
        f.MinXAxis.Value = 0D : f.MaxXAxis.Value = 2D : f.NumStep.Value = 1D
        f.TxtGrTitle.Text = "T"
        f.CmbMarkers.SelectedIndex = 0
        ' Apply runs twice, the second time after switching to tab 0. Two curves result, and the
        ' newer one must not carry over the first one's points.
        Assert.Empty(MessageBoxes.Closed(Sub()
                               f.BtnApplyGraph.PerformClick()
                               f.TabGrpControl.SelectTab(0)
                               f.BtnApplyGraph.PerformClick()
                           End Sub))

        ' Each plot keeps its own points: the second curve holds three, not six.
        Assert.Equal(2, f.ZedGraphControl2.GraphPane.CurveList.Count)
        Dim curve = CType(LastCurve(f), LineItem)
        Assert.Equal(3, curve.Points.Count)
        Assert.Equal(0.0, curve.Points(1).Y, 9)
        Assert.Equal(6.0, curve.Points(2).Y, 9)
        Assert.Equal("T", f.ZedGraphControl2.GraphPane.Title.Text)
        ' The curve takes its colour from Label47 and square markers from marker choice 0.
        Assert.Equal(f.Label47.BackColor.ToArgb(), curve.Color.ToArgb())
        Assert.Equal(SymbolType.Square, curve.Symbol.Type)
    End Sub

    <Fact>
    Public Sub TypedPointsPlotOnce()
        Dim f As MainForm = OpenGraphs()
        f.treeView1.SelectedNode = f.treeView1.Nodes(1).Nodes(2)
        Dim mark = ResourceStrings.cpn(133209072)
        ' The typed text mixes numbers with the marker text. The click must turn it into exactly
        ' two points, plotted once, the second with y = 4.
        f.TxtGraphData.Text = "1,2," & mark & "^3,4," & mark
        Assert.Empty(MessageBoxes.Closed(Sub() f.Button6.PerformClick()))

        Dim pts = LastCurve(f).Points
        Assert.Equal(2, pts.Count)
        Assert.Equal(4.0, pts(1).Y, 9)
    End Sub

    <Fact>
    Public Sub PieChartDrawsItsSlicesFromTheGrid()
        Dim f As MainForm = OpenGraphs()
        f.TabGrpControl.SelectTab(f.TabPieChart)
        f.DataGridView61.Rows.Clear()
        ' Rows of 30 and 70 must become two pie slices, the second keeping 70, with no line curve
        ' left on the pane.
        f.DataGridView61.Rows.Add(30.0, Drawing.Color.Red, Drawing.Color.White, 0.0F, 0.0, "a")
        f.DataGridView61.Rows.Add(70.0, Drawing.Color.Blue, Drawing.Color.White, 0.0F, 0.1, "b")
        Assert.Empty(MessageBoxes.Closed(Sub() f.BtnPieChart.PerformClick()))

        Dim slices = f.ZedGraphControl2.GraphPane.CurveList.Where(Function(c) c.IsPie).Cast(Of PieItem)().ToList()
        Assert.Equal(2, slices.Count)
        Assert.Equal(70.0, slices(1).Value, 9)
        Assert.False(f.ZedGraphControl2.GraphPane.CurveList.Any(Function(c) c.IsLine))
    End Sub

    <Fact>
    Public Sub PresetLeafDrawsItsChart()
        Dim f As MainForm = OpenGraphs()
        ' A preset leaf under the first root draws one bar curve and sets the pane title from the
        ' string table.
        f.treeView1.SelectedNode = f.treeView1.Nodes(0).Nodes(1)
        Dim pane = f.ZedGraphControl2.GraphPane
        Assert.Equal(1, pane.CurveList.Count)
        Assert.True(pane.CurveList(0).IsBar)
        Assert.Equal(ResourceStrings.GetString(133326696), pane.Title.Text)
    End Sub

End Class
