Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ActionButton01 As System.Windows.Forms.Button
    Friend WithEvents ActionButton03 As System.Windows.Forms.Button
    Friend WithEvents ActionButton04 As System.Windows.Forms.Button
    Friend WithEvents ActionButton05 As System.Windows.Forms.Button
    Friend WithEvents ActionButton06 As System.Windows.Forms.Button
    Friend WithEvents ActionButton07 As System.Windows.Forms.Button
    Friend WithEvents ActionButton08 As System.Windows.Forms.Button
    Friend WithEvents ActionButton09 As System.Windows.Forms.Button
    Friend WithEvents AnswerLabel As System.Windows.Forms.Label
    Friend WithEvents Button01 As System.Windows.Forms.Button
    Friend WithEvents Button02 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents DataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView61 As System.Windows.Forms.DataGridView
    Friend WithEvents DataStatementLabel As System.Windows.Forms.Label
    Friend WithEvents EquationLabel As System.Windows.Forms.Label
    Friend WithEvents FirstInc As System.Windows.Forms.NumericUpDown
    Friend WithEvents FirstValue As System.Windows.Forms.NumericUpDown
    Friend WithEvents Form_Grid As System.Windows.Forms.DataGridView
    Friend WithEvents FormulaInput As System.Windows.Forms.Panel
    Friend WithEvents GroupBox01 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxOne As System.Windows.Forms.GroupBox
    Friend WithEvents InputBox11 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox12 As System.Windows.Forms.TextBox
    Friend WithEvents LabDataNote1 As System.Windows.Forms.Label
    Friend WithEvents LabDataNote2 As System.Windows.Forms.Label
    Friend WithEvents LabDataNote3 As System.Windows.Forms.Label
    Friend WithEvents Label022 As System.Windows.Forms.Label
    Friend WithEvents Label032 As System.Windows.Forms.Label
    Friend WithEvents Label042 As System.Windows.Forms.Label
    Friend WithEvents Label05 As System.Windows.Forms.Label
    Friend WithEvents Label062 As System.Windows.Forms.Label
    Friend WithEvents Label07 As System.Windows.Forms.Label
    Friend WithEvents Label08 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelEleven As System.Windows.Forms.Label
    Friend WithEvents LabelTen As System.Windows.Forms.Label
    Friend WithEvents LabTreeNote As System.Windows.Forms.Label
    Friend WithEvents LblDeflection As System.Windows.Forms.Panel
    Friend WithEvents LblOutputs As System.Windows.Forms.Panel
    Friend WithEvents LineGraph1 As System.Windows.Forms.Panel
    Friend WithEvents m_dgv_MB As System.Windows.Forms.DataGridView
    Friend WithEvents menureg As System.Windows.Forms.MenuItem
    Friend WithEvents OptionPanel As System.Windows.Forms.Panel
    Friend WithEvents OutputPanel As System.Windows.Forms.Panel
    Friend WithEvents PanelOne As System.Windows.Forms.Panel
    Friend WithEvents PanelTwo As System.Windows.Forms.Panel
    Friend WithEvents Picture1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1x As System.Windows.Forms.PictureBox
    Friend WithEvents PlotPanel As System.Windows.Forms.Panel
    Friend WithEvents PreviewPicture As System.Windows.Forms.PictureBox
    Friend WithEvents ResultTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Text16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox05 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox06 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox07 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox08 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox09 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents ThirdInc As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolBar5 As System.Windows.Forms.ToolBar
    Friend WithEvents Y1Caption As System.Windows.Forms.Label
    Friend WithEvents Y2Caption As System.Windows.Forms.Label
    Friend WithEvents Y2Value As System.Windows.Forms.Label

    Friend ReadOnly Property panel_units() As System.Windows.Forms.Panel
        Get
            Return PanelUnits
        End Get
    End Property

    Friend Function GetLbGraphEq() As System.Windows.Forms.Label
        Return LbGraphEq
    End Function

    Friend Function GetLabGr3() As System.Windows.Forms.Label
        Return LabGr3
    End Function

    Friend Function GetChkNoCurve() As System.Windows.Forms.CheckBox
        Return ChkNoCurve
    End Function

    Friend Function GetDataGrid() As System.Windows.Forms.DataGridView
        Return DataGrid
    End Function

    Friend Function GetLabGr5() As System.Windows.Forms.Label
        Return LabGr5
    End Function

    Friend Function Getm_dgv_MB() As System.Windows.Forms.DataGridView
        Return m_dgv_MB
    End Function

    Friend Function GetTxtGrTitle() As System.Windows.Forms.TextBox
        Return TxtGrTitle
    End Function

    Friend Function GetTxtGrXAxis() As System.Windows.Forms.TextBox
        Return TxtGrXAxis
    End Function

    Friend Function GetLabMaxX() As System.Windows.Forms.Label
        Return LabMaxX
    End Function

    Friend Function GetMinXAxis() As System.Windows.Forms.NumericUpDown
        Return MinXAxis
    End Function

    Friend Function GetTextBoxEqu7() As System.Windows.Forms.TextBox
        Return TextBoxEqu7
    End Function

    Friend Function GetForm_Grid() As System.Windows.Forms.DataGridView
        Return Form_Grid
    End Function

    Friend Function GetLabGr2() As System.Windows.Forms.Label
        Return LabGr2
    End Function

    Friend Function GetPanelGraphs() As System.Windows.Forms.Panel
        Return PanelGraphs
    End Function

    Friend Function GetNNum6() As System.Windows.Forms.NumericUpDown
        Return NNum6
    End Function

    Friend Function GetLabGr1() As System.Windows.Forms.Label
        Return LabGr1
    End Function

    Friend Function GetNNum2() As System.Windows.Forms.NumericUpDown
        Return NNum2
    End Function

    Friend Function GetLabTreeNote() As System.Windows.Forms.Label
        Return LabTreeNote
    End Function

    Friend Function GetLabEqus7() As System.Windows.Forms.Label
        Return LabEqus7
    End Function

    Friend Function GetTxtGrLegend() As System.Windows.Forms.TextBox
        Return TxtGrLegend
    End Function

    Friend Function GetNNum3() As System.Windows.Forms.NumericUpDown
        Return NNum3
    End Function

    Friend Function GetLabEqus2() As System.Windows.Forms.Label
        Return LabEqus2
    End Function

    Friend Function GetTxtGrYAxis() As System.Windows.Forms.TextBox
        Return TxtGrYAxis
    End Function

    Friend Function GetTabGrpControl() As System.Windows.Forms.TabControl
        Return TabGrpControl
    End Function

    Friend Function GetNNum4() As System.Windows.Forms.NumericUpDown
        Return NNum4
    End Function

    Friend Function GetLabDataNote1() As System.Windows.Forms.Label
        Return LabDataNote1
    End Function

    Friend Function GetNNum5() As System.Windows.Forms.NumericUpDown
        Return NNum5
    End Function

    Friend Function GetLabOptColour() As System.Windows.Forms.Label
        Return LabOptColour
    End Function

    Friend Function GetLabGr6() As System.Windows.Forms.Label
        Return LabGr6
    End Function

    Friend Function GetNumStep() As System.Windows.Forms.NumericUpDown
        Return NumStep
    End Function

    Friend Function GetMaxXAxis() As System.Windows.Forms.NumericUpDown
        Return MaxXAxis
    End Function

    Friend Function GetCmbLineTyp() As System.Windows.Forms.ComboBox
        Return CmbLineTyp
    End Function

    Friend Function GetLabDataNote2() As System.Windows.Forms.Label
        Return LabDataNote2
    End Function

    Friend Function GetLabMinX() As System.Windows.Forms.Label
        Return LabMinX
    End Function

    Friend Function GetNNum1() As System.Windows.Forms.NumericUpDown
        Return NNum1
    End Function

    Friend Function GetLabDataNote3() As System.Windows.Forms.Label
        Return LabDataNote3
    End Function

    Friend Function GetLabGr4() As System.Windows.Forms.Label
        Return LabGr4
    End Function

    Friend Function GetLabStep() As System.Windows.Forms.Label
        Return LabStep
    End Function

    Friend Function GetActionButton01() As System.Windows.Forms.Button
        Return ActionButton01
    End Function

    Friend Function GetActionButton03() As System.Windows.Forms.Button
        Return ActionButton03
    End Function

    Friend Function GetActionButton04() As System.Windows.Forms.Button
        Return ActionButton04
    End Function

    Friend Function GetActionButton05() As System.Windows.Forms.Button
        Return ActionButton05
    End Function

    Friend Function GetActionButton06() As System.Windows.Forms.Button
        Return ActionButton06
    End Function

    Friend Function GetActionButton07() As System.Windows.Forms.Button
        Return ActionButton07
    End Function

    Friend Function GetActionButton08() As System.Windows.Forms.Button
        Return ActionButton08
    End Function

    Friend Function GetActionButton09() As System.Windows.Forms.Button
        Return ActionButton09
    End Function

    Friend Function GetAnswerLabel() As System.Windows.Forms.Label
        Return AnswerLabel
    End Function

    Friend Function GetButton01() As System.Windows.Forms.Button
        Return Button01
    End Function

    Friend Function GetButton02() As System.Windows.Forms.Button
        Return Button02
    End Function

    Friend Function GetButton20() As System.Windows.Forms.Button
        Return Button20
    End Function

    Friend Function GetCheckBoxOne() As System.Windows.Forms.CheckBox
        Return ChkSmooth
    End Function

    Friend Function GetColourDialog() As System.Windows.Forms.ColorDialog
        Return ColorDialog1
    End Function

    Friend Function GetComboBox49() As System.Windows.Forms.ComboBox
        Return CmbMarkers
    End Function

    Friend Function GetComboBox6() As System.Windows.Forms.ComboBox
        Return CmbAddGraph
    End Function

    Friend Function GetComboBoxOne() As System.Windows.Forms.ComboBox
        Return CmbLineStepType
    End Function

    Friend Function GetComboBoxTwo() As System.Windows.Forms.ComboBox
        Return CmbLineStyle
    End Function

    Friend Function GetDataGridView61() As System.Windows.Forms.DataGridView
        Return DataGridView61
    End Function

    Friend Function GetDataStatementLabel() As System.Windows.Forms.Label
        Return DataStatementLabel
    End Function

    Friend Function GetDlgfile() As System.Windows.Forms.OpenFileDialog
        Return DlgFile
    End Function

    Friend Function GetEquationLabel() As System.Windows.Forms.Label
        Return EquationLabel
    End Function

    Friend Function GetFirstInc() As System.Windows.Forms.NumericUpDown
        Return MaxXAxis
    End Function

    Friend Function GetFirstValue() As System.Windows.Forms.NumericUpDown
        Return MinXAxis
    End Function

    Friend Function GetFormulaInput() As System.Windows.Forms.Panel
        Return FormulaInput
    End Function

    Friend Function GetGridView() As System.Windows.Forms.DataGridView
        Return DataGridViewData
    End Function

    Friend Function GetGroupBox01() As System.Windows.Forms.GroupBox
        Return GroupBox01
    End Function

    Friend Function GetGroupBox1() As System.Windows.Forms.GroupBox
        Return GroupBox1
    End Function

    Friend Function GetGroupBox2() As System.Windows.Forms.GroupBox
        Return GroupBox2
    End Function

    Friend Function GetGroupBox3() As System.Windows.Forms.GroupBox
        Return GroupBox3
    End Function

    Friend Function GetGroupBox4() As System.Windows.Forms.GroupBox
        Return GroupBox4
    End Function

    Friend Function GetGroupBoxOne() As System.Windows.Forms.GroupBox
        Return GroupBoxOne
    End Function

    Friend Function GetImpan() As System.Windows.Forms.Panel
        Return ImpPan
    End Function

    Friend Function GetInitialYValue() As System.Windows.Forms.Label
        Return Label28
    End Function

    Friend Function GetInputBox01() As System.Windows.Forms.TextBox
        Return TextBoxEqu2
    End Function

    Friend Function GetInputBox02() As System.Windows.Forms.TextBox
        Return TextBoxEqu3
    End Function

    Friend Function GetInputBox03() As System.Windows.Forms.TextBox
        Return TextBoxEqu4
    End Function

    Friend Function GetInputBox04() As System.Windows.Forms.TextBox
        Return TextBoxEqu5
    End Function

    Friend Function GetInputBox05() As System.Windows.Forms.TextBox
        Return TextBoxEqu6
    End Function

    Friend Function GetInputBox06() As System.Windows.Forms.TextBox
        Return TextBoxEqu7
    End Function

    Friend Function GetInputBox07() As System.Windows.Forms.TextBox
        Return TextBoxEqu8
    End Function

    Friend Function GetInputBox08() As System.Windows.Forms.TextBox
        Return TextBoxEqu9
    End Function

    Friend Function GetInputBox09() As System.Windows.Forms.TextBox
        Return TextBoxEqu10
    End Function

    Friend Function GetInputBox10() As System.Windows.Forms.TextBox
        Return TextBoxEqu1
    End Function

    Friend Function GetInputBox11() As System.Windows.Forms.TextBox
        Return InputBox11
    End Function

    Friend Function GetInputBox12() As System.Windows.Forms.TextBox
        Return InputBox12
    End Function

    Friend Function GetLabel01() As System.Windows.Forms.Label
        Return LabEqus2
    End Function

    Friend Function GetLabel02() As System.Windows.Forms.Label
        Return LabEqus3
    End Function

    Friend Function GetLabel022() As System.Windows.Forms.Label
        Return Label022
    End Function

    Friend Function GetLabel03() As System.Windows.Forms.Label
        Return LabEqus4
    End Function

    Friend Function GetLabel032() As System.Windows.Forms.Label
        Return Label032
    End Function

    Friend Function GetLabel04() As System.Windows.Forms.Label
        Return LabEqus5
    End Function

    Friend Function GetLabel042() As System.Windows.Forms.Label
        Return Label042
    End Function

    Friend Function GetLabel05() As System.Windows.Forms.Label
        Return Label05
    End Function

    Friend Function GetLabel052() As System.Windows.Forms.Label
        Return LabEqus6
    End Function

    Friend Function GetLabel06() As System.Windows.Forms.Label
        Return LabEqus7
    End Function

    Friend Function GetLabel062() As System.Windows.Forms.Label
        Return LabEqus7
    End Function

    Friend Function GetLabel07() As System.Windows.Forms.Label
        Return Label07
    End Function

    Friend Function GetLabel072() As System.Windows.Forms.Label
        Return LabEqus8
    End Function

    Friend Function GetLabel08() As System.Windows.Forms.Label
        Return Label08
    End Function

    Friend Function GetLabel082() As System.Windows.Forms.Label
        Return LabEqus9
    End Function

    Friend Function GetLabel09() As System.Windows.Forms.Label
        Return LabEqus10
    End Function

    Friend Function GetLabel1() As System.Windows.Forms.Label
        Return Label1
    End Function

    Friend Function GetLabel10() As System.Windows.Forms.Label
        Return Label10
    End Function

    Friend Function GetLabel102() As System.Windows.Forms.Label
        Return LabEqus1
    End Function

    Friend Function GetLabel11() As System.Windows.Forms.Label
        Return Label11
    End Function

    Friend Function GetLabel112() As System.Windows.Forms.Label
        Return Label112
    End Function

    Friend Function GetLabel12() As System.Windows.Forms.Label
        Return Label12
    End Function

    Friend Function GetLabel122() As System.Windows.Forms.Label
        Return Label122
    End Function

    Friend Function GetLabel13() As System.Windows.Forms.Label
        Return Label13
    End Function

    Friend Function GetLabel14() As System.Windows.Forms.Label
        Return Label14
    End Function

    Friend Function GetLabel15() As System.Windows.Forms.Label
        Return Label15
    End Function

    Friend Function GetLabel16() As System.Windows.Forms.Label
        Return Label16
    End Function

    Friend Function GetLabel162() As System.Windows.Forms.Label
        Return Label162
    End Function

    Friend Function GetLabel17() As System.Windows.Forms.Label
        Return Label17
    End Function

    Friend Function GetLabel172() As System.Windows.Forms.Label
        Return Label172
    End Function

    Friend Function GetLabel18() As System.Windows.Forms.Label
        Return Label18
    End Function

    Friend Function GetLabel182() As System.Windows.Forms.Label
        Return Label182
    End Function

    Friend Function GetLabel19() As System.Windows.Forms.Label
        Return Label19
    End Function

    Friend Function GetLabel192() As System.Windows.Forms.Label
        Return Label192
    End Function

    Friend Function GetLabel2() As System.Windows.Forms.Label
        Return label2
    End Function

    Friend Function GetLabel20() As System.Windows.Forms.Label
        Return Label20
    End Function

    Friend Function GetLabel202() As System.Windows.Forms.Label
        Return Label202
    End Function

    Friend Function GetLabel21() As System.Windows.Forms.Label
        Return Label21
    End Function

    Friend Function GetLabel212() As System.Windows.Forms.Label
        Return Label212
    End Function

    Friend Function GetLabel22() As System.Windows.Forms.Label
        Return Label22
    End Function

    ' Heading labels of the mixture view. Label23 and Label26 are value labels of the same view
    ' (RecordFileLoader), so these two headings are controls of their own.
    Friend WithEvents LabelHeading23 As System.Windows.Forms.Label
    Friend WithEvents LabelHeading26 As System.Windows.Forms.Label

    Friend Function GetLabel23() As System.Windows.Forms.Label
        Return LabelHeading23
    End Function

    Friend Function GetLabel232() As System.Windows.Forms.Label
        Return Label232
    End Function

    Friend Function GetLabel24() As System.Windows.Forms.Label
        Return Label24
    End Function

    Friend Function GetLabel242() As System.Windows.Forms.Label
        Return Label242
    End Function

    Friend Function GetLabel25() As System.Windows.Forms.Label
        Return Label25
    End Function

    Friend Function GetLabel252() As System.Windows.Forms.Label
        Return Label252
    End Function

    Friend Function GetLabel26() As System.Windows.Forms.Label
        Return LabelHeading26
    End Function

    Friend Function GetLabel262() As System.Windows.Forms.Label
        Return Label262
    End Function

    Friend Function GetLabel27() As System.Windows.Forms.Label
        Return Label27
    End Function

    Friend Function GetLabel272() As System.Windows.Forms.Label
        Return Label272
    End Function

    Friend Function GetLabel28() As System.Windows.Forms.Label
        Return Label28
    End Function

    Friend Function GetLabel29() As System.Windows.Forms.Label
        Return Label29
    End Function

    Friend Function GetLabel292() As System.Windows.Forms.Label
        Return Label292
    End Function

    Friend Function GetLabel30() As System.Windows.Forms.Label
        Return Label30
    End Function

    Friend Function GetLabel302() As System.Windows.Forms.Label
        Return Label302
    End Function

    Friend Function GetLabel31() As System.Windows.Forms.Label
        Return Label31
    End Function

    Friend Function GetLabel312() As System.Windows.Forms.Label
        Return Label312
    End Function

    Friend Function GetLabel32() As System.Windows.Forms.Label
        Return Label32
    End Function

    Friend Function GetLabel322() As System.Windows.Forms.Label
        Return Label322
    End Function

    Friend Function GetLabel33() As System.Windows.Forms.Label
        Return Label33
    End Function

    Friend Function GetLabel34() As System.Windows.Forms.Label
        Return Label34
    End Function

    Friend Function GetLabel342() As System.Windows.Forms.Label
        Return Label342
    End Function

    Friend Function GetLabel35() As System.Windows.Forms.Label
        Return Label35
    End Function

    Friend Function GetLabel36() As System.Windows.Forms.Label
        Return Label36
    End Function

    Friend Function GetLabel362() As System.Windows.Forms.Label
        Return Label362
    End Function

    Friend Function GetLabel37() As System.Windows.Forms.Label
        Return Label37
    End Function

    Friend Function GetLabel372() As System.Windows.Forms.Label
        Return Label372
    End Function

    Friend Function GetLabel38() As System.Windows.Forms.Label
        Return Label38
    End Function

    Friend Function GetLabel39() As System.Windows.Forms.Label
        Return Label39
    End Function

    Friend Function GetLabel40() As System.Windows.Forms.Label
        Return Label40
    End Function

    Friend Function GetLabel41() As System.Windows.Forms.Label
        Return Label41
    End Function

    Friend Function GetLabel42() As System.Windows.Forms.Label
        Return Label42
    End Function

    Friend Function GetLabel43() As System.Windows.Forms.Label
        Return Label43
    End Function

    Friend Function GetLabel44() As System.Windows.Forms.Label
        Return Label44
    End Function

    Friend Function GetLabel45() As System.Windows.Forms.Label
        Return Label45
    End Function

    Friend Function GetLabel452() As System.Windows.Forms.Label
        Return Label452
    End Function

    Friend Function GetLabel46() As System.Windows.Forms.Label
        Return Label46
    End Function

    Friend Function GetLabel47() As System.Windows.Forms.Label
        Return Label47
    End Function

    Friend Function GetLabel472() As System.Windows.Forms.Label
        Return Label472
    End Function

    Friend Function GetLabel48() As System.Windows.Forms.Label
        Return Label48
    End Function

    Friend Function GetLabel52() As System.Windows.Forms.Label
        Return Label52
    End Function

    Friend Function GetLabel55() As System.Windows.Forms.Label
        Return Label55
    End Function

    Friend Function GetLabelEleven() As System.Windows.Forms.Label
        Return LabelEleven
    End Function

    Friend Function GetLabelSix() As System.Windows.Forms.Label
        Return LbSymColour
    End Function

    Friend Function GetLabelTen() As System.Windows.Forms.Label
        Return LabelTen
    End Function

    Friend Function GetLabEquname() As System.Windows.Forms.Label
        Return LabEquName
    End Function

    Friend Function GetLabTimetemp() As System.Windows.Forms.Label
        Return LabTimeTemp
    End Function

    Friend Function GetLbinstru1() As System.Windows.Forms.Label
        Return LbInstru1
    End Function

    Friend Function GetLblDeflection() As System.Windows.Forms.Panel
        Return LblDeflection
    End Function

    Friend Function GetLblOutputs() As System.Windows.Forms.Panel
        Return LblOutputs
    End Function

    Friend Function GetLbpedcap() As System.Windows.Forms.Label
        Return LbPedCap
    End Function

    Friend Function GetLineGraph1() As System.Windows.Forms.Panel
        Return LineGraph1
    End Function

    Friend Function GetMenuItem02() As System.Windows.Forms.MenuItem
        Return MenuItem2
    End Function

    Friend Function GetMenuItem04() As System.Windows.Forms.MenuItem
        Return MenuItem4
    End Function

    Friend Function GetMenuItem19() As System.Windows.Forms.MenuItem
        Return MenuItem19
    End Function

    Friend Function GetMenuItem21() As System.Windows.Forms.MenuItem
        Return MenuItem21
    End Function

    Friend Function GetMenuItem48() As System.Windows.Forms.MenuItem
        Return MenuItem48
    End Function

    Friend Function GetMenuItemOne() As System.Windows.Forms.MenuItem
        Return MenuItem1
    End Function

    Friend Function GetMenuItemSix() As System.Windows.Forms.MenuItem
        Return MenuItem6
    End Function

    Friend Function GetNumericOne() As System.Windows.Forms.NumericUpDown
        Return NumSmoothten
    End Function

    Friend Function GetNumericThree() As System.Windows.Forms.NumericUpDown
        Return NumColumns
    End Function

    Friend Function GetNumericTwo() As System.Windows.Forms.NumericUpDown
        Return NumSymSize
    End Function

    Friend Function GetNumericUpDown64() As System.Windows.Forms.NumericUpDown
        Return NumLneWdh
    End Function

    Friend Function GetOptionPanel() As System.Windows.Forms.Panel
        Return OptionPanel
    End Function

    Friend Function GetOutputPanel() As System.Windows.Forms.Panel
        Return OutputPanel
    End Function

    Friend Function GetPanelOne() As System.Windows.Forms.Panel
        Return PanelOne
    End Function

    Friend Function GetPanelTwo() As System.Windows.Forms.Panel
        Return PanelTwo
    End Function

    Friend Function GetPb1() As System.Windows.Forms.PictureBox
        Return Pb1
    End Function

    Friend Function GetPdeTermLabel() As System.Windows.Forms.Label
        Return Label352
    End Function

    Friend Function GetPicture1() As System.Windows.Forms.PictureBox
        Return Picture1
    End Function

    Friend Function GetPictureBox() As System.Windows.Forms.PictureBox
        Return PictureBox1x
    End Function

    Friend Function GetPlotPanel() As System.Windows.Forms.Panel
        Return PlotPanel
    End Function

    Friend Function GetPreviewPicture() As System.Windows.Forms.PictureBox
        Return PreviewPicture
    End Function

    Friend Function GetPrintDialog1() As System.Windows.Forms.PrintDialog
        Return PrintDialog1
    End Function

    Friend Function GetProcesshelp() As System.Diagnostics.Process
        Return ProcessHelp
    End Function

    Friend Function GetProcesshelp2() As System.Diagnostics.Process
        Return ProcessApps
    End Function

    Friend Function GetResultTextBox() As System.Windows.Forms.TextBox
        Return ResultTextBox
    End Function

    Friend Function GetRichTextBox43() As System.Windows.Forms.RichTextBox
        Return RichTxtReadout
    End Function

    Friend Function GetRtxtInstr() As System.Windows.Forms.RichTextBox
        Return RtxtInstr
    End Function

    Friend Function GetSaveFileDialog1() As System.Windows.Forms.SaveFileDialog
        Return SaveFileDialog1
    End Function

    Friend Function GetSelectionBox() As System.Windows.Forms.ComboBox
        Return ComboBoxUnits
    End Function

    Friend Function GetTabControl1() As System.Windows.Forms.TabControl
        Return TabGrpControl
    End Function

    Friend Function GetTbox1() As System.Windows.Forms.TextBox
        Return Tbox1
    End Function

    Friend Function GetTbox2() As System.Windows.Forms.TextBox
        Return Tbox2
    End Function

    Friend Function GetTbox3() As System.Windows.Forms.TextBox
        Return Tbox3
    End Function

    Friend Function GetText16() As System.Windows.Forms.TextBox
        Return Text16
    End Function

    Friend Function GetTextBox01() As System.Windows.Forms.TextBox
        Return TextBox01
    End Function

    Friend Function GetTextBox02() As System.Windows.Forms.TextBox
        Return TextBox02
    End Function

    Friend Function GetTextBox03() As System.Windows.Forms.TextBox
        Return TextBox03
    End Function

    Friend Function GetTextBox05() As System.Windows.Forms.TextBox
        Return TextBox05
    End Function

    Friend Function GetTextBox06() As System.Windows.Forms.TextBox
        Return TextBox06
    End Function

    Friend Function GetTextBox07() As System.Windows.Forms.TextBox
        Return TextBox07
    End Function

    Friend Function GetTextBox08() As System.Windows.Forms.TextBox
        Return TextBox08
    End Function

    Friend Function GetTextBox09() As System.Windows.Forms.TextBox
        Return TextBox09
    End Function

    Friend Function GetTextBox10() As System.Windows.Forms.TextBox
        Return TextBox10
    End Function

    Friend Function GetTextBox11() As System.Windows.Forms.TextBox
        Return TextBox11
    End Function

    Friend Function GetTextBox12() As System.Windows.Forms.TextBox
        Return TextBox12
    End Function

    Friend Function GetTextBox13() As System.Windows.Forms.TextBox
        Return TextBox13
    End Function

    Friend Function GetTextBox14() As System.Windows.Forms.TextBox
        Return TextBox14
    End Function

    Friend Function GetTextBox15() As System.Windows.Forms.TextBox
        Return TextBox15
    End Function

    Friend Function GetTextBox16() As System.Windows.Forms.TextBox
        Return TextBox16
    End Function

    Friend Function GetTextBox17() As System.Windows.Forms.TextBox
        Return TextBox17
    End Function

    Friend Function GetTextBox18() As System.Windows.Forms.TextBox
        Return TextBox18
    End Function

    Friend Function GetTextBox19() As System.Windows.Forms.TextBox
        Return TextBox19
    End Function

    Friend Function GetTextBox20() As System.Windows.Forms.TextBox
        Return TextBox20
    End Function

    Friend Function GetTextBox21() As System.Windows.Forms.TextBox
        Return TextBox21
    End Function

    Friend Function GetTextBox22() As System.Windows.Forms.TextBox
        Return TextBox22
    End Function

    Friend Function GetTextBox23() As System.Windows.Forms.TextBox
        Return TextBox23
    End Function

    Friend Function GetTextBox24() As System.Windows.Forms.TextBox
        Return TextBox24
    End Function

    Friend Function GetTextBox25() As System.Windows.Forms.TextBox
        Return TextBox25
    End Function

    Friend Function GetTextBox26() As System.Windows.Forms.TextBox
        Return TextBox26
    End Function

    Friend Function GetTextBox27() As System.Windows.Forms.TextBox
        Return TextBox27
    End Function

    Friend Function GetTextBox28() As System.Windows.Forms.TextBox
        Return TextBox28
    End Function

    Friend Function GetTextBox4() As System.Windows.Forms.TextBox
        Return TxtOptGrLegend
    End Function

    Friend Function GetTextBoxOne() As System.Windows.Forms.TextBox
        Return TxtGraphData
    End Function

    Friend Function GetThirdInc() As System.Windows.Forms.NumericUpDown
        Return NumStep
    End Function

    Friend Function GetToolBar5() As System.Windows.Forms.ToolBar
        Return ToolBar5
    End Function

    Friend Function GetY1Caption() As System.Windows.Forms.Label
        Return Y1Caption
    End Function

    Friend Function GetY2Caption() As System.Windows.Forms.Label
        Return Y2Caption
    End Function

    Friend Function GetY2Value() As System.Windows.Forms.Label
        Return Y2Value
    End Function

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.menureg = New System.Windows.Forms.MenuItem()
        Me.MenuItem22 = New System.Windows.Forms.MenuItem()
        Me.MenuItem23 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.MenuItem24 = New System.Windows.Forms.MenuItem()
        Me.MenuItem26 = New System.Windows.Forms.MenuItem()
        Me.MenuItem27 = New System.Windows.Forms.MenuItem()
        Me.MenuItem28 = New System.Windows.Forms.MenuItem()
        Me.MenuItem29 = New System.Windows.Forms.MenuItem()
        Me.MenuItem30 = New System.Windows.Forms.MenuItem()
        Me.MenuItem31 = New System.Windows.Forms.MenuItem()
        Me.MenuItem34 = New System.Windows.Forms.MenuItem()
        Me.MenuItem35 = New System.Windows.Forms.MenuItem()
        Me.MenuItem36 = New System.Windows.Forms.MenuItem()
        Me.MenuItem37 = New System.Windows.Forms.MenuItem()
        Me.MenuItem38 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.MenuItem12 = New System.Windows.Forms.MenuItem()
        Me.MenuItem13 = New System.Windows.Forms.MenuItem()
        Me.MenuItem14 = New System.Windows.Forms.MenuItem()
        Me.MenuItem15 = New System.Windows.Forms.MenuItem()
        Me.MenuItem16 = New System.Windows.Forms.MenuItem()
        Me.MenuItem17 = New System.Windows.Forms.MenuItem()
        Me.MenuItem18 = New System.Windows.Forms.MenuItem()
        Me.MenuItem19 = New System.Windows.Forms.MenuItem()
        Me.MenuItem25 = New System.Windows.Forms.MenuItem()
        Me.MenuItem32 = New System.Windows.Forms.MenuItem()
        Me.MenuItem33 = New System.Windows.Forms.MenuItem()
        Me.MenuItem48 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.MenuItem20 = New System.Windows.Forms.MenuItem()
        Me.MenuItem21 = New System.Windows.Forms.MenuItem()
        Me.Tabunits = New System.Windows.Forms.TabPage()
        Me.Tabequations = New System.Windows.Forms.TabPage()
        Me.Tabchemical = New System.Windows.Forms.TabPage()
        Me.Tabdatafiles = New System.Windows.Forms.TabPage()
        Me.Tabgraphs = New System.Windows.Forms.TabPage()
        Me.TabInfoCharts = New System.Windows.Forms.TabPage()
        Me.TabExtPrograms = New System.Windows.Forms.TabPage()
        Me.TabOptions = New System.Windows.Forms.TabPage()
        Me.TabGrGen = New System.Windows.Forms.TabPage()
        Me.TabTitles = New System.Windows.Forms.TabPage()
        Me.TabGrpOptions = New System.Windows.Forms.TabPage()
        Me.TabPieChart = New System.Windows.Forms.TabPage()
        Me.TabMoreOptions = New System.Windows.Forms.TabPage()
        Me.TabFurtherOptions = New System.Windows.Forms.TabPage()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me._aconBox = New System.Windows.Forms.TextBox()
        Me._bconBox = New System.Windows.Forms.TextBox()
        Me._cconBox = New System.Windows.Forms.TextBox()
        Me._data_1_0 = New System.Windows.Forms.TextBox()
        Me._data_1_1 = New System.Windows.Forms.TextBox()
        Me._data_1_2 = New System.Windows.Forms.TextBox()
        Me._data_1_3 = New System.Windows.Forms.TextBox()
        Me._data_label_0 = New System.Windows.Forms.Label()
        Me._data_label_1 = New System.Windows.Forms.Label()
        Me._data_label_2 = New System.Windows.Forms.Label()
        Me._data_label_3 = New System.Windows.Forms.Label()
        Me._Label10_0 = New System.Windows.Forms.Label()
        Me._Label10_1 = New System.Windows.Forms.Label()
        Me._Label2_1 = New System.Windows.Forms.Label()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me._Label3_1 = New System.Windows.Forms.Label()
        Me._Label3_2 = New System.Windows.Forms.Label()
        Me._Label3_3 = New System.Windows.Forms.Label()
        Me._Label3_4 = New System.Windows.Forms.Label()
        Me._Label7_0 = New System.Windows.Forms.Label()
        Me._Label7_1 = New System.Windows.Forms.Label()
        Me._Label7_2 = New System.Windows.Forms.Label()
        Me._Label7_3 = New System.Windows.Forms.Label()
        Me._Label7_5 = New System.Windows.Forms.Label()
        Me._Label8_0 = New System.Windows.Forms.Label()
        Me._Label8_3 = New System.Windows.Forms.Label()
        Me._Label8_5 = New System.Windows.Forms.Label()
        Me._Label8_6 = New System.Windows.Forms.Label()
        Me._Label8_7 = New System.Windows.Forms.Label()
        Me._Label9_3 = New System.Windows.Forms.Label()
        Me._Label9_5 = New System.Windows.Forms.Label()
        Me._Line1_1 = New System.Windows.Forms.Label()
        Me._Line1_2 = New System.Windows.Forms.Label()
        Me._Operator_0 = New System.Windows.Forms.Button()
        Me._Operator_1 = New System.Windows.Forms.Button()
        Me._Operator_2 = New System.Windows.Forms.Button()
        Me._Operator_3 = New System.Windows.Forms.Button()
        Me._Operator_5 = New System.Windows.Forms.Button()
        Me._Operator_6 = New System.Windows.Forms.Button()
        Me._stream_info_0 = New System.Windows.Forms.TextBox()
        Me._stream_info_1 = New System.Windows.Forms.TextBox()
        Me._stream_info_2 = New System.Windows.Forms.TextBox()
        Me._stream_info_3 = New System.Windows.Forms.TextBox()
        Me._stream_info_4 = New System.Windows.Forms.TextBox()
        Me._stream_info_5 = New System.Windows.Forms.TextBox()
        Me._Text5_1 = New System.Windows.Forms.TextBox()
        Me._Text5_2 = New System.Windows.Forms.TextBox()
        Me._Text5_5 = New System.Windows.Forms.TextBox()
        Me._Text5_6 = New System.Windows.Forms.TextBox()
        Me._Text5_7 = New System.Windows.Forms.TextBox()
        Me.ActionButton01 = New System.Windows.Forms.Button()
        Me.ActionButton03 = New System.Windows.Forms.Button()
        Me.ActionButton04 = New System.Windows.Forms.Button()
        Me.ActionButton05 = New System.Windows.Forms.Button()
        Me.ActionButton06 = New System.Windows.Forms.Button()
        Me.ActionButton07 = New System.Windows.Forms.Button()
        Me.ActionButton08 = New System.Windows.Forms.Button()
        Me.ActionButton09 = New System.Windows.Forms.Button()
        Me.amol = New System.Windows.Forms.TextBox()
        Me.AnswerLabel = New System.Windows.Forms.Label()
        Me.bmol = New System.Windows.Forms.TextBox()
        Me.bots_text = New System.Windows.Forms.TextBox()
        Me.Button01 = New System.Windows.Forms.Button()
        Me.BtnApply = New System.Windows.Forms.Button()
        Me.Button02 = New System.Windows.Forms.Button()
        Me.SetActionButton(New System.Windows.Forms.Button())
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.calch = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.cccos = New System.Windows.Forms.Button()
        Me.ccsin = New System.Windows.Forms.Button()
        Me.Channel1MaxText = New System.Windows.Forms.TextBox()
        Me.Channel1MaxWidthText = New System.Windows.Forms.TextBox()
        Me.Channel1Text = New System.Windows.Forms.TextBox()
        Me.Channel2MaxText = New System.Windows.Forms.TextBox()
        Me.Channel2MaxWidthText = New System.Windows.Forms.TextBox()
        Me.Channel2Text = New System.Windows.Forms.TextBox()
        Me.Channel3MaxText = New System.Windows.Forms.TextBox()
        Me.Channel3MaxWidthText = New System.Windows.Forms.TextBox()
        Me.Channel3Text = New System.Windows.Forms.TextBox()
        Me.Channel4Text = New System.Windows.Forms.TextBox()
        Me.checkBox1 = New System.Windows.Forms.CheckBox()
        Me.ChkNoCurve = New System.Windows.Forms.CheckBox()
        Me.ChkSmooth = New System.Windows.Forms.CheckBox()
        Me.CmbAddGraph = New System.Windows.Forms.ComboBox()
        Me.CmbLineStepType = New System.Windows.Forms.ComboBox()
        Me.CmbLineStyle = New System.Windows.Forms.ComboBox()
        Me.CmbLineTyp = New System.Windows.Forms.ComboBox()
        Me.CmbMarkers = New System.Windows.Forms.ComboBox()
        Me.cmd_inv_trig = New System.Windows.Forms.Button()
        Me.cmol = New System.Windows.Forms.TextBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.com_name = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUnits = New System.Windows.Forms.ComboBox()
        Me.Combox_dataload = New System.Windows.Forms.ComboBox()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command4 = New System.Windows.Forms.Button()
        Me.Command5 = New System.Windows.Forms.Button()
        Me.comp_name = New System.Windows.Forms.TextBox()
        Me.compn = New System.Windows.Forms.TextBox()
        Me.DataGrid = New System.Windows.Forms.DataGridView()
        Me.DataGridView61 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewData = New System.Windows.Forms.DataGridView()
        Me.DataStatementLabel = New System.Windows.Forms.Label()
        Me.DlgFile = New System.Windows.Forms.OpenFileDialog()
        Me.dresults = New System.Windows.Forms.Button()
        Me.en_okay = New System.Windows.Forms.Button()
        Me.EquationLabel = New System.Windows.Forms.Label()
        Me.f_text = New System.Windows.Forms.TextBox()
        Me.Form_Grid = New System.Windows.Forms.DataGridView()
        Me.FormulaInput = New System.Windows.Forms.Panel()
        Me.Frame2_truss = New System.Windows.Forms.GroupBox()
        Me.fstreams = New System.Windows.Forms.TextBox()
        Me.GroupBox01 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBoxOne = New System.Windows.Forms.GroupBox()
        Me.h_change = New System.Windows.Forms.Button()
        Me.HypButton = New System.Windows.Forms.Button()
        Me.ImpPan = New System.Windows.Forms.Panel()
        Me.InputBox11 = New System.Windows.Forms.TextBox()
        Me.InputBox12 = New System.Windows.Forms.TextBox()
        Me.LabDataNote1 = New System.Windows.Forms.Label()
        Me.LabDataNote2 = New System.Windows.Forms.Label()
        Me.LabDataNote3 = New System.Windows.Forms.Label()
        Me.Label022 = New System.Windows.Forms.Label()
        Me.Label032 = New System.Windows.Forms.Label()
        Me.Label042 = New System.Windows.Forms.Label()
        Me.Label05 = New System.Windows.Forms.Label()
        Me.Label07 = New System.Windows.Forms.Label()
        Me.Label08 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label322 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label342 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label352 = New System.Windows.Forms.Label()
        Me.Label362 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label372 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label452 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label472 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelEleven = New System.Windows.Forms.Label()
        Me.LabelTen = New System.Windows.Forms.Label()
        Me.LabEquName = New System.Windows.Forms.Label()
        Me.LabEqus1 = New System.Windows.Forms.Label()
        Me.LabEqus10 = New System.Windows.Forms.Label()
        Me.LabEqus2 = New System.Windows.Forms.Label()
        Me.LabEqus3 = New System.Windows.Forms.Label()
        Me.LabEqus4 = New System.Windows.Forms.Label()
        Me.LabEqus5 = New System.Windows.Forms.Label()
        Me.LabEqus6 = New System.Windows.Forms.Label()
        Me.LabEqus7 = New System.Windows.Forms.Label()
        Me.LabEqus8 = New System.Windows.Forms.Label()
        Me.LabEqus9 = New System.Windows.Forms.Label()
        Me.LabGr1 = New System.Windows.Forms.Label()
        Me.LabGr2 = New System.Windows.Forms.Label()
        Me.LabGr3 = New System.Windows.Forms.Label()
        Me.LabGr4 = New System.Windows.Forms.Label()
        Me.LabGr5 = New System.Windows.Forms.Label()
        Me.LabGr6 = New System.Windows.Forms.Label()
        Me.LabMaxX = New System.Windows.Forms.Label()
        Me.LabMinX = New System.Windows.Forms.Label()
        Me.LabOptColour = New System.Windows.Forms.Label()
        Me.LabStep = New System.Windows.Forms.Label()
        Me.LabTimeTemp = New System.Windows.Forms.Label()
        Me.LabTreeNote = New System.Windows.Forms.Label()
        Me.labunitresult = New System.Windows.Forms.Label()
        Me.LbGraphEq = New System.Windows.Forms.Label()
        Me.LbInstru1 = New System.Windows.Forms.Label()
        Me.LblDeflection = New System.Windows.Forms.Panel()
        Me.LblOutputs = New System.Windows.Forms.Panel()
        Me.LbPedCap = New System.Windows.Forms.Label()
        Me.LbSymColour = New System.Windows.Forms.Label()
        Me.Line18 = New System.Windows.Forms.Label()
        Me.Line27 = New System.Windows.Forms.Label()
        Me.Line28 = New System.Windows.Forms.Label()
        Me.Line32 = New System.Windows.Forms.Label()
        Me.Line33 = New System.Windows.Forms.Label()
        Me.Line34 = New System.Windows.Forms.Label()
        Me.Line35 = New System.Windows.Forms.Label()
        Me.Line36 = New System.Windows.Forms.Label()
        Me.Line37 = New System.Windows.Forms.Label()
        Me.Line42 = New System.Windows.Forms.Label()
        Me.Line43 = New System.Windows.Forms.Label()
        Me.Line44 = New System.Windows.Forms.Label()
        Me.LineGraph1 = New System.Windows.Forms.Panel()
        Me.m_dgv_MB = New System.Windows.Forms.DataGridView()
        Me.massmol = New System.Windows.Forms.RadioButton()
        Me.massv = New System.Windows.Forms.RadioButton()
        Me.MaxXAxis = New System.Windows.Forms.NumericUpDown()
        Me.MinXAxis = New System.Windows.Forms.NumericUpDown()
        Me.mmswap = New System.Windows.Forms.CheckBox()
        Me.ModeButton = New System.Windows.Forms.Button()
        Me.mol_clear = New System.Windows.Forms.Button()
        Me.mol_okay = New System.Windows.Forms.Button()
        Me.mol_save = New System.Windows.Forms.Button()
        Me.n_num_lab = New System.Windows.Forms.Label()
        Me.ncomp = New System.Windows.Forms.TextBox()
        Me.next_comp = New System.Windows.Forms.Button()
        Me.NNum1 = New System.Windows.Forms.NumericUpDown()
        Me.NNum2 = New System.Windows.Forms.NumericUpDown()
        Me.NNum3 = New System.Windows.Forms.NumericUpDown()
        Me.NNum4 = New System.Windows.Forms.NumericUpDown()
        Me.NNum5 = New System.Windows.Forms.NumericUpDown()
        Me.NNum6 = New System.Windows.Forms.NumericUpDown()
        Me.nstream = New System.Windows.Forms.Label()
        Me.NumColumns = New System.Windows.Forms.NumericUpDown()
        Me.NumLneWdh = New System.Windows.Forms.NumericUpDown()
        Me.NumSmoothten = New System.Windows.Forms.NumericUpDown()
        Me.NumStep = New System.Windows.Forms.NumericUpDown()
        Me.NumSymSize = New System.Windows.Forms.NumericUpDown()
        Me.OptionPanel = New System.Windows.Forms.Panel()
        Me.OutputPanel = New System.Windows.Forms.Panel()
        Me.panel_equations = New System.Windows.Forms.Panel()
        Me.PanelGraphs = New System.Windows.Forms.Panel()
        Me.PanelOne = New System.Windows.Forms.Panel()
        Me.PanelTwo = New System.Windows.Forms.Panel()
        Me.PanelUnits = New System.Windows.Forms.Panel()
        Me.Pb1 = New System.Windows.Forms.PictureBox()
        Me.pchange = New System.Windows.Forms.TextBox()
        Me.per_sub_2_str1 = New System.Windows.Forms.TextBox()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1x = New System.Windows.Forms.PictureBox()
        Me.PlotPanel = New System.Windows.Forms.Panel()
        Me.PowerYxButton = New System.Windows.Forms.Button()
        Me.PreviewPicture = New System.Windows.Forms.PictureBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ProcessApps = New System.Diagnostics.Process()
        Me.ProcessHelp = New System.Diagnostics.Process()
        Me.prod_comp = New System.Windows.Forms.Button()
        Me.pstreams = New System.Windows.Forms.TextBox()
        Me.R_flux = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.radioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.radioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.Rect_num = New System.Windows.Forms.Label()
        Me.rel_strip = New System.Windows.Forms.TextBox()
        Me.RelativeVolumeBox = New System.Windows.Forms.TextBox()
        Me.ResultTextBox = New System.Windows.Forms.TextBox()
        Me.RichTxtReadout = New System.Windows.Forms.RichTextBox()
        Me.RtxtInstr = New System.Windows.Forms.RichTextBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.sqr = New System.Windows.Forms.Button()
        Me.sqrt = New System.Windows.Forms.Button()
        Me.strip_num = New System.Windows.Forms.Label()
        Me.TabGrpControl = New System.Windows.Forms.TabControl()
        Me.tabmain = New System.Windows.Forms.TabControl()
        Me.TanButton = New System.Windows.Forms.Button()
        Me.Tbox1 = New System.Windows.Forms.TextBox()
        Me.Tbox2 = New System.Windows.Forms.TextBox()
        Me.Tbox3 = New System.Windows.Forms.TextBox()
        Me.tcal = New System.Windows.Forms.Button()
        Me.Temp_change = New System.Windows.Forms.TextBox()
        Me.Text16 = New System.Windows.Forms.TextBox()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.TextBox01 = New System.Windows.Forms.TextBox()
        Me.TextBox02 = New System.Windows.Forms.TextBox()
        Me.TextBox03 = New System.Windows.Forms.TextBox()
        Me.TextBox05 = New System.Windows.Forms.TextBox()
        Me.TextBox06 = New System.Windows.Forms.TextBox()
        Me.TextBox07 = New System.Windows.Forms.TextBox()
        Me.TextBox08 = New System.Windows.Forms.TextBox()
        Me.TextBox09 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBoxEqu1 = New System.Windows.Forms.TextBox()
        Me.TextBoxEqu10 = New System.Windows.Forms.TextBox()
        Me.TextBoxEqu2 = New System.Windows.Forms.TextBox()
        Me.TextBoxEqu3 = New System.Windows.Forms.TextBox()
        Me.TextBoxEqu4 = New System.Windows.Forms.TextBox()
        Me.TextBoxEqu5 = New System.Windows.Forms.TextBox()
        Me.TextBoxEqu6 = New System.Windows.Forms.TextBox()
        Me.TextBoxEqu7 = New System.Windows.Forms.TextBox()
        Me.TextBoxEqu8 = New System.Windows.Forms.TextBox()
        Me.TextBoxEqu9 = New System.Windows.Forms.TextBox()
        Me.ToolBar5 = New System.Windows.Forms.ToolBar()
        Me.tops_text = New System.Windows.Forms.TextBox()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.txt_a1 = New System.Windows.Forms.TextBox()
        Me.txt_a2 = New System.Windows.Forms.TextBox()
        Me.txt_a3 = New System.Windows.Forms.TextBox()
        Me.txt_a4 = New System.Windows.Forms.TextBox()
        Me.txt_a5 = New System.Windows.Forms.TextBox()
        Me.txt_a6 = New System.Windows.Forms.TextBox()
        Me.txt_f1 = New System.Windows.Forms.TextBox()
        Me.txt_f2 = New System.Windows.Forms.TextBox()
        Me.txt_f3 = New System.Windows.Forms.TextBox()
        Me.txt_f4 = New System.Windows.Forms.TextBox()
        Me.txt_f5 = New System.Windows.Forms.TextBox()
        Me.txt_f6 = New System.Windows.Forms.TextBox()
        Me.txt_x1 = New System.Windows.Forms.TextBox()
        Me.txt_x2 = New System.Windows.Forms.TextBox()
        Me.txt_x3 = New System.Windows.Forms.TextBox()
        Me.txt_x4 = New System.Windows.Forms.TextBox()
        Me.txt_x5 = New System.Windows.Forms.TextBox()
        Me.txt_x6 = New System.Windows.Forms.TextBox()
        Me.TxtGraphData = New System.Windows.Forms.TextBox()
        Me.TxtGrLegend = New System.Windows.Forms.TextBox()
        Me.TxtGrTitle = New System.Windows.Forms.TextBox()
        Me.TxtGrXAxis = New System.Windows.Forms.TextBox()
        Me.TxtGrYAxis = New System.Windows.Forms.TextBox()
        Me.TxtOptGrLegend = New System.Windows.Forms.TextBox()
        Me.TxtUnitInput = New System.Windows.Forms.TextBox()
        Me.volume = New System.Windows.Forms.RadioButton()
        Me.weights = New System.Windows.Forms.RadioButton()
        Me.Y1Caption = New System.Windows.Forms.Label()
        Me.Y2Caption = New System.Windows.Forms.Label()
        Me.Y2Value = New System.Windows.Forms.Label()
        Me.ZedGraphControl2 = New ZedGraph.ZedGraphControl()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me.Frame10 = New System.Windows.Forms.GroupBox()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.SuspendLayout()
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem5, Me.MenuItem7, Me.MenuItem8})
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem9, Me.MenuItem10, Me.MenuItem11, Me.MenuItem12, Me.MenuItem13, Me.MenuItem14, Me.MenuItem15, Me.MenuItem16, Me.MenuItem17})
        Me.MenuItem3.Text = "MenuItem3"
        Me.MenuItem9.Index = 0
        Me.MenuItem9.Text = ResourceStrings.cpn(133210539)
        Me.MenuItem10.Index = 1
        Me.MenuItem10.Text = ResourceStrings.cpn(133210566)
        Me.MenuItem11.Index = 2
        Me.MenuItem11.Text = ResourceStrings.cpn(133210206)
        Me.MenuItem12.Index = 3
        Me.MenuItem12.Text = ResourceStrings.cpn(133210607)
        Me.MenuItem13.Index = 4
        Me.MenuItem13.Text = ResourceStrings.cpn(133210242)
        Me.MenuItem14.Index = 5
        Me.MenuItem14.Text = ResourceStrings.cpn(133175727)
        Me.MenuItem15.Index = 6
        Me.MenuItem15.Text = ResourceStrings.cpn(133175590)
        Me.MenuItem16.Index = 7
        Me.MenuItem16.Text = ResourceStrings.cpn(133211372)
        Me.MenuItem17.Index = 8
        Me.MenuItem17.Text = ResourceStrings.cpn(133210156)
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem18, Me.MenuItem20, Me.MenuItem22, Me.MenuItem23, Me.MenuItem25, Me.MenuItem26, Me.MenuItem27, Me.MenuItem28, Me.MenuItem29})
        Me.MenuItem5.Text = "MenuItem5"
        Me.MenuItem18.Index = 0
        Me.MenuItem18.Text = ResourceStrings.cpn(133210552)
        Me.MenuItem20.Index = 1
        Me.MenuItem20.Text = ResourceStrings.cpn(133210805)
        Me.MenuItem22.Index = 2
        Me.MenuItem22.Text = ResourceStrings.cpn(133176109)
        Me.MenuItem23.Index = 3
        Me.MenuItem23.Text = ResourceStrings.cpn(133175510)
        Me.MenuItem25.Index = 4
        Me.MenuItem25.Text = ResourceStrings.cpn(133175467)
        Me.MenuItem26.Index = 5
        Me.MenuItem26.Text = ResourceStrings.cpn(133175343)
        Me.MenuItem27.Index = 6
        Me.MenuItem27.Text = ResourceStrings.cpn(133175354)
        Me.MenuItem28.Index = 7
        Me.MenuItem28.Text = ResourceStrings.cpn(133175304)
        Me.MenuItem29.Index = 8
        Me.MenuItem29.Text = ResourceStrings.cpn(133210775)
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 2
        Me.MenuItem7.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem30, Me.MenuItem31, Me.MenuItem32, Me.MenuItem33, Me.MenuItem34, Me.MenuItem35, Me.MenuItem36, Me.MenuItem37, Me.MenuItem38})
        Me.MenuItem7.Text = "MenuItem7"
        Me.MenuItem30.Index = 0
        Me.MenuItem30.Text = ResourceStrings.cpn(133210790)
        Me.MenuItem31.Index = 1
        Me.MenuItem31.Text = ResourceStrings.cpn(133210816)
        Me.MenuItem32.Index = 2
        Me.MenuItem32.Text = ResourceStrings.cpn(133210379)
        Me.MenuItem33.Index = 3
        Me.MenuItem33.Text = ResourceStrings.cpn(133210470)
        Me.MenuItem34.Index = 4
        Me.MenuItem34.Text = ResourceStrings.cpn(133175703)
        Me.MenuItem35.Index = 5
        Me.MenuItem35.Text = ResourceStrings.cpn(133175662)
        Me.MenuItem36.Index = 6
        Me.MenuItem36.Text = ResourceStrings.cpn(133175774)
        Me.MenuItem37.Index = 7
        Me.MenuItem37.Text = ResourceStrings.cpn(133176140)
        Me.MenuItem38.Index = 8
        Me.MenuItem38.Text = ResourceStrings.cpn(133175753)
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 3
        Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem48, Me.MenuItem19, Me.MenuItem24, Me.MenuItem4, Me.menureg, Me.MenuItem21, Me.MenuItem1, Me.MenuItem6, Me.MenuItem2})
        Me.MenuItem8.Text = "MenuItem8"
        Me.MenuItem48.Index = 0
        Me.MenuItem48.Text = ResourceStrings.cpn(133210484)
        Me.MenuItem19.Index = 1
        Me.MenuItem19.Text = ResourceStrings.cpn(133210500)
        Me.MenuItem24.Index = 2
        Me.MenuItem24.Text = ResourceStrings.cpn(133210451)
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = ResourceStrings.cpn(133211031)
        Me.menureg.Index = 4
        Me.menureg.Text = ResourceStrings.cpn(133210434)
        Me.MenuItem21.Index = 5
        Me.MenuItem21.Text = ResourceStrings.cpn(133211126)
        Me.MenuItem1.Index = 6
        Me.MenuItem1.Text = ResourceStrings.cpn(133210660)
        Me.MenuItem6.Index = 7
        Me.MenuItem6.Text = ResourceStrings.cpn(133210120)
        Me.MenuItem2.Index = 8
        Me.MenuItem2.Text = "MenuItem2"
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(250, 128)
        Me.TreeView1.TabIndex = 0
        '
        'RtxtInstr
        '
        Me.RtxtInstr.Location = New System.Drawing.Point(256, 0)
        Me.RtxtInstr.Name = "RtxtInstr"
        Me.RtxtInstr.Size = New System.Drawing.Size(530, 128)
        Me.RtxtInstr.TabIndex = 1
        '
        'tabmain
        '
        Me.tabmain.Location = New System.Drawing.Point(0, 128)
        Me.tabmain.Name = "tabmain"
        Me.tabmain.Size = New System.Drawing.Size(800, 472)
        Me.tabmain.TabIndex = 2
        Me.tabmain.Controls.AddRange(New System.Windows.Forms.Control() {Me.Tabunits, Me.Tabequations, Me.Tabchemical, Me.Tabdatafiles, Me.Tabgraphs, Me.TabInfoCharts, Me.TabExtPrograms, Me.TabOptions})
        '
        'Tabunits
        '
        Me.Tabunits.AutoScroll = True
        Me.Tabunits.Name = ResourceStrings.cpn(133186171)
        Me.Tabunits.TabIndex = 0
        Me.Tabunits.Text = "Tabunits"
        '
        'PanelUnits
        '
        Me.PanelUnits.Location = New System.Drawing.Point(8, 8)
        Me.PanelUnits.Name = "PanelUnits"
        Me.PanelUnits.Size = New System.Drawing.Size(780, 440)
        Me.PanelUnits.TabIndex = 0
        Me.PanelUnits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tabunits.Controls.AddRange(New System.Windows.Forms.Control() {Me.PanelUnits})
        '
        'Tabequations
        '
        Me.Tabequations.AutoScroll = True
        Me.Tabequations.Name = ResourceStrings.cpn(133186256)
        Me.Tabequations.TabIndex = 1
        Me.Tabequations.Text = "Tabequations"
        '
        'panel_equations
        '
        Me.panel_equations.Location = New System.Drawing.Point(8, 8)
        Me.panel_equations.Name = "panel_equations"
        Me.panel_equations.Size = New System.Drawing.Size(780, 440)
        Me.panel_equations.TabIndex = 0
        Me.panel_equations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tabequations.Controls.AddRange(New System.Windows.Forms.Control() {Me.panel_equations})
        '
        'Tabchemical
        '
        Me.Tabchemical.AutoScroll = True
        Me.Tabchemical.Name = ResourceStrings.cpn(133191921)
        Me.Tabchemical.TabIndex = 2
        Me.Tabchemical.Text = "Tabchemical"
        '
        '_aconBox
        '
        Me._aconBox.Location = New System.Drawing.Point(644, 46)
        Me._aconBox.Name = "_aconBox"
        Me._aconBox.Size = New System.Drawing.Size(100, 20)
        Me._aconBox.TabIndex = 0
        '
        '_bconBox
        '
        Me._bconBox.Location = New System.Drawing.Point(8, 72)
        Me._bconBox.Name = "_bconBox"
        Me._bconBox.Size = New System.Drawing.Size(100, 20)
        Me._bconBox.TabIndex = 1
        '
        '_cconBox
        '
        Me._cconBox.Location = New System.Drawing.Point(114, 72)
        Me._cconBox.Name = "_cconBox"
        Me._cconBox.Size = New System.Drawing.Size(100, 20)
        Me._cconBox.TabIndex = 2
        '
        '_data_1_0
        '
        Me._data_1_0.Location = New System.Drawing.Point(538, 46)
        Me._data_1_0.Name = "_data_1_0"
        Me._data_1_0.Size = New System.Drawing.Size(100, 20)
        Me._data_1_0.TabIndex = 3
        '
        '_data_1_1
        '
        Me._data_1_1.Location = New System.Drawing.Point(644, 46)
        Me._data_1_1.Name = "_data_1_1"
        Me._data_1_1.Size = New System.Drawing.Size(100, 20)
        Me._data_1_1.TabIndex = 4
        '
        '_data_1_2
        '
        Me._data_1_2.Location = New System.Drawing.Point(8, 76)
        Me._data_1_2.Name = "_data_1_2"
        Me._data_1_2.Size = New System.Drawing.Size(100, 20)
        Me._data_1_2.TabIndex = 5
        '
        '_data_1_3
        '
        Me._data_1_3.Location = New System.Drawing.Point(114, 76)
        Me._data_1_3.Name = "_data_1_3"
        Me._data_1_3.Size = New System.Drawing.Size(100, 20)
        Me._data_1_3.TabIndex = 6
        '
        '_data_label_0
        '
        Me._data_label_0.Location = New System.Drawing.Point(326, 76)
        Me._data_label_0.Name = "_data_label_0"
        Me._data_label_0.Size = New System.Drawing.Size(130, 20)
        Me._data_label_0.TabIndex = 7
        Me._data_label_0.Text = "_data_label_0"
        '
        '_data_label_1
        '
        Me._data_label_1.Location = New System.Drawing.Point(462, 76)
        Me._data_label_1.Name = "_data_label_1"
        Me._data_label_1.Size = New System.Drawing.Size(130, 20)
        Me._data_label_1.TabIndex = 8
        Me._data_label_1.Text = "_data_label_1"
        '
        '_data_label_2
        '
        Me._data_label_2.Location = New System.Drawing.Point(598, 76)
        Me._data_label_2.Name = "_data_label_2"
        Me._data_label_2.Size = New System.Drawing.Size(130, 20)
        Me._data_label_2.TabIndex = 9
        Me._data_label_2.Text = "_data_label_2"
        '
        '_data_label_3
        '
        Me._data_label_3.Location = New System.Drawing.Point(8, 106)
        Me._data_label_3.Name = "_data_label_3"
        Me._data_label_3.Size = New System.Drawing.Size(130, 20)
        Me._data_label_3.TabIndex = 10
        Me._data_label_3.Text = "_data_label_3"
        '
        '_Label10_0
        '
        Me._Label10_0.Location = New System.Drawing.Point(280, 102)
        Me._Label10_0.Name = "_Label10_0"
        Me._Label10_0.Size = New System.Drawing.Size(130, 20)
        Me._Label10_0.TabIndex = 11
        Me._Label10_0.Text = "_Label10_0"
        '
        '_Label10_1
        '
        Me._Label10_1.Location = New System.Drawing.Point(8, 60)
        Me._Label10_1.Name = "_Label10_1"
        Me._Label10_1.Size = New System.Drawing.Size(130, 20)
        Me._Label10_1.TabIndex = 12
        Me._Label10_1.Text = "_Label10_1"
        '
        '_Label7_0
        '
        Me._Label7_0.Location = New System.Drawing.Point(432, 76)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.Size = New System.Drawing.Size(130, 20)
        Me._Label7_0.TabIndex = 13
        Me._Label7_0.Text = "_Label7_0"
        '
        '_Label7_1
        '
        Me._Label7_1.Location = New System.Drawing.Point(416, 102)
        Me._Label7_1.Name = "_Label7_1"
        Me._Label7_1.Size = New System.Drawing.Size(130, 20)
        Me._Label7_1.TabIndex = 14
        Me._Label7_1.Text = "_Label7_1"
        '
        '_Label7_2
        '
        Me._Label7_2.Location = New System.Drawing.Point(8, 128)
        Me._Label7_2.Name = "_Label7_2"
        Me._Label7_2.Size = New System.Drawing.Size(130, 20)
        Me._Label7_2.TabIndex = 15
        Me._Label7_2.Text = "_Label7_2"
        '
        '_Label7_3
        '
        Me._Label7_3.Location = New System.Drawing.Point(280, 128)
        Me._Label7_3.Name = "_Label7_3"
        Me._Label7_3.Size = New System.Drawing.Size(130, 20)
        Me._Label7_3.TabIndex = 16
        Me._Label7_3.Text = "_Label7_3"
        '
        '_Label7_5
        '
        Me._Label7_5.Location = New System.Drawing.Point(8, 102)
        Me._Label7_5.Name = "_Label7_5"
        Me._Label7_5.Size = New System.Drawing.Size(130, 20)
        Me._Label7_5.TabIndex = 17
        Me._Label7_5.Text = "_Label7_5"
        '
        '_Label8_0
        '
        Me._Label8_0.Location = New System.Drawing.Point(568, 76)
        Me._Label8_0.Name = "_Label8_0"
        Me._Label8_0.Size = New System.Drawing.Size(130, 20)
        Me._Label8_0.TabIndex = 18
        Me._Label8_0.Text = "_Label8_0"
        '
        '_Label8_3
        '
        Me._Label8_3.Location = New System.Drawing.Point(416, 128)
        Me._Label8_3.Name = "_Label8_3"
        Me._Label8_3.Size = New System.Drawing.Size(130, 20)
        Me._Label8_3.TabIndex = 19
        Me._Label8_3.Text = "_Label8_3"
        '
        '_Label8_5
        '
        Me._Label8_5.Location = New System.Drawing.Point(144, 128)
        Me._Label8_5.Name = "_Label8_5"
        Me._Label8_5.Size = New System.Drawing.Size(130, 20)
        Me._Label8_5.TabIndex = 20
        Me._Label8_5.Text = "_Label8_5"
        '
        '_Label8_6
        '
        Me._Label8_6.Location = New System.Drawing.Point(552, 102)
        Me._Label8_6.Name = "_Label8_6"
        Me._Label8_6.Size = New System.Drawing.Size(130, 20)
        Me._Label8_6.TabIndex = 21
        Me._Label8_6.Text = "_Label8_6"
        '
        '_Label8_7
        '
        Me._Label8_7.Location = New System.Drawing.Point(144, 102)
        Me._Label8_7.Name = "_Label8_7"
        Me._Label8_7.Size = New System.Drawing.Size(130, 20)
        Me._Label8_7.TabIndex = 22
        Me._Label8_7.Text = "_Label8_7"
        '
        '_Label9_3
        '
        Me._Label9_3.Location = New System.Drawing.Point(598, 72)
        Me._Label9_3.Name = "_Label9_3"
        Me._Label9_3.Size = New System.Drawing.Size(130, 20)
        Me._Label9_3.TabIndex = 23
        Me._Label9_3.Text = "_Label9_3"
        '
        '_Label9_5
        '
        Me._Label9_5.Location = New System.Drawing.Point(462, 72)
        Me._Label9_5.Name = "_Label9_5"
        Me._Label9_5.Size = New System.Drawing.Size(130, 20)
        Me._Label9_5.TabIndex = 24
        Me._Label9_5.Text = "_Label9_5"
        '
        '_stream_info_0
        '
        Me._stream_info_0.Location = New System.Drawing.Point(220, 20)
        Me._stream_info_0.Name = "_stream_info_0"
        Me._stream_info_0.Size = New System.Drawing.Size(100, 20)
        Me._stream_info_0.TabIndex = 25
        '
        '_stream_info_1
        '
        Me._stream_info_1.Location = New System.Drawing.Point(8, 20)
        Me._stream_info_1.Name = "_stream_info_1"
        Me._stream_info_1.Size = New System.Drawing.Size(100, 20)
        Me._stream_info_1.TabIndex = 26
        '
        '_stream_info_2
        '
        Me._stream_info_2.Location = New System.Drawing.Point(538, 20)
        Me._stream_info_2.Name = "_stream_info_2"
        Me._stream_info_2.Size = New System.Drawing.Size(100, 20)
        Me._stream_info_2.TabIndex = 27
        '
        '_stream_info_3
        '
        Me._stream_info_3.Location = New System.Drawing.Point(644, 20)
        Me._stream_info_3.Name = "_stream_info_3"
        Me._stream_info_3.Size = New System.Drawing.Size(100, 20)
        Me._stream_info_3.TabIndex = 28
        '
        '_stream_info_4
        '
        Me._stream_info_4.Location = New System.Drawing.Point(432, 20)
        Me._stream_info_4.Name = "_stream_info_4"
        Me._stream_info_4.Size = New System.Drawing.Size(100, 20)
        Me._stream_info_4.TabIndex = 29
        '
        '_stream_info_5
        '
        Me._stream_info_5.Location = New System.Drawing.Point(114, 20)
        Me._stream_info_5.Name = "_stream_info_5"
        Me._stream_info_5.Size = New System.Drawing.Size(100, 20)
        Me._stream_info_5.TabIndex = 30
        '
        '_Text5_1
        '
        Me._Text5_1.Location = New System.Drawing.Point(326, 20)
        Me._Text5_1.Name = "_Text5_1"
        Me._Text5_1.Size = New System.Drawing.Size(100, 20)
        Me._Text5_1.TabIndex = 31
        '
        '_Text5_2
        '
        Me._Text5_2.Location = New System.Drawing.Point(432, 20)
        Me._Text5_2.Name = "_Text5_2"
        Me._Text5_2.Size = New System.Drawing.Size(100, 20)
        Me._Text5_2.TabIndex = 32
        '
        '_Text5_5
        '
        Me._Text5_5.Location = New System.Drawing.Point(644, 20)
        Me._Text5_5.Name = "_Text5_5"
        Me._Text5_5.Text = "0"
        Me._Text5_5.Size = New System.Drawing.Size(100, 20)
        Me._Text5_5.TabIndex = 33
        '
        '_Text5_6
        '
        Me._Text5_6.Location = New System.Drawing.Point(8, 46)
        Me._Text5_6.Name = "_Text5_6"
        Me._Text5_6.Text = "0"
        Me._Text5_6.Size = New System.Drawing.Size(100, 20)
        Me._Text5_6.TabIndex = 34
        '
        '_Text5_7
        '
        Me._Text5_7.Location = New System.Drawing.Point(114, 46)
        Me._Text5_7.Name = "_Text5_7"
        Me._Text5_7.Text = "0"
        Me._Text5_7.Size = New System.Drawing.Size(100, 20)
        Me._Text5_7.TabIndex = 35
        '
        'amol
        '
        Me.amol.Location = New System.Drawing.Point(8, 20)
        Me.amol.Name = "amol"
        Me.amol.Size = New System.Drawing.Size(100, 20)
        Me.amol.TabIndex = 36
        '
        'bmol
        '
        Me.bmol.Location = New System.Drawing.Point(220, 20)
        Me.bmol.Name = "bmol"
        Me.bmol.Size = New System.Drawing.Size(100, 20)
        Me.bmol.TabIndex = 37
        '
        'bots_text
        '
        Me.bots_text.Location = New System.Drawing.Point(432, 20)
        Me.bots_text.Name = "bots_text"
        Me.bots_text.Size = New System.Drawing.Size(100, 20)
        Me.bots_text.TabIndex = 38
        '
        'Button01
        '
        Me.Button01.Location = New System.Drawing.Point(432, 164)
        Me.Button01.Name = "Button01"
        Me.Button01.Size = New System.Drawing.Size(100, 24)
        Me.Button01.TabIndex = 39
        Me.Button01.Text = "Button01"
        '
        'calch
        '
        Me.calch.Location = New System.Drawing.Point(356, 72)
        Me.calch.Name = "calch"
        Me.calch.Size = New System.Drawing.Size(100, 24)
        Me.calch.TabIndex = 40
        Me.calch.Text = "calch"
        '
        'Channel1MaxText
        '
        Me.Channel1MaxText.Location = New System.Drawing.Point(8, 46)
        Me.Channel1MaxText.Name = "Channel1MaxText"
        Me.Channel1MaxText.Size = New System.Drawing.Size(100, 20)
        Me.Channel1MaxText.TabIndex = 41
        '
        'Channel1MaxWidthText
        '
        Me.Channel1MaxWidthText.Location = New System.Drawing.Point(114, 46)
        Me.Channel1MaxWidthText.Name = "Channel1MaxWidthText"
        Me.Channel1MaxWidthText.Size = New System.Drawing.Size(100, 20)
        Me.Channel1MaxWidthText.TabIndex = 42
        '
        'Channel1Text
        '
        Me.Channel1Text.Location = New System.Drawing.Point(114, 20)
        Me.Channel1Text.Name = "Channel1Text"
        Me.Channel1Text.Size = New System.Drawing.Size(100, 20)
        Me.Channel1Text.TabIndex = 43
        '
        'Channel2MaxText
        '
        Me.Channel2MaxText.Location = New System.Drawing.Point(220, 46)
        Me.Channel2MaxText.Name = "Channel2MaxText"
        Me.Channel2MaxText.Size = New System.Drawing.Size(100, 20)
        Me.Channel2MaxText.TabIndex = 44
        '
        'Channel2MaxWidthText
        '
        Me.Channel2MaxWidthText.Location = New System.Drawing.Point(326, 46)
        Me.Channel2MaxWidthText.Name = "Channel2MaxWidthText"
        Me.Channel2MaxWidthText.Size = New System.Drawing.Size(100, 20)
        Me.Channel2MaxWidthText.TabIndex = 45
        '
        'Channel2Text
        '
        Me.Channel2Text.Location = New System.Drawing.Point(326, 20)
        Me.Channel2Text.Name = "Channel2Text"
        Me.Channel2Text.Size = New System.Drawing.Size(100, 20)
        Me.Channel2Text.TabIndex = 46
        '
        'Channel3MaxText
        '
        Me.Channel3MaxText.Location = New System.Drawing.Point(432, 46)
        Me.Channel3MaxText.Name = "Channel3MaxText"
        Me.Channel3MaxText.Size = New System.Drawing.Size(100, 20)
        Me.Channel3MaxText.TabIndex = 47
        '
        'Channel3MaxWidthText
        '
        Me.Channel3MaxWidthText.Location = New System.Drawing.Point(538, 46)
        Me.Channel3MaxWidthText.Name = "Channel3MaxWidthText"
        Me.Channel3MaxWidthText.Size = New System.Drawing.Size(100, 20)
        Me.Channel3MaxWidthText.TabIndex = 48
        '
        'Channel3Text
        '
        Me.Channel3Text.Location = New System.Drawing.Point(538, 20)
        Me.Channel3Text.Name = "Channel3Text"
        Me.Channel3Text.Size = New System.Drawing.Size(100, 20)
        Me.Channel3Text.TabIndex = 49
        '
        'Channel4Text
        '
        Me.Channel4Text.Location = New System.Drawing.Point(644, 20)
        Me.Channel4Text.Name = "Channel4Text"
        Me.Channel4Text.Size = New System.Drawing.Size(100, 20)
        Me.Channel4Text.TabIndex = 50
        '
        'cmol
        '
        Me.cmol.Location = New System.Drawing.Point(432, 20)
        Me.cmol.Name = "cmol"
        Me.cmol.Size = New System.Drawing.Size(100, 20)
        Me.cmol.TabIndex = 51
        '
        'com_name
        '
        Me.com_name.Location = New System.Drawing.Point(326, 76)
        Me.com_name.Name = "com_name"
        Me.com_name.Size = New System.Drawing.Size(100, 20)
        Me.com_name.TabIndex = 52
        '
        'Combox_dataload
        '
        Me.Combox_dataload.Location = New System.Drawing.Point(432, 220)
        Me.Combox_dataload.Name = "Combox_dataload"
        Me.Combox_dataload.Size = New System.Drawing.Size(130, 21)
        Me.Combox_dataload.TabIndex = 53
        '
        'Command1
        '
        Me.Command1.Location = New System.Drawing.Point(644, 46)
        Me.Command1.Name = "Command1"
        Me.Command1.Size = New System.Drawing.Size(100, 24)
        Me.Command1.TabIndex = 54
        Me.Command1.Text = "Command1"
        '
        'Command2
        '
        Me.Command2.Location = New System.Drawing.Point(220, 76)
        Me.Command2.Name = "Command2"
        Me.Command2.Size = New System.Drawing.Size(100, 24)
        Me.Command2.TabIndex = 55
        Me.Command2.Text = "Command2"
        '
        'Command4
        '
        Me.Command4.Location = New System.Drawing.Point(220, 46)
        Me.Command4.Name = "Command4"
        Me.Command4.Size = New System.Drawing.Size(100, 24)
        Me.Command4.TabIndex = 56
        Me.Command4.Text = "Command4"
        '
        'Command5
        '
        Me.Command5.Location = New System.Drawing.Point(220, 20)
        Me.Command5.Name = "Command5"
        Me.Command5.Size = New System.Drawing.Size(100, 24)
        Me.Command5.TabIndex = 57
        Me.Command5.Text = "Command5"
        '
        'comp_name
        '
        Me.comp_name.Location = New System.Drawing.Point(432, 46)
        Me.comp_name.Name = "comp_name"
        Me.comp_name.Size = New System.Drawing.Size(100, 20)
        Me.comp_name.TabIndex = 58
        '
        'compn
        '
        Me.compn.Location = New System.Drawing.Point(8, 46)
        Me.compn.Name = "compn"
        Me.compn.Size = New System.Drawing.Size(100, 20)
        Me.compn.TabIndex = 59
        '
        'DataGrid
        '
        Me.DataGrid.AllowUserToAddRows = False
        Me.DataGrid.ColumnCount = 9
        Me.DataGrid.RowCount = 1
        Me.DataGrid.Location = New System.Drawing.Point(144, 106)
        Me.DataGrid.Name = "DataGrid"
        Me.DataGrid.Size = New System.Drawing.Size(420, 200)
        Me.DataGrid.TabIndex = 60
        '
        'dresults
        '
        Me.dresults.Location = New System.Drawing.Point(326, 20)
        Me.dresults.Name = "dresults"
        Me.dresults.Size = New System.Drawing.Size(100, 24)
        Me.dresults.TabIndex = 62
        Me.dresults.Text = "dresults"
        '
        'en_okay
        '
        Me.en_okay.Location = New System.Drawing.Point(538, 46)
        Me.en_okay.Name = "en_okay"
        Me.en_okay.Size = New System.Drawing.Size(100, 24)
        Me.en_okay.TabIndex = 63
        Me.en_okay.Text = "en_okay"
        '
        'f_text
        '
        Me.f_text.Location = New System.Drawing.Point(8, 20)
        Me.f_text.Name = "f_text"
        Me.f_text.Size = New System.Drawing.Size(100, 20)
        Me.f_text.TabIndex = 64
        '
        'Form_Grid
        '
        Me.Form_Grid.Location = New System.Drawing.Point(144, 106)
        Me.Form_Grid.Name = "Form_Grid"
        Me.Form_Grid.Size = New System.Drawing.Size(420, 200)
        Me.Form_Grid.TabIndex = 65
        '
        'fstreams
        '
        Me.fstreams.Location = New System.Drawing.Point(8, 20)
        Me.fstreams.Name = "fstreams"
        Me.fstreams.Text = "1"
        Me.fstreams.Size = New System.Drawing.Size(100, 20)
        Me.fstreams.TabIndex = 66
        '
        'GroupBox01
        '
        Me.GroupBox01.Location = New System.Drawing.Point(8, 898)
        Me.GroupBox01.Name = "GroupBox01"
        Me.GroupBox01.Size = New System.Drawing.Size(780, 440)
        Me.GroupBox01.TabIndex = 67
        Me.GroupBox01.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'h_change
        '
        Me.h_change.Location = New System.Drawing.Point(432, 46)
        Me.h_change.Name = "h_change"
        Me.h_change.Size = New System.Drawing.Size(100, 24)
        Me.h_change.TabIndex = 68
        Me.h_change.Text = "h_change"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(114, 246)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 20)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = "Label11"
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(250, 246)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(130, 20)
        Me.Label112.TabIndex = 70
        Me.Label112.Text = "Label112"
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(386, 246)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(130, 20)
        Me.Label122.TabIndex = 71
        Me.Label122.Text = "Label122"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(522, 246)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 20)
        Me.Label13.TabIndex = 72
        Me.Label13.Text = "Label13"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(658, 246)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(130, 20)
        Me.Label14.TabIndex = 73
        Me.Label14.Text = "Label14"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 276)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(130, 20)
        Me.Label15.TabIndex = 74
        Me.Label15.Text = "Label15"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(144, 276)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(130, 20)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = "Label16"
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(280, 276)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(130, 20)
        Me.Label162.TabIndex = 76
        Me.Label162.Text = "Label162"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(416, 276)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(130, 20)
        Me.Label17.TabIndex = 77
        Me.Label17.Text = "Label17"
        '
        'Label172
        '
        Me.Label172.Location = New System.Drawing.Point(552, 276)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(130, 20)
        Me.Label172.TabIndex = 78
        Me.Label172.Text = "Label172"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 302)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(130, 20)
        Me.Label18.TabIndex = 79
        Me.Label18.Text = "Label18"
        '
        'Label182
        '
        Me.Label182.Location = New System.Drawing.Point(144, 302)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(130, 20)
        Me.Label182.TabIndex = 80
        Me.Label182.Text = "Label182"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(280, 302)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(130, 20)
        Me.Label19.TabIndex = 81
        Me.Label19.Text = "Label19"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(416, 302)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(130, 20)
        Me.Label20.TabIndex = 82
        Me.Label20.Text = "Label20"
        '
        'Label212
        '
        Me.Label212.Location = New System.Drawing.Point(552, 302)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(130, 20)
        Me.Label212.TabIndex = 83
        Me.Label212.Text = "Label212"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 328)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(130, 20)
        Me.Label22.TabIndex = 84
        Me.Label22.Text = "Label22"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(144, 328)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(130, 20)
        Me.Label23.TabIndex = 85
        Me.Label23.Text = "Label23"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(280, 328)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(130, 20)
        Me.Label24.TabIndex = 86
        Me.Label24.Text = "Label24"
        '
        'Label242
        '
        Me.Label242.Location = New System.Drawing.Point(416, 328)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(130, 20)
        Me.Label242.TabIndex = 87
        Me.Label242.Text = "Label242"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(552, 328)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(130, 20)
        Me.Label25.TabIndex = 88
        Me.Label25.Text = "Label25"
        '
        'Label252
        '
        Me.Label252.Location = New System.Drawing.Point(8, 354)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(130, 20)
        Me.Label252.TabIndex = 89
        Me.Label252.Text = "Label252"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(144, 354)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(130, 20)
        Me.Label26.TabIndex = 90
        Me.Label26.Text = "Label26"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(280, 354)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(130, 20)
        Me.Label29.TabIndex = 91
        Me.Label29.Text = "Label29"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(416, 354)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(130, 20)
        Me.Label30.TabIndex = 92
        Me.Label30.Text = "Label30"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(552, 354)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(130, 20)
        Me.Label31.TabIndex = 93
        Me.Label31.Text = "Label31"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 380)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(130, 20)
        Me.Label32.TabIndex = 94
        Me.Label32.Text = "Label32"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(144, 380)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(130, 20)
        Me.Label33.TabIndex = 95
        Me.Label33.Text = "Label33"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(280, 380)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(130, 20)
        Me.Label34.TabIndex = 96
        Me.Label34.Text = "Label34"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(416, 380)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(130, 20)
        Me.Label35.TabIndex = 97
        Me.Label35.Text = "Label35"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(552, 380)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(130, 20)
        Me.Label36.TabIndex = 98
        Me.Label36.Text = "Label36"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 406)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(130, 20)
        Me.Label37.TabIndex = 99
        Me.Label37.Text = "Label37"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(144, 406)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(130, 20)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Label7"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(280, 406)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 20)
        Me.Label9.TabIndex = 101
        Me.Label9.Text = "Label9"
        '
        'LabelHeading23
        '
        Me.LabelHeading23 = New System.Windows.Forms.Label()
        Me.LabelHeading23.Location = New System.Drawing.Point(416, 406)
        Me.LabelHeading23.Name = "LabelHeading23"
        Me.LabelHeading23.Size = New System.Drawing.Size(130, 20)
        Me.LabelHeading23.TabIndex = 101
        Me.Tabchemical.Controls.Add(Me.LabelHeading23)
        '
        'LabelHeading26
        '
        Me.LabelHeading26 = New System.Windows.Forms.Label()
        Me.LabelHeading26.Location = New System.Drawing.Point(552, 406)
        Me.LabelHeading26.Name = "LabelHeading26"
        Me.LabelHeading26.Size = New System.Drawing.Size(130, 20)
        Me.LabelHeading26.TabIndex = 101
        Me.Tabchemical.Controls.Add(Me.LabelHeading26)
        '
        'm_dgv_MB
        '
        Me.m_dgv_MB.ColumnCount = 3
        Me.m_dgv_MB.Location = New System.Drawing.Point(114, 50)
        Me.m_dgv_MB.Name = "m_dgv_MB"
        Me.m_dgv_MB.Size = New System.Drawing.Size(420, 200)
        Me.m_dgv_MB.TabIndex = 102
        '
        'massmol
        '
        Me.massmol.Location = New System.Drawing.Point(536, 20)
        Me.massmol.Name = "massmol"
        Me.massmol.Size = New System.Drawing.Size(170, 20)
        Me.massmol.TabIndex = 103
        Me.massmol.Text = "massmol"
        '
        'massv
        '
        Me.massv.Location = New System.Drawing.Point(360, 20)
        Me.massv.Name = "massv"
        Me.massv.Size = New System.Drawing.Size(170, 20)
        Me.massv.TabIndex = 104
        Me.massv.Text = "massv"
        '
        'mmswap
        '
        Me.mmswap.Location = New System.Drawing.Point(220, 72)
        Me.mmswap.Name = "mmswap"
        Me.mmswap.Size = New System.Drawing.Size(130, 20)
        Me.mmswap.TabIndex = 105
        Me.mmswap.Text = "mmswap"
        '
        'mol_clear
        '
        Me.mol_clear.Location = New System.Drawing.Point(326, 46)
        Me.mol_clear.Name = "mol_clear"
        Me.mol_clear.Size = New System.Drawing.Size(100, 24)
        Me.mol_clear.TabIndex = 106
        Me.mol_clear.Text = "mol_clear"
        '
        'mol_okay
        '
        Me.mol_okay.Location = New System.Drawing.Point(114, 46)
        Me.mol_okay.Name = "mol_okay"
        Me.mol_okay.Size = New System.Drawing.Size(100, 24)
        Me.mol_okay.TabIndex = 107
        Me.mol_okay.Text = "mol_okay"
        '
        'mol_save
        '
        Me.mol_save.Location = New System.Drawing.Point(220, 76)
        Me.mol_save.Name = "mol_save"
        Me.mol_save.Size = New System.Drawing.Size(100, 24)
        Me.mol_save.TabIndex = 108
        Me.mol_save.Text = "mol_save"
        '
        'n_num_lab
        '
        Me.n_num_lab.Location = New System.Drawing.Point(462, 1736)
        Me.n_num_lab.Name = "n_num_lab"
        Me.n_num_lab.Size = New System.Drawing.Size(130, 20)
        Me.n_num_lab.TabIndex = 109
        Me.n_num_lab.Text = "n_num_lab"
        '
        'ncomp
        '
        Me.ncomp.Location = New System.Drawing.Point(538, 20)
        Me.ncomp.Name = "ncomp"
        Me.ncomp.Text = "0"
        Me.ncomp.Size = New System.Drawing.Size(100, 20)
        Me.ncomp.TabIndex = 110
        '
        'next_comp
        '
        Me.next_comp.Location = New System.Drawing.Point(220, 46)
        Me.next_comp.Name = "next_comp"
        Me.next_comp.Size = New System.Drawing.Size(100, 24)
        Me.next_comp.TabIndex = 111
        Me.next_comp.Text = "next_comp"
        '
        'nstream
        '
        Me.nstream.Location = New System.Drawing.Point(8, 106)
        Me.nstream.Name = "nstream"
        Me.nstream.Size = New System.Drawing.Size(130, 20)
        Me.nstream.TabIndex = 112
        Me.nstream.Text = "1"
        '
        'pchange
        '
        Me.pchange.Location = New System.Drawing.Point(114, 20)
        Me.pchange.Name = "pchange"
        Me.pchange.Text = "1"
        Me.pchange.Size = New System.Drawing.Size(100, 20)
        Me.pchange.TabIndex = 113
        '
        'per_sub_2_str1
        '
        Me.per_sub_2_str1.Location = New System.Drawing.Point(8, 50)
        Me.per_sub_2_str1.Name = "per_sub_2_str1"
        Me.per_sub_2_str1.Size = New System.Drawing.Size(100, 20)
        Me.per_sub_2_str1.TabIndex = 114
        '
        'prod_comp
        '
        Me.prod_comp.Location = New System.Drawing.Point(326, 46)
        Me.prod_comp.Name = "prod_comp"
        Me.prod_comp.Size = New System.Drawing.Size(100, 24)
        Me.prod_comp.TabIndex = 115
        Me.prod_comp.Text = "prod_comp"
        '
        'pstreams
        '
        Me.pstreams.Location = New System.Drawing.Point(114, 76)
        Me.pstreams.Name = "pstreams"
        Me.pstreams.Text = "1"
        Me.pstreams.Size = New System.Drawing.Size(100, 20)
        Me.pstreams.TabIndex = 116
        '
        'R_flux
        '
        Me.R_flux.Location = New System.Drawing.Point(326, 20)
        Me.R_flux.Name = "R_flux"
        Me.R_flux.Size = New System.Drawing.Size(100, 20)
        Me.R_flux.TabIndex = 117
        '
        'Rect_num
        '
        Me.Rect_num.Location = New System.Drawing.Point(8, 50)
        Me.Rect_num.Name = "Rect_num"
        Me.Rect_num.Size = New System.Drawing.Size(130, 20)
        Me.Rect_num.TabIndex = 118
        Me.Rect_num.Text = "Rect_num"
        '
        'rel_strip
        '
        Me.rel_strip.Location = New System.Drawing.Point(644, 20)
        Me.rel_strip.Name = "rel_strip"
        Me.rel_strip.Size = New System.Drawing.Size(100, 20)
        Me.rel_strip.TabIndex = 119
        '
        'RelativeVolumeBox
        '
        Me.RelativeVolumeBox.Location = New System.Drawing.Point(538, 20)
        Me.RelativeVolumeBox.Name = "RelativeVolumeBox"
        Me.RelativeVolumeBox.Size = New System.Drawing.Size(100, 20)
        Me.RelativeVolumeBox.TabIndex = 120
        '
        'strip_num
        '
        Me.strip_num.Location = New System.Drawing.Point(144, 50)
        Me.strip_num.Name = "strip_num"
        Me.strip_num.Size = New System.Drawing.Size(130, 20)
        Me.strip_num.TabIndex = 121
        Me.strip_num.Text = "strip_num"
        '
        'tcal
        '
        Me.tcal.Location = New System.Drawing.Point(492, 1796)
        Me.tcal.Name = "tcal"
        Me.tcal.Size = New System.Drawing.Size(100, 24)
        Me.tcal.TabIndex = 122
        Me.tcal.Text = "tcal"
        '
        'Temp_change
        '
        Me.Temp_change.Location = New System.Drawing.Point(8, 76)
        Me.Temp_change.Name = "Temp_change"
        Me.Temp_change.Text = "1"
        Me.Temp_change.Size = New System.Drawing.Size(100, 20)
        Me.Temp_change.TabIndex = 123
        '
        'Text16
        '
        Me.Text16.Location = New System.Drawing.Point(8, 1826)
        Me.Text16.Name = "Text16"
        Me.Text16.Size = New System.Drawing.Size(100, 20)
        Me.Text16.TabIndex = 124
        '
        'Text4
        '
        Me.Text4.Location = New System.Drawing.Point(220, 20)
        Me.Text4.Name = "Text4"
        Me.Text4.Text = "0"
        Me.Text4.Size = New System.Drawing.Size(100, 20)
        Me.Text4.TabIndex = 125
        '
        'TextBox03
        '
        Me.TextBox03.Location = New System.Drawing.Point(220, 1826)
        Me.TextBox03.Name = "TextBox03"
        Me.TextBox03.Size = New System.Drawing.Size(100, 20)
        Me.TextBox03.TabIndex = 126
        '
        'tops_text
        '
        Me.tops_text.Location = New System.Drawing.Point(114, 20)
        Me.tops_text.Name = "tops_text"
        Me.tops_text.Size = New System.Drawing.Size(100, 20)
        Me.tops_text.TabIndex = 127
        '
        'txt_a1
        '
        Me.txt_a1.Location = New System.Drawing.Point(432, 1826)
        Me.txt_a1.Name = "txt_a1"
        Me.txt_a1.Size = New System.Drawing.Size(100, 20)
        Me.txt_a1.TabIndex = 128
        '
        'txt_a2
        '
        Me.txt_a2.Location = New System.Drawing.Point(538, 1826)
        Me.txt_a2.Name = "txt_a2"
        Me.txt_a2.Size = New System.Drawing.Size(100, 20)
        Me.txt_a2.TabIndex = 129
        '
        'txt_a3
        '
        Me.txt_a3.Location = New System.Drawing.Point(644, 1826)
        Me.txt_a3.Name = "txt_a3"
        Me.txt_a3.Size = New System.Drawing.Size(100, 20)
        Me.txt_a3.TabIndex = 130
        '
        'txt_a4
        '
        Me.txt_a4.Location = New System.Drawing.Point(8, 1852)
        Me.txt_a4.Name = "txt_a4"
        Me.txt_a4.Size = New System.Drawing.Size(100, 20)
        Me.txt_a4.TabIndex = 131
        '
        'txt_a5
        '
        Me.txt_a5.Location = New System.Drawing.Point(114, 1852)
        Me.txt_a5.Name = "txt_a5"
        Me.txt_a5.Size = New System.Drawing.Size(100, 20)
        Me.txt_a5.TabIndex = 132
        '
        'txt_a6
        '
        Me.txt_a6.Location = New System.Drawing.Point(220, 1852)
        Me.txt_a6.Name = "txt_a6"
        Me.txt_a6.Size = New System.Drawing.Size(100, 20)
        Me.txt_a6.TabIndex = 133
        '
        'txt_f1
        '
        Me.txt_f1.Location = New System.Drawing.Point(326, 1852)
        Me.txt_f1.Name = "txt_f1"
        Me.txt_f1.Size = New System.Drawing.Size(100, 20)
        Me.txt_f1.TabIndex = 134
        '
        'txt_f2
        '
        Me.txt_f2.Location = New System.Drawing.Point(432, 1852)
        Me.txt_f2.Name = "txt_f2"
        Me.txt_f2.Size = New System.Drawing.Size(100, 20)
        Me.txt_f2.TabIndex = 135
        '
        'txt_f3
        '
        Me.txt_f3.Location = New System.Drawing.Point(538, 1852)
        Me.txt_f3.Name = "txt_f3"
        Me.txt_f3.Size = New System.Drawing.Size(100, 20)
        Me.txt_f3.TabIndex = 136
        '
        'txt_f4
        '
        Me.txt_f4.Location = New System.Drawing.Point(644, 1852)
        Me.txt_f4.Name = "txt_f4"
        Me.txt_f4.Size = New System.Drawing.Size(100, 20)
        Me.txt_f4.TabIndex = 137
        '
        'txt_f5
        '
        Me.txt_f5.Location = New System.Drawing.Point(8, 1878)
        Me.txt_f5.Name = "txt_f5"
        Me.txt_f5.Size = New System.Drawing.Size(100, 20)
        Me.txt_f5.TabIndex = 138
        '
        'txt_f6
        '
        Me.txt_f6.Location = New System.Drawing.Point(114, 1878)
        Me.txt_f6.Name = "txt_f6"
        Me.txt_f6.Size = New System.Drawing.Size(100, 20)
        Me.txt_f6.TabIndex = 139
        '
        'txt_x1
        '
        Me.txt_x1.Location = New System.Drawing.Point(220, 1878)
        Me.txt_x1.Name = "txt_x1"
        Me.txt_x1.Size = New System.Drawing.Size(100, 20)
        Me.txt_x1.TabIndex = 140
        '
        'txt_x2
        '
        Me.txt_x2.Location = New System.Drawing.Point(326, 1878)
        Me.txt_x2.Name = "txt_x2"
        Me.txt_x2.Size = New System.Drawing.Size(100, 20)
        Me.txt_x2.TabIndex = 141
        '
        'txt_x3
        '
        Me.txt_x3.Location = New System.Drawing.Point(432, 1878)
        Me.txt_x3.Name = "txt_x3"
        Me.txt_x3.Size = New System.Drawing.Size(100, 20)
        Me.txt_x3.TabIndex = 142
        '
        'txt_x4
        '
        Me.txt_x4.Location = New System.Drawing.Point(538, 1878)
        Me.txt_x4.Name = "txt_x4"
        Me.txt_x4.Size = New System.Drawing.Size(100, 20)
        Me.txt_x4.TabIndex = 143
        '
        'txt_x5
        '
        Me.txt_x5.Location = New System.Drawing.Point(644, 1878)
        Me.txt_x5.Name = "txt_x5"
        Me.txt_x5.Size = New System.Drawing.Size(100, 20)
        Me.txt_x5.TabIndex = 144
        '
        'txt_x6
        '
        Me.txt_x6.Location = New System.Drawing.Point(8, 1904)
        Me.txt_x6.Name = "txt_x6"
        Me.txt_x6.Size = New System.Drawing.Size(100, 20)
        Me.txt_x6.TabIndex = 145
        '
        'volume
        '
        Me.volume.Location = New System.Drawing.Point(184, 20)
        Me.volume.Name = "volume"
        Me.volume.Size = New System.Drawing.Size(170, 20)
        Me.volume.TabIndex = 146
        Me.volume.Text = "volume"
        '
        'weights
        '
        Me.weights.Location = New System.Drawing.Point(8, 20)
        Me.weights.Name = "weights"
        Me.weights.Size = New System.Drawing.Size(170, 20)
        Me.weights.TabIndex = 147
        Me.weights.Text = "weights"
        Me.Tabchemical.Controls.AddRange(New System.Windows.Forms.Control() {Me._Label10_1, Me.Label1, Me.ActionButton03, Me.ActionButton04, Me.ActionButton05, Me.ActionButton06, Me.ActionButton07, Me.ActionButton08, Me.ActionButton09, Me.BtnApply, Me.Button01, Me.Combox_dataload, Me.DataStatementLabel, Me.GroupBox01, Me.InputBox11, Me.InputBox12, Me.Label022, Me.Label032, Me.Label042, Me.Label05, Me.Label07, Me.Label08, Me.Label10, Me.Label11, Me.Label112, Me.Label12, Me.Label122, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label162, Me.Label17, Me.Label172, Me.Label18, Me.Label182, Me.Label19, Me.Label20, Me.Label212, Me.Label22, Me.Label23, Me.Label24, Me.Label242, Me.Label25, Me.Label252, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label292, Me.Label30, Me.Label31, Me.Label312, Me.Label32, Me.Label322, Me.Label33, Me.Label34, Me.Label35, Me.Label352, Me.Label36, Me.Label362, Me.Label37, Me.Label372, Me.Label7, Me.Label9, Me.LbInstru1, Me.LbPedCap, Me.n_num_lab, Me.tcal, Me.Text16, Me.TextBox01, Me.TextBox02, Me.TextBox03, Me.txt_a1, Me.txt_a2, Me.txt_a3, Me.txt_a4, Me.txt_a5, Me.txt_a6, Me.txt_f1, Me.txt_f2, Me.txt_f3, Me.txt_f4, Me.txt_f5, Me.txt_f6, Me.txt_x1, Me.txt_x2, Me.txt_x3, Me.txt_x4, Me.txt_x5, Me.txt_x6, Me.Y1Caption, Me.Y2Caption, Me.Y2Value, Me.Frame8, Me.Frame10, Me.Frame2, Me.Frame3, Me.Frame1})
        Me.Frame3.Controls.Add(Me.Button1)
        '
        'Tabdatafiles
        '
        Me.Tabdatafiles.AutoScroll = True
        Me.Tabdatafiles.Name = ResourceStrings.cpn(133210280)
        Me.Tabdatafiles.TabIndex = 3
        Me.Tabdatafiles.Text = "Tabdatafiles"
        '
        'PanelOne
        '
        Me.PanelOne.Location = New System.Drawing.Point(8, 8)
        Me.PanelOne.Name = "PanelOne"
        Me.PanelOne.Size = New System.Drawing.Size(780, 440)
        Me.PanelOne.TabIndex = 0
        Me.PanelOne.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tabdatafiles.Controls.AddRange(New System.Windows.Forms.Control() {Me.PanelOne})
        '
        'Tabgraphs
        '
        Me.Tabgraphs.AutoScroll = True
        Me.Tabgraphs.Location = New System.Drawing.Point(4, 22)
        Me.Tabgraphs.Size = New System.Drawing.Size(792, 446)
        Me.Tabgraphs.Name = ResourceStrings.cpn(133210258)
        Me.Tabgraphs.TabIndex = 4
        Me.Tabgraphs.Text = "Tabgraphs"
        '
        'LineGraph1
        '
        Me.LineGraph1.Location = New System.Drawing.Point(8, 8)
        Me.LineGraph1.Name = "LineGraph1"
        Me.LineGraph1.Size = New System.Drawing.Size(780, 440)
        Me.LineGraph1.TabIndex = 0
        Me.LineGraph1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tabgraphs.Controls.AddRange(New System.Windows.Forms.Control() {Me.LineGraph1})
        '
        'TabInfoCharts
        '
        Me.TabInfoCharts.AutoScroll = True
        Me.TabInfoCharts.Name = ResourceStrings.cpn(133212091)
        Me.TabInfoCharts.TabIndex = 5
        Me.TabInfoCharts.Text = "TabInfoCharts"
        Me.TabInfoCharts.Controls.Add(Me.ImpPan)
        '
        'TabExtPrograms
        '
        Me.TabExtPrograms.AutoScroll = True
        Me.TabExtPrograms.Name = ResourceStrings.cpn(133212117)
        Me.TabExtPrograms.TabIndex = 6
        Me.TabExtPrograms.Text = "TabExtPrograms"
        '
        'LblDeflection
        '
        Me.LblDeflection.Location = New System.Drawing.Point(8, 8)
        Me.LblDeflection.Name = "LblDeflection"
        Me.LblDeflection.Size = New System.Drawing.Size(780, 440)
        Me.LblDeflection.TabIndex = 0
        Me.LblDeflection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabExtPrograms.Controls.AddRange(New System.Windows.Forms.Control() {Me.LblDeflection})
        '
        'TabOptions
        '
        Me.TabOptions.AutoScroll = True
        Me.TabOptions.Name = "TabOptions"
        Me.TabOptions.TabIndex = 7
        Me.TabOptions.Text = "TabOptions"
        '
        'AnswerLabel
        '
        Me.AnswerLabel.Location = New System.Drawing.Point(8, 8)
        Me.AnswerLabel.Name = "AnswerLabel"
        Me.AnswerLabel.Size = New System.Drawing.Size(130, 20)
        Me.AnswerLabel.TabIndex = 0
        Me.AnswerLabel.Text = "AnswerLabel"
        '
        'EquationLabel
        '
        Me.EquationLabel.Location = New System.Drawing.Point(144, 8)
        Me.EquationLabel.Name = "EquationLabel"
        Me.EquationLabel.Size = New System.Drawing.Size(130, 20)
        Me.EquationLabel.TabIndex = 1
        Me.EquationLabel.Text = "EquationLabel"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 34)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(360, 200)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.Text = "GroupBox2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(374, 34)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(360, 200)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.Text = "GroupBox3"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 240)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(360, 200)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.Text = "GroupBox4"
        '
        'ImpPan
        '
        Me.ImpPan.Location = New System.Drawing.Point(0, 0)
        Me.ImpPan.Name = "ImpPan"
        Me.ImpPan.Size = New System.Drawing.Size(780, 440)
        Me.ImpPan.TabIndex = 7
        '
        'LabDataNote1
        '
        Me.LabDataNote1.Location = New System.Drawing.Point(8, 892)
        Me.LabDataNote1.Name = "LabDataNote1"
        Me.LabDataNote1.Size = New System.Drawing.Size(130, 20)
        Me.LabDataNote1.TabIndex = 8
        Me.LabDataNote1.Text = "LabDataNote1"
        '
        'LabDataNote2
        '
        Me.LabDataNote2.Location = New System.Drawing.Point(144, 892)
        Me.LabDataNote2.Name = "LabDataNote2"
        Me.LabDataNote2.Size = New System.Drawing.Size(130, 20)
        Me.LabDataNote2.TabIndex = 9
        Me.LabDataNote2.Text = "LabDataNote2"
        '
        'LabDataNote3
        '
        Me.LabDataNote3.Location = New System.Drawing.Point(280, 892)
        Me.LabDataNote3.Name = "LabDataNote3"
        Me.LabDataNote3.Size = New System.Drawing.Size(130, 20)
        Me.LabDataNote3.TabIndex = 10
        Me.LabDataNote3.Text = "LabDataNote3"
        '
        'LabTreeNote
        '
        Me.LabTreeNote.Location = New System.Drawing.Point(416, 892)
        Me.LabTreeNote.Name = "LabTreeNote"
        Me.LabTreeNote.Size = New System.Drawing.Size(130, 20)
        Me.LabTreeNote.TabIndex = 11
        Me.LabTreeNote.Text = "LabTreeNote"
        '
        'LblOutputs
        '
        Me.LblOutputs.Location = New System.Drawing.Point(8, 918)
        Me.LblOutputs.Name = "LblOutputs"
        Me.LblOutputs.Size = New System.Drawing.Size(780, 440)
        Me.LblOutputs.TabIndex = 12
        Me.LblOutputs.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'PanelTwo
        '
        Me.PanelTwo.Location = New System.Drawing.Point(8, 1364)
        Me.PanelTwo.Name = "PanelTwo"
        Me.PanelTwo.Size = New System.Drawing.Size(780, 440)
        Me.PanelTwo.TabIndex = 13
        Me.PanelTwo.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'PictureBox1x
        '
        Me.PictureBox1x.Location = New System.Drawing.Point(8, 1810)
        Me.PictureBox1x.Name = "PictureBox1x"
        Me.PictureBox1x.Size = New System.Drawing.Size(220, 160)
        Me.PictureBox1x.TabIndex = 14
        '
        'PlotPanel
        '
        Me.PlotPanel.Location = New System.Drawing.Point(8, 1976)
        Me.PlotPanel.Name = "PlotPanel"
        Me.PlotPanel.Size = New System.Drawing.Size(780, 440)
        Me.PlotPanel.TabIndex = 15
        Me.PlotPanel.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'ResultTextBox
        '
        Me.ResultTextBox.Location = New System.Drawing.Point(8, 2422)
        Me.ResultTextBox.Name = "ResultTextBox"
        Me.ResultTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ResultTextBox.TabIndex = 16
        '
        Me.TabOptions.Controls.AddRange(New System.Windows.Forms.Control() {Me.AnswerLabel, Me.EquationLabel, Me.GroupBox2, Me.GroupBox3, Me.GroupBox4, Me.LabDataNote1, Me.LabDataNote2, Me.LabDataNote3, Me.LabTreeNote, Me.LblOutputs, Me.PanelTwo, Me.PictureBox1x, Me.PlotPanel, Me.ResultTextBox})
        Me.TabGrpControl.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabGrGen, Me.TabTitles, Me.TabGrpOptions, Me.TabPieChart, Me.TabMoreOptions, Me.TabFurtherOptions, Me.TabPage1})
        Me.TabGrGen.AutoScroll = True
        Me.TabGrGen.Name = "TabGrGen"
        Me.TabGrGen.TabIndex = 0
        Me.TabGrGen.Text = "TabGrGen"
        '
        'ChkNoCurve
        '
        Me.ChkNoCurve.Location = New System.Drawing.Point(8, 8)
        Me.ChkNoCurve.Name = "ChkNoCurve"
        Me.ChkNoCurve.Size = New System.Drawing.Size(130, 20)
        Me.ChkNoCurve.TabIndex = 0
        Me.ChkNoCurve.Text = "ChkNoCurve"
        '
        'ChkSmooth
        '
        Me.ChkSmooth.Location = New System.Drawing.Point(144, 8)
        Me.ChkSmooth.Name = "ChkSmooth"
        Me.ChkSmooth.Size = New System.Drawing.Size(130, 20)
        Me.ChkSmooth.TabIndex = 1
        Me.ChkSmooth.Text = "ChkSmooth"
        '
        'CmbAddGraph
        '
        Me.CmbAddGraph.Location = New System.Drawing.Point(280, 8)
        Me.CmbAddGraph.Name = "CmbAddGraph"
        Me.CmbAddGraph.Size = New System.Drawing.Size(130, 21)
        Me.CmbAddGraph.TabIndex = 2
        Me.CmbAddGraph.Items.AddRange(New Object() {"Bar", "ErrorBar", "HiLowBar", "JapaneseCandleStick", "OHLCBar", "Stick", ResourceStrings.cpn(133200593)})
        '
        'CmbLineStepType
        '
        Me.CmbLineStepType.Location = New System.Drawing.Point(416, 8)
        Me.CmbLineStepType.Name = "CmbLineStepType"
        Me.CmbLineStepType.Size = New System.Drawing.Size(130, 21)
        Me.CmbLineStepType.TabIndex = 3
        Me.CmbLineStepType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbLineStepType.Items.AddRange(New Object() {"ForwardSegment", "ForwardStep", "NonStep", "RearwardSegment", "RearwardStep"})
        '
        'CmbLineStyle
        '
        Me.CmbLineStyle.Location = New System.Drawing.Point(552, 8)
        Me.CmbLineStyle.Name = "CmbLineStyle"
        Me.CmbLineStyle.Size = New System.Drawing.Size(130, 21)
        Me.CmbLineStyle.TabIndex = 4
        Me.CmbLineStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbLineStyle.Items.AddRange(New Object() {"Dash", "DashDot", "DashDotDot", "Dot", "Solid"})
        '
        'CmbLineTyp
        '
        Me.CmbLineTyp.Location = New System.Drawing.Point(8, 35)
        Me.CmbLineTyp.Name = "CmbLineTyp"
        Me.CmbLineTyp.Size = New System.Drawing.Size(130, 21)
        Me.CmbLineTyp.TabIndex = 5
        Me.CmbLineTyp.Items.AddRange(New Object() {ResourceStrings.cpn(133337364), ResourceStrings.cpn(133337353)})
        '
        'CmbMarkers
        '
        Me.CmbMarkers.Location = New System.Drawing.Point(144, 35)
        Me.CmbMarkers.Name = "CmbMarkers"
        Me.CmbMarkers.Size = New System.Drawing.Size(130, 21)
        Me.CmbMarkers.TabIndex = 6
        Me.CmbMarkers.Items.AddRange(New Object() {ResourceStrings.cpn(133200956), ResourceStrings.cpn(133201393), ResourceStrings.cpn(133200932), ResourceStrings.cpn(133201404), ResourceStrings.cpn(133201014), ResourceStrings.cpn(133200905), ResourceStrings.cpn(133200945), ResourceStrings.cpn(133200983), ResourceStrings.cpn(133337319), ResourceStrings.cpn(133200962), ResourceStrings.cpn(133337333), ResourceStrings.cpn(133200593)})
        '
        'DataGridView61
        '
        Me.DataGridView61.Location = New System.Drawing.Point(8, 8)
        Me.DataGridView61.Name = "DataGridView61"
        Me.DataGridView61.Size = New System.Drawing.Size(420, 200)
        Me.DataGridView61.TabIndex = 7
        '
        'Label452
        '
        Me.Label452.Location = New System.Drawing.Point(8, 241)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(130, 20)
        Me.Label452.TabIndex = 8
        Me.Label452.Text = "Label452"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(144, 241)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(130, 20)
        Me.Label47.TabIndex = 9
        Me.Label47.BackColor = System.Drawing.Color.Blue
        Me.Label47.Text = "Label47"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(280, 241)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(130, 20)
        Me.Label52.TabIndex = 10
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.Text = "Label52"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(416, 241)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(130, 20)
        Me.Label55.TabIndex = 11
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.Text = "Label55"
        '
        'LabGr1
        '
        Me.LabGr1.Location = New System.Drawing.Point(552, 241)
        Me.LabGr1.Name = "LabGr1"
        Me.LabGr1.Size = New System.Drawing.Size(130, 20)
        Me.LabGr1.TabIndex = 12
        Me.LabGr1.Text = "LabGr1"
        '
        'LabGr2
        '
        Me.LabGr2.Location = New System.Drawing.Point(8, 267)
        Me.LabGr2.Name = "LabGr2"
        Me.LabGr2.Size = New System.Drawing.Size(130, 20)
        Me.LabGr2.TabIndex = 13
        Me.LabGr2.Text = "LabGr2"
        '
        'LabGr3
        '
        Me.LabGr3.Location = New System.Drawing.Point(144, 267)
        Me.LabGr3.Name = "LabGr3"
        Me.LabGr3.Size = New System.Drawing.Size(130, 20)
        Me.LabGr3.TabIndex = 14
        Me.LabGr3.Text = "LabGr3"
        '
        'LabGr4
        '
        Me.LabGr4.Location = New System.Drawing.Point(280, 267)
        Me.LabGr4.Name = "LabGr4"
        Me.LabGr4.Size = New System.Drawing.Size(130, 20)
        Me.LabGr4.TabIndex = 15
        Me.LabGr4.Text = "LabGr4"
        '
        'LabGr5
        '
        Me.LabGr5.Location = New System.Drawing.Point(416, 267)
        Me.LabGr5.Name = "LabGr5"
        Me.LabGr5.Size = New System.Drawing.Size(130, 20)
        Me.LabGr5.TabIndex = 16
        Me.LabGr5.Text = "LabGr5"
        '
        'LabGr6
        '
        Me.LabGr6.Location = New System.Drawing.Point(552, 267)
        Me.LabGr6.Name = "LabGr6"
        Me.LabGr6.Size = New System.Drawing.Size(130, 20)
        Me.LabGr6.TabIndex = 17
        Me.LabGr6.Text = "LabGr6"
        '
        'LabMaxX
        '
        Me.LabMaxX.Location = New System.Drawing.Point(8, 293)
        Me.LabMaxX.Name = "LabMaxX"
        Me.LabMaxX.Size = New System.Drawing.Size(130, 20)
        Me.LabMaxX.TabIndex = 18
        Me.LabMaxX.Text = "LabMaxX"
        '
        'LabMinX
        '
        Me.LabMinX.Location = New System.Drawing.Point(144, 293)
        Me.LabMinX.Name = "LabMinX"
        Me.LabMinX.Size = New System.Drawing.Size(130, 20)
        Me.LabMinX.TabIndex = 19
        Me.LabMinX.Text = "LabMinX"
        '
        'LabOptColour
        '
        Me.LabOptColour.Location = New System.Drawing.Point(280, 293)
        Me.LabOptColour.Name = "LabOptColour"
        Me.LabOptColour.Size = New System.Drawing.Size(130, 20)
        Me.LabOptColour.TabIndex = 20
        Me.LabOptColour.Text = "LabOptColour"
        '
        'LabStep
        '
        Me.LabStep.Location = New System.Drawing.Point(416, 293)
        Me.LabStep.Name = "LabStep"
        Me.LabStep.Size = New System.Drawing.Size(130, 20)
        Me.LabStep.TabIndex = 21
        Me.LabStep.Text = "LabStep"
        '
        'LbGraphEq
        '
        Me.LbGraphEq.Location = New System.Drawing.Point(552, 293)
        Me.LbGraphEq.Name = "LbGraphEq"
        Me.LbGraphEq.Size = New System.Drawing.Size(130, 20)
        Me.LbGraphEq.TabIndex = 22
        Me.LbGraphEq.Text = "LbGraphEq"
        '
        'LbSymColour
        '
        Me.LbSymColour.Location = New System.Drawing.Point(8, 319)
        Me.LbSymColour.Name = "LbSymColour"
        Me.LbSymColour.Size = New System.Drawing.Size(130, 20)
        Me.LbSymColour.TabIndex = 23
        Me.LbSymColour.BackColor = System.Drawing.Color.Blue
        Me.LbSymColour.Text = "LbSymColour"
        '
        'MaxXAxis
        '
        Me.MaxXAxis.Location = New System.Drawing.Point(144, 319)
        Me.MaxXAxis.Name = "MaxXAxis"
        Me.MaxXAxis.Size = New System.Drawing.Size(80, 20)
        Me.MaxXAxis.TabIndex = 24
        Me.MaxXAxis.DecimalPlaces = 2
        Me.MaxXAxis.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.MaxXAxis.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.MaxXAxis.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'MinXAxis
        '
        Me.MinXAxis.Location = New System.Drawing.Point(230, 319)
        Me.MinXAxis.Name = "MinXAxis"
        Me.MinXAxis.Size = New System.Drawing.Size(80, 20)
        Me.MinXAxis.TabIndex = 25
        Me.MinXAxis.DecimalPlaces = 2
        Me.MinXAxis.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.MinXAxis.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        '
        'NNum1
        '
        Me.NNum1.Location = New System.Drawing.Point(316, 319)
        Me.NNum1.Name = "NNum1"
        Me.NNum1.Size = New System.Drawing.Size(80, 20)
        Me.NNum1.TabIndex = 26
        Me.NNum1.DecimalPlaces = 2
        Me.NNum1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NNum1.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        '
        'NNum2
        '
        Me.NNum2.Location = New System.Drawing.Point(402, 319)
        Me.NNum2.Name = "NNum2"
        Me.NNum2.Size = New System.Drawing.Size(80, 20)
        Me.NNum2.TabIndex = 27
        Me.NNum2.DecimalPlaces = 2
        Me.NNum2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NNum2.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        '
        'NNum3
        '
        Me.NNum3.Location = New System.Drawing.Point(488, 319)
        Me.NNum3.Name = "NNum3"
        Me.NNum3.Size = New System.Drawing.Size(80, 20)
        Me.NNum3.TabIndex = 28
        Me.NNum3.DecimalPlaces = 2
        Me.NNum3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NNum3.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        '
        'NNum4
        '
        Me.NNum4.Location = New System.Drawing.Point(574, 319)
        Me.NNum4.Name = "NNum4"
        Me.NNum4.Size = New System.Drawing.Size(80, 20)
        Me.NNum4.TabIndex = 29
        Me.NNum4.DecimalPlaces = 2
        Me.NNum4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NNum4.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        '
        'NNum5
        '
        Me.NNum5.Location = New System.Drawing.Point(8, 345)
        Me.NNum5.Name = "NNum5"
        Me.NNum5.Size = New System.Drawing.Size(80, 20)
        Me.NNum5.TabIndex = 30
        Me.NNum5.DecimalPlaces = 2
        Me.NNum5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NNum5.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        '
        'NNum6
        '
        Me.NNum6.Location = New System.Drawing.Point(94, 345)
        Me.NNum6.Name = "NNum6"
        Me.NNum6.Size = New System.Drawing.Size(80, 20)
        Me.NNum6.TabIndex = 31
        Me.NNum6.DecimalPlaces = 2
        Me.NNum6.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NNum6.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        '
        'NumLneWdh
        '
        Me.NumLneWdh.Location = New System.Drawing.Point(180, 345)
        Me.NumLneWdh.Name = "NumLneWdh"
        Me.NumLneWdh.Size = New System.Drawing.Size(80, 20)
        Me.NumLneWdh.TabIndex = 32
        Me.NumLneWdh.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumSmoothten
        '
        Me.NumSmoothten.Location = New System.Drawing.Point(266, 345)
        Me.NumSmoothten.Name = "NumSmoothten"
        Me.NumSmoothten.Size = New System.Drawing.Size(80, 20)
        Me.NumSmoothten.TabIndex = 33
        Me.NumSmoothten.DecimalPlaces = 1
        Me.NumSmoothten.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumSmoothten.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumSmoothten.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'NumStep
        '
        Me.NumStep.Location = New System.Drawing.Point(352, 345)
        Me.NumStep.Name = "NumStep"
        Me.NumStep.Size = New System.Drawing.Size(80, 20)
        Me.NumStep.TabIndex = 34
        Me.NumStep.DecimalPlaces = 2
        Me.NumStep.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumStep.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumStep.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumSymSize
        '
        Me.NumSymSize.Location = New System.Drawing.Point(438, 345)
        Me.NumSymSize.Name = "NumSymSize"
        Me.NumSymSize.Size = New System.Drawing.Size(80, 20)
        Me.NumSymSize.TabIndex = 35
        Me.NumSymSize.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'TxtGraphData
        '
        Me.TxtGraphData.Location = New System.Drawing.Point(434, 8)
        Me.TxtGraphData.Name = "TxtGraphData"
        Me.TxtGraphData.Size = New System.Drawing.Size(100, 20)
        Me.TxtGraphData.TabIndex = 36
        '
        'TxtGrLegend
        '
        Me.TxtGrLegend.Location = New System.Drawing.Point(630, 345)
        Me.TxtGrLegend.Name = "TxtGrLegend"
        Me.TxtGrLegend.Size = New System.Drawing.Size(100, 20)
        Me.TxtGrLegend.TabIndex = 37
        '
        'TxtGrTitle
        '
        Me.TxtGrTitle.Location = New System.Drawing.Point(8, 371)
        Me.TxtGrTitle.Name = "TxtGrTitle"
        Me.TxtGrTitle.Size = New System.Drawing.Size(100, 20)
        Me.TxtGrTitle.TabIndex = 38
        '
        'TxtGrXAxis
        '
        Me.TxtGrXAxis.Location = New System.Drawing.Point(114, 371)
        Me.TxtGrXAxis.Name = "TxtGrXAxis"
        Me.TxtGrXAxis.Size = New System.Drawing.Size(100, 20)
        Me.TxtGrXAxis.TabIndex = 39
        '
        'TxtGrYAxis
        '
        Me.TxtGrYAxis.Location = New System.Drawing.Point(220, 371)
        Me.TxtGrYAxis.Name = "TxtGrYAxis"
        Me.TxtGrYAxis.Size = New System.Drawing.Size(100, 20)
        Me.TxtGrYAxis.TabIndex = 40
        '
        'TxtOptGrLegend
        '
        Me.TxtOptGrLegend.Location = New System.Drawing.Point(326, 371)
        Me.TxtOptGrLegend.Name = "TxtOptGrLegend"
        Me.TxtOptGrLegend.Size = New System.Drawing.Size(100, 20)
        Me.TxtOptGrLegend.TabIndex = 41
        Me.TabGrGen.Controls.AddRange(New System.Windows.Forms.Control() {Me.ChkNoCurve, Me.ChkSmooth, Me.CmbAddGraph, Me.CmbLineStepType, Me.CmbLineStyle, Me.CmbLineTyp, Me.CmbMarkers, Me.Label452, Me.Label47, Me.Label52, Me.Label55, Me.LabGr1, Me.LabGr2, Me.LabGr3, Me.LabGr4, Me.LabGr5, Me.LabGr6, Me.LabMaxX, Me.LabMinX, Me.LabOptColour, Me.LabStep, Me.LbGraphEq, Me.LbSymColour, Me.MaxXAxis, Me.MinXAxis, Me.NNum1, Me.NNum2, Me.NNum3, Me.NNum4, Me.NNum5, Me.NNum6, Me.NumLneWdh, Me.NumSmoothten, Me.NumStep, Me.NumSymSize, Me.TxtGrLegend, Me.TxtGrTitle, Me.TxtGrXAxis, Me.TxtGrYAxis, Me.TxtOptGrLegend})
        Me.TabTitles.Name = "TabTitles"
        Me.TabTitles.TabIndex = 1
        Me.TabTitles.Text = "TabTitles"
        Me.TabGrpOptions.Name = "TabGrpOptions"
        Me.TabGrpOptions.TabIndex = 2
        Me.TabGrpOptions.Text = "TabGrpOptions"
        Me.TabPieChart.Name = "TabPieChart"
        Me.TabPieChart.TabIndex = 3
        Me.TabPieChart.Text = "TabPieChart"
        Me.TabMoreOptions.Name = "TabMoreOptions"
        Me.TabMoreOptions.TabIndex = 4
        Me.TabMoreOptions.Text = "TabMoreOptions"
        Me.TabFurtherOptions.Name = "TabFurtherOptions"
        Me.TabFurtherOptions.TabIndex = 5
        Me.TabFurtherOptions.Text = "TabFurtherOptions"
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.TabIndex = 6
        Me.TabPage1.Text = "TabPage1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 200)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "GroupBox1"
        '
        'checkBox1
        '
        Me.checkBox1.Location = New System.Drawing.Point(8, 266)
        Me.checkBox1.Name = "checkBox1"
        Me.checkBox1.Size = New System.Drawing.Size(130, 20)
        Me.checkBox1.TabIndex = 1
        Me.checkBox1.Text = "checkBox1"
        '
        'ComboBoxUnits
        '
        Me.ComboBoxUnits.Location = New System.Drawing.Point(144, 266)
        Me.ComboBoxUnits.Name = "ComboBoxUnits"
        Me.ComboBoxUnits.Size = New System.Drawing.Size(130, 21)
        Me.ComboBoxUnits.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(296, 222)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Label1"
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(144, 214)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(130, 20)
        Me.label2.TabIndex = 4
        Me.label2.Text = "label2"
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(280, 214)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(130, 20)
        Me.label3.TabIndex = 5
        Me.label3.Text = "label3"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(416, 214)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Label4"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(552, 214)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 20)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Label5"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 20)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Label6"
        '
        'LabelEleven
        '
        Me.LabelEleven.Location = New System.Drawing.Point(144, 240)
        Me.LabelEleven.Name = "LabelEleven"
        Me.LabelEleven.Size = New System.Drawing.Size(130, 20)
        Me.LabelEleven.TabIndex = 9
        Me.LabelEleven.Text = "LabelEleven"
        '
        'LabTimeTemp
        '
        Me.LabTimeTemp.Location = New System.Drawing.Point(280, 240)
        Me.LabTimeTemp.Name = "LabTimeTemp"
        Me.LabTimeTemp.Size = New System.Drawing.Size(130, 20)
        Me.LabTimeTemp.TabIndex = 10
        Me.LabTimeTemp.Text = "LabTimeTemp"
        '
        'labunitresult
        '
        Me.labunitresult.Location = New System.Drawing.Point(416, 240)
        Me.labunitresult.Name = "labunitresult"
        Me.labunitresult.Size = New System.Drawing.Size(130, 20)
        Me.labunitresult.TabIndex = 11
        Me.labunitresult.Text = "labunitresult"
        '
        'TxtUnitInput
        '
        Me.TxtUnitInput.Location = New System.Drawing.Point(552, 240)
        Me.TxtUnitInput.Name = "TxtUnitInput"
        Me.TxtUnitInput.Size = New System.Drawing.Size(100, 20)
        Me.TxtUnitInput.TabIndex = 12
        Me.PanelUnits.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.checkBox1, Me.ComboBoxUnits, Me.label2, Me.label3, Me.Label4, Me.Label5, Me.Label6, Me.LabelEleven, Me.LabTimeTemp, Me.labunitresult, Me.TxtUnitInput})
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(8, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "RadioButton1"
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(184, 72)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton10.TabIndex = 9
        Me.RadioButton10.Text = "RadioButton10"
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(360, 72)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton11.TabIndex = 10
        Me.RadioButton11.Text = "RadioButton11"
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(536, 72)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton12.TabIndex = 11
        Me.RadioButton12.Text = "RadioButton12"
        '
        'RadioButton13
        '
        Me.RadioButton13.Location = New System.Drawing.Point(8, 98)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton13.TabIndex = 12
        Me.RadioButton13.Text = "RadioButton13"
        '
        'radioButton14
        '
        Me.radioButton14.Location = New System.Drawing.Point(184, 98)
        Me.radioButton14.Name = "radioButton14"
        Me.radioButton14.Size = New System.Drawing.Size(170, 20)
        Me.radioButton14.TabIndex = 13
        Me.radioButton14.Text = "radioButton14"
        '
        'RadioButton15
        '
        Me.RadioButton15.Location = New System.Drawing.Point(360, 98)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton15.TabIndex = 14
        Me.RadioButton15.Text = "RadioButton15"
        '
        'RadioButton16
        '
        Me.RadioButton16.Location = New System.Drawing.Point(536, 98)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton16.TabIndex = 15
        Me.RadioButton16.Text = "RadioButton16"
        '
        'RadioButton17
        '
        Me.RadioButton17.Location = New System.Drawing.Point(8, 124)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton17.TabIndex = 16
        Me.RadioButton17.Text = "RadioButton17"
        '
        'RadioButton18
        '
        Me.RadioButton18.Location = New System.Drawing.Point(184, 124)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton18.TabIndex = 17
        Me.RadioButton18.Text = "RadioButton18"
        '
        'RadioButton19
        '
        Me.RadioButton19.Location = New System.Drawing.Point(360, 124)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton19.TabIndex = 18
        Me.RadioButton19.Text = "RadioButton19"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(184, 20)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton20
        '
        Me.RadioButton20.Location = New System.Drawing.Point(536, 124)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton20.TabIndex = 19
        Me.RadioButton20.Text = "RadioButton20"
        '
        'RadioButton21
        '
        Me.RadioButton21.Location = New System.Drawing.Point(8, 150)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton21.TabIndex = 20
        Me.RadioButton21.Text = "RadioButton21"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(360, 20)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "RadioButton3"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(536, 20)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "RadioButton4"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(8, 46)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "RadioButton5"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(184, 46)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.Text = "RadioButton6"
        '
        'radioButton7
        '
        Me.radioButton7.Location = New System.Drawing.Point(360, 46)
        Me.radioButton7.Name = "radioButton7"
        Me.radioButton7.Size = New System.Drawing.Size(170, 20)
        Me.radioButton7.TabIndex = 6
        Me.radioButton7.Text = "radioButton7"
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(536, 46)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton8.TabIndex = 7
        Me.RadioButton8.Text = "RadioButton8"
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(8, 72)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton9.TabIndex = 8
        Me.RadioButton9.Text = "RadioButton9"
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton1, Me.RadioButton10, Me.RadioButton11, Me.RadioButton12, Me.RadioButton13, Me.radioButton14, Me.RadioButton15, Me.RadioButton16, Me.RadioButton17, Me.RadioButton18, Me.RadioButton19, Me.RadioButton2, Me.RadioButton20, Me.RadioButton21, Me.RadioButton3, Me.RadioButton4, Me.RadioButton5, Me.RadioButton6, Me.radioButton7, Me.RadioButton8, Me.RadioButton9})
        '
        'ActionButton01
        '
        Me.ActionButton01.Location = New System.Drawing.Point(8, 8)
        Me.ActionButton01.Name = "ActionButton01"
        Me.ActionButton01.Size = New System.Drawing.Size(100, 24)
        Me.ActionButton01.TabIndex = 0
        Me.ActionButton01.Text = "ActionButton01"
        '
        'Button02
        '
        Me.Button02.Location = New System.Drawing.Point(114, 8)
        Me.Button02.Name = "Button02"
        Me.Button02.Size = New System.Drawing.Size(100, 24)
        Me.Button02.TabIndex = 1
        Me.Button02.Text = "Button02"
        '
        'Frame2_truss
        '
        Me.Frame2_truss.Location = New System.Drawing.Point(220, 8)
        Me.Frame2_truss.Name = "Frame2_truss"
        Me.Frame2_truss.Size = New System.Drawing.Size(360, 200)
        Me.Frame2_truss.TabIndex = 2
        Me.Frame2_truss.Text = "Frame2_truss"
        '
        'Label192
        '
        Me.Label192.Location = New System.Drawing.Point(8, 214)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(130, 20)
        Me.Label192.TabIndex = 4
        Me.Label192.Text = "Label192"
        '
        'Label202
        '
        Me.Label202.Location = New System.Drawing.Point(144, 214)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(130, 20)
        Me.Label202.TabIndex = 5
        Me.Label202.Text = "Label202"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(280, 214)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(130, 20)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Label21"
        '
        'Label232
        '
        Me.Label232.Location = New System.Drawing.Point(416, 214)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(130, 20)
        Me.Label232.TabIndex = 7
        Me.Label232.Text = "Label232"
        '
        'Label262
        '
        Me.Label262.Location = New System.Drawing.Point(552, 214)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(130, 20)
        Me.Label262.TabIndex = 8
        Me.Label262.Text = "Label262"
        '
        'Label272
        '
        Me.Label272.Location = New System.Drawing.Point(8, 240)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(130, 20)
        Me.Label272.TabIndex = 9
        Me.Label272.Text = "Label272"
        '
        'Label302
        '
        Me.Label302.Location = New System.Drawing.Point(144, 240)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(130, 20)
        Me.Label302.TabIndex = 10
        Me.Label302.Text = "Label302"
        '
        'Label342
        '
        Me.Label342.Location = New System.Drawing.Point(280, 240)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(130, 20)
        Me.Label342.TabIndex = 11
        Me.Label342.Text = "Label342"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(416, 240)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(130, 20)
        Me.Label38.TabIndex = 12
        Me.Label38.Text = "Label38"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(552, 240)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(130, 20)
        Me.Label39.TabIndex = 13
        Me.Label39.Text = "Label39"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 266)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(130, 20)
        Me.Label40.TabIndex = 14
        Me.Label40.Text = "Label40"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(144, 266)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(130, 20)
        Me.Label41.TabIndex = 15
        Me.Label41.Text = "Label41"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(280, 266)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(130, 20)
        Me.Label42.TabIndex = 16
        Me.Label42.Text = "Label42"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(416, 266)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(130, 20)
        Me.Label43.TabIndex = 17
        Me.Label43.Text = "Label43"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(552, 266)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(130, 20)
        Me.Label44.TabIndex = 18
        Me.Label44.Text = "Label44"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(8, 292)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(130, 20)
        Me.Label45.TabIndex = 19
        Me.Label45.Text = "Label45"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(144, 292)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(130, 20)
        Me.Label46.TabIndex = 20
        Me.Label46.Text = "Label46"
        '
        'Label472
        '
        Me.Label472.Location = New System.Drawing.Point(280, 292)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(130, 20)
        Me.Label472.TabIndex = 21
        Me.Label472.Text = "Label472"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(416, 292)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(130, 20)
        Me.Label48.TabIndex = 22
        Me.Label48.Text = "Label48"
        '
        'LabEquName
        '
        Me.LabEquName.Location = New System.Drawing.Point(552, 292)
        Me.LabEquName.Name = "LabEquName"
        Me.LabEquName.Size = New System.Drawing.Size(130, 20)
        Me.LabEquName.TabIndex = 23
        Me.LabEquName.Text = "LabEquName"
        '
        'LabEqus1
        '
        Me.LabEqus1.Location = New System.Drawing.Point(8, 318)
        Me.LabEqus1.Name = "LabEqus1"
        Me.LabEqus1.Size = New System.Drawing.Size(130, 20)
        Me.LabEqus1.TabIndex = 24
        Me.LabEqus1.Text = "LabEqus1"
        '
        'LabEqus10
        '
        Me.LabEqus10.Location = New System.Drawing.Point(144, 318)
        Me.LabEqus10.Name = "LabEqus10"
        Me.LabEqus10.Size = New System.Drawing.Size(130, 20)
        Me.LabEqus10.TabIndex = 25
        Me.LabEqus10.Text = "LabEqus10"
        '
        'LabEqus2
        '
        Me.LabEqus2.Location = New System.Drawing.Point(280, 318)
        Me.LabEqus2.Name = "LabEqus2"
        Me.LabEqus2.Size = New System.Drawing.Size(130, 20)
        Me.LabEqus2.TabIndex = 26
        Me.LabEqus2.Text = "LabEqus2"
        '
        'LabEqus3
        '
        Me.LabEqus3.Location = New System.Drawing.Point(416, 318)
        Me.LabEqus3.Name = "LabEqus3"
        Me.LabEqus3.Size = New System.Drawing.Size(130, 20)
        Me.LabEqus3.TabIndex = 27
        Me.LabEqus3.Text = "LabEqus3"
        '
        'LabEqus4
        '
        Me.LabEqus4.Location = New System.Drawing.Point(552, 318)
        Me.LabEqus4.Name = "LabEqus4"
        Me.LabEqus4.Size = New System.Drawing.Size(130, 20)
        Me.LabEqus4.TabIndex = 28
        Me.LabEqus4.Text = "LabEqus4"
        '
        'LabEqus5
        '
        Me.LabEqus5.Location = New System.Drawing.Point(8, 366)
        Me.LabEqus5.Name = "LabEqus5"
        Me.LabEqus5.Size = New System.Drawing.Size(130, 20)
        Me.LabEqus5.TabIndex = 29
        Me.LabEqus5.Text = "LabEqus5"
        '
        'LabEqus6
        '
        Me.LabEqus6.Location = New System.Drawing.Point(144, 366)
        Me.LabEqus6.Name = "LabEqus6"
        Me.LabEqus6.Size = New System.Drawing.Size(130, 20)
        Me.LabEqus6.TabIndex = 30
        Me.LabEqus6.Text = "LabEqus6"
        '
        'LabEqus7
        '
        Me.LabEqus7.Location = New System.Drawing.Point(280, 366)
        Me.LabEqus7.Name = "LabEqus7"
        Me.LabEqus7.Size = New System.Drawing.Size(130, 20)
        Me.LabEqus7.TabIndex = 31
        Me.LabEqus7.Text = "LabEqus7"
        '
        'LabEqus8
        '
        Me.LabEqus8.Location = New System.Drawing.Point(416, 366)
        Me.LabEqus8.Name = "LabEqus8"
        Me.LabEqus8.Size = New System.Drawing.Size(130, 20)
        Me.LabEqus8.TabIndex = 32
        Me.LabEqus8.Text = "LabEqus8"
        '
        'LabEqus9
        '
        Me.LabEqus9.Location = New System.Drawing.Point(552, 366)
        Me.LabEqus9.Name = "LabEqus9"
        Me.LabEqus9.Size = New System.Drawing.Size(130, 20)
        Me.LabEqus9.TabIndex = 33
        Me.LabEqus9.Text = "LabEqus9"
        '
        'Picture1
        '
        Me.Picture1.Location = New System.Drawing.Point(8, 414)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Size = New System.Drawing.Size(220, 160)
        Me.Picture1.TabIndex = 34
        '
        'PreviewPicture
        '
        Me.PreviewPicture.Location = New System.Drawing.Point(234, 414)
        Me.PreviewPicture.Name = "PreviewPicture"
        Me.PreviewPicture.Size = New System.Drawing.Size(220, 160)
        Me.PreviewPicture.TabIndex = 35
        '
        'Tbox1
        '
        Me.Tbox1.Location = New System.Drawing.Point(460, 370)
        Me.Tbox1.Name = "Tbox1"
        Me.Tbox1.Size = New System.Drawing.Size(100, 20)
        Me.Tbox1.TabIndex = 36
        '
        'Tbox2
        '
        Me.Tbox2.Location = New System.Drawing.Point(566, 370)
        Me.Tbox2.Name = "Tbox2"
        Me.Tbox2.Size = New System.Drawing.Size(100, 20)
        Me.Tbox2.TabIndex = 37
        '
        'Tbox3
        '
        Me.Tbox3.Location = New System.Drawing.Point(8, 536)
        Me.Tbox3.Name = "Tbox3"
        Me.Tbox3.Size = New System.Drawing.Size(100, 20)
        Me.Tbox3.TabIndex = 38
        '
        'TextBox05
        '
        Me.TextBox05.Location = New System.Drawing.Point(114, 536)
        Me.TextBox05.Name = "TextBox05"
        Me.TextBox05.Size = New System.Drawing.Size(100, 20)
        Me.TextBox05.TabIndex = 39
        '
        'TextBox06
        '
        Me.TextBox06.Location = New System.Drawing.Point(220, 536)
        Me.TextBox06.Name = "TextBox06"
        Me.TextBox06.Size = New System.Drawing.Size(100, 20)
        Me.TextBox06.TabIndex = 40
        '
        'TextBox07
        '
        Me.TextBox07.Location = New System.Drawing.Point(326, 536)
        Me.TextBox07.Name = "TextBox07"
        Me.TextBox07.Size = New System.Drawing.Size(100, 20)
        Me.TextBox07.TabIndex = 41
        '
        'TextBox08
        '
        Me.TextBox08.Location = New System.Drawing.Point(432, 536)
        Me.TextBox08.Name = "TextBox08"
        Me.TextBox08.Size = New System.Drawing.Size(100, 20)
        Me.TextBox08.TabIndex = 42
        '
        'TextBox09
        '
        Me.TextBox09.Location = New System.Drawing.Point(538, 536)
        Me.TextBox09.Name = "TextBox09"
        Me.TextBox09.Size = New System.Drawing.Size(100, 20)
        Me.TextBox09.TabIndex = 43
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(644, 536)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 44
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(8, 562)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 45
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(114, 562)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 46
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(220, 562)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 47
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(326, 562)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 48
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(432, 562)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 49
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(538, 562)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 50
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(644, 562)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TabIndex = 51
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(8, 588)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 52
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(114, 588)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19.TabIndex = 53
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(220, 588)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 20)
        Me.TextBox20.TabIndex = 54
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(326, 588)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(100, 20)
        Me.TextBox21.TabIndex = 55
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(432, 588)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(100, 20)
        Me.TextBox22.TabIndex = 56
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(538, 588)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(100, 20)
        Me.TextBox23.TabIndex = 57
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(644, 588)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(100, 20)
        Me.TextBox24.TabIndex = 58
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(8, 614)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(100, 20)
        Me.TextBox25.TabIndex = 59
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(114, 614)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(100, 20)
        Me.TextBox26.TabIndex = 60
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(220, 614)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(100, 20)
        Me.TextBox27.TabIndex = 61
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(326, 614)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(100, 20)
        Me.TextBox28.TabIndex = 62
        '
        'TextBoxEqu1
        '
        Me.TextBoxEqu1.Location = New System.Drawing.Point(8, 340)
        Me.TextBoxEqu1.Name = "TextBoxEqu1"
        Me.TextBoxEqu1.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxEqu1.TabIndex = 63
        '
        'TextBoxEqu10
        '
        Me.TextBoxEqu10.Location = New System.Drawing.Point(144, 340)
        Me.TextBoxEqu10.Name = "TextBoxEqu10"
        Me.TextBoxEqu10.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxEqu10.TabIndex = 64
        '
        'TextBoxEqu2
        '
        Me.TextBoxEqu2.Location = New System.Drawing.Point(280, 340)
        Me.TextBoxEqu2.Name = "TextBoxEqu2"
        Me.TextBoxEqu2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxEqu2.TabIndex = 65
        '
        'TextBoxEqu3
        '
        Me.TextBoxEqu3.Location = New System.Drawing.Point(416, 340)
        Me.TextBoxEqu3.Name = "TextBoxEqu3"
        Me.TextBoxEqu3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxEqu3.TabIndex = 66
        '
        'TextBoxEqu4
        '
        Me.TextBoxEqu4.Location = New System.Drawing.Point(552, 340)
        Me.TextBoxEqu4.Name = "TextBoxEqu4"
        Me.TextBoxEqu4.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxEqu4.TabIndex = 67
        '
        'TextBoxEqu5
        '
        Me.TextBoxEqu5.Location = New System.Drawing.Point(8, 388)
        Me.TextBoxEqu5.Name = "TextBoxEqu5"
        Me.TextBoxEqu5.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxEqu5.TabIndex = 68
        '
        'TextBoxEqu6
        '
        Me.TextBoxEqu6.Location = New System.Drawing.Point(144, 388)
        Me.TextBoxEqu6.Name = "TextBoxEqu6"
        Me.TextBoxEqu6.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxEqu6.TabIndex = 69
        '
        'TextBoxEqu7
        '
        Me.TextBoxEqu7.Location = New System.Drawing.Point(280, 388)
        Me.TextBoxEqu7.Name = "TextBoxEqu7"
        Me.TextBoxEqu7.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxEqu7.TabIndex = 70
        '
        'TextBoxEqu8
        '
        Me.TextBoxEqu8.Location = New System.Drawing.Point(416, 388)
        Me.TextBoxEqu8.Name = "TextBoxEqu8"
        Me.TextBoxEqu8.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxEqu8.TabIndex = 71
        '
        'TextBoxEqu9
        '
        Me.TextBoxEqu9.Location = New System.Drawing.Point(552, 388)
        Me.TextBoxEqu9.Name = "TextBoxEqu9"
        Me.TextBoxEqu9.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxEqu9.TabIndex = 72
        Me.panel_equations.Controls.AddRange(New System.Windows.Forms.Control() {Me.ActionButton01, Me.Frame2_truss, Me.LabEquName, Me.LabEqus1, Me.LabEqus10, Me.LabEqus2, Me.LabEqus3, Me.LabEqus4, Me.LabEqus5, Me.LabEqus6, Me.LabEqus7, Me.LabEqus8, Me.LabEqus9, Me.Picture1, Me.PreviewPicture, Me.TextBoxEqu1, Me.TextBoxEqu10, Me.TextBoxEqu2, Me.TextBoxEqu3, Me.TextBoxEqu4, Me.TextBoxEqu5, Me.TextBoxEqu6, Me.TextBoxEqu7, Me.TextBoxEqu8, Me.TextBoxEqu9})
        '
        '_Label2_1
        '
        Me._Label2_1.Location = New System.Drawing.Point(8, 20)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.Size = New System.Drawing.Size(130, 20)
        Me._Label2_1.TabIndex = 0
        Me._Label2_1.Text = "_Label2_1"
        '
        '_Label3_0
        '
        Me._Label3_0.Location = New System.Drawing.Point(144, 20)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.Size = New System.Drawing.Size(130, 20)
        Me._Label3_0.TabIndex = 1
        Me._Label3_0.Text = "_Label3_0"
        '
        '_Label3_1
        '
        Me._Label3_1.Location = New System.Drawing.Point(280, 20)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.Size = New System.Drawing.Size(130, 20)
        Me._Label3_1.TabIndex = 2
        Me._Label3_1.Text = "_Label3_1"
        '
        '_Label3_2
        '
        Me._Label3_2.Location = New System.Drawing.Point(416, 20)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.Size = New System.Drawing.Size(130, 20)
        Me._Label3_2.TabIndex = 3
        Me._Label3_2.Text = "_Label3_2"
        '
        '_Label3_3
        '
        Me._Label3_3.Location = New System.Drawing.Point(552, 20)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.Size = New System.Drawing.Size(130, 20)
        Me._Label3_3.TabIndex = 4
        Me._Label3_3.Text = "_Label3_3"
        '
        '_Label3_4
        '
        Me._Label3_4.Location = New System.Drawing.Point(8, 46)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.Size = New System.Drawing.Size(130, 20)
        Me._Label3_4.TabIndex = 5
        Me._Label3_4.Text = "_Label3_4"
        '
        '_Line1_1
        '
        Me._Line1_1.Location = New System.Drawing.Point(144, 46)
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_1.Size = New System.Drawing.Size(130, 20)
        Me._Line1_1.TabIndex = 6
        Me._Line1_1.Text = "_Line1_1"
        '
        '_Line1_2
        '
        Me._Line1_2.Location = New System.Drawing.Point(280, 46)
        Me._Line1_2.Name = "_Line1_2"
        Me._Line1_2.Size = New System.Drawing.Size(130, 20)
        Me._Line1_2.TabIndex = 7
        Me._Line1_2.Text = "_Line1_2"
        '
        'ActionButton03
        '
        Me.ActionButton03.Location = New System.Drawing.Point(416, 46)
        Me.ActionButton03.Name = "ActionButton03"
        Me.ActionButton03.Size = New System.Drawing.Size(100, 24)
        Me.ActionButton03.TabIndex = 8
        Me.ActionButton03.Text = "ActionButton03"
        '
        'ActionButton04
        '
        Me.ActionButton04.Location = New System.Drawing.Point(522, 46)
        Me.ActionButton04.Name = "ActionButton04"
        Me.ActionButton04.Size = New System.Drawing.Size(100, 24)
        Me.ActionButton04.TabIndex = 9
        Me.ActionButton04.Text = "ActionButton04"
        '
        'ActionButton05
        '
        Me.ActionButton05.Location = New System.Drawing.Point(628, 46)
        Me.ActionButton05.Name = "ActionButton05"
        Me.ActionButton05.Size = New System.Drawing.Size(100, 24)
        Me.ActionButton05.TabIndex = 10
        Me.ActionButton05.Text = "ActionButton05"
        '
        'ActionButton06
        '
        Me.ActionButton06.Location = New System.Drawing.Point(8, 76)
        Me.ActionButton06.Name = "ActionButton06"
        Me.ActionButton06.Size = New System.Drawing.Size(100, 24)
        Me.ActionButton06.TabIndex = 11
        Me.ActionButton06.Text = "ActionButton06"
        '
        'ActionButton07
        '
        Me.ActionButton07.Location = New System.Drawing.Point(114, 76)
        Me.ActionButton07.Name = "ActionButton07"
        Me.ActionButton07.Size = New System.Drawing.Size(100, 24)
        Me.ActionButton07.TabIndex = 12
        Me.ActionButton07.Text = "ActionButton07"
        '
        'ActionButton08
        '
        Me.ActionButton08.Location = New System.Drawing.Point(220, 76)
        Me.ActionButton08.Name = "ActionButton08"
        Me.ActionButton08.Size = New System.Drawing.Size(100, 24)
        Me.ActionButton08.TabIndex = 13
        Me.ActionButton08.Text = "ActionButton08"
        '
        'ActionButton09
        '
        Me.ActionButton09.Location = New System.Drawing.Point(326, 76)
        Me.ActionButton09.Name = "ActionButton09"
        Me.ActionButton09.Size = New System.Drawing.Size(100, 24)
        Me.ActionButton09.TabIndex = 14
        Me.ActionButton09.Text = "ActionButton09"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(540, 50)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 24)
        Me.Button1.TabIndex = 148
        Me.Button1.Text = "Button1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(538, 76)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 24)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Button2"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(8, 106)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(130, 21)
        Me.ComboBox1.TabIndex = 17
        '
        'DataStatementLabel
        '
        Me.DataStatementLabel.Location = New System.Drawing.Point(144, 106)
        Me.DataStatementLabel.Name = "DataStatementLabel"
        Me.DataStatementLabel.Size = New System.Drawing.Size(130, 20)
        Me.DataStatementLabel.TabIndex = 18
        Me.DataStatementLabel.Text = "DataStatementLabel"
        '
        'InputBox11
        '
        Me.InputBox11.Location = New System.Drawing.Point(280, 106)
        Me.InputBox11.Name = "InputBox11"
        Me.InputBox11.Size = New System.Drawing.Size(100, 20)
        Me.InputBox11.TabIndex = 19
        '
        'InputBox12
        '
        Me.InputBox12.Location = New System.Drawing.Point(386, 106)
        Me.InputBox12.Name = "InputBox12"
        Me.InputBox12.Size = New System.Drawing.Size(100, 20)
        Me.InputBox12.TabIndex = 20
        '
        'Label022
        '
        Me.Label022.Location = New System.Drawing.Point(492, 106)
        Me.Label022.Name = "Label022"
        Me.Label022.Size = New System.Drawing.Size(130, 20)
        Me.Label022.TabIndex = 21
        Me.Label022.Text = "Label022"
        '
        'Label032
        '
        Me.Label032.Location = New System.Drawing.Point(628, 106)
        Me.Label032.Name = "Label032"
        Me.Label032.Size = New System.Drawing.Size(130, 20)
        Me.Label032.TabIndex = 22
        Me.Label032.Text = "Label032"
        '
        'Label042
        '
        Me.Label042.Location = New System.Drawing.Point(8, 133)
        Me.Label042.Name = "Label042"
        Me.Label042.Size = New System.Drawing.Size(130, 20)
        Me.Label042.TabIndex = 23
        Me.Label042.Text = "Label042"
        '
        'Label05
        '
        Me.Label05.Location = New System.Drawing.Point(144, 133)
        Me.Label05.Name = "Label05"
        Me.Label05.Size = New System.Drawing.Size(130, 20)
        Me.Label05.TabIndex = 24
        Me.Label05.Text = "Label05"
        '
        'Label07
        '
        Me.Label07.Location = New System.Drawing.Point(280, 133)
        Me.Label07.Name = "Label07"
        Me.Label07.Size = New System.Drawing.Size(130, 20)
        Me.Label07.TabIndex = 25
        Me.Label07.Text = "Label07"
        '
        'Label08
        '
        Me.Label08.Location = New System.Drawing.Point(416, 133)
        Me.Label08.Name = "Label08"
        Me.Label08.Size = New System.Drawing.Size(130, 20)
        Me.Label08.TabIndex = 26
        Me.Label08.Text = "Label08"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(552, 133)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 20)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Label10"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 159)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 20)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Label12"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(144, 159)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(130, 20)
        Me.Label27.TabIndex = 29
        Me.Label27.Text = "Label27"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(280, 159)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(130, 20)
        Me.Label28.TabIndex = 30
        Me.Label28.Text = "Label28"
        '
        'Label292
        '
        Me.Label292.Location = New System.Drawing.Point(416, 159)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(130, 20)
        Me.Label292.TabIndex = 31
        Me.Label292.Text = "Label292"
        '
        'Label312
        '
        Me.Label312.Location = New System.Drawing.Point(552, 159)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(130, 20)
        Me.Label312.TabIndex = 32
        Me.Label312.Text = "Label312"
        '
        'Label322
        '
        Me.Label322.Location = New System.Drawing.Point(8, 185)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(130, 20)
        Me.Label322.TabIndex = 33
        Me.Label322.Text = "Label322"
        '
        'Label352
        '
        Me.Label352.Location = New System.Drawing.Point(416, 185)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(130, 20)
        Me.Label352.TabIndex = 59
        Me.Label352.Text = "Label352"
        '
        'Label362
        '
        Me.Label362.Location = New System.Drawing.Point(144, 185)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(130, 20)
        Me.Label362.TabIndex = 34
        Me.Label362.Text = "Label362"
        '
        'Label372
        '
        Me.Label372.Location = New System.Drawing.Point(280, 185)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(130, 20)
        Me.Label372.TabIndex = 35
        Me.Label372.Text = "Label372"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(416, 185)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 20)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Label8"
        '
        'LbInstru1
        '
        Me.LbInstru1.Location = New System.Drawing.Point(552, 185)
        Me.LbInstru1.Name = "LbInstru1"
        Me.LbInstru1.Size = New System.Drawing.Size(130, 20)
        Me.LbInstru1.TabIndex = 37
        Me.LbInstru1.Text = "LbInstru1"
        '
        'LbPedCap
        '
        Me.LbPedCap.Location = New System.Drawing.Point(8, 211)
        Me.LbPedCap.Name = "LbPedCap"
        Me.LbPedCap.Size = New System.Drawing.Size(130, 20)
        Me.LbPedCap.TabIndex = 38
        Me.LbPedCap.Text = "LbPedCap"
        '
        'Line18
        '
        Me.Line18.Location = New System.Drawing.Point(144, 211)
        Me.Line18.Name = "Line18"
        Me.Line18.Size = New System.Drawing.Size(130, 20)
        Me.Line18.TabIndex = 39
        Me.Line18.Text = "Line18"
        '
        'Line27
        '
        Me.Line27.Location = New System.Drawing.Point(280, 211)
        Me.Line27.Name = "Line27"
        Me.Line27.Size = New System.Drawing.Size(130, 20)
        Me.Line27.TabIndex = 40
        Me.Line27.Text = "Line27"
        '
        'Line28
        '
        Me.Line28.Location = New System.Drawing.Point(416, 211)
        Me.Line28.Name = "Line28"
        Me.Line28.Size = New System.Drawing.Size(130, 20)
        Me.Line28.TabIndex = 41
        Me.Line28.Text = "Line28"
        '
        'Line32
        '
        Me.Line32.Location = New System.Drawing.Point(552, 211)
        Me.Line32.Name = "Line32"
        Me.Line32.Size = New System.Drawing.Size(130, 20)
        Me.Line32.TabIndex = 42
        Me.Line32.Text = "Line32"
        '
        'Line33
        '
        Me.Line33.Location = New System.Drawing.Point(8, 237)
        Me.Line33.Name = "Line33"
        Me.Line33.Size = New System.Drawing.Size(130, 20)
        Me.Line33.TabIndex = 43
        Me.Line33.Text = "Line33"
        '
        'Line34
        '
        Me.Line34.Location = New System.Drawing.Point(144, 237)
        Me.Line34.Name = "Line34"
        Me.Line34.Size = New System.Drawing.Size(130, 20)
        Me.Line34.TabIndex = 44
        Me.Line34.Text = "Line34"
        '
        'Line35
        '
        Me.Line35.Location = New System.Drawing.Point(280, 237)
        Me.Line35.Name = "Line35"
        Me.Line35.Size = New System.Drawing.Size(130, 20)
        Me.Line35.TabIndex = 45
        Me.Line35.Text = "Line35"
        '
        'Line36
        '
        Me.Line36.Location = New System.Drawing.Point(416, 237)
        Me.Line36.Name = "Line36"
        Me.Line36.Size = New System.Drawing.Size(130, 20)
        Me.Line36.TabIndex = 46
        Me.Line36.Text = "Line36"
        '
        'Line37
        '
        Me.Line37.Location = New System.Drawing.Point(552, 237)
        Me.Line37.Name = "Line37"
        Me.Line37.Size = New System.Drawing.Size(130, 20)
        Me.Line37.TabIndex = 47
        Me.Line37.Text = "Line37"
        '
        'Line42
        '
        Me.Line42.Location = New System.Drawing.Point(8, 263)
        Me.Line42.Name = "Line42"
        Me.Line42.Size = New System.Drawing.Size(130, 20)
        Me.Line42.TabIndex = 48
        Me.Line42.Text = "Line42"
        '
        'Line43
        '
        Me.Line43.Location = New System.Drawing.Point(144, 263)
        Me.Line43.Name = "Line43"
        Me.Line43.Size = New System.Drawing.Size(130, 20)
        Me.Line43.TabIndex = 49
        Me.Line43.Text = "Line43"
        '
        'Line44
        '
        Me.Line44.Location = New System.Drawing.Point(280, 263)
        Me.Line44.Name = "Line44"
        Me.Line44.Size = New System.Drawing.Size(130, 20)
        Me.Line44.TabIndex = 50
        Me.Line44.Text = "Line44"
        '
        'OptionPanel
        '
        Me.OptionPanel.Location = New System.Drawing.Point(8, 289)
        Me.OptionPanel.Name = "OptionPanel"
        Me.OptionPanel.Size = New System.Drawing.Size(360, 200)
        Me.OptionPanel.TabIndex = 51
        '
        'OutputPanel
        '
        Me.OutputPanel.Location = New System.Drawing.Point(374, 289)
        Me.OutputPanel.Name = "OutputPanel"
        Me.OutputPanel.Size = New System.Drawing.Size(360, 200)
        Me.OutputPanel.TabIndex = 52
        '
        'TextBox01
        '
        Me.TextBox01.Location = New System.Drawing.Point(8, 495)
        Me.TextBox01.Name = "TextBox01"
        Me.TextBox01.Size = New System.Drawing.Size(100, 20)
        Me.TextBox01.TabIndex = 53
        '
        'TextBox02
        '
        Me.TextBox02.Location = New System.Drawing.Point(114, 495)
        Me.TextBox02.Name = "TextBox02"
        Me.TextBox02.Size = New System.Drawing.Size(100, 20)
        Me.TextBox02.TabIndex = 54
        '
        'BtnApply
        '
        Me.BtnApply.Location = New System.Drawing.Point(644, 76)
        Me.BtnApply.Name = "BtnApply"
        Me.BtnApply.Size = New System.Drawing.Size(100, 24)
        Me.BtnApply.TabIndex = 58
        Me.BtnApply.Text = "BtnApply"
        '
        'Y1Caption
        '
        Me.Y1Caption.Location = New System.Drawing.Point(220, 495)
        Me.Y1Caption.Name = "Y1Caption"
        Me.Y1Caption.Size = New System.Drawing.Size(130, 20)
        Me.Y1Caption.TabIndex = 55
        Me.Y1Caption.Text = "Y1Caption"
        '
        'Y2Caption
        '
        Me.Y2Caption.Location = New System.Drawing.Point(356, 495)
        Me.Y2Caption.Name = "Y2Caption"
        Me.Y2Caption.Size = New System.Drawing.Size(130, 20)
        Me.Y2Caption.TabIndex = 56
        Me.Y2Caption.Text = "Y2Caption"
        '
        'Y2Value
        '
        Me.Y2Value.Location = New System.Drawing.Point(492, 495)
        Me.Y2Value.Name = "Y2Value"
        Me.Y2Value.Size = New System.Drawing.Size(130, 20)
        Me.Y2Value.TabIndex = 57
        Me.Y2Value.Text = "Y2Value"
        Me.GroupBox01.Controls.AddRange(New System.Windows.Forms.Control() {Me._Label2_1, Me._Label3_0, Me._Label3_1, Me._Label3_2, Me._Label3_3, Me._Label3_4, Me._Line1_1, Me._Line1_2, Me.Button02, Me.Button2, Me.ComboBox1, Me.Label192, Me.Label202, Me.Label21, Me.Label232, Me.Label262, Me.Label272, Me.Label302, Me.Label342, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label472, Me.Label48, Me.Label8, Me.Line18, Me.Line27, Me.Line28, Me.Line32, Me.Line33, Me.Line34, Me.Line35, Me.Line36, Me.Line37, Me.Line42, Me.Line43, Me.Line44, Me.OptionPanel, Me.OutputPanel, Me.Tbox1, Me.Tbox2, Me.Tbox3, Me.TextBox05, Me.TextBox06, Me.TextBox07, Me.TextBox08, Me.TextBox09, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28})
        '
        'DataGridViewData
        '
        Me.DataGridViewData.Location = New System.Drawing.Point(8, 8)
        Me.DataGridViewData.Name = "DataGridViewData"
        Me.DataGridViewData.Size = New System.Drawing.Size(420, 200)
        Me.DataGridViewData.TabIndex = 0
        '
        'GroupBoxOne
        '
        Me.GroupBoxOne.Location = New System.Drawing.Point(8, 214)
        Me.GroupBoxOne.Name = "GroupBoxOne"
        Me.GroupBoxOne.Size = New System.Drawing.Size(360, 200)
        Me.GroupBoxOne.TabIndex = 1
        Me.GroupBoxOne.Text = "GroupBoxOne"
        '
        'LabelTen
        '
        Me.LabelTen.Location = New System.Drawing.Point(374, 214)
        Me.LabelTen.Name = "LabelTen"
        Me.LabelTen.Size = New System.Drawing.Size(130, 20)
        Me.LabelTen.TabIndex = 2
        Me.LabelTen.Text = "LabelTen"
        '
        'NumColumns
        '
        Me.NumColumns.Location = New System.Drawing.Point(510, 214)
        Me.NumColumns.Name = "NumColumns"
        Me.NumColumns.Size = New System.Drawing.Size(80, 20)
        Me.NumColumns.TabIndex = 3
        Me.PanelOne.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridViewData, Me.GroupBoxOne, Me.LabelTen, Me.NumColumns})
        '
        'Pb1
        '
        Me.Pb1.Location = New System.Drawing.Point(8, 8)
        Me.Pb1.Name = "Pb1"
        Me.Pb1.Size = New System.Drawing.Size(220, 160)
        Me.Pb1.TabIndex = 0
        Me.ImpPan.Controls.AddRange(New System.Windows.Forms.Control() {Me.Pb1})
        '
        'FormulaInput
        '
        Me.FormulaInput.Location = New System.Drawing.Point(8, 8)
        Me.FormulaInput.Name = "FormulaInput"
        Me.FormulaInput.Size = New System.Drawing.Size(770, 190)
        Me.FormulaInput.TabIndex = 0
        '
        'PanelGraphs
        '
        Me.PanelGraphs.Location = New System.Drawing.Point(0, 0)
        Me.PanelGraphs.Name = "PanelGraphs"
        Me.PanelGraphs.Size = New System.Drawing.Size(930, 516)
        Me.PanelGraphs.TabIndex = 1
        '
        'TabGrpControl
        '
        Me.TabGrpControl.Location = New System.Drawing.Point(8, 520)
        Me.TabGrpControl.Name = "TabGrpControl"
        Me.TabGrpControl.Size = New System.Drawing.Size(770, 230)
        Me.TabGrpControl.TabIndex = 2
        '
        'ToolBar5
        '
        Me.ToolBar5.Location = New System.Drawing.Point(8, 440)
        Me.ToolBar5.Name = "ToolBar5"
        Me.ToolBar5.Size = New System.Drawing.Size(300, 28)
        Me.ToolBar5.TabIndex = 3
        Me.LineGraph1.Controls.AddRange(New System.Windows.Forms.Control() {Me.FormulaInput, Me.PanelGraphs, Me.TabGrpControl, Me.ToolBar5})
        Me.PanelGraphs.Controls.Add(Me.ZedGraphControl2)
        Me.LineGraph1.AutoScroll = True
        '
        'ZedGraphControl2
        '
        Me.ZedGraphControl2.Location = New System.Drawing.Point(0, 200)
        Me.ZedGraphControl2.Name = "ZedGraphControl2"
        Me.ZedGraphControl2.Size = New System.Drawing.Size(560, 300)
        Me.ZedGraphControl2.TabIndex = 0
        '
        '_Operator_0
        '
        Me._Operator_0.Location = New System.Drawing.Point(8, 8)
        Me._Operator_0.Name = "_Operator_0"
        Me._Operator_0.Size = New System.Drawing.Size(100, 24)
        Me._Operator_0.TabIndex = 0
        Me._Operator_0.Text = "_Operator_0"
        '
        '_Operator_1
        '
        Me._Operator_1.Location = New System.Drawing.Point(114, 8)
        Me._Operator_1.Name = "_Operator_1"
        Me._Operator_1.Size = New System.Drawing.Size(100, 24)
        Me._Operator_1.TabIndex = 1
        Me._Operator_1.Text = "_Operator_1"
        '
        '_Operator_2
        '
        Me._Operator_2.Location = New System.Drawing.Point(220, 8)
        Me._Operator_2.Name = "_Operator_2"
        Me._Operator_2.Size = New System.Drawing.Size(100, 24)
        Me._Operator_2.TabIndex = 2
        Me._Operator_2.Text = "_Operator_2"
        '
        '_Operator_3
        '
        Me._Operator_3.Location = New System.Drawing.Point(326, 8)
        Me._Operator_3.Name = "_Operator_3"
        Me._Operator_3.Size = New System.Drawing.Size(100, 24)
        Me._Operator_3.TabIndex = 3
        Me._Operator_3.Text = "_Operator_3"
        '
        '_Operator_5
        '
        Me._Operator_5.Location = New System.Drawing.Point(432, 8)
        Me._Operator_5.Name = "_Operator_5"
        Me._Operator_5.Size = New System.Drawing.Size(100, 24)
        Me._Operator_5.TabIndex = 4
        Me._Operator_5.Text = "_Operator_5"
        '
        '_Operator_6
        '
        Me._Operator_6.Location = New System.Drawing.Point(538, 8)
        Me._Operator_6.Name = "_Operator_6"
        Me._Operator_6.Size = New System.Drawing.Size(100, 24)
        Me._Operator_6.TabIndex = 5
        Me._Operator_6.Text = "_Operator_6"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(644, 8)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(100, 24)
        Me.Button20.TabIndex = 6
        Me.Button20.Text = "Button20"
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(8, 38)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(100, 24)
        Me.Cancel.TabIndex = 7
        Me.Cancel.Text = "Cancel"
        '
        'cccos
        '
        Me.cccos.Location = New System.Drawing.Point(114, 38)
        Me.cccos.Name = "cccos"
        Me.cccos.Size = New System.Drawing.Size(100, 24)
        Me.cccos.TabIndex = 8
        Me.cccos.Text = "cccos"
        '
        'ccsin
        '
        Me.ccsin.Location = New System.Drawing.Point(220, 38)
        Me.ccsin.Name = "ccsin"
        Me.ccsin.Size = New System.Drawing.Size(100, 24)
        Me.ccsin.TabIndex = 9
        Me.ccsin.Text = "ccsin"
        '
        'cmd_inv_trig
        '
        Me.cmd_inv_trig.Location = New System.Drawing.Point(326, 38)
        Me.cmd_inv_trig.Name = "cmd_inv_trig"
        Me.cmd_inv_trig.Size = New System.Drawing.Size(100, 24)
        Me.cmd_inv_trig.TabIndex = 10
        Me.cmd_inv_trig.Text = "cmd_inv_trig"
        '
        'HypButton
        '
        Me.HypButton.Location = New System.Drawing.Point(432, 38)
        Me.HypButton.Name = "HypButton"
        Me.HypButton.Size = New System.Drawing.Size(100, 24)
        Me.HypButton.TabIndex = 11
        Me.HypButton.Text = "HypButton"
        '
        'ModeButton
        '
        Me.ModeButton.Location = New System.Drawing.Point(538, 38)
        Me.ModeButton.Name = "ModeButton"
        Me.ModeButton.Size = New System.Drawing.Size(100, 24)
        Me.ModeButton.TabIndex = 12
        Me.ModeButton.Text = "ModeButton"
        '
        'PowerYxButton
        '
        Me.PowerYxButton.Location = New System.Drawing.Point(644, 38)
        Me.PowerYxButton.Name = "PowerYxButton"
        Me.PowerYxButton.Size = New System.Drawing.Size(100, 24)
        Me.PowerYxButton.TabIndex = 13
        Me.PowerYxButton.Text = "PowerYxButton"
        '
        'RichTxtReadout
        '
        Me.RichTxtReadout.Location = New System.Drawing.Point(8, 68)
        Me.RichTxtReadout.Name = "RichTxtReadout"
        Me.RichTxtReadout.Size = New System.Drawing.Size(300, 60)
        Me.RichTxtReadout.TabIndex = 14
        '
        'sqr
        '
        Me.sqr.Location = New System.Drawing.Point(314, 68)
        Me.sqr.Name = "sqr"
        Me.sqr.Size = New System.Drawing.Size(100, 24)
        Me.sqr.TabIndex = 15
        Me.sqr.Text = "sqr"
        '
        'TanButton
        '
        Me.TanButton.Location = New System.Drawing.Point(420, 68)
        Me.TanButton.Name = "TanButton"
        Me.TanButton.Size = New System.Drawing.Size(100, 24)
        Me.TanButton.TabIndex = 16
        Me.TanButton.Text = "TanButton"
        '
        'sqrt
        '
        Me.sqrt.Location = New System.Drawing.Point(526, 68)
        Me.sqrt.Name = "sqrt"
        Me.sqrt.Size = New System.Drawing.Size(100, 24)
        Me.sqrt.TabIndex = 17
        Me.sqrt.Text = "sqrt"
        '
        'Btn0
        '
        Me.Btn0 = New System.Windows.Forms.Button()
        Me.Btn0.Location = New System.Drawing.Point(8, 134)
        Me.Btn0.Name = "Btn0"
        Me.Btn0.Size = New System.Drawing.Size(40, 24)
        Me.Btn0.TabIndex = 18
        Me.Btn0.Text = "0"
        '
        'Btn1
        '
        Me.Btn1 = New System.Windows.Forms.Button()
        Me.Btn1.Location = New System.Drawing.Point(54, 134)
        Me.Btn1.Name = "Btn1"
        Me.Btn1.Size = New System.Drawing.Size(40, 24)
        Me.Btn1.TabIndex = 19
        Me.Btn1.Text = "1"
        '
        'Btn2
        '
        Me.Btn2 = New System.Windows.Forms.Button()
        Me.Btn2.Location = New System.Drawing.Point(100, 134)
        Me.Btn2.Name = "Btn2"
        Me.Btn2.Size = New System.Drawing.Size(40, 24)
        Me.Btn2.TabIndex = 20
        Me.Btn2.Text = "2"
        '
        'Btn3
        '
        Me.Btn3 = New System.Windows.Forms.Button()
        Me.Btn3.Location = New System.Drawing.Point(146, 134)
        Me.Btn3.Name = "Btn3"
        Me.Btn3.Size = New System.Drawing.Size(40, 24)
        Me.Btn3.TabIndex = 21
        Me.Btn3.Text = "3"
        '
        'Btn4
        '
        Me.Btn4 = New System.Windows.Forms.Button()
        Me.Btn4.Location = New System.Drawing.Point(192, 134)
        Me.Btn4.Name = "Btn4"
        Me.Btn4.Size = New System.Drawing.Size(40, 24)
        Me.Btn4.TabIndex = 22
        Me.Btn4.Text = "4"
        '
        'Btn5
        '
        Me.Btn5 = New System.Windows.Forms.Button()
        Me.Btn5.Location = New System.Drawing.Point(8, 164)
        Me.Btn5.Name = "Btn5"
        Me.Btn5.Size = New System.Drawing.Size(40, 24)
        Me.Btn5.TabIndex = 23
        Me.Btn5.Text = "5"
        '
        'Btn6
        '
        Me.Btn6 = New System.Windows.Forms.Button()
        Me.Btn6.Location = New System.Drawing.Point(54, 164)
        Me.Btn6.Name = "Btn6"
        Me.Btn6.Size = New System.Drawing.Size(40, 24)
        Me.Btn6.TabIndex = 24
        Me.Btn6.Text = "6"
        '
        'Btn7
        '
        Me.Btn7 = New System.Windows.Forms.Button()
        Me.Btn7.Location = New System.Drawing.Point(100, 164)
        Me.Btn7.Name = "Btn7"
        Me.Btn7.Size = New System.Drawing.Size(40, 24)
        Me.Btn7.TabIndex = 25
        Me.Btn7.Text = "7"
        '
        'Btn8
        '
        Me.Btn8 = New System.Windows.Forms.Button()
        Me.Btn8.Location = New System.Drawing.Point(146, 164)
        Me.Btn8.Name = "Btn8"
        Me.Btn8.Size = New System.Drawing.Size(40, 24)
        Me.Btn8.TabIndex = 26
        Me.Btn8.Text = "8"
        '
        'Btn9
        '
        Me.Btn9 = New System.Windows.Forms.Button()
        Me.Btn9.Location = New System.Drawing.Point(192, 164)
        Me.Btn9.Name = "Btn9"
        Me.Btn9.Size = New System.Drawing.Size(40, 24)
        Me.Btn9.TabIndex = 27
        Me.Btn9.Text = "9"
        '
        'BtnPlotGraph
        '
        Me.BtnPlotGraph = New System.Windows.Forms.Button()
        Me.BtnPlotGraph.Location = New System.Drawing.Point(238, 134)
        Me.BtnPlotGraph.Name = "BtnPlotGraph"
        Me.BtnPlotGraph.Size = New System.Drawing.Size(100, 24)
        Me.BtnPlotGraph.TabIndex = 28
        Me.BtnPlotGraph.Text = "BtnPlotGraph"
        Me.FormulaInput.Controls.AddRange(New System.Windows.Forms.Control() {Me.Btn0, Me.Btn1, Me.Btn2, Me.Btn3, Me.Btn4, Me.Btn5, Me.Btn6, Me.Btn7, Me.Btn8, Me.Btn9, Me.BtnPlotGraph})
        '
        'BtnApplyGraph
        '
        Me.BtnApplyGraph = New System.Windows.Forms.Button()
        Me.BtnApplyGraph.Location = New System.Drawing.Point(8, 397)
        Me.BtnApplyGraph.Name = "BtnApplyGraph"
        Me.BtnApplyGraph.Size = New System.Drawing.Size(100, 24)
        Me.BtnApplyGraph.TabIndex = 42
        Me.BtnApplyGraph.Text = "BtnApplyGraph"
        '
        'BtnAplyGrp
        '
        Me.BtnAplyGrp = New System.Windows.Forms.Button()
        Me.BtnAplyGrp.Location = New System.Drawing.Point(114, 397)
        Me.BtnAplyGrp.Name = "BtnAplyGrp"
        Me.BtnAplyGrp.Size = New System.Drawing.Size(100, 24)
        Me.BtnAplyGrp.TabIndex = 43
        Me.BtnAplyGrp.Text = "BtnAplyGrp"
        '
        'BtnDrwGraphOptions
        '
        Me.BtnDrwGraphOptions = New System.Windows.Forms.Button()
        Me.BtnDrwGraphOptions.Location = New System.Drawing.Point(220, 397)
        Me.BtnDrwGraphOptions.Name = "BtnDrwGraphOptions"
        Me.BtnDrwGraphOptions.Size = New System.Drawing.Size(100, 24)
        Me.BtnDrwGraphOptions.TabIndex = 44
        Me.BtnDrwGraphOptions.Text = "BtnDrwGraphOptions"
        '
        'BtnColour
        '
        Me.BtnColour = New System.Windows.Forms.Button()
        Me.BtnColour.Location = New System.Drawing.Point(8, 423)
        Me.BtnColour.Name = "BtnColour"
        Me.BtnColour.Size = New System.Drawing.Size(100, 24)
        Me.BtnColour.TabIndex = 45
        Me.BtnColour.Text = "BtnColour"
        '
        'BtnOptColour
        '
        Me.BtnOptColour = New System.Windows.Forms.Button()
        Me.BtnOptColour.Location = New System.Drawing.Point(114, 423)
        Me.BtnOptColour.Name = "BtnOptColour"
        Me.BtnOptColour.Size = New System.Drawing.Size(100, 24)
        Me.BtnOptColour.TabIndex = 46
        Me.BtnOptColour.Text = "BtnOptColour"
        '
        'BtnChrtFill
        '
        Me.BtnChrtFill = New System.Windows.Forms.Button()
        Me.BtnChrtFill.Location = New System.Drawing.Point(220, 423)
        Me.BtnChrtFill.Name = "BtnChrtFill"
        Me.BtnChrtFill.Size = New System.Drawing.Size(100, 24)
        Me.BtnChrtFill.TabIndex = 47
        Me.BtnChrtFill.Text = "BtnChrtFill"
        '
        'BtnBckFill
        '
        Me.BtnBckFill = New System.Windows.Forms.Button()
        Me.BtnBckFill.Location = New System.Drawing.Point(326, 423)
        Me.BtnBckFill.Name = "BtnBckFill"
        Me.BtnBckFill.Size = New System.Drawing.Size(100, 24)
        Me.BtnBckFill.TabIndex = 48
        Me.BtnBckFill.Text = "BtnBckFill"
        '
        'BtnSymColour
        '
        Me.BtnSymColour = New System.Windows.Forms.Button()
        Me.BtnSymColour.Location = New System.Drawing.Point(432, 423)
        Me.BtnSymColour.Name = "BtnSymColour"
        Me.BtnSymColour.Size = New System.Drawing.Size(100, 24)
        Me.BtnSymColour.TabIndex = 49
        Me.BtnSymColour.Text = "BtnSymColour"
        Me.TabGrGen.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnApplyGraph, Me.BtnAplyGrp, Me.BtnDrwGraphOptions, Me.BtnColour, Me.BtnOptColour, Me.BtnChrtFill, Me.BtnBckFill, Me.BtnSymColour})
        '
        'Column1
        '
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'PieColour
        '
        Me.PieColour = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.PieColour.HeaderText = "PieColour"
        Me.PieColour.Name = "PieColour"
        '
        'PieColour2
        '
        Me.PieColour2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.PieColour2.HeaderText = "PieColour2"
        Me.PieColour2.Name = "PieColour2"
        '
        'PieFillLang
        '
        Me.PieFillLang = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PieFillLang.HeaderText = "PieFillLang"
        Me.PieFillLang.Name = "PieFillLang"
        '
        'PieDisplace
        '
        Me.PieDisplace = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PieDisplace.HeaderText = "PieDisplace"
        Me.PieDisplace.Name = "PieDisplace"
        '
        'PieLabel
        '
        Me.PieLabel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PieLabel.HeaderText = "PieLabel"
        Me.PieLabel.Name = "PieLabel"
        Me.DataGridView61.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.PieColour, Me.PieColour2, Me.PieFillLang, Me.PieDisplace, Me.PieLabel})
        '
        'BtnPieChart
        '
        Me.BtnPieChart = New System.Windows.Forms.Button()
        Me.BtnPieChart.Location = New System.Drawing.Point(434, 34)
        Me.BtnPieChart.Name = "BtnPieChart"
        Me.BtnPieChart.Size = New System.Drawing.Size(100, 24)
        Me.BtnPieChart.TabIndex = 2
        Me.BtnPieChart.Text = "BtnPieChart"
        '
        'Button6
        '
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button6.Location = New System.Drawing.Point(540, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 24)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "Button6"
        Me.TabPieChart.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridView61, Me.TxtGraphData, Me.BtnPieChart, Me.Button6})
        Me.FormulaInput.Controls.AddRange(New System.Windows.Forms.Control() {Me._Operator_0, Me._Operator_1, Me._Operator_2, Me._Operator_3, Me._Operator_5, Me._Operator_6, Me.Button20, Me.Cancel, Me.cccos, Me.ccsin, Me.cmd_inv_trig, Me.HypButton, Me.ModeButton, Me.PowerYxButton, Me.RichTxtReadout, Me.sqr, Me.TanButton, Me.sqrt})
        '
        'Frame8
        '
        Me.Frame8.Controls.AddRange(New System.Windows.Forms.Control() {Me.f_text, Me.tops_text, Me.Command5, Me.R_flux, Me.bots_text, Me.RelativeVolumeBox, Me.rel_strip, Me.Rect_num, Me.strip_num})
        Me.Frame8.Location = New System.Drawing.Point(8, 1936)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.Size = New System.Drawing.Size(760, 80)
        Me.Frame8.Text = "Frame8"
        '
        'Frame10
        '
        Me.Frame10.Controls.AddRange(New System.Windows.Forms.Control() {Me.amol, Me.Channel1Text, Me.bmol, Me.Channel2Text, Me.cmol, Me.Channel3Text, Me.Channel4Text, Me.Channel1MaxText, Me.Channel1MaxWidthText, Me.Channel2MaxText, Me.Channel2MaxWidthText, Me.Channel3MaxText, Me.Channel3MaxWidthText, Me._aconBox, Me._bconBox, Me._cconBox, Me.mmswap, Me.calch, Me._Label9_5, Me._Label9_3, Me._Label7_5, Me._Label8_7, Me._Label10_0, Me._Label7_1, Me._Label8_6, Me._Label7_2, Me._Label8_5, Me._Label7_3, Me._Label8_3})
        Me.Frame10.Location = New System.Drawing.Point(8, 2026)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.Size = New System.Drawing.Size(760, 158)
        Me.Frame10.Text = "Frame10"
        '
        'Frame2
        '
        Me.Frame2.Controls.AddRange(New System.Windows.Forms.Control() {Me.weights, Me.volume, Me.massv, Me.massmol, Me.compn, Me.mol_okay, Me.Command4, Me.mol_clear, Me.comp_name, Me._data_1_0, Me._data_1_1, Me._data_1_2, Me._data_1_3, Me.mol_save, Me._data_label_0, Me._data_label_1, Me._data_label_2, Me._data_label_3, Me.DataGrid})
        Me.Frame2.Location = New System.Drawing.Point(8, 2194)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Size = New System.Drawing.Size(760, 316)
        Me.Frame2.Text = "Frame2"
        '
        'Frame3
        '
        Me.Frame3.Controls.AddRange(New System.Windows.Forms.Control() {Me._stream_info_1, Me._stream_info_5, Me._stream_info_0, Me.dresults, Me._stream_info_4, Me._stream_info_2, Me._stream_info_3, Me.per_sub_2_str1, Me.m_dgv_MB})
        Me.Frame3.Location = New System.Drawing.Point(8, 2520)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Size = New System.Drawing.Size(760, 260)
        Me.Frame3.Text = "Frame3"
        '
        'Frame1
        '
        Me.Frame1.Controls.AddRange(New System.Windows.Forms.Control() {Me.fstreams, Me.pchange, Me.Text4, Me._Text5_1, Me._Text5_2, Me.ncomp, Me._Text5_5, Me._Text5_6, Me._Text5_7, Me.next_comp, Me.prod_comp, Me.h_change, Me.en_okay, Me.Command1, Me.Temp_change, Me.pstreams, Me.Command2, Me.com_name, Me._Label7_0, Me._Label8_0, Me.nstream, Me.Form_Grid})
        Me.Frame1.Location = New System.Drawing.Point(8, 2790)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(760, 316)
        Me.Frame1.Text = "Frame1"
        Me.ImpPan.AutoScroll = True
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(960, 720)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TreeView1, Me.RtxtInstr, Me.tabmain})
        Me.Menu = Me.MainMenu1
        Me.Name = "MainForm"
        Me.ResumeLayout(False)
    End Sub

    Friend Sub SetDlgfile(ByVal dialog As System.Windows.Forms.OpenFileDialog)
        DlgFile = dialog
    End Sub

End Class
