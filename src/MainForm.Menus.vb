Imports ZedGraph
Imports System.Math

Imports System.Net.Sockets
Imports System.Security.Cryptography
Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Walks a menu tree recursively. Every MenuItem gets the select handler, but only items
    ''' without children get the click handler, so headers that just open a submenu never reach the
    ''' dispatcher. The root menu is not a MenuItem, so for it only the recursion runs. Example:
    ''' with File containing Open, Select is wired on both, and Click only on Open.
    ''' </summary>
    Private Sub WireMenuEvents(ByVal menu As Menu, ByVal clickHandler As EventHandler, ByVal selectHandler As EventHandler)
        Dim item As MenuItem
        If TypeOf (menu) Is MenuItem Then
            item = CType(menu, MenuItem)
            AddHandler item.Select, selectHandler
            If menu.MenuItems.Count = 0 Then
                AddHandler item.Click, clickHandler
            End If
        End If
        ' The recursion runs for the root and for every item. A leaf has zero MenuItems, so its
        ' loop body never executes and the walk stops there.
        If Not IsNothing(menu) Then
            ' Reuses the item variable declared above. The cast back to Menu lets the same method
            ' take both the root and nested items.
            For Each item In menu.MenuItems
                WireMenuEvents(CType(item, Menu), clickHandler, selectHandler)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Casts the sender to MenuItem and returns at once. The cast throws InvalidCastException when
    ''' the sender is not a MenuItem.
    ''' </summary>
    Private Sub HandleMenuItemEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim obj As MenuItem = CType(sender, MenuItem)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Dispatches a leaf menu click by comparing the item's upper-cased text with resource strings.
    ''' Case labels are tested top to bottom, and only the first match runs.
    ''' </summary>
    Private Sub OnMenuItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim obj As MenuItem = CType(sender, MenuItem)
        ' Registration is decided by exact, case-sensitive equality between DefInstance.Text and a
        ' title joined from Calculator.ItemText1, ItemText8 and two resource strings. Any other
        ' caption counts as unregistered.
        If DefInstance.Text = Calculator.ItemText1 & ResourceStrings.cpn(133171530) & Calculator.ItemText8 & ResourceStrings.cpn(133171523) Then
            bol_register = True
        Else
            bol_register = False
        End If
        mnuselect = obj.Text.ToUpper
        Dim str As String
        ' The selector is always upper-case. Labels wrapped in UCase match regardless of how the
        ' resource is stored, while bare labels match only when the resource string is already
        ' upper-case.
        Select Case obj.Text.ToUpper
            Case UCase(ResourceStrings.cpn(133211372))
                Calculator.LabelText1 = obj.Text.ToUpper
                ' The tree is filled before the tab and node are chosen. The node selection below
                ' reads treeView1.Nodes(0).Nodes(0), which throws ArgumentOutOfRangeException
                ' unless the tree has a root with at least one child.
                Calculator.PopulateBasicTree2()
                tabmain.SelectTab(ResourceStrings.cpn(133212117))
                Calculator.SetHelpText(16, String.Empty)
                If bol_register = False Then
                    ' The message box is modal and comes after the tree and tab are set but before
                    ' the node is selected, so selection waits until the user dismisses it.
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If

                _activeTree = Me.treeView1
                Dim parent As TreeNode
                parent = Me.treeView1.Nodes(0)
                _activeTree.SelectedNode = Me.treeView1.Nodes(0).Nodes(0)

            Case UCase(ResourceStrings.cpn(133175510))
                str = ResourceStrings.cpn(133210945)
                Calculator.OpenFile(str)

            Case UCase(ResourceStrings.cpn(133176109))
                ' Close raises the form's closing events first. End then stops the whole process
                ' whether or not the close went through, so nothing after it in this handler runs.
                Me.Close()
                End
            Case UCase(ResourceStrings.cpn(133175467))
                ChartForms.eca().edj().Show()
            ' Two labels share this branch. The Contains test on the clicked text chooses between
            ' two startup-relative paths, and the empty second argument means nothing extra is
            ' passed to the launch.
            Case UCase(ResourceStrings.cpn(133175343)), UCase(ResourceStrings.cpn(133211031))
                If bol_register = False Then
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If
                If obj.Text.ToUpper.Contains(ResourceStrings.cpn(133180220)) Then
                    CurrentSelection = Application.StartupPath & ResourceStrings.cpn(133211008)
                Else
                    CurrentSelection = Application.StartupPath & ResourceStrings.cpn(133211101)
                End If
                PreviousSelection = String.Empty
                Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
            ' Same pattern as the branch above, with its own pair of labels and paths: the trial
            ' message, then a Contains test choosing the path, then the launch.
            Case UCase(ResourceStrings.cpn(133175354)), UCase(ResourceStrings.cpn(133211126))
                If bol_register = False Then
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If
                If obj.Text.ToUpper.Contains(ResourceStrings.cpn(133180220)) Then
                    CurrentSelection = Application.StartupPath & ResourceStrings.cpn(133211112)
                Else
                    CurrentSelection = Application.StartupPath & ResourceStrings.cpn(133210630)
                End If
                PreviousSelection = String.Empty
                Calculator.LaunchProcess(CurrentSelection, PreviousSelection)

            ' Third branch of the same shape. Only the labels and the two candidate paths differ.
            Case UCase(ResourceStrings.cpn(133175304)), UCase(ResourceStrings.cpn(133210660))
                If bol_register = False Then
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If
                If obj.Text.ToUpper.Contains(ResourceStrings.cpn(133180220)) Then
                    CurrentSelection = Application.StartupPath & ResourceStrings.cpn(133210711)
                Else
                    CurrentSelection = Application.StartupPath & ResourceStrings.cpn(133210743)
                End If
                PreviousSelection = String.Empty
                Calculator.LaunchProcess(CurrentSelection, PreviousSelection)

            ' Single-label launch. There is no Contains test, so exactly one path is ever used.
            Case UCase(ResourceStrings.cpn(133210775))
                If bol_register = False Then
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If
                CurrentSelection = Application.StartupPath & ResourceStrings.cpn(133210756)
                PreviousSelection = String.Empty
                Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
            ' Shows the print dialog modally. This label is compared as stored, without UCase.
            Case ResourceStrings.cpn(133210805)
                GetPrintDialog1().ShowDialog()
            ' This and the following three branches differ only in the resource string handed to
            ' Calculator.OpenFile. None of them checks registration.
            Case ResourceStrings.cpn(133210790)
                str = ResourceStrings.cpn(133210842)
                Calculator.OpenFile(str)
            Case ResourceStrings.cpn(133210816)
                str = ResourceStrings.cpn(133210864)
                Calculator.OpenFile(str)
            Case ResourceStrings.cpn(133210379)
                str = ResourceStrings.cpn(133210427)
                Calculator.OpenFile(str)
            Case ResourceStrings.cpn(133210451)
                str = ResourceStrings.cpn(133210945)
                Calculator.OpenFile(str)
            Case ResourceStrings.cpn(133210434)
                ActivationForm.GetInstance().ShowDialog()
            ' The label is a resource prefix joined to the upper-cased ItemText1, so the expected
            ' menu text follows whatever that title currently is.
            Case ResourceStrings.cpn(133210484) & UCase(Calculator.ItemText1)
                MainForm3.GetInstance().ShowDialog()
            Case UCase(ResourceStrings.cpn(133210470))
                If bol_register = False Then
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If
                CurrentSelection = Application.StartupPath & ResourceStrings.cpn(133210522)
                PreviousSelection = String.Empty
                Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
            ' Second exit path, behaving like the one above: Close, then End.
            Case ResourceStrings.cpn(133210500)
                Me.Close()
                End
            Case ResourceStrings.cpn(133210552)
                If bol_register = False Then
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If
                Calculator.ShowStartupDialog()

            Case ResourceStrings.cpn(133210539)
                Calculator.LabelText1 = obj.Text.ToUpper
                If bol_register = False Then
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If
                ' Builds the tree, then switches tab and applies a choice, and only after that
                ' selects Nodes(0).Nodes(0). The order ensures the node exists when it is read.
                Calculator.BuildTreeView()
                tabmain.SelectTab(ResourceStrings.cpn(133186171))
                Calculator.ApplyChoice(ResourceStrings.cpn(133210579))
                _activeTree = Me.treeView1
                _activeTree.SelectedNode = Me.treeView1.Nodes(0).Nodes(0)
                Calculator.SetHelpText(0, String.Empty)
            Case ResourceStrings.cpn(133210566)
                Calculator.LabelText1 = obj.Text.ToUpper
                ' No trial message is shown for this command. It rebuilds the results tree and
                ' selects its first child node.
                Calculator.BuildResultsTree()
                tabmain.SelectTab(ResourceStrings.cpn(133186256))
                _activeTree = Me.treeView1
                _activeTree.SelectedNode = Me.treeView1.Nodes(0).Nodes(0)
                Calculator.SetHelpText(9, String.Empty)

            Case ResourceStrings.cpn(133210607)
                Calculator.LabelText1 = obj.Text.ToUpper
                ' Unlike the other tree branches, this selects the root node itself rather than
                ' its first child, so the tree needs only one node.
                Calculator.PopulateFullTree(ResourceStrings.cpn(133210136))
                tabmain.SelectTab(ResourceStrings.cpn(133191921))
                _activeTree = Me.treeView1
                _activeTree.SelectedNode = Me.treeView1.Nodes(0)
                Calculator.SetHelpText(2, String.Empty)
                If bol_register = False Then
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If
            Case ResourceStrings.cpn(133210120)
                Calculator.LabelText1 = obj.Text.ToUpper
                ' Fills the basic tree and warns trial users, but changes no tab, node or help
                ' text.
                Calculator.PopulateBasicTree()
                If bol_register = False Then
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If
            Case ResourceStrings.cpn(133210156)
                ' Only refills the extended tree. It sets no label, tab, node or help text and
                ' shows no trial message.
                Calculator.PopulateExtendedTree()
            Case ResourceStrings.cpn(133210206)
                Calculator.LabelText1 = obj.Text.ToUpper
                Calculator.PopulateTree()
                tabmain.SelectTab(ResourceStrings.cpn(133186256))
                Calculator.SetHelpText(3, String.Empty)
                If bol_register = False Then
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If
                _activeTree = Me.treeView1
                Dim parent As TreeNode
                parent = Me.treeView1.Nodes(0)
                _activeTree.SelectedNode = Me.treeView1.Nodes(0).Nodes(0)
                ' Calculator.chz receives the text of the node just selected, two zeros and the
                ' tree. It must follow the selection above, or SelectedNode would not yet point at
                ' Nodes(0).Nodes(0).
                Calculator.HandleSelection(_activeTree.SelectedNode.Text, 0, 0, _activeTree)
            Case ResourceStrings.cpn(133176140)
                HelpDialog.GetInstance().ShowDialog()
            Case UCase(ResourceStrings.cpn(133175703))
                If bol_register = False Then
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If
                CurrentSelection = Application.StartupPath & ResourceStrings.cpn(133210182)
                ' These three cases launch the same startup-relative path and differ only in the
                ' resource prefix placed before Calculator._footerText in the second argument.
                PreviousSelection = ResourceStrings.cpn(133210224) & Calculator._footerText
                Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
            Case UCase(ResourceStrings.cpn(133175662))
                If bol_register = False Then
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If
                CurrentSelection = Application.StartupPath & ResourceStrings.cpn(133210182)
                PreviousSelection = ResourceStrings.cpn(133210214) & Calculator._footerText
                Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
            Case UCase(ResourceStrings.cpn(133175774))
                If bol_register = False Then
                    MsgBox(ResourceStrings.cpn(133210907) & Calculator.ItemText1 & ResourceStrings.cpn(133210938))
                End If
                CurrentSelection = Application.StartupPath & ResourceStrings.cpn(133210182)
                PreviousSelection = ResourceStrings.cpn(133210268) & Calculator._footerText
                Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
            Case UCase(ResourceStrings.cpn(133175753))
                ' Opens a modal dialog without checking registration.
                HelpDialogs.ecs().ShowDialog()
            Case UCase(ResourceStrings.cpn(133175590))
                Calculator.LabelText1 = obj.Text.ToUpper
                ' Builds the main tree and switches tab, but leaves _activeTree and its selection
                ' unchanged.
                Calculator.BuildMainTree()
                tabmain.SelectTab(ResourceStrings.cpn(133212091))
                Calculator.SetHelpText(4, String.Empty)
            Case UCase(ResourceStrings.cpn(133175727))
                Calculator.LabelText1 = obj.Text.ToUpper
                ' Resets ZedGraphControl2 before switching tab. The node chosen is
                ' Nodes(1).Nodes(0), so the tree needs at least two root nodes and the second must
                ' have a child.
                GraphPlotter.ResetGraph(ZedGraphControl2)
                tabmain.SelectTab(ResourceStrings.cpn(133210258))
                _activeTree = Me.treeView1
                _activeTree.SelectedNode = Me.treeView1.Nodes(1).Nodes(0)
                Calculator.SetHelpText(5, String.Empty)
            Case UCase(ResourceStrings.cpn(133210242))
                Calculator.LabelText1 = obj.Text.ToUpper
                ' Fills the tree through MainFormActions rather than Calculator, then selects the
                ' same second-root child as the graph branch, with the same two-root requirement.
                MainFormActions.PopulateTree()
                tabmain.SelectTab(ResourceStrings.cpn(133210280))
                _activeTree = Me.treeView1
                _activeTree.SelectedNode = Me.treeView1.Nodes(1).Nodes(0)
                Calculator.SetHelpText(6, String.Empty)
        End Select
    End Sub

End Class
