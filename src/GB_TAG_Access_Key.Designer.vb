<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GB_TAG_Access_Key
#Region "Windows Form 设计器生成的代码 "
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
    End Sub
    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    Public WithEvents Write_Pwd As System.Windows.Forms.RadioButton
    Public WithEvents Read_Pwd As System.Windows.Forms.RadioButton
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents M_User5 As System.Windows.Forms.RadioButton
    Public WithEvents M_User6 As System.Windows.Forms.RadioButton
    Public WithEvents M_User7 As System.Windows.Forms.RadioButton
    Public WithEvents M_User8 As System.Windows.Forms.RadioButton
    Public WithEvents M_User9 As System.Windows.Forms.RadioButton
    Public WithEvents M_User10 As System.Windows.Forms.RadioButton
    Public WithEvents M_User11 As System.Windows.Forms.RadioButton
    Public WithEvents M_User12 As System.Windows.Forms.RadioButton
    Public WithEvents M_User13 As System.Windows.Forms.RadioButton
    Public WithEvents M_User14 As System.Windows.Forms.RadioButton
    Public WithEvents M_User15 As System.Windows.Forms.RadioButton
    Public WithEvents M_User16 As System.Windows.Forms.RadioButton
    Public WithEvents M_User4 As System.Windows.Forms.RadioButton
    Public WithEvents M_User3 As System.Windows.Forms.RadioButton
    Public WithEvents M_User2 As System.Windows.Forms.RadioButton
    Public WithEvents M_User1 As System.Windows.Forms.RadioButton
    Public WithEvents M_Safe As System.Windows.Forms.RadioButton
    Public WithEvents M_Code As System.Windows.Forms.RadioButton
    Public WithEvents M_Tid As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Result As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    'Note: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Write_Pwd = New System.Windows.Forms.RadioButton()
        Me.Read_Pwd = New System.Windows.Forms.RadioButton()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.M_User5 = New System.Windows.Forms.RadioButton()
        Me.M_User6 = New System.Windows.Forms.RadioButton()
        Me.M_User7 = New System.Windows.Forms.RadioButton()
        Me.M_User8 = New System.Windows.Forms.RadioButton()
        Me.M_User9 = New System.Windows.Forms.RadioButton()
        Me.M_User10 = New System.Windows.Forms.RadioButton()
        Me.M_User11 = New System.Windows.Forms.RadioButton()
        Me.M_User12 = New System.Windows.Forms.RadioButton()
        Me.M_User13 = New System.Windows.Forms.RadioButton()
        Me.M_User14 = New System.Windows.Forms.RadioButton()
        Me.M_User15 = New System.Windows.Forms.RadioButton()
        Me.M_User16 = New System.Windows.Forms.RadioButton()
        Me.M_User4 = New System.Windows.Forms.RadioButton()
        Me.M_User3 = New System.Windows.Forms.RadioButton()
        Me.M_User2 = New System.Windows.Forms.RadioButton()
        Me.M_User1 = New System.Windows.Forms.RadioButton()
        Me.M_Safe = New System.Windows.Forms.RadioButton()
        Me.M_Code = New System.Windows.Forms.RadioButton()
        Me.M_Tid = New System.Windows.Forms.RadioButton()
        Me.Result = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout
        Me.Frame3.SuspendLayout
        Me.Frame2.SuspendLayout
        Me.SuspendLayout
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("楷体", 12!)
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(480, 392)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(105, 25)
        Me.Command2.TabIndex = 3
        Me.Command2.Text = "退  出"
        Me.Command2.UseVisualStyleBackColor = false
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("楷体", 12!)
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(288, 392)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(113, 25)
        Me.Command1.TabIndex = 2
        Me.Command1.Text = "校验密码"
        Me.Command1.UseVisualStyleBackColor = false
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Frame3)
        Me.Frame1.Controls.Add(Me.Frame2)
        Me.Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Frame1.Location = New System.Drawing.Point(24, 48)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(585, 329)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = false
        Me.Frame1.Text = " 校验参数  "
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Write_Pwd)
        Me.Frame3.Controls.Add(Me.Read_Pwd)
        Me.Frame3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Frame3.Location = New System.Drawing.Point(16, 248)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(553, 73)
        Me.Frame3.TabIndex = 13
        Me.Frame3.TabStop = false
        Me.Frame3.Text = " 口令类别 "
        '
        'Write_Pwd
        '
        Me.Write_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.Write_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.Write_Pwd.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.Write_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Write_Pwd.Location = New System.Drawing.Point(216, 32)
        Me.Write_Pwd.Name = "Write_Pwd"
        Me.Write_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Write_Pwd.Size = New System.Drawing.Size(105, 25)
        Me.Write_Pwd.TabIndex = 15
        Me.Write_Pwd.TabStop = true
        Me.Write_Pwd.Text = "写入口令"
        Me.Write_Pwd.UseVisualStyleBackColor = false
        '
        'Read_Pwd
        '
        Me.Read_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.Read_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.Read_Pwd.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.Read_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Read_Pwd.Location = New System.Drawing.Point(40, 32)
        Me.Read_Pwd.Name = "Read_Pwd"
        Me.Read_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Read_Pwd.Size = New System.Drawing.Size(81, 25)
        Me.Read_Pwd.TabIndex = 14
        Me.Read_Pwd.TabStop = true
        Me.Read_Pwd.Text = "读取口令"
        Me.Read_Pwd.UseVisualStyleBackColor = false
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.M_User5)
        Me.Frame2.Controls.Add(Me.M_User6)
        Me.Frame2.Controls.Add(Me.M_User7)
        Me.Frame2.Controls.Add(Me.M_User8)
        Me.Frame2.Controls.Add(Me.M_User9)
        Me.Frame2.Controls.Add(Me.M_User10)
        Me.Frame2.Controls.Add(Me.M_User11)
        Me.Frame2.Controls.Add(Me.M_User12)
        Me.Frame2.Controls.Add(Me.M_User13)
        Me.Frame2.Controls.Add(Me.M_User14)
        Me.Frame2.Controls.Add(Me.M_User15)
        Me.Frame2.Controls.Add(Me.M_User16)
        Me.Frame2.Controls.Add(Me.M_User4)
        Me.Frame2.Controls.Add(Me.M_User3)
        Me.Frame2.Controls.Add(Me.M_User2)
        Me.Frame2.Controls.Add(Me.M_User1)
        Me.Frame2.Controls.Add(Me.M_Safe)
        Me.Frame2.Controls.Add(Me.M_Code)
        Me.Frame2.Controls.Add(Me.M_Tid)
        Me.Frame2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Frame2.Location = New System.Drawing.Point(16, 24)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(553, 209)
        Me.Frame2.TabIndex = 5
        Me.Frame2.TabStop = false
        Me.Frame2.Text = " 存储区 "
        '
        'M_User5
        '
        Me.M_User5.BackColor = System.Drawing.SystemColors.Control
        Me.M_User5.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User5.Location = New System.Drawing.Point(40, 112)
        Me.M_User5.Name = "M_User5"
        Me.M_User5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User5.Size = New System.Drawing.Size(97, 25)
        Me.M_User5.TabIndex = 27
        Me.M_User5.TabStop = true
        Me.M_User5.Text = "用户区 5"
        Me.M_User5.UseVisualStyleBackColor = false
        '
        'M_User6
        '
        Me.M_User6.BackColor = System.Drawing.SystemColors.Control
        Me.M_User6.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User6.Location = New System.Drawing.Point(176, 112)
        Me.M_User6.Name = "M_User6"
        Me.M_User6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User6.Size = New System.Drawing.Size(89, 25)
        Me.M_User6.TabIndex = 26
        Me.M_User6.TabStop = true
        Me.M_User6.Text = "用户区 6"
        Me.M_User6.UseVisualStyleBackColor = false
        '
        'M_User7
        '
        Me.M_User7.BackColor = System.Drawing.SystemColors.Control
        Me.M_User7.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User7.Location = New System.Drawing.Point(312, 112)
        Me.M_User7.Name = "M_User7"
        Me.M_User7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User7.Size = New System.Drawing.Size(89, 25)
        Me.M_User7.TabIndex = 25
        Me.M_User7.TabStop = true
        Me.M_User7.Text = "用户区 7"
        Me.M_User7.UseVisualStyleBackColor = false
        '
        'M_User8
        '
        Me.M_User8.BackColor = System.Drawing.SystemColors.Control
        Me.M_User8.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User8.Location = New System.Drawing.Point(440, 112)
        Me.M_User8.Name = "M_User8"
        Me.M_User8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User8.Size = New System.Drawing.Size(89, 25)
        Me.M_User8.TabIndex = 24
        Me.M_User8.TabStop = true
        Me.M_User8.Text = "用户区 8"
        Me.M_User8.UseVisualStyleBackColor = false
        '
        'M_User9
        '
        Me.M_User9.BackColor = System.Drawing.SystemColors.Control
        Me.M_User9.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User9.Location = New System.Drawing.Point(40, 144)
        Me.M_User9.Name = "M_User9"
        Me.M_User9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User9.Size = New System.Drawing.Size(81, 25)
        Me.M_User9.TabIndex = 23
        Me.M_User9.TabStop = true
        Me.M_User9.Text = "用户区 9"
        Me.M_User9.UseVisualStyleBackColor = false
        '
        'M_User10
        '
        Me.M_User10.BackColor = System.Drawing.SystemColors.Control
        Me.M_User10.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User10.Location = New System.Drawing.Point(176, 144)
        Me.M_User10.Name = "M_User10"
        Me.M_User10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User10.Size = New System.Drawing.Size(89, 25)
        Me.M_User10.TabIndex = 22
        Me.M_User10.TabStop = true
        Me.M_User10.Text = "用户区 10"
        Me.M_User10.UseVisualStyleBackColor = false
        '
        'M_User11
        '
        Me.M_User11.BackColor = System.Drawing.SystemColors.Control
        Me.M_User11.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User11.Location = New System.Drawing.Point(312, 144)
        Me.M_User11.Name = "M_User11"
        Me.M_User11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User11.Size = New System.Drawing.Size(89, 25)
        Me.M_User11.TabIndex = 21
        Me.M_User11.TabStop = true
        Me.M_User11.Text = "用户区 11"
        Me.M_User11.UseVisualStyleBackColor = false
        '
        'M_User12
        '
        Me.M_User12.BackColor = System.Drawing.SystemColors.Control
        Me.M_User12.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User12.Location = New System.Drawing.Point(440, 144)
        Me.M_User12.Name = "M_User12"
        Me.M_User12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User12.Size = New System.Drawing.Size(89, 25)
        Me.M_User12.TabIndex = 20
        Me.M_User12.TabStop = true
        Me.M_User12.Text = "用户区 12"
        Me.M_User12.UseVisualStyleBackColor = false
        '
        'M_User13
        '
        Me.M_User13.BackColor = System.Drawing.SystemColors.Control
        Me.M_User13.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User13.Location = New System.Drawing.Point(40, 176)
        Me.M_User13.Name = "M_User13"
        Me.M_User13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User13.Size = New System.Drawing.Size(105, 25)
        Me.M_User13.TabIndex = 19
        Me.M_User13.TabStop = true
        Me.M_User13.Text = "用户区 13"
        Me.M_User13.UseVisualStyleBackColor = false
        '
        'M_User14
        '
        Me.M_User14.BackColor = System.Drawing.SystemColors.Control
        Me.M_User14.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User14.Location = New System.Drawing.Point(176, 176)
        Me.M_User14.Name = "M_User14"
        Me.M_User14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User14.Size = New System.Drawing.Size(89, 25)
        Me.M_User14.TabIndex = 18
        Me.M_User14.TabStop = true
        Me.M_User14.Text = "用户区 14"
        Me.M_User14.UseVisualStyleBackColor = false
        '
        'M_User15
        '
        Me.M_User15.BackColor = System.Drawing.SystemColors.Control
        Me.M_User15.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User15.Location = New System.Drawing.Point(312, 176)
        Me.M_User15.Name = "M_User15"
        Me.M_User15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User15.Size = New System.Drawing.Size(97, 25)
        Me.M_User15.TabIndex = 17
        Me.M_User15.TabStop = true
        Me.M_User15.Text = "用户区 15"
        Me.M_User15.UseVisualStyleBackColor = false
        '
        'M_User16
        '
        Me.M_User16.BackColor = System.Drawing.SystemColors.Control
        Me.M_User16.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User16.Location = New System.Drawing.Point(440, 176)
        Me.M_User16.Name = "M_User16"
        Me.M_User16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User16.Size = New System.Drawing.Size(89, 25)
        Me.M_User16.TabIndex = 16
        Me.M_User16.TabStop = true
        Me.M_User16.Text = "用户区 16"
        Me.M_User16.UseVisualStyleBackColor = false
        '
        'M_User4
        '
        Me.M_User4.BackColor = System.Drawing.SystemColors.Control
        Me.M_User4.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User4.Location = New System.Drawing.Point(440, 80)
        Me.M_User4.Name = "M_User4"
        Me.M_User4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User4.Size = New System.Drawing.Size(105, 25)
        Me.M_User4.TabIndex = 12
        Me.M_User4.TabStop = true
        Me.M_User4.Text = "用户区 4"
        Me.M_User4.UseVisualStyleBackColor = false
        '
        'M_User3
        '
        Me.M_User3.BackColor = System.Drawing.SystemColors.Control
        Me.M_User3.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User3.Location = New System.Drawing.Point(312, 80)
        Me.M_User3.Name = "M_User3"
        Me.M_User3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User3.Size = New System.Drawing.Size(145, 25)
        Me.M_User3.TabIndex = 11
        Me.M_User3.TabStop = true
        Me.M_User3.Text = "用户区 3"
        Me.M_User3.UseVisualStyleBackColor = false
        '
        'M_User2
        '
        Me.M_User2.BackColor = System.Drawing.SystemColors.Control
        Me.M_User2.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User2.Location = New System.Drawing.Point(176, 80)
        Me.M_User2.Name = "M_User2"
        Me.M_User2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User2.Size = New System.Drawing.Size(145, 25)
        Me.M_User2.TabIndex = 10
        Me.M_User2.TabStop = true
        Me.M_User2.Text = "用户区 2"
        Me.M_User2.UseVisualStyleBackColor = false
        '
        'M_User1
        '
        Me.M_User1.BackColor = System.Drawing.SystemColors.Control
        Me.M_User1.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_User1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_User1.Location = New System.Drawing.Point(40, 80)
        Me.M_User1.Name = "M_User1"
        Me.M_User1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User1.Size = New System.Drawing.Size(145, 25)
        Me.M_User1.TabIndex = 9
        Me.M_User1.TabStop = true
        Me.M_User1.Text = "用户区 1"
        Me.M_User1.UseVisualStyleBackColor = false
        '
        'M_Safe
        '
        Me.M_Safe.BackColor = System.Drawing.SystemColors.Control
        Me.M_Safe.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_Safe.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_Safe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_Safe.Location = New System.Drawing.Point(312, 24)
        Me.M_Safe.Name = "M_Safe"
        Me.M_Safe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_Safe.Size = New System.Drawing.Size(145, 25)
        Me.M_Safe.TabIndex = 8
        Me.M_Safe.TabStop = true
        Me.M_Safe.Text = "安全区"
        Me.M_Safe.UseVisualStyleBackColor = false
        '
        'M_Code
        '
        Me.M_Code.BackColor = System.Drawing.SystemColors.Control
        Me.M_Code.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_Code.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_Code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_Code.Location = New System.Drawing.Point(176, 24)
        Me.M_Code.Name = "M_Code"
        Me.M_Code.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_Code.Size = New System.Drawing.Size(145, 25)
        Me.M_Code.TabIndex = 7
        Me.M_Code.TabStop = true
        Me.M_Code.Text = "编码区"
        Me.M_Code.UseVisualStyleBackColor = false
        '
        'M_Tid
        '
        Me.M_Tid.BackColor = System.Drawing.SystemColors.Control
        Me.M_Tid.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_Tid.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.M_Tid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.M_Tid.Location = New System.Drawing.Point(40, 24)
        Me.M_Tid.Name = "M_Tid"
        Me.M_Tid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_Tid.Size = New System.Drawing.Size(145, 25)
        Me.M_Tid.TabIndex = 6
        Me.M_Tid.TabStop = true
        Me.M_Tid.Text = "标签信息区"
        Me.M_Tid.UseVisualStyleBackColor = false
        '
        'Result
        '
        Me.Result.BackColor = System.Drawing.SystemColors.Control
        Me.Result.Cursor = System.Windows.Forms.Cursors.Default
        Me.Result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.Result.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Result.Location = New System.Drawing.Point(48, 392)
        Me.Result.Name = "Result"
        Me.Result.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Result.Size = New System.Drawing.Size(177, 25)
        Me.Result.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(208, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(153, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "校验访问密码"
        '
        'GB_TAG_Access_Key
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(621, 435)
        Me.ControlBox = false
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Result)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "GB_TAG_Access_Key"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） GB/T 29768-2013"
        Me.Frame1.ResumeLayout(false)
        Me.Frame3.ResumeLayout(false)
        Me.Frame2.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
#End Region
End Class
