<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GB_FD_Get_Diver_Key_A
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'该调用是 Windows 窗体设计器所必需的。
		InitializeComponent()
	End Sub
	'Form 重写 Dispose，以清理组件列表。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows 窗体设计器所必需的
	Private components As System.ComponentModel.IContainer
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents File_ID As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Auth_Pwd As System.Windows.Forms.TextBox
	Public WithEvents result As System.Windows.Forms.Label
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.File_ID = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.Auth_Pwd = New System.Windows.Forms.TextBox
		Me.result = New System.Windows.Forms.Label
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command3 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(212, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(137, 25)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "写鉴别密码"
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(24, 72)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(97, 23)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "文件标识:"
		Me.File_ID.BackColor = System.Drawing.SystemColors.Window
		Me.File_ID.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.File_ID.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.File_ID.ForeColor = System.Drawing.SystemColors.WindowText
		Me.File_ID.Location = New System.Drawing.Point(128, 68)
		Me.File_ID.MaxLength = 2
		Me.File_ID.Name = "File_ID"
		Me.File_ID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.File_ID.Size = New System.Drawing.Size(57, 23)
		Me.File_ID.TabIndex = 2
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(24, 108)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(97, 23)
		Me.Label3.TabIndex = 3
		Me.Label3.Text = "鉴别密码:"
		Me.Auth_Pwd.BackColor = System.Drawing.SystemColors.Window
		Me.Auth_Pwd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Auth_Pwd.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Auth_Pwd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Auth_Pwd.Location = New System.Drawing.Point(128, 104)
		Me.Auth_Pwd.MaxLength = 32
		Me.Auth_Pwd.Name = "Auth_Pwd"
		Me.Auth_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Auth_Pwd.Size = New System.Drawing.Size(305, 23)
		Me.Auth_Pwd.TabIndex = 4
		Me.result.BackColor = System.Drawing.SystemColors.Control
		Me.result.Cursor = System.Windows.Forms.Cursors.Default
		Me.result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.result.ForeColor = System.Drawing.SystemColors.ControlText
		Me.result.Location = New System.Drawing.Point(24, 144)
		Me.result.Name = "result"
		Me.result.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.result.Size = New System.Drawing.Size(409, 23)
		Me.result.TabIndex = 5
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(24, 176)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(129, 33)
		Me.Command1.TabIndex = 6
		Me.Command1.Text = "取分散密钥"
		Me.Command1.UseVisualStyleBackColor = False
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(208, 176)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(129, 33)
		Me.Command2.TabIndex = 7
		Me.Command2.Text = "写鉴别密码"
		Me.Command2.UseVisualStyleBackColor = False
		Me.Command3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(392, 176)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(129, 33)
		Me.Command3.TabIndex = 8
		Me.Command3.Text = "退  出"
		Me.Command3.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(561, 219)
		Me.ControlBox = False
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.File_ID)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Auth_Pwd)
		Me.Controls.Add(Me.result)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command3)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "GB_FD_Get_Diver_Key_A"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） GB/T 29768-2013"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
