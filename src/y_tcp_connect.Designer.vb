<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class y_tcp_connect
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
	Public WithEvents ip_address As System.Windows.Forms.MaskedTextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents port_address As System.Windows.Forms.MaskedTextBox
	Public WithEvents result As System.Windows.Forms.Label
	Public WithEvents Button1 As System.Windows.Forms.Button
	Public WithEvents Button3 As System.Windows.Forms.Button
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.ip_address = New System.Windows.Forms.MaskedTextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.port_address = New System.Windows.Forms.MaskedTextBox
		Me.result = New System.Windows.Forms.Label
		Me.Button1 = New System.Windows.Forms.Button
		Me.Button3 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(150, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(113, 25)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "TCP连接"
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(48, 72)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(89, 23)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "IP地址:"
		Me.ip_address.BackColor = System.Drawing.SystemColors.Window
		Me.ip_address.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ip_address.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.ip_address.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ip_address.Location = New System.Drawing.Point(144, 68)
		Me.ip_address.Name = "ip_address"
		Me.ip_address.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ip_address.Size = New System.Drawing.Size(153, 23)
		Me.ip_address.TabIndex = 2
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(48, 108)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(89, 23)
		Me.Label3.TabIndex = 3
		Me.Label3.Text = "端口号:"
		Me.port_address.BackColor = System.Drawing.SystemColors.Window
		Me.port_address.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.port_address.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.port_address.ForeColor = System.Drawing.SystemColors.WindowText
		Me.port_address.Location = New System.Drawing.Point(144, 104)
		Me.port_address.Name = "port_address"
		Me.port_address.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.port_address.Size = New System.Drawing.Size(57, 23)
		Me.port_address.TabIndex = 4
		Me.result.BackColor = System.Drawing.SystemColors.Control
		Me.result.Cursor = System.Windows.Forms.Cursors.Default
		Me.result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.result.ForeColor = System.Drawing.SystemColors.ControlText
		Me.result.Location = New System.Drawing.Point(48, 144)
		Me.result.Name = "result"
		Me.result.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.result.Size = New System.Drawing.Size(337, 23)
		Me.result.TabIndex = 5
		Me.Button1.BackColor = System.Drawing.SystemColors.Control
		Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button1.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button1.Location = New System.Drawing.Point(64, 176)
		Me.Button1.Name = "Button1"
		Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button1.Size = New System.Drawing.Size(113, 33)
		Me.Button1.TabIndex = 6
		Me.Button1.Text = "联  接"
		Me.Button1.UseVisualStyleBackColor = False
		Me.Button3.BackColor = System.Drawing.SystemColors.Control
		Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button3.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button3.Location = New System.Drawing.Point(232, 176)
		Me.Button3.Name = "Button3"
		Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button3.Size = New System.Drawing.Size(113, 33)
		Me.Button3.TabIndex = 7
		Me.Button3.Text = "退  出"
		Me.Button3.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(425, 219)
		Me.ControlBox = False
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.ip_address)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.port_address)
		Me.Controls.Add(Me.result)
		Me.Controls.Add(Me.Button1)
		Me.Controls.Add(Me.Button3)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "y_tcp_connect"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0）"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
