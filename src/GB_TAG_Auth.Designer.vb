<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GB_TAG_Auth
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
	Public WithEvents Diver_Enable As System.Windows.Forms.CheckBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Auth_ID As System.Windows.Forms.TextBox
	Public WithEvents result As System.Windows.Forms.Label
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.Diver_Enable = New System.Windows.Forms.CheckBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Auth_ID = New System.Windows.Forms.TextBox
		Me.result = New System.Windows.Forms.Label
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(184, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(113, 25)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "双向鉴别"
		Me.Diver_Enable.BackColor = System.Drawing.SystemColors.Control
		Me.Diver_Enable.Cursor = System.Windows.Forms.Cursors.Default
		Me.Diver_Enable.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Diver_Enable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Diver_Enable.Location = New System.Drawing.Point(48, 72)
		Me.Diver_Enable.Name = "Diver_Enable"
		Me.Diver_Enable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Diver_Enable.Size = New System.Drawing.Size(89, 25)
		Me.Diver_Enable.TabIndex = 1
		Me.Diver_Enable.Text = "分散"
		Me.Diver_Enable.UseVisualStyleBackColor = False
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(160, 76)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(97, 23)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "鉴别密钥号:"
		Me.Auth_ID.BackColor = System.Drawing.SystemColors.Window
		Me.Auth_ID.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Auth_ID.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Auth_ID.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Auth_ID.Location = New System.Drawing.Point(264, 72)
		Me.Auth_ID.MaxLength = 2
		Me.Auth_ID.Name = "Auth_ID"
		Me.Auth_ID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Auth_ID.Size = New System.Drawing.Size(57, 23)
		Me.Auth_ID.TabIndex = 3
		Me.result.BackColor = System.Drawing.SystemColors.Control
		Me.result.Cursor = System.Windows.Forms.Cursors.Default
		Me.result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.result.ForeColor = System.Drawing.SystemColors.ControlText
		Me.result.Location = New System.Drawing.Point(48, 120)
		Me.result.Name = "result"
		Me.result.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.result.Size = New System.Drawing.Size(385, 23)
		Me.result.TabIndex = 4
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(88, 168)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(113, 33)
		Me.Command1.TabIndex = 5
		Me.Command1.Text = "双向鉴别"
		Me.Command1.UseVisualStyleBackColor = False
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(280, 168)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(113, 33)
		Me.Command2.TabIndex = 6
		Me.Command2.Text = "退  出"
		Me.Command2.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(481, 219)
		Me.ControlBox = False
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Diver_Enable)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Auth_ID)
		Me.Controls.Add(Me.result)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "GB_TAG_Auth"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） GB/T 29768-2013"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
