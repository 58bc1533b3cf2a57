<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GB_TAG_Edit_Pwd
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Public WithEvents Read_Pwd As System.Windows.Forms.TextBox
    Public WithEvents Write_Pwd As System.Windows.Forms.TextBox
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
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents result As System.Windows.Forms.ListBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Read_Pwd = New System.Windows.Forms.TextBox()
        Me.Write_Pwd = New System.Windows.Forms.TextBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.result = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Read_Pwd)
        Me.Frame1.Controls.Add(Me.Write_Pwd)
        Me.Frame1.Controls.Add(Me.Frame3)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(16, 32)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(753, 281)
        Me.Frame1.TabIndex = 6
        Me.Frame1.TabStop = False
        Me.Frame1.Text = " 待改写密码的数据 "
        '
        'Read_Pwd
        '
        Me.Read_Pwd.AcceptsReturn = True
        Me.Read_Pwd.BackColor = System.Drawing.SystemColors.Window
        Me.Read_Pwd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Read_Pwd.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Read_Pwd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Read_Pwd.Location = New System.Drawing.Point(104, 232)
        Me.Read_Pwd.MaxLength = 8
        Me.Read_Pwd.Name = "Read_Pwd"
        Me.Read_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Read_Pwd.Size = New System.Drawing.Size(89, 23)
        Me.Read_Pwd.TabIndex = 28
        '
        'Write_Pwd
        '
        Me.Write_Pwd.AcceptsReturn = True
        Me.Write_Pwd.BackColor = System.Drawing.SystemColors.Window
        Me.Write_Pwd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Write_Pwd.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Write_Pwd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Write_Pwd.Location = New System.Drawing.Point(384, 232)
        Me.Write_Pwd.MaxLength = 8
        Me.Write_Pwd.Name = "Write_Pwd"
        Me.Write_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Write_Pwd.Size = New System.Drawing.Size(97, 23)
        Me.Write_Pwd.TabIndex = 27
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.M_User5)
        Me.Frame3.Controls.Add(Me.M_User6)
        Me.Frame3.Controls.Add(Me.M_User7)
        Me.Frame3.Controls.Add(Me.M_User8)
        Me.Frame3.Controls.Add(Me.M_User9)
        Me.Frame3.Controls.Add(Me.M_User10)
        Me.Frame3.Controls.Add(Me.M_User11)
        Me.Frame3.Controls.Add(Me.M_User12)
        Me.Frame3.Controls.Add(Me.M_User13)
        Me.Frame3.Controls.Add(Me.M_User14)
        Me.Frame3.Controls.Add(Me.M_User15)
        Me.Frame3.Controls.Add(Me.M_User16)
        Me.Frame3.Controls.Add(Me.M_User4)
        Me.Frame3.Controls.Add(Me.M_User3)
        Me.Frame3.Controls.Add(Me.M_User2)
        Me.Frame3.Controls.Add(Me.M_User1)
        Me.Frame3.Controls.Add(Me.M_Safe)
        Me.Frame3.Controls.Add(Me.M_Code)
        Me.Frame3.Controls.Add(Me.M_Tid)
        Me.Frame3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame3.Location = New System.Drawing.Point(24, 16)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(713, 201)
        Me.Frame3.TabIndex = 7
        Me.Frame3.TabStop = False
        Me.Frame3.Text = " 存储区 "
        '
        'M_User5
        '
        Me.M_User5.BackColor = System.Drawing.SystemColors.Control
        Me.M_User5.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User5.Location = New System.Drawing.Point(40, 104)
        Me.M_User5.Name = "M_User5"
        Me.M_User5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User5.Size = New System.Drawing.Size(97, 25)
        Me.M_User5.TabIndex = 26
        Me.M_User5.TabStop = True
        Me.M_User5.Text = "用户区 5"
        Me.M_User5.UseVisualStyleBackColor = False
        '
        'M_User6
        '
        Me.M_User6.BackColor = System.Drawing.SystemColors.Control
        Me.M_User6.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User6.Location = New System.Drawing.Point(184, 104)
        Me.M_User6.Name = "M_User6"
        Me.M_User6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User6.Size = New System.Drawing.Size(89, 25)
        Me.M_User6.TabIndex = 25
        Me.M_User6.TabStop = True
        Me.M_User6.Text = "用户区 6"
        Me.M_User6.UseVisualStyleBackColor = False
        '
        'M_User7
        '
        Me.M_User7.BackColor = System.Drawing.SystemColors.Control
        Me.M_User7.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User7.Location = New System.Drawing.Point(336, 104)
        Me.M_User7.Name = "M_User7"
        Me.M_User7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User7.Size = New System.Drawing.Size(89, 25)
        Me.M_User7.TabIndex = 24
        Me.M_User7.TabStop = True
        Me.M_User7.Text = "用户区 7"
        Me.M_User7.UseVisualStyleBackColor = False
        '
        'M_User8
        '
        Me.M_User8.BackColor = System.Drawing.SystemColors.Control
        Me.M_User8.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User8.Location = New System.Drawing.Point(464, 104)
        Me.M_User8.Name = "M_User8"
        Me.M_User8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User8.Size = New System.Drawing.Size(89, 25)
        Me.M_User8.TabIndex = 23
        Me.M_User8.TabStop = True
        Me.M_User8.Text = "用户区 8"
        Me.M_User8.UseVisualStyleBackColor = False
        '
        'M_User9
        '
        Me.M_User9.BackColor = System.Drawing.SystemColors.Control
        Me.M_User9.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User9.Location = New System.Drawing.Point(40, 136)
        Me.M_User9.Name = "M_User9"
        Me.M_User9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User9.Size = New System.Drawing.Size(81, 25)
        Me.M_User9.TabIndex = 22
        Me.M_User9.TabStop = True
        Me.M_User9.Text = "用户区 9"
        Me.M_User9.UseVisualStyleBackColor = False
        '
        'M_User10
        '
        Me.M_User10.BackColor = System.Drawing.SystemColors.Control
        Me.M_User10.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User10.Location = New System.Drawing.Point(184, 136)
        Me.M_User10.Name = "M_User10"
        Me.M_User10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User10.Size = New System.Drawing.Size(89, 25)
        Me.M_User10.TabIndex = 21
        Me.M_User10.TabStop = True
        Me.M_User10.Text = "用户区 10"
        Me.M_User10.UseVisualStyleBackColor = False
        '
        'M_User11
        '
        Me.M_User11.BackColor = System.Drawing.SystemColors.Control
        Me.M_User11.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User11.Location = New System.Drawing.Point(336, 136)
        Me.M_User11.Name = "M_User11"
        Me.M_User11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User11.Size = New System.Drawing.Size(89, 25)
        Me.M_User11.TabIndex = 20
        Me.M_User11.TabStop = True
        Me.M_User11.Text = "用户区 11"
        Me.M_User11.UseVisualStyleBackColor = False
        '
        'M_User12
        '
        Me.M_User12.BackColor = System.Drawing.SystemColors.Control
        Me.M_User12.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User12.Location = New System.Drawing.Point(464, 136)
        Me.M_User12.Name = "M_User12"
        Me.M_User12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User12.Size = New System.Drawing.Size(89, 25)
        Me.M_User12.TabIndex = 19
        Me.M_User12.TabStop = True
        Me.M_User12.Text = "用户区 12"
        Me.M_User12.UseVisualStyleBackColor = False
        '
        'M_User13
        '
        Me.M_User13.BackColor = System.Drawing.SystemColors.Control
        Me.M_User13.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User13.Location = New System.Drawing.Point(40, 168)
        Me.M_User13.Name = "M_User13"
        Me.M_User13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User13.Size = New System.Drawing.Size(105, 25)
        Me.M_User13.TabIndex = 18
        Me.M_User13.TabStop = True
        Me.M_User13.Text = "用户区 13"
        Me.M_User13.UseVisualStyleBackColor = False
        '
        'M_User14
        '
        Me.M_User14.BackColor = System.Drawing.SystemColors.Control
        Me.M_User14.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User14.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User14.Location = New System.Drawing.Point(184, 168)
        Me.M_User14.Name = "M_User14"
        Me.M_User14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User14.Size = New System.Drawing.Size(89, 25)
        Me.M_User14.TabIndex = 17
        Me.M_User14.TabStop = True
        Me.M_User14.Text = "用户区 14"
        Me.M_User14.UseVisualStyleBackColor = False
        '
        'M_User15
        '
        Me.M_User15.BackColor = System.Drawing.SystemColors.Control
        Me.M_User15.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User15.Location = New System.Drawing.Point(336, 168)
        Me.M_User15.Name = "M_User15"
        Me.M_User15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User15.Size = New System.Drawing.Size(97, 25)
        Me.M_User15.TabIndex = 16
        Me.M_User15.TabStop = True
        Me.M_User15.Text = "用户区 15"
        Me.M_User15.UseVisualStyleBackColor = False
        '
        'M_User16
        '
        Me.M_User16.BackColor = System.Drawing.SystemColors.Control
        Me.M_User16.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User16.Location = New System.Drawing.Point(464, 168)
        Me.M_User16.Name = "M_User16"
        Me.M_User16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User16.Size = New System.Drawing.Size(89, 25)
        Me.M_User16.TabIndex = 15
        Me.M_User16.TabStop = True
        Me.M_User16.Text = "用户区 16"
        Me.M_User16.UseVisualStyleBackColor = False
        '
        'M_User4
        '
        Me.M_User4.BackColor = System.Drawing.SystemColors.Control
        Me.M_User4.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User4.Location = New System.Drawing.Point(464, 72)
        Me.M_User4.Name = "M_User4"
        Me.M_User4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User4.Size = New System.Drawing.Size(105, 25)
        Me.M_User4.TabIndex = 14
        Me.M_User4.TabStop = True
        Me.M_User4.Text = "用户区 4"
        Me.M_User4.UseVisualStyleBackColor = False
        '
        'M_User3
        '
        Me.M_User3.BackColor = System.Drawing.SystemColors.Control
        Me.M_User3.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User3.Location = New System.Drawing.Point(336, 72)
        Me.M_User3.Name = "M_User3"
        Me.M_User3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User3.Size = New System.Drawing.Size(89, 25)
        Me.M_User3.TabIndex = 13
        Me.M_User3.TabStop = True
        Me.M_User3.Text = "用户区 3"
        Me.M_User3.UseVisualStyleBackColor = False
        '
        'M_User2
        '
        Me.M_User2.BackColor = System.Drawing.SystemColors.Control
        Me.M_User2.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User2.Location = New System.Drawing.Point(184, 72)
        Me.M_User2.Name = "M_User2"
        Me.M_User2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User2.Size = New System.Drawing.Size(97, 25)
        Me.M_User2.TabIndex = 12
        Me.M_User2.TabStop = True
        Me.M_User2.Text = "用户区 2"
        Me.M_User2.UseVisualStyleBackColor = False
        '
        'M_User1
        '
        Me.M_User1.BackColor = System.Drawing.SystemColors.Control
        Me.M_User1.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User1.Location = New System.Drawing.Point(40, 72)
        Me.M_User1.Name = "M_User1"
        Me.M_User1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User1.Size = New System.Drawing.Size(97, 25)
        Me.M_User1.TabIndex = 11
        Me.M_User1.TabStop = True
        Me.M_User1.Text = "用户区 1"
        Me.M_User1.UseVisualStyleBackColor = False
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
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(24, 232)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(81, 25)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "读口令："
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(312, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(73, 25)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "写口令："
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(152, 488)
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
        Me.Command2.Location = New System.Drawing.Point(544, 488)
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
        Me.Command1.Location = New System.Drawing.Point(344, 488)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(121, 33)
        Me.Command1.TabIndex = 2
        Me.Command1.Text = "修改密码"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.result)
        Me.Frame2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame2.Location = New System.Drawing.Point(16, 328)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(753, 145)
        Me.Frame2.TabIndex = 1
        Me.Frame2.TabStop = False
        Me.Frame2.Text = " 操作结果 "
        '
        'result
        '
        Me.result.BackColor = System.Drawing.SystemColors.Window
        Me.result.Cursor = System.Windows.Forms.Cursors.Default
        Me.result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.result.ForeColor = System.Drawing.SystemColors.WindowText
        Me.result.ItemHeight = 14
        Me.result.Location = New System.Drawing.Point(32, 24)
        Me.result.Name = "result"
        Me.result.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.result.Size = New System.Drawing.Size(697, 102)
        Me.result.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(304, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(150, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "修改标签密码"
        '
        'GB_TAG_Edit_Pwd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(792, 539)
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "GB_TAG_Edit_Pwd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） GB/T 29768-2013"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
