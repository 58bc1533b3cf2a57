<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GJB_TAG_Write_Erase
#Region "Windows 窗体设计器生成的代码 "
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
    Public WithEvents Erase_address As System.Windows.Forms.TextBox
    Public WithEvents Erase_Len As System.Windows.Forms.TextBox
    Public WithEvents M_User As System.Windows.Forms.RadioButton
    Public WithEvents M_Safe As System.Windows.Forms.RadioButton
    Public WithEvents M_Code As System.Windows.Forms.RadioButton
    Public WithEvents M_Tid As System.Windows.Forms.RadioButton
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Erase_result As System.Windows.Forms.ListBox
    Public WithEvents result As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Erase_address = New System.Windows.Forms.TextBox()
        Me.Erase_Len = New System.Windows.Forms.TextBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.M_User = New System.Windows.Forms.RadioButton()
        Me.M_Safe = New System.Windows.Forms.RadioButton()
        Me.M_Code = New System.Windows.Forms.RadioButton()
        Me.M_Tid = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Erase_result = New System.Windows.Forms.ListBox()
        Me.result = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Erase_address)
        Me.Frame1.Controls.Add(Me.Erase_Len)
        Me.Frame1.Controls.Add(Me.Frame3)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(8, 32)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(753, 177)
        Me.Frame1.TabIndex = 7
        Me.Frame1.TabStop = False
        Me.Frame1.Text = " 待擦除数据块号 "
        '
        'Erase_address
        '
        Me.Erase_address.AcceptsReturn = True
        Me.Erase_address.BackColor = System.Drawing.SystemColors.Window
        Me.Erase_address.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Erase_address.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Erase_address.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Erase_address.Location = New System.Drawing.Point(96, 96)
        Me.Erase_address.MaxLength = 4
        Me.Erase_address.Name = "Erase_address"
        Me.Erase_address.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Erase_address.Size = New System.Drawing.Size(81, 23)
        Me.Erase_address.TabIndex = 14
        '
        'Erase_Len
        '
        Me.Erase_Len.AcceptsReturn = True
        Me.Erase_Len.BackColor = System.Drawing.SystemColors.Window
        Me.Erase_Len.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Erase_Len.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Erase_Len.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Erase_Len.Location = New System.Drawing.Point(96, 136)
        Me.Erase_Len.MaxLength = 4
        Me.Erase_Len.Name = "Erase_Len"
        Me.Erase_Len.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Erase_Len.Size = New System.Drawing.Size(81, 23)
        Me.Erase_Len.TabIndex = 13
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.M_User)
        Me.Frame3.Controls.Add(Me.M_Safe)
        Me.Frame3.Controls.Add(Me.M_Code)
        Me.Frame3.Controls.Add(Me.M_Tid)
        Me.Frame3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame3.Location = New System.Drawing.Point(24, 24)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(713, 65)
        Me.Frame3.TabIndex = 8
        Me.Frame3.TabStop = False
        Me.Frame3.Text = " 存储区 "
        '
        'M_User
        '
        Me.M_User.BackColor = System.Drawing.SystemColors.Control
        Me.M_User.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_User.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_User.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_User.Location = New System.Drawing.Point(456, 24)
        Me.M_User.Name = "M_User"
        Me.M_User.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_User.Size = New System.Drawing.Size(97, 25)
        Me.M_User.TabIndex = 12
        Me.M_User.TabStop = True
        Me.M_User.Text = "用户区"
        Me.M_User.UseVisualStyleBackColor = False
        '
        'M_Safe
        '
        Me.M_Safe.BackColor = System.Drawing.SystemColors.Control
        Me.M_Safe.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_Safe.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_Safe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_Safe.Location = New System.Drawing.Point(336, 24)
        Me.M_Safe.Name = "M_Safe"
        Me.M_Safe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_Safe.Size = New System.Drawing.Size(145, 25)
        Me.M_Safe.TabIndex = 11
        Me.M_Safe.TabStop = True
        Me.M_Safe.Text = "安全区"
        Me.M_Safe.UseVisualStyleBackColor = False
        '
        'M_Code
        '
        Me.M_Code.BackColor = System.Drawing.SystemColors.Control
        Me.M_Code.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_Code.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_Code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_Code.Location = New System.Drawing.Point(184, 24)
        Me.M_Code.Name = "M_Code"
        Me.M_Code.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_Code.Size = New System.Drawing.Size(105, 25)
        Me.M_Code.TabIndex = 10
        Me.M_Code.TabStop = True
        Me.M_Code.Text = "编码区"
        Me.M_Code.UseVisualStyleBackColor = False
        '
        'M_Tid
        '
        Me.M_Tid.BackColor = System.Drawing.SystemColors.Control
        Me.M_Tid.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_Tid.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.M_Tid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M_Tid.Location = New System.Drawing.Point(40, 24)
        Me.M_Tid.Name = "M_Tid"
        Me.M_Tid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_Tid.Size = New System.Drawing.Size(145, 25)
        Me.M_Tid.TabIndex = 9
        Me.M_Tid.TabStop = True
        Me.M_Tid.Text = "标签信息区"
        Me.M_Tid.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(24, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(81, 25)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "起始地址："
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(24, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(81, 25)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "数据长度："
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(192, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(177, 25)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "(以字为单位，2个字节）"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(192, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(185, 25)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "(以字为单位，2个字节）"
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(96, 400)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(121, 33)
        Me.Command3.TabIndex = 4
        Me.Command3.Text = "清  屏"
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("楷体", 12.0!)
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(520, 400)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(121, 33)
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
        Me.Command1.Location = New System.Drawing.Point(296, 400)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(137, 33)
        Me.Command1.TabIndex = 2
        Me.Command1.Text = "擦除标签数据"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Erase_result)
        Me.Frame2.Controls.Add(Me.result)
        Me.Frame2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame2.Location = New System.Drawing.Point(8, 224)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(753, 161)
        Me.Frame2.TabIndex = 1
        Me.Frame2.TabStop = False
        Me.Frame2.Text = " 操作结果 "
        '
        'Erase_result
        '
        Me.Erase_result.BackColor = System.Drawing.SystemColors.Window
        Me.Erase_result.Cursor = System.Windows.Forms.Cursors.Default
        Me.Erase_result.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Erase_result.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Erase_result.ItemHeight = 14
        Me.Erase_result.Location = New System.Drawing.Point(16, 24)
        Me.Erase_result.Name = "Erase_result"
        Me.Erase_result.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Erase_result.Size = New System.Drawing.Size(721, 116)
        Me.Erase_result.TabIndex = 6
        '
        'result
        '
        Me.result.BackColor = System.Drawing.SystemColors.Control
        Me.result.Cursor = System.Windows.Forms.Cursors.Default
        Me.result.ForeColor = System.Drawing.SystemColors.ControlText
        Me.result.Location = New System.Drawing.Point(96, 24)
        Me.result.Name = "result"
        Me.result.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.result.Size = New System.Drawing.Size(273, 33)
        Me.result.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("黑体", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(296, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(170, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "块擦除标签数据"
        '
        'GJB_TAG_Write_Erase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(779, 446)
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "GJB_TAG_Write_Erase"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RFID08（UHF） 电子标签通用读写器应用程序（1.0） GJB 7377.1-2011"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
