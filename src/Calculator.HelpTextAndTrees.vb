Option Strict Off
Option Explicit On
Imports System.Windows.Forms
Partial Module Calculator

    ''' <summary>
    ''' Builds the help text for step nclick by joining fixed resource strings, then writes it to
    ''' the instruction box. Only values 0 to 21 are handled. Any other value changes neither the
    ''' box nor DisplayText. The ind argument is used only in step 9.
    ''' </summary>
    Public Sub SetHelpText(ByVal nclick As Integer, ByVal ind As String)

        ' Every case writes to the same instruction box on the default main form instance, so all
        ' help text appears in one place.
        With WindowsApplication4.MainForm.DefInstance
            Select Case nclick
                Case 0
                    DisplayText = ResourceStrings.cpn(133326289)
                    DisplayText = DisplayText + ResourceStrings.cpn(133325932)
                    DisplayText = DisplayText + ResourceStrings.cpn(133325592)
                    DisplayText = DisplayText + ResourceStrings.cpn(133325819)

                    .GetRtxtInstr().Text = DisplayText

                Case 1
                    DisplayText = ResourceStrings.cpn(133325395)
                    DisplayText = DisplayText + ResourceStrings.cpn(133325480)
                    DisplayText = DisplayText + ResourceStrings.cpn(133325548)
                    DisplayText = DisplayText + ResourceStrings.cpn(133325133)

                    .GetRtxtInstr().Text = DisplayText
                Case 2
                    DisplayText = ResourceStrings.cpn(133325222)
                    DisplayText = DisplayText + ResourceStrings.cpn(133324851)
                    DisplayText = DisplayText + ResourceStrings.cpn(133324961)
                    DisplayText = DisplayText + ResourceStrings.cpn(133328650)

                    .GetRtxtInstr().Text = DisplayText

                Case 3
                    DisplayText = ResourceStrings.cpn(133328777)
                    DisplayText = DisplayText + ResourceStrings.cpn(133328868)
                    DisplayText = DisplayText + ResourceStrings.cpn(133325548)
                    DisplayText = DisplayText + ResourceStrings.cpn(133328481)

                    .GetRtxtInstr().Text = DisplayText

                Case 4
                    DisplayText = ResourceStrings.cpn(133328580)
                    DisplayText = DisplayText + ResourceStrings.cpn(133328167)
                    DisplayText = DisplayText + ResourceStrings.cpn(133328364)
                    DisplayText = DisplayText + ResourceStrings.cpn(133327981)

                    .GetRtxtInstr().Text = DisplayText

                Case 5
                    ' Steps 5 and 6 start with the same resource string. Step 5 then adds four
                    ' more pieces, and step 6 adds two.
                    DisplayText = ResourceStrings.cpn(133328080)
                    DisplayText = DisplayText + ResourceStrings.cpn(133327674)
                    DisplayText = DisplayText + ResourceStrings.cpn(133327865)
                    DisplayText = DisplayText + ResourceStrings.cpn(133327466)
                    DisplayText = DisplayText + ResourceStrings.cpn(133327116)

                    .GetRtxtInstr().Text = DisplayText

                Case 6
                    DisplayText = ResourceStrings.cpn(133328080)
                    DisplayText = DisplayText + ResourceStrings.cpn(133327219)
                    DisplayText = DisplayText + ResourceStrings.cpn(133327352)

                    .GetRtxtInstr().Text = DisplayText

                Case 7
                    DisplayText = ResourceStrings.cpn(133326939)
                    DisplayText = DisplayText + ResourceStrings.cpn(133327030)
                    DisplayText = DisplayText + ResourceStrings.cpn(133327096)

                    .GetRtxtInstr().Text = DisplayText

                Case 8
                    DisplayText = ResourceStrings.cpn(133330782)
                    DisplayText = DisplayText + ResourceStrings.cpn(133330819)
                    DisplayText = DisplayText + ResourceStrings.cpn(133327096)

                    .GetRtxtInstr().Text = DisplayText

                Case 9
                    ' Step 9 puts the caller's ind text in front. It then reuses the first, third
                    ' and fourth pieces of step 1, with new pieces in between. For example, an ind
                    ' of "A" gives "A", then a new piece, then the opening of step 1, and so on.
                    DisplayText = ind + ResourceStrings.cpn(133330527)
                    DisplayText = DisplayText + ResourceStrings.cpn(133325395)
                    DisplayText = DisplayText + ResourceStrings.cpn(133330519)
                    DisplayText = DisplayText + ResourceStrings.cpn(133325548)
                    DisplayText = DisplayText + ResourceStrings.cpn(133325133)

                    .GetRtxtInstr().Text = DisplayText

                Case 10
                    DisplayText = ResourceStrings.cpn(133330582)
                    DisplayText = DisplayText + ResourceStrings.cpn(133330675)
                    DisplayText = DisplayText + ResourceStrings.cpn(133330315)
                    DisplayText = DisplayText + ResourceStrings.cpn(133329952)

                    .GetRtxtInstr().Text = DisplayText
                Case 11
                    DisplayText = ResourceStrings.cpn(133330104)
                    DisplayText = DisplayText + ResourceStrings.cpn(133329714)
                    DisplayText = DisplayText + ResourceStrings.cpn(133329443)
                    DisplayText = DisplayText + ResourceStrings.cpn(133329636)

                    .GetRtxtInstr().Text = DisplayText
                Case 12
                    DisplayText = ResourceStrings.cpn(133329216)
                    DisplayText = DisplayText + ResourceStrings.cpn(133329354)
                    DisplayText = DisplayText + ResourceStrings.cpn(133328909)
                    DisplayText = DisplayText + ResourceStrings.cpn(133329091)

                    .GetRtxtInstr().Text = DisplayText
                Case 13
                    DisplayText = ResourceStrings.cpn(133332831)
                    DisplayText = DisplayText + ResourceStrings.cpn(133332961)
                    DisplayText = DisplayText + ResourceStrings.cpn(133332257)
                    DisplayText = DisplayText + ResourceStrings.cpn(133332335)

                    .GetRtxtInstr().Text = DisplayText
                Case 14
                    ' Steps 14 and 16 to 21 join only two pieces. Steps 0 to 4 and 10 to 13 join
                    ' four.
                    DisplayText = ResourceStrings.cpn(133332427)
                    DisplayText = DisplayText + ResourceStrings.cpn(133332130)

                    .GetRtxtInstr().Text = DisplayText

                Case 15
                    DisplayText = ResourceStrings.cpn(133331772)
                    DisplayText = DisplayText + ResourceStrings.cpn(133331481)
                    DisplayText = DisplayText + ResourceStrings.cpn(133331655)
                    DisplayText = DisplayText + ResourceStrings.cpn(133331241)

                    .GetRtxtInstr().Text = DisplayText

                Case 16
                    DisplayText = ResourceStrings.cpn(133331328)
                    DisplayText = DisplayText + ResourceStrings.cpn(133331425)

                    .GetRtxtInstr().Text = DisplayText

                Case 17
                    DisplayText = ResourceStrings.cpn(133331058)
                    DisplayText = DisplayText + ResourceStrings.cpn(133331153)

                    .GetRtxtInstr().Text = DisplayText

                Case 18
                    DisplayText = ResourceStrings.cpn(133318445)
                    DisplayText = DisplayText + ResourceStrings.cpn(133318535)

                    .GetRtxtInstr().Text = DisplayText

                Case 19
                    DisplayText = ResourceStrings.cpn(133318172)
                    DisplayText = DisplayText + ResourceStrings.cpn(133318260)

                    .GetRtxtInstr().Text = DisplayText

                Case 20
                    DisplayText = ResourceStrings.cpn(133318347)
                    DisplayText = DisplayText + ResourceStrings.cpn(133317974)

                    .GetRtxtInstr().Text = DisplayText

                Case 21
                    DisplayText = ResourceStrings.cpn(133318063)
                    DisplayText = DisplayText + ResourceStrings.cpn(133317634)

                    .GetRtxtInstr().Text = DisplayText
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Replaces whatever the tree showed before with one root group that holds four fixed child
    ''' items.
    ''' </summary>
    Public Sub PopulateBasicTree2()

        ResetMainForm()
        ' The tree is made visible and emptied before anything is added. Without Clear, nodes from
        ' an earlier call would stay, and the root would not be at index 0.
        WindowsApplication4.MainForm.DefInstance.treeView1.Visible = True
        WindowsApplication4.MainForm.DefInstance.treeView1.Nodes.Clear()
        WindowsApplication4.MainForm.DefInstance.treeView1.Refresh()

        With WindowsApplication4.MainForm.DefInstance.treeView1
            ' The two 2s set the image index for both the normal and the selected state, taken
            ' from the tree's image list.
            _lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133175387), 2, 2))
            ' After the Clear above, the root is the only top-level node, so this reads Nodes(0).
            _firstGroupNode = .Nodes.Item(_lastNodeIndex)
            ' The children are added in a fixed order, and that order is the order shown under the
            ' root.
            _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133211031)))
            _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133211126)))
            _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133210660)))
            _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133207954)))

        End With

    End Sub

    ''' <summary>
    ''' Builds the edition tree. When ItemText15 equals 3, the root gets two children. Otherwise it
    ''' gets four.
    ''' </summary>
    Public Sub PopulateEditionTree()

        ResetMainForm()
        WindowsApplication4.MainForm.DefInstance.treeView1.Visible = True
        WindowsApplication4.MainForm.DefInstance.treeView1.Nodes.Clear()
        WindowsApplication4.MainForm.DefInstance.treeView1.Refresh()

        With WindowsApplication4.MainForm.DefInstance.treeView1
            ' The root is added with the same image index as in the other trees, and it becomes
            ' the new _firstGroupNode.
            _lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133317790), 2, 2))
            _firstGroupNode = .Nodes.Item(_lastNodeIndex)
            ' This first child is always added, whatever ItemText15 holds.
            _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133208020)))

            ' This child is left out when ItemText15 equals 3. The positions of the children after
            ' it shift up by one.
            If ItemText15 = 3 Then
                'Do nothing
            Else
                _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133211679)))
            End If
            ' This child is always added. Its place in the list is second or third, depending on
            ' the check above.
            _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133208009)))

            ' The same condition hides the last child. When it is hidden, the root ends with the
            ' child added just above.
            If ItemText15 = 3 Then
                'Do nothing
            Else
                ' This caption uses the same resource key as the root of PopulateBasicTree2.
                _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133175387)))
            End If

        End With

    End Sub

    ''' <summary>
    ''' Shows the smallest tree, a single root with one child. It uses the same reset and clear
    ''' sequence as the other populate methods.
    ''' </summary>
    Public Sub PopulateSimpleTree()

        ResetMainForm()
        WindowsApplication4.MainForm.DefInstance.treeView1.Visible = True
        WindowsApplication4.MainForm.DefInstance.treeView1.Nodes.Clear()
        WindowsApplication4.MainForm.DefInstance.treeView1.Refresh()

        With WindowsApplication4.MainForm.DefInstance.treeView1
            ' Like the other trees, the root uses image index 2 for both the normal and the
            ' selected state.
            _lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133211794), 2, 2))
            _firstGroupNode = .Nodes.Item(_lastNodeIndex)
            ' This is the only child. Nothing here depends on ItemText15.
            _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133317766)))

        End With

    End Sub

End Module
