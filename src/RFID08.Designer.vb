<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RFID08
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
	Public WithEvents StatusBar1 As System.Windows.Forms.PictureBox
	Public WithEvents GJB_Cycle_Read As System.Windows.Forms.Button
	Public WithEvents EPC_Cycle_Read As System.Windows.Forms.Button
	Public WithEvents GB_Cycle_Read As System.Windows.Forms.Button
	Public WithEvents GJB_Test As System.Windows.Forms.Button
	Public WithEvents GB_Test As System.Windows.Forms.Button
	Public WithEvents EPC_Test As System.Windows.Forms.Button
	Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents PSAM_Command As System.Windows.Forms.Button
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents Set_Device As System.Windows.Forms.Button
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Set_para As System.Windows.Forms.Button
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Set_GJB As System.Windows.Forms.Button
	Public WithEvents Set_GB As System.Windows.Forms.Button
	Public WithEvents Set_Tag_A As System.Windows.Forms.Button
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents Reseta As System.Windows.Forms.Button
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents BaudRate As System.Windows.Forms.ComboBox
	Public WithEvents PORT As System.Windows.Forms.ComboBox
	Public WithEvents pc_id As System.Windows.Forms.TextBox
	Public WithEvents lampa As System.Windows.Forms.Button
	Public WithEvents exita As System.Windows.Forms.Button
	Public WithEvents Unlinka As System.Windows.Forms.Button
	Public WithEvents linka As System.Windows.Forms.Button
	Public WithEvents clear As System.Windows.Forms.Button
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents WriteDeviceNo As System.Windows.Forms.GroupBox
	Public WithEvents ResetButton As System.Windows.Forms.Button
	Public WithEvents _com1_3 As System.Windows.Forms.RadioButton
	Public WithEvents _com1_2 As System.Windows.Forms.RadioButton
	Public WithEvents _com1_1 As System.Windows.Forms.RadioButton
	Public WithEvents _com1_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents readmachine As System.Windows.Forms.Panel
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RFID08))
		Me.StatusBar1 = New System.Windows.Forms.PictureBox()
		Me.readmachine = New System.Windows.Forms.Panel()
		Me.Set_Reader = New System.Windows.Forms.GroupBox()
		Me.Menjin = New System.Windows.Forms.Button()
		Me.Frame6 = New System.Windows.Forms.GroupBox()
		Me.GJB_Cycle_Read = New System.Windows.Forms.Button()
		Me.EPC_Cycle_Read = New System.Windows.Forms.Button()
		Me.GB_Cycle_Read = New System.Windows.Forms.Button()
		Me.GJB_Test = New System.Windows.Forms.Button()
		Me.GB_Test = New System.Windows.Forms.Button()
		Me.EPC_Test = New System.Windows.Forms.Button()
		Me.Frame4 = New System.Windows.Forms.GroupBox()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.PSAM_Command = New System.Windows.Forms.Button()
		Me.Frame3 = New System.Windows.Forms.GroupBox()
		Me.Set_Device = New System.Windows.Forms.Button()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Set_para = New System.Windows.Forms.Button()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Frame5 = New System.Windows.Forms.GroupBox()
		Me.Set_GJB = New System.Windows.Forms.Button()
		Me.Set_GB = New System.Windows.Forms.Button()
		Me.Set_Tag_A = New System.Windows.Forms.Button()
		Me.WriteDeviceNo = New System.Windows.Forms.GroupBox()
		Me.TCP_Link = New System.Windows.Forms.Button()
		Me.Reseta = New System.Windows.Forms.Button()
		Me.List1 = New System.Windows.Forms.ListBox()
		Me.BaudRate = New System.Windows.Forms.ComboBox()
		Me.PORT = New System.Windows.Forms.ComboBox()
		Me.pc_id = New System.Windows.Forms.TextBox()
		Me.lampa = New System.Windows.Forms.Button()
		Me.exita = New System.Windows.Forms.Button()
		Me.Unlinka = New System.Windows.Forms.Button()
		Me.linka = New System.Windows.Forms.Button()
		Me.clear = New System.Windows.Forms.Button()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.ResetButton = New System.Windows.Forms.Button()
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me._com1_3 = New System.Windows.Forms.RadioButton()
		Me._com1_2 = New System.Windows.Forms.RadioButton()
		Me._com1_1 = New System.Windows.Forms.RadioButton()
		Me._com1_0 = New System.Windows.Forms.RadioButton()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Image1 = New System.Windows.Forms.PictureBox()
		CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.readmachine.SuspendLayout()
		Me.Set_Reader.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.WriteDeviceNo.SuspendLayout()
		Me.Frame2.SuspendLayout()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'StatusBar1
		'
		Me.StatusBar1.BackColor = System.Drawing.SystemColors.Control
		Me.StatusBar1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.StatusBar1.Cursor = System.Windows.Forms.Cursors.Default
		Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.StatusBar1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.StatusBar1.Location = New System.Drawing.Point(0, 634)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StatusBar1.Size = New System.Drawing.Size(735, 0)
		Me.StatusBar1.TabIndex = 7
		Me.StatusBar1.TabStop = False
		'
		'readmachine
		'
		Me.readmachine.BackColor = System.Drawing.SystemColors.Control
		Me.readmachine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.readmachine.Controls.Add(Me.Set_Reader)
		Me.readmachine.Controls.Add(Me.Frame6)
		Me.readmachine.Controls.Add(Me.Frame4)
		Me.readmachine.Controls.Add(Me.Frame3)
		Me.readmachine.Controls.Add(Me.Frame1)
		Me.readmachine.Controls.Add(Me.Frame5)
		Me.readmachine.Controls.Add(Me.WriteDeviceNo)
		Me.readmachine.Controls.Add(Me.ResetButton)
		Me.readmachine.Controls.Add(Me.Frame2)
		Me.readmachine.Controls.Add(Me.Label2)
		Me.readmachine.Controls.Add(Me.Image1)
		Me.readmachine.Cursor = System.Windows.Forms.Cursors.Default
		Me.readmachine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.readmachine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.readmachine.Location = New System.Drawing.Point(8, 8)
		Me.readmachine.Name = "readmachine"
		Me.readmachine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.readmachine.Size = New System.Drawing.Size(715, 617)
		Me.readmachine.TabIndex = 0
		Me.readmachine.TabStop = True
		'
		'Set_Reader
		'
		Me.Set_Reader.Controls.Add(Me.Menjin)
		Me.Set_Reader.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Set_Reader.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Set_Reader.Location = New System.Drawing.Point(13, 534)
		Me.Set_Reader.Name = "Set_Reader"
		Me.Set_Reader.Size = New System.Drawing.Size(685, 59)
		Me.Set_Reader.TabIndex = 39
		Me.Set_Reader.TabStop = False
		Me.Set_Reader.Text = " 设置门禁读卡头 "
		'
		'Menjin
		'
		Me.Menjin.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Menjin.ForeColor = System.Drawing.Color.Black
		Me.Menjin.Location = New System.Drawing.Point(32, 22)
		Me.Menjin.Name = "Menjin"
		Me.Menjin.Size = New System.Drawing.Size(142, 26)
		Me.Menjin.TabIndex = 0
		Me.Menjin.Text = "设置门禁读卡头"
		Me.Menjin.UseVisualStyleBackColor = True
		'
		'Frame6
		'
		Me.Frame6.BackColor = System.Drawing.SystemColors.Control
		Me.Frame6.Controls.Add(Me.GJB_Cycle_Read)
		Me.Frame6.Controls.Add(Me.EPC_Cycle_Read)
		Me.Frame6.Controls.Add(Me.GB_Cycle_Read)
		Me.Frame6.Controls.Add(Me.GJB_Test)
		Me.Frame6.Controls.Add(Me.GB_Test)
		Me.Frame6.Controls.Add(Me.EPC_Test)
		Me.Frame6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame6.Location = New System.Drawing.Point(3, 443)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(697, 81)
		Me.Frame6.TabIndex = 37
		Me.Frame6.TabStop = False
		Me.Frame6.Text = " 自动测试 "
		'
		'GJB_Cycle_Read
		'
		Me.GJB_Cycle_Read.BackColor = System.Drawing.SystemColors.Control
		Me.GJB_Cycle_Read.Cursor = System.Windows.Forms.Cursors.Default
		Me.GJB_Cycle_Read.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.GJB_Cycle_Read.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GJB_Cycle_Read.Location = New System.Drawing.Point(184, 48)
		Me.GJB_Cycle_Read.Name = "GJB_Cycle_Read"
		Me.GJB_Cycle_Read.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GJB_Cycle_Read.Size = New System.Drawing.Size(129, 25)
		Me.GJB_Cycle_Read.TabIndex = 43
		Me.GJB_Cycle_Read.Text = "GJB循环读"
		Me.GJB_Cycle_Read.UseVisualStyleBackColor = False
		'
		'EPC_Cycle_Read
		'
		Me.EPC_Cycle_Read.BackColor = System.Drawing.SystemColors.Control
		Me.EPC_Cycle_Read.Cursor = System.Windows.Forms.Cursors.Default
		Me.EPC_Cycle_Read.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.EPC_Cycle_Read.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EPC_Cycle_Read.Location = New System.Drawing.Point(344, 48)
		Me.EPC_Cycle_Read.Name = "EPC_Cycle_Read"
		Me.EPC_Cycle_Read.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EPC_Cycle_Read.Size = New System.Drawing.Size(113, 25)
		Me.EPC_Cycle_Read.TabIndex = 42
		Me.EPC_Cycle_Read.Text = "EPC循环读"
		Me.EPC_Cycle_Read.UseVisualStyleBackColor = False
		'
		'GB_Cycle_Read
		'
		Me.GB_Cycle_Read.BackColor = System.Drawing.SystemColors.Control
		Me.GB_Cycle_Read.Cursor = System.Windows.Forms.Cursors.Default
		Me.GB_Cycle_Read.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.GB_Cycle_Read.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GB_Cycle_Read.Location = New System.Drawing.Point(40, 48)
		Me.GB_Cycle_Read.Name = "GB_Cycle_Read"
		Me.GB_Cycle_Read.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GB_Cycle_Read.Size = New System.Drawing.Size(113, 25)
		Me.GB_Cycle_Read.TabIndex = 41
		Me.GB_Cycle_Read.Text = "GB循环读"
		Me.GB_Cycle_Read.UseVisualStyleBackColor = False
		'
		'GJB_Test
		'
		Me.GJB_Test.BackColor = System.Drawing.SystemColors.Control
		Me.GJB_Test.Cursor = System.Windows.Forms.Cursors.Default
		Me.GJB_Test.Enabled = False
		Me.GJB_Test.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.GJB_Test.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GJB_Test.Location = New System.Drawing.Point(184, 16)
		Me.GJB_Test.Name = "GJB_Test"
		Me.GJB_Test.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GJB_Test.Size = New System.Drawing.Size(129, 25)
		Me.GJB_Test.TabIndex = 40
		Me.GJB_Test.Text = "GJB标签测试"
		Me.GJB_Test.UseVisualStyleBackColor = False
		'
		'GB_Test
		'
		Me.GB_Test.BackColor = System.Drawing.SystemColors.Control
		Me.GB_Test.Cursor = System.Windows.Forms.Cursors.Default
		Me.GB_Test.Enabled = False
		Me.GB_Test.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.GB_Test.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GB_Test.Location = New System.Drawing.Point(40, 16)
		Me.GB_Test.Name = "GB_Test"
		Me.GB_Test.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GB_Test.Size = New System.Drawing.Size(113, 25)
		Me.GB_Test.TabIndex = 39
		Me.GB_Test.Text = "GB标签测试"
		Me.GB_Test.UseVisualStyleBackColor = False
		'
		'EPC_Test
		'
		Me.EPC_Test.BackColor = System.Drawing.SystemColors.Control
		Me.EPC_Test.Cursor = System.Windows.Forms.Cursors.Default
		Me.EPC_Test.Enabled = False
		Me.EPC_Test.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.EPC_Test.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EPC_Test.Location = New System.Drawing.Point(344, 16)
		Me.EPC_Test.Name = "EPC_Test"
		Me.EPC_Test.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EPC_Test.Size = New System.Drawing.Size(113, 25)
		Me.EPC_Test.TabIndex = 38
		Me.EPC_Test.Text = "EPC标签测试"
		Me.EPC_Test.UseVisualStyleBackColor = False
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(Me.Command2)
		Me.Frame4.Controls.Add(Me.Command1)
		Me.Frame4.Controls.Add(Me.PSAM_Command)
		Me.Frame4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame4.Location = New System.Drawing.Point(2, 388)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(697, 49)
		Me.Frame4.TabIndex = 35
		Me.Frame4.TabStop = False
		Me.Frame4.Text = " PSAM 命令 "
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(472, 16)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(169, 25)
		Me.Command2.TabIndex = 45
		Me.Command2.Text = "FM151M国密操作命令"
		Me.Command2.UseVisualStyleBackColor = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(16, 16)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(185, 25)
		Me.Command1.TabIndex = 44
		Me.Command1.Text = "PSAM卡发行"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'PSAM_Command
		'
		Me.PSAM_Command.BackColor = System.Drawing.SystemColors.Control
		Me.PSAM_Command.Cursor = System.Windows.Forms.Cursors.Default
		Me.PSAM_Command.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.PSAM_Command.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PSAM_Command.Location = New System.Drawing.Point(232, 16)
		Me.PSAM_Command.Name = "PSAM_Command"
		Me.PSAM_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PSAM_Command.Size = New System.Drawing.Size(209, 25)
		Me.PSAM_Command.TabIndex = 36
		Me.PSAM_Command.Text = "PSAM卡命令"
		Me.PSAM_Command.UseVisualStyleBackColor = False
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.Set_Device)
		Me.Frame3.Controls.Add(Me.Label8)
		Me.Frame3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame3.Location = New System.Drawing.Point(3, 254)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(697, 65)
		Me.Frame3.TabIndex = 30
		Me.Frame3.TabStop = False
		Me.Frame3.Text = " 设备工作参数设置命令集 "
		'
		'Set_Device
		'
		Me.Set_Device.BackColor = System.Drawing.SystemColors.Control
		Me.Set_Device.Cursor = System.Windows.Forms.Cursors.Default
		Me.Set_Device.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Set_Device.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Set_Device.Location = New System.Drawing.Point(72, 24)
		Me.Set_Device.Name = "Set_Device"
		Me.Set_Device.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Set_Device.Size = New System.Drawing.Size(193, 25)
		Me.Set_Device.TabIndex = 31
		Me.Set_Device.Text = "设备工作参数设置命令集"
		Me.Set_Device.UseVisualStyleBackColor = False
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label8.Location = New System.Drawing.Point(288, 32)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(329, 17)
		Me.Label8.TabIndex = 32
		Me.Label8.Text = "该组命令完成对读写器工作时各项参数的设置等）"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Set_para)
		Me.Frame1.Controls.Add(Me.Label6)
		Me.Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame1.Location = New System.Drawing.Point(3, 191)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(697, 57)
		Me.Frame1.TabIndex = 26
		Me.Frame1.TabStop = False
		Me.Frame1.Text = " 设备参数设置命令集"
		'
		'Set_para
		'
		Me.Set_para.BackColor = System.Drawing.SystemColors.Control
		Me.Set_para.Cursor = System.Windows.Forms.Cursors.Default
		Me.Set_para.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Set_para.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Set_para.Location = New System.Drawing.Point(72, 24)
		Me.Set_para.Name = "Set_para"
		Me.Set_para.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Set_para.Size = New System.Drawing.Size(161, 25)
		Me.Set_para.TabIndex = 27
		Me.Set_para.Text = "设备参数设置命令"
		Me.Set_para.UseVisualStyleBackColor = False
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.Color.Blue
		Me.Label6.Location = New System.Drawing.Point(256, 32)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(337, 17)
		Me.Label6.TabIndex = 29
		Me.Label6.Text = "(该组命令完成对读写器的系统各项参数的设置等)"
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Controls.Add(Me.Set_GJB)
		Me.Frame5.Controls.Add(Me.Set_GB)
		Me.Frame5.Controls.Add(Me.Set_Tag_A)
		Me.Frame5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Frame5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame5.Location = New System.Drawing.Point(2, 325)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(697, 57)
		Me.Frame5.TabIndex = 14
		Me.Frame5.TabStop = False
		Me.Frame5.Text = " 标签操作命令集 "
		'
		'Set_GJB
		'
		Me.Set_GJB.BackColor = System.Drawing.SystemColors.Control
		Me.Set_GJB.Cursor = System.Windows.Forms.Cursors.Default
		Me.Set_GJB.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Set_GJB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Set_GJB.Location = New System.Drawing.Point(232, 24)
		Me.Set_GJB.Name = "Set_GJB"
		Me.Set_GJB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Set_GJB.Size = New System.Drawing.Size(209, 25)
		Me.Set_GJB.TabIndex = 34
		Me.Set_GJB.Text = "GJB/7377.1标签操作命令"
		Me.Set_GJB.UseVisualStyleBackColor = False
		'
		'Set_GB
		'
		Me.Set_GB.BackColor = System.Drawing.SystemColors.Control
		Me.Set_GB.Cursor = System.Windows.Forms.Cursors.Default
		Me.Set_GB.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Set_GB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Set_GB.Location = New System.Drawing.Point(16, 24)
		Me.Set_GB.Name = "Set_GB"
		Me.Set_GB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Set_GB.Size = New System.Drawing.Size(193, 25)
		Me.Set_GB.TabIndex = 33
		Me.Set_GB.Text = "GB/T29768标签操作命令"
		Me.Set_GB.UseVisualStyleBackColor = False
		'
		'Set_Tag_A
		'
		Me.Set_Tag_A.BackColor = System.Drawing.SystemColors.Control
		Me.Set_Tag_A.Cursor = System.Windows.Forms.Cursors.Default
		Me.Set_Tag_A.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Set_Tag_A.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Set_Tag_A.Location = New System.Drawing.Point(472, 26)
		Me.Set_Tag_A.Name = "Set_Tag_A"
		Me.Set_Tag_A.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Set_Tag_A.Size = New System.Drawing.Size(161, 25)
		Me.Set_Tag_A.TabIndex = 15
		Me.Set_Tag_A.Text = "EPC标签操作命令"
		Me.Set_Tag_A.UseVisualStyleBackColor = False
		'
		'WriteDeviceNo
		'
		Me.WriteDeviceNo.BackColor = System.Drawing.SystemColors.Control
		Me.WriteDeviceNo.Controls.Add(Me.TCP_Link)
		Me.WriteDeviceNo.Controls.Add(Me.Reseta)
		Me.WriteDeviceNo.Controls.Add(Me.List1)
		Me.WriteDeviceNo.Controls.Add(Me.BaudRate)
		Me.WriteDeviceNo.Controls.Add(Me.PORT)
		Me.WriteDeviceNo.Controls.Add(Me.pc_id)
		Me.WriteDeviceNo.Controls.Add(Me.lampa)
		Me.WriteDeviceNo.Controls.Add(Me.exita)
		Me.WriteDeviceNo.Controls.Add(Me.Unlinka)
		Me.WriteDeviceNo.Controls.Add(Me.linka)
		Me.WriteDeviceNo.Controls.Add(Me.clear)
		Me.WriteDeviceNo.Controls.Add(Me.Label5)
		Me.WriteDeviceNo.Controls.Add(Me.Label4)
		Me.WriteDeviceNo.Controls.Add(Me.Label3)
		Me.WriteDeviceNo.Controls.Add(Me.Label1)
		Me.WriteDeviceNo.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.WriteDeviceNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.WriteDeviceNo.Location = New System.Drawing.Point(3, 35)
		Me.WriteDeviceNo.Name = "WriteDeviceNo"
		Me.WriteDeviceNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.WriteDeviceNo.Size = New System.Drawing.Size(697, 150)
		Me.WriteDeviceNo.TabIndex = 9
		Me.WriteDeviceNo.TabStop = False
		Me.WriteDeviceNo.Text = " 系统命令 "
		'
		'TCP_Link
		'
		Me.TCP_Link.BackColor = System.Drawing.SystemColors.Control
		Me.TCP_Link.Cursor = System.Windows.Forms.Cursors.Default
		Me.TCP_Link.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.TCP_Link.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TCP_Link.Location = New System.Drawing.Point(199, 116)
		Me.TCP_Link.Name = "TCP_Link"
		Me.TCP_Link.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TCP_Link.Size = New System.Drawing.Size(103, 25)
		Me.TCP_Link.TabIndex = 26
		Me.TCP_Link.Text = "TCP连接"
		Me.TCP_Link.UseVisualStyleBackColor = False
		'
		'Reseta
		'
		Me.Reseta.BackColor = System.Drawing.SystemColors.Control
		Me.Reseta.Cursor = System.Windows.Forms.Cursors.Default
		Me.Reseta.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Reseta.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Reseta.Location = New System.Drawing.Point(408, 116)
		Me.Reseta.Name = "Reseta"
		Me.Reseta.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Reseta.Size = New System.Drawing.Size(81, 25)
		Me.Reseta.TabIndex = 25
		Me.Reseta.Text = "设备复位"
		Me.Reseta.UseVisualStyleBackColor = False
		'
		'List1
		'
		Me.List1.BackColor = System.Drawing.SystemColors.Window
		Me.List1.Cursor = System.Windows.Forms.Cursors.Default
		Me.List1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.List1.ItemHeight = 14
		Me.List1.Location = New System.Drawing.Point(16, 64)
		Me.List1.Name = "List1"
		Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.List1.Size = New System.Drawing.Size(657, 46)
		Me.List1.TabIndex = 24
		'
		'BaudRate
		'
		Me.BaudRate.BackColor = System.Drawing.SystemColors.Window
		Me.BaudRate.Cursor = System.Windows.Forms.Cursors.Default
		Me.BaudRate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.BaudRate.Location = New System.Drawing.Point(552, 24)
		Me.BaudRate.Name = "BaudRate"
		Me.BaudRate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BaudRate.Size = New System.Drawing.Size(81, 22)
		Me.BaudRate.TabIndex = 23
		'
		'PORT
		'
		Me.PORT.BackColor = System.Drawing.SystemColors.Window
		Me.PORT.Cursor = System.Windows.Forms.Cursors.Default
		Me.PORT.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PORT.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PORT.Location = New System.Drawing.Point(376, 24)
		Me.PORT.Name = "PORT"
		Me.PORT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PORT.Size = New System.Drawing.Size(65, 22)
		Me.PORT.TabIndex = 20
		'
		'pc_id
		'
		Me.pc_id.AcceptsReturn = True
		Me.pc_id.BackColor = System.Drawing.SystemColors.Window
		Me.pc_id.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.pc_id.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pc_id.ForeColor = System.Drawing.SystemColors.WindowText
		Me.pc_id.Location = New System.Drawing.Point(128, 24)
		Me.pc_id.MaxLength = 2
		Me.pc_id.Name = "pc_id"
		Me.pc_id.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pc_id.Size = New System.Drawing.Size(65, 23)
		Me.pc_id.TabIndex = 18
		'
		'lampa
		'
		Me.lampa.BackColor = System.Drawing.SystemColors.Control
		Me.lampa.Cursor = System.Windows.Forms.Cursors.Default
		Me.lampa.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.lampa.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lampa.Location = New System.Drawing.Point(308, 116)
		Me.lampa.Name = "lampa"
		Me.lampa.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lampa.Size = New System.Drawing.Size(81, 25)
		Me.lampa.TabIndex = 16
		Me.lampa.Text = "灯  控"
		Me.lampa.UseVisualStyleBackColor = False
		'
		'exita
		'
		Me.exita.BackColor = System.Drawing.SystemColors.Control
		Me.exita.Cursor = System.Windows.Forms.Cursors.Default
		Me.exita.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.exita.ForeColor = System.Drawing.SystemColors.ControlText
		Me.exita.Location = New System.Drawing.Point(601, 116)
		Me.exita.Name = "exita"
		Me.exita.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.exita.Size = New System.Drawing.Size(81, 25)
		Me.exita.TabIndex = 13
		Me.exita.Text = "退    出"
		Me.exita.UseVisualStyleBackColor = False
		'
		'Unlinka
		'
		Me.Unlinka.BackColor = System.Drawing.SystemColors.Control
		Me.Unlinka.Cursor = System.Windows.Forms.Cursors.Default
		Me.Unlinka.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Unlinka.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Unlinka.Location = New System.Drawing.Point(504, 116)
		Me.Unlinka.Name = "Unlinka"
		Me.Unlinka.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Unlinka.Size = New System.Drawing.Size(81, 25)
		Me.Unlinka.TabIndex = 12
		Me.Unlinka.Text = "断开联接"
		Me.Unlinka.UseVisualStyleBackColor = False
		'
		'linka
		'
		Me.linka.BackColor = System.Drawing.SystemColors.Control
		Me.linka.Cursor = System.Windows.Forms.Cursors.Default
		Me.linka.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.linka.ForeColor = System.Drawing.SystemColors.ControlText
		Me.linka.Location = New System.Drawing.Point(112, 116)
		Me.linka.Name = "linka"
		Me.linka.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.linka.Size = New System.Drawing.Size(81, 25)
		Me.linka.TabIndex = 11
		Me.linka.Text = "联  接"
		Me.linka.UseVisualStyleBackColor = False
		'
		'clear
		'
		Me.clear.BackColor = System.Drawing.SystemColors.Control
		Me.clear.Cursor = System.Windows.Forms.Cursors.Default
		Me.clear.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.clear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.clear.Location = New System.Drawing.Point(16, 116)
		Me.clear.Name = "clear"
		Me.clear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.clear.Size = New System.Drawing.Size(81, 25)
		Me.clear.TabIndex = 10
		Me.clear.Text = "清  屏"
		Me.clear.UseVisualStyleBackColor = False
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label5.Location = New System.Drawing.Point(480, 32)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(73, 25)
		Me.Label5.TabIndex = 22
		Me.Label5.Text = "波特率:"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label4.Location = New System.Drawing.Point(200, 32)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(57, 17)
		Me.Label4.TabIndex = 21
		Me.Label4.Text = "(16进制)"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label3.Location = New System.Drawing.Point(296, 32)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(81, 25)
		Me.Label3.TabIndex = 19
		Me.Label3.Text = "通信串口:"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label1.Location = New System.Drawing.Point(48, 32)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(74, 25)
		Me.Label1.TabIndex = 17
		Me.Label1.Text = "机器编号:"
		'
		'ResetButton
		'
		Me.ResetButton.BackColor = System.Drawing.SystemColors.Control
		Me.ResetButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.ResetButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ResetButton.Location = New System.Drawing.Point(-4748, 90)
		Me.ResetButton.Name = "ResetButton"
		Me.ResetButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ResetButton.Size = New System.Drawing.Size(115, 33)
		Me.ResetButton.TabIndex = 3
		Me.ResetButton.Text = "清考勤机数据"
		Me.ResetButton.UseVisualStyleBackColor = False
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me._com1_3)
		Me.Frame2.Controls.Add(Me._com1_2)
		Me.Frame2.Controls.Add(Me._com1_1)
		Me.Frame2.Controls.Add(Me._com1_0)
		Me.Frame2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(-4974, 42)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(347, 69)
		Me.Frame2.TabIndex = 1
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "选择串口"
		'
		'_com1_3
		'
		Me._com1_3.BackColor = System.Drawing.SystemColors.Control
		Me._com1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._com1_3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._com1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._com1_3.Location = New System.Drawing.Point(262, 28)
		Me._com1_3.Name = "_com1_3"
		Me._com1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._com1_3.Size = New System.Drawing.Size(65, 17)
		Me._com1_3.TabIndex = 6
		Me._com1_3.TabStop = True
		Me._com1_3.Text = "串口四"
		Me._com1_3.UseVisualStyleBackColor = False
		'
		'_com1_2
		'
		Me._com1_2.BackColor = System.Drawing.SystemColors.Control
		Me._com1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._com1_2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._com1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._com1_2.Location = New System.Drawing.Point(182, 28)
		Me._com1_2.Name = "_com1_2"
		Me._com1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._com1_2.Size = New System.Drawing.Size(65, 17)
		Me._com1_2.TabIndex = 5
		Me._com1_2.TabStop = True
		Me._com1_2.Text = "串口三"
		Me._com1_2.UseVisualStyleBackColor = False
		'
		'_com1_1
		'
		Me._com1_1.BackColor = System.Drawing.SystemColors.Control
		Me._com1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._com1_1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._com1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._com1_1.Location = New System.Drawing.Point(94, 28)
		Me._com1_1.Name = "_com1_1"
		Me._com1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._com1_1.Size = New System.Drawing.Size(65, 17)
		Me._com1_1.TabIndex = 4
		Me._com1_1.TabStop = True
		Me._com1_1.Text = "串口二"
		Me._com1_1.UseVisualStyleBackColor = False
		'
		'_com1_0
		'
		Me._com1_0.BackColor = System.Drawing.SystemColors.Control
		Me._com1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._com1_0.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me._com1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._com1_0.Location = New System.Drawing.Point(12, 28)
		Me._com1_0.Name = "_com1_0"
		Me._com1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._com1_0.Size = New System.Drawing.Size(65, 17)
		Me._com1_0.TabIndex = 2
		Me._com1_0.TabStop = True
		Me._com1_0.Text = "串口一"
		Me._com1_0.UseVisualStyleBackColor = False
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(160, 8)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(401, 33)
		Me.Label2.TabIndex = 8
		Me.Label2.Text = "RFID08（UHF） 通用读写器测试应用程序"
		'
		'Image1
		'
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
		Me.Image1.Location = New System.Drawing.Point(-4952, 48)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(32, 32)
		Me.Image1.TabIndex = 38
		Me.Image1.TabStop = False
		'
		'RFID08
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(735, 634)
		Me.ControlBox = False
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.readmachine)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "RFID08"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0）"
		CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.readmachine.ResumeLayout(False)
		Me.Set_Reader.ResumeLayout(False)
		Me.Frame6.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.WriteDeviceNo.ResumeLayout(False)
		Me.WriteDeviceNo.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region
    Public WithEvents TCP_Link As Button
    Friend WithEvents Set_Reader As GroupBox
    Friend WithEvents Menjin As Button
End Class
