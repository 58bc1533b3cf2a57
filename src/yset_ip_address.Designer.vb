<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yset_ip_address
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.result = New System.Windows.Forms.Label()
        Me.port_address = New System.Windows.Forms.MaskedTextBox()
        Me.ip_address = New System.Windows.Forms.MaskedTextBox()
        Me.phy_address = New System.Windows.Forms.MaskedTextBox()
        Me.mask_address = New System.Windows.Forms.MaskedTextBox()
        Me.gate_address = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("黑体", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(192, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "TCP/IP通信参数设置"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.result)
        Me.GroupBox1.Controls.Add(Me.port_address)
        Me.GroupBox1.Controls.Add(Me.ip_address)
        Me.GroupBox1.Controls.Add(Me.phy_address)
        Me.GroupBox1.Controls.Add(Me.mask_address)
        Me.GroupBox1.Controls.Add(Me.gate_address)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox1.Location = New System.Drawing.Point(52, 62)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(454, 269)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " TCP/IP通信参数  "
        '
        'result
        '
        Me.result.AutoSize = True
        Me.result.Location = New System.Drawing.Point(49, 236)
        Me.result.Name = "result"
        Me.result.Size = New System.Drawing.Size(0, 14)
        Me.result.TabIndex = 10
        '
        'port_address
        '
        Me.port_address.Location = New System.Drawing.Point(144, 195)
        Me.port_address.Name = "port_address"
        Me.port_address.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.port_address.Size = New System.Drawing.Size(116, 23)
        Me.port_address.TabIndex = 9
        '
        'ip_address
        '
        Me.ip_address.Location = New System.Drawing.Point(144, 154)
        Me.ip_address.Name = "ip_address"
        Me.ip_address.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ip_address.Size = New System.Drawing.Size(174, 23)
        Me.ip_address.TabIndex = 8
        '
        'phy_address
        '
        Me.phy_address.Location = New System.Drawing.Point(144, 111)
        Me.phy_address.Name = "phy_address"
        Me.phy_address.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.phy_address.Size = New System.Drawing.Size(176, 23)
        Me.phy_address.TabIndex = 7
        '
        'mask_address
        '
        Me.mask_address.Location = New System.Drawing.Point(145, 72)
        Me.mask_address.Name = "mask_address"
        Me.mask_address.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.mask_address.Size = New System.Drawing.Size(178, 23)
        Me.mask_address.TabIndex = 6
        '
        'gate_address
        '
        Me.gate_address.Location = New System.Drawing.Point(145, 33)
        Me.gate_address.Name = "gate_address"
        Me.gate_address.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.gate_address.Size = New System.Drawing.Size(176, 23)
        Me.gate_address.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(49, 195)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "端口号："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(49, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 14)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "IP地址："
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(49, 111)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 14)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "物理地址："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(49, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 14)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "掩码参数："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(49, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "网关参数："
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(90, 352)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 36)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "读取参数 "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.Location = New System.Drawing.Point(227, 352)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 35)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "写入参数"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("楷体", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.Location = New System.Drawing.Point(369, 352)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 32)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "退    出 "
        Me.Button3.UseVisualStyleBackColor = True
        '
        'yset_ip_address
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(566, 421)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Name = "yset_ip_address"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TCP/IP参数设置"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents port_address As MaskedTextBox
    Friend WithEvents ip_address As MaskedTextBox
    Friend WithEvents phy_address As MaskedTextBox
    Friend WithEvents mask_address As MaskedTextBox
    Friend WithEvents gate_address As MaskedTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents result As Label
End Class
