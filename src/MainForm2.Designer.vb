Partial Class MainForm2
	Inherits System.Windows.Forms.Form

	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	Private components As System.ComponentModel.IContainer
	Public HelpToolTip As System.Windows.Forms.ToolTip
	Public WithEvents ExitButton As System.Windows.Forms.Button
	Public WithEvents TopValueLabel As System.Windows.Forms.Label
	Public WithEvents SecondValueLabel As System.Windows.Forms.Label
	Public WithEvents ThirdValueLabel As System.Windows.Forms.Label
	Public WithEvents FourthValueLabel As System.Windows.Forms.Label
	Public WithEvents FifthValueLabel As System.Windows.Forms.Label
	Public WithEvents SixthValueLabel As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents FirstSetLabel As System.Windows.Forms.Label
	Public WithEvents s2 As System.Windows.Forms.Label
	Public WithEvents ThirdSetLabel As System.Windows.Forms.Label
	Public WithEvents FourthSetLabel As System.Windows.Forms.Label
	Public WithEvents FifthSetLabel As System.Windows.Forms.Label
	Public WithEvents SixthSetLabel As System.Windows.Forms.Label
	Public WithEvents SeventhSetLabel As System.Windows.Forms.Label
	Public WithEvents EighthSetLabel As System.Windows.Forms.Label
	Public WithEvents TitleLabel As System.Windows.Forms.Label
	Public WithEvents ntrons As System.Windows.Forms.Label
	Public WithEvents SheatCountLabel As System.Windows.Forms.Label
	Public WithEvents ShelemLabel As System.Windows.Forms.Label
	Public WithEvents BpointCountLabel As System.Windows.Forms.Label
	Public WithEvents BpelemLabel As System.Windows.Forms.Label
	Public WithEvents MpointCountLabel As System.Windows.Forms.Label
	Public WithEvents MpelemLabel As System.Windows.Forms.Label
	Public WithEvents _Label121_17 As System.Windows.Forms.Label
	Public WithEvents DelemLabel As System.Windows.Forms.Label
	Public WithEvents Label121CountLabel As System.Windows.Forms.Label
	Public WithEvents MlmassLabel As System.Windows.Forms.Label
	Public WithEvents AnumCountLabel As System.Windows.Forms.Label
	Public WithEvents ZnumLabel As System.Windows.Forms.Label
	Public WithEvents EnameCountLabel As System.Windows.Forms.Label
	Public WithEvents elname As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm2))
        Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ExitButton = New System.Windows.Forms.Button
        Me.TopValueLabel = New System.Windows.Forms.Label
        Me.SecondValueLabel = New System.Windows.Forms.Label
        Me.ThirdValueLabel = New System.Windows.Forms.Label
        Me.FourthValueLabel = New System.Windows.Forms.Label
        Me.FifthValueLabel = New System.Windows.Forms.Label
        Me.SixthValueLabel = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.FirstSetLabel = New System.Windows.Forms.Label
        Me.s2 = New System.Windows.Forms.Label
        Me.ThirdSetLabel = New System.Windows.Forms.Label
        Me.FourthSetLabel = New System.Windows.Forms.Label
        Me.FifthSetLabel = New System.Windows.Forms.Label
        Me.SixthSetLabel = New System.Windows.Forms.Label
        Me.SeventhSetLabel = New System.Windows.Forms.Label
        Me.EighthSetLabel = New System.Windows.Forms.Label
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.ntrons = New System.Windows.Forms.Label
        Me.SheatCountLabel = New System.Windows.Forms.Label
        Me.ShelemLabel = New System.Windows.Forms.Label
        Me.BpointCountLabel = New System.Windows.Forms.Label
        Me.BpelemLabel = New System.Windows.Forms.Label
        Me.MpointCountLabel = New System.Windows.Forms.Label
        Me.MpelemLabel = New System.Windows.Forms.Label
        Me._Label121_17 = New System.Windows.Forms.Label
        Me.DelemLabel = New System.Windows.Forms.Label
        Me.Label121CountLabel = New System.Windows.Forms.Label
        Me.MlmassLabel = New System.Windows.Forms.Label
        Me.AnumCountLabel = New System.Windows.Forms.Label
        Me.ZnumLabel = New System.Windows.Forms.Label
        Me.EnameCountLabel = New System.Windows.Forms.Label
        Me.elname = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.SystemColors.Control
        Me.ExitButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExitButton.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExitButton.Location = New System.Drawing.Point(385, 359)
        Me.ExitButton.Name = ResourceStrings.cpn(133336568)
        Me.ExitButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExitButton.Size = New System.Drawing.Size(113, 42)
        Me.ExitButton.TabIndex = 0
        Me.ExitButton.Text = ResourceStrings.cpn(133180820)
        Me.ExitButton.UseVisualStyleBackColor = False
        '
        'TopValueLabel
        '
        Me.TopValueLabel.BackColor = System.Drawing.SystemColors.Window
        Me.TopValueLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TopValueLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopValueLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TopValueLabel.Location = New System.Drawing.Point(218, 36)
        Me.TopValueLabel.Name = ResourceStrings.cpn(133172247)
        Me.TopValueLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TopValueLabel.Size = New System.Drawing.Size(225, 31)
        Me.TopValueLabel.TabIndex = 31
        Me.TopValueLabel.Text = ResourceStrings.cpn(133336557)
        '
        'SecondValueLabel
        '
        Me.SecondValueLabel.BackColor = System.Drawing.SystemColors.Window
        Me.SecondValueLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SecondValueLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondValueLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SecondValueLabel.Location = New System.Drawing.Point(217, 238)
        Me.SecondValueLabel.Name = ResourceStrings.cpn(133172726)
        Me.SecondValueLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondValueLabel.Size = New System.Drawing.Size(192, 24)
        Me.SecondValueLabel.TabIndex = 30
        Me.SecondValueLabel.Text = ResourceStrings.cpn(133336071)
        '
        'ThirdValueLabel
        '
        Me.ThirdValueLabel.BackColor = System.Drawing.SystemColors.Window
        Me.ThirdValueLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ThirdValueLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdValueLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ThirdValueLabel.Location = New System.Drawing.Point(218, 188)
        Me.ThirdValueLabel.Name = ResourceStrings.cpn(133178917)
        Me.ThirdValueLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThirdValueLabel.Size = New System.Drawing.Size(115, 24)
        Me.ThirdValueLabel.TabIndex = 29
        Me.ThirdValueLabel.Text = ResourceStrings.cpn(133336101)
        '
        'FourthValueLabel
        '
        Me.FourthValueLabel.BackColor = System.Drawing.SystemColors.Window
        Me.FourthValueLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FourthValueLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthValueLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FourthValueLabel.Location = New System.Drawing.Point(218, 149)
        Me.FourthValueLabel.Name = ResourceStrings.cpn(133179054)
        Me.FourthValueLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FourthValueLabel.Size = New System.Drawing.Size(97, 25)
        Me.FourthValueLabel.TabIndex = 28
        Me.FourthValueLabel.Text = ResourceStrings.cpn(133336101)
        '
        'FifthValueLabel
        '
        Me.FifthValueLabel.BackColor = System.Drawing.SystemColors.Window
        Me.FifthValueLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FifthValueLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthValueLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FifthValueLabel.Location = New System.Drawing.Point(218, 113)
        Me.FifthValueLabel.Name = ResourceStrings.cpn(133179078)
        Me.FifthValueLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FifthValueLabel.Size = New System.Drawing.Size(169, 25)
        Me.FifthValueLabel.TabIndex = 27
        Me.FifthValueLabel.Text = ResourceStrings.cpn(133336153)
        '
        'SixthValueLabel
        '
        Me.SixthValueLabel.BackColor = System.Drawing.SystemColors.Window
        Me.SixthValueLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SixthValueLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthValueLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SixthValueLabel.Location = New System.Drawing.Point(218, 75)
        Me.SixthValueLabel.Name = ResourceStrings.cpn(133172629)
        Me.SixthValueLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SixthValueLabel.Size = New System.Drawing.Size(65, 24)
        Me.SixthValueLabel.TabIndex = 26
        Me.SixthValueLabel.Text = ResourceStrings.cpn(133336189)
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Window
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(4, 318)
        Me.Label17.Name = ResourceStrings.cpn(133199471)
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(173, 35)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = ResourceStrings.cpn(133336177)
        '
        'FirstSetLabel
        '
        Me.FirstSetLabel.BackColor = System.Drawing.SystemColors.Window
        Me.FirstSetLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FirstSetLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstSetLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FirstSetLabel.Location = New System.Drawing.Point(184, 320)
        Me.FirstSetLabel.Name = ResourceStrings.cpn(133336213)
        Me.FirstSetLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstSetLabel.Size = New System.Drawing.Size(52, 23)
        Me.FirstSetLabel.TabIndex = 24
        '
        's2
        '
        Me.s2.BackColor = System.Drawing.SystemColors.Window
        Me.s2.Cursor = System.Windows.Forms.Cursors.Default
        Me.s2.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.s2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.s2.Location = New System.Drawing.Point(244, 309)
        Me.s2.Name = ResourceStrings.cpn(133336202)
        Me.s2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.s2.Size = New System.Drawing.Size(32, 24)
        Me.s2.TabIndex = 23
        '
        'ThirdSetLabel
        '
        Me.ThirdSetLabel.BackColor = System.Drawing.SystemColors.Window
        Me.ThirdSetLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ThirdSetLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdSetLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ThirdSetLabel.Location = New System.Drawing.Point(284, 320)
        Me.ThirdSetLabel.Name = ResourceStrings.cpn(133336195)
        Me.ThirdSetLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThirdSetLabel.Size = New System.Drawing.Size(22, 23)
        Me.ThirdSetLabel.TabIndex = 22
        '
        'FourthSetLabel
        '
        Me.FourthSetLabel.BackColor = System.Drawing.SystemColors.Window
        Me.FourthSetLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FourthSetLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthSetLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FourthSetLabel.Location = New System.Drawing.Point(314, 309)
        Me.FourthSetLabel.Name = ResourceStrings.cpn(133336248)
        Me.FourthSetLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FourthSetLabel.Size = New System.Drawing.Size(22, 24)
        Me.FourthSetLabel.TabIndex = 21
        '
        'FifthSetLabel
        '
        Me.FifthSetLabel.BackColor = System.Drawing.SystemColors.Window
        Me.FifthSetLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FifthSetLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthSetLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FifthSetLabel.Location = New System.Drawing.Point(344, 320)
        Me.FifthSetLabel.Name = ResourceStrings.cpn(133336241)
        Me.FifthSetLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FifthSetLabel.Size = New System.Drawing.Size(22, 23)
        Me.FifthSetLabel.TabIndex = 20
        '
        'SixthSetLabel
        '
        Me.SixthSetLabel.BackColor = System.Drawing.SystemColors.Window
        Me.SixthSetLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SixthSetLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthSetLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SixthSetLabel.Location = New System.Drawing.Point(374, 309)
        Me.SixthSetLabel.Name = ResourceStrings.cpn(133336230)
        Me.SixthSetLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SixthSetLabel.Size = New System.Drawing.Size(32, 24)
        Me.SixthSetLabel.TabIndex = 19
        '
        'SeventhSetLabel
        '
        Me.SeventhSetLabel.BackColor = System.Drawing.SystemColors.Window
        Me.SeventhSetLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SeventhSetLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhSetLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SeventhSetLabel.Location = New System.Drawing.Point(414, 320)
        Me.SeventhSetLabel.Name = ResourceStrings.cpn(133336287)
        Me.SeventhSetLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SeventhSetLabel.Size = New System.Drawing.Size(32, 23)
        Me.SeventhSetLabel.TabIndex = 18
        '
        'EighthSetLabel
        '
        Me.EighthSetLabel.BackColor = System.Drawing.SystemColors.Window
        Me.EighthSetLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.EighthSetLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EighthSetLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EighthSetLabel.Location = New System.Drawing.Point(464, 309)
        Me.EighthSetLabel.Name = ResourceStrings.cpn(133336276)
        Me.EighthSetLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EighthSetLabel.Size = New System.Drawing.Size(22, 24)
        Me.EighthSetLabel.TabIndex = 17
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.SystemColors.Window
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TitleLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Blue
        Me.TitleLabel.Location = New System.Drawing.Point(5, 276)
        Me.TitleLabel.Name = ResourceStrings.cpn(133179105)
        Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleLabel.Size = New System.Drawing.Size(94, 31)
        Me.TitleLabel.TabIndex = 16
        Me.TitleLabel.Text = ResourceStrings.cpn(133336269)
        '
        'ntrons
        '
        Me.ntrons.BackColor = System.Drawing.SystemColors.Window
        Me.ntrons.Cursor = System.Windows.Forms.Cursors.Default
        Me.ntrons.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ntrons.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ntrons.Location = New System.Drawing.Point(107, 276)
        Me.ntrons.Name = ResourceStrings.cpn(133336316)
        Me.ntrons.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ntrons.Size = New System.Drawing.Size(52, 24)
        Me.ntrons.TabIndex = 15
        '
        'SheatCountLabel
        '
        Me.SheatCountLabel.BackColor = System.Drawing.SystemColors.Window
        Me.SheatCountLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SheatCountLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SheatCountLabel.ForeColor = System.Drawing.Color.Blue
        Me.SheatCountLabel.Location = New System.Drawing.Point(2, 237)
        Me.SheatCountLabel.Name = ResourceStrings.cpn(133336305)
        Me.SheatCountLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SheatCountLabel.Size = New System.Drawing.Size(108, 34)
        Me.SheatCountLabel.TabIndex = 14
        Me.SheatCountLabel.Text = ResourceStrings.cpn(133336289)
        '
        'ShelemLabel
        '
        Me.ShelemLabel.BackColor = System.Drawing.SystemColors.Window
        Me.ShelemLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ShelemLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelemLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ShelemLabel.Location = New System.Drawing.Point(112, 238)
        Me.ShelemLabel.Name = ResourceStrings.cpn(133335821)
        Me.ShelemLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShelemLabel.Size = New System.Drawing.Size(102, 23)
        Me.ShelemLabel.TabIndex = 13
        '
        'BpointCountLabel
        '
        Me.BpointCountLabel.BackColor = System.Drawing.SystemColors.Window
        Me.BpointCountLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BpointCountLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpointCountLabel.ForeColor = System.Drawing.Color.Blue
        Me.BpointCountLabel.Location = New System.Drawing.Point(3, 187)
        Me.BpointCountLabel.Name = ResourceStrings.cpn(133335870)
        Me.BpointCountLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BpointCountLabel.Size = New System.Drawing.Size(104, 37)
        Me.BpointCountLabel.TabIndex = 12
        Me.BpointCountLabel.Text = ResourceStrings.cpn(133335855)
        '
        'BpelemLabel
        '
        Me.BpelemLabel.BackColor = System.Drawing.SystemColors.Window
        Me.BpelemLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BpelemLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpelemLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BpelemLabel.Location = New System.Drawing.Point(112, 187)
        Me.BpelemLabel.Name = ResourceStrings.cpn(133335899)
        Me.BpelemLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BpelemLabel.Size = New System.Drawing.Size(91, 22)
        Me.BpelemLabel.TabIndex = 11
        '
        'MpointCountLabel
        '
        Me.MpointCountLabel.BackColor = System.Drawing.SystemColors.Window
        Me.MpointCountLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.MpointCountLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MpointCountLabel.ForeColor = System.Drawing.Color.Blue
        Me.MpointCountLabel.Location = New System.Drawing.Point(8, 149)
        Me.MpointCountLabel.Name = ResourceStrings.cpn(133335884)
        Me.MpointCountLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MpointCountLabel.Size = New System.Drawing.Size(99, 34)
        Me.MpointCountLabel.TabIndex = 10
        Me.MpointCountLabel.Text = ResourceStrings.cpn(133335933)
        '
        'MpelemLabel
        '
        Me.MpelemLabel.BackColor = System.Drawing.SystemColors.Window
        Me.MpelemLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.MpelemLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MpelemLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MpelemLabel.Location = New System.Drawing.Point(112, 149)
        Me.MpelemLabel.Name = ResourceStrings.cpn(133335913)
        Me.MpelemLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MpelemLabel.Size = New System.Drawing.Size(81, 23)
        Me.MpelemLabel.TabIndex = 9
        '
        '_Label121_17
        '
        Me._Label121_17.BackColor = System.Drawing.SystemColors.Window
        Me._Label121_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label121_17.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label121_17.ForeColor = System.Drawing.Color.Blue
        Me._Label121_17.Location = New System.Drawing.Point(8, 107)
        Me._Label121_17.Name = ResourceStrings.cpn(133335962)
        Me._Label121_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label121_17.Size = New System.Drawing.Size(100, 34)
        Me._Label121_17.TabIndex = 8
        Me._Label121_17.Text = ResourceStrings.cpn(133204163)
        '
        'DelemLabel
        '
        Me.DelemLabel.BackColor = System.Drawing.SystemColors.Window
        Me.DelemLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DelemLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelemLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DelemLabel.Location = New System.Drawing.Point(112, 112)
        Me.DelemLabel.Name = ResourceStrings.cpn(133335945)
        Me.DelemLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DelemLabel.Size = New System.Drawing.Size(91, 22)
        Me.DelemLabel.TabIndex = 7
        '
        'Label121CountLabel
        '
        Me.Label121CountLabel.BackColor = System.Drawing.SystemColors.Window
        Me.Label121CountLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label121CountLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121CountLabel.ForeColor = System.Drawing.Color.Blue
        Me.Label121CountLabel.Location = New System.Drawing.Point(8, 73)
        Me.Label121CountLabel.Name = ResourceStrings.cpn(133335997)
        Me.Label121CountLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label121CountLabel.Size = New System.Drawing.Size(68, 25)
        Me.Label121CountLabel.TabIndex = 6
        Me.Label121CountLabel.Text = ResourceStrings.cpn(133335976)
        '
        'MlmassLabel
        '
        Me.MlmassLabel.BackColor = System.Drawing.SystemColors.Window
        Me.MlmassLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.MlmassLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MlmassLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MlmassLabel.Location = New System.Drawing.Point(112, 75)
        Me.MlmassLabel.Name = ResourceStrings.cpn(133336022)
        Me.MlmassLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MlmassLabel.Size = New System.Drawing.Size(81, 22)
        Me.MlmassLabel.TabIndex = 5
        '
        'AnumCountLabel
        '
        Me.AnumCountLabel.BackColor = System.Drawing.SystemColors.Window
        Me.AnumCountLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.AnumCountLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnumCountLabel.ForeColor = System.Drawing.Color.Blue
        Me.AnumCountLabel.Location = New System.Drawing.Point(8, 36)
        Me.AnumCountLabel.Name = ResourceStrings.cpn(133336011)
        Me.AnumCountLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AnumCountLabel.Size = New System.Drawing.Size(93, 31)
        Me.AnumCountLabel.TabIndex = 4
        Me.AnumCountLabel.Text = ResourceStrings.cpn(133336058)
        '
        'ZnumLabel
        '
        Me.ZnumLabel.BackColor = System.Drawing.SystemColors.Window
        Me.ZnumLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZnumLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZnumLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZnumLabel.Location = New System.Drawing.Point(112, 37)
        Me.ZnumLabel.Name = ResourceStrings.cpn(133336043)
        Me.ZnumLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ZnumLabel.Size = New System.Drawing.Size(71, 23)
        Me.ZnumLabel.TabIndex = 3
        '
        'EnameCountLabel
        '
        Me.EnameCountLabel.BackColor = System.Drawing.SystemColors.Window
        Me.EnameCountLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.EnameCountLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnameCountLabel.ForeColor = System.Drawing.Color.Red
        Me.EnameCountLabel.Location = New System.Drawing.Point(7, 7)
        Me.EnameCountLabel.Name = ResourceStrings.cpn(133335582)
        Me.EnameCountLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnameCountLabel.Size = New System.Drawing.Size(107, 23)
        Me.EnameCountLabel.TabIndex = 2
        Me.EnameCountLabel.Text = ResourceStrings.cpn(133335566)
        '
        'elname
        '
        Me.elname.BackColor = System.Drawing.SystemColors.Window
        Me.elname.Cursor = System.Windows.Forms.Cursors.Default
        Me.elname.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elname.ForeColor = System.Drawing.SystemColors.ControlText
        Me.elname.Location = New System.Drawing.Point(119, 7)
        Me.elname.Name = ResourceStrings.cpn(133335613)
        Me.elname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.elname.Size = New System.Drawing.Size(161, 23)
        Me.elname.TabIndex = 1
        '
        'MainForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(507, 408)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.TopValueLabel)
        Me.Controls.Add(Me.SecondValueLabel)
        Me.Controls.Add(Me.ThirdValueLabel)
        Me.Controls.Add(Me.FourthValueLabel)
        Me.Controls.Add(Me.FifthValueLabel)
        Me.Controls.Add(Me.SixthValueLabel)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.FirstSetLabel)
        Me.Controls.Add(Me.s2)
        Me.Controls.Add(Me.ThirdSetLabel)
        Me.Controls.Add(Me.FourthSetLabel)
        Me.Controls.Add(Me.FifthSetLabel)
        Me.Controls.Add(Me.SixthSetLabel)
        Me.Controls.Add(Me.SeventhSetLabel)
        Me.Controls.Add(Me.EighthSetLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ntrons)
        Me.Controls.Add(Me.SheatCountLabel)
        Me.Controls.Add(Me.ShelemLabel)
        Me.Controls.Add(Me.BpointCountLabel)
        Me.Controls.Add(Me.BpelemLabel)
        Me.Controls.Add(Me.MpointCountLabel)
        Me.Controls.Add(Me.MpelemLabel)
        Me.Controls.Add(Me._Label121_17)
        Me.Controls.Add(Me.DelemLabel)
        Me.Controls.Add(Me.Label121CountLabel)
        Me.Controls.Add(Me.MlmassLabel)
        Me.Controls.Add(Me.AnumCountLabel)
        Me.Controls.Add(Me.ZnumLabel)
        Me.Controls.Add(Me.EnameCountLabel)
        Me.Controls.Add(Me.elname)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(ResourceStrings.cpn(133178270)), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(11, 60)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = ResourceStrings.cpn(133335598)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ResourceStrings.cpn(133335589)
        Me.ResumeLayout(False)

    End Sub
End Class
