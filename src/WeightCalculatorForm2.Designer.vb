Partial Class WeightCalculatorForm2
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
    Public HintTips As System.Windows.Forms.ToolTip
    Public WithEvents CalculateButton As System.Windows.Forms.Button
    Public WithEvents WeightInput26 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput25 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput24 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput23 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput22 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput21 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput20 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput19 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput18 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput17 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput16 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput15 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput14 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput13 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput12 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput11 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput10 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput9 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput8 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput7 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput6 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput5 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput4 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput3 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput2 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput1 As System.Windows.Forms.TextBox
    Public WithEvents WeightInput0 As System.Windows.Forms.TextBox
    Public WithEvents TitleLabel As System.Windows.Forms.Label
    Public WithEvents CaptionLabel55 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel54 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel53 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel52 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel51 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel50 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel49 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel48 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel47 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel46 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel45 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel44 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel43 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel42 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel41 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel40 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel39 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel38 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel37 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel36 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel35 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel34 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel33 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel32 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel31 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel30 As System.Windows.Forms.Label
    Public WithEvents CaptionLabel29 As System.Windows.Forms.Label

    'This method is required by the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WeightCalculatorForm2))
        HintTips = New System.Windows.Forms.ToolTip(components)
        CalculateButton = New System.Windows.Forms.Button
        WeightInput26 = New System.Windows.Forms.TextBox
        WeightInput25 = New System.Windows.Forms.TextBox
        WeightInput24 = New System.Windows.Forms.TextBox
        WeightInput23 = New System.Windows.Forms.TextBox
        WeightInput22 = New System.Windows.Forms.TextBox
        WeightInput21 = New System.Windows.Forms.TextBox
        WeightInput20 = New System.Windows.Forms.TextBox
        WeightInput19 = New System.Windows.Forms.TextBox
        WeightInput18 = New System.Windows.Forms.TextBox
        WeightInput17 = New System.Windows.Forms.TextBox
        WeightInput16 = New System.Windows.Forms.TextBox
        WeightInput15 = New System.Windows.Forms.TextBox
        WeightInput14 = New System.Windows.Forms.TextBox
        WeightInput13 = New System.Windows.Forms.TextBox
        WeightInput12 = New System.Windows.Forms.TextBox
        WeightInput11 = New System.Windows.Forms.TextBox
        WeightInput10 = New System.Windows.Forms.TextBox
        WeightInput9 = New System.Windows.Forms.TextBox
        WeightInput8 = New System.Windows.Forms.TextBox
        WeightInput7 = New System.Windows.Forms.TextBox
        WeightInput6 = New System.Windows.Forms.TextBox
        WeightInput5 = New System.Windows.Forms.TextBox
        WeightInput4 = New System.Windows.Forms.TextBox
        WeightInput3 = New System.Windows.Forms.TextBox
        WeightInput2 = New System.Windows.Forms.TextBox
        WeightInput1 = New System.Windows.Forms.TextBox
        WeightInput0 = New System.Windows.Forms.TextBox
        TitleLabel = New System.Windows.Forms.Label
        CaptionLabel55 = New System.Windows.Forms.Label
        CaptionLabel54 = New System.Windows.Forms.Label
        CaptionLabel53 = New System.Windows.Forms.Label
        CaptionLabel52 = New System.Windows.Forms.Label
        CaptionLabel51 = New System.Windows.Forms.Label
        CaptionLabel50 = New System.Windows.Forms.Label
        CaptionLabel49 = New System.Windows.Forms.Label
        CaptionLabel48 = New System.Windows.Forms.Label
        CaptionLabel47 = New System.Windows.Forms.Label
        CaptionLabel46 = New System.Windows.Forms.Label
        CaptionLabel45 = New System.Windows.Forms.Label
        CaptionLabel44 = New System.Windows.Forms.Label
        CaptionLabel43 = New System.Windows.Forms.Label
        CaptionLabel42 = New System.Windows.Forms.Label
        CaptionLabel41 = New System.Windows.Forms.Label
        CaptionLabel40 = New System.Windows.Forms.Label
        CaptionLabel39 = New System.Windows.Forms.Label
        CaptionLabel38 = New System.Windows.Forms.Label
        CaptionLabel37 = New System.Windows.Forms.Label
        CaptionLabel36 = New System.Windows.Forms.Label
        CaptionLabel35 = New System.Windows.Forms.Label
        CaptionLabel34 = New System.Windows.Forms.Label
        CaptionLabel33 = New System.Windows.Forms.Label
        CaptionLabel32 = New System.Windows.Forms.Label
        CaptionLabel31 = New System.Windows.Forms.Label
        CaptionLabel30 = New System.Windows.Forms.Label
        CaptionLabel29 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'CalculateButton
        '
        Me.CalculateButton.BackColor = System.Drawing.SystemColors.Control
        Me.CalculateButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.CalculateButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CalculateButton.Location = New System.Drawing.Point(403, 519)
        Me.CalculateButton.Name = "Command1"
        Me.CalculateButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CalculateButton.Size = New System.Drawing.Size(109, 39)
        Me.CalculateButton.TabIndex = 28
        Me.CalculateButton.Text = "Submit"
        Me.CalculateButton.UseVisualStyleBackColor = False
        '
        'WeightInput26
        '
        Me.WeightInput26.AcceptsReturn = True
        Me.WeightInput26.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput26.Location = New System.Drawing.Point(258, 92)
        Me.WeightInput26.MaxLength = 0
        Me.WeightInput26.Name = "_d_gas_26"
        Me.WeightInput26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput26.Size = New System.Drawing.Size(26, 30)
        Me.WeightInput26.TabIndex = 26
        '
        'WeightInput25
        '
        Me.WeightInput25.AcceptsReturn = True
        Me.WeightInput25.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput25.Location = New System.Drawing.Point(334, 498)
        Me.WeightInput25.MaxLength = 0
        Me.WeightInput25.Name = "_d_gas_25"
        Me.WeightInput25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput25.Size = New System.Drawing.Size(27, 29)
        Me.WeightInput25.TabIndex = 25
        '
        'WeightInput24
        '
        Me.WeightInput24.AcceptsReturn = True
        Me.WeightInput24.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput24.Location = New System.Drawing.Point(176, 398)
        Me.WeightInput24.MaxLength = 0
        Me.WeightInput24.Name = "_d_gas_24"
        Me.WeightInput24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput24.Size = New System.Drawing.Size(28, 29)
        Me.WeightInput24.TabIndex = 24
        '
        'WeightInput23
        '
        Me.WeightInput23.AcceptsReturn = True
        Me.WeightInput23.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput23.Location = New System.Drawing.Point(176, 366)
        Me.WeightInput23.MaxLength = 0
        Me.WeightInput23.Name = "_d_gas_23"
        Me.WeightInput23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput23.Size = New System.Drawing.Size(28, 29)
        Me.WeightInput23.TabIndex = 23
        '
        'WeightInput22
        '
        Me.WeightInput22.AcceptsReturn = True
        Me.WeightInput22.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput22.Location = New System.Drawing.Point(176, 334)
        Me.WeightInput22.MaxLength = 0
        Me.WeightInput22.Name = "_d_gas_22"
        Me.WeightInput22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput22.Size = New System.Drawing.Size(28, 29)
        Me.WeightInput22.TabIndex = 22
        '
        'WeightInput21
        '
        Me.WeightInput21.AcceptsReturn = True
        Me.WeightInput21.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput21.Location = New System.Drawing.Point(176, 299)
        Me.WeightInput21.MaxLength = 0
        Me.WeightInput21.Name = "_d_gas_21"
        Me.WeightInput21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput21.Size = New System.Drawing.Size(28, 28)
        Me.WeightInput21.TabIndex = 21
        '
        'WeightInput20
        '
        Me.WeightInput20.AcceptsReturn = True
        Me.WeightInput20.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput20.Location = New System.Drawing.Point(212, 452)
        Me.WeightInput20.MaxLength = 0
        Me.WeightInput20.Name = "_d_gas_20"
        Me.WeightInput20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput20.Size = New System.Drawing.Size(27, 28)
        Me.WeightInput20.TabIndex = 20
        '
        'WeightInput19
        '
        Me.WeightInput19.AcceptsReturn = True
        Me.WeightInput19.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput19.Location = New System.Drawing.Point(176, 261)
        Me.WeightInput19.MaxLength = 0
        Me.WeightInput19.Name = "_d_gas_19"
        Me.WeightInput19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput19.Size = New System.Drawing.Size(28, 29)
        Me.WeightInput19.TabIndex = 19
        '
        'WeightInput18
        '
        Me.WeightInput18.AcceptsReturn = True
        Me.WeightInput18.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput18.Location = New System.Drawing.Point(176, 228)
        Me.WeightInput18.MaxLength = 0
        Me.WeightInput18.Name = "_d_gas_18"
        Me.WeightInput18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput18.Size = New System.Drawing.Size(28, 29)
        Me.WeightInput18.TabIndex = 18
        '
        'WeightInput17
        '
        Me.WeightInput17.AcceptsReturn = True
        Me.WeightInput17.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput17.Location = New System.Drawing.Point(176, 196)
        Me.WeightInput17.MaxLength = 0
        Me.WeightInput17.Name = "_d_gas_17"
        Me.WeightInput17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput17.Size = New System.Drawing.Size(28, 29)
        Me.WeightInput17.TabIndex = 17
        '
        'WeightInput16
        '
        Me.WeightInput16.AcceptsReturn = True
        Me.WeightInput16.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput16.Location = New System.Drawing.Point(176, 162)
        Me.WeightInput16.MaxLength = 0
        Me.WeightInput16.Name = "_d_gas_16"
        Me.WeightInput16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput16.Size = New System.Drawing.Size(28, 29)
        Me.WeightInput16.TabIndex = 16
        '
        'WeightInput15
        '
        Me.WeightInput15.AcceptsReturn = True
        Me.WeightInput15.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput15.Location = New System.Drawing.Point(176, 126)
        Me.WeightInput15.MaxLength = 0
        Me.WeightInput15.Name = "_d_gas_15"
        Me.WeightInput15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput15.Size = New System.Drawing.Size(28, 29)
        Me.WeightInput15.TabIndex = 15
        '
        'WeightInput14
        '
        Me.WeightInput14.AcceptsReturn = True
        Me.WeightInput14.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput14.Location = New System.Drawing.Point(176, 92)
        Me.WeightInput14.MaxLength = 0
        Me.WeightInput14.Name = "_d_gas_14"
        Me.WeightInput14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput14.Size = New System.Drawing.Size(28, 30)
        Me.WeightInput14.TabIndex = 14
        '
        'WeightInput13
        '
        Me.WeightInput13.AcceptsReturn = True
        Me.WeightInput13.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput13.Location = New System.Drawing.Point(78, 527)
        Me.WeightInput13.MaxLength = 0
        Me.WeightInput13.Name = "_d_gas_13"
        Me.WeightInput13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput13.Size = New System.Drawing.Size(26, 29)
        Me.WeightInput13.TabIndex = 13
        '
        'WeightInput12
        '
        Me.WeightInput12.AcceptsReturn = True
        Me.WeightInput12.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput12.Location = New System.Drawing.Point(78, 494)
        Me.WeightInput12.MaxLength = 0
        Me.WeightInput12.Name = "_d_gas_12"
        Me.WeightInput12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput12.Size = New System.Drawing.Size(26, 29)
        Me.WeightInput12.TabIndex = 12
        '
        'WeightInput11
        '
        Me.WeightInput11.AcceptsReturn = True
        Me.WeightInput11.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput11.Location = New System.Drawing.Point(78, 462)
        Me.WeightInput11.MaxLength = 0
        Me.WeightInput11.Name = "_d_gas_11"
        Me.WeightInput11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput11.Size = New System.Drawing.Size(26, 29)
        Me.WeightInput11.TabIndex = 11
        '
        'WeightInput10
        '
        Me.WeightInput10.AcceptsReturn = True
        Me.WeightInput10.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput10.Location = New System.Drawing.Point(78, 425)
        Me.WeightInput10.MaxLength = 0
        Me.WeightInput10.Name = "_d_gas_10"
        Me.WeightInput10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput10.Size = New System.Drawing.Size(26, 28)
        Me.WeightInput10.TabIndex = 10
        '
        'WeightInput9
        '
        Me.WeightInput9.AcceptsReturn = True
        Me.WeightInput9.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput9.Location = New System.Drawing.Point(78, 391)
        Me.WeightInput9.MaxLength = 0
        Me.WeightInput9.Name = "_d_gas_9"
        Me.WeightInput9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput9.Size = New System.Drawing.Size(26, 29)
        Me.WeightInput9.TabIndex = 9
        '
        'WeightInput8
        '
        Me.WeightInput8.AcceptsReturn = True
        Me.WeightInput8.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput8.Location = New System.Drawing.Point(78, 356)
        Me.WeightInput8.MaxLength = 0
        Me.WeightInput8.Name = "_d_gas_8"
        Me.WeightInput8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput8.Size = New System.Drawing.Size(26, 28)
        Me.WeightInput8.TabIndex = 8
        '
        'WeightInput7
        '
        Me.WeightInput7.AcceptsReturn = True
        Me.WeightInput7.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput7.Location = New System.Drawing.Point(78, 322)
        Me.WeightInput7.MaxLength = 0
        Me.WeightInput7.Name = "_d_gas_7"
        Me.WeightInput7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput7.Size = New System.Drawing.Size(26, 29)
        Me.WeightInput7.TabIndex = 7
        '
        'WeightInput6
        '
        Me.WeightInput6.AcceptsReturn = True
        Me.WeightInput6.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput6.Location = New System.Drawing.Point(78, 292)
        Me.WeightInput6.MaxLength = 0
        Me.WeightInput6.Name = "_d_gas_6"
        Me.WeightInput6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput6.Size = New System.Drawing.Size(26, 28)
        Me.WeightInput6.TabIndex = 6
        '
        'WeightInput5
        '
        Me.WeightInput5.AcceptsReturn = True
        Me.WeightInput5.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput5.Location = New System.Drawing.Point(78, 255)
        Me.WeightInput5.MaxLength = 0
        Me.WeightInput5.Name = "_d_gas_5"
        Me.WeightInput5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput5.Size = New System.Drawing.Size(26, 29)
        Me.WeightInput5.TabIndex = 5
        '
        'WeightInput4
        '
        Me.WeightInput4.AcceptsReturn = True
        Me.WeightInput4.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput4.Location = New System.Drawing.Point(78, 222)
        Me.WeightInput4.MaxLength = 0
        Me.WeightInput4.Name = "_d_gas_4"
        Me.WeightInput4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput4.Size = New System.Drawing.Size(26, 29)
        Me.WeightInput4.TabIndex = 4
        '
        'WeightInput3
        '
        Me.WeightInput3.AcceptsReturn = True
        Me.WeightInput3.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput3.Location = New System.Drawing.Point(78, 187)
        Me.WeightInput3.MaxLength = 0
        Me.WeightInput3.Name = "_d_gas_3"
        Me.WeightInput3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput3.Size = New System.Drawing.Size(26, 28)
        Me.WeightInput3.TabIndex = 3
        '
        'WeightInput2
        '
        Me.WeightInput2.AcceptsReturn = True
        Me.WeightInput2.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput2.Location = New System.Drawing.Point(78, 155)
        Me.WeightInput2.MaxLength = 0
        Me.WeightInput2.Name = "_d_gas_2"
        Me.WeightInput2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput2.Size = New System.Drawing.Size(26, 28)
        Me.WeightInput2.TabIndex = 2
        '
        'WeightInput1
        '
        Me.WeightInput1.AcceptsReturn = True
        Me.WeightInput1.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput1.Location = New System.Drawing.Point(78, 123)
        Me.WeightInput1.MaxLength = 0
        Me.WeightInput1.Name = "_d_gas_1"
        Me.WeightInput1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput1.Size = New System.Drawing.Size(26, 28)
        Me.WeightInput1.TabIndex = 1
        '
        'WeightInput0
        '
        Me.WeightInput0.AcceptsReturn = True
        Me.WeightInput0.BackColor = System.Drawing.SystemColors.Window
        Me.WeightInput0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightInput0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeightInput0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightInput0.Location = New System.Drawing.Point(78, 92)
        Me.WeightInput0.MaxLength = 0
        Me.WeightInput0.Name = "_d_gas_0"
        Me.WeightInput0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightInput0.Size = New System.Drawing.Size(26, 30)
        Me.WeightInput0.TabIndex = 0
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.SystemColors.Window
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Blue
        Me.TitleLabel.Location = New System.Drawing.Point(5, 10)
        Me.TitleLabel.Name = "_Label8_6"
        Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleLabel.Size = New System.Drawing.Size(477, 64)
        Me.TitleLabel.TabIndex = 56
        Me.TitleLabel.Text = "As a rule of thumb, 1 cubic foot of dry natural gas will hold about 0.002 - 0.003 " & _
            "lb/day of              water vapor."
        '
        'CaptionLabel55
        '
        Me.CaptionLabel55.AutoSize = True
        Me.CaptionLabel55.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel55.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel55.Location = New System.Drawing.Point(217, 94)
        Me.CaptionLabel55.Name = "_Label1_26"
        Me.CaptionLabel55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel55.Size = New System.Drawing.Size(26, 17)
        Me.CaptionLabel55.TabIndex = 55
        Me.CaptionLabel55.Text = "H2S"
        '
        'CaptionLabel54
        '
        Me.CaptionLabel54.AutoSize = True
        Me.CaptionLabel54.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel54.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel54.Location = New System.Drawing.Point(110, 495)
        Me.CaptionLabel54.Name = "_Label1_25"
        Me.CaptionLabel54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel54.Size = New System.Drawing.Size(195, 17)
        Me.CaptionLabel54.TabIndex = 54
        Me.CaptionLabel54.Text = "Enter Gas Specific Gravity G"
        '
        'CaptionLabel53
        '
        Me.CaptionLabel53.AutoSize = True
        Me.CaptionLabel53.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel53.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel53.Location = New System.Drawing.Point(130, 404)
        Me.CaptionLabel53.Name = "_Label1_24"
        Me.CaptionLabel53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel53.Size = New System.Drawing.Size(38, 17)
        Me.CaptionLabel53.TabIndex = 53
        Me.CaptionLabel53.Text = "C5+"
        '
        'CaptionLabel52
        '
        Me.CaptionLabel52.AutoSize = True
        Me.CaptionLabel52.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel52.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel52.Location = New System.Drawing.Point(132, 367)
        Me.CaptionLabel52.Name = "_Label1_23"
        Me.CaptionLabel52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel52.Size = New System.Drawing.Size(31, 17)
        Me.CaptionLabel52.TabIndex = 52
        Me.CaptionLabel52.Text = "iC5"
        '
        'CaptionLabel51
        '
        Me.CaptionLabel51.AutoSize = True
        Me.CaptionLabel51.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel51.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel51.Location = New System.Drawing.Point(132, 335)
        Me.CaptionLabel51.Name = "_Label1_22"
        Me.CaptionLabel51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel51.Size = New System.Drawing.Size(30, 17)
        Me.CaptionLabel51.TabIndex = 51
        Me.CaptionLabel51.Text = "nC5"
        '
        'CaptionLabel50
        '
        Me.CaptionLabel50.AutoSize = True
        Me.CaptionLabel50.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel50.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel50.Location = New System.Drawing.Point(130, 300)
        Me.CaptionLabel50.Name = "_Label1_21"
        Me.CaptionLabel50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel50.Size = New System.Drawing.Size(35, 17)
        Me.CaptionLabel50.TabIndex = 50
        Me.CaptionLabel50.Text = "iC4"
        '
        'CaptionLabel49
        '
        Me.CaptionLabel49.AutoSize = True
        Me.CaptionLabel49.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel49.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel49.Location = New System.Drawing.Point(130, 452)
        Me.CaptionLabel49.Name = "_Label1_20"
        Me.CaptionLabel49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel49.Size = New System.Drawing.Size(63, 17)
        Me.CaptionLabel49.TabIndex = 49
        Me.CaptionLabel49.Text = "Nitrogen"
        '
        'CaptionLabel48
        '
        Me.CaptionLabel48.AutoSize = True
        Me.CaptionLabel48.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel48.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel48.Location = New System.Drawing.Point(133, 263)
        Me.CaptionLabel48.Name = "_Label1_19"
        Me.CaptionLabel48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel48.Size = New System.Drawing.Size(26, 17)
        Me.CaptionLabel48.TabIndex = 48
        Me.CaptionLabel48.Text = "C3"
        '
        'CaptionLabel47
        '
        Me.CaptionLabel47.AutoSize = True
        Me.CaptionLabel47.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel47.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel47.Location = New System.Drawing.Point(132, 229)
        Me.CaptionLabel47.Name = "_Label1_18"
        Me.CaptionLabel47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel47.Size = New System.Drawing.Size(36, 17)
        Me.CaptionLabel47.TabIndex = 47
        Me.CaptionLabel47.Text = "CO2"
        '
        'CaptionLabel46
        '
        Me.CaptionLabel46.AutoSize = True
        Me.CaptionLabel46.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel46.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel46.Location = New System.Drawing.Point(132, 197)
        Me.CaptionLabel46.Name = "_Label1_17"
        Me.CaptionLabel46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel46.Size = New System.Drawing.Size(38, 17)
        Me.CaptionLabel46.TabIndex = 46
        Me.CaptionLabel46.Text = "User"
        '
        'CaptionLabel45
        '
        Me.CaptionLabel45.AutoSize = True
        Me.CaptionLabel45.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel45.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel45.Location = New System.Drawing.Point(133, 164)
        Me.CaptionLabel45.Name = "_Label1_16"
        Me.CaptionLabel45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel45.Size = New System.Drawing.Size(39, 17)
        Me.CaptionLabel45.TabIndex = 45
        Me.CaptionLabel45.Text = "H2O"
        '
        'CaptionLabel44
        '
        Me.CaptionLabel44.AutoSize = True
        Me.CaptionLabel44.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel44.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel44.Location = New System.Drawing.Point(132, 127)
        Me.CaptionLabel44.Name = "_Label1_15"
        Me.CaptionLabel44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel44.Size = New System.Drawing.Size(31, 17)
        Me.CaptionLabel44.TabIndex = 44
        Me.CaptionLabel44.Text = "N2S"
        '
        'CaptionLabel43
        '
        Me.CaptionLabel43.AutoSize = True
        Me.CaptionLabel43.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel43.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel43.Location = New System.Drawing.Point(133, 94)
        Me.CaptionLabel43.Name = "_Label1_14"
        Me.CaptionLabel43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel43.Size = New System.Drawing.Size(25, 17)
        Me.CaptionLabel43.TabIndex = 43
        Me.CaptionLabel43.Text = "API"
        '
        'CaptionLabel42
        '
        Me.CaptionLabel42.AutoSize = True
        Me.CaptionLabel42.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel42.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel42.Location = New System.Drawing.Point(26, 528)
        Me.CaptionLabel42.Name = "_Label1_13"
        Me.CaptionLabel42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel42.Size = New System.Drawing.Size(23, 17)
        Me.CaptionLabel42.TabIndex = 42
        Me.CaptionLabel42.Text = "C2"
        '
        'CaptionLabel41
        '
        Me.CaptionLabel41.AutoSize = True
        Me.CaptionLabel41.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel41.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel41.Location = New System.Drawing.Point(26, 500)
        Me.CaptionLabel41.Name = "_Label1_12"
        Me.CaptionLabel41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel41.Size = New System.Drawing.Size(22, 17)
        Me.CaptionLabel41.TabIndex = 41
        Me.CaptionLabel41.Text = "C1"
        '
        'CaptionLabel40
        '
        Me.CaptionLabel40.AutoSize = True
        Me.CaptionLabel40.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel40.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel40.Location = New System.Drawing.Point(28, 462)
        Me.CaptionLabel40.Name = "_Label1_11"
        Me.CaptionLabel40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel40.Size = New System.Drawing.Size(25, 17)
        Me.CaptionLabel40.TabIndex = 40
        Me.CaptionLabel40.Text = "O2"
        '
        'CaptionLabel39
        '
        Me.CaptionLabel39.AutoSize = True
        Me.CaptionLabel39.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel39.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel39.Location = New System.Drawing.Point(26, 425)
        Me.CaptionLabel39.Name = "_Label1_10"
        Me.CaptionLabel39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel39.Size = New System.Drawing.Size(28, 17)
        Me.CaptionLabel39.TabIndex = 39
        Me.CaptionLabel39.Text = "iC4"
        '
        'CaptionLabel38
        '
        Me.CaptionLabel38.AutoSize = True
        Me.CaptionLabel38.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel38.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel38.Location = New System.Drawing.Point(26, 391)
        Me.CaptionLabel38.Name = "_Label1_9"
        Me.CaptionLabel38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel38.Size = New System.Drawing.Size(26, 17)
        Me.CaptionLabel38.TabIndex = 38
        Me.CaptionLabel38.Text = "nC4"
        '
        'CaptionLabel37
        '
        Me.CaptionLabel37.AutoSize = True
        Me.CaptionLabel37.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel37.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel37.Location = New System.Drawing.Point(25, 356)
        Me.CaptionLabel37.Name = "_Label1_8"
        Me.CaptionLabel37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel37.Size = New System.Drawing.Size(26, 17)
        Me.CaptionLabel37.TabIndex = 37
        Me.CaptionLabel37.Text = "i-C5"
        '
        'CaptionLabel36
        '
        Me.CaptionLabel36.AutoSize = True
        Me.CaptionLabel36.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel36.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel36.Location = New System.Drawing.Point(28, 322)
        Me.CaptionLabel36.Name = "_Label1_7"
        Me.CaptionLabel36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel36.Size = New System.Drawing.Size(27, 17)
        Me.CaptionLabel36.TabIndex = 36
        Me.CaptionLabel36.Text = "iC4"
        '
        'CaptionLabel35
        '
        Me.CaptionLabel35.AutoSize = True
        Me.CaptionLabel35.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel35.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel35.Location = New System.Drawing.Point(23, 293)
        Me.CaptionLabel35.Name = "_Label1_6"
        Me.CaptionLabel35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel35.Size = New System.Drawing.Size(26, 17)
        Me.CaptionLabel35.TabIndex = 35
        Me.CaptionLabel35.Text = "C3"
        '
        'CaptionLabel34
        '
        Me.CaptionLabel34.AutoSize = True
        Me.CaptionLabel34.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel34.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel34.Location = New System.Drawing.Point(26, 260)
        Me.CaptionLabel34.Name = "_Label1_5"
        Me.CaptionLabel34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel34.Size = New System.Drawing.Size(18, 17)
        Me.CaptionLabel34.TabIndex = 34
        Me.CaptionLabel34.Text = "C3"
        '
        'CaptionLabel33
        '
        Me.CaptionLabel33.AutoSize = True
        Me.CaptionLabel33.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel33.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel33.Location = New System.Drawing.Point(26, 223)
        Me.CaptionLabel33.Name = "_Label1_4"
        Me.CaptionLabel33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel33.Size = New System.Drawing.Size(22, 17)
        Me.CaptionLabel33.TabIndex = 33
        Me.CaptionLabel33.Text = "CO2"
        '
        'CaptionLabel32
        '
        Me.CaptionLabel32.AutoSize = True
        Me.CaptionLabel32.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel32.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel32.Location = New System.Drawing.Point(28, 190)
        Me.CaptionLabel32.Name = "_Label1_3"
        Me.CaptionLabel32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel32.Size = New System.Drawing.Size(18, 17)
        Me.CaptionLabel32.TabIndex = 32
        Me.CaptionLabel32.Text = "N2"
        '
        'CaptionLabel31
        '
        Me.CaptionLabel31.AutoSize = True
        Me.CaptionLabel31.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel31.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel31.Location = New System.Drawing.Point(26, 155)
        Me.CaptionLabel31.Name = "_Label1_2"
        Me.CaptionLabel31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel31.Size = New System.Drawing.Size(20, 17)
        Me.CaptionLabel31.TabIndex = 31
        Me.CaptionLabel31.Text = "C1"
        '
        'CaptionLabel30
        '
        Me.CaptionLabel30.AutoSize = True
        Me.CaptionLabel30.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel30.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel30.Location = New System.Drawing.Point(26, 122)
        Me.CaptionLabel30.Name = "_Label1_1"
        Me.CaptionLabel30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel30.Size = New System.Drawing.Size(18, 17)
        Me.CaptionLabel30.TabIndex = 30
        Me.CaptionLabel30.Text = "H2"
        '
        'CaptionLabel29
        '
        Me.CaptionLabel29.AutoSize = True
        Me.CaptionLabel29.BackColor = System.Drawing.SystemColors.Window
        Me.CaptionLabel29.Cursor = System.Windows.Forms.Cursors.Default
        Me.CaptionLabel29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CaptionLabel29.Location = New System.Drawing.Point(30, 91)
        Me.CaptionLabel29.Name = "_Label1_27"
        Me.CaptionLabel29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CaptionLabel29.Size = New System.Drawing.Size(19, 17)
        Me.CaptionLabel29.TabIndex = 29
        Me.CaptionLabel29.Text = "CO"
        '
        'WeightCalculatorForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(518, 560)
        Me.Controls.Add(Me.CalculateButton)
        Me.Controls.Add(Me.WeightInput26)
        Me.Controls.Add(Me.WeightInput25)
        Me.Controls.Add(Me.WeightInput24)
        Me.Controls.Add(Me.WeightInput23)
        Me.Controls.Add(Me.WeightInput22)
        Me.Controls.Add(Me.WeightInput21)
        Me.Controls.Add(Me.WeightInput20)
        Me.Controls.Add(Me.WeightInput19)
        Me.Controls.Add(Me.WeightInput18)
        Me.Controls.Add(Me.WeightInput17)
        Me.Controls.Add(Me.WeightInput16)
        Me.Controls.Add(Me.WeightInput15)
        Me.Controls.Add(Me.WeightInput14)
        Me.Controls.Add(Me.WeightInput13)
        Me.Controls.Add(Me.WeightInput12)
        Me.Controls.Add(Me.WeightInput11)
        Me.Controls.Add(Me.WeightInput10)
        Me.Controls.Add(Me.WeightInput9)
        Me.Controls.Add(Me.WeightInput8)
        Me.Controls.Add(Me.WeightInput7)
        Me.Controls.Add(Me.WeightInput6)
        Me.Controls.Add(Me.WeightInput5)
        Me.Controls.Add(Me.WeightInput4)
        Me.Controls.Add(Me.WeightInput3)
        Me.Controls.Add(Me.WeightInput2)
        Me.Controls.Add(Me.WeightInput1)
        Me.Controls.Add(Me.WeightInput0)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.CaptionLabel55)
        Me.Controls.Add(Me.CaptionLabel54)
        Me.Controls.Add(Me.CaptionLabel53)
        Me.Controls.Add(Me.CaptionLabel52)
        Me.Controls.Add(Me.CaptionLabel51)
        Me.Controls.Add(Me.CaptionLabel50)
        Me.Controls.Add(Me.CaptionLabel49)
        Me.Controls.Add(Me.CaptionLabel48)
        Me.Controls.Add(Me.CaptionLabel47)
        Me.Controls.Add(Me.CaptionLabel46)
        Me.Controls.Add(Me.CaptionLabel45)
        Me.Controls.Add(Me.CaptionLabel44)
        Me.Controls.Add(Me.CaptionLabel43)
        Me.Controls.Add(Me.CaptionLabel42)
        Me.Controls.Add(Me.CaptionLabel41)
        Me.Controls.Add(Me.CaptionLabel40)
        Me.Controls.Add(Me.CaptionLabel39)
        Me.Controls.Add(Me.CaptionLabel38)
        Me.Controls.Add(Me.CaptionLabel37)
        Me.Controls.Add(Me.CaptionLabel36)
        Me.Controls.Add(Me.CaptionLabel35)
        Me.Controls.Add(Me.CaptionLabel34)
        Me.Controls.Add(Me.CaptionLabel33)
        Me.Controls.Add(Me.CaptionLabel32)
        Me.Controls.Add(Me.CaptionLabel31)
        Me.Controls.Add(Me.CaptionLabel30)
        Me.Controls.Add(Me.CaptionLabel29)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form8"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EOS Plus Prop Proc"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
