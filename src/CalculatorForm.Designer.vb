Option Strict Off
Option Explicit On
Partial Friend Class CalculatorForm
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
	Public WithEvents ExitButton As System.Windows.Forms.Button
	Public WithEvents CalculateButton As System.Windows.Forms.Button
	Public WithEvents SecondValueBox As System.Windows.Forms.TextBox
	Public WithEvents FirstValueBox As System.Windows.Forms.TextBox
	Public WithEvents TitleLabel As System.Windows.Forms.Label
	Public WithEvents DividerFourA As System.Windows.Forms.Label
	Public WithEvents DividerThreeA As System.Windows.Forms.Label
	Public WithEvents DividerTwoA As System.Windows.Forms.Label
	Public WithEvents BottomCaption As System.Windows.Forms.Label
	Public WithEvents DividerOneA As System.Windows.Forms.Label
	Public WithEvents DividerFourB As System.Windows.Forms.Label
	Public WithEvents DividerThreeB As System.Windows.Forms.Label
	Public WithEvents DividerTwoB As System.Windows.Forms.Label
	Public WithEvents MiddleCaption As System.Windows.Forms.Label
	Public WithEvents DividerOneB As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalculatorForm))
        Me.HintToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.CalculateButton = New System.Windows.Forms.Button()
        Me.SecondValueBox = New System.Windows.Forms.TextBox()
        Me.FirstValueBox = New System.Windows.Forms.TextBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.DividerFourA = New System.Windows.Forms.Label()
        Me.DividerThreeA = New System.Windows.Forms.Label()
        Me.DividerTwoA = New System.Windows.Forms.Label()
        Me.BottomCaption = New System.Windows.Forms.Label()
        Me.DividerOneA = New System.Windows.Forms.Label()
        Me.DividerFourB = New System.Windows.Forms.Label()
        Me.DividerThreeB = New System.Windows.Forms.Label()
        Me.DividerTwoB = New System.Windows.Forms.Label()
        Me.MiddleCaption = New System.Windows.Forms.Label()
        Me.DividerOneB = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.SystemColors.Control
        Me.ExitButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExitButton.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExitButton.Location = New System.Drawing.Point(329, 159)
        Me.ExitButton.Name = "Command2"
        Me.ExitButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExitButton.Size = New System.Drawing.Size(72, 42)
        Me.ExitButton.TabIndex = 3
        Me.ExitButton.Text = "&Cancelar"
        Me.ExitButton.UseVisualStyleBackColor = False
        '
        'CalculateButton
        '
        Me.CalculateButton.BackColor = System.Drawing.SystemColors.Control
        Me.CalculateButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CalculateButton.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CalculateButton.Location = New System.Drawing.Point(330, 102)
        Me.CalculateButton.Name = "Command1"
        Me.CalculateButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CalculateButton.Size = New System.Drawing.Size(72, 42)
        Me.CalculateButton.TabIndex = 2
        Me.CalculateButton.Text = "&Definir"
        Me.CalculateButton.UseVisualStyleBackColor = False
        '
        'SecondValueBox
        '
        Me.SecondValueBox.AcceptsReturn = True
        Me.SecondValueBox.BackColor = System.Drawing.SystemColors.Window
        Me.SecondValueBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SecondValueBox.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondValueBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SecondValueBox.Location = New System.Drawing.Point(110, 135)
        Me.SecondValueBox.MaxLength = 0
        Me.SecondValueBox.Name = "_m_m_1"
        Me.SecondValueBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondValueBox.Size = New System.Drawing.Size(30, 35)
        Me.SecondValueBox.TabIndex = 1
        '
        'FirstValueBox
        '
        Me.FirstValueBox.AcceptsReturn = True
        Me.FirstValueBox.BackColor = System.Drawing.SystemColors.Window
        Me.FirstValueBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FirstValueBox.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstValueBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FirstValueBox.Location = New System.Drawing.Point(110, 73)
        Me.FirstValueBox.MaxLength = 0
        Me.FirstValueBox.Name = "_m_m_0"
        Me.FirstValueBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstValueBox.Size = New System.Drawing.Size(30, 34)
        Me.FirstValueBox.TabIndex = 0
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.SystemColors.Window
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TitleLabel.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Blue
        Me.TitleLabel.Location = New System.Drawing.Point(5, 4)
        Me.TitleLabel.Name = "Label5"
        Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleLabel.Size = New System.Drawing.Size(389, 60)
        Me.TitleLabel.TabIndex = 6
        Me.TitleLabel.Text = ResourceStrings.cpn(133178966)
        '
        'DividerFourA
        '
        Me.DividerFourA.BackColor = System.Drawing.SystemColors.WindowText
        Me.DividerFourA.Location = New System.Drawing.Point(66, 153)
        Me.DividerFourA.Name = "_Line4_1"
        Me.DividerFourA.Size = New System.Drawing.Size(23, 1)
        Me.DividerFourA.TabIndex = 7
        '
        'DividerThreeA
        '
        Me.DividerThreeA.BackColor = System.Drawing.SystemColors.WindowText
        Me.DividerThreeA.Location = New System.Drawing.Point(40, 175)
        Me.DividerThreeA.Name = "_Line3_0"
        Me.DividerThreeA.Size = New System.Drawing.Size(1, 18)
        Me.DividerThreeA.TabIndex = 8
        '
        'DividerTwoA
        '
        Me.DividerTwoA.BackColor = System.Drawing.SystemColors.WindowText
        Me.DividerTwoA.Location = New System.Drawing.Point(40, 130)
        Me.DividerTwoA.Name = "_Line2_0"
        Me.DividerTwoA.Size = New System.Drawing.Size(1, 15)
        Me.DividerTwoA.TabIndex = 9
        '
        'BottomCaption
        '
        Me.BottomCaption.BackColor = System.Drawing.SystemColors.Window
        Me.BottomCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.BottomCaption.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BottomCaption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BottomCaption.Location = New System.Drawing.Point(36, 146)
        Me.BottomCaption.Name = "_Label1_0"
        Me.BottomCaption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BottomCaption.Size = New System.Drawing.Size(30, 26)
        Me.BottomCaption.TabIndex = 5
        Me.BottomCaption.Text = "Esse"
        '
        'DividerOneA
        '
        Me.DividerOneA.BackColor = System.Drawing.SystemColors.WindowText
        Me.DividerOneA.Location = New System.Drawing.Point(19, 151)
        Me.DividerOneA.Name = "_Line1_0"
        Me.DividerOneA.Size = New System.Drawing.Size(12, 2)
        Me.DividerOneA.TabIndex = 10
        '
        'DividerFourB
        '
        Me.DividerFourB.BackColor = System.Drawing.SystemColors.WindowText
        Me.DividerFourB.Location = New System.Drawing.Point(66, 86)
        Me.DividerFourB.Name = "_Line4_0"
        Me.DividerFourB.Size = New System.Drawing.Size(23, 1)
        Me.DividerFourB.TabIndex = 11
        '
        'DividerThreeB
        '
        Me.DividerThreeB.BackColor = System.Drawing.SystemColors.WindowText
        Me.DividerThreeB.Location = New System.Drawing.Point(40, 102)
        Me.DividerThreeB.Name = "_Line3_1"
        Me.DividerThreeB.Size = New System.Drawing.Size(1, 19)
        Me.DividerThreeB.TabIndex = 12
        '
        'DividerTwoB
        '
        Me.DividerTwoB.BackColor = System.Drawing.SystemColors.WindowText
        Me.DividerTwoB.Location = New System.Drawing.Point(40, 63)
        Me.DividerTwoB.Name = "_Line2_2"
        Me.DividerTwoB.Size = New System.Drawing.Size(1, 15)
        Me.DividerTwoB.TabIndex = 13
        '
        'MiddleCaption
        '
        Me.MiddleCaption.BackColor = System.Drawing.SystemColors.Window
        Me.MiddleCaption.Cursor = System.Windows.Forms.Cursors.Default
        Me.MiddleCaption.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MiddleCaption.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MiddleCaption.Location = New System.Drawing.Point(36, 79)
        Me.MiddleCaption.Name = "_Label1_3"
        Me.MiddleCaption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MiddleCaption.Size = New System.Drawing.Size(26, 22)
        Me.MiddleCaption.TabIndex = 4
        Me.MiddleCaption.Text = "Euro"
        '
        'DividerOneB
        '
        Me.DividerOneB.BackColor = System.Drawing.SystemColors.WindowText
        Me.DividerOneB.Location = New System.Drawing.Point(19, 84)
        Me.DividerOneB.Name = "_Line1_3"
        Me.DividerOneB.Size = New System.Drawing.Size(12, 1)
        Me.DividerOneB.TabIndex = 14
        '
        'CalculatorForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(407, 249)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.CalculateButton)
        Me.Controls.Add(Me.SecondValueBox)
        Me.Controls.Add(Me.FirstValueBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.DividerFourA)
        Me.Controls.Add(Me.DividerThreeA)
        Me.Controls.Add(Me.DividerTwoA)
        Me.Controls.Add(Me.BottomCaption)
        Me.Controls.Add(Me.DividerOneA)
        Me.Controls.Add(Me.DividerFourB)
        Me.Controls.Add(Me.DividerThreeB)
        Me.Controls.Add(Me.DividerTwoB)
        Me.Controls.Add(Me.MiddleCaption)
        Me.Controls.Add(Me.DividerOneB)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font(ResourceStrings.cpn(133179244), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(ResourceStrings.cpn(133178270)), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EuroCent"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Definir preços zonais"
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
