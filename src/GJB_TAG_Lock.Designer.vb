<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GJB_TAG_Lock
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
	Public WithEvents Action_3 As System.Windows.Forms.RadioButton
	Public WithEvents Action_2 As System.Windows.Forms.RadioButton
	Public WithEvents Action_1 As System.Windows.Forms.RadioButton
	Public WithEvents Action_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents M_User As System.Windows.Forms.RadioButton
	Public WithEvents M_Safe As System.Windows.Forms.RadioButton
	Public WithEvents M_Code As System.Windows.Forms.RadioButton
	Public WithEvents M_Tid As System.Windows.Forms.RadioButton
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents result As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.Action_3 = New System.Windows.Forms.RadioButton()
        Me.Action_2 = New System.Windows.Forms.RadioButton()
        Me.Action_1 = New System.Windows.Forms.RadioButton()
        Me.Action_0 = New System.Windows.Forms.RadioButton()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.M_User = New System.Windows.Forms.RadioButton()
        Me.M_Safe = New System.Windows.Forms.RadioButton()
        Me.M_Code = New System.Windows.Forms.RadioButton()
        Me.M_Tid = New System.Windows.Forms.RadioButton()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.result = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Frame4)
        Me.Frame1.Controls.Add(Me.Frame3)
        Me.Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(16, 40)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(673, 209)
        Me.Frame1.TabIndex = 6
        Me.Frame1.TabStop = False
        Me.Frame1.Text = " 锁定信息 "
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.Action_3)
        Me.Frame4.Controls.Add(Me.Action_2)
        Me.Frame4.Controls.Add(Me.Action_1)
        Me.Frame4.Controls.Add(Me.Action_0)
        Me.Frame4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame4.Location = New System.Drawing.Point(24, 104)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(633, 89)
        Me.Frame4.TabIndex = 12
        Me.Frame4.TabStop = False
        Me.Frame4.Text = " 锁定动作 "
        '
        'Action_3
        '
        Me.Action_3.BackColor = System.Drawing.SystemColors.Control
        Me.Action_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Action_3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Action_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Action_3.Location = New System.Drawing.Point(336, 56)
        Me.Action_3.Name = "Action_3"
        Me.Action_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Action_3.Size = New System.Drawing.Size(249, 25)
        Me.Action_3.TabIndex = 16
        Me.Action_3.TabStop = True
        Me.Action_3.Text = "不可读不可写"
        Me.Action_3.UseVisualStyleBackColor = False
        '
        'Action_2
        '
        Me.Action_2.BackColor = System.Drawing.SystemColors.Control
        Me.Action_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Action_2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Action_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Action_2.Location = New System.Drawing.Point(88, 56)
        Me.Action_2.Name = "Action_2"
        Me.Action_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Action_2.Size = New System.Drawing.Size(217, 25)
        Me.Action_2.TabIndex = 15
        Me.Action_2.TabStop = True
        Me.Action_2.Text = "不可读可写"
        Me.Action_2.UseVisualStyleBackColor = False
        '
        'Action_1
        '
        Me.Action_1.BackColor = System.Drawing.SystemColors.Control
        Me.Action_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Action_1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Action_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Action_1.Location = New System.Drawing.Point(336, 24)
        Me.Action_1.Name = "Action_1"
        Me.Action_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Action_1.Size = New System.Drawing.Size(121, 25)
        Me.Action_1.TabIndex = 14
        Me.Action_1.TabStop = True
        Me.Action_1.Text = "可读不可写"
        Me.Action_1.UseVisualStyleBackColor = False
        '
        'Action_0
        '
        Me.Action_0.BackColor = System.Drawing.SystemColors.Control
        Me.Action_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Action_0.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Action_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Action_0.Location = New System.Drawing.Point(88, 24)
        Me.Action_0.Name = "Action_0"
        Me.Action_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Action_0.Size = New System.Drawing.Size(105, 25)
        Me.Action_0.TabIndex = 13
        Me.Action_0.TabStop = True
        Me.Action_0.Text = "可读可写"
        Me.Action_0.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.M_User)
        Me.Frame3.Controls.Add(Me.M_Safe)
        Me.Frame3.Controls.Add(Me.M_Code)
        Me.Frame3.Controls.Add(Me.M_Tid)
        Me.Frame3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame3.Location = New System.Drawing.Point(24, 24)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(633, 65)
        Me.Frame3.TabIndex = 7
        Me.Frame3.TabStop = False
        Me.Frame3.Text = " 存储区 "
        '
        'M_User
        '
        Me.M_User.BackColor = System.Drawing.SystemColors.Control
        Me.M_User.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User.Location = New System.Drawing.Point(464, 24)
        Me.M_User.Name = "M_User"
        Me.M_User.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User.Size = New System.Drawing.Size(97, 25)
        Me.M_User.TabIndex = 11
        Me.M_User.TabStop = True
        Me.M_User.Text = "用户区"
        Me.M_User.UseVisualStyleBackColor = False
        '
        'M_Safe
        '
        Me.M_Safe.BackColor = System.Drawing.SystemColors.Control
        Me.M_Safe.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_Safe.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_Safe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_Safe.Location = New System.Drawing.Point(336, 24)
        Me.M_Safe.Name = "M_Safe"
        Me.M_Safe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_Safe.Size = New System.Drawing.Size(145, 25)
        Me.M_Safe.TabIndex = 10
        Me.M_Safe.TabStop = True
        Me.M_Safe.Text = "安全区"
        Me.M_Safe.UseVisualStyleBackColor = False
        '
        'M_Code
        '
        Me.M_Code.BackColor = System.Drawing.SystemColors.Control
        Me.M_Code.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_Code.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_Code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_Code.Location = New System.Drawing.Point(184, 24)
        Me.M_Code.Name = "M_Code"
        Me.M_Code.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_Code.Size = New System.Drawing.Size(105, 25)
        Me.M_Code.TabIndex = 9
        Me.M_Code.TabStop = True
        Me.M_Code.Text = "编码区"
        Me.M_Code.UseVisualStyleBackColor = False
        '
        'M_Tid
        '
        Me.M_Tid.BackColor = System.Drawing.SystemColors.Control
        Me.M_Tid.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_Tid.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_Tid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_Tid.Location = New System.Drawing.Point(40, 24)
        Me.M_Tid.Name = "M_Tid"
        Me.M_Tid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_Tid.Size = New System.Drawing.Size(145, 25)
        Me.M_Tid.TabIndex = 8
        Me.M_Tid.TabStop = True
        Me.M_Tid.Text = "标签信息区"
        Me.M_Tid.UseVisualStyleBackColor = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(96, 328)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(121, 33)
        Me.Command3.TabIndex = 4
        Me.Command3.Text = "清  屏"
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(456, 328)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(121, 33)
        Me.Command2.TabIndex = 3
        Me.Command2.Text = "退  出"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(272, 328)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(137, 33)
        Me.Command1.TabIndex = 2
        Me.Command1.Text = "锁定标签"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.result)
        Me.Frame2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame2.Location = New System.Drawing.Point(16, 256)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(673, 57)
        Me.Frame2.TabIndex = 1
        Me.Frame2.TabStop = False
        Me.Frame2.Text = " 操作结果 "
        '
        'result
        '
        Me.result.BackColor = System.Drawing.SystemColors.Control
        Me.result.Cursor = System.Windows.Forms.Cursors.Default
        Me.result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.result.ForeColor = System.Drawing.SystemColors.ControlText
        Me.result.Location = New System.Drawing.Point(80, 16)
        Me.result.Name = "result"
        Me.result.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.result.Size = New System.Drawing.Size(337, 25)
        Me.result.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(240, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(120, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "锁定标签"
        '
        'GJB_TAG_Lock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(727, 376)
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "GJB_TAG_Lock"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） GJB 7377.1-2011"
        Me.Frame1.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.ResumeLayout(False)

	End Sub
#End Region
End Class
