Partial Module Calculator
	''' <summary>
	''' Works on the shared MainForm.DefInstance, so the changes apply to the running main form. It
	''' sets both Visible and Enabled for each fixed control. The selection box only gets Enabled,
	''' so whether it is visible stays as it was. Being Private, it can be called only from code
	''' inside Calculator.
	''' </summary>
	Private Sub EnableMainFormControls()
		With MainForm.DefInstance
			.groupBox1.Visible = True : .groupBox1.Enabled = True
			.label1.Visible = True : .label1.Enabled = True
			.label2.Visible = True : .label2.Enabled = True
			.label3.Visible = True : .label3.Enabled = True
			.Label4.Visible = True : .Label4.Enabled = True
			.Label5.Visible = True : .Label5.Enabled = True
			.Label6.Visible = True : .Label6.Enabled = True
			.checkBox1.Visible = True : .checkBox1.Enabled = True
			.GetSelectionBox().Enabled = True
			.labunitresult.Visible = True : .labunitresult.Enabled = True
			.txtunitinput.Visible = True : .txtunitinput.Enabled = True
		End With
	End Sub
	''' <summary>
	''' Each case repeats the previous case's label and input pairs and adds one more, so stageCount
	''' n reveals the first n pairs. For example, 3 shows pairs 102/10, 01 and 02. Counts outside 1
	''' to 10, such as 0 or 11, match no case and change nothing. Controls are only ever made
	''' visible, never hidden or enabled, so a later call with a smaller count leaves the extra
	''' pairs showing.
	''' </summary>
	Sub ShowStageControls(ByVal stageCount As Integer)
		With MainForm.DefInstance
			Select Case stageCount
				' A single stage shows only the Label102 and InputBox10 pair. Every higher case
				' starts with this same pair.
				Case 1
					.GetLabel102().Visible = True
					.GetInputBox10().Visible = True
				Case 2
					.GetLabel102().Visible = True
					.GetInputBox10().Visible = True
					.GetLabel01().Visible = True
					.GetInputBox01().Visible = True
				Case 3
					.GetLabel102().Visible = True
					.GetInputBox10().Visible = True
					.GetLabel01().Visible = True
					.GetInputBox01().Visible = True
					.GetLabel02().Visible = True
					.GetInputBox02().Visible = True
				Case 4
					.GetLabel102().Visible = True
					.GetInputBox10().Visible = True
					.GetLabel01().Visible = True
					.GetInputBox01().Visible = True
					.GetLabel02().Visible = True
					.GetInputBox02().Visible = True
					.GetLabel03().Visible = True
					.GetInputBox03().Visible = True
				Case 5
					.GetLabel102().Visible = True
					.GetInputBox10().Visible = True
					.GetLabel01().Visible = True
					.GetInputBox01().Visible = True
					.GetLabel02().Visible = True
					.GetInputBox02().Visible = True
					.GetLabel03().Visible = True
					.GetInputBox03().Visible = True
					.GetLabel04().Visible = True
					.GetInputBox04().Visible = True
				Case 6
					.GetLabel102().Visible = True
					.GetInputBox10().Visible = True
					.GetLabel01().Visible = True
					.GetInputBox01().Visible = True
					.GetLabel02().Visible = True
					.GetInputBox02().Visible = True
					.GetLabel03().Visible = True
					.GetInputBox03().Visible = True
					.GetLabel04().Visible = True
					.GetInputBox04().Visible = True
					' From here on, the label accessors do not follow the input box numbering. The
					' sixth pair is GetLabel052 with GetInputBox05, and the seventh and eighth
					' pairs follow the same pattern.
					.GetLabel052().Visible = True
					.GetInputBox05().Visible = True
				Case 7
					.GetLabel102().Visible = True
					.GetInputBox10().Visible = True
					.GetLabel01().Visible = True
					.GetInputBox01().Visible = True
					.GetLabel02().Visible = True
					.GetInputBox02().Visible = True
					.GetLabel03().Visible = True
					.GetInputBox03().Visible = True
					.GetLabel04().Visible = True
					.GetInputBox04().Visible = True
					.GetLabel052().Visible = True
					.GetInputBox05().Visible = True
					.GetLabel06().Visible = True
					.GetInputBox06().Visible = True
				Case 8
					.GetLabel102().Visible = True
					.GetInputBox10().Visible = True
					.GetLabel01().Visible = True
					.GetInputBox01().Visible = True
					.GetLabel02().Visible = True
					.GetInputBox02().Visible = True
					.GetLabel03().Visible = True
					.GetInputBox03().Visible = True
					.GetLabel04().Visible = True
					.GetInputBox04().Visible = True
					.GetLabel052().Visible = True
					.GetInputBox05().Visible = True
					.GetLabel06().Visible = True
					.GetInputBox06().Visible = True
					.GetLabel072().Visible = True
					.GetInputBox07().Visible = True
				Case 9
					.GetLabel102().Visible = True
					.GetInputBox10().Visible = True
					.GetLabel01().Visible = True
					.GetInputBox01().Visible = True
					.GetLabel02().Visible = True
					.GetInputBox02().Visible = True
					.GetLabel03().Visible = True
					.GetInputBox03().Visible = True
					.GetLabel04().Visible = True
					.GetInputBox04().Visible = True
					.GetLabel052().Visible = True
					.GetInputBox05().Visible = True
					.GetLabel06().Visible = True
					.GetInputBox06().Visible = True
					.GetLabel072().Visible = True
					.GetInputBox07().Visible = True
					.GetLabel082().Visible = True
					.GetInputBox08().Visible = True
				' Ten is the largest count handled, and it reveals every pair in the sequence.
				Case 10
					.GetLabel102().Visible = True
					.GetInputBox10().Visible = True
					.GetLabel01().Visible = True
					.GetInputBox01().Visible = True
					.GetLabel02().Visible = True
					.GetInputBox02().Visible = True
					.GetLabel03().Visible = True
					.GetInputBox03().Visible = True
					.GetLabel04().Visible = True
					.GetInputBox04().Visible = True
					.GetLabel052().Visible = True
					.GetInputBox05().Visible = True
					.GetLabel06().Visible = True
					.GetInputBox06().Visible = True
					.GetLabel072().Visible = True
					.GetInputBox07().Visible = True
					.GetLabel082().Visible = True
					.GetInputBox08().Visible = True
					' The tenth and last pair, Label09 with InputBox09, appears only in this case.
					.GetLabel09().Visible = True
					.GetInputBox09().Visible = True
			End Select
		End With
	End Sub
End Module
