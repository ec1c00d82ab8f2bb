Option Strict Off
Option Explicit On
Partial Class RateCalculatorForm
	Inherits System.Windows.Forms.Form
	Private components As System.ComponentModel.IContainer
	Public HintToolTip As System.Windows.Forms.ToolTip
	Public WithEvents ActionButton As System.Windows.Forms.Button
	Public WithEvents InputBox5 As System.Windows.Forms.TextBox
	Public WithEvents InputBox4 As System.Windows.Forms.TextBox
	Public WithEvents InputBox3 As System.Windows.Forms.TextBox
	Public WithEvents InputBox2 As System.Windows.Forms.TextBox
	Public WithEvents InputBox1 As System.Windows.Forms.TextBox
	Public WithEvents InputBox0 As System.Windows.Forms.TextBox
	Public WithEvents TitleLabel As System.Windows.Forms.Label
	Public WithEvents SeparatorLine16 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel16 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine52 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine61 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine17 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel17 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine53 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine71 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine8 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine18 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel18 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine54 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine9 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine10 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine11 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel11 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine20 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine12 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel12 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine21 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine30 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine13 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel13 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine22 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine31 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine4 As System.Windows.Forms.Label

	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RateCalculatorForm))
		Me.HintToolTip = New System.Windows.Forms.ToolTip(components)
		Me.ActionButton = New System.Windows.Forms.Button
		Me.InputBox5 = New System.Windows.Forms.TextBox
		Me.InputBox4 = New System.Windows.Forms.TextBox
		Me.InputBox3 = New System.Windows.Forms.TextBox
		Me.InputBox2 = New System.Windows.Forms.TextBox
		Me.InputBox1 = New System.Windows.Forms.TextBox
		Me.InputBox0 = New System.Windows.Forms.TextBox
		Me.TitleLabel = New System.Windows.Forms.Label
		Me.SeparatorLine16 = New System.Windows.Forms.Label
		Me.CaptionLabel16 = New System.Windows.Forms.Label
		Me.SeparatorLine52 = New System.Windows.Forms.Label
		Me.SeparatorLine61 = New System.Windows.Forms.Label
		Me.SeparatorLine17 = New System.Windows.Forms.Label
		Me.CaptionLabel17 = New System.Windows.Forms.Label
		Me.SeparatorLine53 = New System.Windows.Forms.Label
		Me.SeparatorLine71 = New System.Windows.Forms.Label
		Me.SeparatorLine8 = New System.Windows.Forms.Label
		Me.SeparatorLine18 = New System.Windows.Forms.Label
		Me.CaptionLabel18 = New System.Windows.Forms.Label
		Me.SeparatorLine54 = New System.Windows.Forms.Label
		Me.SeparatorLine9 = New System.Windows.Forms.Label
		Me.SeparatorLine10 = New System.Windows.Forms.Label
		Me.SeparatorLine11 = New System.Windows.Forms.Label
		Me.CaptionLabel11 = New System.Windows.Forms.Label
		Me.SeparatorLine20 = New System.Windows.Forms.Label
		Me.SeparatorLine12 = New System.Windows.Forms.Label
		Me.CaptionLabel12 = New System.Windows.Forms.Label
		Me.SeparatorLine21 = New System.Windows.Forms.Label
		Me.SeparatorLine30 = New System.Windows.Forms.Label
		Me.SeparatorLine13 = New System.Windows.Forms.Label
		Me.CaptionLabel13 = New System.Windows.Forms.Label
		Me.SeparatorLine22 = New System.Windows.Forms.Label
		Me.SeparatorLine31 = New System.Windows.Forms.Label
		Me.SeparatorLine4 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'ActionButton
		'
		Me.ActionButton.BackColor = System.Drawing.SystemColors.Control
		Me.ActionButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.ActionButton.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ActionButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ActionButton.Location = New System.Drawing.Point(287, 311)
		Me.ActionButton.Name = ResourceStrings.GetString(133179232)
		Me.ActionButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ActionButton.Size = New System.Drawing.Size(84, 46)
		Me.ActionButton.TabIndex = 6
		Me.ActionButton.Text = ResourceStrings.GetString(133179283)
		Me.ActionButton.UseVisualStyleBackColor = False
		'
		'InputBox5
		'
		Me.InputBox5.AcceptsReturn = True
		Me.InputBox5.BackColor = System.Drawing.SystemColors.Window
		Me.InputBox5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.InputBox5.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.InputBox5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.InputBox5.Location = New System.Drawing.Point(178, 324)
		Me.InputBox5.MaxLength = 0
		Me.InputBox5.Name = ResourceStrings.GetString(133335626)
		Me.InputBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InputBox5.Size = New System.Drawing.Size(30, 32)
		Me.InputBox5.TabIndex = 5
		'
		'InputBox4
		'
		Me.InputBox4.AcceptsReturn = True
		Me.InputBox4.BackColor = System.Drawing.SystemColors.Window
		Me.InputBox4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.InputBox4.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.InputBox4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.InputBox4.Location = New System.Drawing.Point(178, 276)
		Me.InputBox4.MaxLength = 0
		Me.InputBox4.Name = ResourceStrings.GetString(133335679)
		Me.InputBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InputBox4.Size = New System.Drawing.Size(30, 32)
		Me.InputBox4.TabIndex = 4
		'
		'InputBox3
		'
		Me.InputBox3.AcceptsReturn = True
		Me.InputBox3.BackColor = System.Drawing.SystemColors.Window
		Me.InputBox3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.InputBox3.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.InputBox3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.InputBox3.Location = New System.Drawing.Point(178, 219)
		Me.InputBox3.MaxLength = 0
		Me.InputBox3.Name = ResourceStrings.GetString(133335664)
		Me.InputBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InputBox3.Size = New System.Drawing.Size(30, 31)
		Me.InputBox3.TabIndex = 3
		'
		'InputBox2
		'
		Me.InputBox2.AcceptsReturn = True
		Me.InputBox2.BackColor = System.Drawing.SystemColors.Window
		Me.InputBox2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.InputBox2.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.InputBox2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.InputBox2.Location = New System.Drawing.Point(178, 164)
		Me.InputBox2.MaxLength = 0
		Me.InputBox2.Name = ResourceStrings.GetString(133335653)
		Me.InputBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InputBox2.Size = New System.Drawing.Size(30, 32)
		Me.InputBox2.TabIndex = 2
		'
		'InputBox1
		'
		Me.InputBox1.AcceptsReturn = True
		Me.InputBox1.BackColor = System.Drawing.SystemColors.Window
		Me.InputBox1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.InputBox1.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.InputBox1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.InputBox1.Location = New System.Drawing.Point(178, 113)
		Me.InputBox1.MaxLength = 0
		Me.InputBox1.Name = ResourceStrings.GetString(133335702)
		Me.InputBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InputBox1.Size = New System.Drawing.Size(30, 31)
		Me.InputBox1.TabIndex = 1
		'
		'InputBox0
		'
		Me.InputBox0.AcceptsReturn = True
		Me.InputBox0.BackColor = System.Drawing.SystemColors.Window
		Me.InputBox0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.InputBox0.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.InputBox0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.InputBox0.Location = New System.Drawing.Point(178, 70)
		Me.InputBox0.MaxLength = 0
		Me.InputBox0.Name = ResourceStrings.GetString(133335691)
		Me.InputBox0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InputBox0.Size = New System.Drawing.Size(30, 31)
		Me.InputBox0.TabIndex = 0
		'
		'TitleLabel
		'
		Me.TitleLabel.BackColor = System.Drawing.SystemColors.Window
		Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.TitleLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TitleLabel.ForeColor = System.Drawing.Color.Red
		Me.TitleLabel.Location = New System.Drawing.Point(6, 5)
		Me.TitleLabel.Name = ResourceStrings.GetString(133178917)
		Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TitleLabel.Size = New System.Drawing.Size(358, 55)
		Me.TitleLabel.TabIndex = 14
		Me.TitleLabel.Text = ResourceStrings.GetString(133178966)
		'
		'SeparatorLine16
		'
		Me.SeparatorLine16.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine16.Location = New System.Drawing.Point(85, 244)
		Me.SeparatorLine16.Name = ResourceStrings.GetString(133321651)
		Me.SeparatorLine16.Size = New System.Drawing.Size(12, 0)
		Me.SeparatorLine16.TabIndex = 15
		'
		'CaptionLabel16
		'
		Me.CaptionLabel16.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionLabel16.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionLabel16.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionLabel16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionLabel16.Location = New System.Drawing.Point(101, 235)
		Me.CaptionLabel16.Name = ResourceStrings.GetString(133178514)
		Me.CaptionLabel16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionLabel16.Size = New System.Drawing.Size(31, 32)
		Me.CaptionLabel16.TabIndex = 13
		Me.CaptionLabel16.Text = ResourceStrings.GetString(133178831)
		'
		'SeparatorLine52
		'
		Me.SeparatorLine52.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine52.Location = New System.Drawing.Point(84, 239)
		Me.SeparatorLine52.Name = ResourceStrings.GetString(133321754)
		Me.SeparatorLine52.Size = New System.Drawing.Size(13, 1)
		Me.SeparatorLine52.TabIndex = 16
		'
		'SeparatorLine61
		'
		Me.SeparatorLine61.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine61.Location = New System.Drawing.Point(106, 219)
		Me.SeparatorLine61.Name = ResourceStrings.GetString(133321600)
		Me.SeparatorLine61.Size = New System.Drawing.Size(1, 16)
		Me.SeparatorLine61.TabIndex = 17
		'
		'SeparatorLine17
		'
		Me.SeparatorLine17.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine17.Location = New System.Drawing.Point(80, 293)
		Me.SeparatorLine17.Name = ResourceStrings.GetString(133321630)
		Me.SeparatorLine17.Size = New System.Drawing.Size(17, 1)
		Me.SeparatorLine17.TabIndex = 18
		'
		'CaptionLabel17
		'
		Me.CaptionLabel17.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionLabel17.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionLabel17.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionLabel17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionLabel17.Location = New System.Drawing.Point(101, 286)
		Me.CaptionLabel17.Name = ResourceStrings.GetString(133178574)
		Me.CaptionLabel17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionLabel17.Size = New System.Drawing.Size(30, 25)
		Me.CaptionLabel17.TabIndex = 12
		Me.CaptionLabel17.Text = ResourceStrings.GetString(133178622)
		'
		'SeparatorLine53
		'
		Me.SeparatorLine53.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine53.Location = New System.Drawing.Point(79, 289)
		Me.SeparatorLine53.Name = ResourceStrings.GetString(133322189)
		Me.SeparatorLine53.Size = New System.Drawing.Size(17, 1)
		Me.SeparatorLine53.TabIndex = 19
		'
		'SeparatorLine71
		'
		Me.SeparatorLine71.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine71.Location = New System.Drawing.Point(109, 262)
		Me.SeparatorLine71.Name = ResourceStrings.GetString(133321583)
		Me.SeparatorLine71.Size = New System.Drawing.Size(1, 20)
		Me.SeparatorLine71.TabIndex = 20
		'
		'SeparatorLine8
		'
		Me.SeparatorLine8.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine8.Location = New System.Drawing.Point(119, 292)
		Me.SeparatorLine8.Name = ResourceStrings.GetString(133178848)
		Me.SeparatorLine8.Size = New System.Drawing.Size(21, 1)
		Me.SeparatorLine8.TabIndex = 21
		'
		'SeparatorLine18
		'
		Me.SeparatorLine18.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine18.Location = New System.Drawing.Point(80, 335)
		Me.SeparatorLine18.Name = ResourceStrings.GetString(133321596)
		Me.SeparatorLine18.Size = New System.Drawing.Size(12, 1)
		Me.SeparatorLine18.TabIndex = 22
		'
		'CaptionLabel18
		'
		Me.CaptionLabel18.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionLabel18.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionLabel18.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionLabel18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionLabel18.Location = New System.Drawing.Point(98, 326)
		Me.CaptionLabel18.Name = ResourceStrings.GetString(133178118)
		Me.CaptionLabel18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionLabel18.Size = New System.Drawing.Size(30, 26)
		Me.CaptionLabel18.TabIndex = 11
		Me.CaptionLabel18.Text = ResourceStrings.GetString(133178622)
		'
		'SeparatorLine54
		'
		Me.SeparatorLine54.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine54.Location = New System.Drawing.Point(79, 331)
		Me.SeparatorLine54.Name = ResourceStrings.GetString(133321549)
		Me.SeparatorLine54.Size = New System.Drawing.Size(13, 1)
		Me.SeparatorLine54.TabIndex = 23
		'
		'SeparatorLine9
		'
		Me.SeparatorLine9.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine9.Location = New System.Drawing.Point(125, 340)
		Me.SeparatorLine9.Name = ResourceStrings.GetString(133178388)
		Me.SeparatorLine9.Size = New System.Drawing.Size(13, 0)
		Me.SeparatorLine9.TabIndex = 24
		'
		'SeparatorLine10
		'
		Me.SeparatorLine10.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine10.Location = New System.Drawing.Point(116, 334)
		Me.SeparatorLine10.Name = ResourceStrings.GetString(133178414)
		Me.SeparatorLine10.Size = New System.Drawing.Size(23, 1)
		Me.SeparatorLine10.TabIndex = 25
		'
		'SeparatorLine11
		'
		Me.SeparatorLine11.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine11.Location = New System.Drawing.Point(88, 79)
		Me.SeparatorLine11.Name = ResourceStrings.GetString(133178705)
		Me.SeparatorLine11.Size = New System.Drawing.Size(12, 1)
		Me.SeparatorLine11.TabIndex = 26
		'
		'CaptionLabel11
		'
		Me.CaptionLabel11.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionLabel11.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionLabel11.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionLabel11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionLabel11.Location = New System.Drawing.Point(104, 73)
		Me.CaptionLabel11.Name = ResourceStrings.GetString(133178688)
		Me.CaptionLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionLabel11.Size = New System.Drawing.Size(40, 22)
		Me.CaptionLabel11.TabIndex = 10
		Me.CaptionLabel11.Text = ResourceStrings.GetString(133178424)
		'
		'SeparatorLine20
		'
		Me.SeparatorLine20.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine20.Location = New System.Drawing.Point(136, 80)
		Me.SeparatorLine20.Name = ResourceStrings.GetString(133178725)
		Me.SeparatorLine20.Size = New System.Drawing.Size(18, 1)
		Me.SeparatorLine20.TabIndex = 27
		'
		'SeparatorLine12
		'
		Me.SeparatorLine12.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine12.Location = New System.Drawing.Point(85, 121)
		Me.SeparatorLine12.Name = ResourceStrings.GetString(133173355)
		Me.SeparatorLine12.Size = New System.Drawing.Size(12, 1)
		Me.SeparatorLine12.TabIndex = 28
		'
		'CaptionLabel12
		'
		Me.CaptionLabel12.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionLabel12.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionLabel12.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionLabel12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionLabel12.Location = New System.Drawing.Point(103, 116)
		Me.CaptionLabel12.Name = ResourceStrings.GetString(133178772)
		Me.CaptionLabel12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionLabel12.Size = New System.Drawing.Size(39, 22)
		Me.CaptionLabel12.TabIndex = 9
		Me.CaptionLabel12.Text = ResourceStrings.GetString(133178831)
		'
		'SeparatorLine21
		'
		Me.SeparatorLine21.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine21.Location = New System.Drawing.Point(106, 100)
		Me.SeparatorLine21.Name = ResourceStrings.GetString(133177180)
		Me.SeparatorLine21.Size = New System.Drawing.Size(1, 14)
		Me.SeparatorLine21.TabIndex = 29
		'
		'SeparatorLine30
		'
		Me.SeparatorLine30.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine30.Location = New System.Drawing.Point(106, 132)
		Me.SeparatorLine30.Name = ResourceStrings.GetString(133178808)
		Me.SeparatorLine30.Size = New System.Drawing.Size(1, 18)
		Me.SeparatorLine30.TabIndex = 30
		'
		'SeparatorLine13
		'
		Me.SeparatorLine13.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine13.Location = New System.Drawing.Point(85, 180)
		Me.SeparatorLine13.Name = ResourceStrings.GetString(133173368)
		Me.SeparatorLine13.Size = New System.Drawing.Size(12, 0)
		Me.SeparatorLine13.TabIndex = 31
		'
		'CaptionLabel13
		'
		Me.CaptionLabel13.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionLabel13.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionLabel13.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionLabel13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionLabel13.Location = New System.Drawing.Point(103, 174)
		Me.CaptionLabel13.Name = ResourceStrings.GetString(133178847)
		Me.CaptionLabel13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionLabel13.Size = New System.Drawing.Size(23, 24)
		Me.CaptionLabel13.TabIndex = 8
		Me.CaptionLabel13.Text = ResourceStrings.GetString(133178622)
		'
		'SeparatorLine22
		'
		Me.SeparatorLine22.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine22.Location = New System.Drawing.Point(106, 158)
		Me.SeparatorLine22.Name = ResourceStrings.GetString(133173444)
		Me.SeparatorLine22.Size = New System.Drawing.Size(1, 14)
		Me.SeparatorLine22.TabIndex = 32
		'
		'SeparatorLine31
		'
		Me.SeparatorLine31.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine31.Location = New System.Drawing.Point(106, 191)
		Me.SeparatorLine31.Name = ResourceStrings.GetString(133177167)
		Me.SeparatorLine31.Size = New System.Drawing.Size(1, 18)
		Me.SeparatorLine31.TabIndex = 33
		'
		'SeparatorLine4
		'
		Me.SeparatorLine4.BackColor = System.Drawing.SystemColors.Window
		Me.SeparatorLine4.Location = New System.Drawing.Point(122, 180)
		Me.SeparatorLine4.Name = ResourceStrings.GetString(133178795)
		Me.SeparatorLine4.Size = New System.Drawing.Size(24, 1)
		Me.SeparatorLine4.TabIndex = 34
		'
		'RateCalculatorForm
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(377, 363)
		Me.Controls.Add(Me.ActionButton)
		Me.Controls.Add(Me.InputBox5)
		Me.Controls.Add(Me.InputBox4)
		Me.Controls.Add(Me.InputBox3)
		Me.Controls.Add(Me.InputBox2)
		Me.Controls.Add(Me.InputBox1)
		Me.Controls.Add(Me.InputBox0)
		Me.Controls.Add(Me.TitleLabel)
		Me.Controls.Add(Me.SeparatorLine16)
		Me.Controls.Add(Me.CaptionLabel16)
		Me.Controls.Add(Me.SeparatorLine52)
		Me.Controls.Add(Me.SeparatorLine61)
		Me.Controls.Add(Me.SeparatorLine17)
		Me.Controls.Add(Me.CaptionLabel17)
		Me.Controls.Add(Me.SeparatorLine53)
		Me.Controls.Add(Me.SeparatorLine71)
		Me.Controls.Add(Me.SeparatorLine8)
		Me.Controls.Add(Me.SeparatorLine18)
		Me.Controls.Add(Me.CaptionLabel18)
		Me.Controls.Add(Me.SeparatorLine54)
		Me.Controls.Add(Me.SeparatorLine9)
		Me.Controls.Add(Me.SeparatorLine10)
		Me.Controls.Add(Me.SeparatorLine11)
		Me.Controls.Add(Me.CaptionLabel11)
		Me.Controls.Add(Me.SeparatorLine20)
		Me.Controls.Add(Me.SeparatorLine12)
		Me.Controls.Add(Me.CaptionLabel12)
		Me.Controls.Add(Me.SeparatorLine21)
		Me.Controls.Add(Me.SeparatorLine30)
		Me.Controls.Add(Me.SeparatorLine13)
		Me.Controls.Add(Me.CaptionLabel13)
		Me.Controls.Add(Me.SeparatorLine22)
		Me.Controls.Add(Me.SeparatorLine31)
		Me.Controls.Add(Me.SeparatorLine4)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font(ResourceStrings.GetString(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject(ResourceStrings.GetString(133178270)), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 28)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = ResourceStrings.GetString(133335740)
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = ResourceStrings.GetString(133205852)
		Me.ResumeLayout(False)

	End Sub
End Class
