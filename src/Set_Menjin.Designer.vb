<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Set_Menjin
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Read_Bank = New System.Windows.Forms.TextBox()
        Me.Read_len = New System.Windows.Forms.TextBox()
        Me.address = New System.Windows.Forms.TextBox()
        Me.reader_enable = New System.Windows.Forms.CheckBox()
        Me.outputformat = New System.Windows.Forms.ComboBox()
        Me.result = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.yexit = New System.Windows.Forms.Button()
        Me.ywrite = New System.Windows.Forms.Button()
        Me.Yread = New System.Windows.Forms.Button()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(194, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(318, 29)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "NORBEVIA门禁读卡头参数设置"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Read_Bank)
        Me.Frame1.Controls.Add(Me.Read_len)
        Me.Frame1.Controls.Add(Me.address)
        Me.Frame1.Controls.Add(Me.reader_enable)
        Me.Frame1.Controls.Add(Me.outputformat)
        Me.Frame1.Controls.Add(Me.result)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label10)
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(14, 54)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(664, 253)
        Me.Frame1.TabIndex = 5
        Me.Frame1.TabStop = False
        Me.Frame1.Text = " 读卡头参数 "
        '
        'Read_Bank
        '
        Me.Read_Bank.AcceptsReturn = True
        Me.Read_Bank.BackColor = System.Drawing.SystemColors.Window
        Me.Read_Bank.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Read_Bank.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Read_Bank.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Read_Bank.Location = New System.Drawing.Point(243, 64)
        Me.Read_Bank.MaxLength = 2
        Me.Read_Bank.Name = "Read_Bank"
        Me.Read_Bank.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Read_Bank.Size = New System.Drawing.Size(94, 23)
        Me.Read_Bank.TabIndex = 15
        '
        'Read_len
        '
        Me.Read_len.AcceptsReturn = True
        Me.Read_len.BackColor = System.Drawing.SystemColors.Window
        Me.Read_len.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Read_len.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Read_len.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Read_len.Location = New System.Drawing.Point(243, 161)
        Me.Read_len.MaxLength = 2
        Me.Read_len.Name = "Read_len"
        Me.Read_len.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Read_len.Size = New System.Drawing.Size(94, 23)
        Me.Read_len.TabIndex = 13
        '
        'address
        '
        Me.address.AcceptsReturn = True
        Me.address.BackColor = System.Drawing.SystemColors.Window
        Me.address.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.address.ForeColor = System.Drawing.SystemColors.WindowText
        Me.address.Location = New System.Drawing.Point(243, 112)
        Me.address.MaxLength = 2
        Me.address.Name = "address"
        Me.address.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.address.Size = New System.Drawing.Size(94, 23)
        Me.address.TabIndex = 11
        '
        'reader_enable
        '
        Me.reader_enable.BackColor = System.Drawing.SystemColors.Control
        Me.reader_enable.Cursor = System.Windows.Forms.Cursors.Default
        Me.reader_enable.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.reader_enable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.reader_enable.Location = New System.Drawing.Point(56, 28)
        Me.reader_enable.Name = "reader_enable"
        Me.reader_enable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.reader_enable.Size = New System.Drawing.Size(206, 29)
        Me.reader_enable.TabIndex = 8
        Me.reader_enable.Text = "门禁读卡头有效"
        Me.reader_enable.UseVisualStyleBackColor = False
        '
        'outputformat
        '
        Me.outputformat.BackColor = System.Drawing.SystemColors.Window
        Me.outputformat.Cursor = System.Windows.Forms.Cursors.Default
        Me.outputformat.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.outputformat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.outputformat.Location = New System.Drawing.Point(243, 205)
        Me.outputformat.Name = "outputformat"
        Me.outputformat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.outputformat.Size = New System.Drawing.Size(122, 22)
        Me.outputformat.TabIndex = 6
        '
        'result
        '
        Me.result.BackColor = System.Drawing.SystemColors.Control
        Me.result.Cursor = System.Windows.Forms.Cursors.Default
        Me.result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.result.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.result.Location = New System.Drawing.Point(429, 205)
        Me.result.Name = "result"
        Me.result.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.result.Size = New System.Drawing.Size(197, 29)
        Me.result.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(56, 159)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(152, 29)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "标签数据长度："
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(56, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(164, 29)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "标签数据起始地址："
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(56, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(164, 29)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "标签数据存储体："
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(56, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(113, 29)
        Me.Label10.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(56, 205)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(122, 29)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "输出数据格式:"
        '
        'yexit
        '
        Me.yexit.BackColor = System.Drawing.SystemColors.Control
        Me.yexit.Cursor = System.Windows.Forms.Cursors.Default
        Me.yexit.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yexit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.yexit.Location = New System.Drawing.Point(474, 330)
        Me.yexit.Name = "yexit"
        Me.yexit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yexit.Size = New System.Drawing.Size(94, 29)
        Me.yexit.TabIndex = 8
        Me.yexit.Text = "退  出"
        Me.yexit.UseVisualStyleBackColor = False
        '
        'ywrite
        '
        Me.ywrite.BackColor = System.Drawing.SystemColors.Control
        Me.ywrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.ywrite.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ywrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ywrite.Location = New System.Drawing.Point(293, 331)
        Me.ywrite.Name = "ywrite"
        Me.ywrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ywrite.Size = New System.Drawing.Size(104, 29)
        Me.ywrite.TabIndex = 7
        Me.ywrite.Text = "写 参 数 "
        Me.ywrite.UseVisualStyleBackColor = False
        '
        'Yread
        '
        Me.Yread.BackColor = System.Drawing.SystemColors.Control
        Me.Yread.Cursor = System.Windows.Forms.Cursors.Default
        Me.Yread.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Yread.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Yread.Location = New System.Drawing.Point(106, 331)
        Me.Yread.Name = "Yread"
        Me.Yread.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Yread.Size = New System.Drawing.Size(113, 29)
        Me.Yread.TabIndex = 6
        Me.Yread.Text = "读 参 数"
        Me.Yread.UseVisualStyleBackColor = False
        '
        'Set_Menjin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 373)
        Me.Controls.Add(Me.yexit)
        Me.Controls.Add(Me.ywrite)
        Me.Controls.Add(Me.Yread)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Set_Menjin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RFID08门禁读卡头参数设置"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Label1 As Label
    Public WithEvents Frame1 As GroupBox
    Public WithEvents Read_Bank As TextBox
    Public WithEvents Read_len As TextBox
    Public WithEvents address As TextBox
    Public WithEvents reader_enable As CheckBox
    Public WithEvents outputformat As ComboBox
    Public WithEvents result As Label
    Public WithEvents Label3 As Label
    Public WithEvents Label4 As Label
    Public WithEvents Label2 As Label
    Public WithEvents Label10 As Label
    Public WithEvents Label11 As Label
    Public WithEvents yexit As Button
    Public WithEvents ywrite As Button
    Public WithEvents Yread As Button
End Class
