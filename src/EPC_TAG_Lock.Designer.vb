<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class EPC_TAG_Lock
#Region "Windows Form Designer generated code "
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
	Public WithEvents User_Pera_Pwd As System.Windows.Forms.CheckBox
	Public WithEvents User_Write_Flag As System.Windows.Forms.CheckBox
	Public WithEvents User_Pera_Flag As System.Windows.Forms.CheckBox
	Public WithEvents User_Write_Pwd As System.Windows.Forms.CheckBox
	Public WithEvents Frame7 As System.Windows.Forms.GroupBox
	Public WithEvents TID_Pera_Pwd As System.Windows.Forms.CheckBox
	Public WithEvents TID_Pera_Flag As System.Windows.Forms.CheckBox
	Public WithEvents TID_Write_Flag As System.Windows.Forms.CheckBox
	Public WithEvents TID_Write_Pwd As System.Windows.Forms.CheckBox
	Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Public WithEvents EPC_Write_Flag As System.Windows.Forms.CheckBox
	Public WithEvents EPC_Pera_Pwd As System.Windows.Forms.CheckBox
	Public WithEvents EPC_Write_Pwd As System.Windows.Forms.CheckBox
	Public WithEvents EPC_Pera_Flag As System.Windows.Forms.CheckBox
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents Access_Write_Flag As System.Windows.Forms.CheckBox
	Public WithEvents Access_Pera_Flag As System.Windows.Forms.CheckBox
	Public WithEvents Access_Pera_Pwd As System.Windows.Forms.CheckBox
	Public WithEvents Access_Write_Pwd As System.Windows.Forms.CheckBox
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents Kill_Write_Flag As System.Windows.Forms.CheckBox
	Public WithEvents Kill_Pera_Pwd As System.Windows.Forms.CheckBox
	Public WithEvents Kill_Pera_Flag As System.Windows.Forms.CheckBox
	Public WithEvents Kill_Write_Pwd As System.Windows.Forms.CheckBox
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Line1 As System.Windows.Forms.Label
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
        Me.Frame7 = New System.Windows.Forms.GroupBox()
        Me.User_Pera_Pwd = New System.Windows.Forms.CheckBox()
        Me.User_Write_Flag = New System.Windows.Forms.CheckBox()
        Me.User_Pera_Flag = New System.Windows.Forms.CheckBox()
        Me.User_Write_Pwd = New System.Windows.Forms.CheckBox()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me.TID_Pera_Pwd = New System.Windows.Forms.CheckBox()
        Me.TID_Pera_Flag = New System.Windows.Forms.CheckBox()
        Me.TID_Write_Flag = New System.Windows.Forms.CheckBox()
        Me.TID_Write_Pwd = New System.Windows.Forms.CheckBox()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.EPC_Write_Flag = New System.Windows.Forms.CheckBox()
        Me.EPC_Pera_Pwd = New System.Windows.Forms.CheckBox()
        Me.EPC_Write_Pwd = New System.Windows.Forms.CheckBox()
        Me.EPC_Pera_Flag = New System.Windows.Forms.CheckBox()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.Access_Write_Flag = New System.Windows.Forms.CheckBox()
        Me.Access_Pera_Flag = New System.Windows.Forms.CheckBox()
        Me.Access_Pera_Pwd = New System.Windows.Forms.CheckBox()
        Me.Access_Write_Pwd = New System.Windows.Forms.CheckBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Kill_Write_Flag = New System.Windows.Forms.CheckBox()
        Me.Kill_Pera_Pwd = New System.Windows.Forms.CheckBox()
        Me.Kill_Pera_Flag = New System.Windows.Forms.CheckBox()
        Me.Kill_Write_Pwd = New System.Windows.Forms.CheckBox()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.result = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Frame7)
        Me.Frame1.Controls.Add(Me.Frame6)
        Me.Frame1.Controls.Add(Me.Frame5)
        Me.Frame1.Controls.Add(Me.Frame4)
        Me.Frame1.Controls.Add(Me.Frame3)
        Me.Frame1.Controls.Add(Me.Line1)
        Me.Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(24, 48)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(617, 353)
        Me.Frame1.TabIndex = 5
        Me.Frame1.TabStop = False
        Me.Frame1.Text = " 锁定参数 "
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(Me.User_Pera_Pwd)
        Me.Frame7.Controls.Add(Me.User_Write_Flag)
        Me.Frame7.Controls.Add(Me.User_Pera_Flag)
        Me.Frame7.Controls.Add(Me.User_Write_Pwd)
        Me.Frame7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame7.Location = New System.Drawing.Point(32, 256)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(265, 89)
        Me.Frame7.TabIndex = 10
        Me.Frame7.TabStop = False
        Me.Frame7.Text = " 用户区锁定 "
        '
        'User_Pera_Pwd
        '
        Me.User_Pera_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.User_Pera_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.User_Pera_Pwd.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.User_Pera_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.User_Pera_Pwd.Location = New System.Drawing.Point(136, 56)
        Me.User_Pera_Pwd.Name = "User_Pera_Pwd"
        Me.User_Pera_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.User_Pera_Pwd.Size = New System.Drawing.Size(73, 17)
        Me.User_Pera_Pwd.TabIndex = 25
        Me.User_Pera_Pwd.Text = "永久锁定"
        Me.User_Pera_Pwd.UseVisualStyleBackColor = False
        '
        'User_Write_Flag
        '
        Me.User_Write_Flag.BackColor = System.Drawing.SystemColors.Control
        Me.User_Write_Flag.Cursor = System.Windows.Forms.Cursors.Default
        Me.User_Write_Flag.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.User_Write_Flag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.User_Write_Flag.Location = New System.Drawing.Point(32, 24)
        Me.User_Write_Flag.Name = "User_Write_Flag"
        Me.User_Write_Flag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.User_Write_Flag.Size = New System.Drawing.Size(97, 17)
        Me.User_Write_Flag.TabIndex = 24
        Me.User_Write_Flag.Text = "有效/无效"
        Me.User_Write_Flag.UseVisualStyleBackColor = False
        '
        'User_Pera_Flag
        '
        Me.User_Pera_Flag.BackColor = System.Drawing.SystemColors.Control
        Me.User_Pera_Flag.Cursor = System.Windows.Forms.Cursors.Default
        Me.User_Pera_Flag.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.User_Pera_Flag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.User_Pera_Flag.Location = New System.Drawing.Point(32, 56)
        Me.User_Pera_Flag.Name = "User_Pera_Flag"
        Me.User_Pera_Flag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.User_Pera_Flag.Size = New System.Drawing.Size(81, 17)
        Me.User_Pera_Flag.TabIndex = 17
        Me.User_Pera_Flag.Text = "有效/无效"
        Me.User_Pera_Flag.UseVisualStyleBackColor = False
        '
        'User_Write_Pwd
        '
        Me.User_Write_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.User_Write_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.User_Write_Pwd.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.User_Write_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.User_Write_Pwd.Location = New System.Drawing.Point(136, 20)
        Me.User_Write_Pwd.Name = "User_Write_Pwd"
        Me.User_Write_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.User_Write_Pwd.Size = New System.Drawing.Size(105, 25)
        Me.User_Write_Pwd.TabIndex = 16
        Me.User_Write_Pwd.Text = "写保护"
        Me.User_Write_Pwd.UseVisualStyleBackColor = False
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.TID_Pera_Pwd)
        Me.Frame6.Controls.Add(Me.TID_Pera_Flag)
        Me.Frame6.Controls.Add(Me.TID_Write_Flag)
        Me.Frame6.Controls.Add(Me.TID_Write_Pwd)
        Me.Frame6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame6.Location = New System.Drawing.Point(320, 152)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(249, 97)
        Me.Frame6.TabIndex = 9
        Me.Frame6.TabStop = False
        Me.Frame6.Text = " TID区锁定 "
        '
        'TID_Pera_Pwd
        '
        Me.TID_Pera_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.TID_Pera_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.TID_Pera_Pwd.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TID_Pera_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TID_Pera_Pwd.Location = New System.Drawing.Point(136, 64)
        Me.TID_Pera_Pwd.Name = "TID_Pera_Pwd"
        Me.TID_Pera_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TID_Pera_Pwd.Size = New System.Drawing.Size(89, 17)
        Me.TID_Pera_Pwd.TabIndex = 30
        Me.TID_Pera_Pwd.Text = "永久锁定"
        Me.TID_Pera_Pwd.UseVisualStyleBackColor = False
        '
        'TID_Pera_Flag
        '
        Me.TID_Pera_Flag.BackColor = System.Drawing.SystemColors.Control
        Me.TID_Pera_Flag.Cursor = System.Windows.Forms.Cursors.Default
        Me.TID_Pera_Flag.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TID_Pera_Flag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TID_Pera_Flag.Location = New System.Drawing.Point(48, 64)
        Me.TID_Pera_Flag.Name = "TID_Pera_Flag"
        Me.TID_Pera_Flag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TID_Pera_Flag.Size = New System.Drawing.Size(89, 17)
        Me.TID_Pera_Flag.TabIndex = 29
        Me.TID_Pera_Flag.Text = "有效/无效"
        Me.TID_Pera_Flag.UseVisualStyleBackColor = False
        '
        'TID_Write_Flag
        '
        Me.TID_Write_Flag.BackColor = System.Drawing.SystemColors.Control
        Me.TID_Write_Flag.Cursor = System.Windows.Forms.Cursors.Default
        Me.TID_Write_Flag.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TID_Write_Flag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TID_Write_Flag.Location = New System.Drawing.Point(48, 28)
        Me.TID_Write_Flag.Name = "TID_Write_Flag"
        Me.TID_Write_Flag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TID_Write_Flag.Size = New System.Drawing.Size(81, 17)
        Me.TID_Write_Flag.TabIndex = 28
        Me.TID_Write_Flag.Text = "有效/无效"
        Me.TID_Write_Flag.UseVisualStyleBackColor = False
        '
        'TID_Write_Pwd
        '
        Me.TID_Write_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.TID_Write_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.TID_Write_Pwd.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TID_Write_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TID_Write_Pwd.Location = New System.Drawing.Point(136, 24)
        Me.TID_Write_Pwd.Name = "TID_Write_Pwd"
        Me.TID_Write_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TID_Write_Pwd.Size = New System.Drawing.Size(81, 25)
        Me.TID_Write_Pwd.TabIndex = 15
        Me.TID_Write_Pwd.Text = "写保护"
        Me.TID_Write_Pwd.UseVisualStyleBackColor = False
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me.EPC_Write_Flag)
        Me.Frame5.Controls.Add(Me.EPC_Pera_Pwd)
        Me.Frame5.Controls.Add(Me.EPC_Write_Pwd)
        Me.Frame5.Controls.Add(Me.EPC_Pera_Flag)
        Me.Frame5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame5.Location = New System.Drawing.Point(32, 152)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(265, 97)
        Me.Frame5.TabIndex = 8
        Me.Frame5.TabStop = False
        Me.Frame5.Text = " EPC区锁定 "
        '
        'EPC_Write_Flag
        '
        Me.EPC_Write_Flag.BackColor = System.Drawing.SystemColors.Control
        Me.EPC_Write_Flag.Cursor = System.Windows.Forms.Cursors.Default
        Me.EPC_Write_Flag.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EPC_Write_Flag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EPC_Write_Flag.Location = New System.Drawing.Point(32, 28)
        Me.EPC_Write_Flag.Name = "EPC_Write_Flag"
        Me.EPC_Write_Flag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EPC_Write_Flag.Size = New System.Drawing.Size(89, 17)
        Me.EPC_Write_Flag.TabIndex = 22
        Me.EPC_Write_Flag.Text = "有效/无效"
        Me.EPC_Write_Flag.UseVisualStyleBackColor = False
        '
        'EPC_Pera_Pwd
        '
        Me.EPC_Pera_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.EPC_Pera_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.EPC_Pera_Pwd.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EPC_Pera_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EPC_Pera_Pwd.Location = New System.Drawing.Point(128, 56)
        Me.EPC_Pera_Pwd.Name = "EPC_Pera_Pwd"
        Me.EPC_Pera_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EPC_Pera_Pwd.Size = New System.Drawing.Size(89, 17)
        Me.EPC_Pera_Pwd.TabIndex = 21
        Me.EPC_Pera_Pwd.Text = "永久锁定"
        Me.EPC_Pera_Pwd.UseVisualStyleBackColor = False
        '
        'EPC_Write_Pwd
        '
        Me.EPC_Write_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.EPC_Write_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.EPC_Write_Pwd.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EPC_Write_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EPC_Write_Pwd.Location = New System.Drawing.Point(128, 24)
        Me.EPC_Write_Pwd.Name = "EPC_Write_Pwd"
        Me.EPC_Write_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EPC_Write_Pwd.Size = New System.Drawing.Size(105, 25)
        Me.EPC_Write_Pwd.TabIndex = 19
        Me.EPC_Write_Pwd.Text = "写保护"
        Me.EPC_Write_Pwd.UseVisualStyleBackColor = False
        '
        'EPC_Pera_Flag
        '
        Me.EPC_Pera_Flag.BackColor = System.Drawing.SystemColors.Control
        Me.EPC_Pera_Flag.Cursor = System.Windows.Forms.Cursors.Default
        Me.EPC_Pera_Flag.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EPC_Pera_Flag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EPC_Pera_Flag.Location = New System.Drawing.Point(32, 56)
        Me.EPC_Pera_Flag.Name = "EPC_Pera_Flag"
        Me.EPC_Pera_Flag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EPC_Pera_Flag.Size = New System.Drawing.Size(81, 17)
        Me.EPC_Pera_Flag.TabIndex = 14
        Me.EPC_Pera_Flag.Text = "有效/无效"
        Me.EPC_Pera_Flag.UseVisualStyleBackColor = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.Access_Write_Flag)
        Me.Frame4.Controls.Add(Me.Access_Pera_Flag)
        Me.Frame4.Controls.Add(Me.Access_Pera_Pwd)
        Me.Frame4.Controls.Add(Me.Access_Write_Pwd)
        Me.Frame4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame4.Location = New System.Drawing.Point(320, 24)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(249, 97)
        Me.Frame4.TabIndex = 7
        Me.Frame4.TabStop = False
        Me.Frame4.Text = " 访问口令锁定 "
        '
        'Access_Write_Flag
        '
        Me.Access_Write_Flag.BackColor = System.Drawing.SystemColors.Control
        Me.Access_Write_Flag.Cursor = System.Windows.Forms.Cursors.Default
        Me.Access_Write_Flag.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Access_Write_Flag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Access_Write_Flag.Location = New System.Drawing.Point(48, 28)
        Me.Access_Write_Flag.Name = "Access_Write_Flag"
        Me.Access_Write_Flag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Access_Write_Flag.Size = New System.Drawing.Size(81, 17)
        Me.Access_Write_Flag.TabIndex = 31
        Me.Access_Write_Flag.Text = "有效/无效"
        Me.Access_Write_Flag.UseVisualStyleBackColor = False
        '
        'Access_Pera_Flag
        '
        Me.Access_Pera_Flag.BackColor = System.Drawing.SystemColors.Control
        Me.Access_Pera_Flag.Cursor = System.Windows.Forms.Cursors.Default
        Me.Access_Pera_Flag.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Access_Pera_Flag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Access_Pera_Flag.Location = New System.Drawing.Point(48, 64)
        Me.Access_Pera_Flag.Name = "Access_Pera_Flag"
        Me.Access_Pera_Flag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Access_Pera_Flag.Size = New System.Drawing.Size(89, 17)
        Me.Access_Pera_Flag.TabIndex = 27
        Me.Access_Pera_Flag.Text = "有效/无效"
        Me.Access_Pera_Flag.UseVisualStyleBackColor = False
        '
        'Access_Pera_Pwd
        '
        Me.Access_Pera_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.Access_Pera_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.Access_Pera_Pwd.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Access_Pera_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Access_Pera_Pwd.Location = New System.Drawing.Point(144, 64)
        Me.Access_Pera_Pwd.Name = "Access_Pera_Pwd"
        Me.Access_Pera_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Access_Pera_Pwd.Size = New System.Drawing.Size(89, 17)
        Me.Access_Pera_Pwd.TabIndex = 26
        Me.Access_Pera_Pwd.Text = "永久锁定"
        Me.Access_Pera_Pwd.UseVisualStyleBackColor = False
        '
        'Access_Write_Pwd
        '
        Me.Access_Write_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.Access_Write_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.Access_Write_Pwd.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Access_Write_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Access_Write_Pwd.Location = New System.Drawing.Point(144, 24)
        Me.Access_Write_Pwd.Name = "Access_Write_Pwd"
        Me.Access_Write_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Access_Write_Pwd.Size = New System.Drawing.Size(81, 25)
        Me.Access_Write_Pwd.TabIndex = 13
        Me.Access_Write_Pwd.Text = "读/写保护"
        Me.Access_Write_Pwd.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Kill_Write_Flag)
        Me.Frame3.Controls.Add(Me.Kill_Pera_Pwd)
        Me.Frame3.Controls.Add(Me.Kill_Pera_Flag)
        Me.Frame3.Controls.Add(Me.Kill_Write_Pwd)
        Me.Frame3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame3.Location = New System.Drawing.Point(32, 24)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(265, 97)
        Me.Frame3.TabIndex = 6
        Me.Frame3.TabStop = False
        Me.Frame3.Text = " 灭活口令锁定 "
        '
        'Kill_Write_Flag
        '
        Me.Kill_Write_Flag.BackColor = System.Drawing.SystemColors.Control
        Me.Kill_Write_Flag.Cursor = System.Windows.Forms.Cursors.Default
        Me.Kill_Write_Flag.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kill_Write_Flag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Kill_Write_Flag.Location = New System.Drawing.Point(32, 32)
        Me.Kill_Write_Flag.Name = "Kill_Write_Flag"
        Me.Kill_Write_Flag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Kill_Write_Flag.Size = New System.Drawing.Size(89, 17)
        Me.Kill_Write_Flag.TabIndex = 23
        Me.Kill_Write_Flag.Text = "有效/无效"
        Me.Kill_Write_Flag.UseVisualStyleBackColor = False
        '
        'Kill_Pera_Pwd
        '
        Me.Kill_Pera_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.Kill_Pera_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.Kill_Pera_Pwd.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kill_Pera_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Kill_Pera_Pwd.Location = New System.Drawing.Point(136, 64)
        Me.Kill_Pera_Pwd.Name = "Kill_Pera_Pwd"
        Me.Kill_Pera_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Kill_Pera_Pwd.Size = New System.Drawing.Size(89, 17)
        Me.Kill_Pera_Pwd.TabIndex = 20
        Me.Kill_Pera_Pwd.Text = "永久锁定"
        Me.Kill_Pera_Pwd.UseVisualStyleBackColor = False
        '
        'Kill_Pera_Flag
        '
        Me.Kill_Pera_Flag.BackColor = System.Drawing.SystemColors.Control
        Me.Kill_Pera_Flag.Cursor = System.Windows.Forms.Cursors.Default
        Me.Kill_Pera_Flag.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kill_Pera_Flag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Kill_Pera_Flag.Location = New System.Drawing.Point(32, 64)
        Me.Kill_Pera_Flag.Name = "Kill_Pera_Flag"
        Me.Kill_Pera_Flag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Kill_Pera_Flag.Size = New System.Drawing.Size(81, 17)
        Me.Kill_Pera_Flag.TabIndex = 12
        Me.Kill_Pera_Flag.Text = "有效/无效"
        Me.Kill_Pera_Flag.UseVisualStyleBackColor = False
        '
        'Kill_Write_Pwd
        '
        Me.Kill_Write_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.Kill_Write_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.Kill_Write_Pwd.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kill_Write_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Kill_Write_Pwd.Location = New System.Drawing.Point(136, 28)
        Me.Kill_Write_Pwd.Name = "Kill_Write_Pwd"
        Me.Kill_Write_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Kill_Write_Pwd.Size = New System.Drawing.Size(105, 25)
        Me.Kill_Write_Pwd.TabIndex = 11
        Me.Kill_Write_Pwd.Text = "读/写保护"
        Me.Kill_Write_Pwd.UseVisualStyleBackColor = False
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Red
        Me.Line1.Location = New System.Drawing.Point(24, 136)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(560, 1)
        Me.Line1.TabIndex = 11
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(96, 512)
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
        Me.Command2.Location = New System.Drawing.Point(456, 512)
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
        Me.Command1.Location = New System.Drawing.Point(264, 512)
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
        Me.Frame2.Location = New System.Drawing.Point(32, 408)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(617, 97)
        Me.Frame2.TabIndex = 1
        Me.Frame2.TabStop = False
        Me.Frame2.Text = " 操作结果 "
        '
        'result
        '
        Me.result.BackColor = System.Drawing.SystemColors.Control
        Me.result.Cursor = System.Windows.Forms.Cursors.Default
        Me.result.ForeColor = System.Drawing.SystemColors.ControlText
        Me.result.Location = New System.Drawing.Point(152, 32)
        Me.result.Name = "result"
        Me.result.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.result.Size = New System.Drawing.Size(201, 33)
        Me.result.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(272, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(97, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "锁定标签"
        '
        'EPC_TAG_Lock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(658, 554)
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "EPC_TAG_Lock"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） EPC 18000-6C"
        Me.Frame1.ResumeLayout(False)
        Me.Frame7.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
