<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class GB_TAG_FD_APP
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command12 As System.Windows.Forms.Button
	Public WithEvents Command8 As System.Windows.Forms.Button
	Public WithEvents Command7 As System.Windows.Forms.Button
	Public WithEvents Command6 As System.Windows.Forms.Button
	Public WithEvents Command5 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command11 As System.Windows.Forms.Button
	Public WithEvents Command10 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Sec_Read_Only As System.Windows.Forms.RadioButton
	Public WithEvents Sec_Write_Enable As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Pwd_Write As System.Windows.Forms.TextBox
	Public WithEvents Access_Pwd As System.Windows.Forms.TextBox
	Public WithEvents TID As System.Windows.Forms.TextBox
	Public WithEvents Write_SecPara As System.Windows.Forms.TextBox
	Public WithEvents Read_SecPara As System.Windows.Forms.TextBox
	Public WithEvents result As System.Windows.Forms.ListBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents lable_tid As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。  不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Command4 = New System.Windows.Forms.Button()
        Me.Command12 = New System.Windows.Forms.Button()
        Me.Command8 = New System.Windows.Forms.Button()
        Me.Command7 = New System.Windows.Forms.Button()
        Me.Command6 = New System.Windows.Forms.Button()
        Me.Command5 = New System.Windows.Forms.Button()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Command11 = New System.Windows.Forms.Button()
        Me.Command10 = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Sec_Read_Only = New System.Windows.Forms.RadioButton()
        Me.Sec_Write_Enable = New System.Windows.Forms.RadioButton()
        Me.Pwd_Write = New System.Windows.Forms.TextBox()
        Me.Access_Pwd = New System.Windows.Forms.TextBox()
        Me.TID = New System.Windows.Forms.TextBox()
        Me.Write_SecPara = New System.Windows.Forms.TextBox()
        Me.Read_SecPara = New System.Windows.Forms.TextBox()
        Me.result = New System.Windows.Forms.ListBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lable_tid = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.SystemColors.Control
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Location = New System.Drawing.Point(336, 376)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(113, 25)
        Me.Command4.TabIndex = 26
        Me.Command4.Text = "双向鉴别"
        Me.Command4.UseVisualStyleBackColor = False
        '
        'Command12
        '
        Me.Command12.BackColor = System.Drawing.SystemColors.Control
        Me.Command12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command12.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command12.Location = New System.Drawing.Point(520, 376)
        Me.Command12.Name = "Command12"
        Me.Command12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command12.Size = New System.Drawing.Size(105, 25)
        Me.Command12.TabIndex = 25
        Me.Command12.Text = "清  屏"
        Me.Command12.UseVisualStyleBackColor = False
        '
        'Command8
        '
        Me.Command8.BackColor = System.Drawing.SystemColors.Control
        Me.Command8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command8.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command8.Location = New System.Drawing.Point(176, 456)
        Me.Command8.Name = "Command8"
        Me.Command8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command8.Size = New System.Drawing.Size(177, 25)
        Me.Command8.TabIndex = 17
        Me.Command8.Text = "退出快速初始化模式"
        Me.Command8.UseVisualStyleBackColor = False
        '
        'Command7
        '
        Me.Command7.BackColor = System.Drawing.SystemColors.Control
        Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command7.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command7.Location = New System.Drawing.Point(488, 416)
        Me.Command7.Name = "Command7"
        Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command7.Size = New System.Drawing.Size(137, 25)
        Me.Command7.TabIndex = 16
        Me.Command7.Text = "读标签锁定信息"
        Me.Command7.UseVisualStyleBackColor = False
        '
        'Command6
        '
        Me.Command6.BackColor = System.Drawing.SystemColors.Control
        Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command6.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command6.Location = New System.Drawing.Point(336, 416)
        Me.Command6.Name = "Command6"
        Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command6.Size = New System.Drawing.Size(113, 25)
        Me.Command6.TabIndex = 15
        Me.Command6.Text = "安全口令锁定"
        Me.Command6.UseVisualStyleBackColor = False
        '
        'Command5
        '
        Me.Command5.BackColor = System.Drawing.SystemColors.Control
        Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command5.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command5.Location = New System.Drawing.Point(176, 416)
        Me.Command5.Name = "Command5"
        Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command5.Size = New System.Drawing.Size(113, 25)
        Me.Command5.TabIndex = 14
        Me.Command5.Text = "安全口令更新"
        Me.Command5.UseVisualStyleBackColor = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(24, 416)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(113, 25)
        Me.Command3.TabIndex = 13
        Me.Command3.Text = "安全口令校验"
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Command11
        '
        Me.Command11.BackColor = System.Drawing.SystemColors.Control
        Me.Command11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command11.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command11.Location = New System.Drawing.Point(24, 456)
        Me.Command11.Name = "Command11"
        Me.Command11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command11.Size = New System.Drawing.Size(113, 25)
        Me.Command11.TabIndex = 12
        Me.Command11.Text = "写鉴别密码"
        Me.Command11.UseVisualStyleBackColor = False
        '
        'Command10
        '
        Me.Command10.BackColor = System.Drawing.SystemColors.Control
        Me.Command10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command10.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command10.Location = New System.Drawing.Point(176, 376)
        Me.Command10.Name = "Command10"
        Me.Command10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command10.Size = New System.Drawing.Size(113, 25)
        Me.Command10.TabIndex = 11
        Me.Command10.Text = "写安全参数"
        Me.Command10.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(512, 456)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(105, 25)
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
        Me.Command1.Location = New System.Drawing.Point(24, 376)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(113, 25)
        Me.Command1.TabIndex = 2
        Me.Command1.Text = "读安全参数"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Frame2)
        Me.Frame1.Controls.Add(Me.Pwd_Write)
        Me.Frame1.Controls.Add(Me.Access_Pwd)
        Me.Frame1.Controls.Add(Me.TID)
        Me.Frame1.Controls.Add(Me.Write_SecPara)
        Me.Frame1.Controls.Add(Me.Read_SecPara)
        Me.Frame1.Controls.Add(Me.result)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.lable_tid)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(24, 48)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(633, 313)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = " 操作结果 "
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Sec_Read_Only)
        Me.Frame2.Controls.Add(Me.Sec_Write_Enable)
        Me.Frame2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame2.Location = New System.Drawing.Point(16, 240)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(329, 57)
        Me.Frame2.TabIndex = 22
        Me.Frame2.TabStop = False
        Me.Frame2.Text = " 安全口令锁定参数 "
        '
        'Sec_Read_Only
        '
        Me.Sec_Read_Only.BackColor = System.Drawing.SystemColors.Control
        Me.Sec_Read_Only.Cursor = System.Windows.Forms.Cursors.Default
        Me.Sec_Read_Only.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Sec_Read_Only.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Sec_Read_Only.Location = New System.Drawing.Point(184, 24)
        Me.Sec_Read_Only.Name = "Sec_Read_Only"
        Me.Sec_Read_Only.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Sec_Read_Only.Size = New System.Drawing.Size(81, 25)
        Me.Sec_Read_Only.TabIndex = 24
        Me.Sec_Read_Only.TabStop = True
        Me.Sec_Read_Only.Text = "只读"
        Me.Sec_Read_Only.UseVisualStyleBackColor = False
        '
        'Sec_Write_Enable
        '
        Me.Sec_Write_Enable.BackColor = System.Drawing.SystemColors.Control
        Me.Sec_Write_Enable.Cursor = System.Windows.Forms.Cursors.Default
        Me.Sec_Write_Enable.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Sec_Write_Enable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Sec_Write_Enable.Location = New System.Drawing.Point(48, 24)
        Me.Sec_Write_Enable.Name = "Sec_Write_Enable"
        Me.Sec_Write_Enable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Sec_Write_Enable.Size = New System.Drawing.Size(81, 25)
        Me.Sec_Write_Enable.TabIndex = 23
        Me.Sec_Write_Enable.TabStop = True
        Me.Sec_Write_Enable.Text = "可写"
        Me.Sec_Write_Enable.UseVisualStyleBackColor = False
        '
        'Pwd_Write
        '
        Me.Pwd_Write.AcceptsReturn = True
        Me.Pwd_Write.BackColor = System.Drawing.SystemColors.Window
        Me.Pwd_Write.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Pwd_Write.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Pwd_Write.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Pwd_Write.Location = New System.Drawing.Point(480, 200)
        Me.Pwd_Write.MaxLength = 8
        Me.Pwd_Write.Name = "Pwd_Write"
        Me.Pwd_Write.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pwd_Write.Size = New System.Drawing.Size(145, 23)
        Me.Pwd_Write.TabIndex = 21
        '
        'Access_Pwd
        '
        Me.Access_Pwd.AcceptsReturn = True
        Me.Access_Pwd.BackColor = System.Drawing.SystemColors.Window
        Me.Access_Pwd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Access_Pwd.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Access_Pwd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Access_Pwd.Location = New System.Drawing.Point(160, 200)
        Me.Access_Pwd.MaxLength = 8
        Me.Access_Pwd.Name = "Access_Pwd"
        Me.Access_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Access_Pwd.Size = New System.Drawing.Size(161, 23)
        Me.Access_Pwd.TabIndex = 19
        '
        'TID
        '
        Me.TID.AcceptsReturn = True
        Me.TID.BackColor = System.Drawing.SystemColors.Window
        Me.TID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TID.Enabled = False
        Me.TID.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TID.Location = New System.Drawing.Point(408, 120)
        Me.TID.MaxLength = 0
        Me.TID.Name = "TID"
        Me.TID.ReadOnly = True
        Me.TID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TID.Size = New System.Drawing.Size(137, 23)
        Me.TID.TabIndex = 10
        '
        'Write_SecPara
        '
        Me.Write_SecPara.AcceptsReturn = True
        Me.Write_SecPara.BackColor = System.Drawing.SystemColors.Window
        Me.Write_SecPara.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Write_SecPara.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Write_SecPara.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Write_SecPara.Location = New System.Drawing.Point(160, 160)
        Me.Write_SecPara.MaxLength = 12
        Me.Write_SecPara.Name = "Write_SecPara"
        Me.Write_SecPara.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Write_SecPara.Size = New System.Drawing.Size(161, 23)
        Me.Write_SecPara.TabIndex = 8
        '
        'Read_SecPara
        '
        Me.Read_SecPara.AcceptsReturn = True
        Me.Read_SecPara.BackColor = System.Drawing.SystemColors.Window
        Me.Read_SecPara.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Read_SecPara.Enabled = False
        Me.Read_SecPara.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Read_SecPara.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Read_SecPara.Location = New System.Drawing.Point(160, 120)
        Me.Read_SecPara.MaxLength = 0
        Me.Read_SecPara.Name = "Read_SecPara"
        Me.Read_SecPara.ReadOnly = True
        Me.Read_SecPara.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Read_SecPara.Size = New System.Drawing.Size(161, 23)
        Me.Read_SecPara.TabIndex = 6
        '
        'result
        '
        Me.result.BackColor = System.Drawing.SystemColors.Window
        Me.result.Cursor = System.Windows.Forms.Cursors.Default
        Me.result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.result.ForeColor = System.Drawing.SystemColors.WindowText
        Me.result.ItemHeight = 14
        Me.result.Location = New System.Drawing.Point(16, 24)
        Me.result.Name = "result"
        Me.result.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.result.Size = New System.Drawing.Size(609, 88)
        Me.result.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(352, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(137, 25)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "安全口令写入密码："
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(16, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(138, 25)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "安全口令校验密码："
        '
        'lable_tid
        '
        Me.lable_tid.BackColor = System.Drawing.SystemColors.Control
        Me.lable_tid.Cursor = System.Windows.Forms.Cursors.Default
        Me.lable_tid.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lable_tid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lable_tid.Location = New System.Drawing.Point(360, 120)
        Me.lable_tid.Name = "lable_tid"
        Me.lable_tid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lable_tid.Size = New System.Drawing.Size(41, 25)
        Me.lable_tid.TabIndex = 9
        Me.lable_tid.Text = "TID:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(16, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(138, 25)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "待写入的安全参数："
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(16, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(129, 25)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "读出的安全参数："
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(224, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(217, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "复旦微电子专用命令"
        '
        'GB_TAG_FD_APP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(672, 498)
        Me.ControlBox = False
        Me.Controls.Add(Me.Command4)
        Me.Controls.Add(Me.Command12)
        Me.Controls.Add(Me.Command8)
        Me.Controls.Add(Me.Command7)
        Me.Controls.Add(Me.Command6)
        Me.Controls.Add(Me.Command5)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Command11)
        Me.Controls.Add(Me.Command10)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "GB_TAG_FD_APP"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） GB/T 29768-2013"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
