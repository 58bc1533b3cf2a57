<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GJB_TAG_Access_Key
    Inherits System.Windows.Forms.Form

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

    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Lock_Pwd As System.Windows.Forms.RadioButton
    Public WithEvents Kill_Pwd As System.Windows.Forms.RadioButton
    Public WithEvents Write_Pwd As System.Windows.Forms.RadioButton
    Public WithEvents Read_Pwd As System.Windows.Forms.RadioButton
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Result As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Lock_Pwd = New System.Windows.Forms.RadioButton()
        Me.Kill_Pwd = New System.Windows.Forms.RadioButton()
        Me.Write_Pwd = New System.Windows.Forms.RadioButton()
        Me.Read_Pwd = New System.Windows.Forms.RadioButton()
        Me.Result = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(416, 248)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(105, 25)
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
        Me.Command1.Location = New System.Drawing.Point(232, 248)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(113, 25)
        Me.Command1.TabIndex = 2
        Me.Command1.Text = "校验密码"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Frame3)
        Me.Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(24, 48)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(585, 185)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = " 校验参数  "
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Lock_Pwd)
        Me.Frame3.Controls.Add(Me.Kill_Pwd)
        Me.Frame3.Controls.Add(Me.Write_Pwd)
        Me.Frame3.Controls.Add(Me.Read_Pwd)
        Me.Frame3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame3.Location = New System.Drawing.Point(16, 32)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(553, 137)
        Me.Frame3.TabIndex = 5
        Me.Frame3.TabStop = False
        Me.Frame3.Text = " 口令类别 "
        '
        'Lock_Pwd
        '
        Me.Lock_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.Lock_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lock_Pwd.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lock_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lock_Pwd.Location = New System.Drawing.Point(40, 80)
        Me.Lock_Pwd.Name = "Lock_Pwd"
        Me.Lock_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lock_Pwd.Size = New System.Drawing.Size(81, 25)
        Me.Lock_Pwd.TabIndex = 9
        Me.Lock_Pwd.TabStop = True
        Me.Lock_Pwd.Text = "锁定口令"
        Me.Lock_Pwd.UseVisualStyleBackColor = False
        '
        'Kill_Pwd
        '
        Me.Kill_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.Kill_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.Kill_Pwd.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Kill_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Kill_Pwd.Location = New System.Drawing.Point(216, 80)
        Me.Kill_Pwd.Name = "Kill_Pwd"
        Me.Kill_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Kill_Pwd.Size = New System.Drawing.Size(81, 25)
        Me.Kill_Pwd.TabIndex = 8
        Me.Kill_Pwd.TabStop = True
        Me.Kill_Pwd.Text = "灭活口令"
        Me.Kill_Pwd.UseVisualStyleBackColor = False
        '
        'Write_Pwd
        '
        Me.Write_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.Write_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.Write_Pwd.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Write_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Write_Pwd.Location = New System.Drawing.Point(216, 32)
        Me.Write_Pwd.Name = "Write_Pwd"
        Me.Write_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Write_Pwd.Size = New System.Drawing.Size(105, 25)
        Me.Write_Pwd.TabIndex = 7
        Me.Write_Pwd.TabStop = True
        Me.Write_Pwd.Text = "写入口令"
        Me.Write_Pwd.UseVisualStyleBackColor = False
        '
        'Read_Pwd
        '
        Me.Read_Pwd.BackColor = System.Drawing.SystemColors.Control
        Me.Read_Pwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.Read_Pwd.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Read_Pwd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Read_Pwd.Location = New System.Drawing.Point(40, 32)
        Me.Read_Pwd.Name = "Read_Pwd"
        Me.Read_Pwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Read_Pwd.Size = New System.Drawing.Size(81, 25)
        Me.Read_Pwd.TabIndex = 6
        Me.Read_Pwd.TabStop = True
        Me.Read_Pwd.Text = "读取口令"
        Me.Read_Pwd.UseVisualStyleBackColor = False
        '
        'Result
        '
        Me.Result.BackColor = System.Drawing.SystemColors.Control
        Me.Result.Cursor = System.Windows.Forms.Cursors.Default
        Me.Result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Result.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Result.Location = New System.Drawing.Point(40, 248)
        Me.Result.Name = "Result"
        Me.Result.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Result.Size = New System.Drawing.Size(129, 25)
        Me.Result.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(232, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(146, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "校验访问口令"
        '
        'GJB_TAG_Access_Key
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(621, 292)
        Me.ControlBox = False
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Result)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "GJB_TAG_Access_Key"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） GJB 7377.1-2011"
        Me.Frame1.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
