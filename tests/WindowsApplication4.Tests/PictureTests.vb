Imports WindowsApplication4

Public Class PictureTests

    ' Answers the open-bitmap dialog with the test's picture, and closes any other modal window.
    Private WithEvents closer As New Timer With {.Interval = 100}
    Private picture As String

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs) Handles closer.Tick
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If Not open.Modal Then Continue For
            For Each c As Control In open.Controls
                If TypeOf c Is ComboBox AndAlso c.GetType() Is GetType(ComboBox) Then c.Text = picture
            Next
            For Each c As Control In open.Controls
                If TypeOf c Is Button AndAlso c.Text = "Open" Then CType(c, Button).PerformClick()
            Next
            If Not open.Controls.OfType(Of Button).Any(Function(b) b.Text = "Open") Then open.Close()
        Next
    End Sub

    <Fact>
    Public Sub ShowsZoomsAndRotatesAPicture()
        Dim f = MainForm.DefInstance
        Calculator.ArrangeLayout()
        picture = IO.Path.Combine(IO.Path.GetTempPath(), "picture-test.bmp")
        Using b As New Drawing.Bitmap(400, 200)
            b.Save(picture, Drawing.Imaging.ImageFormat.Bmp)
        End Using

        Menus.Leaf(f.Menu.MenuItems, ResourceStrings.cpn(133175590)).PerformClick()
        Assert.Equal(5, f.tabmain.SelectedIndex)
        closer.Start()
        f.Show()
        f.treeView1.SelectedNode = f.treeView1.Nodes(2).Nodes(0)
        Assert.Equal(400, f.Pb1.Image.Width)
        f.GetDlgfile().Dispose()
        closer.Stop()
        ' Zooming in keeps the centre: the box moves up and left by 2.5 % of its size. Going back
        ' to the root afterwards does not raise the root's information box.
        Dim top = f.Pb1.Top, height = f.Pb1.Height
        Assert.Empty(MessageBoxes.Closed(Sub() f.treeView1.SelectedNode = f.treeView1.Nodes(2).Nodes(1)))
        closer.Start()
        Assert.Equal(CInt(top - height * 0.025), f.Pb1.Top)
        Assert.NotEqual(top, f.Pb1.Top)
        f.treeView1.SelectedNode = f.treeView1.Nodes(2).Nodes(3)
        closer.Dispose()
        Assert.Equal(200, f.Pb1.Image.Width)
        f.Hide()
    End Sub

End Class
