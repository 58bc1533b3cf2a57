<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EPC_TAG_Write_Block
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'该调用是 Windows 窗体设计器所必需的。
		InitializeComponent()
	End Sub
	'窗体重写 Dispose，以清理组件列表。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows 窗体设计器所必需的
	Private components As System.ComponentModel.IContainer
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Result As System.Windows.Forms.ListBox
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Write_Len As System.Windows.Forms.TextBox
    Public WithEvents Write_Bank As System.Windows.Forms.ComboBox
    Public WithEvents Write_Data As System.Windows.Forms.TextBox
    Public WithEvents Write_Start As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它  。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Command3 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Result = New System.Windows.Forms.ListBox
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Write_Len = New System.Windows.Forms.TextBox
		Me.Write_Bank = New System.Windows.Forms.ComboBox
		Me.Write_Data = New System.Windows.Forms.TextBox
		Me.Write_Start = New System.Windows.Forms.TextBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Command3.BackColor = System.Drawing.SystemColors.Control
		Command3.Cursor = System.Windows.Forms.Cursors.Default
		Command3.Font = New System.Drawing.Font("楷体", 12!)
		Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Command3.Location = New System.Drawing.Point(80, 432)
		Command3.Name = "Command3"
		Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command3.Size = New System.Drawing.Size(121, 33)
		Command3.TabIndex = 5
		Command3.Text = "清  屏"
		Command3.UseVisualStyleBackColor = False
		Command2.BackColor = System.Drawing.SystemColors.Control
		Command2.Cursor = System.Windows.Forms.Cursors.Default
		Command2.Font = New System.Drawing.Font("楷体", 12!)
		Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Command2.Location = New System.Drawing.Point(456, 432)
		Command2.Name = "Command2"
		Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command2.Size = New System.Drawing.Size(121, 33)
		Command2.TabIndex = 4
		Command2.Text = "退  出"
		Command2.UseVisualStyleBackColor = False
		Command1.BackColor = System.Drawing.SystemColors.Control
		Command1.Cursor = System.Windows.Forms.Cursors.Default
		Command1.Font = New System.Drawing.Font("楷体", 12!)
		Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Command1.Location = New System.Drawing.Point(264, 432)
		Command1.Name = "Command1"
		Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command1.Size = New System.Drawing.Size(137, 33)
		Command1.TabIndex = 3
		Command1.Text = "块写入标签数据"
		Command1.UseVisualStyleBackColor = False
		Frame2.BackColor = System.Drawing.SystemColors.Control
		Frame2.Controls.Add(Result)
		Frame2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Frame2.Location = New System.Drawing.Point(24, 288)
		Frame2.Name = "Frame2"
		Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame2.Size = New System.Drawing.Size(617, 129)
		Frame2.TabIndex = 2
		Frame2.TabStop = False
		Frame2.Text = " 操作结果 "
		Result.BackColor = System.Drawing.SystemColors.Window
		Result.Cursor = System.Windows.Forms.Cursors.Default
		Result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Result.ForeColor = System.Drawing.SystemColors.WindowText
		Result.ItemHeight = 14
		Result.Location = New System.Drawing.Point(56, 24)
		Result.Name = "Result"
		Result.RightToLeft = System.Windows.Forms.RightToLeft.No
		Result.Size = New System.Drawing.Size(513, 88)
		Result.TabIndex = 12
		Frame1.BackColor = System.Drawing.SystemColors.Control
		Frame1.Controls.Add(Write_Len)
		Frame1.Controls.Add(Write_Bank)
		Frame1.Controls.Add(Write_Data)
		Frame1.Controls.Add(Write_Start)
		Frame1.Controls.Add(Label7)
		Frame1.Controls.Add(Label6)
		Frame1.Controls.Add(Label5)
		Frame1.Controls.Add(Label4)
		Frame1.Controls.Add(Label3)
		Frame1.Controls.Add(Label2)
		Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Frame1.Location = New System.Drawing.Point(24, 56)
		Frame1.Name = "Frame1"
		Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame1.Size = New System.Drawing.Size(617, 217)
		Frame1.TabIndex = 1
		Frame1.TabStop = False
		Frame1.Text = " 待写数据块参数(16进制) "
		Write_Len.AcceptsReturn = True
		Write_Len.BackColor = System.Drawing.SystemColors.Window
		Write_Len.Cursor = System.Windows.Forms.Cursors.IBeam
		Write_Len.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Write_Len.ForeColor = System.Drawing.SystemColors.WindowText
		Write_Len.Location = New System.Drawing.Point(168, 128)
		Write_Len.MaxLength = 2
		Write_Len.Name = "Write_Len"
		Write_Len.RightToLeft = System.Windows.Forms.RightToLeft.No
		Write_Len.Size = New System.Drawing.Size(65, 23)
		Write_Len.TabIndex = 14
		Write_Bank.BackColor = System.Drawing.SystemColors.Window
		Write_Bank.Cursor = System.Windows.Forms.Cursors.Default
		Write_Bank.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Write_Bank.ForeColor = System.Drawing.SystemColors.WindowText
		Write_Bank.Location = New System.Drawing.Point(168, 32)
		Write_Bank.Name = "Write_Bank"
		Write_Bank.RightToLeft = System.Windows.Forms.RightToLeft.No
		Write_Bank.Size = New System.Drawing.Size(161, 22)
		Write_Bank.TabIndex = 11
		Write_Data.AcceptsReturn = True
		Write_Data.BackColor = System.Drawing.SystemColors.Window
		Write_Data.Cursor = System.Windows.Forms.Cursors.IBeam
		Write_Data.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Write_Data.ForeColor = System.Drawing.SystemColors.WindowText
		Write_Data.Location = New System.Drawing.Point(168, 176)
		Write_Data.MaxLength = 0
		Write_Data.Name = "Write_Data"
		Write_Data.RightToLeft = System.Windows.Forms.RightToLeft.No
		Write_Data.Size = New System.Drawing.Size(337, 23)
		Write_Data.TabIndex = 10
		Write_Start.AcceptsReturn = True
		Write_Start.BackColor = System.Drawing.SystemColors.Window
		Write_Start.Cursor = System.Windows.Forms.Cursors.IBeam
		Write_Start.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Write_Start.ForeColor = System.Drawing.SystemColors.WindowText
		Write_Start.Location = New System.Drawing.Point(168, 80)
		Write_Start.MaxLength = 4
		Write_Start.Name = "Write_Start"
		Write_Start.RightToLeft = System.Windows.Forms.RightToLeft.No
		Write_Start.Size = New System.Drawing.Size(65, 23)
		Write_Start.TabIndex = 8
		Label7.BackColor = System.Drawing.SystemColors.Control
		Label7.Cursor = System.Windows.Forms.Cursors.Default
		Label7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Label7.Location = New System.Drawing.Point(248, 80)
		Label7.Name = "Label7"
		Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label7.Size = New System.Drawing.Size(161, 25)
		Label7.TabIndex = 16
		Label7.Text = "(以字为单位,2个字节）"
		Label6.BackColor = System.Drawing.SystemColors.Control
		Label6.Cursor = System.Windows.Forms.Cursors.Default
		Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Label6.Location = New System.Drawing.Point(248, 128)
		Label6.Name = "Label6"
		Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label6.Size = New System.Drawing.Size(169, 25)
		Label6.TabIndex = 15
		Label6.Text = "(以字为单位,1个字节）"
		Label5.BackColor = System.Drawing.SystemColors.Control
		Label5.Cursor = System.Windows.Forms.Cursors.Default
		Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Label5.Location = New System.Drawing.Point(88, 128)
		Label5.Name = "Label5"
		Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label5.Size = New System.Drawing.Size(81, 25)
		Label5.TabIndex = 13
		Label5.Text = "数据长度："
		Label4.BackColor = System.Drawing.SystemColors.Control
		Label4.Cursor = System.Windows.Forms.Cursors.Default
		Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Label4.Location = New System.Drawing.Point(88, 176)
		Label4.Name = "Label4"
		Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label4.Size = New System.Drawing.Size(81, 25)
		Label4.TabIndex = 9
		Label4.Text = "数  据："
		Label3.BackColor = System.Drawing.SystemColors.Control
		Label3.Cursor = System.Windows.Forms.Cursors.Default
		Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Label3.Location = New System.Drawing.Point(88, 80)
		Label3.Name = "Label3"
		Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3.Size = New System.Drawing.Size(81, 25)
		Label3.TabIndex = 7
		Label3.Text = "起始地址："
		Label2.BackColor = System.Drawing.SystemColors.Control
		Label2.Cursor = System.Windows.Forms.Cursors.Default
		Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Label2.Location = New System.Drawing.Point(88, 32)
		Label2.Name = "Label2"
		Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2.Size = New System.Drawing.Size(74, 25)
		Label2.TabIndex = 6
		Label2.Text = "存储体："
		Label1.BackColor = System.Drawing.SystemColors.Control
		Label1.Cursor = System.Windows.Forms.Cursors.Default
		Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Label1.Location = New System.Drawing.Point(248, 16)
		Label1.Name = "Label1"
		Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1.Size = New System.Drawing.Size(166, 25)
		Label1.TabIndex = 0
		Label1.Text = "块写入标签数据"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(658, 481)
		Me.ControlBox = False
		Me.Controls.Add(Command3)
		Me.Controls.Add(Command2)
		Me.Controls.Add(Command1)
		Me.Controls.Add(Frame2)
		Me.Controls.Add(Frame1)
		Me.Controls.Add(Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "EPC_TAG_Write_Block"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） EPC 18000-6C"
		Me.Frame2.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
