Option Strict Off
Option Explicit On

Imports System.Windows.Forms

Partial Module Calculator

#Region " FORM BÖLÜMÜNÜN GÖRÜNTÜLENMESİ: Sub ShowLevelControls(ByVal Deger As Integer)"


    '..............................................................................
    'Arayüz form bileşenlerini göstermek
    '..............................................................................
    Sub ShowLevelControls(ByVal Deger As Integer)
        ' Each case sets Visible to True on pairs of answer labels on the solutions form, with
        ' each AnswerN label paired with the AnswerPrs label numbered N+6; the cases are
        ' cumulative, so level Deger shows pairs 1 through Deger, e.g. Deger = 3 shows lab_ans_1
        ' with Prs7, Answer2 with Prs8 and Answer3 with Prs9, six labels in all.
        With frmsolutions.DefInstance
            ' Values outside 1 to 7, including 0 and negatives, match no case and change nothing;
            ' the method never hides a label, so labels shown by an earlier, higher level stay
            ' visible until something else hides them.
            Select Case Deger
                Case 1
                    .lab_ans_1.Visible = True
                    .GetAnswerPrs7Label().Visible = True
                Case 2
                    .lab_ans_1.Visible = True
                    .GetAnswerPrs7Label().Visible = True
                    .GetAnswer2Label().Visible = True
                    .GetAnswerPrs8Label().Visible = True
                Case 3
                    .lab_ans_1.Visible = True
                    .GetAnswerPrs7Label().Visible = True
                    .GetAnswer2Label().Visible = True
                    .GetAnswerPrs8Label().Visible = True
                    .GetAnswer3Label().Visible = True
                    .GetAnswerPrs9Label().Visible = True
                Case 4
                    .lab_ans_1.Visible = True
                    .GetAnswerPrs7Label().Visible = True
                    .GetAnswer2Label().Visible = True
                    .GetAnswerPrs8Label().Visible = True
                    .GetAnswer3Label().Visible = True
                    .GetAnswerPrs9Label().Visible = True
                    .GetAnswer4Label().Visible = True
                    .GetAnswerPrs10Label().Visible = True
                Case 5
                    .lab_ans_1.Visible = True
                    .GetAnswerPrs7Label().Visible = True
                    .GetAnswer2Label().Visible = True
                    .GetAnswerPrs8Label().Visible = True
                    .GetAnswer3Label().Visible = True
                    .GetAnswerPrs9Label().Visible = True
                    .GetAnswer4Label().Visible = True
                    .GetAnswerPrs10Label().Visible = True
                    .GetAnswer5Label().Visible = True
                    .GetAnswerPrs11Label().Visible = True
                Case 6
                    .lab_ans_1.Visible = True
                    .GetAnswerPrs7Label().Visible = True
                    .GetAnswer2Label().Visible = True
                    .GetAnswerPrs8Label().Visible = True
                    .GetAnswer3Label().Visible = True
                    .GetAnswerPrs9Label().Visible = True
                    .GetAnswer4Label().Visible = True
                    .GetAnswerPrs10Label().Visible = True
                    .GetAnswer5Label().Visible = True
                    .GetAnswerPrs11Label().Visible = True
                    .GetAnswer6Label().Visible = True
                    .GetAnswerPrs12Label().Visible = True
                ' Case 7 is the highest level handled and shows all fourteen labels, ending with
                ' Answer7 and Prs13.
                Case 7
                    .lab_ans_1.Visible = True
                    .GetAnswerPrs7Label().Visible = True
                    .GetAnswer2Label().Visible = True
                    .GetAnswerPrs8Label().Visible = True
                    .GetAnswer3Label().Visible = True
                    .GetAnswerPrs9Label().Visible = True
                    .GetAnswer4Label().Visible = True
                    .GetAnswerPrs10Label().Visible = True
                    .GetAnswer5Label().Visible = True
                    .GetAnswerPrs11Label().Visible = True
                    .GetAnswer6Label().Visible = True
                    .GetAnswerPrs12Label().Visible = True
                    .GetAnswer7Label().Visible = True
                    .GetAnswerPrs13Label().Visible = True
            End Select
        End With

    End Sub

#End Region

#Region " ARAYÜZ FORM BİLEŞENLERİNİN BAŞLANGIÇTA SAKLANMASI: Sub ResetMainForm()"

    '..............................................................................
    'Arayüz form bileşenlerini gizlemek (default değerler)
    '..............................................................................
    Sub ResetMainForm()
        ' Works on the main form, not the solutions form used by ShowLevelControls; BuildTreeView
        ' calls this method before adding nodes, so clearing the tree here is what lets the
        ' categories be rebuilt without duplicates.
        With MainForm.DefInstance
            .treeView1.Nodes.Clear()
            ' The result box, the answer and equation labels, and each named panel and group box
            ' are hidden; the tree is cleared but its own Visible is left as it was.
            .GetResultTextBox().Visible = False
            .GetAnswerLabel().Visible = False
            .panel_units.Visible = False
            .groupBox1.Visible = False
            .GetEquationLabel().Visible = False
            .GetGroupBox01().Visible = False
            .panel_equations.Visible = False
            .GetImpan().Visible = False
            .GetPanelTwo().Visible = False
            .GetPlotPanel().Visible = False
            .GetPanelOne().Visible = False

            ' Input box 10 gets a text from the resource table, while boxes 1 through 9 each get
            ' the text "1", since CStr(1) yields "1"; these are the entries shown after every
            ' reset.
            .GetInputBox10().Text = ResourceStrings.GetString(133194484)
            .GetInputBox09().Text = CStr(1)
            .GetInputBox01().Text = CStr(1)
            .GetInputBox02().Text = CStr(1)
            .GetInputBox03().Text = CStr(1)
            .GetInputBox04().Text = CStr(1)
            .GetInputBox05().Text = CStr(1)
            .GetInputBox06().Text = CStr(1)
            .GetInputBox07().Text = CStr(1)
            .GetInputBox08().Text = CStr(1)

        End With

    End Sub

#End Region

#Region " BİLGİ GİRİŞ EKRANININ DEVREYE GİRMESİ: Sub ShowStartupDialog()"


    '..............................................................................
    '------------------------------------------------------------------------------
    'BİLGİ GİRİŞ EKRANININ DEVREYE GİRMESİ
    '..............................................................................
    '------------------------------------------------------------------------------
    Sub ShowStartupDialog()

        ' ShowDialog opens the unit settings form modally, so this call blocks until that form is
        ' closed; the DialogResult it returns is not used, so every way of closing the dialog
        ' continues the same way.
        UnitSettingsForm.GetInstance().ShowDialog()

    End Sub

#End Region

#Region " 'FORM_MAIN' EKRANINDAKİ TREE KATEGORİLERİNİNİN YAPISININ OLUŞTURULMASI: Sub BuildTreeView()"


    '------------------------------------------------------------------------------
    'TREEVİEWI DOLDURMAK İÇİN KULLANILAN ALT PROGRAM
    '..............................................................................
    '------------------------------------------------------------------------------
    Sub BuildTreeView()

        ' Local shortcut to the main form's tree control; it is only an extra reference, and the
        ' tree itself stays owned by the form.
        Dim MyTree As System.Windows.Forms.TreeView

        '................................................
        'ÖZELLİKLERİN KAPATILMASI
        '................................................
        ResetMainForm()

        '................................................
        'TREEVİEW BİLEŞENİNİN GÖZ HALİNE GETİRİLMESİ
        '................................................
        MainForm.DefInstance.treeView1.Visible = True

        '................................................
        'TREE YAPISININ OLUŞTURULMASI
        '................................................
        MyTree = MainForm.DefInstance.treeView1

        '................................................
        'TREE YAPISINDA 1. KATEGORİ
        '................................................
        _lastNodeIndex = MyTree.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250649), 2, 2))
        ' Looking the node up by the returned index gives back the root just added, here at index
        ' 0, so children can be attached to it; the constructor's two arguments of 2 set its image
        ' index and selected image index to the same entry, so its icon stays the same when
        ' selected.
        _firstGroupNode = MyTree.Nodes.Item(_lastNodeIndex)
        ' The first group gets ten children in this order, which fixes both their display order
        ' and their Index values 0 through 9; they are built with text only, so they carry no
        ' image index of their own.
        _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133210579)))
        _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133204163)))
        _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250627)))
        _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250676)))
        _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250664)))
        _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133204051)))
        _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250717)))
        _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250705)))
        _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250688)))
        _firstGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133204186)))

        '................................................
        'TREE YAPISINDA 2. KATEGORİ
        '................................................
        _lastNodeIndex = MyTree.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250739), 1, 1))
        ' The second root lands at index 1 and uses image index 1 for both normal and selected
        ' state, unlike the first root's 2.
        _secondGroupNode = MyTree.Nodes.Item(_lastNodeIndex)
        ' Sixteen children are added to the second group, indexed 0 through 15 in the order
        ' written; reordering these lines changes each child's Index as well as its place on
        ' screen.
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250776)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250761)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250808)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250792)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250329)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250317)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250305)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250354)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250341)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250387)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250371)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250412)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250457)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250439)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250485)))
        _secondGroupNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250467)))

        '................................................
        'TREE YAPISINDA 3. KATEGORİ
        '................................................
        _lastNodeIndex = MyTree.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250513), 1, 1))
        ' The third root lands at index 2 and shares image index 1 with the second; it is kept in
        ' _categoryNode.
        _categoryNode = MyTree.Nodes.Item(_lastNodeIndex)
        ' Only three children go under the third group, indexed 0 to 2 in the order added.
        _categoryNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250555)))
        _categoryNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133250542)))
        _categoryNode.Nodes.Add(New System.Windows.Forms.TreeNode(ResourceStrings.GetString(133188220)))

        ' Setting the local to Nothing drops only this method's reference; the filled tree stays
        ' on the form and remains visible, as set before it was filled.
        MyTree = Nothing
    End Sub

#End Region

End Module
