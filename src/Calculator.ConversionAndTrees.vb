Option Strict Off
Option Explicit On

Partial Module Calculator
	
	
	''' <summary>
	''' Copies the factor and input into a UnitConverter. It then shows the result of wo() when
	''' checkBox1 is ticked and wn() otherwise, formatted with NumberFormat, and puts the raw factor
	''' in Label4.
	''' </summary>
	Public Sub ShowConversion(ByVal inputValue As Double, ByVal factor As Double)
		
		' A fresh UnitConverter is created on every call.
		Dim v As New UnitConverter ' Dimension the class
		
		' Check the value for null to raise an error. Input value does not accept a null value
		' so the box is empty.
		If IsNothing(inputValue) Then MsgBox(ResourceStrings.cpn(133249889), MsgBoxStyle.Exclamation, ResourceStrings.cpn(133250040)) : Exit Sub
		
		' Both wm and wl are set before wo or wn is called, because the result is read right
		' after.
		v.wm = factor
		v.wl = inputValue
		
		' The checkbox alone picks which of the two results is shown. Both results use the same
		' inputs and the same format.
		If WindowsApplication4.MainForm.DefInstance.checkBox1.Checked Then
			WindowsApplication4.MainForm.DefInstance.label3.Text = Format(v.wo(), NumberFormat)
		Else
			WindowsApplication4.MainForm.DefInstance.label3.Text = Format(v.wn(), NumberFormat)
		End If
		
		
		' CStr ignores NumberFormat and uses the current culture. A factor of 2.5 shows as "2.5",
		' or as "2,5" under a comma-decimal culture.
		WindowsApplication4.MainForm.DefInstance.Label4.Text = CStr(factor)
		
		
	End Sub
	
	''' <summary>
	''' If IsNumeric rejects the unit box text, this warns the user and puts "1" in the box, so
	''' later reads of it get a number. An empty box also fails IsNumeric and is reset to 1.
	''' </summary>
	Public Sub ValidateUnitInput()
		If Not IsNumeric(WindowsApplication4.MainForm.DefInstance.txtunitinput.Text) Then MsgBox(ResourceStrings.cpn(133249889), MsgBoxStyle.Exclamation, ResourceStrings.cpn(133250040)) : WindowsApplication4.MainForm.DefInstance.txtunitinput.Text = CStr(1)
	End Sub
	
	''' <summary>
	''' MsgBox is modal, so the SendKeys call runs only after the user closes the warning. The keys
	''' then go to whichever control has focus at that moment.
	''' </summary>
	Public Sub ShowHelpReminder()
		MsgBox(ResourceStrings.cpn(133250028), MsgBoxStyle.Exclamation, ItemText1)
		
		System.Windows.Forms.SendKeys.Send(ResourceStrings.cpn(133249652))
		
	End Sub
	
	''' <summary>
	''' Hides all twenty-one radio buttons, the selection box and the time label. It only ever sets
	''' Visible to False, so each stage must re-show the options it needs.
	''' </summary>
	Private Sub HideRadioButtons()
		
		With WindowsApplication4.MainForm.DefInstance
			.radioButton1.Visible = False
			.radioButton2.Visible = False
			.radioButton3.Visible = False
			.radioButton4.Visible = False
			.radioButton5.Visible = False
			.radioButton6.Visible = False
			.radioButton7.Visible = False
			.radioButton8.Visible = False
			.radioButton9.Visible = False
			.radioButton10.Visible = False
			.radioButton11.Visible = False
			.radioButton12.Visible = False
			.radioButton13.Visible = False
			.radioButton14.Visible = False
			.radioButton15.Visible = False
			.radioButton16.Visible = False
			.radioButton17.Visible = False
			.radioButton18.Visible = False
			.radioButton19.Visible = False
			.radioButton20.Visible = False
			.radioButton21.Visible = False
			.GetSelectionBox().Visible = False
			.GetLabTimetemp().Visible = False
		End With
		
	End Sub
	
	''' <summary>
	''' Hides the ten label slots and the ten input boxes used for formula entry. Any stage that
	''' needs some of them must make them visible again after this call.
	''' </summary>
	Public Sub HideCalculatorControls()
		
		With WindowsApplication4.MainForm.DefInstance
			.GetLabel102().Visible = False
			.GetLabEqus2().Visible = False
			.GetLabel02().Visible = False
			.GetLabel03().Visible = False
			.GetLabel04().Visible = False
			.GetLabel052().Visible = False
			.GetLabEqus7().Visible = False
			.GetLabel072().Visible = False
			.GetLabel082().Visible = False
			.GetLabel09().Visible = False
			.GetInputBox10().Visible = False
			.GetInputBox01().Visible = False
			.GetInputBox02().Visible = False
			.GetInputBox03().Visible = False
			.GetInputBox04().Visible = False
			.GetInputBox05().Visible = False
			.GetTextBoxEqu7().Visible = False
			.GetInputBox07().Visible = False
			.GetInputBox08().Visible = False
			.GetInputBox09().Visible = False
		End With
		
	End Sub
	
	''' <summary>
	''' Builds the path from the startup folder, a resource separator and _currentStatus, then loads
	''' the file twice. Each picture box therefore gets its own Image object. Image.FromFile throws
	''' if the file is missing or is not a valid image, and it keeps the file locked until the image
	''' is disposed.
	''' </summary>
	Public Sub SetPictureImages(ByVal fileName As String)
		Dim oldPreview As System.Drawing.Image = WindowsApplication4.MainForm.DefInstance.GetPreviewPicture().Image
		WindowsApplication4.MainForm.DefInstance.GetPreviewPicture().Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & ResourceStrings.cpn(133249634) & _currentStatus)
		If oldPreview IsNot Nothing Then oldPreview.Dispose()
		Dim oldPicture As System.Drawing.Image = WindowsApplication4.MainForm.DefInstance.GetPictureBox().Image
		WindowsApplication4.MainForm.DefInstance.GetPictureBox().Image = System.Drawing.Image.FromFile(System.Windows.Forms.Application.StartupPath & ResourceStrings.cpn(133249634) & _currentStatus)
		If oldPicture IsNot Nothing Then oldPicture.Dispose()
		
	End Sub
	
	''' <summary>
	''' Makes the tree visible and calls ResetMainForm, then adds fourteen top-level nodes. Three of
	''' them get children through the group fields.
	''' </summary>
	Public Sub PopulateFullTree(ByVal treeName As String)
		WindowsApplication4.MainForm.DefInstance.treeView1.Visible = True
		ResetMainForm()
		With WindowsApplication4.MainForm.DefInstance.treeView1
			' The image index and selected image index are the same, so a node's icon does not
			' change when it is selected.
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249687), 2, 2))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249715), 1, 1))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249745), 3, 3))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249773), 4, 4))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133213727), 5, 5))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249374), 6, 6))
			' This node uses image 6 as well, the same icon as the node before it.
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249347), 6, 6))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249433), 7, 7))
			' This works because Nodes.Add returns the index of the node it just appended. The
			' three children below appear under this node in the order they are added.
			_firstGroupNode = .Nodes.Item(_lastNodeIndex)
			_firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249459)))
			
			_firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249445)))
			
			_firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249497)))
			
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133213590), 8, 8))
			
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249513), 9, 9))
			' This node receives two children, in insertion order.
			_categoryNode = .Nodes.Item(_lastNodeIndex)
			_categoryNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249038)))
			
			_categoryNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249025)))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249075), 10, 10))
			' The node with image 10 receives the next two children.
			_secondGroupNode = .Nodes.Item(_lastNodeIndex)
			_secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249107)))
			
			_secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249151)))
			
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133213899), 11, 11))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249166), 12, 12))
			
		End With
		
	End Sub
	
	''' <summary>
	''' Adds six top-level nodes with no children. Its image indexes match the first six nodes of
	''' the full and extended trees.
	''' </summary>
	Public Sub PopulateBasicTree()
		WindowsApplication4.MainForm.DefInstance.treeView1.Visible = True
		ResetMainForm()
		With WindowsApplication4.MainForm.DefInstance.treeView1
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133176252), 2, 2))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133176230), 1, 1))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249211), 3, 3))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133176314), 4, 4))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249247), 5, 5))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133176290), 6, 6))
		End With
	End Sub
	
	''' <summary>
	''' Adds the same six nodes as the basic tree, then seven more with images 6 to 12. No children
	''' are added and the group fields are left untouched, so they keep whatever nodes an earlier
	''' populate call stored.
	''' </summary>
	Public Sub PopulateExtendedTree()
		WindowsApplication4.MainForm.DefInstance.treeView1.Visible = True
		
		ResetMainForm()
		
		With WindowsApplication4.MainForm.DefInstance.treeView1
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133176252), 2, 2))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133176230), 1, 1))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249211), 3, 3))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133176314), 4, 4))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249247), 5, 5))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133176290), 6, 6))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249347), 6, 6))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249433), 7, 7))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133213590), 8, 8))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249513), 9, 9))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249075), 10, 10))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133213899), 11, 11))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249166), 12, 12))
		End With
	End Sub
	
	''' <summary>
	''' Unlike the other populate methods, this one neither calls ResetMainForm nor sets treeView1
	''' visible before adding nodes. It relies on the tree already being shown.
	''' </summary>
	Public Sub PopulateSmallTree()
		WindowsApplication4.MainForm.DefInstance.GetLabTreeNote().Visible = False
		With WindowsApplication4.MainForm.DefInstance.treeView1
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133249223), 2, 2))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133175626), 1, 1))
			_lastNodeIndex = .Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133175862), 3, 3))
			' The third node added here becomes the parent of the four children below, replacing
			' any earlier value of _firstGroupNode.
			_firstGroupNode = .Nodes.Item(_lastNodeIndex)
			_firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133175842)))
			
			_firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133175880)))
			
			_firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133228222)))
			
			_firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.cpn(133228246)))
			
		End With
		
	End Sub
	
	''' <summary>
	''' Hides the result labels, text box, button, unit and equation panels, group box and plot
	''' panel. Like the other hide methods it never shows anything, so each stage re-enables only
	''' its own controls.
	''' </summary>
	Public Sub HideUnusedControls()
		
		With WindowsApplication4.MainForm.DefInstance
			
			.GetLabel182().Visible = False
			.Label8.Visible = False
			.GetTextBox03().Visible = False
			.Label9.Visible = False
			.GetLabDataNote1().Visible = False
			.GetButton01().Visible = False
			.GetLabel17().Visible = False
			.GetLabel212().Visible = False
			.GetLabel20().Visible = False
			.GetLabel18().Visible = False
			.GetLabel19().Visible = False
			.GetLabDataNote3().Visible = False
			.GetLabel15().Visible = False
			.GetLabel16().Visible = False
			.GetLabel172().Visible = False
			.GetLabel112().Visible = False
			.GetLabel122().Visible = False
			.GetLabel13().Visible = False
			.GetLabel23().Visible = False
			.GetLabel242().Visible = False
			.GetLabel252().Visible = False
			.GetLabel26().Visible = False
			.GetLabel162().Visible = False
			
			.Label7.Visible = False
			.Label23.Visible = False
			.Label24.Visible = False
			.Label25.Visible = False
			.Label26.Visible = False
			.Label27.Visible = False
			.Label28.Visible = False
			.Label29.Visible = False
			.Label30.Visible = False
			.Label31.Visible = False
			.Label32.Visible = False
			.Label33.Visible = False
			.Label34.Visible = False
			.Label35.Visible = False
			.Label36.Visible = False
			.Label37.Visible = False
			.GetLabDataNote2().Visible = False
			
			' In Windows Forms, hiding a panel also hides every control inside it, whatever their
			' own Visible settings are.
			.panel_units.Visible = False
			.panel_equations.Visible = False
			.GetGroupBox01().Visible = False
			.GetPanelTwo().Visible = False
			.GetPlotPanel().Visible = False
			
		End With
		
	End Sub
	
End Module
