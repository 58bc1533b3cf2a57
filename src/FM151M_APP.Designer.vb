<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FM151M_APP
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
	Public WithEvents RN_Len As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Hash_Data As System.Windows.Forms.TextBox
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents Get_ID As System.Windows.Forms.Button
	Public WithEvents Get_RN As System.Windows.Forms.Button
	Public WithEvents Hash_a As System.Windows.Forms.Button
	Public WithEvents Cipher_a As System.Windows.Forms.Button
	Public WithEvents clear As System.Windows.Forms.Button
	Public WithEvents exit_a As System.Windows.Forms.Button
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.RN_Len = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.Hash_Data = New System.Windows.Forms.TextBox
		Me.List1 = New System.Windows.Forms.ListBox
		Me.Get_ID = New System.Windows.Forms.Button
		Me.Get_RN = New System.Windows.Forms.Button
		Me.Hash_a = New System.Windows.Forms.Button
		Me.Cipher_a = New System.Windows.Forms.Button
		Me.clear = New System.Windows.Forms.Button
		Me.exit_a = New System.Windows.Forms.Button
		Me.SuspendLayout()
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(208, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(218, 25)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "FM151M国密操作命令"
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(24, 72)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(97, 23)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "随机数长度:"
		Me.RN_Len.BackColor = System.Drawing.SystemColors.Window
		Me.RN_Len.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RN_Len.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.RN_Len.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RN_Len.Location = New System.Drawing.Point(128, 68)
		Me.RN_Len.MaxLength = 2
		Me.RN_Len.Name = "RN_Len"
		Me.RN_Len.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RN_Len.Size = New System.Drawing.Size(49, 23)
		Me.RN_Len.TabIndex = 2
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(200, 72)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(81, 23)
		Me.Label3.TabIndex = 3
		Me.Label3.Text = "杂凑数据:"
		Me.Hash_Data.BackColor = System.Drawing.SystemColors.Window
		Me.Hash_Data.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Hash_Data.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Hash_Data.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Hash_Data.Location = New System.Drawing.Point(288, 68)
		Me.Hash_Data.MaxLength = 480
		Me.Hash_Data.Name = "Hash_Data"
		Me.Hash_Data.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Hash_Data.Size = New System.Drawing.Size(321, 23)
		Me.Hash_Data.TabIndex = 4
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
		Me.Get_ID.BackColor = System.Drawing.SystemColors.Control
		Me.Get_ID.Cursor = System.Windows.Forms.Cursors.Default
		Me.Get_ID.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Get_ID.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Get_ID.Location = New System.Drawing.Point(24, 376)
		Me.Get_ID.Name = "Get_ID"
		Me.Get_ID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Get_ID.Size = New System.Drawing.Size(89, 33)
		Me.Get_ID.TabIndex = 6
		Me.Get_ID.Text = "读  ID"
		Me.Get_ID.UseVisualStyleBackColor = False
		Me.Get_RN.BackColor = System.Drawing.SystemColors.Control
		Me.Get_RN.Cursor = System.Windows.Forms.Cursors.Default
		Me.Get_RN.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Get_RN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Get_RN.Location = New System.Drawing.Point(124, 376)
		Me.Get_RN.Name = "Get_RN"
		Me.Get_RN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Get_RN.Size = New System.Drawing.Size(89, 33)
		Me.Get_RN.TabIndex = 7
		Me.Get_RN.Text = "取随机数"
		Me.Get_RN.UseVisualStyleBackColor = False
		Me.Hash_a.BackColor = System.Drawing.SystemColors.Control
		Me.Hash_a.Cursor = System.Windows.Forms.Cursors.Default
		Me.Hash_a.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Hash_a.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Hash_a.Location = New System.Drawing.Point(224, 376)
		Me.Hash_a.Name = "Hash_a"
		Me.Hash_a.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Hash_a.Size = New System.Drawing.Size(89, 33)
		Me.Hash_a.TabIndex = 8
		Me.Hash_a.Text = "杂  凑"
		Me.Hash_a.UseVisualStyleBackColor = False
		Me.Cipher_a.BackColor = System.Drawing.SystemColors.Control
		Me.Cipher_a.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cipher_a.Font = New System.Drawing.Font("楷体", 12.0!)
		Me.Cipher_a.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cipher_a.Location = New System.Drawing.Point(324, 376)
		Me.Cipher_a.Name = "Cipher_a"
		Me.Cipher_a.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cipher_a.Size = New System.Drawing.Size(89, 33)
		Me.Cipher_a.TabIndex = 9
		Me.Cipher_a.Text = "加解密"
		Me.Cipher_a.UseVisualStyleBackColor = False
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
		Me.Controls.Add(Me.RN_Len)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Hash_Data)
		Me.Controls.Add(Me.List1)
		Me.Controls.Add(Me.Get_ID)
		Me.Controls.Add(Me.Get_RN)
		Me.Controls.Add(Me.Hash_a)
		Me.Controls.Add(Me.Cipher_a)
		Me.Controls.Add(Me.clear)
		Me.Controls.Add(Me.exit_a)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "FM151M_APP"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） FM151M国密命令"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
