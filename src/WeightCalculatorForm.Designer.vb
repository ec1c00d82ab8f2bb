Option Strict Off
Option Explicit On
Partial Friend NotInheritable Class WeightCalculatorForm
    Inherits System.Windows.Forms.Form
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
	Public HintProvider As System.Windows.Forms.ToolTip
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents FirstInput As System.Windows.Forms.TextBox
	Public WithEvents SecondInput As System.Windows.Forms.TextBox
	Public WithEvents FourthInput As System.Windows.Forms.TextBox
	Public WithEvents FifthInput As System.Windows.Forms.TextBox
	Public WithEvents ThirdInput As System.Windows.Forms.TextBox
	Public WithEvents TitleLabel As System.Windows.Forms.Label
	Public WithEvents FirstCaption As System.Windows.Forms.Label
	Public WithEvents SecondCaption As System.Windows.Forms.Label
	Public WithEvents Separator1 As System.Windows.Forms.Label
	Public WithEvents Separator2 As System.Windows.Forms.Label
	Public WithEvents Separator3 As System.Windows.Forms.Label
	Public WithEvents ThirdCaption As System.Windows.Forms.Label
	Public WithEvents FourthCaption As System.Windows.Forms.Label
	Public WithEvents FifthCaption As System.Windows.Forms.Label
	Public WithEvents Separator4 As System.Windows.Forms.Label
	Public WithEvents Separator5 As System.Windows.Forms.Label
	Public WithEvents Separator6 As System.Windows.Forms.Label
	Public WithEvents ResultCaption As System.Windows.Forms.Label
	Public WithEvents Separator7 As System.Windows.Forms.Label
	Public WithEvents Separator8 As System.Windows.Forms.Label
	Public WithEvents Separator9 As System.Windows.Forms.Label
	Public WithEvents ResultLabel As System.Windows.Forms.Label
	Public WithEvents UnitCaption As System.Windows.Forms.Label
	Public WithEvents Separator10 As System.Windows.Forms.Label
	Public WithEvents Separator11 As System.Windows.Forms.Label
	Public WithEvents Separator12 As System.Windows.Forms.Label
	Public WithEvents SixthCaption As System.Windows.Forms.Label
	Public WithEvents Separator13 As System.Windows.Forms.Label
	Public WithEvents Separator14 As System.Windows.Forms.Label
	Public WithEvents Separator15 As System.Windows.Forms.Label
	Public WithEvents Separator16 As System.Windows.Forms.Label
	Public WithEvents SeventhCaption As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WeightCalculatorForm))
        Me.HintProvider = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command1 = New System.Windows.Forms.Button()
        Me.FirstInput = New System.Windows.Forms.TextBox()
        Me.SecondInput = New System.Windows.Forms.TextBox()
        Me.FourthInput = New System.Windows.Forms.TextBox()
        Me.FifthInput = New System.Windows.Forms.TextBox()
        Me.ThirdInput = New System.Windows.Forms.TextBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.FirstCaption = New System.Windows.Forms.Label()
        Me.SecondCaption = New System.Windows.Forms.Label()
        Me.Separator1 = New System.Windows.Forms.Label()
        Me.Separator2 = New System.Windows.Forms.Label()
        Me.Separator3 = New System.Windows.Forms.Label()
        Me.ThirdCaption = New System.Windows.Forms.Label()
        Me.FourthCaption = New System.Windows.Forms.Label()
        Me.FifthCaption = New System.Windows.Forms.Label()
        Me.Separator4 = New System.Windows.Forms.Label()
        Me.Separator5 = New System.Windows.Forms.Label()
        Me.Separator6 = New System.Windows.Forms.Label()
        Me.ResultCaption = New System.Windows.Forms.Label()
        Me.Separator7 = New System.Windows.Forms.Label()
        Me.Separator8 = New System.Windows.Forms.Label()
        Me.Separator9 = New System.Windows.Forms.Label()
        Me.ResultLabel = New System.Windows.Forms.Label()
        Me.UnitCaption = New System.Windows.Forms.Label()
        Me.Separator10 = New System.Windows.Forms.Label()
        Me.Separator11 = New System.Windows.Forms.Label()
        Me.Separator12 = New System.Windows.Forms.Label()
        Me.SixthCaption = New System.Windows.Forms.Label()
        Me.Separator13 = New System.Windows.Forms.Label()
        Me.Separator14 = New System.Windows.Forms.Label()
        Me.Separator15 = New System.Windows.Forms.Label()
        Me.Separator16 = New System.Windows.Forms.Label()
        Me.SeventhCaption = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(358, 287)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(97, 45)
        Me.Command1.TabIndex = 5
        Me.Command1.Text = "Выход"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'FirstInput
        '
        Me.FirstInput.AcceptsReturn = True
        Me.FirstInput.BackColor = System.Drawing.SystemColors.Window
        Me.FirstInput.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FirstInput.Font = New System.Drawing.Font("Times New Roman", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FirstInput.Location = New System.Drawing.Point(208, 87)
        Me.FirstInput.MaxLength = 0
        Me.FirstInput.Name = "_comp_con_28"
        Me.FirstInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstInput.Size = New System.Drawing.Size(32, 26)
        Me.FirstInput.TabIndex = 0
        '
        'SecondInput
        '
        Me.SecondInput.AcceptsReturn = True
        Me.SecondInput.BackColor = System.Drawing.SystemColors.Window
        Me.SecondInput.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SecondInput.Font = New System.Drawing.Font("Times New Roman", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SecondInput.Location = New System.Drawing.Point(208, 158)
        Me.SecondInput.MaxLength = 0
        Me.SecondInput.Name = "_comp_con_29"
        Me.SecondInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondInput.Size = New System.Drawing.Size(32, 25)
        Me.SecondInput.TabIndex = 1
        '
        'FourthInput
        '
        Me.FourthInput.AcceptsReturn = True
        Me.FourthInput.BackColor = System.Drawing.SystemColors.Window
        Me.FourthInput.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FourthInput.Font = New System.Drawing.Font("Times New Roman", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FourthInput.Location = New System.Drawing.Point(208, 255)
        Me.FourthInput.MaxLength = 0
        Me.FourthInput.Name = "_comp_con_30"
        Me.FourthInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FourthInput.Size = New System.Drawing.Size(32, 26)
        Me.FourthInput.TabIndex = 3
        '
        'FifthInput
        '
        Me.FifthInput.AcceptsReturn = True
        Me.FifthInput.BackColor = System.Drawing.SystemColors.Window
        Me.FifthInput.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FifthInput.Font = New System.Drawing.Font("Times New Roman", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FifthInput.Location = New System.Drawing.Point(208, 300)
        Me.FifthInput.MaxLength = 0
        Me.FifthInput.Name = "_comp_con_31"
        Me.FifthInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FifthInput.Size = New System.Drawing.Size(32, 26)
        Me.FifthInput.TabIndex = 4
        '
        'ThirdInput
        '
        Me.ThirdInput.AcceptsReturn = True
        Me.ThirdInput.BackColor = System.Drawing.SystemColors.Window
        Me.ThirdInput.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ThirdInput.Font = New System.Drawing.Font("Times New Roman", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ThirdInput.Location = New System.Drawing.Point(208, 209)
        Me.ThirdInput.MaxLength = 0
        Me.ThirdInput.Name = "_comp_con_35"
        Me.ThirdInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThirdInput.Size = New System.Drawing.Size(32, 26)
        Me.ThirdInput.TabIndex = 2
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.SystemColors.Window
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TitleLabel.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Blue
        Me.TitleLabel.Location = New System.Drawing.Point(6, 9)
        Me.TitleLabel.Name = "Label5"
        Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleLabel.Size = New System.Drawing.Size(440, 51)
        Me.TitleLabel.TabIndex = 17
        Me.TitleLabel.Text = "ФОО"
        '
        'FirstCaption
        '
        Me.FirstCaption.BackColor = System.Drawing.SystemColors.Window
        Me.FirstCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.FirstCaption.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstCaption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FirstCaption.Location = New System.Drawing.Point(71, 68)
        Me.FirstCaption.Name = "_Label1_37"
        Me.FirstCaption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstCaption.Size = New System.Drawing.Size(21, 18)
        Me.FirstCaption.TabIndex = 16
        Me.FirstCaption.Text = "O"
        '
        'SecondCaption
        '
        Me.SecondCaption.BackColor = System.Drawing.SystemColors.Window
        Me.SecondCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.SecondCaption.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondCaption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SecondCaption.Location = New System.Drawing.Point(71, 100)
        Me.SecondCaption.Name = "_Label1_38"
        Me.SecondCaption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondCaption.Size = New System.Drawing.Size(21, 22)
        Me.SecondCaption.TabIndex = 15
        Me.SecondCaption.Text = "S"
        '
        'Separator1
        '
        Me.Separator1.BackColor = System.Drawing.SystemColors.Window
        Me.Separator1.Location = New System.Drawing.Point(74, 84)
        Me.Separator1.Name = "_Line38_2"
        Me.Separator1.Size = New System.Drawing.Size(2, 13)
        Me.Separator1.TabIndex = 18
        '
        'Separator2
        '
        Me.Separator2.BackColor = System.Drawing.SystemColors.Window
        Me.Separator2.Location = New System.Drawing.Point(89, 106)
        Me.Separator2.Name = "_Line40_2"
        Me.Separator2.Size = New System.Drawing.Size(13, 1)
        Me.Separator2.TabIndex = 19
        '
        'Separator3
        '
        Me.Separator3.BackColor = System.Drawing.SystemColors.Window
        Me.Separator3.Location = New System.Drawing.Point(59, 106)
        Me.Separator3.Name = "_Line41_2"
        Me.Separator3.Size = New System.Drawing.Size(9, 1)
        Me.Separator3.TabIndex = 20
        '
        'ThirdCaption
        '
        Me.ThirdCaption.BackColor = System.Drawing.SystemColors.Window
        Me.ThirdCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.ThirdCaption.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdCaption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ThirdCaption.Location = New System.Drawing.Point(36, 97)
        Me.ThirdCaption.Name = "_Label1_39"
        Me.ThirdCaption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThirdCaption.Size = New System.Drawing.Size(20, 19)
        Me.ThirdCaption.TabIndex = 14
        Me.ThirdCaption.Text = "O"
        '
        'FourthCaption
        '
        Me.FourthCaption.BackColor = System.Drawing.SystemColors.Window
        Me.FourthCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.FourthCaption.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthCaption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FourthCaption.Location = New System.Drawing.Point(60, 137)
        Me.FourthCaption.Name = "_Label1_40"
        Me.FourthCaption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FourthCaption.Size = New System.Drawing.Size(20, 19)
        Me.FourthCaption.TabIndex = 13
        Me.FourthCaption.Text = "O"
        '
        'FifthCaption
        '
        Me.FifthCaption.BackColor = System.Drawing.SystemColors.Window
        Me.FifthCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.FifthCaption.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthCaption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FifthCaption.Location = New System.Drawing.Point(60, 169)
        Me.FifthCaption.Name = "_Label1_41"
        Me.FifthCaption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FifthCaption.Size = New System.Drawing.Size(20, 22)
        Me.FifthCaption.TabIndex = 12
        Me.FifthCaption.Text = "Mn"
        '
        'Separator4
        '
        Me.Separator4.BackColor = System.Drawing.SystemColors.Window
        Me.Separator4.Location = New System.Drawing.Point(64, 153)
        Me.Separator4.Name = "_Line38_3"
        Me.Separator4.Size = New System.Drawing.Size(1, 13)
        Me.Separator4.TabIndex = 21
        '
        'Separator5
        '
        Me.Separator5.BackColor = System.Drawing.SystemColors.Window
        Me.Separator5.Location = New System.Drawing.Point(78, 175)
        Me.Separator5.Name = "_Line40_3"
        Me.Separator5.Size = New System.Drawing.Size(13, 1)
        Me.Separator5.TabIndex = 22
        '
        'Separator6
        '
        Me.Separator6.BackColor = System.Drawing.SystemColors.Window
        Me.Separator6.Location = New System.Drawing.Point(43, 175)
        Me.Separator6.Name = "_Line41_3"
        Me.Separator6.Size = New System.Drawing.Size(9, 1)
        Me.Separator6.TabIndex = 23
        '
        'ResultCaption
        '
        Me.ResultCaption.BackColor = System.Drawing.SystemColors.Window
        Me.ResultCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultCaption.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultCaption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultCaption.Location = New System.Drawing.Point(50, 260)
        Me.ResultCaption.Name = "_Label1_43"
        Me.ResultCaption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultCaption.Size = New System.Drawing.Size(22, 23)
        Me.ResultCaption.TabIndex = 11
        Me.ResultCaption.Text = "Mn"
        '
        'Separator7
        '
        Me.Separator7.BackColor = System.Drawing.SystemColors.Window
        Me.Separator7.Location = New System.Drawing.Point(68, 270)
        Me.Separator7.Name = "_Line40_4"
        Me.Separator7.Size = New System.Drawing.Size(14, 1)
        Me.Separator7.TabIndex = 24
        '
        'Separator8
        '
        Me.Separator8.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator8.Location = New System.Drawing.Point(34, 268)
        Me.Separator8.Name = "_Line41_4"
        Me.Separator8.Size = New System.Drawing.Size(9, 0)
        Me.Separator8.TabIndex = 25
        '
        'Separator9
        '
        Me.Separator9.BackColor = System.Drawing.SystemColors.Window
        Me.Separator9.Location = New System.Drawing.Point(70, 265)
        Me.Separator9.Name = "_Line51_0"
        Me.Separator9.Size = New System.Drawing.Size(15, 1)
        Me.Separator9.TabIndex = 26
        '
        'ResultLabel
        '
        Me.ResultLabel.BackColor = System.Drawing.SystemColors.Window
        Me.ResultLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResultLabel.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultLabel.Location = New System.Drawing.Point(90, 257)
        Me.ResultLabel.Name = "_Label1_42"
        Me.ResultLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultLabel.Size = New System.Drawing.Size(58, 27)
        Me.ResultLabel.TabIndex = 10
        Me.ResultLabel.Text = "2 бал."
        '
        'UnitCaption
        '
        Me.UnitCaption.BackColor = System.Drawing.SystemColors.Window
        Me.UnitCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.UnitCaption.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitCaption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnitCaption.Location = New System.Drawing.Point(54, 303)
        Me.UnitCaption.Name = "_Label1_44"
        Me.UnitCaption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitCaption.Size = New System.Drawing.Size(20, 22)
        Me.UnitCaption.TabIndex = 9
        Me.UnitCaption.Text = "S"
        '
        'Separator10
        '
        Me.Separator10.BackColor = System.Drawing.SystemColors.Window
        Me.Separator10.Location = New System.Drawing.Point(71, 313)
        Me.Separator10.Name = "_Line40_5"
        Me.Separator10.Size = New System.Drawing.Size(13, 1)
        Me.Separator10.TabIndex = 27
        '
        'Separator11
        '
        Me.Separator11.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator11.Location = New System.Drawing.Point(36, 310)
        Me.Separator11.Name = "_Line41_5"
        Me.Separator11.Size = New System.Drawing.Size(8, 1)
        Me.Separator11.TabIndex = 28
        '
        'Separator12
        '
        Me.Separator12.BackColor = System.Drawing.SystemColors.Window
        Me.Separator12.Location = New System.Drawing.Point(73, 308)
        Me.Separator12.Name = "_Line51_1"
        Me.Separator12.Size = New System.Drawing.Size(12, 0)
        Me.Separator12.TabIndex = 29
        '
        'SixthCaption
        '
        Me.SixthCaption.BackColor = System.Drawing.SystemColors.Window
        Me.SixthCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.SixthCaption.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthCaption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SixthCaption.Location = New System.Drawing.Point(94, 303)
        Me.SixthCaption.Name = "_Label1_45"
        Me.SixthCaption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SixthCaption.Size = New System.Drawing.Size(25, 22)
        Me.SixthCaption.TabIndex = 8
        Me.SixthCaption.Text = "Mn"
        '
        'Separator13
        '
        Me.Separator13.BackColor = System.Drawing.SystemColors.Window
        Me.Separator13.Location = New System.Drawing.Point(71, 318)
        Me.Separator13.Name = "Line52"
        Me.Separator13.Size = New System.Drawing.Size(12, 1)
        Me.Separator13.TabIndex = 30
        '
        'Separator14
        '
        Me.Separator14.BackColor = System.Drawing.SystemColors.WindowText
        Me.Separator14.Location = New System.Drawing.Point(38, 226)
        Me.Separator14.Name = "_Line41_6"
        Me.Separator14.Size = New System.Drawing.Size(10, 2)
        Me.Separator14.TabIndex = 31
        '
        'Separator15
        '
        Me.Separator15.BackColor = System.Drawing.SystemColors.Window
        Me.Separator15.Location = New System.Drawing.Point(74, 226)
        Me.Separator15.Name = "_Line40_6"
        Me.Separator15.Size = New System.Drawing.Size(12, 2)
        Me.Separator15.TabIndex = 32
        '
        'Separator16
        '
        Me.Separator16.BackColor = System.Drawing.SystemColors.Window
        Me.Separator16.Location = New System.Drawing.Point(60, 204)
        Me.Separator16.Name = "_Line38_4"
        Me.Separator16.Size = New System.Drawing.Size(1, 14)
        Me.Separator16.TabIndex = 33
        '
        'SeventhCaption
        '
        Me.SeventhCaption.BackColor = System.Drawing.SystemColors.Window
        Me.SeventhCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.SeventhCaption.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhCaption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SeventhCaption.Location = New System.Drawing.Point(56, 220)
        Me.SeventhCaption.Name = "_Label1_49"
        Me.SeventhCaption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SeventhCaption.Size = New System.Drawing.Size(21, 22)
        Me.SeventhCaption.TabIndex = 7
        Me.SeventhCaption.Text = "Mn"
        '
        'WeightCalculatorForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(458, 352)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.FirstInput)
        Me.Controls.Add(Me.SecondInput)
        Me.Controls.Add(Me.FourthInput)
        Me.Controls.Add(Me.FifthInput)
        Me.Controls.Add(Me.ThirdInput)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.FirstCaption)
        Me.Controls.Add(Me.SecondCaption)
        Me.Controls.Add(Me.Separator1)
        Me.Controls.Add(Me.Separator2)
        Me.Controls.Add(Me.Separator3)
        Me.Controls.Add(Me.ThirdCaption)
        Me.Controls.Add(Me.FourthCaption)
        Me.Controls.Add(Me.FifthCaption)
        Me.Controls.Add(Me.Separator4)
        Me.Controls.Add(Me.Separator5)
        Me.Controls.Add(Me.Separator6)
        Me.Controls.Add(Me.ResultCaption)
        Me.Controls.Add(Me.Separator7)
        Me.Controls.Add(Me.Separator8)
        Me.Controls.Add(Me.Separator9)
        Me.Controls.Add(Me.ResultLabel)
        Me.Controls.Add(Me.UnitCaption)
        Me.Controls.Add(Me.Separator10)
        Me.Controls.Add(Me.Separator11)
        Me.Controls.Add(Me.Separator12)
        Me.Controls.Add(Me.SixthCaption)
        Me.Controls.Add(Me.Separator13)
        Me.Controls.Add(Me.Separator14)
        Me.Controls.Add(Me.Separator15)
        Me.Controls.Add(Me.Separator16)
        Me.Controls.Add(Me.SeventhCaption)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Vybor_element"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Отхамм"
        Me.ResumeLayout(False)

    End Sub
End Class
