Partial Friend NotInheritable Class TotalsForm
#Region "Windows Form Designer generated code "
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TotalsForm))
		Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me.components)
		Me.CalculateButton = New System.Windows.Forms.Button()
		Me.valueBox9 = New System.Windows.Forms.TextBox()
		Me.valueBox8 = New System.Windows.Forms.TextBox()
		Me.valueBox7 = New System.Windows.Forms.TextBox()
		Me.valueBox6 = New System.Windows.Forms.TextBox()
		Me.valueBox5 = New System.Windows.Forms.TextBox()
		Me.valueBox4 = New System.Windows.Forms.TextBox()
		Me.valueBox3 = New System.Windows.Forms.TextBox()
		Me.valueBox2 = New System.Windows.Forms.TextBox()
		Me.valueBox1 = New System.Windows.Forms.TextBox()
		Me.valueBox0 = New System.Windows.Forms.TextBox()
		Me.descriptionLabel = New System.Windows.Forms.Label()
		Me.rowLabel8 = New System.Windows.Forms.Label()
		Me.midRule2 = New System.Windows.Forms.Label()
		Me.lowerRule2 = New System.Windows.Forms.Label()
		Me.rowLabel7 = New System.Windows.Forms.Label()
		Me.rowLabel6 = New System.Windows.Forms.Label()
		Me.rowLabel5 = New System.Windows.Forms.Label()
		Me.unitLabel2 = New System.Windows.Forms.Label()
		Me.midRule1 = New System.Windows.Forms.Label()
		Me.lowerRule1 = New System.Windows.Forms.Label()
		Me.bottomRule2 = New System.Windows.Forms.Label()
		Me.topRule5 = New System.Windows.Forms.Label()
		Me.unitLabel1 = New System.Windows.Forms.Label()
		Me.bottomRule1 = New System.Windows.Forms.Label()
		Me.bottomRule0 = New System.Windows.Forms.Label()
		Me.lowerRule0 = New System.Windows.Forms.Label()
		Me.midRule0 = New System.Windows.Forms.Label()
		Me.unitLabel0 = New System.Windows.Forms.Label()
		Me.rowLabel4 = New System.Windows.Forms.Label()
		Me.topRule4 = New System.Windows.Forms.Label()
		Me.rowLabel3 = New System.Windows.Forms.Label()
		Me.topRule3 = New System.Windows.Forms.Label()
		Me.rowLabel2 = New System.Windows.Forms.Label()
		Me.topRule2 = New System.Windows.Forms.Label()
		Me.rowLabel1 = New System.Windows.Forms.Label()
		Me.topRule1 = New System.Windows.Forms.Label()
		Me.rowLabel0 = New System.Windows.Forms.Label()
		Me.topRule0 = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'CalculateButton
		'
		Me.CalculateButton.BackColor = System.Drawing.SystemColors.Control
		Me.CalculateButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.CalculateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CalculateButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CalculateButton.Location = New System.Drawing.Point(463, 434)
		Me.CalculateButton.Name = "CalculateButton"
		Me.CalculateButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CalculateButton.Size = New System.Drawing.Size(90, 46)
		Me.CalculateButton.TabIndex = 10
		Me.CalculateButton.Text = "Exit"
		Me.CalculateButton.UseVisualStyleBackColor = False
		'
		'valueBox9
		'
		Me.valueBox9.AcceptsReturn = True
		Me.valueBox9.BackColor = System.Drawing.SystemColors.Window
		Me.valueBox9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.valueBox9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.valueBox9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valueBox9.Location = New System.Drawing.Point(308, 453)
		Me.valueBox9.MaxLength = 0
		Me.valueBox9.Name = "valueBox9"
		Me.valueBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valueBox9.Size = New System.Drawing.Size(32, 27)
		Me.valueBox9.TabIndex = 9
		'
		'valueBox8
		'
		Me.valueBox8.AcceptsReturn = True
		Me.valueBox8.BackColor = System.Drawing.SystemColors.Window
		Me.valueBox8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.valueBox8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.valueBox8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valueBox8.Location = New System.Drawing.Point(202, 418)
		Me.valueBox8.MaxLength = 0
		Me.valueBox8.Name = "valueBox8"
		Me.valueBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valueBox8.Size = New System.Drawing.Size(32, 26)
		Me.valueBox8.TabIndex = 8
		'
		'valueBox7
		'
		Me.valueBox7.AcceptsReturn = True
		Me.valueBox7.BackColor = System.Drawing.SystemColors.Window
		Me.valueBox7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.valueBox7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.valueBox7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valueBox7.Location = New System.Drawing.Point(202, 375)
		Me.valueBox7.MaxLength = 0
		Me.valueBox7.Name = "valueBox7"
		Me.valueBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valueBox7.Size = New System.Drawing.Size(32, 27)
		Me.valueBox7.TabIndex = 7
		'
		'valueBox6
		'
		Me.valueBox6.AcceptsReturn = True
		Me.valueBox6.BackColor = System.Drawing.SystemColors.Window
		Me.valueBox6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.valueBox6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.valueBox6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valueBox6.Location = New System.Drawing.Point(202, 330)
		Me.valueBox6.MaxLength = 0
		Me.valueBox6.Name = "valueBox6"
		Me.valueBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valueBox6.Size = New System.Drawing.Size(32, 26)
		Me.valueBox6.TabIndex = 6
		'
		'valueBox5
		'
		Me.valueBox5.AcceptsReturn = True
		Me.valueBox5.BackColor = System.Drawing.SystemColors.Window
		Me.valueBox5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.valueBox5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.valueBox5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valueBox5.Location = New System.Drawing.Point(202, 281)
		Me.valueBox5.MaxLength = 0
		Me.valueBox5.Name = "valueBox5"
		Me.valueBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valueBox5.Size = New System.Drawing.Size(32, 27)
		Me.valueBox5.TabIndex = 5
		'
		'valueBox4
		'
		Me.valueBox4.AcceptsReturn = True
		Me.valueBox4.BackColor = System.Drawing.SystemColors.Window
		Me.valueBox4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.valueBox4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.valueBox4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valueBox4.Location = New System.Drawing.Point(202, 231)
		Me.valueBox4.MaxLength = 0
		Me.valueBox4.Name = "valueBox4"
		Me.valueBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valueBox4.Size = New System.Drawing.Size(32, 27)
		Me.valueBox4.TabIndex = 4
		'
		'valueBox3
		'
		Me.valueBox3.AcceptsReturn = True
		Me.valueBox3.BackColor = System.Drawing.SystemColors.Window
		Me.valueBox3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.valueBox3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.valueBox3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valueBox3.Location = New System.Drawing.Point(202, 183)
		Me.valueBox3.MaxLength = 0
		Me.valueBox3.Name = "valueBox3"
		Me.valueBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valueBox3.Size = New System.Drawing.Size(32, 27)
		Me.valueBox3.TabIndex = 3
		'
		'valueBox2
		'
		Me.valueBox2.AcceptsReturn = True
		Me.valueBox2.BackColor = System.Drawing.SystemColors.Window
		Me.valueBox2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.valueBox2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.valueBox2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valueBox2.Location = New System.Drawing.Point(202, 143)
		Me.valueBox2.MaxLength = 0
		Me.valueBox2.Name = "valueBox2"
		Me.valueBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valueBox2.Size = New System.Drawing.Size(32, 27)
		Me.valueBox2.TabIndex = 2
		'
		'valueBox1
		'
		Me.valueBox1.AcceptsReturn = True
		Me.valueBox1.BackColor = System.Drawing.SystemColors.Window
		Me.valueBox1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.valueBox1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.valueBox1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valueBox1.Location = New System.Drawing.Point(202, 107)
		Me.valueBox1.MaxLength = 0
		Me.valueBox1.Name = "valueBox1"
		Me.valueBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valueBox1.Size = New System.Drawing.Size(32, 26)
		Me.valueBox1.TabIndex = 1
		'
		'valueBox0
		'
		Me.valueBox0.AcceptsReturn = True
		Me.valueBox0.BackColor = System.Drawing.SystemColors.Window
		Me.valueBox0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.valueBox0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.valueBox0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valueBox0.Location = New System.Drawing.Point(202, 73)
		Me.valueBox0.MaxLength = 0
		Me.valueBox0.Name = "valueBox0"
		Me.valueBox0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valueBox0.Size = New System.Drawing.Size(32, 27)
		Me.valueBox0.TabIndex = 0
		'
		'descriptionLabel
		'
		Me.descriptionLabel.BackColor = System.Drawing.SystemColors.Window
		Me.descriptionLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.descriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.descriptionLabel.ForeColor = System.Drawing.Color.Blue
		Me.descriptionLabel.Location = New System.Drawing.Point(2, 6)
		Me.descriptionLabel.Name = "descriptionLabel"
		Me.descriptionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.descriptionLabel.Size = New System.Drawing.Size(544, 54)
		Me.descriptionLabel.TabIndex = 24
		Me.descriptionLabel.Text = "Enter the mg of each pesticide present in your sample by volume. NSF testing can " & _
			"detect as little as 0.002 mg. The readings shown represent the combined toxic un" & _
			"its or contribution of each of the chemicals listed."
		'
		'rowLabel8
		'
		Me.rowLabel8.AutoSize = True
		Me.rowLabel8.BackColor = System.Drawing.SystemColors.Window
		Me.rowLabel8.Cursor = System.Windows.Forms.Cursors.Default
		Me.rowLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rowLabel8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rowLabel8.Location = New System.Drawing.Point(29, 455)
		Me.rowLabel8.Name = "rowLabel8"
		Me.rowLabel8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rowLabel8.Size = New System.Drawing.Size(236, 17)
		Me.rowLabel8.TabIndex = 23
		Me.rowLabel8.Text = "Photo Synthetic Pigmant Inhibitor"
		'
		'midRule2
		'
		Me.midRule2.BackColor = System.Drawing.SystemColors.WindowText
		Me.midRule2.Location = New System.Drawing.Point(6, 464)
		Me.midRule2.Name = "midRule2"
		Me.midRule2.Size = New System.Drawing.Size(19, 1)
		Me.midRule2.TabIndex = 25
		'
		'lowerRule2
		'
		Me.lowerRule2.BackColor = System.Drawing.SystemColors.WindowText
		Me.lowerRule2.Location = New System.Drawing.Point(6, 458)
		Me.lowerRule2.Name = "lowerRule2"
		Me.lowerRule2.Size = New System.Drawing.Size(19, 1)
		Me.lowerRule2.TabIndex = 26
		'
		'rowLabel7
		'
		Me.rowLabel7.AutoSize = True
		Me.rowLabel7.BackColor = System.Drawing.SystemColors.Window
		Me.rowLabel7.Cursor = System.Windows.Forms.Cursors.Default
		Me.rowLabel7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rowLabel7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rowLabel7.Location = New System.Drawing.Point(4, 420)
		Me.rowLabel7.Name = "rowLabel7"
		Me.rowLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rowLabel7.Size = New System.Drawing.Size(122, 17)
		Me.rowLabel7.TabIndex = 22
		Me.rowLabel7.Text = "Hydrogen Cyanide"
		'
		'rowLabel6
		'
		Me.rowLabel6.AutoSize = True
		Me.rowLabel6.BackColor = System.Drawing.SystemColors.Window
		Me.rowLabel6.Cursor = System.Windows.Forms.Cursors.Default
		Me.rowLabel6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rowLabel6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rowLabel6.Location = New System.Drawing.Point(5, 378)
		Me.rowLabel6.Name = "rowLabel6"
		Me.rowLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rowLabel6.Size = New System.Drawing.Size(112, 17)
		Me.rowLabel6.TabIndex = 21
		Me.rowLabel6.Text = "Aquazine Arsenic"
		'
		'rowLabel5
		'
		Me.rowLabel5.AutoSize = True
		Me.rowLabel5.BackColor = System.Drawing.SystemColors.Window
		Me.rowLabel5.Cursor = System.Windows.Forms.Cursors.Default
		Me.rowLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rowLabel5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rowLabel5.Location = New System.Drawing.Point(60, 335)
		Me.rowLabel5.Name = "rowLabel5"
		Me.rowLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rowLabel5.Size = New System.Drawing.Size(96, 17)
		Me.rowLabel5.TabIndex = 20
		Me.rowLabel5.Text = "Some DDT's"
		'
		'unitLabel2
		'
		Me.unitLabel2.AutoSize = True
		Me.unitLabel2.BackColor = System.Drawing.SystemColors.Control
		Me.unitLabel2.Cursor = System.Windows.Forms.Cursors.Default
		Me.unitLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.unitLabel2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.unitLabel2.Location = New System.Drawing.Point(6, 334)
		Me.unitLabel2.Name = "unitLabel2"
		Me.unitLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.unitLabel2.Size = New System.Drawing.Size(29, 17)
		Me.unitLabel2.TabIndex = 19
		Me.unitLabel2.Text = "DDD"
		'
		'midRule1
		'
		Me.midRule1.BackColor = System.Drawing.SystemColors.Window
		Me.midRule1.Location = New System.Drawing.Point(34, 340)
		Me.midRule1.Name = "midRule1"
		Me.midRule1.Size = New System.Drawing.Size(19, 1)
		Me.midRule1.TabIndex = 27
		'
		'lowerRule1
		'
		Me.lowerRule1.BackColor = System.Drawing.SystemColors.Window
		Me.lowerRule1.Location = New System.Drawing.Point(34, 346)
		Me.lowerRule1.Name = "lowerRule1"
		Me.lowerRule1.Size = New System.Drawing.Size(19, 1)
		Me.lowerRule1.TabIndex = 28
		'
		'bottomRule2
		'
		Me.bottomRule2.BackColor = System.Drawing.SystemColors.WindowText
		Me.bottomRule2.Location = New System.Drawing.Point(24, 322)
		Me.bottomRule2.Name = "bottomRule2"
		Me.bottomRule2.Size = New System.Drawing.Size(1, 10)
		Me.bottomRule2.TabIndex = 29
		'
		'topRule5
		'
		Me.topRule5.BackColor = System.Drawing.SystemColors.WindowText
		Me.topRule5.Location = New System.Drawing.Point(6, 292)
		Me.topRule5.Name = "topRule5"
		Me.topRule5.Size = New System.Drawing.Size(14, 1)
		Me.topRule5.TabIndex = 30
		'
		'unitLabel1
		'
		Me.unitLabel1.AutoSize = True
		Me.unitLabel1.BackColor = System.Drawing.SystemColors.Window
		Me.unitLabel1.Cursor = System.Windows.Forms.Cursors.Default
		Me.unitLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.unitLabel1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.unitLabel1.Location = New System.Drawing.Point(20, 284)
		Me.unitLabel1.Name = "unitLabel1"
		Me.unitLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.unitLabel1.Size = New System.Drawing.Size(73, 17)
		Me.unitLabel1.TabIndex = 18
		Me.unitLabel1.Text = "Paraquaut"
		'
		'bottomRule1
		'
		Me.bottomRule1.BackColor = System.Drawing.SystemColors.WindowText
		Me.bottomRule1.Location = New System.Drawing.Point(25, 272)
		Me.bottomRule1.Name = "bottomRule1"
		Me.bottomRule1.Size = New System.Drawing.Size(1, 11)
		Me.bottomRule1.TabIndex = 31
		'
		'bottomRule0
		'
		Me.bottomRule0.BackColor = System.Drawing.SystemColors.WindowText
		Me.bottomRule0.Location = New System.Drawing.Point(26, 219)
		Me.bottomRule0.Name = "bottomRule0"
		Me.bottomRule0.Size = New System.Drawing.Size(0, 10)
		Me.bottomRule0.TabIndex = 32
		'
		'lowerRule0
		'
		Me.lowerRule0.BackColor = System.Drawing.SystemColors.Window
		Me.lowerRule0.Location = New System.Drawing.Point(41, 244)
		Me.lowerRule0.Name = "lowerRule0"
		Me.lowerRule0.Size = New System.Drawing.Size(18, 0)
		Me.lowerRule0.TabIndex = 33
		'
		'midRule0
		'
		Me.midRule0.BackColor = System.Drawing.SystemColors.Window
		Me.midRule0.Location = New System.Drawing.Point(41, 238)
		Me.midRule0.Name = "midRule0"
		Me.midRule0.Size = New System.Drawing.Size(19, 1)
		Me.midRule0.TabIndex = 34
		'
		'unitLabel0
		'
		Me.unitLabel0.AutoSize = True
		Me.unitLabel0.BackColor = System.Drawing.SystemColors.Control
		Me.unitLabel0.Cursor = System.Windows.Forms.Cursors.Default
		Me.unitLabel0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.unitLabel0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.unitLabel0.Location = New System.Drawing.Point(23, 231)
		Me.unitLabel0.Name = "unitLabel0"
		Me.unitLabel0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.unitLabel0.Size = New System.Drawing.Size(19, 17)
		Me.unitLabel0.TabIndex = 17
		Me.unitLabel0.Text = "S5W"
		'
		'rowLabel4
		'
		Me.rowLabel4.AutoSize = True
		Me.rowLabel4.BackColor = System.Drawing.SystemColors.Window
		Me.rowLabel4.Cursor = System.Windows.Forms.Cursors.Default
		Me.rowLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rowLabel4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rowLabel4.Location = New System.Drawing.Point(68, 229)
		Me.rowLabel4.Name = "rowLabel4"
		Me.rowLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rowLabel4.Size = New System.Drawing.Size(97, 17)
		Me.rowLabel4.TabIndex = 16
		Me.rowLabel4.Text = "Other Triazines"
		'
		'topRule4
		'
		Me.topRule4.BackColor = System.Drawing.SystemColors.WindowText
		Me.topRule4.Location = New System.Drawing.Point(8, 239)
		Me.topRule4.Name = "topRule4"
		Me.topRule4.Size = New System.Drawing.Size(14, 1)
		Me.topRule4.TabIndex = 35
		'
		'rowLabel3
		'
		Me.rowLabel3.AutoSize = True
		Me.rowLabel3.BackColor = System.Drawing.SystemColors.Window
		Me.rowLabel3.Cursor = System.Windows.Forms.Cursors.Default
		Me.rowLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rowLabel3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rowLabel3.Location = New System.Drawing.Point(24, 183)
		Me.rowLabel3.Name = "rowLabel3"
		Me.rowLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rowLabel3.Size = New System.Drawing.Size(68, 17)
		Me.rowLabel3.TabIndex = 15
		Me.rowLabel3.Text = "AtraZine"
		'
		'topRule3
		'
		Me.topRule3.BackColor = System.Drawing.SystemColors.WindowText
		Me.topRule3.Location = New System.Drawing.Point(8, 191)
		Me.topRule3.Name = "topRule3"
		Me.topRule3.Size = New System.Drawing.Size(14, 1)
		Me.topRule3.TabIndex = 36
		'
		'rowLabel2
		'
		Me.rowLabel2.AutoSize = True
		Me.rowLabel2.BackColor = System.Drawing.SystemColors.Window
		Me.rowLabel2.Cursor = System.Windows.Forms.Cursors.Default
		Me.rowLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rowLabel2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rowLabel2.Location = New System.Drawing.Point(26, 143)
		Me.rowLabel2.Name = "rowLabel2"
		Me.rowLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rowLabel2.Size = New System.Drawing.Size(97, 17)
		Me.rowLabel2.TabIndex = 14
		Me.rowLabel2.Text = "Other Triazines"
		'
		'topRule2
		'
		Me.topRule2.BackColor = System.Drawing.SystemColors.WindowText
		Me.topRule2.Location = New System.Drawing.Point(10, 151)
		Me.topRule2.Name = "topRule2"
		Me.topRule2.Size = New System.Drawing.Size(14, 2)
		Me.topRule2.TabIndex = 37
		'
		'rowLabel1
		'
		Me.rowLabel1.AutoSize = True
		Me.rowLabel1.BackColor = System.Drawing.SystemColors.Window
		Me.rowLabel1.Cursor = System.Windows.Forms.Cursors.Default
		Me.rowLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rowLabel1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rowLabel1.Location = New System.Drawing.Point(26, 108)
		Me.rowLabel1.Name = "rowLabel1"
		Me.rowLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rowLabel1.Size = New System.Drawing.Size(95, 17)
		Me.rowLabel1.TabIndex = 13
		Me.rowLabel1.Text = "Other Ureas"
		'
		'topRule1
		'
		Me.topRule1.BackColor = System.Drawing.SystemColors.WindowText
		Me.topRule1.Location = New System.Drawing.Point(11, 116)
		Me.topRule1.Name = "topRule1"
		Me.topRule1.Size = New System.Drawing.Size(14, 1)
		Me.topRule1.TabIndex = 38
		'
		'rowLabel0
		'
		Me.rowLabel0.AutoSize = True
		Me.rowLabel0.BackColor = System.Drawing.SystemColors.Window
		Me.rowLabel0.Cursor = System.Windows.Forms.Cursors.Default
		Me.rowLabel0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rowLabel0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rowLabel0.Location = New System.Drawing.Point(29, 73)
		Me.rowLabel0.Name = "rowLabel0"
		Me.rowLabel0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rowLabel0.Size = New System.Drawing.Size(98, 17)
		Me.rowLabel0.TabIndex = 12
		Me.rowLabel0.Text = "Ethylene Urea"
		'
		'topRule0
		'
		Me.topRule0.BackColor = System.Drawing.SystemColors.WindowText
		Me.topRule0.Location = New System.Drawing.Point(13, 80)
		Me.topRule0.Name = "topRule0"
		Me.topRule0.Size = New System.Drawing.Size(13, 1)
		Me.topRule0.TabIndex = 39
		'
		'TotalsForm
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(559, 491)
		Me.Controls.Add(Me.CalculateButton)
		Me.Controls.Add(Me.valueBox9)
		Me.Controls.Add(Me.valueBox8)
		Me.Controls.Add(Me.valueBox7)
		Me.Controls.Add(Me.valueBox6)
		Me.Controls.Add(Me.valueBox5)
		Me.Controls.Add(Me.valueBox4)
		Me.Controls.Add(Me.valueBox3)
		Me.Controls.Add(Me.valueBox2)
		Me.Controls.Add(Me.valueBox1)
		Me.Controls.Add(Me.valueBox0)
		Me.Controls.Add(Me.descriptionLabel)
		Me.Controls.Add(Me.rowLabel8)
		Me.Controls.Add(Me.midRule2)
		Me.Controls.Add(Me.lowerRule2)
		Me.Controls.Add(Me.rowLabel7)
		Me.Controls.Add(Me.rowLabel6)
		Me.Controls.Add(Me.rowLabel5)
		Me.Controls.Add(Me.unitLabel2)
		Me.Controls.Add(Me.midRule1)
		Me.Controls.Add(Me.lowerRule1)
		Me.Controls.Add(Me.bottomRule2)
		Me.Controls.Add(Me.topRule5)
		Me.Controls.Add(Me.unitLabel1)
		Me.Controls.Add(Me.bottomRule1)
		Me.Controls.Add(Me.bottomRule0)
		Me.Controls.Add(Me.lowerRule0)
		Me.Controls.Add(Me.midRule0)
		Me.Controls.Add(Me.unitLabel0)
		Me.Controls.Add(Me.rowLabel4)
		Me.Controls.Add(Me.topRule4)
		Me.Controls.Add(Me.rowLabel3)
		Me.Controls.Add(Me.topRule3)
		Me.Controls.Add(Me.rowLabel2)
		Me.Controls.Add(Me.topRule2)
		Me.Controls.Add(Me.rowLabel1)
		Me.Controls.Add(Me.topRule1)
		Me.Controls.Add(Me.rowLabel0)
		Me.Controls.Add(Me.topRule0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(5, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "TotalsForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Synthetic Pesticides (Toxic Units)"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Public HelpToolTip As System.Windows.Forms.ToolTip
	Public WithEvents CalculateButton As System.Windows.Forms.Button
	Public WithEvents valueBox9 As System.Windows.Forms.TextBox
	Public WithEvents valueBox8 As System.Windows.Forms.TextBox
	Public WithEvents valueBox7 As System.Windows.Forms.TextBox
	Public WithEvents valueBox6 As System.Windows.Forms.TextBox
	Public WithEvents valueBox5 As System.Windows.Forms.TextBox
	Public WithEvents valueBox4 As System.Windows.Forms.TextBox
	Public WithEvents valueBox3 As System.Windows.Forms.TextBox
	Public WithEvents valueBox2 As System.Windows.Forms.TextBox
	Public WithEvents valueBox1 As System.Windows.Forms.TextBox
	Public WithEvents valueBox0 As System.Windows.Forms.TextBox
	Public WithEvents descriptionLabel As System.Windows.Forms.Label
	Public WithEvents rowLabel8 As System.Windows.Forms.Label
	Public WithEvents midRule2 As System.Windows.Forms.Label
	Public WithEvents lowerRule2 As System.Windows.Forms.Label
	Public WithEvents rowLabel7 As System.Windows.Forms.Label
	Public WithEvents rowLabel6 As System.Windows.Forms.Label
	Public WithEvents rowLabel5 As System.Windows.Forms.Label
	Public WithEvents unitLabel2 As System.Windows.Forms.Label
	Public WithEvents midRule1 As System.Windows.Forms.Label
	Public WithEvents lowerRule1 As System.Windows.Forms.Label
	Public WithEvents bottomRule2 As System.Windows.Forms.Label
	Public WithEvents topRule5 As System.Windows.Forms.Label
	Public WithEvents unitLabel1 As System.Windows.Forms.Label
	Public WithEvents bottomRule1 As System.Windows.Forms.Label
	Public WithEvents bottomRule0 As System.Windows.Forms.Label
	Public WithEvents lowerRule0 As System.Windows.Forms.Label
	Public WithEvents midRule0 As System.Windows.Forms.Label
	Public WithEvents unitLabel0 As System.Windows.Forms.Label
	Public WithEvents rowLabel4 As System.Windows.Forms.Label
	Public WithEvents topRule4 As System.Windows.Forms.Label
	Public WithEvents rowLabel3 As System.Windows.Forms.Label
	Public WithEvents topRule3 As System.Windows.Forms.Label
	Public WithEvents rowLabel2 As System.Windows.Forms.Label
	Public WithEvents topRule2 As System.Windows.Forms.Label
	Public WithEvents rowLabel1 As System.Windows.Forms.Label
	Public WithEvents topRule1 As System.Windows.Forms.Label
	Public WithEvents rowLabel0 As System.Windows.Forms.Label
	Public WithEvents topRule0 As System.Windows.Forms.Label
#End Region
End Class
