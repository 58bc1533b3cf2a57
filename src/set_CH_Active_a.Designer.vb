<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class set_CH_Active_a
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private components As System.ComponentModel.IContainer
    '注意:  以下过程是 Windows 窗体设计器所必需的
    '使用 Windows 窗体设计器可以修改它。
    '不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(set_CH_Active_a))
		Me.StatusBar1 = New System.Windows.Forms.PictureBox
		Me.readmachine = New System.Windows.Forms.Panel
		Me.exit_a = New System.Windows.Forms.Button
		Me.Write_a = New System.Windows.Forms.Button
		Me.Read_a = New System.Windows.Forms.Button
		Me.WriteDeviceNo = New System.Windows.Forms.GroupBox
		Me.Result = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.CH_Data = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.National = New System.Windows.Forms.ComboBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.ResetButton = New System.Windows.Forms.Button
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me._com1_3 = New System.Windows.Forms.RadioButton
		Me._com1_2 = New System.Windows.Forms.RadioButton
		Me._com1_1 = New System.Windows.Forms.RadioButton
		Me._com1_0 = New System.Windows.Forms.RadioButton
		Me.Label2 = New System.Windows.Forms.Label
		Me.Image1 = New System.Windows.Forms.PictureBox
		CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.readmachine.SuspendLayout()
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
		Me.StatusBar1.Location = New System.Drawing.Point(0, 278)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StatusBar1.Size = New System.Drawing.Size(523, 0)
		Me.StatusBar1.TabIndex = 7
		Me.StatusBar1.TabStop = False
		'
		'readmachine
		'
		Me.readmachine.BackColor = System.Drawing.SystemColors.Control
		Me.readmachine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.readmachine.Controls.Add(Me.exit_a)
		Me.readmachine.Controls.Add(Me.Write_a)
		Me.readmachine.Controls.Add(Me.Read_a)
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
		Me.readmachine.Size = New System.Drawing.Size(499, 261)
		Me.readmachine.TabIndex = 0
		Me.readmachine.TabStop = True
		'
		'exit_a
		'
		Me.exit_a.BackColor = System.Drawing.SystemColors.Control
		Me.exit_a.Cursor = System.Windows.Forms.Cursors.Default
		Me.exit_a.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.exit_a.ForeColor = System.Drawing.SystemColors.ControlText
		Me.exit_a.Location = New System.Drawing.Point(352, 214)
		Me.exit_a.Name = "exit_a"
		Me.exit_a.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.exit_a.Size = New System.Drawing.Size(113, 25)
		Me.exit_a.TabIndex = 31
		Me.exit_a.Text = "退  出 "
		Me.exit_a.UseVisualStyleBackColor = False
		'
		'Write_a
		'
		Me.Write_a.BackColor = System.Drawing.SystemColors.Control
		Me.Write_a.Cursor = System.Windows.Forms.Cursors.Default
		Me.Write_a.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Write_a.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Write_a.Location = New System.Drawing.Point(184, 214)
		Me.Write_a.Name = "Write_a"
		Me.Write_a.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Write_a.Size = New System.Drawing.Size(113, 25)
		Me.Write_a.TabIndex = 30
		Me.Write_a.Text = "写参数"
		Me.Write_a.UseVisualStyleBackColor = False
		'
		'Read_a
		'
		Me.Read_a.BackColor = System.Drawing.SystemColors.Control
		Me.Read_a.Cursor = System.Windows.Forms.Cursors.Default
		Me.Read_a.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Read_a.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Read_a.Location = New System.Drawing.Point(32, 214)
		Me.Read_a.Name = "Read_a"
		Me.Read_a.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Read_a.Size = New System.Drawing.Size(113, 25)
		Me.Read_a.TabIndex = 29
		Me.Read_a.Text = "读参数"
		Me.Read_a.UseVisualStyleBackColor = False
		'
		'WriteDeviceNo
		'
		Me.WriteDeviceNo.BackColor = System.Drawing.SystemColors.Control
		Me.WriteDeviceNo.Controls.Add(Me.Result)
		Me.WriteDeviceNo.Controls.Add(Me.Label4)
		Me.WriteDeviceNo.Controls.Add(Me.CH_Data)
		Me.WriteDeviceNo.Controls.Add(Me.Label1)
		Me.WriteDeviceNo.Controls.Add(Me.National)
		Me.WriteDeviceNo.Controls.Add(Me.Label3)
		Me.WriteDeviceNo.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.WriteDeviceNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.WriteDeviceNo.Location = New System.Drawing.Point(14, 46)
		Me.WriteDeviceNo.Name = "WriteDeviceNo"
		Me.WriteDeviceNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.WriteDeviceNo.Size = New System.Drawing.Size(469, 151)
		Me.WriteDeviceNo.TabIndex = 9
		Me.WriteDeviceNo.TabStop = False
		Me.WriteDeviceNo.Text = " 参数 "
		'
		'Result
		'
		Me.Result.AutoSize = True
		Me.Result.Location = New System.Drawing.Point(45, 116)
		Me.Result.Name = "Result"
		Me.Result.Size = New System.Drawing.Size(0, 14)
		Me.Result.TabIndex = 19
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(257, 65)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(70, 14)
		Me.Label4.TabIndex = 18
		Me.Label4.Text = "(8个字节)"
		'
		'CH_Data
		'
		Me.CH_Data.Location = New System.Drawing.Point(119, 62)
		Me.CH_Data.MaxLength = 16
		Me.CH_Data.Name = "CH_Data"
		Me.CH_Data.Size = New System.Drawing.Size(123, 23)
		Me.CH_Data.TabIndex = 17
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(38, 69)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(56, 14)
		Me.Label1.TabIndex = 16
		Me.Label1.Text = "参  数:"
		'
		'National
		'
		Me.National.BackColor = System.Drawing.SystemColors.Window
		Me.National.Cursor = System.Windows.Forms.Cursors.Default
		Me.National.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.National.ForeColor = System.Drawing.SystemColors.WindowText
		Me.National.Location = New System.Drawing.Point(120, 24)
		Me.National.Name = "National"
		Me.National.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.National.Size = New System.Drawing.Size(122, 22)
		Me.National.TabIndex = 15
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label3.Location = New System.Drawing.Point(41, 27)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(73, 25)
		Me.Label3.TabIndex = 14
		Me.Label3.Text = "频率区域:"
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
		Me.Label2.Location = New System.Drawing.Point(100, 10)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(344, 33)
		Me.Label2.TabIndex = 8
		Me.Label2.Text = "设置读写器自动跳频时的有效频点"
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
		'set_CH_Active_a
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(523, 278)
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
		Me.Name = "set_CH_Active_a"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0）"
		CType(Me.StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.readmachine.ResumeLayout(False)
		Me.WriteDeviceNo.ResumeLayout(False)
		Me.WriteDeviceNo.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
    Public WithEvents StatusBar1 As System.Windows.Forms.PictureBox
    Public WithEvents National As System.Windows.Forms.ComboBox
    Public WithEvents Label3 As System.Windows.Forms.Label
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
    Public WithEvents exit_a As System.Windows.Forms.Button
    Public WithEvents Write_a As System.Windows.Forms.Button
    Public WithEvents Read_a As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CH_Data As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Result As System.Windows.Forms.Label
End Class
