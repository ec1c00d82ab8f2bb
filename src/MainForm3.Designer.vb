Partial Class MainForm3
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents HeadingLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DetailLabelOne As System.Windows.Forms.Label
    Friend WithEvents DetailLabelTwo As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents TextLabelLeft As System.Windows.Forms.Label
    Friend WithEvents TextLabelRight As System.Windows.Forms.Label
    Friend WithEvents FirstLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents DisclaimerTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SecondLinkLabel As System.Windows.Forms.LinkLabel
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm3))
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.HeadingLabel = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.DetailLabelOne = New System.Windows.Forms.Label
        Me.DetailLabelTwo = New System.Windows.Forms.Label
        Me.CloseButton = New System.Windows.Forms.Button
        Me.TextLabelLeft = New System.Windows.Forms.Label
        Me.TextLabelRight = New System.Windows.Forms.Label
        Me.FirstLinkLabel = New System.Windows.Forms.LinkLabel
        Me.SecondLinkLabel = New System.Windows.Forms.LinkLabel
        Me.DisclaimerTextBox = New System.Windows.Forms.RichTextBox
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(10, 9)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(412, 56)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "PECOS Data Processor"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HeadingLabel
        '
        Me.HeadingLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadingLabel.Location = New System.Drawing.Point(0, 129)
        Me.HeadingLabel.Name = "Label2"
        Me.HeadingLabel.Size = New System.Drawing.Size(221, 65)
        Me.HeadingLabel.TabIndex = 1
        Me.HeadingLabel.Text = "EvroLix"
        Me.HeadingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(384, 46)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Activities Associated with the Field of Geotechnical Engineering and Earthquake E" & _
            "ngineering"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DetailLabelOne
        '
        Me.DetailLabelOne.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailLabelOne.Location = New System.Drawing.Point(300, 222)
        Me.DetailLabelOne.Name = "Label4"
        Me.DetailLabelOne.Size = New System.Drawing.Size(413, 46)
        Me.DetailLabelOne.TabIndex = 3
        Me.DetailLabelOne.Text = "PrideZo, Solbeno"
        Me.DetailLabelOne.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailLabelTwo
        '
        Me.DetailLabelTwo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailLabelTwo.Location = New System.Drawing.Point(300, 279)
        Me.DetailLabelTwo.Name = "Label5"
        Me.DetailLabelTwo.Size = New System.Drawing.Size(413, 46)
        Me.DetailLabelTwo.TabIndex = 4
        Me.DetailLabelTwo.Text = "PrideZo, FenraLix"
        Me.DetailLabelTwo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(627, 487)
        Me.CloseButton.Name = "Button1"
        Me.CloseButton.Size = New System.Drawing.Size(86, 37)
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "Close"
        '
        'TextLabelLeft
        '
        Me.TextLabelLeft.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLabelLeft.Location = New System.Drawing.Point(0, 231)
        Me.TextLabelLeft.Name = "Label6"
        Me.TextLabelLeft.Size = New System.Drawing.Size(144, 37)
        Me.TextLabelLeft.TabIndex = 6
        Me.TextLabelLeft.Text = "Developed By:  "
        Me.TextLabelLeft.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextLabelRight
        '
        Me.TextLabelRight.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLabelRight.Location = New System.Drawing.Point(300, 335)
        Me.TextLabelRight.Name = "Label7"
        Me.TextLabelRight.Size = New System.Drawing.Size(403, 46)
        Me.TextLabelRight.TabIndex = 8
        Me.TextLabelRight.Text = "GalveLio"
        Me.TextLabelRight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FirstLinkLabel
        '
        Me.FirstLinkLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstLinkLabel.Location = New System.Drawing.Point(240, 138)
        Me.FirstLinkLabel.Name = "LinkLabel4"
        Me.FirstLinkLabel.Size = New System.Drawing.Size(182, 37)
        Me.FirstLinkLabel.TabIndex = 11
        Me.FirstLinkLabel.TabStop = True
        Me.FirstLinkLabel.Text = "http://peer.solbeno.edu/"
        '
        'SecondLinkLabel
        '
        Me.SecondLinkLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondLinkLabel.Location = New System.Drawing.Point(240, 185)
        Me.SecondLinkLabel.Name = "LinkLabel5"
        Me.SecondLinkLabel.Size = New System.Drawing.Size(182, 37)
        Me.SecondLinkLabel.TabIndex = 12
        Me.SecondLinkLabel.TabStop = True
        Me.SecondLinkLabel.Text = "http://peer.solbeno.edu/cosmos/"
        '
        'DisclaimerTextBox
        '
        Me.DisclaimerTextBox.Location = New System.Drawing.Point(26, 425)
        Me.DisclaimerTextBox.Name = "rchDisclaimer"
        Me.DisclaimerTextBox.Size = New System.Drawing.Size(586, 110)
        Me.DisclaimerTextBox.TabIndex = 13
        Me.DisclaimerTextBox.Text = String.Empty
        '
        'CaptionLabel
        '
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.Location = New System.Drawing.Point(26, 381)
        Me.CaptionLabel.Name = "Label8"
        Me.CaptionLabel.Size = New System.Drawing.Size(126, 17)
        Me.CaptionLabel.TabIndex = 14
        Me.CaptionLabel.Text = "Program DISCLAIMER"
        '
        'MainForm3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(722, 547)
        Me.Controls.Add(Me.CaptionLabel)
        Me.Controls.Add(Me.DisclaimerTextBox)
        Me.Controls.Add(Me.SecondLinkLabel)
        Me.Controls.Add(Me.FirstLinkLabel)
        Me.Controls.Add(Me.TextLabelRight)
        Me.Controls.Add(Me.TextLabelLeft)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.DetailLabelTwo)
        Me.Controls.Add(Me.DetailLabelOne)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.HeadingLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutDataPro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About DataPro"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
