''' <summary>
''' Configures a serial-linked device. The user picks a COM port, a baud rate and a hex device
''' number, and each button calls one device routine (LinkCom, DeviceReset, ALARM, GetDeviceInfo,
''' ReadDeviceNo, DeviceRestore, Set_Baud_Rate, UnLinkCom). The result is reported as text lines in
''' List1. Every device call takes a device number parsed from the first two characters of pc_id,
''' and a returned status of 0 counts as success. Settings are copied from the RFID08 form on load,
''' and reading the device number writes it back to that form.
''' </summary>
Friend Class set_Device_a
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Holds the return code of the most recent device call; 0 means success in every handler.
	''' </summary>
	Dim status As Integer
	''' <summary>
	''' Set to 0 on load and to 7 by the lamp handler, which passes it to ALARM; it stays 7
	''' afterwards.
	''' </summary>
	Dim mode As Byte

    Private Sub clear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clear.Click
        List1.Items.Clear()
    End Sub

    Private Sub Command1_Click()
        ' Closes any open link first so the link is reopened with the current port and rate; this
        ' status is overwritten by the one lianjie stores.
        status = UnLinkCom()
        lianjie()
    End Sub


    Sub lianjie()
        Dim portNo As Integer
        ' Maps "COMn" to the zero-based index n-1 for n from 1 to 10 (e.g. "COM7" gives 6); any
        ' other text falls through to 0, the same as COM1.
        If (PORT.Text = "COM1") Then
            portNo = 0
        ElseIf (PORT.Text = "COM2") Then
            portNo = 1
        ElseIf (PORT.Text = "COM3") Then
            portNo = 2
        ElseIf (PORT.Text = "COM4") Then
            portNo = 3
        ElseIf (PORT.Text = "COM5") Then
            portNo = 4
        ElseIf (PORT.Text = "COM6") Then
            portNo = 5
        ElseIf (PORT.Text = "COM7") Then
            portNo = 6
        ElseIf (PORT.Text = "COM8") Then
            portNo = 7
        ElseIf (PORT.Text = "COM9") Then
            portNo = 8
        ElseIf (PORT.Text = "COM10") Then
            portNo = 9
        Else
            portNo = 0
        End If
        Dim baud1 As Integer
        ' CInt throws on non-numeric text, and this routine has no error handler, so the exception
        ' leaves the sub before any link attempt.
        baud1 = CInt(BaudRate.Text)

        ' Appends four spaces so that Mid(…, 1, 2) takes two characters even when one digit was
        ' typed; the spaces pile up on each call but only the first two characters are read.
        pc_id.Text = pc_id.Text + "    "
        Dim dev_no As Integer
        ' The "&H" prefix makes Val read hex: "1A" gives 26, and "5 " gives 5.
        dev_no = Val("&H" & Mid(pc_id.Text, 1, 2))
        List1.Items.Clear()
        status = LinkCom(dev_no, portNo, baud1)
        ' A successful link enables the seven device-command buttons; a failure disables them, so
        ' device commands cannot be issued until a link succeeds.
        If status = 0 Then
            Set_BaudRate_A.Enabled = True

            Lamp_Control.Enabled = True
            Read_Device_Info.Enabled = True
            Read_Device_No.Enabled = True
            Set_Device_No.Enabled = True
            Restore_Factory.Enabled = True
            Device_Reset.Enabled = True

            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 设备联接成功！")

        Else

            Set_BaudRate_A.Enabled = False

            Lamp_Control.Enabled = False
            Read_Device_Info.Enabled = False
            Read_Device_No.Enabled = False
            Set_Device_No.Enabled = False
            Restore_Factory.Enabled = False
            Device_Reset.Enabled = False

            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 设备联接不成功！")
        End If
    End Sub

    Private Sub Device_Reset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Device_Reset.Click
        pc_id.Text = pc_id.Text + "    "
        Dim dev_no As Integer
        dev_no = Val("&H" & Mid(pc_id.Text, 1, 2))
        status = DeviceReset(dev_no)
        If status = 0 Then
            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 机器复位成功！请等待机器重启后再作其他功能. ")
        Else
            ' Failure paths here and in the other handlers do not clear List1, so the failure
            ' message is appended below earlier output.
            List1.Items.Add("")
            List1.Items.Add(" 机器复位失败！")
        End If
    End Sub

    Private Sub EXIT_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EXIT_Renamed.Click
        ' Any error raised while closing the form is ignored.
        On Error Resume Next
        Me.Close()

    End Sub

    Private Sub set_Device_a_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Starts from the main form's device number, port and rate; the buttons are enabled
        ' without a link attempt.
        pc_id.Text = RFID08.pc_id.Text
        PORT.Items.Add("COM1")
        PORT.Items.Add("COM2")
        PORT.Items.Add("COM3")
        PORT.Items.Add("COM4")
        PORT.Items.Add("COM5")
        PORT.Items.Add("COM6")
        PORT.Items.Add("COM7")
        PORT.Items.Add("COM8")
        PORT.Items.Add("COM9")
        PORT.Items.Add("COM10")
        PORT.Text = RFID08.PORT.Text

        BaudRate.Items.Add("9600")
        BaudRate.Items.Add("19200")
        BaudRate.Items.Add("38400")
        BaudRate.Items.Add("57600")
        BaudRate.Items.Add("115200")
        BaudRate.Text = RFID08.BaudRate.Text

        Set_BaudRate_A.Enabled = True

        Lamp_Control.Enabled = True
        Read_Device_Info.Enabled = True
        Read_Device_No.Enabled = True
        Set_Device_No.Enabled = True
        Restore_Factory.Enabled = True
        Device_Reset.Enabled = True
        mode = 0
    End Sub

    Private Sub Lamp_Control_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Lamp_Control.Click
        ' Drives the LED and buzzer with lamp code 20, beep time 20 and beep count 3.
        mode = 7
        Dim lampcode As Integer
        lampcode = 20
        Dim BeepTi As Integer
        BeepTi = 20
        Dim BeepNo As Integer
        BeepNo = 3
        pc_id.Text = pc_id.Text + "    "
        Dim dev_no As Integer
        dev_no = Val("&H" & Mid(pc_id.Text, 1, 2))
        status = ALARM(dev_no, mode, lampcode, BeepTi, BeepNo)
        If status = 0 Then
            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 驱动LED和蜂鸣器成功！(请等动作完成后再作下一个操作) ")
        Else
            List1.Items.Add("")
            List1.Items.Add(" 驱动LED和蜂鸣器失败！")
        End If
    End Sub

    Private Sub pc_id_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles pc_id.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' Only 0–9, a–f, A–F and backspace (8) pass; any other key becomes Chr(0) and is marked
        ' handled, so the box accepts only hex digits.
        If (KeyAscii >= Asc("0") And KeyAscii <= Asc("9")) Then
        ElseIf (KeyAscii >= Asc("a") And KeyAscii <= Asc("f")) Then
        ElseIf (KeyAscii = 8) Then
        ElseIf (KeyAscii >= Asc("A") And KeyAscii <= Asc("F")) Then
        Else
            KeyAscii = 0
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Read_Device_Info_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Read_Device_Info.Click
        Dim infor As String
        Dim cnt As Byte
        ' Declares 31 bytes (indices 0 to 30); temp(0) is passed by reference so GetDeviceInfo can
        ' fill the array.
        Dim temp(30) As Byte
        pc_id.Text = pc_id.Text + "    "
        Dim dev_no As Integer
        dev_no = Val("&H" & Mid(pc_id.Text, 1, 2))

        status = GetDeviceInfo(dev_no, temp(0))
        If status = 0 Then
            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 读设备信息符成功！ ")
            infor = " "
            cnt = 0
            ' Converts bytes 0 to 21, 22 in all, one character each via Chr, after a leading
            ' space.
            Do While (cnt <= 21)
                infor = infor + Chr(temp(cnt))
                cnt = cnt + 1
            Loop
            List1.Items.Add("读写器设备厂商信息=" & infor)
        Else
            List1.Items.Add("")
            List1.Items.Add(" 读设备厂商信息失败！")
        End If
    End Sub

    Private Sub Read_Device_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Read_Device_No.Click
        Dim dev_no As Integer
        pc_id.Text = pc_id.Text + "    "
        dev_no = Val("&H" & Mid(pc_id.Text, 1, 2))
        Dim pc_NO As Byte


        Dim id As String

        status = ReadDeviceNo(dev_no, pc_NO)
        If status = 0 Then
            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 读模块编号成功！ ")
            ' Hex has no leading zero, so 5 shows as "5" and 26 as "1A"; the value is written to
            ' both forms so later commands address the module just read.
            id = Hex(pc_NO)
            List1.Items.Add(" 模块编号=" + id)
            pc_id.Text = id
            RFID08.pc_id.Text = id
        Else
            List1.Items.Add("")
            List1.Items.Add(" 读模块编号失败！")
        End If
    End Sub

    Private Sub Restore_Factory_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Restore_Factory.Click
        pc_id.Text = pc_id.Text + "    "
        Dim dev_no As Integer
        dev_no = Val("&H" & Mid(pc_id.Text, 1, 2))
        status = DeviceRestore(dev_no)
        If status = 0 Then
            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 机器恢复出厂初始参数成功！请等待机器重启后再作其他功能. ")
        Else
            List1.Items.Add("")
            List1.Items.Add(" 机器恢复出厂初始参数失败！")
        End If
    End Sub

    Private Sub Set_BaudRate_A_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Set_BaudRate_A.Click
        Dim i As Integer

        ' A non-numeric baud rate makes CDbl fail, and control jumps to hand, which appends the
        ' failure message.
        On Error GoTo hand

        pc_id.Text = pc_id.Text & "    "
        Dim dev_no As Integer
        dev_no = Val("&H" & Mid(pc_id.Text, 1, 2))

        ' Maps a rate to the device's code: 19200→0, 38400→1, 57600→2, 9600→3, 115200→4; any other
        ' number also gives 3, the 9600 code.
        If CDbl(BaudRate.Text) = 19200 Then
            i = 0
        ElseIf CDbl(BaudRate.Text) = 38400 Then
            i = 1
        ElseIf CDbl(BaudRate.Text) = 57600 Then
            i = 2
        ElseIf CDbl(BaudRate.Text) = 9600 Then
            i = 3
        ElseIf CDbl(BaudRate.Text) = 115200 Then
            i = 4
        Else
            i = 3
        End If

        status = Set_Baud_Rate(dev_no, i)
        If status = 0 Then
            List1.Items.Clear()
            List1.Items.Add(" ")
            ' After the change the port must be relinked at the new rate, as the message says.
            List1.Items.Add(" 读置波特率成功,请重新用新的波特率联接！ ")
        Else
            List1.Items.Add("")
            List1.Items.Add(" 设置波特率失败！")
        End If

        ' Stops the normal path from falling through into the hand label.
        Exit Sub
hand:
        List1.Items.Add(" 设置波特率失败！")

    End Sub

    Private Sub Unlink_Click()
        ' Clears List1 on both outcomes, unlike the other failure paths.
        status = UnLinkCom()
        If status = 0 Then
            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 断开联接成功！")
        Else
            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 断开联接失败！")
        End If
    End Sub

    Private Sub Set_Device_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Set_Device_No.Click
        ' Opens WriteNo modally; this form waits until that dialog closes.
        WriteNo.ShowDialog()
    End Sub


    Private Sub TCP_Set_Click(sender As Object, e As EventArgs) Handles TCP_Set.Click
        ' Shows the IP settings form modelessly, so both forms stay usable, and resets this form's
        ' cursor.
        yset_ip_address.Show()
        Me.Cursor = Cursors.Default
    End Sub
End Class
