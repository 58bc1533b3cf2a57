<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSAM_APP
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'该调用是 Windows 窗体设计器所必需的。
		InitializeComponent()
	End Sub
	'Form 重写 Dispose，以清理组件列表。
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
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Sam_No As System.Windows.Forms.ComboBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Apdu_Data As System.Windows.Forms.TextBox
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents Power_On As System.Windows.Forms.Button
	Public WithEvents Power_Off As System.Windows.Forms.Button
	Public WithEvents Warm_Reset As System.Windows.Forms.Button
	Public WithEvents Send_a As System.Windows.Forms.Button
	Public WithEvents clear As System.Windows.Forms.Button
	Public WithEvents exit_a As System.Windows.Forms.Button
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Sam_No = New System.Windows.Forms.ComboBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.Apdu_Data = New System.Windows.Forms.TextBox
		Me.List1 = New System.Windows.Forms.ListBox
		Me.Power_On = New System.Windows.Forms.Button
		Me.Power_Off = New System.Windows.Forms.Button
		Me.Warm_Reset = New System.Windows.Forms.Button
		Me.Send_a = New System.Windows.Forms.Button
		Me.clear = New System.Windows.Forms.Button
		Me.exit_a = New System.Windows.Forms.Button
		Me.SuspendLayout()
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(248, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(137, 25)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "PSAM卡命令"
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(24, 72)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(81, 23)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "SAM卡座:"
		Me.Sam_No.BackColor = System.Drawing.SystemColors.Window
		Me.Sam_No.Cursor = System.Windows.Forms.Cursors.Default
		Me.Sam_No.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Sam_No.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Sam_No.Location = New System.Drawing.Point(112, 68)
		Me.Sam_No.Name = "Sam_No"
		Me.Sam_No.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Sam_No.Size = New System.Drawing.Size(97, 23)
		Me.Sam_No.TabIndex = 2
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(232, 72)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(49, 23)
		Me.Label3.TabIndex = 3
		Me.Label3.Text = "APDU:"
		Me.Apdu_Data.BackColor = System.Drawing.SystemColors.Window
		Me.Apdu_Data.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Apdu_Data.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Apdu_Data.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Apdu_Data.Location = New System.Drawing.Point(288, 68)
		Me.Apdu_Data.MaxLength = 480
		Me.Apdu_Data.Name = "Apdu_Data"
		Me.Apdu_Data.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Apdu_Data.Size = New System.Drawing.Size(321, 23)
		Me.Apdu_Data.TabIndex = 4
		Me.List1.BackColor = System.Drawing.SystemColors.Window
		Me.List1.Cursor = System.Windows.Forms.Cursors.Default
		Me.List1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.List1.ItemHeight = 14
		Me.List1.Location = New System.Drawing.Point(24, 104)
		Me.List1.Name = "List1"
		Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.List1.Size = New System.Drawing.Size(585, 256)
		Me.List1.TabIndex = 5
		Me.Power_On.BackColor = System.Drawing.SystemColors.Control
		Me.Power_On.Cursor = System.Windows.Forms.Cursors.Default
		Me.Power_On.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Power_On.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Power_On.Location = New System.Drawing.Point(24, 376)
		Me.Power_On.Name = "Power_On"
		Me.Power_On.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Power_On.Size = New System.Drawing.Size(89, 33)
		Me.Power_On.TabIndex = 6
		Me.Power_On.Text = "上  电"
		Me.Power_On.UseVisualStyleBackColor = False
		Me.Power_Off.BackColor = System.Drawing.SystemColors.Control
		Me.Power_Off.Cursor = System.Windows.Forms.Cursors.Default
		Me.Power_Off.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Power_Off.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Power_Off.Location = New System.Drawing.Point(124, 376)
		Me.Power_Off.Name = "Power_Off"
		Me.Power_Off.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Power_Off.Size = New System.Drawing.Size(89, 33)
		Me.Power_Off.TabIndex = 7
		Me.Power_Off.Text = "下  电"
		Me.Power_Off.UseVisualStyleBackColor = False
		Me.Warm_Reset.BackColor = System.Drawing.SystemColors.Control
		Me.Warm_Reset.Cursor = System.Windows.Forms.Cursors.Default
		Me.Warm_Reset.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Warm_Reset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Warm_Reset.Location = New System.Drawing.Point(224, 376)
		Me.Warm_Reset.Name = "Warm_Reset"
		Me.Warm_Reset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Warm_Reset.Size = New System.Drawing.Size(89, 33)
		Me.Warm_Reset.TabIndex = 8
		Me.Warm_Reset.Text = "热复位"
		Me.Warm_Reset.UseVisualStyleBackColor = False
		Me.Send_a.BackColor = System.Drawing.SystemColors.Control
		Me.Send_a.Cursor = System.Windows.Forms.Cursors.Default
		Me.Send_a.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Send_a.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Send_a.Location = New System.Drawing.Point(324, 376)
		Me.Send_a.Name = "Send_a"
		Me.Send_a.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Send_a.Size = New System.Drawing.Size(89, 33)
		Me.Send_a.TabIndex = 9
		Me.Send_a.Text = "发  送"
		Me.Send_a.UseVisualStyleBackColor = False
		Me.clear.BackColor = System.Drawing.SystemColors.Control
		Me.clear.Cursor = System.Windows.Forms.Cursors.Default
		Me.clear.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.clear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.clear.Location = New System.Drawing.Point(424, 376)
		Me.clear.Name = "clear"
		Me.clear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.clear.Size = New System.Drawing.Size(89, 33)
		Me.clear.TabIndex = 10
		Me.clear.Text = "清  屏"
		Me.clear.UseVisualStyleBackColor = False
		Me.exit_a.BackColor = System.Drawing.SystemColors.Control
		Me.exit_a.Cursor = System.Windows.Forms.Cursors.Default
		Me.exit_a.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.exit_a.ForeColor = System.Drawing.SystemColors.ControlText
		Me.exit_a.Location = New System.Drawing.Point(524, 376)
		Me.exit_a.Name = "exit_a"
		Me.exit_a.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.exit_a.Size = New System.Drawing.Size(89, 33)
		Me.exit_a.TabIndex = 11
		Me.exit_a.Text = "退  出"
		Me.exit_a.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(633, 425)
		Me.ControlBox = False
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Sam_No)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Apdu_Data)
		Me.Controls.Add(Me.List1)
		Me.Controls.Add(Me.Power_On)
		Me.Controls.Add(Me.Power_Off)
		Me.Controls.Add(Me.Warm_Reset)
		Me.Controls.Add(Me.Send_a)
		Me.Controls.Add(Me.clear)
		Me.Controls.Add(Me.exit_a)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "PSAM_APP"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0）"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
