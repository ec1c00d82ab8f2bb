Partial Class UnitSettingsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btnok As System.Windows.Forms.Button
    Friend WithEvents lblunitset As System.Windows.Forms.Label
    Friend WithEvents chkscinotation As System.Windows.Forms.CheckBox
    Friend WithEvents numdecplaces As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbdecplaces As System.Windows.Forms.Label
    Friend WithEvents cmbunitset As System.Windows.Forms.ComboBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnok = New System.Windows.Forms.Button
        Me.lblunitset = New System.Windows.Forms.Label
        Me.cmbunitset = New System.Windows.Forms.ComboBox
        Me.chkscinotation = New System.Windows.Forms.CheckBox
        Me.numdecplaces = New System.Windows.Forms.NumericUpDown
        Me.lbdecplaces = New System.Windows.Forms.Label
        CType(Me.numdecplaces, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(72, 185)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(88, 24)
        Me.btnok.TabIndex = 0
        Me.btnok.Text = "OK"
        '
        'lblunitset
        '
        Me.lblunitset.Location = New System.Drawing.Point(8, 16)
        Me.lblunitset.Name = "lblunitset"
        Me.lblunitset.Size = New System.Drawing.Size(241, 40)
        Me.lblunitset.TabIndex = 2
        Me.lblunitset.Text = "Select the default system of units for use in DataPro. (Note this setting will on" & _
            "ly apply to new projects)"
        '
        'cmbunitset
        '
        Me.cmbunitset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbunitset.Enabled = False
        Me.cmbunitset.Items.AddRange(New Object() {"Kilogram", "Gram", "Milligram", "0", "Nanogram", "Pound", "Ounce", "Second", "Minute", "Hour", "Day"})
        Me.cmbunitset.Location = New System.Drawing.Point(12, 149)
        Me.cmbunitset.Name = "cmbunitset"
        Me.cmbunitset.Size = New System.Drawing.Size(208, 21)
        Me.cmbunitset.TabIndex = 3
        Me.cmbunitset.Visible = False
        '
        'chkscinotation
        '
        Me.chkscinotation.AutoSize = True
        Me.chkscinotation.Location = New System.Drawing.Point(13, 116)
        Me.chkscinotation.Name = "chkscinotation"
        Me.chkscinotation.Size = New System.Drawing.Size(207, 17)
        Me.chkscinotation.TabIndex = 4
        Me.chkscinotation.Text = "Use scientific notation for numeric values"
        Me.chkscinotation.UseVisualStyleBackColor = True
        '
        'numdecplaces
        '
        Me.numdecplaces.Location = New System.Drawing.Point(91, 90)
        Me.numdecplaces.Name = "numdecplaces"
        Me.numdecplaces.Size = New System.Drawing.Size(47, 20)
        Me.numdecplaces.TabIndex = 5
        '
        'lbdecplaces
        '
        Me.lbdecplaces.AutoSize = True
        Me.lbdecplaces.Location = New System.Drawing.Point(8, 56)
        Me.lbdecplaces.Name = "lbdecplaces"
        Me.lbdecplaces.Size = New System.Drawing.Size(176, 13)
        Me.lbdecplaces.TabIndex = 6
        Me.lbdecplaces.Text = "No. decimal places for numeric values"
        '
        'Form_Units
        '
        Me.AcceptButton = Me.btnok
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(261, 221)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbdecplaces)
        Me.Controls.Add(Me.numdecplaces)
        Me.Controls.Add(Me.chkscinotation)
        Me.Controls.Add(Me.cmbunitset)
        Me.Controls.Add(Me.lblunitset)
        Me.Controls.Add(Me.btnok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Units"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Default unit system"
        CType(Me.numdecplaces, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
