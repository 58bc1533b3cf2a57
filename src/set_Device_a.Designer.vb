<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class set_Device_a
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
	Public WithEvents StatusBar1 As System.Windows.Forms.PictureBox
    Public WithEvents Lamp_Control As System.Windows.Forms.Button
    Public WithEvents Device_Reset As System.Windows.Forms.Button
    Public WithEvents Restore_Factory As System.Windows.Forms.Button
    Public WithEvents Read_Device_Info As System.Windows.Forms.Button
    Public WithEvents Read_Device_No As System.Windows.Forms.Button
    Public WithEvents Set_Device_No As System.Windows.Forms.Button
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents List1 As System.Windows.Forms.ListBox
    Public WithEvents BaudRate As System.Windows.Forms.ComboBox
    Public WithEvents PORT As System.Windows.Forms.ComboBox
    Public WithEvents pc_id As System.Windows.Forms.TextBox
    Public WithEvents EXIT_Renamed As System.Windows.Forms.Button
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
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(set_Device_a))
        Me.StatusBar1 = New System.Windows.Forms.PictureBox
        Me.readmachine = New System.Windows.Forms.Panel
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Set_BaudRate_A = New System.Windows.Forms.Button
        Me.Lamp_Control = New System.Windows.Forms.Button
        Me.Device_Reset = New System.Windows.Forms.Button
        Me.Restore_Factory = New System.Windows.Forms.Button
        Me.Read_Device_Info = New System.Windows.Forms.Button
        Me.Read_Device_No = New System.Windows.Forms.Button
        Me.Set_Device_No = New System.Windows.Forms.Button
        Me.WriteDeviceNo = New System.Windows.Forms.GroupBox
        Me.List1 = New System.Windows.Forms.ListBox
        Me.BaudRate = New System.Windows.Forms.ComboBox
        Me.PORT = New System.Windows.Forms.ComboBox
        Me.pc_id = New System.Windows.Forms.TextBox
        Me.EXIT_Renamed = New System.Windows.Forms.Button
        Me.clear = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ResetButton = New System.Windows.Forms.Button
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me._com1_3 = New System.Windows.Forms.RadioButton
        Me._com1_2 = New System.Windows.Forms.RadioButton
        Me._com1_1 = New System.Windows.Forms.RadioButton
        Me._com1_0 = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.TCP_Set = New System.Windows.Forms.Button
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.readmachine.SuspendLayout()
        Me.Frame3.SuspendLayout()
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
        Me.StatusBar1.Location = New System.Drawing.Point(0, 440)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusBar1.Size = New System.Drawing.Size(681, 0)
        Me.StatusBar1.TabIndex = 7
        Me.StatusBar1.TabStop = False
        '
        'readmachine
        '
        Me.readmachine.BackColor = System.Drawing.SystemColors.Control
        Me.readmachine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.readmachine.Controls.Add(Me.Frame3)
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
        Me.readmachine.Size = New System.Drawing.Size(661, 421)
        Me.readmachine.TabIndex = 0
        Me.readmachine.TabStop = True
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.TCP_Set)
        Me.Frame3.Controls.Add(Me.Set_BaudRate_A)
        Me.Frame3.Controls.Add(Me.Lamp_Control)
        Me.Frame3.Controls.Add(Me.Device_Reset)
        Me.Frame3.Controls.Add(Me.Restore_Factory)
        Me.Frame3.Controls.Add(Me.Read_Device_Info)
        Me.Frame3.Controls.Add(Me.Read_Device_No)
        Me.Frame3.Controls.Add(Me.Set_Device_No)
        Me.Frame3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame3.Location = New System.Drawing.Point(8, 256)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(641, 153)
        Me.Frame3.TabIndex = 20
        Me.Frame3.TabStop = False
        Me.Frame3.Text = " 设备命令 "
        '
        'Set_BaudRate_A
        '
        Me.Set_BaudRate_A.BackColor = System.Drawing.SystemColors.Control
        Me.Set_BaudRate_A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Set_BaudRate_A.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Set_BaudRate_A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Set_BaudRate_A.Location = New System.Drawing.Point(24, 22)
        Me.Set_BaudRate_A.Name = "Set_BaudRate_A"
        Me.Set_BaudRate_A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Set_BaudRate_A.Size = New System.Drawing.Size(113, 25)
        Me.Set_BaudRate_A.TabIndex = 28
        Me.Set_BaudRate_A.Text = "设置波特率"
        Me.Set_BaudRate_A.UseVisualStyleBackColor = False
        '
        'Lamp_Control
        '
        Me.Lamp_Control.BackColor = System.Drawing.SystemColors.Control
        Me.Lamp_Control.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lamp_Control.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Lamp_Control.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lamp_Control.Location = New System.Drawing.Point(176, 24)
        Me.Lamp_Control.Name = "Lamp_Control"
        Me.Lamp_Control.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lamp_Control.Size = New System.Drawing.Size(105, 25)
        Me.Lamp_Control.TabIndex = 27
        Me.Lamp_Control.Text = "灯  控"
        Me.Lamp_Control.UseVisualStyleBackColor = False
        '
        'Device_Reset
        '
        Me.Device_Reset.BackColor = System.Drawing.SystemColors.Control
        Me.Device_Reset.Cursor = System.Windows.Forms.Cursors.Default
        Me.Device_Reset.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Device_Reset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Device_Reset.Location = New System.Drawing.Point(176, 120)
        Me.Device_Reset.Name = "Device_Reset"
        Me.Device_Reset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Device_Reset.Size = New System.Drawing.Size(105, 25)
        Me.Device_Reset.TabIndex = 26
        Me.Device_Reset.Text = "设备复位"
        Me.Device_Reset.UseVisualStyleBackColor = False
        '
        'Restore_Factory
        '
        Me.Restore_Factory.BackColor = System.Drawing.SystemColors.Control
        Me.Restore_Factory.Cursor = System.Windows.Forms.Cursors.Default
        Me.Restore_Factory.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Restore_Factory.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Restore_Factory.Location = New System.Drawing.Point(24, 120)
        Me.Restore_Factory.Name = "Restore_Factory"
        Me.Restore_Factory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Restore_Factory.Size = New System.Drawing.Size(113, 25)
        Me.Restore_Factory.TabIndex = 25
        Me.Restore_Factory.Text = "恢复出厂参数"
        Me.Restore_Factory.UseVisualStyleBackColor = False
        '
        'Read_Device_Info
        '
        Me.Read_Device_Info.BackColor = System.Drawing.SystemColors.Control
        Me.Read_Device_Info.Cursor = System.Windows.Forms.Cursors.Default
        Me.Read_Device_Info.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Read_Device_Info.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Read_Device_Info.Location = New System.Drawing.Point(320, 24)
        Me.Read_Device_Info.Name = "Read_Device_Info"
        Me.Read_Device_Info.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Read_Device_Info.Size = New System.Drawing.Size(137, 25)
        Me.Read_Device_Info.TabIndex = 24
        Me.Read_Device_Info.Text = "读设备版本信息"
        Me.Read_Device_Info.UseVisualStyleBackColor = False
        '
        'Read_Device_No
        '
        Me.Read_Device_No.BackColor = System.Drawing.SystemColors.Control
        Me.Read_Device_No.Cursor = System.Windows.Forms.Cursors.Default
        Me.Read_Device_No.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Read_Device_No.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Read_Device_No.Location = New System.Drawing.Point(24, 72)
        Me.Read_Device_No.Name = "Read_Device_No"
        Me.Read_Device_No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Read_Device_No.Size = New System.Drawing.Size(113, 25)
        Me.Read_Device_No.TabIndex = 23
        Me.Read_Device_No.Text = "读设备号"
        Me.Read_Device_No.UseVisualStyleBackColor = False
        '
        'Set_Device_No
        '
        Me.Set_Device_No.BackColor = System.Drawing.SystemColors.Control
        Me.Set_Device_No.Cursor = System.Windows.Forms.Cursors.Default
        Me.Set_Device_No.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Set_Device_No.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Set_Device_No.Location = New System.Drawing.Point(176, 72)
        Me.Set_Device_No.Name = "Set_Device_No"
        Me.Set_Device_No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Set_Device_No.Size = New System.Drawing.Size(105, 25)
        Me.Set_Device_No.TabIndex = 22
        Me.Set_Device_No.Text = "写设备号"
        Me.Set_Device_No.UseVisualStyleBackColor = False
        '
        'WriteDeviceNo
        '
        Me.WriteDeviceNo.BackColor = System.Drawing.SystemColors.Control
        Me.WriteDeviceNo.Controls.Add(Me.List1)
        Me.WriteDeviceNo.Controls.Add(Me.BaudRate)
        Me.WriteDeviceNo.Controls.Add(Me.PORT)
        Me.WriteDeviceNo.Controls.Add(Me.pc_id)
        Me.WriteDeviceNo.Controls.Add(Me.EXIT_Renamed)
        Me.WriteDeviceNo.Controls.Add(Me.clear)
        Me.WriteDeviceNo.Controls.Add(Me.Label5)
        Me.WriteDeviceNo.Controls.Add(Me.Label4)
        Me.WriteDeviceNo.Controls.Add(Me.Label3)
        Me.WriteDeviceNo.Controls.Add(Me.Label1)
        Me.WriteDeviceNo.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.WriteDeviceNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WriteDeviceNo.Location = New System.Drawing.Point(8, 32)
        Me.WriteDeviceNo.Name = "WriteDeviceNo"
        Me.WriteDeviceNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WriteDeviceNo.Size = New System.Drawing.Size(641, 217)
        Me.WriteDeviceNo.TabIndex = 9
        Me.WriteDeviceNo.TabStop = False
        Me.WriteDeviceNo.Text = " 系统命令 "
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.SystemColors.Window
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List1.ItemHeight = 14
        Me.List1.Location = New System.Drawing.Point(16, 56)
        Me.List1.Name = "List1"
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.Size = New System.Drawing.Size(601, 116)
        Me.List1.TabIndex = 19
        '
        'BaudRate
        '
        Me.BaudRate.BackColor = System.Drawing.SystemColors.Window
        Me.BaudRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.BaudRate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BaudRate.Location = New System.Drawing.Point(528, 24)
        Me.BaudRate.Name = "BaudRate"
        Me.BaudRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BaudRate.Size = New System.Drawing.Size(81, 22)
        Me.BaudRate.TabIndex = 18
        '
        'PORT
        '
        Me.PORT.BackColor = System.Drawing.SystemColors.Window
        Me.PORT.Cursor = System.Windows.Forms.Cursors.Default
        Me.PORT.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PORT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PORT.Location = New System.Drawing.Point(360, 24)
        Me.PORT.Name = "PORT"
        Me.PORT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PORT.Size = New System.Drawing.Size(65, 22)
        Me.PORT.TabIndex = 15
        '
        'pc_id
        '
        Me.pc_id.AcceptsReturn = True
        Me.pc_id.BackColor = System.Drawing.SystemColors.Window
        Me.pc_id.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pc_id.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pc_id.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pc_id.Location = New System.Drawing.Point(112, 24)
        Me.pc_id.MaxLength = 2
        Me.pc_id.Name = "pc_id"
        Me.pc_id.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pc_id.Size = New System.Drawing.Size(65, 23)
        Me.pc_id.TabIndex = 13
        '
        'EXIT_Renamed
        '
        Me.EXIT_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.EXIT_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.EXIT_Renamed.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.EXIT_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EXIT_Renamed.Location = New System.Drawing.Point(520, 184)
        Me.EXIT_Renamed.Name = "EXIT_Renamed"
        Me.EXIT_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EXIT_Renamed.Size = New System.Drawing.Size(97, 25)
        Me.EXIT_Renamed.TabIndex = 11
        Me.EXIT_Renamed.Text = "退    出"
        Me.EXIT_Renamed.UseVisualStyleBackColor = False
        '
        'clear
        '
        Me.clear.BackColor = System.Drawing.SystemColors.Control
        Me.clear.Cursor = System.Windows.Forms.Cursors.Default
        Me.clear.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.clear.Location = New System.Drawing.Point(24, 184)
        Me.clear.Name = "clear"
        Me.clear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clear.Size = New System.Drawing.Size(97, 25)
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
        Me.Label5.Location = New System.Drawing.Point(464, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(57, 25)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "波特率:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(184, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(79, 17)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "(16进制)"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(288, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(73, 25)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "通信串口:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(40, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(81, 25)
        Me.Label1.TabIndex = 12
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
        Me.Label2.Location = New System.Drawing.Point(116, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(423, 33)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "RFID08（UHF） 通用读写器系统参数设置"
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(-4952, 48)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 21
        Me.Image1.TabStop = False
        '
        'TCP_Set
        '
        Me.TCP_Set.BackColor = System.Drawing.SystemColors.Control
        Me.TCP_Set.Cursor = System.Windows.Forms.Cursors.Default
        Me.TCP_Set.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.TCP_Set.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TCP_Set.Location = New System.Drawing.Point(320, 72)
        Me.TCP_Set.Name = "TCP_Set"
        Me.TCP_Set.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TCP_Set.Size = New System.Drawing.Size(137, 25)
        Me.TCP_Set.TabIndex = 29
        Me.TCP_Set.Text = "TCP通信参数设置"
        Me.TCP_Set.UseVisualStyleBackColor = False
        '
        'set_Device_a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(681, 440)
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
        Me.Name = "set_Device_a"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0）"
        CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.readmachine.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.WriteDeviceNo.ResumeLayout(False)
        Me.WriteDeviceNo.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Set_BaudRate_A As System.Windows.Forms.Button
    Public WithEvents TCP_Set As System.Windows.Forms.Button
#End Region
End Class
