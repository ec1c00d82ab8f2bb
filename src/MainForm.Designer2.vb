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

    Friend Function __n0c08201243235b21aaf53137() As System.Windows.Forms.Label
        Return LbGraphEq
    End Function

    Friend Function __n0c77db55005cb4be2bb85d6b() As System.Windows.Forms.Label
        Return LabGr3
    End Function

    Friend Function __n0ef8ab2810dce1a98f5334b8() As System.Windows.Forms.CheckBox
        Return ChkNoCurve
    End Function

    Friend Function __n1ced707d63e7c05fa554b897() As System.Windows.Forms.DataGridView
        Return DataGrid
    End Function

    Friend Function __n1dc74897d25cdae266584fa6() As System.Windows.Forms.Label
        Return LabGr5
    End Function

    Friend Function __n33fde4e0598ad70a866689cf() As System.Windows.Forms.DataGridView
        Return m_dgv_MB
    End Function

    Friend Function __n3794363bc7a3b9f0bdea2c7b() As System.Windows.Forms.TextBox
        Return TxtGrTitle
    End Function

    Friend Function __n38a1b612aa008ae9f1bc1f2f() As System.Windows.Forms.TextBox
        Return TxtGrXAxis
    End Function

    Friend Function __n44d4d33cc7099b975aca6ba2() As System.Windows.Forms.Label
        Return LabMaxX
    End Function

    Friend Function __n48f5b14550630c5a5b31024c() As System.Windows.Forms.NumericUpDown
        Return MinXAxis
    End Function

    Friend Function __n4a25ceac014f61560b48a5ee() As System.Windows.Forms.TextBox
        Return TextBoxEqu7
    End Function

    Friend Function __n4a3cff3f3ede2ec546e84a9d() As System.Windows.Forms.DataGridView
        Return Form_Grid
    End Function

    Friend Function __n60b25a9fe9729d6bf862b072() As System.Windows.Forms.Label
        Return LabGr2
    End Function

    Friend Function __n7d4448d2fa6097fd6c3782e3() As System.Windows.Forms.Panel
        Return PanelGraphs
    End Function

    Friend Function __n8084cb71259f282ace091a6c() As System.Windows.Forms.NumericUpDown
        Return NNum6
    End Function

    Friend Function __n8970d862381d5fda561a7d17() As System.Windows.Forms.Label
        Return LabGr1
    End Function

    Friend Function __n8b998eed416f9b81a26875f9() As System.Windows.Forms.NumericUpDown
        Return NNum2
    End Function

    Friend Function __na075d1aca78facaae2fcf82c() As System.Windows.Forms.Label
        Return LabTreeNote
    End Function

    Friend Function __na766a4c6290ed3decf5e0d3d() As System.Windows.Forms.Label
        Return LabEqus7
    End Function

    Friend Function __nad4919cafe1ee93cc0cc23d8() As System.Windows.Forms.TextBox
        Return TxtGrLegend
    End Function

    Friend Function __nb58d4afdffd08a4ec35d1c93() As System.Windows.Forms.NumericUpDown
        Return NNum3
    End Function

    Friend Function __nb84c275dcfa4364ddaf5dbef() As System.Windows.Forms.Label
        Return LabEqus2
    End Function

    Friend Function __nbef6b648afbaa492f0b1fb5f() As System.Windows.Forms.TextBox
        Return TxtGrYAxis
    End Function

    Friend Function __nc743b339bf76bb1d795ee347() As System.Windows.Forms.TabControl
        Return TabGrpControl
    End Function

    Friend Function __ncaab601ec514032c9c05ffc5() As System.Windows.Forms.NumericUpDown
        Return NNum4
    End Function

    Friend Function __ncad1ffce623a6193bd05870e() As System.Windows.Forms.Label
        Return LabDataNote1
    End Function

    Friend Function __ncb19ba438e420567dd68c620() As System.Windows.Forms.NumericUpDown
        Return NNum5
    End Function

    Friend Function __nd5a0cf94e04938614a4c2115() As System.Windows.Forms.Label
        Return LabOptColour
    End Function

    Friend Function __nd88cbe92145b3e20274353e9() As System.Windows.Forms.Label
        Return LabGr6
    End Function

    Friend Function __ndcd540522eb575884962df78() As System.Windows.Forms.NumericUpDown
        Return NumStep
    End Function

    Friend Function __nddbeff14500508f476d6203e() As System.Windows.Forms.NumericUpDown
        Return MaxXAxis
    End Function

    Friend Function __ne256dafd4e91c80fe19ff10d() As System.Windows.Forms.ComboBox
        Return CmbLineTyp
    End Function

    Friend Function __ne4dfeac824e80c886d44a228() As System.Windows.Forms.Label
        Return LabDataNote2
    End Function

    Friend Function __ne6740d139b7fbd6bb6d014a6() As System.Windows.Forms.Label
        Return LabMinX
    End Function

    Friend Function __nebe92dc6db16356c31f6ba21() As System.Windows.Forms.NumericUpDown
        Return NNum1
    End Function

    Friend Function __neec9ea0b720ea6d3896ce9db() As System.Windows.Forms.Label
        Return LabDataNote3
    End Function

    Friend Function __nf191c5e17f699291a8343e64() As System.Windows.Forms.Label
        Return LabGr4
    End Function

    Friend Function __nf7d7036c23c62821e01d05c3() As System.Windows.Forms.Label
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
        Return FirstInc
    End Function

    Friend Function GetFirstValue() As System.Windows.Forms.NumericUpDown
        Return FirstValue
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
        Return Label062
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

    Friend Function GetLabel23() As System.Windows.Forms.Label
        Return Label23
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
        Return Label26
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
        Return LabEqus10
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
        Return ThirdInc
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
    End Sub

    Friend Sub SetDlgfile(ByVal dialog As System.Windows.Forms.OpenFileDialog)
        DlgFile = dialog
    End Sub

End Class
