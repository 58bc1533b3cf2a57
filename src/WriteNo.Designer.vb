<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WriteNo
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
	Public WithEvents New_No As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Result As System.Windows.Forms.Label
	Public WithEvents Write_a As System.Windows.Forms.Button
	Public WithEvents exit_a As System.Windows.Forms.Button
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.New_No = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.Result = New System.Windows.Forms.Label
		Me.Write_a = New System.Windows.Forms.Button
		Me.exit_a = New System.Windows.Forms.Button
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
		Me.Label1.Text = "写设备号"
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(48, 72)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(89, 23)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "新设备号:"
		Me.New_No.BackColor = System.Drawing.SystemColors.Window
		Me.New_No.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.New_No.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.New_No.ForeColor = System.Drawing.SystemColors.WindowText
		Me.New_No.Location = New System.Drawing.Point(144, 68)
		Me.New_No.MaxLength = 2
		Me.New_No.Name = "New_No"
		Me.New_No.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.New_No.Size = New System.Drawing.Size(57, 23)
		Me.New_No.TabIndex = 2
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(216, 72)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(89, 23)
		Me.Label3.TabIndex = 3
		Me.Label3.Text = "(16进制)"
		Me.Result.BackColor = System.Drawing.SystemColors.Control
		Me.Result.Cursor = System.Windows.Forms.Cursors.Default
		Me.Result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Result.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Result.Location = New System.Drawing.Point(48, 104)
		Me.Result.Name = "Result"
		Me.Result.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Result.Size = New System.Drawing.Size(337, 23)
		Me.Result.TabIndex = 4
		Me.Write_a.BackColor = System.Drawing.SystemColors.Control
		Me.Write_a.Cursor = System.Windows.Forms.Cursors.Default
		Me.Write_a.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Write_a.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Write_a.Location = New System.Drawing.Point(64, 136)
		Me.Write_a.Name = "Write_a"
		Me.Write_a.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Write_a.Size = New System.Drawing.Size(113, 33)
		Me.Write_a.TabIndex = 5
		Me.Write_a.Text = "写设备号"
		Me.Write_a.UseVisualStyleBackColor = False
		Me.exit_a.BackColor = System.Drawing.SystemColors.Control
		Me.exit_a.Cursor = System.Windows.Forms.Cursors.Default
		Me.exit_a.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.exit_a.ForeColor = System.Drawing.SystemColors.ControlText
		Me.exit_a.Location = New System.Drawing.Point(232, 136)
		Me.exit_a.Name = "exit_a"
		Me.exit_a.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.exit_a.Size = New System.Drawing.Size(113, 33)
		Me.exit_a.TabIndex = 6
		Me.exit_a.Text = "退  出"
		Me.exit_a.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(425, 179)
		Me.ControlBox = False
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.New_No)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Result)
		Me.Controls.Add(Me.Write_a)
		Me.Controls.Add(Me.exit_a)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "WriteNo"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0）"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
