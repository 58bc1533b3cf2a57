<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class GB_TAG_Wake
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
	Public WithEvents result As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents M_Tid As System.Windows.Forms.RadioButton
	Public WithEvents M_Code As System.Windows.Forms.RadioButton
	Public WithEvents M_safe As System.Windows.Forms.RadioButton
	Public WithEvents M_User1 As System.Windows.Forms.RadioButton
	Public WithEvents M_User2 As System.Windows.Forms.RadioButton
	Public WithEvents M_User5 As System.Windows.Forms.RadioButton
	Public WithEvents M_User3 As System.Windows.Forms.RadioButton
	Public WithEvents M_User4 As System.Windows.Forms.RadioButton
	Public WithEvents M_User16 As System.Windows.Forms.RadioButton
	Public WithEvents M_User12 As System.Windows.Forms.RadioButton
	Public WithEvents M_User8 As System.Windows.Forms.RadioButton
	Public WithEvents M_User15 As System.Windows.Forms.RadioButton
	Public WithEvents M_User11 As System.Windows.Forms.RadioButton
	Public WithEvents M_User7 As System.Windows.Forms.RadioButton
	Public WithEvents M_User14 As System.Windows.Forms.RadioButton
	Public WithEvents M_User10 As System.Windows.Forms.RadioButton
	Public WithEvents M_User6 As System.Windows.Forms.RadioButton
	Public WithEvents M_User13 As System.Windows.Forms.RadioButton
	Public WithEvents M_User9 As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Wake_Address As System.Windows.Forms.TextBox
	Public WithEvents Wake_Len As System.Windows.Forms.TextBox
	Public WithEvents Wake_Mask As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	'注意:  以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Frame3 = New System.Windows.Forms.GroupBox()
		Me.result = New System.Windows.Forms.Label()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.M_Tid = New System.Windows.Forms.RadioButton()
		Me.M_Code = New System.Windows.Forms.RadioButton()
		Me.M_safe = New System.Windows.Forms.RadioButton()
		Me.M_User1 = New System.Windows.Forms.RadioButton()
		Me.M_User2 = New System.Windows.Forms.RadioButton()
		Me.M_User5 = New System.Windows.Forms.RadioButton()
		Me.M_User3 = New System.Windows.Forms.RadioButton()
		Me.M_User4 = New System.Windows.Forms.RadioButton()
		Me.M_User16 = New System.Windows.Forms.RadioButton()
		Me.M_User12 = New System.Windows.Forms.RadioButton()
		Me.M_User8 = New System.Windows.Forms.RadioButton()
		Me.M_User15 = New System.Windows.Forms.RadioButton()
		Me.M_User11 = New System.Windows.Forms.RadioButton()
		Me.M_User7 = New System.Windows.Forms.RadioButton()
		Me.M_User14 = New System.Windows.Forms.RadioButton()
		Me.M_User10 = New System.Windows.Forms.RadioButton()
		Me.M_User6 = New System.Windows.Forms.RadioButton()
		Me.M_User13 = New System.Windows.Forms.RadioButton()
		Me.M_User9 = New System.Windows.Forms.RadioButton()
		Me.Wake_Address = New System.Windows.Forms.TextBox()
		Me.Wake_Len = New System.Windows.Forms.TextBox()
		Me.Wake_Mask = New System.Windows.Forms.TextBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Frame3.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.result)
		Me.Frame3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame3.Location = New System.Drawing.Point(16, 456)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(681, 65)
		Me.Frame3.TabIndex = 32
		Me.Frame3.TabStop = False
		Me.Frame3.Text = " 操作结果 "
		'
		'result
		'
		Me.result.BackColor = System.Drawing.SystemColors.Control
		Me.result.Cursor = System.Windows.Forms.Cursors.Default
		Me.result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.result.ForeColor = System.Drawing.SystemColors.ControlText
		Me.result.Location = New System.Drawing.Point(72, 24)
		Me.result.Name = "result"
		Me.result.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.result.Size = New System.Drawing.Size(529, 25)
		Me.result.TabIndex = 33
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(408, 536)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(113, 33)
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
		Me.Command1.Location = New System.Drawing.Point(168, 536)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(105, 33)
		Me.Command1.TabIndex = 2
		Me.Command1.Text = "唤醒标签"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Frame2)
		Me.Frame1.Controls.Add(Me.Wake_Address)
		Me.Frame1.Controls.Add(Me.Wake_Len)
		Me.Frame1.Controls.Add(Me.Wake_Mask)
		Me.Frame1.Controls.Add(Me.Label5)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.Controls.Add(Me.Label10)
		Me.Frame1.Controls.Add(Me.Label11)
		Me.Frame1.Controls.Add(Me.Label12)
		Me.Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame1.Location = New System.Drawing.Point(16, 48)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(681, 393)
		Me.Frame1.TabIndex = 1
		Me.Frame1.TabStop = False
		Me.Frame1.Text = " 待唤醒标签的匹配参数 "
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.M_Tid)
		Me.Frame2.Controls.Add(Me.M_Code)
		Me.Frame2.Controls.Add(Me.M_safe)
		Me.Frame2.Controls.Add(Me.M_User1)
		Me.Frame2.Controls.Add(Me.M_User2)
		Me.Frame2.Controls.Add(Me.M_User5)
		Me.Frame2.Controls.Add(Me.M_User3)
		Me.Frame2.Controls.Add(Me.M_User4)
		Me.Frame2.Controls.Add(Me.M_User16)
		Me.Frame2.Controls.Add(Me.M_User12)
		Me.Frame2.Controls.Add(Me.M_User8)
		Me.Frame2.Controls.Add(Me.M_User15)
		Me.Frame2.Controls.Add(Me.M_User11)
		Me.Frame2.Controls.Add(Me.M_User7)
		Me.Frame2.Controls.Add(Me.M_User14)
		Me.Frame2.Controls.Add(Me.M_User10)
		Me.Frame2.Controls.Add(Me.M_User6)
		Me.Frame2.Controls.Add(Me.M_User13)
		Me.Frame2.Controls.Add(Me.M_User9)
		Me.Frame2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame2.Location = New System.Drawing.Point(24, 32)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(633, 233)
		Me.Frame2.TabIndex = 12
		Me.Frame2.TabStop = False
		Me.Frame2.Text = " 存储区 "
		'
		'M_Tid
		'
		Me.M_Tid.BackColor = System.Drawing.SystemColors.Control
		Me.M_Tid.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_Tid.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_Tid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_Tid.Location = New System.Drawing.Point(40, 32)
		Me.M_Tid.Name = "M_Tid"
		Me.M_Tid.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_Tid.Size = New System.Drawing.Size(113, 25)
		Me.M_Tid.TabIndex = 31
		Me.M_Tid.TabStop = True
		Me.M_Tid.Text = "标签信息区"
		Me.M_Tid.UseVisualStyleBackColor = False
		'
		'M_Code
		'
		Me.M_Code.BackColor = System.Drawing.SystemColors.Control
		Me.M_Code.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_Code.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_Code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_Code.Location = New System.Drawing.Point(184, 32)
		Me.M_Code.Name = "M_Code"
		Me.M_Code.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_Code.Size = New System.Drawing.Size(113, 25)
		Me.M_Code.TabIndex = 30
		Me.M_Code.TabStop = True
		Me.M_Code.Text = "编码区"
		Me.M_Code.UseVisualStyleBackColor = False
		'
		'M_safe
		'
		Me.M_safe.BackColor = System.Drawing.SystemColors.Control
		Me.M_safe.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_safe.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_safe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_safe.Location = New System.Drawing.Point(328, 32)
		Me.M_safe.Name = "M_safe"
		Me.M_safe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_safe.Size = New System.Drawing.Size(113, 25)
		Me.M_safe.TabIndex = 29
		Me.M_safe.TabStop = True
		Me.M_safe.Text = "安全区"
		Me.M_safe.UseVisualStyleBackColor = False
		'
		'M_User1
		'
		Me.M_User1.BackColor = System.Drawing.SystemColors.Control
		Me.M_User1.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User1.Location = New System.Drawing.Point(40, 80)
		Me.M_User1.Name = "M_User1"
		Me.M_User1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User1.Size = New System.Drawing.Size(81, 25)
		Me.M_User1.TabIndex = 28
		Me.M_User1.TabStop = True
		Me.M_User1.Text = "用户区 1"
		Me.M_User1.UseVisualStyleBackColor = False
		'
		'M_User2
		'
		Me.M_User2.BackColor = System.Drawing.SystemColors.Control
		Me.M_User2.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User2.Location = New System.Drawing.Point(184, 80)
		Me.M_User2.Name = "M_User2"
		Me.M_User2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User2.Size = New System.Drawing.Size(81, 25)
		Me.M_User2.TabIndex = 27
		Me.M_User2.TabStop = True
		Me.M_User2.Text = "用户区 2"
		Me.M_User2.UseVisualStyleBackColor = False
		'
		'M_User5
		'
		Me.M_User5.BackColor = System.Drawing.SystemColors.Control
		Me.M_User5.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User5.Location = New System.Drawing.Point(40, 120)
		Me.M_User5.Name = "M_User5"
		Me.M_User5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User5.Size = New System.Drawing.Size(81, 25)
		Me.M_User5.TabIndex = 26
		Me.M_User5.TabStop = True
		Me.M_User5.Text = "用户区 5"
		Me.M_User5.UseVisualStyleBackColor = False
		'
		'M_User3
		'
		Me.M_User3.BackColor = System.Drawing.SystemColors.Control
		Me.M_User3.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User3.Location = New System.Drawing.Point(328, 80)
		Me.M_User3.Name = "M_User3"
		Me.M_User3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User3.Size = New System.Drawing.Size(81, 25)
		Me.M_User3.TabIndex = 25
		Me.M_User3.TabStop = True
		Me.M_User3.Text = "用户区 3"
		Me.M_User3.UseVisualStyleBackColor = False
		'
		'M_User4
		'
		Me.M_User4.BackColor = System.Drawing.SystemColors.Control
		Me.M_User4.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User4.Location = New System.Drawing.Point(480, 80)
		Me.M_User4.Name = "M_User4"
		Me.M_User4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User4.Size = New System.Drawing.Size(81, 25)
		Me.M_User4.TabIndex = 24
		Me.M_User4.TabStop = True
		Me.M_User4.Text = "用户区 4"
		Me.M_User4.UseVisualStyleBackColor = False
		'
		'M_User16
		'
		Me.M_User16.BackColor = System.Drawing.SystemColors.Control
		Me.M_User16.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User16.Location = New System.Drawing.Point(480, 200)
		Me.M_User16.Name = "M_User16"
		Me.M_User16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User16.Size = New System.Drawing.Size(105, 25)
		Me.M_User16.TabIndex = 23
		Me.M_User16.TabStop = True
		Me.M_User16.Text = "用户区 16"
		Me.M_User16.UseVisualStyleBackColor = False
		'
		'M_User12
		'
		Me.M_User12.BackColor = System.Drawing.SystemColors.Control
		Me.M_User12.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User12.Location = New System.Drawing.Point(480, 160)
		Me.M_User12.Name = "M_User12"
		Me.M_User12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User12.Size = New System.Drawing.Size(113, 25)
		Me.M_User12.TabIndex = 22
		Me.M_User12.TabStop = True
		Me.M_User12.Text = "用户区 12"
		Me.M_User12.UseVisualStyleBackColor = False
		'
		'M_User8
		'
		Me.M_User8.BackColor = System.Drawing.SystemColors.Control
		Me.M_User8.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User8.Location = New System.Drawing.Point(480, 120)
		Me.M_User8.Name = "M_User8"
		Me.M_User8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User8.Size = New System.Drawing.Size(81, 25)
		Me.M_User8.TabIndex = 21
		Me.M_User8.TabStop = True
		Me.M_User8.Text = "用户区 8"
		Me.M_User8.UseVisualStyleBackColor = False
		'
		'M_User15
		'
		Me.M_User15.BackColor = System.Drawing.SystemColors.Control
		Me.M_User15.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User15.Location = New System.Drawing.Point(328, 200)
		Me.M_User15.Name = "M_User15"
		Me.M_User15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User15.Size = New System.Drawing.Size(113, 25)
		Me.M_User15.TabIndex = 20
		Me.M_User15.TabStop = True
		Me.M_User15.Text = "用户区 15"
		Me.M_User15.UseVisualStyleBackColor = False
		'
		'M_User11
		'
		Me.M_User11.BackColor = System.Drawing.SystemColors.Control
		Me.M_User11.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User11.Location = New System.Drawing.Point(328, 160)
		Me.M_User11.Name = "M_User11"
		Me.M_User11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User11.Size = New System.Drawing.Size(105, 25)
		Me.M_User11.TabIndex = 19
		Me.M_User11.TabStop = True
		Me.M_User11.Text = "用户区 11"
		Me.M_User11.UseVisualStyleBackColor = False
		'
		'M_User7
		'
		Me.M_User7.BackColor = System.Drawing.SystemColors.Control
		Me.M_User7.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User7.Location = New System.Drawing.Point(328, 120)
		Me.M_User7.Name = "M_User7"
		Me.M_User7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User7.Size = New System.Drawing.Size(81, 25)
		Me.M_User7.TabIndex = 18
		Me.M_User7.TabStop = True
		Me.M_User7.Text = "用户区 7"
		Me.M_User7.UseVisualStyleBackColor = False
		'
		'M_User14
		'
		Me.M_User14.BackColor = System.Drawing.SystemColors.Control
		Me.M_User14.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User14.Location = New System.Drawing.Point(184, 200)
		Me.M_User14.Name = "M_User14"
		Me.M_User14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User14.Size = New System.Drawing.Size(113, 25)
		Me.M_User14.TabIndex = 17
		Me.M_User14.TabStop = True
		Me.M_User14.Text = "用户区 14"
		Me.M_User14.UseVisualStyleBackColor = False
		'
		'M_User10
		'
		Me.M_User10.BackColor = System.Drawing.SystemColors.Control
		Me.M_User10.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User10.Location = New System.Drawing.Point(184, 160)
		Me.M_User10.Name = "M_User10"
		Me.M_User10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User10.Size = New System.Drawing.Size(97, 25)
		Me.M_User10.TabIndex = 16
		Me.M_User10.TabStop = True
		Me.M_User10.Text = "用户区 10"
		Me.M_User10.UseVisualStyleBackColor = False
		'
		'M_User6
		'
		Me.M_User6.BackColor = System.Drawing.SystemColors.Control
		Me.M_User6.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User6.Location = New System.Drawing.Point(184, 120)
		Me.M_User6.Name = "M_User6"
		Me.M_User6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User6.Size = New System.Drawing.Size(81, 25)
		Me.M_User6.TabIndex = 15
		Me.M_User6.TabStop = True
		Me.M_User6.Text = "用户区 6"
		Me.M_User6.UseVisualStyleBackColor = False
		'
		'M_User13
		'
		Me.M_User13.BackColor = System.Drawing.SystemColors.Control
		Me.M_User13.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User13.Location = New System.Drawing.Point(40, 200)
		Me.M_User13.Name = "M_User13"
		Me.M_User13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User13.Size = New System.Drawing.Size(105, 25)
		Me.M_User13.TabIndex = 14
		Me.M_User13.TabStop = True
		Me.M_User13.Text = "用户区 13"
		Me.M_User13.UseVisualStyleBackColor = False
		'
		'M_User9
		'
		Me.M_User9.BackColor = System.Drawing.SystemColors.Control
		Me.M_User9.Cursor = System.Windows.Forms.Cursors.Default
		Me.M_User9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.M_User9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.M_User9.Location = New System.Drawing.Point(40, 160)
		Me.M_User9.Name = "M_User9"
		Me.M_User9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.M_User9.Size = New System.Drawing.Size(81, 25)
		Me.M_User9.TabIndex = 13
		Me.M_User9.TabStop = True
		Me.M_User9.Text = "用户区 9"
		Me.M_User9.UseVisualStyleBackColor = False
		'
		'Wake_Address
		'
		Me.Wake_Address.AcceptsReturn = True
		Me.Wake_Address.BackColor = System.Drawing.SystemColors.Window
		Me.Wake_Address.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Wake_Address.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Wake_Address.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Wake_Address.Location = New System.Drawing.Point(160, 280)
		Me.Wake_Address.MaxLength = 4
		Me.Wake_Address.Name = "Wake_Address"
		Me.Wake_Address.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Wake_Address.Size = New System.Drawing.Size(57, 23)
		Me.Wake_Address.TabIndex = 6
		'
		'Wake_Len
		'
		Me.Wake_Len.AcceptsReturn = True
		Me.Wake_Len.BackColor = System.Drawing.SystemColors.Window
		Me.Wake_Len.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Wake_Len.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Wake_Len.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Wake_Len.Location = New System.Drawing.Point(160, 320)
		Me.Wake_Len.MaxLength = 2
		Me.Wake_Len.Name = "Wake_Len"
		Me.Wake_Len.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Wake_Len.Size = New System.Drawing.Size(57, 23)
		Me.Wake_Len.TabIndex = 5
		'
		'Wake_Mask
		'
		Me.Wake_Mask.AcceptsReturn = True
		Me.Wake_Mask.BackColor = System.Drawing.SystemColors.Window
		Me.Wake_Mask.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Wake_Mask.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Wake_Mask.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Wake_Mask.Location = New System.Drawing.Point(160, 360)
		Me.Wake_Mask.MaxLength = 0
		Me.Wake_Mask.Name = "Wake_Mask"
		Me.Wake_Mask.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Wake_Mask.Size = New System.Drawing.Size(225, 23)
		Me.Wake_Mask.TabIndex = 4
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label5.Location = New System.Drawing.Point(232, 320)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(193, 25)
		Me.Label5.TabIndex = 11
		Me.Label5.Text = "(以位为单位，1个字节)"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2.Location = New System.Drawing.Point(232, 280)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(193, 25)
		Me.Label2.TabIndex = 10
		Me.Label2.Text = "(以位为单位，2个字节)"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label10.Location = New System.Drawing.Point(64, 280)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(105, 17)
		Me.Label10.TabIndex = 9
		Me.Label10.Text = "匹配启始地址："
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label11.Location = New System.Drawing.Point(64, 320)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(81, 17)
		Me.Label11.TabIndex = 8
		Me.Label11.Text = "匹配长度："
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label12.Location = New System.Drawing.Point(64, 360)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(81, 17)
		Me.Label12.TabIndex = 7
		Me.Label12.Text = "匹配值："
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(247, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(105, 25)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "唤醒标签"
		'
		'GB_TAG_Wake
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(715, 583)
		Me.ControlBox = False
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "GB_TAG_Wake"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） GB/T 29768-2013"
		Me.Frame3.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
