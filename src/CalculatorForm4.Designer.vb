Partial Class CalculatorForm4
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public HintToolTip As System.Windows.Forms.ToolTip
	Public WithEvents InputBox9 As System.Windows.Forms.TextBox
	Public WithEvents InputBox10 As System.Windows.Forms.TextBox
	Public WithEvents InputBox8 As System.Windows.Forms.TextBox
	Public WithEvents InputBox7 As System.Windows.Forms.TextBox
	Public WithEvents InputBox6 As System.Windows.Forms.TextBox
	Public WithEvents InputBox5 As System.Windows.Forms.TextBox
	Public WithEvents InputBox4 As System.Windows.Forms.TextBox
	Public WithEvents InputBox3 As System.Windows.Forms.TextBox
	Public WithEvents InputBox2 As System.Windows.Forms.TextBox
	Public WithEvents InputBox1 As System.Windows.Forms.TextBox
	Public WithEvents InputBox0 As System.Windows.Forms.TextBox
	Public WithEvents CalculateButton As System.Windows.Forms.Button
	Public WithEvents CaptionLabel24 As System.Windows.Forms.Label
	Public WithEvents Separator25 As System.Windows.Forms.Label
	Public WithEvents Separator26 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel22 As System.Windows.Forms.Label
	Public WithEvents Separator27 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel20 As System.Windows.Forms.Label
	Public WithEvents Separator28 As System.Windows.Forms.Label
	Public WithEvents Separator29 As System.Windows.Forms.Label
	Public WithEvents Separator30 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel19 As System.Windows.Forms.Label
	Public WithEvents Separator31 As System.Windows.Forms.Label
	Public WithEvents Separator32 As System.Windows.Forms.Label
	Public WithEvents Separator33 As System.Windows.Forms.Label
	Public WithEvents Separator34 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel18 As System.Windows.Forms.Label
	Public WithEvents Separator35 As System.Windows.Forms.Label
	Public WithEvents Separator36 As System.Windows.Forms.Label
	Public WithEvents Separator37 As System.Windows.Forms.Label
	Public WithEvents Separator38 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel17 As System.Windows.Forms.Label
	Public WithEvents Separator39 As System.Windows.Forms.Label
	Public WithEvents Separator40 As System.Windows.Forms.Label
	Public WithEvents Separator41 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel16 As System.Windows.Forms.Label
	Public WithEvents Separator42 As System.Windows.Forms.Label
	Public WithEvents Separator43 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel15 As System.Windows.Forms.Label
	Public WithEvents Separator44 As System.Windows.Forms.Label
	Public WithEvents Separator45 As System.Windows.Forms.Label
	Public WithEvents Separator46 As System.Windows.Forms.Label
	Public WithEvents Separator47 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel14 As System.Windows.Forms.Label
	Public WithEvents Separator48 As System.Windows.Forms.Label
	Public WithEvents Separator49 As System.Windows.Forms.Label
	Public WithEvents Separator50 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel13 As System.Windows.Forms.Label
	Public WithEvents Separator51 As System.Windows.Forms.Label
	Public WithEvents Separator52 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel12 As System.Windows.Forms.Label
	Public WithEvents Separator53 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel11 As System.Windows.Forms.Label
	Public WithEvents Separator54 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalculatorForm4))
        Me.HintToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.InputBox9 = New System.Windows.Forms.TextBox
        Me.InputBox10 = New System.Windows.Forms.TextBox
        Me.InputBox8 = New System.Windows.Forms.TextBox
        Me.InputBox7 = New System.Windows.Forms.TextBox
        Me.InputBox6 = New System.Windows.Forms.TextBox
        Me.InputBox5 = New System.Windows.Forms.TextBox
        Me.InputBox4 = New System.Windows.Forms.TextBox
        Me.InputBox3 = New System.Windows.Forms.TextBox
        Me.InputBox2 = New System.Windows.Forms.TextBox
        Me.InputBox1 = New System.Windows.Forms.TextBox
        Me.InputBox0 = New System.Windows.Forms.TextBox
        Me.CalculateButton = New System.Windows.Forms.Button
        Me.CaptionLabel24 = New System.Windows.Forms.Label
        Me.Separator25 = New System.Windows.Forms.Label
        Me.Separator26 = New System.Windows.Forms.Label
        Me.CaptionLabel22 = New System.Windows.Forms.Label
        Me.Separator27 = New System.Windows.Forms.Label
        Me.CaptionLabel20 = New System.Windows.Forms.Label
        Me.Separator28 = New System.Windows.Forms.Label
        Me.Separator29 = New System.Windows.Forms.Label
        Me.Separator30 = New System.Windows.Forms.Label
        Me.CaptionLabel19 = New System.Windows.Forms.Label
        Me.Separator31 = New System.Windows.Forms.Label
        Me.Separator32 = New System.Windows.Forms.Label
        Me.Separator33 = New System.Windows.Forms.Label
        Me.Separator34 = New System.Windows.Forms.Label
        Me.CaptionLabel18 = New System.Windows.Forms.Label
        Me.Separator35 = New System.Windows.Forms.Label
        Me.Separator36 = New System.Windows.Forms.Label
        Me.Separator37 = New System.Windows.Forms.Label
        Me.Separator38 = New System.Windows.Forms.Label
        Me.CaptionLabel17 = New System.Windows.Forms.Label
        Me.Separator39 = New System.Windows.Forms.Label
        Me.Separator40 = New System.Windows.Forms.Label
        Me.Separator41 = New System.Windows.Forms.Label
        Me.CaptionLabel16 = New System.Windows.Forms.Label
        Me.Separator42 = New System.Windows.Forms.Label
        Me.Separator43 = New System.Windows.Forms.Label
        Me.CaptionLabel15 = New System.Windows.Forms.Label
        Me.Separator44 = New System.Windows.Forms.Label
        Me.Separator45 = New System.Windows.Forms.Label
        Me.Separator46 = New System.Windows.Forms.Label
        Me.Separator47 = New System.Windows.Forms.Label
        Me.CaptionLabel14 = New System.Windows.Forms.Label
        Me.Separator48 = New System.Windows.Forms.Label
        Me.Separator49 = New System.Windows.Forms.Label
        Me.Separator50 = New System.Windows.Forms.Label
        Me.CaptionLabel13 = New System.Windows.Forms.Label
        Me.Separator51 = New System.Windows.Forms.Label
        Me.Separator52 = New System.Windows.Forms.Label
        Me.CaptionLabel12 = New System.Windows.Forms.Label
        Me.Separator53 = New System.Windows.Forms.Label
        Me.CaptionLabel11 = New System.Windows.Forms.Label
        Me.Separator54 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'InputBox9
        '
        Me.InputBox9.AcceptsReturn = True
        Me.InputBox9.BackColor = System.Drawing.SystemColors.Window
        Me.InputBox9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputBox9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputBox9.Location = New System.Drawing.Point(245, 209)
        Me.InputBox9.MaxLength = 0
        Me.InputBox9.Name = "Text19"
        Me.InputBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputBox9.Size = New System.Drawing.Size(27, 29)
        Me.InputBox9.TabIndex = 9
        '
        'InputBox10
        '
        Me.InputBox10.AcceptsReturn = True
        Me.InputBox10.BackColor = System.Drawing.SystemColors.Window
        Me.InputBox10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputBox10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputBox10.Location = New System.Drawing.Point(245, 249)
        Me.InputBox10.MaxLength = 0
        Me.InputBox10.Name = "Text18"
        Me.InputBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputBox10.Size = New System.Drawing.Size(27, 28)
        Me.InputBox10.TabIndex = 10
        '
        'InputBox8
        '
        Me.InputBox8.AcceptsReturn = True
        Me.InputBox8.BackColor = System.Drawing.SystemColors.Window
        Me.InputBox8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputBox8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputBox8.Location = New System.Drawing.Point(245, 169)
        Me.InputBox8.MaxLength = 0
        Me.InputBox8.Name = "Text17"
        Me.InputBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputBox8.Size = New System.Drawing.Size(27, 28)
        Me.InputBox8.TabIndex = 8
        '
        'InputBox7
        '
        Me.InputBox7.AcceptsReturn = True
        Me.InputBox7.BackColor = System.Drawing.SystemColors.Window
        Me.InputBox7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputBox7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputBox7.Location = New System.Drawing.Point(245, 126)
        Me.InputBox7.MaxLength = 0
        Me.InputBox7.Name = "Text16"
        Me.InputBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputBox7.Size = New System.Drawing.Size(27, 29)
        Me.InputBox7.TabIndex = 7
        '
        'InputBox6
        '
        Me.InputBox6.AcceptsReturn = True
        Me.InputBox6.BackColor = System.Drawing.SystemColors.Window
        Me.InputBox6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputBox6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputBox6.Location = New System.Drawing.Point(245, 68)
        Me.InputBox6.MaxLength = 0
        Me.InputBox6.Name = "Text15"
        Me.InputBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputBox6.Size = New System.Drawing.Size(27, 29)
        Me.InputBox6.TabIndex = 6
        '
        'InputBox5
        '
        Me.InputBox5.AcceptsReturn = True
        Me.InputBox5.BackColor = System.Drawing.SystemColors.Window
        Me.InputBox5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputBox5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputBox5.Location = New System.Drawing.Point(84, 308)
        Me.InputBox5.MaxLength = 0
        Me.InputBox5.Name = "Text14"
        Me.InputBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputBox5.Size = New System.Drawing.Size(26, 29)
        Me.InputBox5.TabIndex = 5
        '
        'InputBox4
        '
        Me.InputBox4.AcceptsReturn = True
        Me.InputBox4.BackColor = System.Drawing.SystemColors.Window
        Me.InputBox4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputBox4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputBox4.Location = New System.Drawing.Point(84, 266)
        Me.InputBox4.MaxLength = 0
        Me.InputBox4.Name = "Text13"
        Me.InputBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputBox4.Size = New System.Drawing.Size(26, 28)
        Me.InputBox4.TabIndex = 4
        '
        'InputBox3
        '
        Me.InputBox3.AcceptsReturn = True
        Me.InputBox3.BackColor = System.Drawing.SystemColors.Window
        Me.InputBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputBox3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputBox3.Location = New System.Drawing.Point(84, 220)
        Me.InputBox3.MaxLength = 0
        Me.InputBox3.Name = "Text12"
        Me.InputBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputBox3.Size = New System.Drawing.Size(26, 29)
        Me.InputBox3.TabIndex = 3
        '
        'InputBox2
        '
        Me.InputBox2.AcceptsReturn = True
        Me.InputBox2.BackColor = System.Drawing.SystemColors.Window
        Me.InputBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputBox2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputBox2.Location = New System.Drawing.Point(84, 164)
        Me.InputBox2.MaxLength = 0
        Me.InputBox2.Name = "Text11"
        Me.InputBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputBox2.Size = New System.Drawing.Size(26, 29)
        Me.InputBox2.TabIndex = 2
        '
        'InputBox1
        '
        Me.InputBox1.AcceptsReturn = True
        Me.InputBox1.BackColor = System.Drawing.SystemColors.Window
        Me.InputBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputBox1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputBox1.Location = New System.Drawing.Point(85, 124)
        Me.InputBox1.MaxLength = 0
        Me.InputBox1.Name = "Text10"
        Me.InputBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputBox1.Size = New System.Drawing.Size(27, 30)
        Me.InputBox1.TabIndex = 1
        '
        'InputBox0
        '
        Me.InputBox0.AcceptsReturn = True
        Me.InputBox0.BackColor = System.Drawing.SystemColors.Window
        Me.InputBox0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InputBox0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputBox0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InputBox0.Location = New System.Drawing.Point(84, 74)
        Me.InputBox0.MaxLength = 0
        Me.InputBox0.Name = "Text1"
        Me.InputBox0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InputBox0.Size = New System.Drawing.Size(26, 28)
        Me.InputBox0.TabIndex = 0
        '
        'CalculateButton
        '
        Me.CalculateButton.BackColor = System.Drawing.SystemColors.Control
        Me.CalculateButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CalculateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CalculateButton.Location = New System.Drawing.Point(463, 303)
        Me.CalculateButton.Name = "Command1"
        Me.CalculateButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CalculateButton.Size = New System.Drawing.Size(88, 40)
        Me.CalculateButton.TabIndex = 21
        Me.CalculateButton.Text = "确定"
        Me.CalculateButton.UseVisualStyleBackColor = False
        '
        'CaptionLabel24
        '
        Me.CaptionLabel24.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel24.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel24.ForeColor = System.Drawing.Color.Blue
        Me.CaptionLabel24.Location = New System.Drawing.Point(5, 9)
        Me.CaptionLabel24.Name = "Label5"
        Me.CaptionLabel24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel24.Size = New System.Drawing.Size(543, 55)
        Me.CaptionLabel24.TabIndex = 24
        Me.CaptionLabel24.Text = "1.请选择待测水泥（热）的物质组成"
        '
        'Separator25
        '
        Me.Separator25.BackColor = System.Drawing.SystemColors.Window
        Me.Separator25.Location = New System.Drawing.Point(152, 217)
        Me.Separator25.Name = "Line11"
        Me.Separator25.Size = New System.Drawing.Size(12, 1)
        Me.Separator25.TabIndex = 25
        '
        'Separator26
        '
        Me.Separator26.BackColor = System.Drawing.SystemColors.Window
        Me.Separator26.Location = New System.Drawing.Point(152, 225)
        Me.Separator26.Name = "_Line5_5"
        Me.Separator26.Size = New System.Drawing.Size(12, 1)
        Me.Separator26.TabIndex = 26
        '
        'CaptionLabel22
        '
        Me.CaptionLabel22.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel22.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel22.Location = New System.Drawing.Point(170, 212)
        Me.CaptionLabel22.Name = "_Label1_10"
        Me.CaptionLabel22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel22.Size = New System.Drawing.Size(40, 26)
        Me.CaptionLabel22.TabIndex = 22
        Me.CaptionLabel22.Text = "SO3"
        '
        'Separator27
        '
        Me.Separator27.BackColor = System.Drawing.SystemColors.Window
        Me.Separator27.Location = New System.Drawing.Point(154, 220)
        Me.Separator27.Name = "_Line1_9"
        Me.Separator27.Size = New System.Drawing.Size(13, 2)
        Me.Separator27.TabIndex = 27
        '
        'CaptionLabel20
        '
        Me.CaptionLabel20.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel20.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel20.Location = New System.Drawing.Point(167, 252)
        Me.CaptionLabel20.Name = "_Label1_9"
        Me.CaptionLabel20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel20.Size = New System.Drawing.Size(38, 26)
        Me.CaptionLabel20.TabIndex = 20
        Me.CaptionLabel20.Text = "K2O"
        '
        'Separator28
        '
        Me.Separator28.BackColor = System.Drawing.SystemColors.Window
        Me.Separator28.Location = New System.Drawing.Point(200, 178)
        Me.Separator28.Name = "Line10"
        Me.Separator28.Size = New System.Drawing.Size(23, 2)
        Me.Separator28.TabIndex = 28
        '
        'Separator29
        '
        Me.Separator29.BackColor = System.Drawing.SystemColors.Window
        Me.Separator29.Location = New System.Drawing.Point(151, 185)
        Me.Separator29.Name = "Line9"
        Me.Separator29.Size = New System.Drawing.Size(13, 1)
        Me.Separator29.TabIndex = 29
        '
        'Separator30
        '
        Me.Separator30.BackColor = System.Drawing.SystemColors.Window
        Me.Separator30.Location = New System.Drawing.Point(151, 175)
        Me.Separator30.Name = "_Line5_4"
        Me.Separator30.Size = New System.Drawing.Size(13, 1)
        Me.Separator30.TabIndex = 30
        '
        'CaptionLabel19
        '
        Me.CaptionLabel19.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel19.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel19.Location = New System.Drawing.Point(170, 172)
        Me.CaptionLabel19.Name = "_Label1_8"
        Me.CaptionLabel19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel19.Size = New System.Drawing.Size(30, 25)
        Me.CaptionLabel19.TabIndex = 19
        Me.CaptionLabel19.Text = "CaO"
        '
        'Separator31
        '
        Me.Separator31.BackColor = System.Drawing.SystemColors.Window
        Me.Separator31.Location = New System.Drawing.Point(152, 180)
        Me.Separator31.Name = "_Line1_8"
        Me.Separator31.Size = New System.Drawing.Size(12, 0)
        Me.Separator31.TabIndex = 31
        '
        'Separator32
        '
        Me.Separator32.BackColor = System.Drawing.SystemColors.Window
        Me.Separator32.Location = New System.Drawing.Point(202, 140)
        Me.Separator32.Name = "Line8"
        Me.Separator32.Size = New System.Drawing.Size(22, 0)
        Me.Separator32.TabIndex = 32
        '
        'Separator33
        '
        Me.Separator33.BackColor = System.Drawing.SystemColors.Window
        Me.Separator33.Location = New System.Drawing.Point(200, 135)
        Me.Separator33.Name = "_Line7_1"
        Me.Separator33.Size = New System.Drawing.Size(24, 2)
        Me.Separator33.TabIndex = 33
        '
        'Separator34
        '
        Me.Separator34.BackColor = System.Drawing.SystemColors.Window
        Me.Separator34.Location = New System.Drawing.Point(151, 134)
        Me.Separator34.Name = "_Line5_3"
        Me.Separator34.Size = New System.Drawing.Size(17, 1)
        Me.Separator34.TabIndex = 34
        '
        'CaptionLabel18
        '
        Me.CaptionLabel18.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel18.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel18.Location = New System.Drawing.Point(174, 130)
        Me.CaptionLabel18.Name = "_Label1_7"
        Me.CaptionLabel18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel18.Size = New System.Drawing.Size(30, 26)
        Me.CaptionLabel18.TabIndex = 18
        Me.CaptionLabel18.Text = "CaO"
        '
        'Separator35
        '
        Me.Separator35.BackColor = System.Drawing.SystemColors.Window
        Me.Separator35.Location = New System.Drawing.Point(152, 138)
        Me.Separator35.Name = "_Line1_7"
        Me.Separator35.Size = New System.Drawing.Size(17, 1)
        Me.Separator35.TabIndex = 35
        '
        'Separator36
        '
        Me.Separator36.BackColor = System.Drawing.SystemColors.Window
        Me.Separator36.Location = New System.Drawing.Point(205, 81)
        Me.Separator36.Name = "_Line7_0"
        Me.Separator36.Size = New System.Drawing.Size(24, 1)
        Me.Separator36.TabIndex = 36
        '
        'Separator37
        '
        Me.Separator37.BackColor = System.Drawing.SystemColors.Window
        Me.Separator37.Location = New System.Drawing.Point(179, 63)
        Me.Separator37.Name = "_Line6_1"
        Me.Separator37.Size = New System.Drawing.Size(1, 13)
        Me.Separator37.TabIndex = 37
        '
        'Separator38
        '
        Me.Separator38.BackColor = System.Drawing.SystemColors.Window
        Me.Separator38.Location = New System.Drawing.Point(156, 79)
        Me.Separator38.Name = "_Line5_2"
        Me.Separator38.Size = New System.Drawing.Size(13, 1)
        Me.Separator38.TabIndex = 38
        '
        'CaptionLabel17
        '
        Me.CaptionLabel17.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel17.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel17.Location = New System.Drawing.Point(175, 76)
        Me.CaptionLabel17.Name = "_Label1_6"
        Me.CaptionLabel17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel17.Size = New System.Drawing.Size(30, 25)
        Me.CaptionLabel17.TabIndex = 17
        Me.CaptionLabel17.Text = "CaO"
        '
        'Separator39
        '
        Me.Separator39.BackColor = System.Drawing.SystemColors.Window
        Me.Separator39.Location = New System.Drawing.Point(157, 84)
        Me.Separator39.Name = "_Line1_6"
        Me.Separator39.Size = New System.Drawing.Size(12, 0)
        Me.Separator39.TabIndex = 39
        '
        'Separator40
        '
        Me.Separator40.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator40.Location = New System.Drawing.Point(26, 300)
        Me.Separator40.Name = "_Line6_0"
        Me.Separator40.Size = New System.Drawing.Size(2, 13)
        Me.Separator40.TabIndex = 40
        '
        'Separator41
        '
        Me.Separator41.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator41.Location = New System.Drawing.Point(5, 316)
        Me.Separator41.Name = "_Line5_1"
        Me.Separator41.Size = New System.Drawing.Size(13, 0)
        Me.Separator41.TabIndex = 41
        '
        'CaptionLabel16
        '
        Me.CaptionLabel16.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel16.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel16.Location = New System.Drawing.Point(24, 311)
        Me.CaptionLabel16.Name = "_Label1_5"
        Me.CaptionLabel16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel16.Size = New System.Drawing.Size(38, 26)
        Me.CaptionLabel16.TabIndex = 16
        Me.CaptionLabel16.Text = "SO3"
        '
        'Separator42
        '
        Me.Separator42.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator42.Location = New System.Drawing.Point(6, 319)
        Me.Separator42.Name = "_Line1_5"
        Me.Separator42.Size = New System.Drawing.Size(12, 1)
        Me.Separator42.TabIndex = 42
        '
        'Separator43
        '
        Me.Separator43.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator43.Location = New System.Drawing.Point(6, 274)
        Me.Separator43.Name = "_Line5_0"
        Me.Separator43.Size = New System.Drawing.Size(13, 2)
        Me.Separator43.TabIndex = 43
        '
        'CaptionLabel15
        '
        Me.CaptionLabel15.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel15.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel15.Location = New System.Drawing.Point(25, 270)
        Me.CaptionLabel15.Name = "_Label1_4"
        Me.CaptionLabel15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel15.Size = New System.Drawing.Size(39, 30)
        Me.CaptionLabel15.TabIndex = 15
        Me.CaptionLabel15.Text = "Na2O"
        '
        'Separator44
        '
        Me.Separator44.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator44.Location = New System.Drawing.Point(7, 278)
        Me.Separator44.Name = "_Line1_4"
        Me.Separator44.Size = New System.Drawing.Size(12, 1)
        Me.Separator44.TabIndex = 44
        '
        'Separator45
        '
        Me.Separator45.BackColor = System.Drawing.SystemColors.Window
        Me.Separator45.Location = New System.Drawing.Point(44, 228)
        Me.Separator45.Name = "Line4"
        Me.Separator45.Size = New System.Drawing.Size(23, 0)
        Me.Separator45.TabIndex = 45
        '
        'Separator46
        '
        Me.Separator46.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator46.Location = New System.Drawing.Point(26, 238)
        Me.Separator46.Name = "_Line3_1"
        Me.Separator46.Size = New System.Drawing.Size(2, 18)
        Me.Separator46.TabIndex = 46
        '
        'Separator47
        '
        Me.Separator47.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator47.Location = New System.Drawing.Point(26, 204)
        Me.Separator47.Name = "_Line2_2"
        Me.Separator47.Size = New System.Drawing.Size(2, 16)
        Me.Separator47.TabIndex = 47
        '
        'CaptionLabel14
        '
        Me.CaptionLabel14.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel14.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel14.Location = New System.Drawing.Point(24, 220)
        Me.CaptionLabel14.Name = "_Label1_3"
        Me.CaptionLabel14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel14.Size = New System.Drawing.Size(23, 24)
        Me.CaptionLabel14.TabIndex = 14
        Me.CaptionLabel14.Text = "CaO"
        '
        'Separator48
        '
        Me.Separator48.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator48.Location = New System.Drawing.Point(6, 226)
        Me.Separator48.Name = "_Line1_3"
        Me.Separator48.Size = New System.Drawing.Size(12, 2)
        Me.Separator48.TabIndex = 48
        '
        'Separator49
        '
        Me.Separator49.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator49.Location = New System.Drawing.Point(26, 185)
        Me.Separator49.Name = "_Line3_0"
        Me.Separator49.Size = New System.Drawing.Size(2, 18)
        Me.Separator49.TabIndex = 49
        '
        'Separator50
        '
        Me.Separator50.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator50.Location = New System.Drawing.Point(26, 151)
        Me.Separator50.Name = "_Line2_1"
        Me.Separator50.Size = New System.Drawing.Size(2, 15)
        Me.Separator50.TabIndex = 50
        '
        'CaptionLabel13
        '
        Me.CaptionLabel13.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel13.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel13.Location = New System.Drawing.Point(22, 167)
        Me.CaptionLabel13.Name = "_Label1_2"
        Me.CaptionLabel13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel13.Size = New System.Drawing.Size(44, 23)
        Me.CaptionLabel13.TabIndex = 13
        Me.CaptionLabel13.Text = "SO3"
        '
        'Separator51
        '
        Me.Separator51.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator51.Location = New System.Drawing.Point(6, 172)
        Me.Separator51.Name = "_Line1_2"
        Me.Separator51.Size = New System.Drawing.Size(12, 2)
        Me.Separator51.TabIndex = 51
        '
        'Separator52
        '
        Me.Separator52.BackColor = System.Drawing.SystemColors.Window
        Me.Separator52.Location = New System.Drawing.Point(30, 110)
        Me.Separator52.Name = "_Line2_0"
        Me.Separator52.Size = New System.Drawing.Size(1, 14)
        Me.Separator52.TabIndex = 52
        '
        'CaptionLabel12
        '
        Me.CaptionLabel12.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel12.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel12.Location = New System.Drawing.Point(26, 126)
        Me.CaptionLabel12.Name = "_Label1_1"
        Me.CaptionLabel12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel12.Size = New System.Drawing.Size(39, 22)
        Me.CaptionLabel12.TabIndex = 12
        Me.CaptionLabel12.Text = "Na2O"
        '
        'Separator53
        '
        Me.Separator53.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator53.Location = New System.Drawing.Point(8, 132)
        Me.Separator53.Name = "_Line1_1"
        Me.Separator53.Size = New System.Drawing.Size(12, 0)
        Me.Separator53.TabIndex = 53
        '
        'CaptionLabel11
        '
        Me.CaptionLabel11.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel11.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel11.Location = New System.Drawing.Point(31, 76)
        Me.CaptionLabel11.Name = "_Label1_0"
        Me.CaptionLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel11.Size = New System.Drawing.Size(39, 22)
        Me.CaptionLabel11.TabIndex = 11
        Me.CaptionLabel11.Text = "SiO2"
        '
        'Separator54
        '
        Me.Separator54.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator54.Location = New System.Drawing.Point(14, 81)
        Me.Separator54.Name = "_Line1_0"
        Me.Separator54.Size = New System.Drawing.Size(12, 1)
        Me.Separator54.TabIndex = 54
        '
        'CalculatorForm4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(556, 350)
        Me.Controls.Add(Me.InputBox9)
        Me.Controls.Add(Me.InputBox10)
        Me.Controls.Add(Me.InputBox8)
        Me.Controls.Add(Me.InputBox7)
        Me.Controls.Add(Me.InputBox6)
        Me.Controls.Add(Me.InputBox5)
        Me.Controls.Add(Me.InputBox4)
        Me.Controls.Add(Me.InputBox3)
        Me.Controls.Add(Me.InputBox2)
        Me.Controls.Add(Me.InputBox1)
        Me.Controls.Add(Me.InputBox0)
        Me.Controls.Add(Me.CalculateButton)
        Me.Controls.Add(Me.CaptionLabel24)
        Me.Controls.Add(Me.Separator25)
        Me.Controls.Add(Me.Separator26)
        Me.Controls.Add(Me.CaptionLabel22)
        Me.Controls.Add(Me.Separator27)
        Me.Controls.Add(Me.CaptionLabel20)
        Me.Controls.Add(Me.Separator28)
        Me.Controls.Add(Me.Separator29)
        Me.Controls.Add(Me.Separator30)
        Me.Controls.Add(Me.CaptionLabel19)
        Me.Controls.Add(Me.Separator31)
        Me.Controls.Add(Me.Separator32)
        Me.Controls.Add(Me.Separator33)
        Me.Controls.Add(Me.Separator34)
        Me.Controls.Add(Me.CaptionLabel18)
        Me.Controls.Add(Me.Separator35)
        Me.Controls.Add(Me.Separator36)
        Me.Controls.Add(Me.Separator37)
        Me.Controls.Add(Me.Separator38)
        Me.Controls.Add(Me.CaptionLabel17)
        Me.Controls.Add(Me.Separator39)
        Me.Controls.Add(Me.Separator40)
        Me.Controls.Add(Me.Separator41)
        Me.Controls.Add(Me.CaptionLabel16)
        Me.Controls.Add(Me.Separator42)
        Me.Controls.Add(Me.Separator43)
        Me.Controls.Add(Me.CaptionLabel15)
        Me.Controls.Add(Me.Separator44)
        Me.Controls.Add(Me.Separator45)
        Me.Controls.Add(Me.Separator46)
        Me.Controls.Add(Me.Separator47)
        Me.Controls.Add(Me.CaptionLabel14)
        Me.Controls.Add(Me.Separator48)
        Me.Controls.Add(Me.Separator49)
        Me.Controls.Add(Me.Separator50)
        Me.Controls.Add(Me.CaptionLabel13)
        Me.Controls.Add(Me.Separator51)
        Me.Controls.Add(Me.Separator52)
        Me.Controls.Add(Me.CaptionLabel12)
        Me.Controls.Add(Me.Separator53)
        Me.Controls.Add(Me.CaptionLabel11)
        Me.Controls.Add(Me.Separator54)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "clac_yellow"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "组分计算-PH30C材料"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
