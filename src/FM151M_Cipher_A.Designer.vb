<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FM151M_Cipher_A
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
	Public WithEvents JIEMI As System.Windows.Forms.RadioButton
	Public WithEvents JIAMI As System.Windows.Forms.RadioButton
    Public WithEvents Frame6 As GroupBox
	Public WithEvents Init_data As TextBox
	Public WithEvents key_word As TextBox
    Public WithEvents Init_len As Label
    Public WithEvents key_len As Label
    Public WithEvents Label5 As Label
    Public WithEvents Label4 As Label
    Public WithEvents Label3 As Label
    Public WithEvents Label2 As Label
    Public WithEvents Frame5 As GroupBox
    Public WithEvents ECB_MODE As RadioButton
    Public WithEvents CBC_MODE As RadioButton
    Public WithEvents Frame4 As GroupBox
    Public WithEvents Result_Data As TextBox
    Public WithEvents Frame3 As GroupBox
    Public WithEvents Input_Data As TextBox
    Public WithEvents Frame2 As GroupBox
    Public WithEvents Command2 As Button
    Public WithEvents Command1 As Button
    Public WithEvents Option6 As RadioButton
    Public WithEvents Option5 As RadioButton
    Public WithEvents Option4 As RadioButton
	Public WithEvents Option3 As System.Windows.Forms.RadioButton
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents result As Label
    Public WithEvents Frame1 As GroupBox
    Public WithEvents result_a As Label
    Public WithEvents Label1 As Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me.JIEMI = New System.Windows.Forms.RadioButton()
        Me.JIAMI = New System.Windows.Forms.RadioButton()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.Init_data = New System.Windows.Forms.TextBox()
        Me.key_word = New System.Windows.Forms.TextBox()
        Me.Init_len = New System.Windows.Forms.Label()
        Me.key_len = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.ECB_MODE = New System.Windows.Forms.RadioButton()
        Me.CBC_MODE = New System.Windows.Forms.RadioButton()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Result_Data = New System.Windows.Forms.TextBox()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Input_Data = New System.Windows.Forms.TextBox()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Option6 = New System.Windows.Forms.RadioButton()
        Me.Option5 = New System.Windows.Forms.RadioButton()
        Me.Option4 = New System.Windows.Forms.RadioButton()
        Me.Option3 = New System.Windows.Forms.RadioButton()
        Me.Option2 = New System.Windows.Forms.RadioButton()
        Me.Option1 = New System.Windows.Forms.RadioButton()
        Me.result = New System.Windows.Forms.Label()
        Me.result_a = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame6.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.JIEMI)
        Me.Frame6.Controls.Add(Me.JIAMI)
        Me.Frame6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame6.Location = New System.Drawing.Point(16, 112)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(321, 57)
        Me.Frame6.TabIndex = 24
        Me.Frame6.TabStop = False
        Me.Frame6.Text = " 加密/解密 "
        '
        'JIEMI
        '
        Me.JIEMI.BackColor = System.Drawing.SystemColors.Control
        Me.JIEMI.Cursor = System.Windows.Forms.Cursors.Default
        Me.JIEMI.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.JIEMI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JIEMI.Location = New System.Drawing.Point(195, 24)
        Me.JIEMI.Name = "JIEMI"
        Me.JIEMI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JIEMI.Size = New System.Drawing.Size(68, 17)
        Me.JIEMI.TabIndex = 26
        Me.JIEMI.TabStop = True
        Me.JIEMI.Text = " 解密"
        Me.JIEMI.UseVisualStyleBackColor = False
        '
        'JIAMI
        '
        Me.JIAMI.BackColor = System.Drawing.SystemColors.Control
        Me.JIAMI.Cursor = System.Windows.Forms.Cursors.Default
        Me.JIAMI.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.JIAMI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JIAMI.Location = New System.Drawing.Point(80, 20)
        Me.JIAMI.Name = "JIAMI"
        Me.JIAMI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JIAMI.Size = New System.Drawing.Size(81, 25)
        Me.JIAMI.TabIndex = 25
        Me.JIAMI.TabStop = True
        Me.JIAMI.Text = " 加密"
        Me.JIAMI.UseVisualStyleBackColor = False
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me.Init_data)
        Me.Frame5.Controls.Add(Me.key_word)
        Me.Frame5.Controls.Add(Me.Init_len)
        Me.Frame5.Controls.Add(Me.key_len)
        Me.Frame5.Controls.Add(Me.Label5)
        Me.Frame5.Controls.Add(Me.Label4)
        Me.Frame5.Controls.Add(Me.Label3)
        Me.Frame5.Controls.Add(Me.Label2)
        Me.Frame5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame5.Location = New System.Drawing.Point(16, 176)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(721, 89)
        Me.Frame5.TabIndex = 19
        Me.Frame5.TabStop = False
        Me.Frame5.Text = " 密钥及初始向量 "
        '
        'Init_data
        '
        Me.Init_data.AcceptsReturn = True
        Me.Init_data.BackColor = System.Drawing.SystemColors.Window
        Me.Init_data.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Init_data.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Init_data.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Init_data.Location = New System.Drawing.Point(96, 56)
        Me.Init_data.MaxLength = 0
        Me.Init_data.Name = "Init_data"
        Me.Init_data.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Init_data.Size = New System.Drawing.Size(361, 23)
        Me.Init_data.TabIndex = 23
        '
        'key_word
        '
        Me.key_word.AcceptsReturn = True
        Me.key_word.BackColor = System.Drawing.SystemColors.Window
        Me.key_word.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.key_word.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.key_word.ForeColor = System.Drawing.SystemColors.WindowText
        Me.key_word.Location = New System.Drawing.Point(96, 24)
        Me.key_word.MaxLength = 0
        Me.key_word.Name = "key_word"
        Me.key_word.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key_word.Size = New System.Drawing.Size(361, 23)
        Me.key_word.TabIndex = 21
        '
        'Init_len
        '
        Me.Init_len.BackColor = System.Drawing.SystemColors.Control
        Me.Init_len.Cursor = System.Windows.Forms.Cursors.Default
        Me.Init_len.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Init_len.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Init_len.Location = New System.Drawing.Point(544, 56)
        Me.Init_len.Name = "Init_len"
        Me.Init_len.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Init_len.Size = New System.Drawing.Size(65, 17)
        Me.Init_len.TabIndex = 30
        Me.Init_len.Text = "Label6"
        '
        'key_len
        '
        Me.key_len.BackColor = System.Drawing.SystemColors.Control
        Me.key_len.Cursor = System.Windows.Forms.Cursors.Default
        Me.key_len.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.key_len.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.key_len.Location = New System.Drawing.Point(544, 24)
        Me.key_len.Name = "key_len"
        Me.key_len.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.key_len.Size = New System.Drawing.Size(73, 17)
        Me.key_len.TabIndex = 29
        Me.key_len.Text = "Label6"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(472, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(81, 25)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "向量长度："
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(472, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(81, 25)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "密钥长度："
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(24, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(81, 17)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "初始向量："
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(32, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(65, 17)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "密  钥："
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.ECB_MODE)
        Me.Frame4.Controls.Add(Me.CBC_MODE)
        Me.Frame4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame4.Location = New System.Drawing.Point(384, 112)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(353, 57)
        Me.Frame4.TabIndex = 14
        Me.Frame4.TabStop = False
        Me.Frame4.Text = " 数据模式 "
        '
        'ECB_MODE
        '
        Me.ECB_MODE.BackColor = System.Drawing.SystemColors.Control
        Me.ECB_MODE.Cursor = System.Windows.Forms.Cursors.Default
        Me.ECB_MODE.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ECB_MODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ECB_MODE.Location = New System.Drawing.Point(200, 24)
        Me.ECB_MODE.Name = "ECB_MODE"
        Me.ECB_MODE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ECB_MODE.Size = New System.Drawing.Size(105, 25)
        Me.ECB_MODE.TabIndex = 18
        Me.ECB_MODE.TabStop = True
        Me.ECB_MODE.Text = "ECB模式"
        Me.ECB_MODE.UseVisualStyleBackColor = False
        '
        'CBC_MODE
        '
        Me.CBC_MODE.BackColor = System.Drawing.SystemColors.Control
        Me.CBC_MODE.Cursor = System.Windows.Forms.Cursors.Default
        Me.CBC_MODE.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CBC_MODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBC_MODE.Location = New System.Drawing.Point(56, 24)
        Me.CBC_MODE.Name = "CBC_MODE"
        Me.CBC_MODE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CBC_MODE.Size = New System.Drawing.Size(97, 25)
        Me.CBC_MODE.TabIndex = 17
        Me.CBC_MODE.TabStop = True
        Me.CBC_MODE.Text = "CBC模式"
        Me.CBC_MODE.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Result_Data)
        Me.Frame3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame3.Location = New System.Drawing.Point(16, 408)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(721, 121)
        Me.Frame3.TabIndex = 12
        Me.Frame3.TabStop = False
        Me.Frame3.Text = " 输出结果"
        '
        'Result_Data
        '
        Me.Result_Data.AcceptsReturn = True
        Me.Result_Data.BackColor = System.Drawing.SystemColors.Window
        Me.Result_Data.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Result_Data.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Result_Data.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Result_Data.Location = New System.Drawing.Point(16, 16)
        Me.Result_Data.MaxLength = 0
        Me.Result_Data.Multiline = True
        Me.Result_Data.Name = "Result_Data"
        Me.Result_Data.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Result_Data.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Result_Data.Size = New System.Drawing.Size(697, 97)
        Me.Result_Data.TabIndex = 13
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Input_Data)
        Me.Frame2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame2.Location = New System.Drawing.Point(16, 272)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(721, 129)
        Me.Frame2.TabIndex = 5
        Me.Frame2.TabStop = False
        Me.Frame2.Text = " 输入数据 "
        '
        'Input_Data
        '
        Me.Input_Data.AcceptsReturn = True
        Me.Input_Data.BackColor = System.Drawing.SystemColors.Window
        Me.Input_Data.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Input_Data.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Input_Data.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Input_Data.Location = New System.Drawing.Point(16, 16)
        Me.Input_Data.MaxLength = 0
        Me.Input_Data.Multiline = True
        Me.Input_Data.Name = "Input_Data"
        Me.Input_Data.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Input_Data.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Input_Data.Size = New System.Drawing.Size(697, 105)
        Me.Input_Data.TabIndex = 6
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(480, 544)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(113, 25)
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
        Me.Command1.Location = New System.Drawing.Point(272, 544)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(105, 25)
        Me.Command1.TabIndex = 2
        Me.Command1.Text = "加解密计算"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Option6)
        Me.Frame1.Controls.Add(Me.Option5)
        Me.Frame1.Controls.Add(Me.Option4)
        Me.Frame1.Controls.Add(Me.Option3)
        Me.Frame1.Controls.Add(Me.Option2)
        Me.Frame1.Controls.Add(Me.Option1)
        Me.Frame1.Controls.Add(Me.result)
        Me.Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(16, 48)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(721, 57)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = " 加解密算法选择 "
        '
        'Option6
        '
        Me.Option6.BackColor = System.Drawing.SystemColors.Control
        Me.Option6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Option6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Option6.Location = New System.Drawing.Point(632, 28)
        Me.Option6.Name = "Option6"
        Me.Option6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option6.Size = New System.Drawing.Size(73, 17)
        Me.Option6.TabIndex = 16
        Me.Option6.TabStop = True
        Me.Option6.Text = "SM4"
        Me.Option6.UseVisualStyleBackColor = False
        '
        'Option5
        '
        Me.Option5.BackColor = System.Drawing.SystemColors.Control
        Me.Option5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Option5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Option5.Location = New System.Drawing.Point(520, 28)
        Me.Option5.Name = "Option5"
        Me.Option5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option5.Size = New System.Drawing.Size(65, 17)
        Me.Option5.TabIndex = 15
        Me.Option5.TabStop = True
        Me.Option5.Text = "SM7"
        Me.Option5.UseVisualStyleBackColor = False
        '
        'Option4
        '
        Me.Option4.BackColor = System.Drawing.SystemColors.Control
        Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Option4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Option4.Location = New System.Drawing.Point(416, 28)
        Me.Option4.Name = "Option4"
        Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option4.Size = New System.Drawing.Size(89, 17)
        Me.Option4.TabIndex = 11
        Me.Option4.TabStop = True
        Me.Option4.Text = "SM1"
        Me.Option4.UseVisualStyleBackColor = False
        '
        'Option3
        '
        Me.Option3.BackColor = System.Drawing.SystemColors.Control
        Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Option3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Option3.Location = New System.Drawing.Point(296, 28)
        Me.Option3.Name = "Option3"
        Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option3.Size = New System.Drawing.Size(97, 17)
        Me.Option3.TabIndex = 10
        Me.Option3.TabStop = True
        Me.Option3.Text = "SSF33"
        Me.Option3.UseVisualStyleBackColor = False
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Option2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Option2.Location = New System.Drawing.Point(160, 28)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(81, 17)
        Me.Option2.TabIndex = 9
        Me.Option2.TabStop = True
        Me.Option2.Text = "TDES"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Option1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Option1.Location = New System.Drawing.Point(32, 28)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(73, 17)
        Me.Option1.TabIndex = 8
        Me.Option1.TabStop = True
        Me.Option1.Text = "DES"
        Me.Option1.UseVisualStyleBackColor = False
        '
        'result
        '
        Me.result.BackColor = System.Drawing.SystemColors.Control
        Me.result.Cursor = System.Windows.Forms.Cursors.Default
        Me.result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.result.ForeColor = System.Drawing.SystemColors.ControlText
        Me.result.Location = New System.Drawing.Point(24, 208)
        Me.result.Name = "result"
        Me.result.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.result.Size = New System.Drawing.Size(465, 25)
        Me.result.TabIndex = 4
        '
        'result_a
        '
        Me.result_a.BackColor = System.Drawing.SystemColors.Control
        Me.result_a.Cursor = System.Windows.Forms.Cursors.Default
        Me.result_a.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.result_a.ForeColor = System.Drawing.SystemColors.ControlText
        Me.result_a.Location = New System.Drawing.Point(32, 544)
        Me.result_a.Name = "result_a"
        Me.result_a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.result_a.Size = New System.Drawing.Size(169, 25)
        Me.result_a.TabIndex = 7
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
        Me.Label1.Size = New System.Drawing.Size(201, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "数据加密解密功能"
        '
        'FM151M_Cipher_A
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(755, 584)
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.result_a)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "FM151M_Cipher_A"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） FM151M国密命令"
        Me.Frame6.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
