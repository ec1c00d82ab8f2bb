Imports WindowsApplication4

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests

    <Fact>
    Public Sub EachNamedTabIsFoundAndTheMenuReachesItsCase()
        Dim f = MainForm.DefInstance
        Calculator.ArrangeLayout()
        Dim pages = New Integer() {133186171, 133186256, 133191921, 133210280, 133210258, 133212091, 133212117}
        For i = 0 To pages.Length - 1
            f.tabmain.SelectTab(ResourceStrings.cpn(pages(i)))
            Assert.Equal(i, f.tabmain.SelectedIndex)
        Next
        f.tabmain.SelectedIndex = 0

        ' The formula-tree command shows no trial message: it builds its tree on tab 1. Its first
        ' formula reports the missing picture file, which the timer closes.
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(o) o.Modal).ToList().ForEach(Sub(o) o.Close())
            closer.Start()
            Menus.Leaf(f.Menu.MenuItems, ResourceStrings.cpn(133210566)).PerformClick()
        End Using
        Assert.Equal(1, f.tabmain.SelectedIndex)
        Assert.Equal(6, f.treeView1.Nodes.Count)
        Assert.Same(f.treeView1.Nodes(0).Nodes(0), f.treeView1.SelectedNode)
    End Sub

End Class
