Partial Class WeightCalculatorForm3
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
	Public HintToolTip As System.Windows.Forms.ToolTip
	Public WithEvents CalculateButton As System.Windows.Forms.Button
    Public WithEvents QuantityInput7 As System.Windows.Forms.TextBox
    Public WithEvents QuantityInput8 As System.Windows.Forms.TextBox
    Public WithEvents QuantityInput9 As System.Windows.Forms.TextBox
    Public WithEvents QuantityInput0 As System.Windows.Forms.TextBox
    Public WithEvents QuantityInput1 As System.Windows.Forms.TextBox
    Public WithEvents QuantityInput2 As System.Windows.Forms.TextBox
    Public WithEvents QuantityInput3 As System.Windows.Forms.TextBox
    Public WithEvents QuantityInput4 As System.Windows.Forms.TextBox
    Public WithEvents QuantityInput5 As System.Windows.Forms.TextBox
    Public WithEvents QuantityInput6 As System.Windows.Forms.TextBox
    Public WithEvents Title As System.Windows.Forms.Label
    Public WithEvents Caption28 As System.Windows.Forms.Label
    Public WithEvents Rule30 As System.Windows.Forms.Label
    Public WithEvents Rule31 As System.Windows.Forms.Label
    Public WithEvents Rule32 As System.Windows.Forms.Label
    Public WithEvents Caption27 As System.Windows.Forms.Label
    Public WithEvents Rule33 As System.Windows.Forms.Label
    Public WithEvents Caption26 As System.Windows.Forms.Label
    Public WithEvents Rule34 As System.Windows.Forms.Label
    Public WithEvents Caption25 As System.Windows.Forms.Label
    Public WithEvents Rule35 As System.Windows.Forms.Label
    Public WithEvents Rule36 As System.Windows.Forms.Label
    Public WithEvents Rule37 As System.Windows.Forms.Label
    Public WithEvents Rule38 As System.Windows.Forms.Label
    Public WithEvents Caption24 As System.Windows.Forms.Label
    Public WithEvents Cell39 As System.Windows.Forms.Label
    Public WithEvents Caption23 As System.Windows.Forms.Label
    Public WithEvents Cell40 As System.Windows.Forms.Label
    Public WithEvents Caption22 As System.Windows.Forms.Label
    Public WithEvents Rule41 As System.Windows.Forms.Label
    Public WithEvents Rule42 As System.Windows.Forms.Label
    Public WithEvents Rule43 As System.Windows.Forms.Label
    Public WithEvents Caption21 As System.Windows.Forms.Label
    Public WithEvents Caption20 As System.Windows.Forms.Label
    Public WithEvents Caption19 As System.Windows.Forms.Label
    Public WithEvents Caption18 As System.Windows.Forms.Label
    Public WithEvents Caption17 As System.Windows.Forms.Label
    Public WithEvents Rule44 As System.Windows.Forms.Label
    Public WithEvents Rule45 As System.Windows.Forms.Label
    Public WithEvents Rule46 As System.Windows.Forms.Label
    Public WithEvents Rule47 As System.Windows.Forms.Label
    Public WithEvents Caption16 As System.Windows.Forms.Label
    Public WithEvents Caption15 As System.Windows.Forms.Label
    Public WithEvents Caption14 As System.Windows.Forms.Label
    Public WithEvents Rule48 As System.Windows.Forms.Label
    Public WithEvents Rule49 As System.Windows.Forms.Label
    Public WithEvents Rule50 As System.Windows.Forms.Label
    Public WithEvents Rule51 As System.Windows.Forms.Label
    Public WithEvents Rule52 As System.Windows.Forms.Label
    Public WithEvents Caption13 As System.Windows.Forms.Label
    Public WithEvents Rule53 As System.Windows.Forms.Label
    Public WithEvents Caption12 As System.Windows.Forms.Label
    Public WithEvents Rule54 As System.Windows.Forms.Label
    Public WithEvents Rule55 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WeightCalculatorForm3))
		Me.HintToolTip = New System.Windows.Forms.ToolTip(components)
		Me.CalculateButton = New System.Windows.Forms.Button
		Me.QuantityInput7 = New System.Windows.Forms.TextBox
		Me.QuantityInput8 = New System.Windows.Forms.TextBox
		Me.QuantityInput9 = New System.Windows.Forms.TextBox
		Me.QuantityInput0 = New System.Windows.Forms.TextBox
		Me.QuantityInput1 = New System.Windows.Forms.TextBox
		Me.QuantityInput2 = New System.Windows.Forms.TextBox
		Me.QuantityInput3 = New System.Windows.Forms.TextBox
		Me.QuantityInput4 = New System.Windows.Forms.TextBox
		Me.QuantityInput5 = New System.Windows.Forms.TextBox
		Me.QuantityInput6 = New System.Windows.Forms.TextBox
		Me.Title = New System.Windows.Forms.Label
		Me.Caption28 = New System.Windows.Forms.Label
		Me.Rule30 = New System.Windows.Forms.Label
		Me.Rule31 = New System.Windows.Forms.Label
		Me.Rule32 = New System.Windows.Forms.Label
		Me.Caption27 = New System.Windows.Forms.Label
		Me.Rule33 = New System.Windows.Forms.Label
		Me.Caption26 = New System.Windows.Forms.Label
		Me.Rule34 = New System.Windows.Forms.Label
		Me.Caption25 = New System.Windows.Forms.Label
		Me.Rule35 = New System.Windows.Forms.Label
		Me.Rule36 = New System.Windows.Forms.Label
		Me.Rule37 = New System.Windows.Forms.Label
		Me.Rule38 = New System.Windows.Forms.Label
		Me.Caption24 = New System.Windows.Forms.Label
		Me.Cell39 = New System.Windows.Forms.Label
		Me.Caption23 = New System.Windows.Forms.Label
		Me.Cell40 = New System.Windows.Forms.Label
		Me.Caption22 = New System.Windows.Forms.Label
		Me.Rule41 = New System.Windows.Forms.Label
		Me.Rule42 = New System.Windows.Forms.Label
		Me.Rule43 = New System.Windows.Forms.Label
		Me.Caption21 = New System.Windows.Forms.Label
		Me.Caption20 = New System.Windows.Forms.Label
		Me.Caption19 = New System.Windows.Forms.Label
		Me.Caption18 = New System.Windows.Forms.Label
		Me.Caption17 = New System.Windows.Forms.Label
		Me.Rule44 = New System.Windows.Forms.Label
		Me.Rule45 = New System.Windows.Forms.Label
		Me.Rule46 = New System.Windows.Forms.Label
		Me.Rule47 = New System.Windows.Forms.Label
		Me.Caption16 = New System.Windows.Forms.Label
		Me.Caption15 = New System.Windows.Forms.Label
		Me.Caption14 = New System.Windows.Forms.Label
		Me.Rule48 = New System.Windows.Forms.Label
		Me.Rule49 = New System.Windows.Forms.Label
		Me.Rule50 = New System.Windows.Forms.Label
		Me.Rule51 = New System.Windows.Forms.Label
		Me.Rule52 = New System.Windows.Forms.Label
		Me.Caption13 = New System.Windows.Forms.Label
		Me.Rule53 = New System.Windows.Forms.Label
		Me.Caption12 = New System.Windows.Forms.Label
		Me.Rule54 = New System.Windows.Forms.Label
		Me.Rule55 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'CalculateButton
		'
		Me.CalculateButton.BackColor = System.Drawing.SystemColors.Control
		Me.CalculateButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.CalculateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CalculateButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CalculateButton.Location = New System.Drawing.Point(401, 384)
		Me.CalculateButton.Name = "Command1"
		Me.CalculateButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CalculateButton.Size = New System.Drawing.Size(98, 42)
		Me.CalculateButton.TabIndex = 10
		Me.CalculateButton.Text = "Record"
		Me.CalculateButton.UseVisualStyleBackColor = False
		'
		'QuantityInput7
		'
        Me.QuantityInput7.AcceptsReturn = True
		Me.QuantityInput7.BackColor = System.Drawing.SystemColors.Window
		Me.QuantityInput7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QuantityInput7.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QuantityInput7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QuantityInput7.Location = New System.Drawing.Point(343, 85)
		Me.QuantityInput7.MaxLength = 0
		Me.QuantityInput7.Name = "_comp_con_20"
		Me.QuantityInput7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QuantityInput7.Size = New System.Drawing.Size(31, 26)
		Me.QuantityInput7.TabIndex = 7
		'
		'QuantityInput8
		'
        Me.QuantityInput8.AcceptsReturn = True
		Me.QuantityInput8.BackColor = System.Drawing.SystemColors.Window
		Me.QuantityInput8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QuantityInput8.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QuantityInput8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QuantityInput8.Location = New System.Drawing.Point(343, 134)
		Me.QuantityInput8.MaxLength = 0
		Me.QuantityInput8.Name = "_comp_con_21"
		Me.QuantityInput8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QuantityInput8.Size = New System.Drawing.Size(31, 26)
		Me.QuantityInput8.TabIndex = 8
		'
		'QuantityInput9
		'
        Me.QuantityInput9.AcceptsReturn = True
		Me.QuantityInput9.BackColor = System.Drawing.SystemColors.Window
		Me.QuantityInput9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QuantityInput9.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QuantityInput9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QuantityInput9.Location = New System.Drawing.Point(343, 177)
		Me.QuantityInput9.MaxLength = 0
		Me.QuantityInput9.Name = "_comp_con_22"
		Me.QuantityInput9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QuantityInput9.Size = New System.Drawing.Size(31, 26)
		Me.QuantityInput9.TabIndex = 9
		'
		'QuantityInput0
		'
        Me.QuantityInput0.AcceptsReturn = True
		Me.QuantityInput0.BackColor = System.Drawing.SystemColors.Window
		Me.QuantityInput0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QuantityInput0.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QuantityInput0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QuantityInput0.Location = New System.Drawing.Point(124, 80)
		Me.QuantityInput0.MaxLength = 0
		Me.QuantityInput0.Name = "_comp_con_13"
		Me.QuantityInput0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QuantityInput0.Size = New System.Drawing.Size(32, 26)
		Me.QuantityInput0.TabIndex = 0
		'
		'QuantityInput1
		'
        Me.QuantityInput1.AcceptsReturn = True
		Me.QuantityInput1.BackColor = System.Drawing.SystemColors.Window
		Me.QuantityInput1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QuantityInput1.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QuantityInput1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QuantityInput1.Location = New System.Drawing.Point(124, 117)
		Me.QuantityInput1.MaxLength = 0
		Me.QuantityInput1.Name = "_comp_con_14"
		Me.QuantityInput1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QuantityInput1.Size = New System.Drawing.Size(32, 26)
		Me.QuantityInput1.TabIndex = 1
		'
		'QuantityInput2
		'
        Me.QuantityInput2.AcceptsReturn = True
		Me.QuantityInput2.BackColor = System.Drawing.SystemColors.Window
		Me.QuantityInput2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QuantityInput2.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QuantityInput2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QuantityInput2.Location = New System.Drawing.Point(124, 153)
		Me.QuantityInput2.MaxLength = 0
		Me.QuantityInput2.Name = "_comp_con_15"
		Me.QuantityInput2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QuantityInput2.Size = New System.Drawing.Size(32, 25)
		Me.QuantityInput2.TabIndex = 2
		'
		'QuantityInput3
		'
        Me.QuantityInput3.AcceptsReturn = True
		Me.QuantityInput3.BackColor = System.Drawing.SystemColors.Window
		Me.QuantityInput3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QuantityInput3.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QuantityInput3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QuantityInput3.Location = New System.Drawing.Point(127, 252)
		Me.QuantityInput3.MaxLength = 0
		Me.QuantityInput3.Name = "_comp_con_16"
		Me.QuantityInput3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QuantityInput3.Size = New System.Drawing.Size(31, 26)
		Me.QuantityInput3.TabIndex = 3
		'
		'QuantityInput4
		'
        Me.QuantityInput4.AcceptsReturn = True
		Me.QuantityInput4.BackColor = System.Drawing.SystemColors.Window
		Me.QuantityInput4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QuantityInput4.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QuantityInput4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QuantityInput4.Location = New System.Drawing.Point(128, 313)
		Me.QuantityInput4.MaxLength = 0
		Me.QuantityInput4.Name = "_comp_con_17"
		Me.QuantityInput4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QuantityInput4.Size = New System.Drawing.Size(32, 25)
		Me.QuantityInput4.TabIndex = 4
		'
		'QuantityInput5
		'
        Me.QuantityInput5.AcceptsReturn = True
		Me.QuantityInput5.BackColor = System.Drawing.SystemColors.Window
		Me.QuantityInput5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QuantityInput5.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QuantityInput5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QuantityInput5.Location = New System.Drawing.Point(128, 354)
		Me.QuantityInput5.MaxLength = 0
		Me.QuantityInput5.Name = "_comp_con_18"
		Me.QuantityInput5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QuantityInput5.Size = New System.Drawing.Size(33, 26)
		Me.QuantityInput5.TabIndex = 5
		'
		'QuantityInput6
		'
        Me.QuantityInput6.AcceptsReturn = True
		Me.QuantityInput6.BackColor = System.Drawing.SystemColors.Window
		Me.QuantityInput6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.QuantityInput6.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.QuantityInput6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.QuantityInput6.Location = New System.Drawing.Point(128, 401)
		Me.QuantityInput6.MaxLength = 0
		Me.QuantityInput6.Name = "_comp_con_19"
		Me.QuantityInput6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.QuantityInput6.Size = New System.Drawing.Size(33, 26)
		Me.QuantityInput6.TabIndex = 6
		'
		'Title
		'
		Me.Title.BackColor = System.Drawing.SystemColors.Window
		Me.Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.Title.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Title.ForeColor = System.Drawing.Color.Blue
		Me.Title.Location = New System.Drawing.Point(6, 4)
		Me.Title.Name = "Label5"
		Me.Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Title.Size = New System.Drawing.Size(494, 55)
		Me.Title.TabIndex = 29
		Me.Title.Text = "Please input aluminum structure material list here!(Material 1-10, Click ""Record""" & _
		"to count the total weight. Remember to close the window after you have done your" & _
		" choice)"
		'
		'Caption28
		'
		Me.Caption28.AutoSize = True
		Me.Caption28.BackColor = System.Drawing.SystemColors.Window
		Me.Caption28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption28.Location = New System.Drawing.Point(278, 87)
		Me.Caption28.Name = "_Label1_29"
		Me.Caption28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption28.Size = New System.Drawing.Size(41, 17)
		Me.Caption28.TabIndex = 28
		Me.Caption28.Text = "×300 ="
		'
		'Rule30
		'
		Me.Rule30.BackColor = System.Drawing.SystemColors.Window
		Me.Rule30.Location = New System.Drawing.Point(284, 71)
		Me.Rule30.Name = "Line46"
		Me.Rule30.Size = New System.Drawing.Size(0, 14)
		Me.Rule30.TabIndex = 30
		'
		'Rule31
		'
		Me.Rule31.BackColor = System.Drawing.SystemColors.Window
		Me.Rule31.Location = New System.Drawing.Point(259, 92)
		Me.Rule31.Name = "Line47"
		Me.Rule31.Size = New System.Drawing.Size(15, 2)
		Me.Rule31.TabIndex = 31
		'
		'Rule32
		'
		Me.Rule32.BackColor = System.Drawing.SystemColors.Window
		Me.Rule32.Location = New System.Drawing.Point(284, 110)
		Me.Rule32.Name = "Line48"
		Me.Rule32.Size = New System.Drawing.Size(0, 14)
		Me.Rule32.TabIndex = 32
		'
		'Caption27
		'
		Me.Caption27.AutoSize = True
		Me.Caption27.BackColor = System.Drawing.SystemColors.Window
		Me.Caption27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption27.Location = New System.Drawing.Point(277, 140)
		Me.Caption27.Name = "_Label1_30"
		Me.Caption27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption27.Size = New System.Drawing.Size(30, 17)
		Me.Caption27.TabIndex = 27
		Me.Caption27.Text = "×200 ="
		'
		'Rule33
		'
		Me.Rule33.BackColor = System.Drawing.SystemColors.Window
		Me.Rule33.Location = New System.Drawing.Point(260, 148)
		Me.Rule33.Name = "Line49"
		Me.Rule33.Size = New System.Drawing.Size(14, 0)
		Me.Rule33.TabIndex = 33
		'
		'Caption26
		'
		Me.Caption26.AutoSize = True
		Me.Caption26.BackColor = System.Drawing.SystemColors.Window
		Me.Caption26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption26.Location = New System.Drawing.Point(275, 180)
		Me.Caption26.Name = "_Label1_31"
		Me.Caption26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption26.Size = New System.Drawing.Size(50, 17)
		Me.Caption26.TabIndex = 26
		Me.Caption26.Text = "×150+30 ="
		'
		'Rule34
		'
		Me.Rule34.BackColor = System.Drawing.SystemColors.Window
		Me.Rule34.Location = New System.Drawing.Point(260, 188)
		Me.Rule34.Name = "_Line50_0"
		Me.Rule34.Size = New System.Drawing.Size(14, 0)
		Me.Rule34.TabIndex = 34
		'
		'Caption25
		'
		Me.Caption25.AutoSize = True
		Me.Caption25.BackColor = System.Drawing.SystemColors.Window
		Me.Caption25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption25.Location = New System.Drawing.Point(56, 80)
		Me.Caption25.Name = "_Label1_15"
		Me.Caption25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption25.Size = New System.Drawing.Size(20, 17)
		Me.Caption25.TabIndex = 25
		Me.Caption25.Text = "+..."
		'
		'Rule35
		'
		Me.Rule35.BackColor = System.Drawing.SystemColors.Window
		Me.Rule35.Location = New System.Drawing.Point(85, 85)
		Me.Rule35.Name = "Line32"
		Me.Rule35.Size = New System.Drawing.Size(10, 1)
		Me.Rule35.TabIndex = 35
		'
		'Rule36
		'
		Me.Rule36.BackColor = System.Drawing.SystemColors.Window
		Me.Rule36.Location = New System.Drawing.Point(37, 86)
		Me.Rule36.Name = "Line33"
		Me.Rule36.Size = New System.Drawing.Size(10, 1)
		Me.Rule36.TabIndex = 36
		'
		'Rule37
		'
		Me.Rule37.BackColor = System.Drawing.SystemColors.Window
		Me.Rule37.Location = New System.Drawing.Point(67, 129)
		Me.Rule37.Name = "_Line31_2"
		Me.Rule37.Size = New System.Drawing.Size(10, 1)
		Me.Rule37.TabIndex = 37
		'
		'Rule38
		'
		Me.Rule38.BackColor = System.Drawing.SystemColors.Window
		Me.Rule38.Location = New System.Drawing.Point(67, 123)
		Me.Rule38.Name = "_Line30_1"
		Me.Rule38.Size = New System.Drawing.Size(10, 1)
		Me.Rule38.TabIndex = 38
		'
		'Caption24
		'
		Me.Caption24.AutoSize = True
		Me.Caption24.BackColor = System.Drawing.SystemColors.Window
		Me.Caption24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption24.Location = New System.Drawing.Point(47, 118)
		Me.Caption24.Name = "_Label1_16"
		Me.Caption24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption24.Size = New System.Drawing.Size(19, 17)
		Me.Caption24.TabIndex = 24
		Me.Caption24.Text = "..."
		'
		'Cell39
		'
		Me.Cell39.BackColor = System.Drawing.SystemColors.Window
		Me.Cell39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Cell39.ForeColor = System.Drawing.Color.Black
		Me.Cell39.Location = New System.Drawing.Point(34, 128)
		Me.Cell39.Name = "_Line29_2"
		Me.Cell39.Size = New System.Drawing.Size(10, 11)
		Me.Cell39.TabIndex = 39
		Me.Cell39.Text = "_Line29_2"
		'
		'Caption23
		'
		Me.Caption23.AutoSize = True
		Me.Caption23.BackColor = System.Drawing.SystemColors.Window
		Me.Caption23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption23.Location = New System.Drawing.Point(86, 117)
		Me.Caption23.Name = "_Label1_17"
		Me.Caption23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption23.Size = New System.Drawing.Size(19, 17)
		Me.Caption23.TabIndex = 23
		Me.Caption23.Text = "..."
		'
		'Cell40
		'
		Me.Cell40.BackColor = System.Drawing.SystemColors.Window
		Me.Cell40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Cell40.ForeColor = System.Drawing.Color.Black
		Me.Cell40.Location = New System.Drawing.Point(32, 113)
		Me.Cell40.Name = "Line34"
		Me.Cell40.Size = New System.Drawing.Size(11, 11)
		Me.Cell40.TabIndex = 40
		Me.Cell40.Text = "Line34"
		'
		'Caption22
		'
		Me.Caption22.AutoSize = True
		Me.Caption22.BackColor = System.Drawing.SystemColors.Window
		Me.Caption22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption22.Location = New System.Drawing.Point(53, 153)
		Me.Caption22.Name = "_Label1_18"
		Me.Caption22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption22.Size = New System.Drawing.Size(19, 17)
		Me.Caption22.TabIndex = 22
		Me.Caption22.Text = "..."
		'
		'Rule41
		'
		Me.Rule41.BackColor = System.Drawing.SystemColors.Window
		Me.Rule41.Location = New System.Drawing.Point(32, 162)
		Me.Rule41.Name = "Line35"
		Me.Rule41.Size = New System.Drawing.Size(10, 2)
		Me.Rule41.TabIndex = 41
		'
		'Rule42
		'
		Me.Rule42.BackColor = System.Drawing.SystemColors.Window
		Me.Rule42.Location = New System.Drawing.Point(74, 162)
		Me.Rule42.Name = "Line36"
		Me.Rule42.Size = New System.Drawing.Size(11, 2)
		Me.Rule42.TabIndex = 42
		'
		'Rule43
		'
		Me.Rule43.BackColor = System.Drawing.SystemColors.Window
		Me.Rule43.Location = New System.Drawing.Point(60, 176)
		Me.Rule43.Name = "Line37"
		Me.Rule43.Size = New System.Drawing.Size(1, 16)
		Me.Rule43.TabIndex = 43
		'
		'Caption21
		'
		Me.Caption21.AutoSize = True
		Me.Caption21.BackColor = System.Drawing.SystemColors.Window
		Me.Caption21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption21.Location = New System.Drawing.Point(92, 153)
		Me.Caption21.Name = "_Label1_19"
		Me.Caption21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption21.Size = New System.Drawing.Size(20, 17)
		Me.Caption21.TabIndex = 21
		Me.Caption21.Text = "+..."
		'
		'Caption20
		'
		Me.Caption20.AutoSize = True
		Me.Caption20.BackColor = System.Drawing.SystemColors.Window
		Me.Caption20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption20.Location = New System.Drawing.Point(54, 190)
		Me.Caption20.Name = "_Label1_20"
		Me.Caption20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption20.Size = New System.Drawing.Size(18, 17)
		Me.Caption20.TabIndex = 20
		Me.Caption20.Text = "x ="
		'
		'Caption19
		'
		Me.Caption19.AutoSize = True
		Me.Caption19.BackColor = System.Drawing.SystemColors.Window
		Me.Caption19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption19.Location = New System.Drawing.Point(54, 230)
		Me.Caption19.Name = "_Label1_21"
		Me.Caption19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption19.Size = New System.Drawing.Size(20, 17)
		Me.Caption19.TabIndex = 19
		Me.Caption19.Text = "+..."
		'
		'Caption18
		'
		Me.Caption18.AutoSize = True
		Me.Caption18.BackColor = System.Drawing.SystemColors.Window
		Me.Caption18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption18.Location = New System.Drawing.Point(54, 262)
		Me.Caption18.Name = "_Label1_22"
		Me.Caption18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption18.Size = New System.Drawing.Size(19, 17)
		Me.Caption18.TabIndex = 18
		Me.Caption18.Text = "..."
		'
		'Caption17
		'
		Me.Caption17.AutoSize = True
		Me.Caption17.BackColor = System.Drawing.SystemColors.Window
		Me.Caption17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption17.Location = New System.Drawing.Point(86, 261)
		Me.Caption17.Name = "_Label1_23"
		Me.Caption17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption17.Size = New System.Drawing.Size(30, 17)
		Me.Caption17.TabIndex = 17
		Me.Caption17.Text = "×200 ="
		'
		'Rule44
		'
		Me.Rule44.BackColor = System.Drawing.SystemColors.Window
		Me.Rule44.Location = New System.Drawing.Point(59, 247)
		Me.Rule44.Name = "_Line38_0"
		Me.Rule44.Size = New System.Drawing.Size(1, 14)
		Me.Rule44.TabIndex = 44
		'
		'Rule45
		'
		Me.Rule45.BackColor = System.Drawing.SystemColors.Window
		Me.Rule45.Location = New System.Drawing.Point(55, 247)
		Me.Rule45.Name = "_Line39_0"
		Me.Rule45.Size = New System.Drawing.Size(1, 14)
		Me.Rule45.TabIndex = 45
		'
		'Rule46
		'
		Me.Rule46.BackColor = System.Drawing.SystemColors.Window
		Me.Rule46.Location = New System.Drawing.Point(72, 268)
		Me.Rule46.Name = "_Line40_0"
		Me.Rule46.Size = New System.Drawing.Size(13, 2)
		Me.Rule46.TabIndex = 46
		'
		'Rule47
		'
		Me.Rule47.BackColor = System.Drawing.SystemColors.Window
		Me.Rule47.Location = New System.Drawing.Point(42, 268)
		Me.Rule47.Name = "_Line41_0"
		Me.Rule47.Size = New System.Drawing.Size(8, 2)
		Me.Rule47.TabIndex = 47
		'
		'Caption16
		'
		Me.Caption16.AutoSize = True
		Me.Caption16.BackColor = System.Drawing.SystemColors.Window
		Me.Caption16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption16.Location = New System.Drawing.Point(55, 292)
		Me.Caption16.Name = "_Label1_24"
		Me.Caption16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption16.Size = New System.Drawing.Size(20, 17)
		Me.Caption16.TabIndex = 16
		Me.Caption16.Text = "+..."
		'
		'Caption15
		'
		Me.Caption15.AutoSize = True
		Me.Caption15.BackColor = System.Drawing.SystemColors.Window
		Me.Caption15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption15.Location = New System.Drawing.Point(55, 324)
		Me.Caption15.Name = "_Label1_25"
		Me.Caption15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption15.Size = New System.Drawing.Size(19, 17)
		Me.Caption15.TabIndex = 15
		Me.Caption15.Text = "..."
		'
		'Caption14
		'
		Me.Caption14.AutoSize = True
		Me.Caption14.BackColor = System.Drawing.SystemColors.Window
		Me.Caption14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption14.Location = New System.Drawing.Point(88, 322)
		Me.Caption14.Name = "_Label1_26"
		Me.Caption14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption14.Size = New System.Drawing.Size(20, 17)
		Me.Caption14.TabIndex = 14
		Me.Caption14.Text = "+..."
		'
		'Rule48
		'
		Me.Rule48.BackColor = System.Drawing.SystemColors.Window
		Me.Rule48.Location = New System.Drawing.Point(60, 309)
		Me.Rule48.Name = "_Line38_1"
		Me.Rule48.Size = New System.Drawing.Size(1, 15)
		Me.Rule48.TabIndex = 48
		'
		'Rule49
		'
		Me.Rule49.BackColor = System.Drawing.SystemColors.Window
		Me.Rule49.Location = New System.Drawing.Point(56, 309)
		Me.Rule49.Name = "_Line39_1"
		Me.Rule49.Size = New System.Drawing.Size(2, 15)
		Me.Rule49.TabIndex = 49
		'
		'Rule50
		'
		Me.Rule50.BackColor = System.Drawing.SystemColors.Window
		Me.Rule50.Location = New System.Drawing.Point(73, 331)
		Me.Rule50.Name = "_Line40_1"
		Me.Rule50.Size = New System.Drawing.Size(13, 1)
		Me.Rule50.TabIndex = 50
		'
		'Rule51
		'
		Me.Rule51.BackColor = System.Drawing.SystemColors.Window
		Me.Rule51.Location = New System.Drawing.Point(43, 331)
		Me.Rule51.Name = "_Line41_1"
		Me.Rule51.Size = New System.Drawing.Size(9, 1)
		Me.Rule51.TabIndex = 51
		'
		'Rule52
		'
		Me.Rule52.BackColor = System.Drawing.SystemColors.Window
		Me.Rule52.Location = New System.Drawing.Point(103, 329)
		Me.Rule52.Name = "Line42"
		Me.Rule52.Size = New System.Drawing.Size(15, 1)
		Me.Rule52.TabIndex = 52
		'
		'Caption13
		'
		Me.Caption13.AutoSize = True
		Me.Caption13.BackColor = System.Drawing.SystemColors.Window
		Me.Caption13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption13.Location = New System.Drawing.Point(54, 358)
		Me.Caption13.Name = "_Label1_27"
		Me.Caption13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption13.Size = New System.Drawing.Size(59, 17)
		Me.Caption13.TabIndex = 13
		Me.Caption13.Text = "×70+60 ="
		'
		'Rule53
		'
		Me.Rule53.BackColor = System.Drawing.SystemColors.Window
		Me.Rule53.Location = New System.Drawing.Point(34, 364)
		Me.Rule53.Name = "Line43"
		Me.Rule53.Size = New System.Drawing.Size(16, 2)
		Me.Rule53.TabIndex = 53
		'
		'Caption12
		'
		Me.Caption12.AutoSize = True
		Me.Caption12.BackColor = System.Drawing.SystemColors.Window
		Me.Caption12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Caption12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Caption12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Caption12.Location = New System.Drawing.Point(55, 405)
		Me.Caption12.Name = "_Label1_28"
		Me.Caption12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Caption12.Size = New System.Drawing.Size(51, 17)
		Me.Caption12.TabIndex = 12
		Me.Caption12.Text = "x ="
		'
		'Rule54
		'
		Me.Rule54.BackColor = System.Drawing.SystemColors.WindowText
		Me.Rule54.Location = New System.Drawing.Point(35, 412)
		Me.Rule54.Name = "Line44"
		Me.Rule54.Size = New System.Drawing.Size(15, 0)
		Me.Rule54.TabIndex = 54
		'
		'Rule55
		'
		Me.Rule55.BackColor = System.Drawing.SystemColors.Window
		Me.Rule55.Location = New System.Drawing.Point(60, 391)
		Me.Rule55.Name = "Line45"
		Me.Rule55.Size = New System.Drawing.Size(1, 14)
		Me.Rule55.TabIndex = 55
		'
		'WeightCalculatorForm3
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(502, 433)
		Me.Controls.Add(Me.CalculateButton)
		Me.Controls.Add(Me.QuantityInput7)
		Me.Controls.Add(Me.QuantityInput8)
		Me.Controls.Add(Me.QuantityInput9)
		Me.Controls.Add(Me.QuantityInput0)
		Me.Controls.Add(Me.QuantityInput1)
		Me.Controls.Add(Me.QuantityInput2)
		Me.Controls.Add(Me.QuantityInput3)
		Me.Controls.Add(Me.QuantityInput4)
		Me.Controls.Add(Me.QuantityInput5)
		Me.Controls.Add(Me.QuantityInput6)
		Me.Controls.Add(Me.Caption28)
		Me.Controls.Add(Me.Caption27)
		Me.Controls.Add(Me.Caption26)
		Me.Controls.Add(Me.Caption25)
		Me.Controls.Add(Me.Caption24)
		Me.Controls.Add(Me.Caption23)
		Me.Controls.Add(Me.Caption22)
		Me.Controls.Add(Me.Caption21)
		Me.Controls.Add(Me.Caption20)
		Me.Controls.Add(Me.Caption19)
		Me.Controls.Add(Me.Caption18)
		Me.Controls.Add(Me.Caption17)
		Me.Controls.Add(Me.Caption16)
		Me.Controls.Add(Me.Caption15)
		Me.Controls.Add(Me.Caption14)
		Me.Controls.Add(Me.Caption13)
		Me.Controls.Add(Me.Caption12)
		Me.Controls.Add(Me.Title)
		Me.Controls.Add(Me.Rule30)
		Me.Controls.Add(Me.Rule31)
		Me.Controls.Add(Me.Rule32)
		Me.Controls.Add(Me.Rule33)
		Me.Controls.Add(Me.Rule34)
		Me.Controls.Add(Me.Rule35)
		Me.Controls.Add(Me.Rule36)
		Me.Controls.Add(Me.Rule37)
		Me.Controls.Add(Me.Rule38)
		Me.Controls.Add(Me.Cell39)
		Me.Controls.Add(Me.Cell40)
		Me.Controls.Add(Me.Rule41)
		Me.Controls.Add(Me.Rule42)
		Me.Controls.Add(Me.Rule43)
		Me.Controls.Add(Me.Rule44)
		Me.Controls.Add(Me.Rule45)
		Me.Controls.Add(Me.Rule46)
		Me.Controls.Add(Me.Rule47)
		Me.Controls.Add(Me.Rule48)
		Me.Controls.Add(Me.Rule49)
		Me.Controls.Add(Me.Rule50)
		Me.Controls.Add(Me.Rule51)
		Me.Controls.Add(Me.Rule52)
		Me.Controls.Add(Me.Rule53)
		Me.Controls.Add(Me.Rule54)
		Me.Controls.Add(Me.Rule55)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 28)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "WeightCalculatorForm3"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Aluminum Material List"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
