Partial Class ConverterForm
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private components As System.ComponentModel.IContainer
#Region "Windows Form Designer generated code "
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConverterForm))
		Me.HintToolTip = New System.Windows.Forms.ToolTip(components)
		Me.CalculateButton = New System.Windows.Forms.Button
		Me.FourthInputBox = New System.Windows.Forms.TextBox
		Me.FirstInputBox = New System.Windows.Forms.TextBox
		Me.SecondInputBox = New System.Windows.Forms.TextBox
		Me.ThirdInputBox = New System.Windows.Forms.TextBox
		Me.TitleLabel = New System.Windows.Forms.Label
		Me.SeparatorLine13 = New System.Windows.Forms.Label
		Me.CaptionLabel11 = New System.Windows.Forms.Label
		Me.SeparatorLine14 = New System.Windows.Forms.Label
		Me.SeparatorLine15 = New System.Windows.Forms.Label
		Me.SeparatorLine16 = New System.Windows.Forms.Label
		Me.CaptionLabel10 = New System.Windows.Forms.Label
		Me.SeparatorLine17 = New System.Windows.Forms.Label
		Me.SeparatorLine18 = New System.Windows.Forms.Label
		Me.SeparatorLine19 = New System.Windows.Forms.Label
		Me.SeparatorLine20 = New System.Windows.Forms.Label
		Me.CaptionLabel9 = New System.Windows.Forms.Label
		Me.SeparatorLine21 = New System.Windows.Forms.Label
		Me.CaptionLabel8 = New System.Windows.Forms.Label
		Me.SeparatorLine22 = New System.Windows.Forms.Label
		Me.SeparatorLine23 = New System.Windows.Forms.Label
		Me.SeparatorLine24 = New System.Windows.Forms.Label
		Me.SeparatorLine25 = New System.Windows.Forms.Label
		Me.CaptionLabel7 = New System.Windows.Forms.Label
		Me.SeparatorLine26 = New System.Windows.Forms.Label
		Me.SeparatorLine27 = New System.Windows.Forms.Label
		Me.SeparatorLine28 = New System.Windows.Forms.Label
		Me.CaptionLabel6 = New System.Windows.Forms.Label
		Me.SeparatorLine29 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'CalculateButton
		'
		Me.CalculateButton.BackColor = System.Drawing.SystemColors.Control
		Me.CalculateButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.CalculateButton.Font = New System.Drawing.Font("Arial Cyr", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CalculateButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CalculateButton.Location = New System.Drawing.Point(406, 246)
		Me.CalculateButton.Name = "Command1"
		Me.CalculateButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CalculateButton.Size = New System.Drawing.Size(90, 40)
		Me.CalculateButton.TabIndex = 4
		Me.CalculateButton.Text = "Закрыть"
		Me.CalculateButton.UseVisualStyleBackColor = False
		'
		'FourthInputBox
		'
		Me.FourthInputBox.AcceptsReturn = True
		Me.FourthInputBox.BackColor = System.Drawing.SystemColors.Window
		Me.FourthInputBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FourthInputBox.Font = New System.Drawing.Font("Arial Cyr", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FourthInputBox.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FourthInputBox.Location = New System.Drawing.Point(221, 234)
		Me.FourthInputBox.MaxLength = 0
		Me.FourthInputBox.Name = "_comp_con_10"
		Me.FourthInputBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FourthInputBox.Size = New System.Drawing.Size(31, 24)
		Me.FourthInputBox.TabIndex = 3
		'
		'FirstInputBox
		'
		Me.FirstInputBox.AcceptsReturn = True
		Me.FirstInputBox.BackColor = System.Drawing.SystemColors.Window
		Me.FirstInputBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FirstInputBox.Font = New System.Drawing.Font("Arial Cyr", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FirstInputBox.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FirstInputBox.Location = New System.Drawing.Point(128, 77)
		Me.FirstInputBox.MaxLength = 0
		Me.FirstInputBox.Name = "_comp_con_9"
		Me.FirstInputBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FirstInputBox.Size = New System.Drawing.Size(31, 23)
		Me.FirstInputBox.TabIndex = 0
		'
		'SecondInputBox
		'
		Me.SecondInputBox.AcceptsReturn = True
		Me.SecondInputBox.BackColor = System.Drawing.SystemColors.Window
		Me.SecondInputBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SecondInputBox.Font = New System.Drawing.Font("Arial Cyr", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecondInputBox.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SecondInputBox.Location = New System.Drawing.Point(128, 124)
		Me.SecondInputBox.MaxLength = 0
		Me.SecondInputBox.Name = "_comp_con_11"
		Me.SecondInputBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SecondInputBox.Size = New System.Drawing.Size(31, 24)
		Me.SecondInputBox.TabIndex = 1
		'
		'ThirdInputBox
		'
		Me.ThirdInputBox.AcceptsReturn = True
		Me.ThirdInputBox.BackColor = System.Drawing.SystemColors.Window
		Me.ThirdInputBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ThirdInputBox.Font = New System.Drawing.Font("Arial Cyr", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ThirdInputBox.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ThirdInputBox.Location = New System.Drawing.Point(130, 167)
		Me.ThirdInputBox.MaxLength = 0
		Me.ThirdInputBox.Name = "_comp_con_12"
		Me.ThirdInputBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ThirdInputBox.Size = New System.Drawing.Size(32, 24)
		Me.ThirdInputBox.TabIndex = 2
		'
		'TitleLabel
		'
		Me.TitleLabel.BackColor = System.Drawing.SystemColors.Window
		Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.TitleLabel.Font = New System.Drawing.Font("Arial Cyr", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TitleLabel.ForeColor = System.Drawing.Color.Blue
		Me.TitleLabel.Location = New System.Drawing.Point(6, 4)
		Me.TitleLabel.Name = "Label5"
		Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TitleLabel.Size = New System.Drawing.Size(494, 65)
		Me.TitleLabel.TabIndex = 12
		Me.TitleLabel.Text = "  Калькулятор для определения стоимости Изделий из алюминиевого профиля.  Стоимос" & _
			"ть профиля следует учесть самостоятельно.  Если быстро увеличиваете или уменьшае" & _
			"те любое значение, то стоимость следует скорректировать самостоятельно."
		'
		'SeparatorLine13
		'
		Me.SeparatorLine13.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine13.Location = New System.Drawing.Point(36, 212)
		Me.SeparatorLine13.Name = "_Line2_2"
		Me.SeparatorLine13.Size = New System.Drawing.Size(2, 23)
		Me.SeparatorLine13.TabIndex = 13
		'
		'CaptionLabel11
		'
		Me.CaptionLabel11.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionLabel11.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionLabel11.Font = New System.Drawing.Font("Arial Cyr", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionLabel11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionLabel11.Location = New System.Drawing.Point(25, 234)
		Me.CaptionLabel11.Name = "_Label1_11"
		Me.CaptionLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionLabel11.Size = New System.Drawing.Size(33, 28)
		Me.CaptionLabel11.TabIndex = 11
		Me.CaptionLabel11.Text = "РАМА"
		'
		'SeparatorLine14
		'
		Me.SeparatorLine14.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine14.Location = New System.Drawing.Point(2, 240)
		Me.SeparatorLine14.Name = "_Line3_2"
		Me.SeparatorLine14.Size = New System.Drawing.Size(20, 1)
		Me.SeparatorLine14.TabIndex = 14
		'
		'SeparatorLine15
		'
		Me.SeparatorLine15.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine15.Location = New System.Drawing.Point(52, 238)
		Me.SeparatorLine15.Name = "Line23"
		Me.SeparatorLine15.Size = New System.Drawing.Size(20, 1)
		Me.SeparatorLine15.TabIndex = 15
		'
		'SeparatorLine16
		'
		Me.SeparatorLine16.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine16.Location = New System.Drawing.Point(52, 243)
		Me.SeparatorLine16.Name = "Line24"
		Me.SeparatorLine16.Size = New System.Drawing.Size(20, 2)
		Me.SeparatorLine16.TabIndex = 16
		'
		'CaptionLabel10
		'
		Me.CaptionLabel10.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionLabel10.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionLabel10.Font = New System.Drawing.Font("Arial Cyr", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionLabel10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionLabel10.Location = New System.Drawing.Point(158, 233)
		Me.CaptionLabel10.Name = "_Label1_12"
		Me.CaptionLabel10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionLabel10.Size = New System.Drawing.Size(34, 25)
		Me.CaptionLabel10.TabIndex = 10
		Me.CaptionLabel10.Text = "РАМА"
		'
		'SeparatorLine17
		'
		Me.SeparatorLine17.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine17.Location = New System.Drawing.Point(138, 240)
		Me.SeparatorLine17.Name = "Line25"
		Me.SeparatorLine17.Size = New System.Drawing.Size(14, 1)
		Me.SeparatorLine17.TabIndex = 17
		'
		'SeparatorLine18
		'
		Me.SeparatorLine18.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine18.Location = New System.Drawing.Point(168, 222)
		Me.SeparatorLine18.Name = "Line26"
		Me.SeparatorLine18.Size = New System.Drawing.Size(0, 10)
		Me.SeparatorLine18.TabIndex = 18
		'
		'SeparatorLine19
		'
		Me.SeparatorLine19.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine19.Location = New System.Drawing.Point(188, 242)
		Me.SeparatorLine19.Name = "Line27"
		Me.SeparatorLine19.Size = New System.Drawing.Size(20, 1)
		Me.SeparatorLine19.TabIndex = 19
		'
		'SeparatorLine20
		'
		Me.SeparatorLine20.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine20.Location = New System.Drawing.Point(168, 253)
		Me.SeparatorLine20.Name = "Line28"
		Me.SeparatorLine20.Size = New System.Drawing.Size(0, 20)
		Me.SeparatorLine20.TabIndex = 20
		'
		'CaptionLabel9
		'
		Me.CaptionLabel9.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionLabel9.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionLabel9.Font = New System.Drawing.Font("Arial Cyr", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionLabel9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionLabel9.Location = New System.Drawing.Point(86, 233)
		Me.CaptionLabel9.Name = "Label8"
		Me.CaptionLabel9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionLabel9.Size = New System.Drawing.Size(40, 28)
		Me.CaptionLabel9.TabIndex = 9
		Me.CaptionLabel9.Text = "ИТОГ"
		'
		'SeparatorLine21
		'
		Me.SeparatorLine21.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine21.Location = New System.Drawing.Point(48, 67)
		Me.SeparatorLine21.Name = "_Line2_1"
		Me.SeparatorLine21.Size = New System.Drawing.Size(0, 10)
		Me.SeparatorLine21.TabIndex = 21
		'
		'CaptionLabel8
		'
		Me.CaptionLabel8.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionLabel8.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionLabel8.Font = New System.Drawing.Font("Arial Cyr", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionLabel8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionLabel8.Location = New System.Drawing.Point(38, 77)
		Me.CaptionLabel8.Name = "_Label1_10"
		Me.CaptionLabel8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionLabel8.Size = New System.Drawing.Size(54, 31)
		Me.CaptionLabel8.TabIndex = 8
		Me.CaptionLabel8.Text = "ШИРИНА"
		'
		'SeparatorLine22
		'
		Me.SeparatorLine22.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine22.Location = New System.Drawing.Point(6, 84)
		Me.SeparatorLine22.Name = "_Line3_1"
		Me.SeparatorLine22.Size = New System.Drawing.Size(14, 1)
		Me.SeparatorLine22.TabIndex = 22
		'
		'SeparatorLine23
		'
		Me.SeparatorLine23.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine23.Location = New System.Drawing.Point(78, 87)
		Me.SeparatorLine23.Name = "Line21"
		Me.SeparatorLine23.Size = New System.Drawing.Size(10, 0)
		Me.SeparatorLine23.TabIndex = 23
		'
		'SeparatorLine24
		'
		Me.SeparatorLine24.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine24.Location = New System.Drawing.Point(78, 77)
		Me.SeparatorLine24.Name = "Line22"
		Me.SeparatorLine24.Size = New System.Drawing.Size(10, 1)
		Me.SeparatorLine24.TabIndex = 24
		'
		'SeparatorLine25
		'
		Me.SeparatorLine25.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine25.Location = New System.Drawing.Point(8, 130)
		Me.SeparatorLine25.Name = "_Line29_0"
		Me.SeparatorLine25.Size = New System.Drawing.Size(18, 1)
		Me.SeparatorLine25.TabIndex = 25
		'
		'CaptionLabel7
		'
		Me.CaptionLabel7.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionLabel7.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionLabel7.Font = New System.Drawing.Font("Arial Cyr", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionLabel7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionLabel7.Location = New System.Drawing.Point(28, 124)
		Me.CaptionLabel7.Name = "_Label1_13"
		Me.CaptionLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionLabel7.Size = New System.Drawing.Size(44, 28)
		Me.CaptionLabel7.TabIndex = 7
		Me.CaptionLabel7.Text = "ШИРИНА"
		'
		'SeparatorLine26
		'
		Me.SeparatorLine26.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine26.Location = New System.Drawing.Point(75, 129)
		Me.SeparatorLine26.Name = "_Line30_0"
		Me.SeparatorLine26.Size = New System.Drawing.Size(20, 1)
		Me.SeparatorLine26.TabIndex = 26
		'
		'SeparatorLine27
		'
		Me.SeparatorLine27.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine27.Location = New System.Drawing.Point(75, 135)
		Me.SeparatorLine27.Name = "_Line31_0"
		Me.SeparatorLine27.Size = New System.Drawing.Size(20, 1)
		Me.SeparatorLine27.TabIndex = 27
		'
		'SeparatorLine28
		'
		Me.SeparatorLine28.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine28.Location = New System.Drawing.Point(78, 173)
		Me.SeparatorLine28.Name = "_Line31_1"
		Me.SeparatorLine28.Size = New System.Drawing.Size(20, 1)
		Me.SeparatorLine28.TabIndex = 28
		'
		'CaptionLabel6
		'
		Me.CaptionLabel6.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionLabel6.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionLabel6.Font = New System.Drawing.Font("Arial Cyr", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionLabel6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionLabel6.Location = New System.Drawing.Point(30, 167)
		Me.CaptionLabel6.Name = "_Label1_14"
		Me.CaptionLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionLabel6.Size = New System.Drawing.Size(48, 24)
		Me.CaptionLabel6.TabIndex = 6
		Me.CaptionLabel6.Text = "ВЫСОТА"
		'
		'SeparatorLine29
		'
		Me.SeparatorLine29.BackColor = System.Drawing.SystemColors.WindowText
		Me.SeparatorLine29.Location = New System.Drawing.Point(8, 173)
		Me.SeparatorLine29.Name = "_Line29_1"
		Me.SeparatorLine29.Size = New System.Drawing.Size(22, 1)
		Me.SeparatorLine29.TabIndex = 29
		'
		'ConverterForm
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(507, 307)
		Me.Controls.Add(Me.CalculateButton)
		Me.Controls.Add(Me.FourthInputBox)
		Me.Controls.Add(Me.FirstInputBox)
		Me.Controls.Add(Me.SecondInputBox)
		Me.Controls.Add(Me.ThirdInputBox)
		Me.Controls.Add(Me.TitleLabel)
		Me.Controls.Add(Me.SeparatorLine13)
		Me.Controls.Add(Me.CaptionLabel11)
		Me.Controls.Add(Me.SeparatorLine14)
		Me.Controls.Add(Me.SeparatorLine15)
		Me.Controls.Add(Me.SeparatorLine16)
		Me.Controls.Add(Me.CaptionLabel10)
		Me.Controls.Add(Me.SeparatorLine17)
		Me.Controls.Add(Me.SeparatorLine18)
		Me.Controls.Add(Me.SeparatorLine19)
		Me.Controls.Add(Me.SeparatorLine20)
		Me.Controls.Add(Me.CaptionLabel9)
		Me.Controls.Add(Me.SeparatorLine21)
		Me.Controls.Add(Me.CaptionLabel8)
		Me.Controls.Add(Me.SeparatorLine22)
		Me.Controls.Add(Me.SeparatorLine23)
		Me.Controls.Add(Me.SeparatorLine24)
		Me.Controls.Add(Me.SeparatorLine25)
		Me.Controls.Add(Me.CaptionLabel7)
		Me.Controls.Add(Me.SeparatorLine26)
		Me.Controls.Add(Me.SeparatorLine27)
		Me.Controls.Add(Me.SeparatorLine28)
		Me.Controls.Add(Me.CaptionLabel6)
		Me.Controls.Add(Me.SeparatorLine29)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial Cyr", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("Form6.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 28)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form6"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Калькулятор алюминиевых профилей"
		Me.ResumeLayout(False)

	End Sub
	Public HintToolTip As System.Windows.Forms.ToolTip
	Public WithEvents CalculateButton As System.Windows.Forms.Button
	Public WithEvents FourthInputBox As System.Windows.Forms.TextBox
	Public WithEvents FirstInputBox As System.Windows.Forms.TextBox
	Public WithEvents SecondInputBox As System.Windows.Forms.TextBox
	Public WithEvents ThirdInputBox As System.Windows.Forms.TextBox
	Public WithEvents TitleLabel As System.Windows.Forms.Label
	Public WithEvents SeparatorLine13 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel11 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine14 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine15 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine16 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel10 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine17 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine18 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine19 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine20 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel9 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine21 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel8 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine22 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine23 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine24 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine25 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel7 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine26 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine27 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine28 As System.Windows.Forms.Label
	Public WithEvents CaptionLabel6 As System.Windows.Forms.Label
	Public WithEvents SeparatorLine29 As System.Windows.Forms.Label
#End Region 
End Class
