Partial Class ActivationForm
	Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
	'窗体重写 Dispose，以清理组件列表。
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows 窗体设计器所必需的
	Private components As System.ComponentModel.IContainer
	Friend WithEvents btnpass As System.Windows.Forms.Button
	Friend WithEvents txtpass As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents btncancel As System.Windows.Forms.Button
	Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
	'注意:以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActivationForm))
		Me.btnpass = New System.Windows.Forms.Button()
		Me.txtpass = New System.Windows.Forms.TextBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.btncancel = New System.Windows.Forms.Button()
		Me.ComboBox1 = New System.Windows.Forms.ComboBox()
		Me.SuspendLayout()
		'
		'btnpass
		'
		Me.btnpass.BackColor = System.Drawing.SystemColors.Control
		Me.btnpass.Location = New System.Drawing.Point(86, 102)
		Me.btnpass.Name = "btnpass"
		Me.btnpass.Size = New System.Drawing.Size(77, 36)
		Me.btnpass.TabIndex = 1
		Me.btnpass.Text = "后台(&P)"
		Me.btnpass.UseVisualStyleBackColor = False
		'
		'txtpass
		'
		Me.txtpass.Location = New System.Drawing.Point(86, 65)
		Me.txtpass.MaxLength = 1000
		Me.txtpass.Name = "txtpass"
		Me.txtpass.Size = New System.Drawing.Size(192, 22)
		Me.txtpass.TabIndex = 0
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(29, 9)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(317, 37)
		Me.Label1.TabIndex = 2
		Me.Label1.Text = "进入数据处理软件后台设置密码(第一次进入密码为    "
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'btncancel
		'
		Me.btncancel.BackColor = System.Drawing.SystemColors.Control
		Me.btncancel.Location = New System.Drawing.Point(192, 102)
		Me.btncancel.Name = "btncancel"
		Me.btncancel.Size = New System.Drawing.Size(86, 36)
		Me.btncancel.TabIndex = 3
		Me.btncancel.Text = "退出(&Q)"
		Me.btncancel.UseVisualStyleBackColor = False
		'
		'ComboBox1
		'
		Me.ComboBox1.Enabled = False
		Me.ComboBox1.Items.AddRange(New Object() {"女", "DATA", "名字", "李明远", "阿明"})
		Me.ComboBox1.Location = New System.Drawing.Point(288, 83)
		Me.ComboBox1.Name = "ComboBox1"
		Me.ComboBox1.Size = New System.Drawing.Size(67, 24)
		Me.ComboBox1.TabIndex = 4
		Me.ComboBox1.Text = "DATA"
		Me.ComboBox1.Visible = False
		'
		'PASSWORD
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(363, 143)
		Me.Controls.Add(Me.ComboBox1)
		Me.Controls.Add(Me.btncancel)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.txtpass)
		Me.Controls.Add(Me.btnpass)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "PASSWORD"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "数据处理软件密码"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
