Option Strict Off
Option Explicit On
Partial Class CalculatorForm5
#Region "Windows Form Designer generated code "
	Inherits System.Windows.Forms.Form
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents ComputeButton As System.Windows.Forms.Button
	Public WithEvents AmountBox7 As System.Windows.Forms.TextBox
	Public WithEvents AmountBox6 As System.Windows.Forms.TextBox
	Public WithEvents AmountBox5 As System.Windows.Forms.TextBox
	Public WithEvents AmountBox4 As System.Windows.Forms.TextBox
	Public WithEvents AmountBox3 As System.Windows.Forms.TextBox
	Public WithEvents AmountBox2 As System.Windows.Forms.TextBox
	Public WithEvents AmountBox1 As System.Windows.Forms.TextBox
	Public WithEvents HeaderLabel As System.Windows.Forms.Label
	Public WithEvents DividerFiveThree As System.Windows.Forms.Label
	Public WithEvents DividerOneFour As System.Windows.Forms.Label
	Public WithEvents CaptionFour As System.Windows.Forms.Label
	Public WithEvents DividerFiveTwo As System.Windows.Forms.Label
	Public WithEvents DividerOneThree As System.Windows.Forms.Label
	Public WithEvents CaptionThree As System.Windows.Forms.Label
	Public WithEvents DividerFiveOne As System.Windows.Forms.Label
	Public WithEvents DividerOneTwo As System.Windows.Forms.Label
	Public WithEvents CaptionTwo As System.Windows.Forms.Label
	Public WithEvents DividerFiveZero As System.Windows.Forms.Label
	Public WithEvents DividerOneZero As System.Windows.Forms.Label
	Public WithEvents CaptionZero As System.Windows.Forms.Label
	Public WithEvents DividerOneOne As System.Windows.Forms.Label
	Public WithEvents CaptionOne As System.Windows.Forms.Label
	Public WithEvents SubCaptionOne As System.Windows.Forms.Label
	Public WithEvents DividerOneFive As System.Windows.Forms.Label
	Public WithEvents DividerTwoOne As System.Windows.Forms.Label
	Public WithEvents CaptionFive As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalculatorForm5))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.ComputeButton = New System.Windows.Forms.Button
		Me.AmountBox7 = New System.Windows.Forms.TextBox
		Me.AmountBox6 = New System.Windows.Forms.TextBox
		Me.AmountBox5 = New System.Windows.Forms.TextBox
		Me.AmountBox4 = New System.Windows.Forms.TextBox
		Me.AmountBox3 = New System.Windows.Forms.TextBox
		Me.AmountBox2 = New System.Windows.Forms.TextBox
		Me.AmountBox1 = New System.Windows.Forms.TextBox
		Me.HeaderLabel = New System.Windows.Forms.Label
		Me.DividerFiveThree = New System.Windows.Forms.Label
		Me.DividerOneFour = New System.Windows.Forms.Label
		Me.CaptionFour = New System.Windows.Forms.Label
		Me.DividerFiveTwo = New System.Windows.Forms.Label
		Me.DividerOneThree = New System.Windows.Forms.Label
		Me.CaptionThree = New System.Windows.Forms.Label
		Me.DividerFiveOne = New System.Windows.Forms.Label
		Me.DividerOneTwo = New System.Windows.Forms.Label
		Me.CaptionTwo = New System.Windows.Forms.Label
		Me.DividerFiveZero = New System.Windows.Forms.Label
		Me.DividerOneZero = New System.Windows.Forms.Label
		Me.CaptionZero = New System.Windows.Forms.Label
		Me.DividerOneOne = New System.Windows.Forms.Label
		Me.CaptionOne = New System.Windows.Forms.Label
		Me.SubCaptionOne = New System.Windows.Forms.Label
		Me.DividerOneFive = New System.Windows.Forms.Label
		Me.DividerTwoOne = New System.Windows.Forms.Label
		Me.CaptionFive = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'ComputeButton
		'
		Me.ComputeButton.BackColor = System.Drawing.SystemColors.Control
		Me.ComputeButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComputeButton.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComputeButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ComputeButton.Location = New System.Drawing.Point(410, 325)
		Me.ComputeButton.Name = "Command1"
		Me.ComputeButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComputeButton.Size = New System.Drawing.Size(98, 41)
		Me.ComputeButton.TabIndex = 7
		Me.ComputeButton.Text = "Ok"
		Me.ComputeButton.UseVisualStyleBackColor = False
		'
		'AmountBox7
		'
		Me.AmountBox7.AcceptsReturn = True
		Me.AmountBox7.BackColor = System.Drawing.SystemColors.Window
		Me.AmountBox7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AmountBox7.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AmountBox7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AmountBox7.Location = New System.Drawing.Point(176, 338)
		Me.AmountBox7.MaxLength = 0
		Me.AmountBox7.Name = "Text5"
		Me.AmountBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AmountBox7.Size = New System.Drawing.Size(35, 29)
		Me.AmountBox7.TabIndex = 6
		'
		'AmountBox6
		'
		Me.AmountBox6.AcceptsReturn = True
		Me.AmountBox6.BackColor = System.Drawing.SystemColors.Window
		Me.AmountBox6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AmountBox6.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AmountBox6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AmountBox6.Location = New System.Drawing.Point(176, 292)
		Me.AmountBox6.MaxLength = 0
		Me.AmountBox6.Name = "Text4"
		Me.AmountBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AmountBox6.Size = New System.Drawing.Size(35, 29)
		Me.AmountBox6.TabIndex = 5
		'
		'AmountBox5
		'
		Me.AmountBox5.AcceptsReturn = True
		Me.AmountBox5.BackColor = System.Drawing.SystemColors.Window
		Me.AmountBox5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AmountBox5.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AmountBox5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AmountBox5.Location = New System.Drawing.Point(176, 255)
		Me.AmountBox5.MaxLength = 0
		Me.AmountBox5.Name = "Text3"
		Me.AmountBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AmountBox5.Size = New System.Drawing.Size(35, 29)
		Me.AmountBox5.TabIndex = 4
		'
		'AmountBox4
		'
		Me.AmountBox4.AcceptsReturn = True
		Me.AmountBox4.BackColor = System.Drawing.SystemColors.Window
		Me.AmountBox4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AmountBox4.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AmountBox4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AmountBox4.Location = New System.Drawing.Point(176, 213)
		Me.AmountBox4.MaxLength = 0
		Me.AmountBox4.Name = "Text2"
		Me.AmountBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AmountBox4.Size = New System.Drawing.Size(35, 29)
		Me.AmountBox4.TabIndex = 3
		'
		'AmountBox3
		'
		Me.AmountBox3.AcceptsReturn = True
		Me.AmountBox3.BackColor = System.Drawing.SystemColors.Window
		Me.AmountBox3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AmountBox3.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AmountBox3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AmountBox3.Location = New System.Drawing.Point(176, 175)
		Me.AmountBox3.MaxLength = 0
		Me.AmountBox3.Name = "Text1"
		Me.AmountBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AmountBox3.Size = New System.Drawing.Size(35, 29)
		Me.AmountBox3.TabIndex = 2
		'
		'AmountBox2
		'
		Me.AmountBox2.AcceptsReturn = True
		Me.AmountBox2.BackColor = System.Drawing.SystemColors.Window
		Me.AmountBox2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AmountBox2.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AmountBox2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AmountBox2.Location = New System.Drawing.Point(176, 127)
		Me.AmountBox2.MaxLength = 0
		Me.AmountBox2.Name = "Text0"
		Me.AmountBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AmountBox2.Size = New System.Drawing.Size(35, 29)
		Me.AmountBox2.TabIndex = 1
		'
		'AmountBox1
		'
		Me.AmountBox1.AcceptsReturn = True
		Me.AmountBox1.BackColor = System.Drawing.SystemColors.Window
		Me.AmountBox1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AmountBox1.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AmountBox1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AmountBox1.Location = New System.Drawing.Point(176, 71)
		Me.AmountBox1.MaxLength = 0
		Me.AmountBox1.Name = "Text8"
		Me.AmountBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AmountBox1.Size = New System.Drawing.Size(35, 29)
		Me.AmountBox1.TabIndex = 0
		'
		'HeaderLabel
		'
		Me.HeaderLabel.BackColor = System.Drawing.SystemColors.Window
		Me.HeaderLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.HeaderLabel.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HeaderLabel.ForeColor = System.Drawing.Color.Blue
		Me.HeaderLabel.Location = New System.Drawing.Point(6, 5)
		Me.HeaderLabel.Name = "Text7"
		Me.HeaderLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HeaderLabel.Size = New System.Drawing.Size(500, 54)
		Me.HeaderLabel.TabIndex = 16
		Me.HeaderLabel.Text = "Force :      Enter constituent percentages (% Pure Metal)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of Required *Gamastro* S" & _
		"ubstrate Creep Resistance :         "
		'
		'DividerFiveThree
		'
		Me.DividerFiveThree.BackColor = System.Drawing.SystemColors.WindowText
		Me.DividerFiveThree.Location = New System.Drawing.Point(29, 242)
		Me.DividerFiveThree.Name = "Label5"
		Me.DividerFiveThree.Size = New System.Drawing.Size(1, 14)
		Me.DividerFiveThree.TabIndex = 17
		'
		'DividerOneFour
		'
		Me.DividerOneFour.BackColor = System.Drawing.SystemColors.WindowText
		Me.DividerOneFour.Location = New System.Drawing.Point(12, 263)
		Me.DividerOneFour.Name = "_Line5_3"
		Me.DividerOneFour.Size = New System.Drawing.Size(14, 2)
		Me.DividerOneFour.TabIndex = 18
		'
		'CaptionFour
		'
		Me.CaptionFour.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionFour.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionFour.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionFour.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionFour.Location = New System.Drawing.Point(26, 257)
		Me.CaptionFour.Name = "_Line1_4"
		Me.CaptionFour.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionFour.Size = New System.Drawing.Size(138, 27)
		Me.CaptionFour.TabIndex = 15
		Me.CaptionFour.Text = "% Chromium (Cr)"
		'
		'DividerFiveTwo
		'
		Me.DividerFiveTwo.BackColor = System.Drawing.SystemColors.WindowText
		Me.DividerFiveTwo.Location = New System.Drawing.Point(26, 199)
		Me.DividerFiveTwo.Name = "_Label1_4"
		Me.DividerFiveTwo.Size = New System.Drawing.Size(2, 14)
		Me.DividerFiveTwo.TabIndex = 19
		'
		'DividerOneThree
		'
		Me.DividerOneThree.BackColor = System.Drawing.SystemColors.WindowText
		Me.DividerOneThree.Location = New System.Drawing.Point(8, 220)
		Me.DividerOneThree.Name = "_Line5_2"
		Me.DividerOneThree.Size = New System.Drawing.Size(15, 2)
		Me.DividerOneThree.TabIndex = 20
		'
		'CaptionThree
		'
		Me.CaptionThree.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionThree.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionThree.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionThree.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionThree.Location = New System.Drawing.Point(24, 214)
		Me.CaptionThree.Name = "_Line1_3"
		Me.CaptionThree.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionThree.Size = New System.Drawing.Size(138, 28)
		Me.CaptionThree.TabIndex = 14
		Me.CaptionThree.Text = "% Molybdenum (Mo)"
		'
		'DividerFiveOne
		'
		Me.DividerFiveOne.BackColor = System.Drawing.SystemColors.WindowText
		Me.DividerFiveOne.Location = New System.Drawing.Point(28, 160)
		Me.DividerFiveOne.Name = "_Label1_3"
		Me.DividerFiveOne.Size = New System.Drawing.Size(1, 14)
		Me.DividerFiveOne.TabIndex = 21
		'
		'DividerOneTwo
		'
		Me.DividerOneTwo.BackColor = System.Drawing.SystemColors.WindowText
		Me.DividerOneTwo.Location = New System.Drawing.Point(11, 181)
		Me.DividerOneTwo.Name = "_Line5_1"
		Me.DividerOneTwo.Size = New System.Drawing.Size(14, 1)
		Me.DividerOneTwo.TabIndex = 22
		'
		'CaptionTwo
		'
		Me.CaptionTwo.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionTwo.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionTwo.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionTwo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionTwo.Location = New System.Drawing.Point(26, 175)
		Me.CaptionTwo.Name = "_Line1_2"
		Me.CaptionTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionTwo.Size = New System.Drawing.Size(138, 28)
		Me.CaptionTwo.TabIndex = 13
		Me.CaptionTwo.Text = "% Niobium (Nb)"
		'
		'DividerFiveZero
		'
		Me.DividerFiveZero.BackColor = System.Drawing.SystemColors.WindowText
		Me.DividerFiveZero.Location = New System.Drawing.Point(29, 112)
		Me.DividerFiveZero.Name = "_Label1_2"
		Me.DividerFiveZero.Size = New System.Drawing.Size(1, 14)
		Me.DividerFiveZero.TabIndex = 23
		'
		'DividerOneZero
		'
		Me.DividerOneZero.BackColor = System.Drawing.SystemColors.WindowText
		Me.DividerOneZero.Location = New System.Drawing.Point(13, 81)
		Me.DividerOneZero.Name = "_Line5_0"
		Me.DividerOneZero.Size = New System.Drawing.Size(13, 1)
		Me.DividerOneZero.TabIndex = 24
		'
		'CaptionZero
		'
		Me.CaptionZero.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionZero.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionZero.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionZero.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionZero.Location = New System.Drawing.Point(29, 74)
		Me.CaptionZero.Name = "_Line1_0"
		Me.CaptionZero.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionZero.Size = New System.Drawing.Size(134, 29)
		Me.CaptionZero.TabIndex = 12
		Me.CaptionZero.Text = "% Nickel (Ni)"
		'
		'DividerOneOne
		'
		Me.DividerOneOne.BackColor = System.Drawing.SystemColors.WindowText
		Me.DividerOneOne.Location = New System.Drawing.Point(12, 133)
		Me.DividerOneOne.Name = "_Label1_0"
		Me.DividerOneOne.Size = New System.Drawing.Size(14, 1)
		Me.DividerOneOne.TabIndex = 25
		'
		'CaptionOne
		'
		Me.CaptionOne.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionOne.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionOne.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionOne.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionOne.Location = New System.Drawing.Point(26, 127)
		Me.CaptionOne.Name = "_Line1_1"
		Me.CaptionOne.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionOne.Size = New System.Drawing.Size(138, 28)
		Me.CaptionOne.TabIndex = 11
		Me.CaptionOne.Text = "% Cobalt (Co)"
		'
		'SubCaptionOne
		'
		Me.SubCaptionOne.BackColor = System.Drawing.SystemColors.Window
		Me.SubCaptionOne.Cursor = System.Windows.Forms.Cursors.Default
		Me.SubCaptionOne.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SubCaptionOne.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SubCaptionOne.Location = New System.Drawing.Point(23, 292)
		Me.SubCaptionOne.Name = "_Label1_1"
		Me.SubCaptionOne.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SubCaptionOne.Size = New System.Drawing.Size(128, 32)
		Me.SubCaptionOne.TabIndex = 10
		Me.SubCaptionOne.Text = "% Titanium (Ti)"
		'
		'DividerOneFive
		'
		Me.DividerOneFive.BackColor = System.Drawing.SystemColors.WindowText
		Me.DividerOneFive.Location = New System.Drawing.Point(7, 300)
		Me.DividerOneFive.Name = "_Label2_1"
		Me.DividerOneFive.Size = New System.Drawing.Size(13, 0)
		Me.DividerOneFive.TabIndex = 26
		'
		'DividerTwoOne
		'
		Me.DividerTwoOne.BackColor = System.Drawing.SystemColors.WindowText
		Me.DividerTwoOne.Location = New System.Drawing.Point(7, 345)
		Me.DividerTwoOne.Name = "_Line1_5"
		Me.DividerTwoOne.Size = New System.Drawing.Size(19, 1)
		Me.DividerTwoOne.TabIndex = 27
		'
		'CaptionFive
		'
		Me.CaptionFive.BackColor = System.Drawing.SystemColors.Window
		Me.CaptionFive.Cursor = System.Windows.Forms.Cursors.Default
		Me.CaptionFive.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptionFive.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CaptionFive.Location = New System.Drawing.Point(26, 336)
		Me.CaptionFive.Name = "_Line2_1"
		Me.CaptionFive.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CaptionFive.Size = New System.Drawing.Size(119, 26)
		Me.CaptionFive.TabIndex = 9
		Me.CaptionFive.Text = "% Iron (Fe)"
		'
		'CalculatorForm5
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(515, 377)
		Me.Controls.Add(Me.ComputeButton)
		Me.Controls.Add(Me.AmountBox7)
		Me.Controls.Add(Me.AmountBox6)
		Me.Controls.Add(Me.AmountBox5)
		Me.Controls.Add(Me.AmountBox4)
		Me.Controls.Add(Me.AmountBox3)
		Me.Controls.Add(Me.AmountBox2)
		Me.Controls.Add(Me.AmountBox1)
		Me.Controls.Add(Me.HeaderLabel)
		Me.Controls.Add(Me.DividerFiveThree)
		Me.Controls.Add(Me.DividerOneFour)
		Me.Controls.Add(Me.CaptionFour)
		Me.Controls.Add(Me.DividerFiveTwo)
		Me.Controls.Add(Me.DividerOneThree)
		Me.Controls.Add(Me.CaptionThree)
		Me.Controls.Add(Me.DividerFiveOne)
		Me.Controls.Add(Me.DividerOneTwo)
		Me.Controls.Add(Me.CaptionTwo)
		Me.Controls.Add(Me.DividerFiveZero)
		Me.Controls.Add(Me.DividerOneZero)
		Me.Controls.Add(Me.CaptionZero)
		Me.Controls.Add(Me.DividerOneOne)
		Me.Controls.Add(Me.CaptionOne)
		Me.Controls.Add(Me.SubCaptionOne)
		Me.Controls.Add(Me.DividerOneFive)
		Me.Controls.Add(Me.DividerTwoOne)
		Me.Controls.Add(Me.CaptionFive)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("FHForm.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 28)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "FHForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = " Gamastro Substrate Specifications"
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
