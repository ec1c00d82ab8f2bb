Option Strict Off
Option Explicit On

Imports ZedGraph
Imports System.Drawing.Drawing2D

Partial Module Calculator


    ''' <summary>
    ''' Sizes every main-form control from the form's current Width and Height, so it must run after
    ''' the form has its final size. The tree is fixed at 128 pixels on top and the tab control
    ''' fills the rest. The panels inside the tabs are stretched to the height of tab page 0. It
    ''' then builds the tree, selects a tab, applies a choice and selects the first tree entry.
    ''' </summary>
    Public Sub ArrangeLayout()
        With MainForm.DefInstance
            .treeView1.Height = 128

            .tabmain.Width = .Width
            .tabmain.Left = 0

            ' For an 800 by 600 form, the tab control gets Top 128 and Height 600 - 128 = 472.
            .tabmain.Height = .Height - .treeView1.Height
            .tabmain.Top = .treeView1.Height


            .tabmain.TabPages(0).Height = .tabmain.TabPages(0).Height


            .GetLineGraph1().Top = 0
            .GetLineGraph1().Left = 0
            .GetLineGraph1().Width = .Width
            .GetLineGraph1().Height = .tabmain.TabPages(0).Height
            .GetLineGraph1().BackColor = Color.White

            ' The graph sits just below GroupBox1 and depends only on its Height, which this
            ' method never sets. It is 50 pixels narrower and 250 pixels shorter than the form
            ' less the group box.
            .ZedGraphControl2.Top = .GetGroupBox1().Height
            .ZedGraphControl2.Left = 0
            .ZedGraphControl2.Width = .Width - 50
            .ZedGraphControl2.Height = .Height - .GetGroupBox1().Height - 250

            .GetGroupBox1().Width = .GetLineGraph1().Width
            .GetGroupBox1().Left = 0

            .GetToolBar5().Width = .GetGroupBox1().Width
            .GetToolBar5().Left = 0

            .GetPanelOne().Top = 0
            .GetPanelOne().Left = 0
            .GetPanelOne().Width = .Width
            .GetPanelOne().Height = .tabmain.TabPages(0).Height
            .GetPanelOne().BackColor = Color.White

            ' The grid starts 100 pixels down and gets its fixed height of 400 further below, not
            ' from the tab page.
            .GetGridView().Top = 100
            .GetGridView().Left = 0
            .GetGridView().Width = .Width - 80

            .GetGroupBoxOne().Width = .GetPanelOne().Width
            .GetGroupBoxOne().Left = 0


            .GetLblDeflection().Top = 0
            .GetLblDeflection().Left = 0
            .GetLblDeflection().Width = .Width
            .GetLblDeflection().Height = .tabmain.TabPages(0).Height
            .GetLblDeflection().BackColor = Color.White

            .panel_equations.Top = 0
            .panel_equations.Left = 0
            .panel_equations.Width = .Width
            .panel_equations.Height = .tabmain.TabPages(0).Height
            .panel_equations.BackColor = Color.White

            .GetLblOutputs().Top = 0
            .GetLblOutputs().Left = 0
            .GetLblOutputs().Width = .Width
            .GetLblOutputs().Height = .tabmain.TabPages(0).Height
            .GetLblOutputs().BackColor = Color.White

            .GetGroupBox01().Top = 0
            .GetGroupBox01().Left = 0
            .GetGroupBox01().Width = .Width
            .GetGroupBox01().Height = .tabmain.TabPages(0).Height
            .GetGroupBox01().BackColor = Color.White

            .panel_units.Top = 0
            .panel_units.Left = 0
            .panel_units.Width = .Width
            .panel_units.Height = .tabmain.TabPages(0).Height
            .panel_units.BackColor = Color.White

            .GetImpan().Top = 0
            .GetImpan().Left = 0
            ' The image panel is 200 pixels narrower than the form, and the picture box below
            ' copies the panel's size, so it must be sized after the panel.
            .GetImpan().Width = .Width - 200
            .GetImpan().Height = .tabmain.TabPages(0).Height
            .GetImpan().BackColor = Color.White

            .GetPb1().Top = 0
            .GetPb1().Left = 0
            .GetPb1().Width = .GetImpan().Width
            .GetPb1().Height = .GetImpan().Height


            .GetPanelTwo().Top = 0
            .GetPanelTwo().Left = 0
            .GetPanelTwo().Width = .Width
            .GetPanelTwo().Height = .tabmain.TabPages(0).Height
            .GetPanelTwo().BackColor = Color.White

            .Frame2_truss.Top = 0
            .Frame2_truss.Width = .Width

            .GetPlotPanel().Top = 0
            .GetPlotPanel().Left = 0
            .GetPlotPanel().Width = .Width
            .GetPlotPanel().Height = .tabmain.TabPages(0).Height
            .GetPlotPanel().BackColor = Color.White

            ' These fixed heights come after all the stretch sizing and do not feed into any size
            ' computed above.
            .GetGroupBox2().Height = 220
            .GetGroupBox3().Height = 220
            .GetGridView().Height = 400
            .GetGroupBox4().Height = 220

            ' Tab pages are addressed by position, so tabmain needs at least eight pages or these
            ' lines throw.
            .tabmain.TabPages(6).BackColor = Color.White
            .tabmain.TabPages(7).BackColor = Color.White

            ' The tree must be filled before the selection below: Nodes(0).Nodes(0) needs a first
            ' root node that has at least one child.
            LabelText1 = ResourceStrings.GetString(133210539)
            BuildTreeView()
            .tabmain.SelectTab(ResourceStrings.GetString(133186171))
            ApplyChoice(ResourceStrings.GetString(133210579))
            With .treeView1
                .SelectedNode = .Nodes(0).Nodes(0)
                SetHelpText(0, String.Empty)
            End With
        End With
    End Sub


    ''' <summary>
    ''' Sets each result label and text box back to zero. With Option Strict Off, the integer 0
    ''' converts implicitly to the text "0".
    ''' </summary>
    Public Sub ResetLabels()


        With MainForm.DefInstance
            .GetLabel27().Text = 0
            .GetInitialYValue().Text = 0
            .GetLabel292().Text = 0
            .GetLabel35().Text = 0
            .GetLabel34().Text = 0
            .GetLabel33().Text = 0
            .GetLabel322().Text = 0
            .GetLabel312().Text = 0
            .GetLabel30().Text = 0
            .GetLabel022().Text = 0
            .GetLabel372().Text = 0
            .GetLabel362().Text = 0
            .GetPdeTermLabel().Text = 0
            .GetLabel08().Text = 0
            .GetLabel07().Text = 0
            .GetLabel06().Text = 0
            .GetLabel11().Text = 0
            .GetLabel05().Text = 0
            .GetLabel042().Text = 0
            .GetLabel032().Text = 0
            .GetLabel10().Text = 0
        End With
    End Sub
    ''' <summary>
    ''' Process.Start hands the path to the shell, so a web address opens in the default browser and
    ''' a document in its registered program. Any failure shows a message naming the path and is not
    ''' rethrown.
    ''' </summary>
    Public Sub OpenFile(ByVal path As String)
        Try
            System.Diagnostics.Process.Start(path)
        Catch ex As Exception
            MsgBox("Couldn't fine default Browser, Please confirm that you have an internet Explorer.    " + path + "  can't be opend")
        End Try

    End Sub
    ''' <summary>
    ''' Starts a helper program through one of two Process components owned by the form.
    ''' GetProcesshelp is used when there are no arguments and GetProcesshelp2 when there are. Each
    ''' call overwrites the StartInfo values set by the previous one. Errors show in a critical
    ''' message box titled with ItemText1.
    ''' </summary>
    Public Sub LaunchProcess(ByVal path As String, ByVal arguments As String)

        Try
            ' Both Nothing and an empty string take the branch without arguments.
            If (IsNothing(arguments) Or arguments = String.Empty) Then
                With MainForm.DefInstance.GetProcesshelp()
                    .StartInfo.FileName = path
                    .Start()
                End With
            Else
                With MainForm.DefInstance.GetProcesshelp2()
                    .StartInfo.FileName = path
                    .StartInfo.Arguments = arguments
                    .Start()
                End With
            End If
        Catch ex As Exception
            MsgBox("There is a problem of connecting to internet at the moment:" + ex.Message, MsgBoxStyle.Critical, ItemText1)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the graph panel, empties the tree and rebuilds it as two groups. The first group uses
    ''' image 2 and gets six children; the second uses image 1 and gets seventeen. Other code that
    ''' reads tree positions depends on the order of these Add calls.
    ''' </summary>
    Public Sub PopulateTree2()
        Call GraphPlotter.ShowGraphPanel()
        With MainForm.DefInstance.treeView1
            .Visible = True
            .Nodes.Clear()
            .Refresh()


            ' Nodes.Add returns the index of the node it added, which is used to fetch that root
            ' so children can be hung under it. The two 2s set both the image index and the
            ' selected-image index.
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133326676), 2, 2))
            _firstGroupNode = .Nodes(_lastNodeIndex)
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326712)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326696)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326733)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326770)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326761)))

            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133188539)))
            _lastNodeIndex = .Nodes.Add(New TreeNode(ResourceStrings.GetString(133326805), 1, 1))
            _secondGroupNode = .Nodes(_lastNodeIndex)
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326844)))

            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133201404)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326831)))


            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326361)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326349)))

            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326398)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326380)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326430)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326421)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326403)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133276726)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133250717)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326446)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326437)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326470)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326507)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.GetString(133326553)))

        End With
        MainForm.DefInstance.treeView1.Refresh()
    End Sub

    ''' <summary>
    ''' Str puts a leading space before a non-negative number and Right keeps only the last
    ''' character. So 7 gives " 7" and then "7", while 12 gives "2"; only the final digit is ever
    ''' inserted.
    ''' </summary>
    Public Sub InsertDigit(ByVal digit As Integer)
        InsertText(Right(Str(digit), 1))
    End Sub

    ''' <summary>
    ''' Codes 0 to 3, 5 and 6 each insert a fixed resource string into the equation box. Code 4
    ''' plots the equation instead, and any other value does nothing.
    ''' </summary>
    Public Sub HandleKeypad(ByVal ch As Integer)
        Select Case ch
            Case 0 : InsertText(ResourceStrings.GetString(133180194))
            Case 1 : InsertText(ResourceStrings.GetString(133180600))
            Case 2 : InsertText(ResourceStrings.GetString(133184989))
            Case 3 : InsertText(ResourceStrings.GetString(133180638))
            Case 4 : PlotEquation(MainForm.DefInstance.ZedGraphControl2)
            Case 5 : InsertText(ResourceStrings.GetString(133181240))
            Case 6 : InsertText(ResourceStrings.GetString(133181202))
        End Select
    End Sub


    ''' <summary>
    ''' Normalises the equation text, writes it back and selects it all. It then evaluates the
    ''' equation at each x from the first value to the end value by the step. Each point that
    ''' evaluates is added to GraphPlotter.Points and the result is drawn on ctrl.
    ''' </summary>
    Public Sub PlotEquation(ByVal ctrl As ZedGraph.ZedGraphControl)

        Dim expression As String
        Dim result As Double
        Dim startValue, endValue As Double
        Dim ctest As Boolean

        With MainForm.DefInstance

            expression = Trim(.GetRichTextBox43().Text)
            ' Removes each "e", upper-cases the rest and turns X back into x for the variable:
            ' "3*X^2" becomes "3*x^2".
            expression = Replace(expression, "e", String.Empty)
            expression = expression.ToUpper.Replace("X", "x")
            .GetRichTextBox43().Text = expression
            .GetRichTextBox43().SelectionLength = 0
            .GetRichTextBox43().SelectionLength = Len(expression)


            AppSettings.IsEnabled = True

            ' The end value comes from GetFirstInc and the step from GetThirdInc. Start 0, end 1
            ' and step 0.25 give x = 0, 0.25, 0.5, 0.75 and 1, which is five points.
            startValue = System.Convert.ToDouble(.GetFirstValue().Value)
            endValue = System.Convert.ToDouble(.GetFirstInc().Value)
            Dim stepValue As Double = System.Convert.ToDouble(.GetThirdInc().Value)
            Dim x As Double
            GraphPlotter.Points = New ZedGraph.PointPairList

            ' VB evaluates the bounds once, before the loop starts. If the start is above the end
            ' and the step is positive, the body never runs and PlotFunction is still called.
            For x = startValue To endValue Step stepValue
                ctest = Evaluate(expression, result, 0, .GetRichTextBox43(), .GetRichTextBox43(), x)

                If ctest = True Then
                    ' GraphPlotter.Points was started afresh above, so the curves already on
                    ' the pane keep their own points.
                    GraphPlotter.Points.Add(x, result)
                Else
                    ' The first point that fails stops the loop, but the points added before it
                    ' are still plotted.
                    MsgBox("the equation cannot evalaute this point", MsgBoxStyle.OkOnly, Nothing)
                    Exit For
                End If

            Next
            _graphPoints = GraphPlotter.Points
            GraphPlotter.PlotFunction(ctrl, True, String.Empty, False, String.Empty, False)
        End With
    End Sub

    ''' <summary>
    ''' Replaces the current selection in the equation box with str and puts the caret just after
    ''' it, so repeated keypad presses build the text in order. With "12+4", caret 2 and nothing
    ''' selected, inserting "*" gives "12" &amp; "*" &amp; "+4" = "12*+4" with the caret at 3. If
    ''' "+" is selected instead, Mid starts at 4 and the result is "12*4".
    ''' </summary>
    Public Sub InsertText(ByVal str As String)
        With MainForm.DefInstance
            Dim position As Int16 = .GetRichTextBox43().SelectionStart

            .GetRichTextBox43().Text = Mid(.GetRichTextBox43().Text, 1, position) & str & Mid(.GetRichTextBox43().Text, position + 1 + .GetRichTextBox43().SelectionLength)

            ' Selecting all text and then clearing the length resets any selection before the
            ' caret is placed.
            .GetRichTextBox43().SelectionStart = 0
            .GetRichTextBox43().SelectionLength = Len(.GetRichTextBox43().Text)
            .GetRichTextBox43().SelectionLength = 0
            .GetRichTextBox43().SelectionStart = position + Len(str)
            .GetRichTextBox43().Focus()
        End With
    End Sub

End Module
