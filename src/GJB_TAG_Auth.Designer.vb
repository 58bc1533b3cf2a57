<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GJB_TAG_Auth
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'该调用是 Windows 窗体设计器所必需的。
		InitializeComponent()
	End Sub
	'窗体重写 Dispose，以清理组件列表。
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
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents result As System.Windows.Forms.ListBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents a_result As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.result = New System.Windows.Forms.ListBox
		Me.a_result = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） GJB 7377.1-2011"
		Me.ClientSize = New System.Drawing.Size(677, 391)
		Me.Location = New System.Drawing.Point(4, 30)
		Me.ControlBox = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Name = "GJB_TAG_Auth"
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Text = "退  出"
		Me.Command2.Font = New System.Drawing.Font("楷体", 12!)
		Me.Command2.Size = New System.Drawing.Size(105, 25)
		Me.Command2.Location = New System.Drawing.Point(456, 352)
		Me.Command2.TabIndex = 3
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Name = "Command2"
		Me.Command2.UseVisualStyleBackColor = False
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Text = "读安全参数"
		Me.Command1.Font = New System.Drawing.Font("楷体", 12!)
		Me.Command1.Size = New System.Drawing.Size(113, 25)
		Me.Command1.Location = New System.Drawing.Point(248, 352)
		Me.Command1.TabIndex = 2
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Name = "Command1"
		Me.Command1.UseVisualStyleBackColor = False
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Text = " 操作结果 "
		Me.Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
		Me.Frame1.Size = New System.Drawing.Size(633, 289)
		Me.Frame1.Location = New System.Drawing.Point(24, 48)
		Me.Frame1.TabIndex = 1
		Me.Frame1.TabStop = False
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Name = "Frame1"
		Me.result.BackColor = System.Drawing.SystemColors.Window
		Me.result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.result.Size = New System.Drawing.Size(601, 256)
		Me.result.Location = New System.Drawing.Point(16, 24)
		Me.result.TabIndex = 4
		Me.result.Cursor = System.Windows.Forms.Cursors.Default
		Me.result.ForeColor = System.Drawing.SystemColors.WindowText
		Me.result.ItemHeight = 14
		Me.result.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.result.Name = "result"
		Me.a_result.BackColor = System.Drawing.SystemColors.Control
		Me.a_result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.a_result.Size = New System.Drawing.Size(201, 25)
		Me.a_result.Location = New System.Drawing.Point(16, 352)
		Me.a_result.TabIndex = 5
		Me.a_result.Cursor = System.Windows.Forms.Cursors.Default
		Me.a_result.ForeColor = System.Drawing.SystemColors.ControlText
		Me.a_result.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.a_result.Name = "a_result"
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Text = "安全鉴别"
		Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label1.Size = New System.Drawing.Size(105, 25)
		Me.Label1.Location = New System.Drawing.Point(288, 16)
		Me.Label1.TabIndex = 0
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Name = "Label1"
		Me.Controls.Add(Command2)
		Me.Controls.Add(Command1)
		Me.Controls.Add(Frame1)
		Me.Controls.Add(a_result)
		Me.Controls.Add(Label1)
		Me.Frame1.Controls.Add(result)
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
