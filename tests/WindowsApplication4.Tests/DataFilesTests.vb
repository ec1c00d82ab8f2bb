Imports WindowsApplication4

Public Class DataFilesTests

    ' Builds the data-files tree in its mode, as the menu and tab 3 do, and clicks a leaf. Under
    ' the test host Application.StartupPath is the host's folder, so the CSV files the build puts
    ' next to the program are copied there first.
    Private Function ClickLeaf(ByVal root As Integer, ByVal leaf As Integer) As MainForm
        CopyFiles()
        Dim f As MainForm = MainForm.DefInstance
        Calculator.LabelText1 = UCase(ResourceStrings.cpn(133210242))
        MainFormActions.PopulateTree()
        ' The tree raises AfterSelect once its window exists, as it does on the shown form.
        f.treeView1.Handle.ToInt64()
        f.treeView1.SelectedNode = f.treeView1.Nodes(root).Nodes(leaf)
        Return f
    End Function

    Private Shared Sub CopyFiles()
        Dim target As String = IO.Path.Combine(Application.StartupPath, "file")
        IO.Directory.CreateDirectory(target)
        For Each src As String In IO.Directory.GetFiles(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "file"))
            IO.File.Copy(src, IO.Path.Combine(target, IO.Path.GetFileName(src)), True)
        Next
    End Sub

    <Fact>
    Public Sub MenuCommandReportsTheMissingFileAndKeepsTheTabForTheShippedLeaves()
        CopyFiles()
        Dim f As MainForm = MainForm.DefInstance
        f.treeView1.Handle.ToInt64()
        ' The first leaf's file name is a hidden text: the loader's own message reports it.
        Assert.NotEmpty(MessageBoxes.Closed(Sub() Menus.Leaf(f.Menu.MenuItems, ResourceStrings.cpn(133210242)).PerformClick()))
        f.treeView1.SelectedNode = f.treeView1.Nodes(1).Nodes(22)
        Assert.Equal("x", f.GetGridView().Columns(0).HeaderText)
        Assert.Equal("2.5", f.GetGridView().Item(1, 0).Value)
    End Sub

    <Fact>
    Public Sub DatasetLeafLoadsItsCsvFileIntoTheGrid()
        Dim f As MainForm = ClickLeaf(1, 22)
        Assert.Equal("Unknown", f.GetLabelTen().Text)
        Assert.Equal(2, f.GetGridView().ColumnCount)
        Assert.Equal("y", f.GetGridView().Columns(1).HeaderText)
        Assert.Equal("5.9", f.GetGridView().Item(1, 2).Value)
        Assert.False(f.GetGridView().Rows(2).IsNewRow)
    End Sub

    <Fact>
    Public Sub NewGridTakesTheChosenColumnCountAndClearEmptiesIt()
        MainForm.DefInstance.GetNumericThree().Value = 4
        Dim f As MainForm = ClickLeaf(0, 0)
        Assert.Equal(4, f.GetGridView().ColumnCount)
        Assert.Equal(2, f.GetGridView().RowCount)
        ClickLeaf(0, 3)
        Assert.Equal(0, f.GetGridView().ColumnCount)
    End Sub

    <Fact>
    Public Sub ReadOnlyLeafTogglesTheGrid()
        Dim f As MainForm = MainForm.DefInstance
        Dim before As Boolean = f.GetGridView().ReadOnly
        ClickLeaf(0, 4)
        Assert.Equal(Not before, f.GetGridView().ReadOnly)
        ClickLeaf(0, 4)
        Assert.Equal(before, f.GetGridView().ReadOnly)
    End Sub

End Class
