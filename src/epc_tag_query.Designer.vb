<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EPC_TAG_Query
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents read_len As System.Windows.Forms.TextBox
    Public WithEvents read_flag As System.Windows.Forms.ComboBox
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Query_exit As System.Windows.Forms.Button
    Public WithEvents Query_Read As System.Windows.Forms.Button
    Public WithEvents Query_Start As System.Windows.Forms.Button
    Public WithEvents Query_list As System.Windows.Forms.ListBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents result As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.read_len = New System.Windows.Forms.TextBox()
        Me.read_flag = New System.Windows.Forms.ComboBox()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Query_exit = New System.Windows.Forms.Button()
        Me.Query_Read = New System.Windows.Forms.Button()
        Me.Query_Start = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Query_list = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.result = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'read_len
        '
        Me.read_len.AcceptsReturn = True
        Me.read_len.BackColor = System.Drawing.SystemColors.Window
        Me.read_len.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.read_len.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.read_len.ForeColor = System.Drawing.SystemColors.WindowText
        Me.read_len.Location = New System.Drawing.Point(544, 464)
        Me.read_len.MaxLength = 0
        Me.read_len.Name = "read_len"
        Me.read_len.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.read_len.Size = New System.Drawing.Size(81, 23)
        Me.read_len.TabIndex = 11
        '
        'read_flag
        '
        Me.read_flag.BackColor = System.Drawing.SystemColors.Window
        Me.read_flag.Cursor = System.Windows.Forms.Cursors.Default
        Me.read_flag.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.read_flag.ForeColor = System.Drawing.SystemColors.WindowText
        Me.read_flag.Location = New System.Drawing.Point(296, 464)
        Me.read_flag.Name = "read_flag"
        Me.read_flag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.read_flag.Size = New System.Drawing.Size(97, 22)
        Me.read_flag.TabIndex = 9
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(88, 512)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(97, 25)
        Me.Command2.TabIndex = 7
        Me.Command2.Text = "清  屏"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Query_exit
        '
        Me.Query_exit.BackColor = System.Drawing.SystemColors.Control
        Me.Query_exit.Cursor = System.Windows.Forms.Cursors.Default
        Me.Query_exit.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Query_exit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Query_exit.Location = New System.Drawing.Point(616, 512)
        Me.Query_exit.Name = "Query_exit"
        Me.Query_exit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Query_exit.Size = New System.Drawing.Size(89, 25)
        Me.Query_exit.TabIndex = 5
        Me.Query_exit.Text = "退  出"
        Me.Query_exit.UseVisualStyleBackColor = False
        '
        'Query_Read
        '
        Me.Query_Read.BackColor = System.Drawing.SystemColors.Control
        Me.Query_Read.Cursor = System.Windows.Forms.Cursors.Default
        Me.Query_Read.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Query_Read.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Query_Read.Location = New System.Drawing.Point(448, 512)
        Me.Query_Read.Name = "Query_Read"
        Me.Query_Read.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Query_Read.Size = New System.Drawing.Size(97, 25)
        Me.Query_Read.TabIndex = 4
        Me.Query_Read.Text = "读盘存数据"
        Me.Query_Read.UseVisualStyleBackColor = False
        '
        'Query_Start
        '
        Me.Query_Start.BackColor = System.Drawing.SystemColors.Control
        Me.Query_Start.Cursor = System.Windows.Forms.Cursors.Default
        Me.Query_Start.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Query_Start.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Query_Start.Location = New System.Drawing.Point(288, 512)
        Me.Query_Start.Name = "Query_Start"
        Me.Query_Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Query_Start.Size = New System.Drawing.Size(97, 25)
        Me.Query_Start.TabIndex = 3
        Me.Query_Start.Text = "启动盘存"
        Me.Query_Start.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Query_list)
        Me.Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(16, 48)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(697, 401)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = " 标签 EPC 列表 "
        '
        'Query_list
        '
        Me.Query_list.BackColor = System.Drawing.SystemColors.Window
        Me.Query_list.Cursor = System.Windows.Forms.Cursors.Default
        Me.Query_list.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Query_list.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Query_list.ItemHeight = 14
        Me.Query_list.Location = New System.Drawing.Point(16, 24)
        Me.Query_list.Name = "Query_list"
        Me.Query_list.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Query_list.Size = New System.Drawing.Size(665, 368)
        Me.Query_list.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(449, 467)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(89, 25)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "读数据长度:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(193, 464)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(97, 25)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "读数据标志:"
        '
        'result
        '
        Me.result.BackColor = System.Drawing.SystemColors.Control
        Me.result.Cursor = System.Windows.Forms.Cursors.Default
        Me.result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.result.ForeColor = System.Drawing.SystemColors.ControlText
        Me.result.Location = New System.Drawing.Point(24, 464)
        Me.result.Name = "result"
        Me.result.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.result.Size = New System.Drawing.Size(153, 25)
        Me.result.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(320, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(100, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "盘存标签"
        '
        'EPC_TAG_Query
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(722, 546)
        Me.ControlBox = False
        Me.Controls.Add(Me.read_len)
        Me.Controls.Add(Me.read_flag)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Query_exit)
        Me.Controls.Add(Me.Query_Read)
        Me.Controls.Add(Me.Query_Start)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.result)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "EPC_TAG_Query"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） EPC 18000-6C"
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
