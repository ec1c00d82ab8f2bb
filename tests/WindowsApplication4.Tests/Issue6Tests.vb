Imports WindowsApplication4

''' <summary>
''' Issue 6: the formula tree. Menu item, formula node, input boxes and the calculate button of
''' MainForm.DefInstance; the modal dialogs that appear (frmsolutions, messages) are closed by a
''' timer and their types recorded.
''' </summary>
Public Class Issue6Tests

    Private Shared ReadOnly Shown As New List(Of String)

    ''' <summary>Runs action while a timer closes every modal window that opens.</summary>
    Private Shared Sub WithDialogsClosed(ByVal action As Action)
        Dim t As New Timer()
        t.Interval = 100
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Modal Then
                                       Shown.Add(f.GetType().Name)
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' From the menu item of the formula tree, selects the formula with the given text id, types
    ''' the values into the shown boxes in order (box 10, 01, 02, ...) and clicks calculate.
    ''' </summary>
    Private Shared Sub Calculate(ByVal formulaId As Integer, ByVal ParamArray values() As String)
        Dim form As MainForm = MainForm.DefInstance
        Dim boxes() As TextBox = {form.GetInputBox10(), form.GetInputBox01(), form.GetInputBox02(), form.GetInputBox03(), form.GetInputBox04(), form.GetInputBox05(), form.GetInputBox06(), form.GetInputBox07(), form.GetInputBox08(), form.GetInputBox09()}
        ' The program shows its main window before any click; tree selections and button clicks
        ' need it shown.
        form.Show()
        WithDialogsClosed(Sub()
                              FindMenuItem(form.Menu, ResourceStrings.cpn(133210566)).PerformClick()
                              form.treeView1.SelectedNode = FindNode(form.treeView1, ResourceStrings.GetString(formulaId))
                          End Sub)
        For i As Integer = 0 To values.Length - 1
            boxes(i).Text = values(i)
        Next
        Shown.Clear()
        Console.WriteLine("ERR before click: " & Err.Number & " " & Err.Description)
        WithDialogsClosed(Sub() form.GetActionButton01().PerformClick())
    End Sub

    ''' <summary>The value shown in frmsolutions' label lab_ans_prs_N.</summary>
    Private Shared Function Answer(ByVal n As Integer) As Double
        Dim labels() As Label = {frmsolutions.DefInstance.GetAnswerPrs7Label(), frmsolutions.DefInstance.GetAnswerPrs8Label(), frmsolutions.DefInstance.GetAnswerPrs9Label(), frmsolutions.DefInstance.GetAnswerPrs10Label(), frmsolutions.DefInstance.GetAnswerPrs11Label(), frmsolutions.DefInstance.GetAnswerPrs12Label(), frmsolutions.DefInstance.GetAnswerPrs13Label()}
        Return CDbl(labels(n - 7).Text)
    End Function

    Private Shared Function FindMenuItem(ByVal menu As Menu, ByVal text As String) As MenuItem
        For Each item As MenuItem In menu.MenuItems
            If item.Text = text Then Return item
            Dim found As MenuItem = FindMenuItem(item, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Shared Function FindNode(ByVal tree As TreeView, ByVal text As String) As TreeNode
        For Each root As TreeNode In tree.Nodes
            For Each node As TreeNode In root.Nodes
                If node.Text = text Then Return node
            Next
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub FormulaFromTreeToResultsDialog()
        ' R1.0: L = A·(C − B).
        Calculate(133228067, "2", "3", "8")
        Dim form As MainForm = MainForm.DefInstance
        Assert.Equal(ResourceStrings.GetString(133226573) & ResourceStrings.GetString(133228067), form.GetLabEquname().Text)
        Assert.Equal(New String() {"frmsolutions"}, Shown.ToArray())
        Assert.Equal(10.0, Answer(7), 2)
    End Sub

End Class
