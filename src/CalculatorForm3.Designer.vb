Partial Friend Class CalculatorForm3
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

    Private components As System.ComponentModel.IContainer
    Public HintTip As System.Windows.Forms.ToolTip
    Public WithEvents ValueInput18 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput19 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput15 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput16 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput17 As System.Windows.Forms.TextBox
    Public WithEvents CalculateButton As System.Windows.Forms.Button
    Public WithEvents ValueInput5 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput6 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput7 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput8 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput9 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput10 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput11 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput12 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput14 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput4 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput3 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput2 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput1 As System.Windows.Forms.TextBox
    Public WithEvents ValueInput0 As System.Windows.Forms.TextBox
    Public WithEvents TitleLabel As System.Windows.Forms.Label
    Public WithEvents PromptLabel39 As System.Windows.Forms.Label
    Public WithEvents PromptLabel38 As System.Windows.Forms.Label
    Public WithEvents PromptLabel37 As System.Windows.Forms.Label
    Public WithEvents PromptLabel36 As System.Windows.Forms.Label
    Public WithEvents PromptLabel35 As System.Windows.Forms.Label
    Public WithEvents PromptLabel32 As System.Windows.Forms.Label
    Public WithEvents PromptLabel31 As System.Windows.Forms.Label
    Public WithEvents PromptLabel30 As System.Windows.Forms.Label
    Public WithEvents PromptLabel29 As System.Windows.Forms.Label
    Public WithEvents PromptLabel28 As System.Windows.Forms.Label
    Public WithEvents PromptLabel27 As System.Windows.Forms.Label
    Public WithEvents PromptLabel26 As System.Windows.Forms.Label
    Public WithEvents PromptLabel25 As System.Windows.Forms.Label
    Public WithEvents PromptLabel24 As System.Windows.Forms.Label
    Public WithEvents PromptLabel23 As System.Windows.Forms.Label
    Public WithEvents PromptLabel22 As System.Windows.Forms.Label
    Public WithEvents PromptLabel21 As System.Windows.Forms.Label
    Public WithEvents PromptLabel20 As System.Windows.Forms.Label
    Public WithEvents PromptLabel13 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalculatorForm3))
        Me.HintTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ValueInput18 = New System.Windows.Forms.TextBox
        Me.ValueInput19 = New System.Windows.Forms.TextBox
        Me.ValueInput15 = New System.Windows.Forms.TextBox
        Me.ValueInput16 = New System.Windows.Forms.TextBox
        Me.ValueInput17 = New System.Windows.Forms.TextBox
        Me.CalculateButton = New System.Windows.Forms.Button
        Me.ValueInput5 = New System.Windows.Forms.TextBox
        Me.ValueInput6 = New System.Windows.Forms.TextBox
        Me.ValueInput7 = New System.Windows.Forms.TextBox
        Me.ValueInput8 = New System.Windows.Forms.TextBox
        Me.ValueInput9 = New System.Windows.Forms.TextBox
        Me.ValueInput10 = New System.Windows.Forms.TextBox
        Me.ValueInput11 = New System.Windows.Forms.TextBox
        Me.ValueInput12 = New System.Windows.Forms.TextBox
        Me.ValueInput14 = New System.Windows.Forms.TextBox
        Me.ValueInput4 = New System.Windows.Forms.TextBox
        Me.ValueInput3 = New System.Windows.Forms.TextBox
        Me.ValueInput2 = New System.Windows.Forms.TextBox
        Me.ValueInput1 = New System.Windows.Forms.TextBox
        Me.ValueInput0 = New System.Windows.Forms.TextBox
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.PromptLabel39 = New System.Windows.Forms.Label
        Me.PromptLabel38 = New System.Windows.Forms.Label
        Me.PromptLabel37 = New System.Windows.Forms.Label
        Me.PromptLabel36 = New System.Windows.Forms.Label
        Me.PromptLabel35 = New System.Windows.Forms.Label
        Me.PromptLabel32 = New System.Windows.Forms.Label
        Me.PromptLabel31 = New System.Windows.Forms.Label
        Me.PromptLabel30 = New System.Windows.Forms.Label
        Me.PromptLabel29 = New System.Windows.Forms.Label
        Me.PromptLabel28 = New System.Windows.Forms.Label
        Me.PromptLabel27 = New System.Windows.Forms.Label
        Me.PromptLabel26 = New System.Windows.Forms.Label
        Me.PromptLabel25 = New System.Windows.Forms.Label
        Me.PromptLabel24 = New System.Windows.Forms.Label
        Me.PromptLabel23 = New System.Windows.Forms.Label
        Me.PromptLabel22 = New System.Windows.Forms.Label
        Me.PromptLabel21 = New System.Windows.Forms.Label
        Me.PromptLabel20 = New System.Windows.Forms.Label
        Me.PromptLabel13 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ValueInput18
        '
        Me.ValueInput18.AcceptsReturn = True
        Me.ValueInput18.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput18.Location = New System.Drawing.Point(259, 544)
        Me.ValueInput18.MaxLength = 0
        Me.ValueInput18.Name = "_diff_lq_52"
        Me.ValueInput18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput18.Size = New System.Drawing.Size(29, 30)
        Me.ValueInput18.TabIndex = 18
        '
        'ValueInput19
        '
        Me.ValueInput19.AcceptsReturn = True
        Me.ValueInput19.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput19.Location = New System.Drawing.Point(259, 590)
        Me.ValueInput19.MaxLength = 0
        Me.ValueInput19.Name = "_diff_lq_53"
        Me.ValueInput19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput19.Size = New System.Drawing.Size(29, 30)
        Me.ValueInput19.TabIndex = 19
        '
        'ValueInput15
        '
        Me.ValueInput15.AcceptsReturn = True
        Me.ValueInput15.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput15.Location = New System.Drawing.Point(259, 390)
        Me.ValueInput15.MaxLength = 0
        Me.ValueInput15.Name = "_diff_lq_49"
        Me.ValueInput15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput15.Size = New System.Drawing.Size(29, 30)
        Me.ValueInput15.TabIndex = 15
        '
        'ValueInput16
        '
        Me.ValueInput16.AcceptsReturn = True
        Me.ValueInput16.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput16.Location = New System.Drawing.Point(259, 434)
        Me.ValueInput16.MaxLength = 0
        Me.ValueInput16.Name = "_diff_lq_50"
        Me.ValueInput16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput16.Size = New System.Drawing.Size(29, 30)
        Me.ValueInput16.TabIndex = 16
        '
        'ValueInput17
        '
        Me.ValueInput17.AcceptsReturn = True
        Me.ValueInput17.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput17.Location = New System.Drawing.Point(259, 484)
        Me.ValueInput17.MaxLength = 0
        Me.ValueInput17.Name = "_diff_lq_51"
        Me.ValueInput17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput17.Size = New System.Drawing.Size(29, 29)
        Me.ValueInput17.TabIndex = 17
        '
        'CalculateButton
        '
        Me.CalculateButton.BackColor = System.Drawing.SystemColors.Control
        Me.CalculateButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CalculateButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CalculateButton.Location = New System.Drawing.Point(474, 569)
        Me.CalculateButton.Name = "Command1"
        Me.CalculateButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CalculateButton.Size = New System.Drawing.Size(109, 43)
        Me.CalculateButton.TabIndex = 33
        Me.CalculateButton.Text = "Data Processing"
        Me.CalculateButton.UseVisualStyleBackColor = False
        '
        'ValueInput5
        '
        Me.ValueInput5.AcceptsReturn = True
        Me.ValueInput5.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput5.Location = New System.Drawing.Point(259, 267)
        Me.ValueInput5.MaxLength = 0
        Me.ValueInput5.Name = "_diff_lq_40"
        Me.ValueInput5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput5.Size = New System.Drawing.Size(29, 30)
        Me.ValueInput5.TabIndex = 5
        '
        'ValueInput6
        '
        Me.ValueInput6.AcceptsReturn = True
        Me.ValueInput6.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput6.Location = New System.Drawing.Point(259, 308)
        Me.ValueInput6.MaxLength = 0
        Me.ValueInput6.Name = "_diff_lq_41"
        Me.ValueInput6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput6.Size = New System.Drawing.Size(29, 29)
        Me.ValueInput6.TabIndex = 6
        '
        'ValueInput7
        '
        Me.ValueInput7.AcceptsReturn = True
        Me.ValueInput7.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput7.Location = New System.Drawing.Point(558, 82)
        Me.ValueInput7.MaxLength = 0
        Me.ValueInput7.Name = "_diff_lq_42"
        Me.ValueInput7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput7.Size = New System.Drawing.Size(29, 30)
        Me.ValueInput7.TabIndex = 7
        '
        'ValueInput8
        '
        Me.ValueInput8.AcceptsReturn = True
        Me.ValueInput8.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput8.Location = New System.Drawing.Point(558, 121)
        Me.ValueInput8.MaxLength = 0
        Me.ValueInput8.Name = "_diff_lq_43"
        Me.ValueInput8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput8.Size = New System.Drawing.Size(29, 29)
        Me.ValueInput8.TabIndex = 8
        '
        'ValueInput9
        '
        Me.ValueInput9.AcceptsReturn = True
        Me.ValueInput9.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput9.Location = New System.Drawing.Point(558, 162)
        Me.ValueInput9.MaxLength = 0
        Me.ValueInput9.Name = "_diff_lq_44"
        Me.ValueInput9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput9.Size = New System.Drawing.Size(29, 30)
        Me.ValueInput9.TabIndex = 9
        '
        'ValueInput10
        '
        Me.ValueInput10.AcceptsReturn = True
        Me.ValueInput10.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput10.Location = New System.Drawing.Point(558, 201)
        Me.ValueInput10.MaxLength = 0
        Me.ValueInput10.Name = "_diff_lq_45"
        Me.ValueInput10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput10.Size = New System.Drawing.Size(29, 29)
        Me.ValueInput10.TabIndex = 10
        '
        'ValueInput11
        '
        Me.ValueInput11.AcceptsReturn = True
        Me.ValueInput11.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput11.Location = New System.Drawing.Point(558, 247)
        Me.ValueInput11.MaxLength = 0
        Me.ValueInput11.Name = "_diff_lq_46"
        Me.ValueInput11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput11.Size = New System.Drawing.Size(29, 30)
        Me.ValueInput11.TabIndex = 11
        '
        'ValueInput12
        '
        Me.ValueInput12.AcceptsReturn = True
        Me.ValueInput12.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput12.Location = New System.Drawing.Point(558, 292)
        Me.ValueInput12.MaxLength = 0
        Me.ValueInput12.Name = "_diff_lq_47"
        Me.ValueInput12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput12.Size = New System.Drawing.Size(29, 29)
        Me.ValueInput12.TabIndex = 12
        '
        'ValueInput14
        '
        Me.ValueInput14.AcceptsReturn = True
        Me.ValueInput14.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput14.Location = New System.Drawing.Point(259, 352)
        Me.ValueInput14.MaxLength = 0
        Me.ValueInput14.Name = "_diff_lq_48"
        Me.ValueInput14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput14.Size = New System.Drawing.Size(29, 30)
        Me.ValueInput14.TabIndex = 14
        '
        'ValueInput4
        '
        Me.ValueInput4.AcceptsReturn = True
        Me.ValueInput4.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput4.Location = New System.Drawing.Point(259, 225)
        Me.ValueInput4.MaxLength = 0
        Me.ValueInput4.Name = "_diff_lq_39"
        Me.ValueInput4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput4.Size = New System.Drawing.Size(29, 30)
        Me.ValueInput4.TabIndex = 4
        '
        'ValueInput3
        '
        Me.ValueInput3.AcceptsReturn = True
        Me.ValueInput3.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput3.Location = New System.Drawing.Point(259, 192)
        Me.ValueInput3.MaxLength = 0
        Me.ValueInput3.Name = "_diff_lq_38"
        Me.ValueInput3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput3.Size = New System.Drawing.Size(29, 30)
        Me.ValueInput3.TabIndex = 3
        '
        'ValueInput2
        '
        Me.ValueInput2.AcceptsReturn = True
        Me.ValueInput2.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput2.Location = New System.Drawing.Point(259, 156)
        Me.ValueInput2.MaxLength = 0
        Me.ValueInput2.Name = "_diff_lq_37"
        Me.ValueInput2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput2.Size = New System.Drawing.Size(29, 31)
        Me.ValueInput2.TabIndex = 2
        '
        'ValueInput1
        '
        Me.ValueInput1.AcceptsReturn = True
        Me.ValueInput1.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput1.Location = New System.Drawing.Point(259, 118)
        Me.ValueInput1.MaxLength = 0
        Me.ValueInput1.Name = "_diff_lq_36"
        Me.ValueInput1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput1.Size = New System.Drawing.Size(29, 30)
        Me.ValueInput1.TabIndex = 1
        '
        'ValueInput0
        '
        Me.ValueInput0.AcceptsReturn = True
        Me.ValueInput0.BackColor = System.Drawing.SystemColors.Window
        Me.ValueInput0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ValueInput0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueInput0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ValueInput0.Location = New System.Drawing.Point(259, 80)
        Me.ValueInput0.MaxLength = 0
        Me.ValueInput0.Name = "_diff_lq_35"
        Me.ValueInput0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValueInput0.Size = New System.Drawing.Size(29, 30)
        Me.ValueInput0.TabIndex = 0
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.SystemColors.Window
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Blue
        Me.TitleLabel.Location = New System.Drawing.Point(6, 10)
        Me.TitleLabel.Name = "Label5"
        Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleLabel.Size = New System.Drawing.Size(593, 61)
        Me.TitleLabel.TabIndex = 40
        Me.TitleLabel.Text = "Here are some additional properties of the electrolyte that will be used in this " & _
            "calculation:"
        '
        'PromptLabel39
        '
        Me.PromptLabel39.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel39.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel39.Location = New System.Drawing.Point(8, 540)
        Me.PromptLabel39.Name = "_Label1_57"
        Me.PromptLabel39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel39.Size = New System.Drawing.Size(239, 32)
        Me.PromptLabel39.TabIndex = 39
        Me.PromptLabel39.Text = "Activity Coefficient, Ba++ cation"
        '
        'PromptLabel38
        '
        Me.PromptLabel38.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel38.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel38.Location = New System.Drawing.Point(8, 582)
        Me.PromptLabel38.Name = "_Label1_58"
        Me.PromptLabel38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel38.Size = New System.Drawing.Size(240, 32)
        Me.PromptLabel38.TabIndex = 38
        Me.PromptLabel38.Text = "Activity Coefficient, SO4-- anion"
        '
        'PromptLabel37
        '
        Me.PromptLabel37.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel37.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel37.Location = New System.Drawing.Point(8, 388)
        Me.PromptLabel37.Name = "_Label1_54"
        Me.PromptLabel37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel37.Size = New System.Drawing.Size(237, 32)
        Me.PromptLabel37.TabIndex = 37
        Me.PromptLabel37.Text = "b (Li-SO4) / kg.mol-1"
        '
        'PromptLabel36
        '
        Me.PromptLabel36.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel36.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel36.Location = New System.Drawing.Point(8, 432)
        Me.PromptLabel36.Name = "_Label1_55"
        Me.PromptLabel36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel36.Size = New System.Drawing.Size(240, 33)
        Me.PromptLabel36.TabIndex = 36
        Me.PromptLabel36.Text = "b (Na-SO4) / kg.mol-1"
        '
        'PromptLabel35
        '
        Me.PromptLabel35.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel35.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel35.Location = New System.Drawing.Point(8, 476)
        Me.PromptLabel35.Name = "_Label1_56"
        Me.PromptLabel35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel35.Size = New System.Drawing.Size(245, 53)
        Me.PromptLabel35.TabIndex = 35
        Me.PromptLabel35.Text = "b (K-SO4) / kg.mol-1"
        '
        'PromptLabel32
        '
        Me.PromptLabel32.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel32.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel32.Location = New System.Drawing.Point(13, 80)
        Me.PromptLabel32.Name = "_Label1_40"
        Me.PromptLabel32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel32.Size = New System.Drawing.Size(225, 32)
        Me.PromptLabel32.TabIndex = 32
        Me.PromptLabel32.Text = "Activity Coefficient, K+ cation"
        '
        'PromptLabel31
        '
        Me.PromptLabel31.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel31.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel31.Location = New System.Drawing.Point(11, 116)
        Me.PromptLabel31.Name = "_Label1_41"
        Me.PromptLabel31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel31.Size = New System.Drawing.Size(225, 32)
        Me.PromptLabel31.TabIndex = 31
        Me.PromptLabel31.Text = "Activity Coefficient, Mg++ cation"
        '
        'PromptLabel30
        '
        Me.PromptLabel30.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel30.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel30.Location = New System.Drawing.Point(14, 156)
        Me.PromptLabel30.Name = "_Label1_42"
        Me.PromptLabel30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel30.Size = New System.Drawing.Size(222, 31)
        Me.PromptLabel30.TabIndex = 30
        Me.PromptLabel30.Text = "Activity Coefficient, Na+ cation"
        '
        'PromptLabel29
        '
        Me.PromptLabel29.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel29.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel29.Location = New System.Drawing.Point(11, 190)
        Me.PromptLabel29.Name = "_Label1_43"
        Me.PromptLabel29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel29.Size = New System.Drawing.Size(225, 30)
        Me.PromptLabel29.TabIndex = 29
        Me.PromptLabel29.Text = "Activity Coefficient, Ca++ cation"
        '
        'PromptLabel28
        '
        Me.PromptLabel28.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel28.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel28.Location = New System.Drawing.Point(11, 228)
        Me.PromptLabel28.Name = "_Label1_44"
        Me.PromptLabel28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel28.Size = New System.Drawing.Size(225, 32)
        Me.PromptLabel28.TabIndex = 28
        Me.PromptLabel28.Text = "Activity Coefficient, Li+ cation"
        '
        'PromptLabel27
        '
        Me.PromptLabel27.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel27.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel27.Location = New System.Drawing.Point(13, 267)
        Me.PromptLabel27.Name = "_Label1_45"
        Me.PromptLabel27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel27.Size = New System.Drawing.Size(223, 32)
        Me.PromptLabel27.TabIndex = 27
        Me.PromptLabel27.Text = "Activity Coefficient, NH4+ cation"
        '
        'PromptLabel26
        '
        Me.PromptLabel26.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel26.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel26.Location = New System.Drawing.Point(11, 308)
        Me.PromptLabel26.Name = "_Label1_46"
        Me.PromptLabel26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel26.Size = New System.Drawing.Size(225, 30)
        Me.PromptLabel26.TabIndex = 26
        Me.PromptLabel26.Text = "Activity Coefficient, H+ cation"
        '
        'PromptLabel25
        '
        Me.PromptLabel25.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel25.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel25.Location = New System.Drawing.Point(308, 82)
        Me.PromptLabel25.Name = "_Label1_47"
        Me.PromptLabel25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel25.Size = New System.Drawing.Size(240, 30)
        Me.PromptLabel25.TabIndex = 25
        Me.PromptLabel25.Text = "b (H-Cl) / kg.mol-1"
        '
        'PromptLabel24
        '
        Me.PromptLabel24.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel24.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel24.Location = New System.Drawing.Point(308, 119)
        Me.PromptLabel24.Name = "_Label1_48"
        Me.PromptLabel24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel24.Size = New System.Drawing.Size(244, 34)
        Me.PromptLabel24.TabIndex = 24
        Me.PromptLabel24.Text = "b (H-HCO3) / kg.mol-1"
        '
        'PromptLabel23
        '
        Me.PromptLabel23.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel23.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel23.Location = New System.Drawing.Point(308, 158)
        Me.PromptLabel23.Name = "_Label1_49"
        Me.PromptLabel23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel23.Size = New System.Drawing.Size(243, 33)
        Me.PromptLabel23.TabIndex = 23
        Me.PromptLabel23.Text = "b (H-CO3) / kg.mol-1"
        '
        'PromptLabel22
        '
        Me.PromptLabel22.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel22.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel22.Location = New System.Drawing.Point(308, 201)
        Me.PromptLabel22.Name = "_Label1_50"
        Me.PromptLabel22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel22.Size = New System.Drawing.Size(244, 40)
        Me.PromptLabel22.TabIndex = 22
        Me.PromptLabel22.Text = "b (H-SO4), primary deprotonation interaction / kg.mol-1"
        '
        'PromptLabel21
        '
        Me.PromptLabel21.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel21.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel21.Location = New System.Drawing.Point(308, 244)
        Me.PromptLabel21.Name = "_Label1_51"
        Me.PromptLabel21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel21.Size = New System.Drawing.Size(243, 35)
        Me.PromptLabel21.TabIndex = 21
        Me.PromptLabel21.Text = "b (K-NH4) / kg.mol-1"
        '
        'PromptLabel20
        '
        Me.PromptLabel20.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel20.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel20.Location = New System.Drawing.Point(308, 294)
        Me.PromptLabel20.Name = "_Label1_52"
        Me.PromptLabel20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel20.Size = New System.Drawing.Size(240, 33)
        Me.PromptLabel20.TabIndex = 20
        Me.PromptLabel20.Text = "b (K-HCO3) / kg.mol-1"
        '
        'PromptLabel13
        '
        Me.PromptLabel13.BackColor = System.Drawing.SystemColors.Window
        Me.PromptLabel13.Cursor = System.Windows.Forms.Cursors.Default
        Me.PromptLabel13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PromptLabel13.Location = New System.Drawing.Point(8, 348)
        Me.PromptLabel13.Name = "_Label1_53"
        Me.PromptLabel13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PromptLabel13.Size = New System.Drawing.Size(240, 38)
        Me.PromptLabel13.TabIndex = 13
        Me.PromptLabel13.Text = "Activity Coefficient, HSO4- anion"
        '
        'CalculatorForm3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(598, 621)
        Me.Controls.Add(Me.ValueInput18)
        Me.Controls.Add(Me.ValueInput19)
        Me.Controls.Add(Me.ValueInput15)
        Me.Controls.Add(Me.ValueInput16)
        Me.Controls.Add(Me.ValueInput17)
        Me.Controls.Add(Me.CalculateButton)
        Me.Controls.Add(Me.ValueInput5)
        Me.Controls.Add(Me.ValueInput6)
        Me.Controls.Add(Me.ValueInput7)
        Me.Controls.Add(Me.ValueInput8)
        Me.Controls.Add(Me.ValueInput9)
        Me.Controls.Add(Me.ValueInput10)
        Me.Controls.Add(Me.ValueInput11)
        Me.Controls.Add(Me.ValueInput12)
        Me.Controls.Add(Me.ValueInput14)
        Me.Controls.Add(Me.ValueInput4)
        Me.Controls.Add(Me.ValueInput3)
        Me.Controls.Add(Me.ValueInput2)
        Me.Controls.Add(Me.ValueInput1)
        Me.Controls.Add(Me.ValueInput0)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.PromptLabel39)
        Me.Controls.Add(Me.PromptLabel38)
        Me.Controls.Add(Me.PromptLabel37)
        Me.Controls.Add(Me.PromptLabel36)
        Me.Controls.Add(Me.PromptLabel35)
        Me.Controls.Add(Me.PromptLabel32)
        Me.Controls.Add(Me.PromptLabel31)
        Me.Controls.Add(Me.PromptLabel30)
        Me.Controls.Add(Me.PromptLabel29)
        Me.Controls.Add(Me.PromptLabel28)
        Me.Controls.Add(Me.PromptLabel27)
        Me.Controls.Add(Me.PromptLabel26)
        Me.Controls.Add(Me.PromptLabel25)
        Me.Controls.Add(Me.PromptLabel24)
        Me.Controls.Add(Me.PromptLabel23)
        Me.Controls.Add(Me.PromptLabel22)
        Me.Controls.Add(Me.PromptLabel21)
        Me.Controls.Add(Me.PromptLabel20)
        Me.Controls.Add(Me.PromptLabel13)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("MainForm10.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MainForm10"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activity Coefficient"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
