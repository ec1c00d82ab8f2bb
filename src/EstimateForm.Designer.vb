Partial Class EstimateForm
	Inherits System.Windows.Forms.Form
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
	Public HelpToolTip As System.Windows.Forms.ToolTip
	Public WithEvents CalculateButton As System.Windows.Forms.Button
	Public WithEvents FirstQuantityBox As System.Windows.Forms.TextBox
	Public WithEvents SecondQuantityBox As System.Windows.Forms.TextBox
	Public WithEvents ThirdQuantityBox As System.Windows.Forms.TextBox
	Public WithEvents WarningLabel As System.Windows.Forms.Label
	Public WithEvents FirstUnitLabel As System.Windows.Forms.Label
	Public WithEvents FirstSeparatorLine As System.Windows.Forms.Label
	Public WithEvents SecondUnitLabel As System.Windows.Forms.Label
	Public WithEvents SecondSeparatorLine As System.Windows.Forms.Label
	Public WithEvents ThirdSeparatorLine As System.Windows.Forms.Label
	Public WithEvents ThirdUnitLabel As System.Windows.Forms.Label
	Public WithEvents FourthSeparatorLine As System.Windows.Forms.Label
	Public WithEvents NoteLabel As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EstimateForm))
        Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.CalculateButton = New System.Windows.Forms.Button
        Me.FirstQuantityBox = New System.Windows.Forms.TextBox
        Me.SecondQuantityBox = New System.Windows.Forms.TextBox
        Me.ThirdQuantityBox = New System.Windows.Forms.TextBox
        Me.WarningLabel = New System.Windows.Forms.Label
        Me.FirstUnitLabel = New System.Windows.Forms.Label
        Me.FirstSeparatorLine = New System.Windows.Forms.Label
        Me.SecondUnitLabel = New System.Windows.Forms.Label
        Me.SecondSeparatorLine = New System.Windows.Forms.Label
        Me.ThirdSeparatorLine = New System.Windows.Forms.Label
        Me.ThirdUnitLabel = New System.Windows.Forms.Label
        Me.FourthSeparatorLine = New System.Windows.Forms.Label
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'CalculateButton
        '
        Me.CalculateButton.BackColor = System.Drawing.SystemColors.Control
        Me.CalculateButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CalculateButton.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CalculateButton.Location = New System.Drawing.Point(335, 229)
        Me.CalculateButton.Name = ResourceStrings.cpn(133179232)
        Me.CalculateButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CalculateButton.Size = New System.Drawing.Size(101, 36)
        Me.CalculateButton.TabIndex = 3
        Me.CalculateButton.Text = ResourceStrings.cpn(133179283)
        Me.CalculateButton.UseVisualStyleBackColor = False
        '
        'FirstQuantityBox
        '
        Me.FirstQuantityBox.AcceptsReturn = True
        Me.FirstQuantityBox.BackColor = System.Drawing.SystemColors.Window
        Me.FirstQuantityBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FirstQuantityBox.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstQuantityBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FirstQuantityBox.Location = New System.Drawing.Point(139, 95)
        Me.FirstQuantityBox.MaxLength = 0
        Me.FirstQuantityBox.Name = ResourceStrings.cpn(133335731)
        Me.FirstQuantityBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstQuantityBox.Size = New System.Drawing.Size(31, 26)
        Me.FirstQuantityBox.TabIndex = 0
        '
        'SecondQuantityBox
        '
        Me.SecondQuantityBox.AcceptsReturn = True
        Me.SecondQuantityBox.BackColor = System.Drawing.SystemColors.Window
        Me.SecondQuantityBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SecondQuantityBox.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondQuantityBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SecondQuantityBox.Location = New System.Drawing.Point(139, 127)
        Me.SecondQuantityBox.MaxLength = 0
        Me.SecondQuantityBox.Name = ResourceStrings.cpn(133335774)
        Me.SecondQuantityBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondQuantityBox.Size = New System.Drawing.Size(31, 26)
        Me.SecondQuantityBox.TabIndex = 1
        '
        'ThirdQuantityBox
        '
        Me.ThirdQuantityBox.AcceptsReturn = True
        Me.ThirdQuantityBox.BackColor = System.Drawing.SystemColors.Window
        Me.ThirdQuantityBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ThirdQuantityBox.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdQuantityBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ThirdQuantityBox.Location = New System.Drawing.Point(139, 159)
        Me.ThirdQuantityBox.MaxLength = 0
        Me.ThirdQuantityBox.Name = ResourceStrings.cpn(133335757)
        Me.ThirdQuantityBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThirdQuantityBox.Size = New System.Drawing.Size(31, 26)
        Me.ThirdQuantityBox.TabIndex = 2
        '
        'WarningLabel
        '
        Me.WarningLabel.BackColor = System.Drawing.SystemColors.Window
        Me.WarningLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.WarningLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarningLabel.ForeColor = System.Drawing.Color.Red
        Me.WarningLabel.Location = New System.Drawing.Point(7, 5)
        Me.WarningLabel.Name = ResourceStrings.cpn(133178917)
        Me.WarningLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WarningLabel.Size = New System.Drawing.Size(424, 73)
        Me.WarningLabel.TabIndex = 9
        Me.WarningLabel.Text = ResourceStrings.cpn(133178966)
        '
        'FirstUnitLabel
        '
        Me.FirstUnitLabel.BackColor = System.Drawing.SystemColors.Window
        Me.FirstUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.FirstUnitLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstUnitLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FirstUnitLabel.Location = New System.Drawing.Point(67, 98)
        Me.FirstUnitLabel.Name = ResourceStrings.cpn(133173199)
        Me.FirstUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstUnitLabel.Size = New System.Drawing.Size(34, 24)
        Me.FirstUnitLabel.TabIndex = 8
        Me.FirstUnitLabel.Text = ResourceStrings.cpn(133335800)
        '
        'FirstSeparatorLine
        '
        Me.FirstSeparatorLine.BackColor = System.Drawing.SystemColors.Window
        Me.FirstSeparatorLine.Location = New System.Drawing.Point(52, 106)
        Me.FirstSeparatorLine.Name = ResourceStrings.cpn(133335793)
        Me.FirstSeparatorLine.Size = New System.Drawing.Size(10, 1)
        Me.FirstSeparatorLine.TabIndex = 10
        '
        'SecondUnitLabel
        '
        Me.SecondUnitLabel.BackColor = System.Drawing.SystemColors.Window
        Me.SecondUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SecondUnitLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondUnitLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SecondUnitLabel.Location = New System.Drawing.Point(68, 130)
        Me.SecondUnitLabel.Name = ResourceStrings.cpn(133172762)
        Me.SecondUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondUnitLabel.Size = New System.Drawing.Size(23, 24)
        Me.SecondUnitLabel.TabIndex = 7
        Me.SecondUnitLabel.Text = ResourceStrings.cpn(133184083)
        '
        'SecondSeparatorLine
        '
        Me.SecondSeparatorLine.BackColor = System.Drawing.SystemColors.Window
        Me.SecondSeparatorLine.Location = New System.Drawing.Point(54, 138)
        Me.SecondSeparatorLine.Name = ResourceStrings.cpn(133335777)
        Me.SecondSeparatorLine.Size = New System.Drawing.Size(10, 1)
        Me.SecondSeparatorLine.TabIndex = 11
        '
        'ThirdSeparatorLine
        '
        Me.ThirdSeparatorLine.BackColor = System.Drawing.SystemColors.Window
        Me.ThirdSeparatorLine.Location = New System.Drawing.Point(90, 138)
        Me.ThirdSeparatorLine.Name = ResourceStrings.cpn(133335313)
        Me.ThirdSeparatorLine.Size = New System.Drawing.Size(14, 1)
        Me.ThirdSeparatorLine.TabIndex = 12
        '
        'ThirdUnitLabel
        '
        Me.ThirdUnitLabel.BackColor = System.Drawing.SystemColors.Window
        Me.ThirdUnitLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ThirdUnitLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdUnitLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ThirdUnitLabel.Location = New System.Drawing.Point(55, 165)
        Me.ThirdUnitLabel.Name = ResourceStrings.cpn(133172778)
        Me.ThirdUnitLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThirdUnitLabel.Size = New System.Drawing.Size(29, 26)
        Me.ThirdUnitLabel.TabIndex = 6
        Me.ThirdUnitLabel.Text = ResourceStrings.cpn(133178166)
        '
        'FourthSeparatorLine
        '
        Me.FourthSeparatorLine.BackColor = System.Drawing.SystemColors.Window
        Me.FourthSeparatorLine.Location = New System.Drawing.Point(84, 171)
        Me.FourthSeparatorLine.Name = ResourceStrings.cpn(133335297)
        Me.FourthSeparatorLine.Size = New System.Drawing.Size(14, 1)
        Me.FourthSeparatorLine.TabIndex = 13
        '
        'NoteLabel
        '
        Me.NoteLabel.BackColor = System.Drawing.SystemColors.Window
        Me.NoteLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.NoteLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.Blue
        Me.NoteLabel.Location = New System.Drawing.Point(60, 204)
        Me.NoteLabel.Name = ResourceStrings.cpn(133172247)
        Me.NoteLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NoteLabel.Size = New System.Drawing.Size(188, 64)
        Me.NoteLabel.TabIndex = 5
        Me.NoteLabel.Text = ResourceStrings.cpn(133335345)
        '
        'EstimateForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(439, 273)
        Me.Controls.Add(Me.CalculateButton)
        Me.Controls.Add(Me.FirstQuantityBox)
        Me.Controls.Add(Me.SecondQuantityBox)
        Me.Controls.Add(Me.ThirdQuantityBox)
        Me.Controls.Add(Me.WarningLabel)
        Me.Controls.Add(Me.FirstUnitLabel)
        Me.Controls.Add(Me.FirstSeparatorLine)
        Me.Controls.Add(Me.SecondUnitLabel)
        Me.Controls.Add(Me.SecondSeparatorLine)
        Me.Controls.Add(Me.ThirdSeparatorLine)
        Me.Controls.Add(Me.ThirdUnitLabel)
        Me.Controls.Add(Me.FourthSeparatorLine)
        Me.Controls.Add(Me.NoteLabel)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(ResourceStrings.cpn(133178270)), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = ResourceStrings.cpn(133335360)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ResourceStrings.cpn(133205932)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
