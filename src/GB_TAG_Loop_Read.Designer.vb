<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GB_TAG_Loop_Read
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
	Public WithEvents access_enable As System.Windows.Forms.CheckBox
	Public WithEvents read_enable As System.Windows.Forms.CheckBox
	Public WithEvents write_enable As System.Windows.Forms.CheckBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.access_enable = New System.Windows.Forms.CheckBox
		Me.read_enable = New System.Windows.Forms.CheckBox
		Me.write_enable = New System.Windows.Forms.CheckBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(147, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(218, 25)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "GB标签循环读写测试"
		Me.access_enable.BackColor = System.Drawing.SystemColors.Control
		Me.access_enable.Cursor = System.Windows.Forms.Cursors.Default
		Me.access_enable.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.access_enable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.access_enable.Location = New System.Drawing.Point(56, 80)
		Me.access_enable.Name = "access_enable"
		Me.access_enable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.access_enable.Size = New System.Drawing.Size(113, 25)
		Me.access_enable.TabIndex = 1
		Me.access_enable.Text = "密码效验"
		Me.access_enable.UseVisualStyleBackColor = False
		Me.read_enable.BackColor = System.Drawing.SystemColors.Control
		Me.read_enable.Cursor = System.Windows.Forms.Cursors.Default
		Me.read_enable.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.read_enable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.read_enable.Location = New System.Drawing.Point(208, 80)
		Me.read_enable.Name = "read_enable"
		Me.read_enable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.read_enable.Size = New System.Drawing.Size(121, 25)
		Me.read_enable.TabIndex = 2
		Me.read_enable.Text = "读操作"
		Me.read_enable.UseVisualStyleBackColor = False
		Me.write_enable.BackColor = System.Drawing.SystemColors.Control
		Me.write_enable.Cursor = System.Windows.Forms.Cursors.Default
		Me.write_enable.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.write_enable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.write_enable.Location = New System.Drawing.Point(360, 80)
		Me.write_enable.Name = "write_enable"
		Me.write_enable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.write_enable.Size = New System.Drawing.Size(121, 25)
		Me.write_enable.TabIndex = 3
		Me.write_enable.Text = "写操作"
		Me.write_enable.UseVisualStyleBackColor = False
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(104, 168)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(105, 33)
		Me.Command1.TabIndex = 4
		Me.Command1.Text = "测   试"
		Me.Command1.UseVisualStyleBackColor = False
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(312, 168)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(113, 33)
		Me.Command2.TabIndex = 5
		Me.Command2.Text = "退  出"
		Me.Command2.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(541, 219)
		Me.ControlBox = False
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.access_enable)
		Me.Controls.Add(Me.read_enable)
		Me.Controls.Add(Me.write_enable)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "GB_TAG_Loop_Read"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） GB/T 29768-2013"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
