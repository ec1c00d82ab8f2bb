Option Strict Off
Option Explicit On 
Imports System.Windows.Forms
Imports System.Drawing.Printing

Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	
	
	
    ''' <summary>
    ''' Runs after every change of selection in treeView1, including changes this method makes
    ''' itself by setting SelectedNode, so it can re-enter once per reselection. Here e is the
    ''' sender and [as] carries the selected node. The outer Select Case picks a routine from
    ''' Calculator.LabelText1, so the same tree entries lead to different actions depending on that
    ''' text, and the chosen routine receives the node's text and indices.
    ''' </summary>
    Private Sub TreeViewNodeSelected(ByVal e As Object, ByVal [as] As System.Windows.Forms.TreeViewEventArgs) Handles treeView1.AfterSelect
		Static imageActionMarker As String 
        ' Calculator.LabelText1 must not be Nothing here, since ToUpper is called on it. Only the
        ' first three cases wrap their CPN values in UCase. The later cases compare the uppercased
        ' label with the CPN result unchanged, so they match only when that result is already all
        ' uppercase.
        Select Case Calculator.LabelText1.ToUpper
            ' Child entries go to CUnitsPrograms with three values: the node text, the parent's
            ' index converted to a String, and the node's own Integer index. Together these tell
            ' the routine which group, by parent position, and which item within it was picked.
            Case UCase(CPN(133210327))
                ' Parent is Nothing only for top-level nodes. This check separates an item to open
                ' from a group heading, which opens nothing.
                If Not IsNothing([as].Node.Parent) Then
                    CUnitsPrograms([as].Node.Text, CStr([as].Node.Parent.Index), [as].Node.Index)
                    ' Moving the selection up to the parent means a later click on the same child
                    ' is a change of selection again and raises AfterSelect; that would not happen
                    ' if the child stayed selected. Setting SelectedNode here also re-enters this
                    ' method with the parent node. When that parent is a root, the re-entry takes
                    ' the Else branch below.
                    treeView1.SelectedNode = [as].Node.Parent
                Else
                    ' For a root node Parent is Nothing, so this clears the selection. For
                    ' example, picking a top-level group under this key leaves no node selected
                    ' and calls nothing.
                    treeView1.SelectedNode = [as].Node.Parent
                End If
            ' Same pattern as the previous case: a child is passed to CExtPrograms and the
            ' selection moves to its parent, while a root clears the selection.
            Case UCase(CPN(133210308))
                If Not IsNothing([as].Node.Parent) Then
                    CExtPrograms([as].Node.Text, CStr([as].Node.Parent.Index), [as].Node.Index)
                    treeView1.SelectedNode = [as].Node.Parent
                Else
                    treeView1.SelectedNode = [as].Node.Parent
                End If
            ' Same pattern again, routed to CSpreadSheet_Setup.
            Case UCase(CPN(133211372))
                If Not IsNothing([as].Node.Parent) Then
                    CSpreadSheet_Setup([as].Node.Text, CStr([as].Node.Parent.Index), [as].Node.Index)
                    treeView1.SelectedNode = [as].Node.Parent
                Else
                    treeView1.SelectedNode = [as].Node.Parent
                End If
            ' The same id as the data-files mode set in MainForm.16 and MainForm.8, so it is
            ' wrapped in UCase too. Otherwise the pattern matches the cases above, routed to
            ' MainFormActions.SelectItem. From here on the CPN values are compared without UCase.
            Case UCase(CPN(133210242))
                If Not IsNothing([as].Node.Parent) Then
                    MainFormActions.SelectItem([as].Node.Text, CStr([as].Node.Parent.Index), [as].Node.Index)
                    treeView1.SelectedNode = [as].Node.Parent
                Else
                    treeView1.SelectedNode = [as].Node.Parent
                End If
            ' Child entries go to GraphPlotter.ApplyMenuSelection with the same three arguments,
            ' then the selection moves to the parent. The mode is the upper-cased id 133175727 that
            ' the graph tab and its menu item store.
            Case UCase(CPN(133175727))
                If Not IsNothing([as].Node.Parent) Then
                    GraphPlotter.ApplyMenuSelection([as].Node.Text, CStr([as].Node.Parent.Index), [as].Node.Index)
                    treeView1.SelectedNode = [as].Node.Parent
                Else
                    treeView1.SelectedNode = [as].Node.Parent
                End If
            ' Unlike the cases above, the selection is not moved afterwards. The picked node stays
            ' selected, so clicking it again raises no new AfterSelect.
            Case CPN(133210206)
                If Not IsNothing([as].Node.Parent) Then
                    ' Calculator.chz gets the parent index as an Integer rather than a String,
                    ' plus the sender e.
                    Calculator.HandleSelection([as].Node.Text, [as].Node.Parent.Index, [as].Node.Index, e)
                Else
                    ' A root node only shows a message box here; nothing is dispatched.
                    MsgBox(CPN(133213963))
                End If
            ' No parent check here. Root and child nodes alike pass their text to ApplyChoice, and
            ' the selection is left where it is.
            Case CPN(133210539)
                Calculator.ApplyChoice([as].Node.Text)
            ' Child entries pass their text and the sender to HandleSelection. A root gets the
            ' same information notice used for the three entries at the end of the next case.
            Case CPN(133210566)
                If Not IsNothing([as].Node.Parent) Then
                    Calculator.HandleSelection([as].Node.Text, e)
                Else
                    MsgBox(CPN(133214046), MsgBoxStyle.Information)
                End If
            ' This case dispatches on the node's uppercased text alone, with no parent check, so a
            ' root whose text matches a label runs the same action a child would. Text that
            ' matches no label does nothing, and the selection is never moved. Select Case runs
            ' only the first matching label, so if two CPN values were equal only the earlier
            ' entry would run.
            Case CPN(133210607)
                Select Case [as].Node.Text.ToUpper
                    ' Entries here either load a record file, passing their own CPN value to
                    ' LoadRecordFile, or show a calculator stage by number.
                    Case CPN(133214066)
                        RecordFileLoader.LoadRecordFile(CPN(133214094))
                    Case CPN(133214138)
                        RecordFileLoader.LoadRecordFile(CPN(133214168))
                    Case CPN(133214147)
                        ' Stage numbers are passed as Byte values 1 to 7. They rise in the order
                        ' the entries are listed, with record-file entries interleaved between
                        ' stages 4 and 5 and after stage 7.
                        Calculator.ShowStage(CByte(1))
                    Case CPN(133213727)
                        Calculator.ShowStage(CByte(2))
                    Case CPN(133213751)
                        Calculator.ShowStage(CByte(3))
                    Case CPN(133213776)
                        Calculator.ShowStage(CByte(4))
                    Case CPN(133213798)
                        RecordFileLoader.LoadRecordFile(CPN(133213848))
                    Case CPN(133213831)
                        RecordFileLoader.LoadRecordFile(CPN(133213883))
                    Case CPN(133213864)
                        RecordFileLoader.LoadRecordFile(CPN(133213917))
                    Case CPN(133213899)
                        Calculator.ShowStage(CByte(5))
                    Case CPN(133213932)
                        Calculator.ShowStage(CByte(6))
                    Case CPN(133213464)
                        Calculator.ShowStage(CByte(7))
                    Case CPN(133213446)
                        RecordFileLoader.LoadRecordFile(CPN(133213497))
                    Case CPN(133213479)
                        RecordFileLoader.LoadRecordFile(CPN(133213529))
                    Case CPN(133213510)
                        RecordFileLoader.LoadRecordFile(CPN(133213547))
                    Case CPN(133213590)
                        ' ShowStartPanel takes no argument, so this entry ignores the node's
                        ' position.
                        Calculator.ShowStartPanel()
                    Case CPN(133213621)
                        ' ShowDialog is modal, so this handler does not return until the dialog
                        ' returned by DialogFactory.ecu is closed.
                        DialogFactory.ecu().ShowDialog()
                    ' Three labels share one Case and show the information notice instead of
                    ' running an action.
                    Case CPN(133213662), CPN(133213688), CPN(133213665)
                        MsgBox(CPN(133214046), MsgBoxStyle.Information)
                End Select
            ' Only child nodes reach the image actions below. Each entry calls ApplyImageAction
            ' with a mode number and a CPN value as its second argument.
            Case CPN(133175590)
                If Not IsNothing([as].Node.Parent) Then
                    imageActionMarker = CPN(133184044)
                    ' Most entries use mode 1 and differ only in the second argument; modes 2 to 8
                    ' each appear once.
                    Select Case [as].Node.Text.ToUpper
                        Case CPN(133213221)
                            RecordFileLoader.ApplyImageAction(1, CPN(133213261))
                        Case CPN(133213296)
                            RecordFileLoader.ApplyImageAction(1, CPN(133213340))
                        Case CPN(133213325)
                            RecordFileLoader.ApplyImageAction(1, CPN(133213367))
                        Case CPN(133213349)
                            RecordFileLoader.ApplyImageAction(1, CPN(133213391))
                        Case CPN(133213437)
                            RecordFileLoader.ApplyImageAction(1, CPN(133213415))
                        Case CPN(133212949)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212991))
                        Case CPN(133207804)
                            imageActionMarker = CPN(133212973) 
                            ' Mode 2 reuses the CPN argument that the first record-file entry of
                            ' the previous case passes to LoadRecordFile.
                            RecordFileLoader.ApplyImageAction(2, CPN(133214094))
                        Case CPN(133228506)
                            imageActionMarker = CPN(133211794)
                            ' Modes 3 to 8 all pass the same second argument as the first mode 1
                            ' entry above and differ only in the mode number. Unlike the mode 1
                            ' and mode 2 entries, they then move the selection to the parent.
                            RecordFileLoader.ApplyImageAction(3, CPN(133213261))
                            If Not IsNothing([as].Node.Parent) Then
                                ' Moving to the parent lets the same entry be picked again later.
                                ' It also raises AfterSelect for the parent, which runs this case
                                ' again with that node; for a root parent, that re-entry takes the
                                ' Else branch at the end of this case.
                                treeView1.SelectedNode = [as].Node.Parent
                            Else
                                treeView1.SelectedNode = treeView1.TopNode
                            End If
                        Case CPN(133228492)
                            imageActionMarker = CPN(133211794)
                            RecordFileLoader.ApplyImageAction(4, CPN(133213261))
                            If Not IsNothing([as].Node.Parent) Then
                                treeView1.SelectedNode = [as].Node.Parent
                            Else
                                treeView1.SelectedNode = treeView1.TopNode
                            End If
                        Case CPN(133228543)
                            imageActionMarker = CPN(133211794)
                            RecordFileLoader.ApplyImageAction(5, CPN(133213261))
                            If Not IsNothing([as].Node.Parent) Then
                                treeView1.SelectedNode = [as].Node.Parent
                            Else
                                treeView1.SelectedNode = treeView1.TopNode
                            End If
                        Case CPN(133228518)
                            imageActionMarker = CPN(133211794)
                            RecordFileLoader.ApplyImageAction(6, CPN(133213261))
                            If Not IsNothing([as].Node.Parent) Then
                                treeView1.SelectedNode = [as].Node.Parent
                            Else
                                treeView1.SelectedNode = treeView1.TopNode
                            End If
                        Case CPN(133228053)
                            imageActionMarker = CPN(133211794)
                            RecordFileLoader.ApplyImageAction(7, CPN(133213261))
                            If Not IsNothing([as].Node.Parent) Then
                                treeView1.SelectedNode = [as].Node.Parent
                            Else
                                treeView1.SelectedNode = treeView1.TopNode
                            End If
                        Case CPN(133228033)
                            imageActionMarker = CPN(133211794)
                            RecordFileLoader.ApplyImageAction(8, CPN(133213261))
                            If Not IsNothing([as].Node.Parent) Then
                                treeView1.SelectedNode = [as].Node.Parent
                            Else
                                treeView1.SelectedNode = treeView1.TopNode
                            End If


                        ' The remaining entries all use mode 1 with their own second argument and
                        ' leave the child node selected. Choosing the same one twice in a row
                        ' therefore raises no second event.
                        Case CPN(133213103)
                            RecordFileLoader.ApplyImageAction(1, CPN(133213146))
                        Case CPN(133213124)
                            RecordFileLoader.ApplyImageAction(1, CPN(133213163))
                        Case CPN(133212694)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212733))
                        Case CPN(133212712)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212751))
                        Case CPN(133212797)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212768))
                        Case CPN(133212814)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212851))
                        Case CPN(133212890)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212865))
                        Case CPN(133212907)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212425))
                        Case CPN(133212461)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212495))
                        Case CPN(133212535)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212568))
                        Case CPN(133212547)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212580))




                        Case CPN(133212623)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212655))
                        Case CPN(133212180)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212214))
                        Case CPN(133212254)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212280))
                        Case CPN(133212315)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212343))
                        Case CPN(133212383)
                            RecordFileLoader.ApplyImageAction(1, CPN(133212352))
                        Case CPN(133212393)
                            RecordFileLoader.ApplyImageAction(1, CPN(133216022))
                        Case CPN(133216000)
                            RecordFileLoader.ApplyImageAction(1, CPN(133216048))
                        Case CPN(133216093)
                            RecordFileLoader.ApplyImageAction(1, CPN(133216075))

                        Case CPN(133216117)
                            RecordFileLoader.ApplyImageAction(1, CPN(133216153))
                        Case CPN(133216191)
                            RecordFileLoader.ApplyImageAction(1, CPN(133216163))
                        Case CPN(133216205)
                            RecordFileLoader.ApplyImageAction(1, CPN(133216231))


                        Case CPN(133215750)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215786))
                        Case CPN(133215828)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215857))
                        Case CPN(133215892)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215919))
                        Case CPN(133215955)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215988))
                        Case CPN(133215516)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215488))
                        Case CPN(133215531)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215567))
                        Case CPN(133215606)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215640))
                        Case CPN(133215617)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215706))
                        Case CPN(133215681)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215263))
                        Case CPN(133215236)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215327))
                        Case CPN(133215359)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215330))
                        Case CPN(133215366)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215404))
                        Case CPN(133215443)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215481))

                        Case CPN(133215004)
                            RecordFileLoader.ApplyImageAction(1, CPN(133214976))
                        Case CPN(133215012)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215050))
                        Case CPN(133215089)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215127))
                        Case CPN(133215162)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215137))
                        Case CPN(133215173)
                            RecordFileLoader.ApplyImageAction(1, CPN(133215200))
                        Case CPN(133214720)
                            RecordFileLoader.ApplyImageAction(1, CPN(133214752))
                        Case CPN(133214786)
                            RecordFileLoader.ApplyImageAction(1, CPN(133214822))
                        Case CPN(133214855)
                            RecordFileLoader.ApplyImageAction(1, CPN(133214892))
                        Case CPN(133214930)
                            RecordFileLoader.ApplyImageAction(1, CPN(133214971))
                        Case CPN(133214945)
                            RecordFileLoader.ApplyImageAction(1, CPN(133214468))
                        Case CPN(133214507)
                            RecordFileLoader.ApplyImageAction(1, CPN(133214591))
                        Case CPN(133214571)
                            RecordFileLoader.ApplyImageAction(1, CPN(133214653))
                        Case CPN(133214633)
                            RecordFileLoader.ApplyImageAction(1, CPN(133214715))
                        Case CPN(133214695)
                            RecordFileLoader.ApplyImageAction(1, CPN(133214225))
                        Case CPN(133214266)
                            RecordFileLoader.ApplyImageAction(1, CPN(133214274))
                        Case CPN(133214321)
                            RecordFileLoader.ApplyImageAction(1, CPN(133214398))
                        Case CPN(133214376)
                            RecordFileLoader.ApplyImageAction(1, CPN(133214457))
                        Case CPN(133214435)
                            RecordFileLoader.ApplyImageAction(1, CPN(133218083))
                        Case CPN(133218120)
                            RecordFileLoader.ApplyImageAction(1, CPN(133218184))
                        Case CPN(133218225)
                            RecordFileLoader.ApplyImageAction(1, CPN(133218289))


                        Case CPN(133217814)
                            RecordFileLoader.ApplyImageAction(1, CPN(133217878))
                        Case CPN(133217919)
                            RecordFileLoader.ApplyImageAction(1, CPN(133217983))
                        Case CPN(133217956)
                            RecordFileLoader.ApplyImageAction(1, CPN(133218020))
                    End Select
                Else
                    If imageActionMarker <> CPN(133211794) Then
                        ' Shown for a root node under this key. No SelectedNode change follows, so
                        ' the root stays selected.
                        MsgBox(CPN(133217549), MsgBoxStyle.Information)
                    End If
                    imageActionMarker = CPN(133184044)
                End If


		End Select
		
		
	End Sub
End Class
