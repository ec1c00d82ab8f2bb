Imports WindowsApplication4

Public Class FormulaCatalogueTests
    Implements IDisposable

    ' Each test starts on a fresh main window and leaves a fresh, unshown one behind.
    Public Sub Dispose() Implements IDisposable.Dispose
        MainForm.DefInstance.Dispose()
    End Sub

    ' Opens the catalogue from its menu command, selects leaf (root, leaf) of the tree,
    ' fills boxes 01.. with the given values (box10 keeps the marker from ResetMainForm, unless
    ' markBox names another box) and clicks the panel's calculate button. The results dialog is
    ' read and closed by its own button from a timer, which also closes any other modal box (an
    ' error report) so that no test waits. Returns the answer text and the unknown's caption.
    Private Shared Function Solve(ByVal root As Integer, ByVal leaf As Integer, ByVal markBox As Integer, ByVal values As String) As String()
        Dim result() As String = {Nothing, Nothing}
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                       If TypeOf f Is frmsolutions Then
                                           result(0) = frmsolutions.DefInstance.GetAnswerPrs7Label().Text
                                           result(1) = frmsolutions.DefInstance.lab_ans_1.Text
                                           frmsolutions.DefInstance.btn_sol.PerformClick()
                                       ElseIf f.Modal Then
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        MainForm.DefInstance.Dispose()
        Dim form As MainForm = MainForm.DefInstance
        form.Show()
        ' SetPictureImages loads the leaf's picture from the program folder; the pictures ship
        ' outside this source, so the test provides a blank one under each name these leaves use.
        For Each id As Integer In New Integer() {133226529, 133288248, 133291938, 133290236}
            Dim path As String = Application.StartupPath & ResourceStrings.cpn(133249634) & ResourceStrings.cpn(id)
            If Not IO.File.Exists(path) Then
                Using bmp As New Drawing.Bitmap(1, 1)
                    bmp.Save(path)
                End Using
            End If
        Next
        ' The catalogue's menu command (its trial notice is closed by the timer).
        form.MenuItem11.PerformClick()
        form.treeView1.SelectedNode = form.treeView1.Nodes(root).Nodes(leaf)
        Dim boxes() As TextBox = {form.GetInputBox10(), form.GetInputBox01(), form.GetInputBox02(), form.GetInputBox03(), form.GetInputBox04(), form.GetInputBox05()}
        Dim parts() As String = values.Split(" "c)
        For i As Integer = 0 To parts.Length - 1
            boxes(i + 1).Text = CStr(Val(parts(i)))
        Next
        If markBox <> 0 Then
            boxes(0).Text = boxes(markBox).Text
            boxes(markBox).Text = ResourceStrings.cpn(133194484)
        End If
        form.GetActionButton01().PerformClick()
        timer.Dispose()
        Return result
    End Function

    <Theory>
    <InlineData(12, 0, 133304110, "1.2", "2 3")>
    <InlineData(13, 25, 133313040, "2", "6 3")>
    <InlineData(14, 0, 133269919, "7", "1 2 3")>
    <InlineData(15, 7, 133291981, "8", "6 4 3")>
    Public Sub LeafShowsItsCaptionsAndSolvesTheMarkedBox(ByVal root As Integer, ByVal leaf As Integer, ByVal captionId As Integer, ByVal answer As String, ByVal values As String)
        ' One leaf per labeler and solver: SetStepLabels 1 with CalculateFormula 37 (b1·b2/(b1 + b2)),
        ' ShowPreset 26 with CalculateInverse 75 (v1/v2), ApplyLayout 1 with SolveFormula 114
        ' (v2 + v3·v4), and SetStepState 9 (after the skipped step 7) with ComputeResult 167 (x2·x3/x4).
        Dim r() As String = Solve(root, leaf, 0, values)
        Assert.Equal(ResourceStrings.cpn(captionId), MainForm.DefInstance.GetLabel102().Text)
        Assert.Equal(answer, r(0))
        Assert.Equal(ResourceStrings.cpn(captionId), r(1))
        ' Every box the labeler shows lies inside the equations panel, where it can be typed in.
        Dim panel As Panel = MainForm.DefInstance.panel_equations
        For Each box As TextBox In panel.Controls.OfType(Of TextBox)().Where(Function(b) b.Visible)
            Assert.True(panel.ClientRectangle.Contains(box.Bounds), box.Name)
        Next
    End Sub

    <Fact>
    Public Sub InverseUndoesItsForwardProduct()
        ' ApplyLayout 66 with SolveFormula 276: box10 = box01·box02, so 3 = box01·0.5 gives 6.
        Dim r() As String = Solve(14, 56, 1, "3 0.5")
        Assert.Equal("6", r(0))
        Assert.Equal(ResourceStrings.cpn(133290282), r(1))
    End Sub

End Class
