''' <summary>The reader's own settings: set_Device_a and the windows it and RFID08 open.</summary>
Public Class DeviceTests
    ''' <summary>
    ''' Reaches set_Device_a the way a user does, through RFID08's Set_para button, and returns that
    ''' window.
    ''' </summary>
    Private Function Device() As set_Device_a
        Forms.RFID08.Set_para.PerformClick()
        Return Forms.set_Device_a
    End Function

    <Fact>
    Public Sub Device_info_and_number_are_read_from_the_reader()
        Run(Sub()
                Dim main = Linked()
                Dim window = Device()
                window.Read_Device_Info.PerformClick()
                Assert.Contains("读写器设备厂商信息= RFID08 UHF READER V1.0", Items(window.List1))
                ' A number read back from the reader goes into pc_id of both this window and
                ' RFID08. It is shown as "1", not in the "01" form typed elsewhere.
                window.Read_Device_No.PerformClick()
                Assert.Contains(" 模块编号=1", Items(window.List1))
                Assert.Equal("1", window.pc_id.Text)
                Assert.Equal("1", main.pc_id.Text)
                ' With 05 in pc_id the next read goes to a number the reader does not answer to,
                ' so it fails.
                window.pc_id.Text = "05"
                window.Read_Device_Info.PerformClick()
                Assert.Contains("读设备厂商信息失败", Items(window.List1))
            End Sub)
    End Sub

    <Fact>
    Public Sub A_written_number_answers_and_the_old_one_fails_until_the_factory_restore()
        Run(Sub()
                Dim main = Linked()
                main.pc_id.Text = "01"
                Dim window = Device()
                Dim dialog = Forms.WriteNo
                Dim said As String = Nothing
                ' Set_Device_No's click does not return while WriteNo is open. The handler
                ' therefore fills, writes and closes the dialog from Shown, and said carries the
                ' result text out after the dialog has gone.
                AddHandler dialog.Shown, Sub()
                                             dialog.New_No.Text = "5"
                                             dialog.Write_a.PerformClick()
                                             said = dialog.Result.Text
                                             dialog.exit_a.PerformClick()
                                         End Sub
                window.Set_Device_No.PerformClick()
                Assert.Equal(" 写设备号成功！ ", said)
                ' After the write the reader answers to 5: a read with 05 succeeds and a lamp
                ' command with 01 fails.
                window.pc_id.Text = "05"
                window.Read_Device_No.PerformClick()
                Assert.Contains(" 模块编号=5", Items(window.List1))
                window.pc_id.Text = "01"
                window.Lamp_Control.PerformClick()
                Assert.Contains("驱动LED和蜂鸣器失败", Items(window.List1))
                window.pc_id.Text = "05"
                window.Device_Reset.PerformClick()
                Assert.Contains("机器复位成功", Items(window.List1))
                ' The factory restore puts the number back to 1, as the two link attempts show: 05
                ' fails and 01 links again.
                window.Restore_Factory.PerformClick()
                Assert.Contains("机器恢复出厂初始参数成功", Items(window.List1))
                main.linka.PerformClick()
                Assert.Contains("设备联接不成功", Items(main.List1))
                main.pc_id.Text = "01"
                main.linka.PerformClick()
                Assert.Contains("设备联接成功", Items(main.List1))
            End Sub)
    End Sub

    <Fact>
    Public Sub A_new_baud_rate_needs_a_new_link()
        Run(Sub()
                Dim main = Linked()
                Dim window = Device()
                ' Text that is not a number fails the baud rate write, and the link stays as it
                ' was.
                window.BaudRate.Text = "abc"
                window.Set_BaudRate_A.PerformClick()
                Assert.Contains(" 设置波特率失败！", Items(window.List1))
                window.BaudRate.Text = "19200"
                window.Set_BaudRate_A.PerformClick()
                Assert.Contains("读置波特率成功", Items(window.List1))
                ' The reader now runs at 19200, so relinking at the main window's own rate fails
                ' until its BaudRate is changed to match.
                main.linka.PerformClick()
                Assert.Contains("设备联接不成功", Items(main.List1))
                main.BaudRate.Text = "19200"
                main.linka.PerformClick()
                Assert.Contains("设备联接成功", Items(main.List1))
            End Sub)
    End Sub

    <Fact>
    Public Sub Tcp_settings_read_back_what_was_written()
        Run(Sub()
                Dim main = Linked()
                ' The address window opens from the device window's TCP_Set button, and Button1
                ' reads it. This first read shows the values the reader starts with.
                Device().TCP_Set.PerformClick()
                Dim window = Forms.yset_ip_address
                window.Button1.PerformClick()
                Assert.Equal(" 读读写器IP地址参数成功！", window.result.Text)
                Assert.Equal("127.000.000.001", window.ip_address.Text)
                Assert.Equal("4001", window.port_address.Text)
                Assert.Equal("255.000.000.000", window.mask_address.Text)
                ' All five fields are changed before Button2 writes them together.
                window.gate_address.Text = "127.000.000.254"
                window.phy_address.Text = "0A.1B.2C.3D.4E.5F"
                window.ip_address.Text = "127.000.000.002"
                window.port_address.Text = "4002"
                window.mask_address.Text = "255.255.255.256"
                window.Button2.PerformClick()
                Assert.Equal(" 设置读写器IP地址参数成功！ ", window.result.Text)
                ' The window is closed and opened again, so the second read fills a fresh window.
                ' The values checked below therefore come from the reader, not from text left in
                ' the fields.
                window.Close()
                Device().TCP_Set.PerformClick()
                window = Forms.yset_ip_address
                window.Button1.PerformClick()
                Assert.Equal("127.000.000.002", window.ip_address.Text)
                Assert.Equal("0A.1B.2C.3D.4E.5F", window.phy_address.Text)
                Assert.Equal("127.000.000.254", window.gate_address.Text)
                Assert.Equal("4002", window.port_address.Text)
                ' The address window takes its device number from RFID08's pc_id, so changing it
                ' there makes the read fail.
                main.pc_id.Text = "05"
                window.Button1.PerformClick()
                Assert.Equal(" 读读写器IP地址参数失败！", window.result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Tcp_link_needs_the_readers_address_and_port()
        Run(Sub()
                Dim main = Linked()
                ' The serial link is dropped first, and TCP_Link then opens y_tcp_connect.
                main.Unlinka.PerformClick()
                main.TCP_Link.PerformClick()
                Dim window = Forms.y_tcp_connect
                window.ip_address.Text = "127.000.000.001"
                window.port_address.Text = "4002"
                ' At the same address only port 4001, the one the reader reported, links; 4002
                ' does not.
                window.Button1.PerformClick()
                Assert.Equal(" 设备联接不成功！", window.result.Text)
                window.port_address.Text = "4001"
                window.Button1.PerformClick()
                Assert.Equal(" 设备联接成功！", window.result.Text)
                ' A TCP link turns on the same reader commands as a serial one, so the lamp can be
                ' driven at once.
                Assert.True(main.lampa.Enabled)
                main.lampa.PerformClick()
                Assert.Contains("驱动LED和蜂鸣器成功", Items(main.List1))
            End Sub)
    End Sub

    <Fact>
    Public Sub Work_parameters_read_back_what_was_written()
        Run(Sub()
                Dim main = Linked()
                main.Set_Device.PerformClick()
                Dim window = Forms.Set_Device_Work
                ' Eight bytes are written as sixteen hex digits. The field is emptied before the
                ' read, so the digits that come back are the reader's.
                window.Work_Data.Text = "0102030405060708"
                window.Write_a.PerformClick()
                Assert.Equal(" 写参数数据成功！ ", window.Result.Text)
                window.Work_Data.Text = ""
                window.Read_a.PerformClick()
                Assert.Equal(" 读参数数据成功！ ", window.Result.Text)
                Assert.Equal("0102030405060708", window.Work_Data.Text)
                ' Changing the number on RFID08 makes the still-open window fail, as it uses that
                ' number for each call.
                main.pc_id.Text = "05"
                window.Read_a.PerformClick()
                Assert.Equal(" 读参数数据失败！", window.Result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Each_region_keeps_its_own_channel_mask()
        Run(Sub()
                Dim main = Linked()
                main.Set_Device.PerformClick()
                Forms.Set_Device_Work.CH_Set.PerformClick()
                Dim window = Forms.set_CH_Active_a
                ' Each region keeps its own mask: FCC is written here, and the national region
                ' read next still holds its own value.
                window.National.Text = "2-FCC 902MHz"
                window.CH_Data.Text = "0F"
                window.Write_a.PerformClick()
                Assert.Equal(" 写参数数据成功！ ", window.Result.Text)
                window.CH_Data.Text = ""
                window.Read_a.PerformClick()
                ' Two hex digits written come back as eight bytes: 0F followed by seven FF bytes,
                ' sixteen digits in all.
                Assert.Equal("0FFFFFFFFFFFFFFF", window.CH_Data.Text)
                window.National.Text = "0-国标920MHz"
                window.Read_a.PerformClick()
                Assert.Equal("FFFFFFFFFFFFFFFF", window.CH_Data.Text)
                ' The mask field takes hex digits only, and a lower-case e passes.
                Assert.True(Accepts(window.CH_Data, "e"c))
                Assert.False(Accepts(window.CH_Data, "g"c))
                ' Unlinking on RFID08 makes the next read from the still-open window fail.
                main.Unlinka.PerformClick()
                window.Read_a.PerformClick()
                Assert.Equal(" 读参数数据失败！", window.Result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Door_reader_parameters_read_back_with_each_output_format()
        Run(Sub()
                Dim main = Linked()
                main.Menjin.PerformClick()
                Dim window = Forms.Set_Menjin
                ' Every format the list offers is written and read back in turn. reader_enable,
                ' Read_Bank and outputformat are cleared before each read, so each pass shows the
                ' reader's stored values.
                For Each format As String In window.outputformat.Items.Cast(Of String)().ToList()
                    window.reader_enable.Checked = True
                    window.Read_Bank.Text = "3"
                    window.address.Text = "2"
                    window.Read_len.Text = "6"
                    window.outputformat.Text = format
                    window.ywrite.PerformClick()
                    Assert.Equal(" 写门禁读卡头参数成功！ ", window.result.Text)
                    window.reader_enable.Checked = False
                    window.Read_Bank.Text = ""
                    window.outputformat.Text = ""
                    window.Yread.PerformClick()
                    Assert.Equal(" 读门禁读卡头参数成功！ ", window.result.Text)
                    Assert.True(window.reader_enable.Checked)
                    Assert.Equal("3", window.Read_Bank.Text)
                    Assert.Equal("6", window.Read_len.Text)
                    Assert.Equal(format, window.outputformat.Text)
                Next
                ' A wrong device number on RFID08 makes the door reader read fail too.
                main.pc_id.Text = "05"
                window.Yread.PerformClick()
                Assert.Equal(" 读门禁读卡头参数失败！", window.result.Text)
            End Sub)
    End Sub
End Class
