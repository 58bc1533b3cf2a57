''' <summary>The GB Fudan commands, the PSAM cards and the FM151M chip.</summary>
Public Class SecurityTests
    ''' <summary>
    ''' Links, opens the GB application window, then opens its Fudan window through Command8, and
    ''' returns that window.
    ''' </summary>
    Private Function Fudan() As GB_TAG_FD_APP
        Linked().Set_GB.PerformClick()
        Forms.GB_TAG_APP.Command8.PerformClick()
        Return Forms.GB_TAG_FD_APP
    End Function

    <Fact>
    Public Sub Security_parameters_read_back_with_the_tid()
        Run(Sub()
                Dim window = Fudan()
                ' Command10 writes six bytes of security parameters, and Command1 reads them back
                ' together with the tag's TID.
                window.Write_SecPara.Text = "A1A2A3A4A5A6"
                window.Command10.PerformClick()
                Assert.Equal(" 写安全参数成功！ ", Items(window.result))
                window.Command1.PerformClick()
                Assert.Equal(" 读标签安全参数成功！ ", Items(window.result))
                Assert.Equal("A1A2A3A4A5A6", window.Read_SecPara.Text)
                Assert.Equal("E0112233445566778899AABB", window.TID.Text)
                ' With 05 on RFID08 the read fails.
                Forms.RFID08.pc_id.Text = "05"
                window.Command1.PerformClick()
                Assert.Equal(" 读标签安全参数失败！", Items(window.result))
            End Sub)
    End Sub

    <Fact>
    Public Sub Security_password_updates_after_a_check_until_it_is_locked()
        Run(Sub()
                Dim window = Fudan()
                ' A wrong password fails the check, and an update fails while no check has passed.
                window.Access_Pwd.Text = "11111111"
                window.Command3.PerformClick()
                Assert.Equal(" 安全口令校验失败！ ", Items(window.result))
                window.Pwd_Write.Text = "12345678"
                window.Command5.PerformClick()
                Assert.Equal(" 写安全参数失败！ ", Items(window.result))
                ' 00000000 passes the check, which lets the update to 12345678 through. The old
                ' password then fails and the new one passes.
                window.Access_Pwd.Text = "00000000"
                window.Command3.PerformClick()
                Assert.Equal(" 安全口令校验成功！ ", Items(window.result))
                window.Command5.PerformClick()
                Assert.Equal(" 安全口令更新成功！ ", Items(window.result))
                window.Command3.PerformClick()
                Assert.Equal(" 安全口令校验失败！ ", Items(window.result))
                window.Access_Pwd.Text = "12345678"
                window.Command3.PerformClick()
                Assert.Equal(" 安全口令校验成功！ ", Items(window.result))
                ' Locking the password read-only stops further updates. The lock information then
                ' reads 01 followed by 38 zeros, 40 hex digits in all.
                window.Sec_Read_Only.Checked = True
                window.Command6.PerformClick()
                Assert.Equal(" 安全口令锁定成功！ ", Items(window.result))
                window.Command5.PerformClick()
                Assert.Equal(" 写安全参数失败！ ", Items(window.result))
                window.Command7.PerformClick()
                Assert.Equal(" 读标签锁定信息成功！ = 01" & New String("0"c, 38), Items(window.result))
            End Sub)
    End Sub

    <Fact>
    Public Sub Quick_init_mode_ends_once()
        Run(Sub()
                Dim window = Fudan()
                ' Leaving the quick initialization mode works once; the second try fails.
                window.Command8.PerformClick()
                Assert.Equal(" 退出标签快速初始化模式成功！ ", Items(window.result))
                window.Command8.PerformClick()
                Assert.Equal(" 退出标签快速初始化模式失败！ ", Items(window.result))
            End Sub)
    End Sub

    <Fact>
    Public Sub Dual_auth_passes_with_the_diversified_key_that_was_written()
        Run(Sub()
                Fudan().Command11.PerformClick()
                Dim key = Forms.GB_FD_Get_Diver_Key_A
                ' The key for file 2 is kept for comparison. The key for file 1 is 32 hex digits,
                ' 16 bytes, and differs from it.
                key.File_ID.Text = "2"
                key.Command1.PerformClick()
                Dim other = key.Auth_Pwd.Text
                key.File_ID.Text = "1"
                key.Command1.PerformClick()
                Assert.Equal(" 取分散密钥成功！ ", key.result.Text)
                Assert.Equal(32, key.Auth_Pwd.Text.Length)
                Assert.NotEqual(other, key.Auth_Pwd.Text)
                ' Command2 writes the file 1 key to the tag as its authentication password.
                key.Command2.PerformClick()
                Assert.Equal(" 写鉴别密码成功！ ", key.result.Text)
                Forms.GB_TAG_FD_APP.Command4.PerformClick()
                Dim auth = Forms.GB_TAG_Auth
                ' Authentication of file 1 fails until Diver_Enable is checked, as the tag holds
                ' the diversified key. File 2 then fails even with it checked.
                auth.Auth_ID.Text = "1"
                auth.Command1.PerformClick()
                Assert.Equal(" 双向鉴别失败！", auth.result.Text)
                auth.Diver_Enable.Checked = True
                auth.Command1.PerformClick()
                Assert.Equal(" 双向鉴别成功！ ", auth.result.Text)
                auth.Auth_ID.Text = "2"
                auth.Command1.PerformClick()
                Assert.Equal(" 双向鉴别失败！", auth.result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Psam_card_answers_while_powered()
        Run(Sub()
                Linked().PSAM_Command.PerformClick()
                Dim window = Forms.PSAM_APP
                ' Each button's result goes to List1 in order, and the lines are checked at the
                ' end. A warm reset before power on fails, and power on and warm reset give the
                ' ATR. The first send answers eight bytes and 90 00, 00CA000000 answers 6D 00, and
                ' after power off a command fails.
                window.Sam_No.Text = "2"
                window.Warm_Reset.PerformClick()
                window.Power_On.PerformClick()
                window.Warm_Reset.PerformClick()
                window.Send_a.PerformClick()
                window.Apdu_Data.Text = "00CA000000"
                window.Send_a.PerformClick()
                window.Power_Off.PerformClick()
                window.Send_a.PerformClick()
                Dim lines = window.List1.Items.Cast(Of String)().ToList()
                Assert.Equal(" PSAM卡热复位失败！", lines(0))
                Assert.Equal(" PSAM卡上电成功！ ATR= 3B 68 00 00 81 12 15 00 02", lines(1))
                Assert.Equal(" PSAM卡热复位成功！ ATR= 3B 68 00 00 81 12 15 00 02", lines(2))
                Assert.Matches("^ PSAM卡命令成功！ 响应=( [0-9A-F]{2}){8} 90 00$", lines(3))
                Assert.Equal(" PSAM卡命令成功！ 响应= 6D 00", lines(4))
                Assert.Equal(" PSAM卡下电成功！ ", lines(5))
                Assert.Equal(" PSAM卡命令失败！", lines(6))
            End Sub)
    End Sub

    <Fact>
    Public Sub Psam_card_is_issued_once()
        Run(Sub()
                Linked().Command1.PerformClick()
                Dim window = Forms.PSAM_FD_Issue_A
                ' Issuing the card with 0102 succeeds once; a second issue fails.
                window.Issue_Data.Text = "0102"
                window.Command1.PerformClick()
                Assert.Equal(" PSAM卡发行成功！ 响应= 90 00", window.result.Text)
                window.Command1.PerformClick()
                Assert.Equal(" PSAM卡发行失败！", window.result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Chip_gives_its_id_fresh_random_numbers_and_a_digest_of_the_input()
        Run(Sub()
                Linked().Command2.PerformClick()
                Dim window = Forms.FM151M_APP
                ' The ID is 8 bytes, and each random number is 8 bytes, with two calls giving
                ' different values. The digest is 32 bytes, 64 hex digits, and differs for inputs
                ' 00 and 01.
                window.Get_ID.PerformClick()
                window.Get_RN.PerformClick()
                window.Get_RN.PerformClick()
                window.Hash_Data.Text = "00"
                window.Hash_a.PerformClick()
                window.Hash_Data.Text = "01"
                window.Hash_a.PerformClick()
                Dim lines = window.List1.Items.Cast(Of String)().ToList()
                Assert.Matches("^ 读ID成功！ ID= [0-9A-F]{16}$", lines(0))
                Assert.Matches("^ 取随机数成功！ 随机数= [0-9A-F]{16}$", lines(1))
                Assert.NotEqual(lines(1), lines(2))
                Assert.Matches("^ 杂凑运算成功！ 杂凑值= [0-9A-F]{64}$", lines(3))
                Assert.NotEqual(lines(3), lines(4))
                ' With 05 on RFID08 the ID read fails, on the sixth line of the list.
                Forms.RFID08.pc_id.Text = "05"
                window.Get_ID.PerformClick()
                Assert.Equal(" 读ID失败！", window.List1.Items(5))
            End Sub)
    End Sub

    <Fact>
    Public Sub Decrypting_the_encryption_gives_the_data_back()
        Run(Sub()
                Linked().Command2.PerformClick()
                Forms.FM151M_APP.Cipher_a.PerformClick()
                Dim window = Forms.FM151M_Cipher_A
                ' 0123 is two bytes, so the key is refused with its length message and no output
                ' is written.
                window.key_word.Text = "0123"
                ' 256 bytes go as a 240-byte chunk and a 16-byte tail.
                Dim data = String.Concat(Enumerable.Range(0, 256).Select(Function(b) b.ToString("X2")))
                window.Input_Data.Text = data
                window.Command1.PerformClick()
                Assert.Equal(" 密钥长度不对，应为8个字节！", window.result_a.Text)
                Assert.Equal("", window.Result_Data.Text)
                ' A key of sixteen hex digits gives the eight bytes needed, and Init_data gives
                ' eight bytes more.
                window.key_word.Text = "0123456789ABCDEF"
                window.Init_data.Text = "1122334455667788"
                window.Command1.PerformClick()
                Assert.Equal(" Cipher 释放成功！ ", window.result_a.Text)
                Dim secret = window.Result_Data.Text
                Assert.NotEqual(window.Input_Data.Text, secret)
                ' With JIEMI checked, the same key and initial data turn the encrypted text back
                ' into the 256 input bytes.
                window.JIEMI.Checked = True
                window.Input_Data.Text = secret
                window.Command1.PerformClick()
                Assert.Equal(data, window.Result_Data.Text)
            End Sub)
    End Sub
End Class
