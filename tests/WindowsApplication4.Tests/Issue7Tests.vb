Imports WindowsApplication4

Public Class Issue7Tests

    ' Puts the catalogue on the main window as tab 1 does, selects leaf (root, leaf) of the tree,
    ' fills boxes 01.. with the given values (box10 keeps the marker from ResetMainForm, unless
    ' markBox names another box) and clicks the panel's calculate button. The results dialog is
    ' read and closed by its own button from a timer. Returns the answer text and the unknown's
    ' caption.
    Private Shared Function Solve(ByVal root As Integer, ByVal leaf As Integer, ByVal markBox As Integer, ByVal ParamArray values() As Double) As String()
        Dim form As MainForm = MainForm.DefInstance
        form.Show()
        form.tabmain.SelectedIndex = 1
        Calculator.LabelText1 = ResourceStrings.GetString(133210206)
        Calculator.PopulateTree()
        ' SetPictureImages loads the leaf's picture from the program folder; the pictures ship
        ' outside this source, so the test provides a blank one under each name these leaves use.
        For Each id As Integer In New Integer() {133226529, 133288248, 133291938}
            Dim path As String = Application.StartupPath & ResourceStrings.cpn(133249634) & ResourceStrings.cpn(id)
            If Not IO.File.Exists(path) Then
                Using bmp As New Drawing.Bitmap(1, 1)
                    bmp.Save(path)
                End Using
            End If
        Next
        form.treeView1.SelectedNode = form.treeView1.Nodes(root).Nodes(leaf)
        Dim boxes() As TextBox = {form.GetInputBox10(), form.GetInputBox01(), form.GetInputBox02(), form.GetInputBox03(), form.GetInputBox04(), form.GetInputBox05()}
        For i As Integer = 0 To values.Length - 1
            boxes(i + 1).Text = CStr(values(i))
        Next
        If markBox <> 0 Then
            boxes(0).Text = boxes(markBox).Text
            boxes(markBox).Text = ResourceStrings.cpn(133194484)
        End If
        Dim result() As String = {Nothing, Nothing}
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   result(0) = frmsolutions.DefInstance.GetAnswerPrs7Label().Text
                                   result(1) = frmsolutions.DefInstance.lab_ans_1.Text
                                   frmsolutions.DefInstance.btn_sol.PerformClick()
                               End Sub
        timer.Start()
        form.GetActionButton01().PerformClick()
        timer.Dispose()
        Return result
    End Function

    <Fact>
    Public Sub LeafOfRoot12CaptionsAndSolves()
        ' Leaf 1 is SetStepLabels 1 and formula 37: box10 = b1·b2/(b1 + b2).
        Dim r() As String = Solve(12, 0, 0, 2, 3)
        Assert.Equal(ResourceStrings.GetString(133304110), MainForm.DefInstance.GetLabel102().Text)
        Assert.Equal("1.2", r(0))
        Assert.Equal(MainForm.DefInstance.GetLabel102().Text, r(1))
    End Sub

End Class
