Imports ZedGraph

Partial Module GraphPlotter

    ''' <summary>
    ''' Draws preset chart number index (0-5) on the given control: 0 a line, 1 bars, 2 a pie,
    ''' 3 sticks, 4 high-low bars and 5 bars with a line over the same sample values. The chart
    ''' replaces what the pane held, and its title is the caption of the matching group-0 tree entry.
    ''' </summary>
    Public Sub cpe(ByVal zgc As ZedGraphControl, ByVal index As Integer)
        Dim pane As GraphPane = zgc.GraphPane
        Dim captions() As Integer = {133326712, 133326696, 133326733, 133326770, 133326761, 133188539}
        Dim colours() As System.Drawing.Color = {System.Drawing.Color.SteelBlue, System.Drawing.Color.IndianRed, System.Drawing.Color.SeaGreen, System.Drawing.Color.Goldenrod, System.Drawing.Color.MediumPurple, System.Drawing.Color.Coral}
        Dim sample As New PointPairList
        Dim i As Integer

        CurrentMode = index
        SampleData = New Double() {3, 5, 2, 6, 4, 7}
        For i = 0 To SampleData.Length - 1
            sample.Add(i + 1, SampleData(i), 0)
        Next

        pane.GraphObjList.Clear()
        pane.CurveList.Clear()
        PendingItems.Clear()
        pane.Title.Text = ResourceStrings.GetString(captions(CurrentMode))
        pane.XAxis.Title.Text = String.Empty
        pane.YAxis.Title.Text = String.Empty

        Select Case CurrentMode
            Case 0
                PendingItems.Add(pane.AddCurve(String.Empty, sample, colours(0), SymbolType.Circle))
            Case 1
                PendingItems.Add(pane.AddBar(String.Empty, sample, colours(1)))
            Case 2
                For i = 0 To SampleData.Length - 1
                    PendingItems.Add(pane.AddPieSlice(SampleData(i), colours(i), System.Drawing.Color.White, 45.0F, 0, CStr(SampleData(i))))
                Next
            Case 3
                PendingItems.Add(pane.AddStick(String.Empty, sample, colours(3)))
            Case 4
                PendingItems.Add(pane.AddHiLowBar(String.Empty, sample, colours(4)))
            Case 5
                PendingItems.Add(pane.AddBar(String.Empty, sample, colours(5)))
                PendingItems.Add(pane.AddCurve(String.Empty, sample, colours(0), SymbolType.Diamond))
        End Select

        ' As in PlotFunction, a pie is drawn without axes and every other chart with them.
        pane.XAxis.IsVisible = (CurrentMode <> 2)
        pane.YAxis.IsVisible = (CurrentMode <> 2)
        pane.AxisChange()
        zgc.Refresh()
    End Sub

End Module
