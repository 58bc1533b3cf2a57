''' <summary>The GB/T 29768 tag windows, opened through GB_TAG_APP, and the GB loop.</summary>
Public Class GbTests
    Private Function App() As GB_TAG_APP
        Linked().Set_GB.PerformClick()
        Return Forms.GB_TAG_APP
    End Function

    ''' <summary>
    ''' Opens GB_TAG_Read and reads once with whatever options the window holds, so a test can set
    ''' options on it first and call this again.
    ''' </summary>
    Private Function Read() As GB_TAG_Read
        Forms.GB_TAG_APP.Command3.PerformClick()
        Forms.GB_TAG_Read.Command1.PerformClick()
        Return Forms.GB_TAG_Read
    End Function

    ''' <summary>
    ''' The result text is cleared before each check, so text left from an earlier check cannot pass
    ''' the assertion.
    ''' </summary>
    Private Function Access() As String
        Forms.GB_TAG_APP.Command6.PerformClick()
        Forms.GB_TAG_Access_Key.Result.Text = ""
        Forms.GB_TAG_Access_Key.Command1.PerformClick()
        Return Forms.GB_TAG_Access_Key.Result.Text
    End Function

    <Fact>
    Public Sub Query_lists_the_tags_in_batches()
        Run(Sub()
                App().Command1.PerformClick()
                Dim window = Forms.GB_TAG_Query
                window.Query_Start.PerformClick()
                window.read_len.Text = "2"
                ' Three tags are found. A batch of 2 comes first, then 1 with the "continue" flag,
                ' then none, and the empty batch lists only the counts.
                window.Query_Read.PerformClick()
                Assert.Equal("共有标签数量=3|本次传送数量=2||数据长度 + 安全字 + 编码区 |0A   00 01 30 31 32 33 34 35 36 37|0A   01 02 3B 3C 3D 3E 3F 40 41 42", Items(window.Query_list))
                window.read_flag.Text = "2--继续读"
                window.Query_Read.PerformClick()
                Assert.Equal("共有标签数量=3|本次传送数量=1||数据长度 + 安全字 + 编码区 |0A   02 03 46 47 48 49 4A 4B 4C 4D", Items(window.Query_list))
                window.Query_Read.PerformClick()
                Assert.Equal(" |共有标签数量=3|本次传送数量=0", Items(window.Query_list))
                ' The query window uses RFID08's number, so 05 makes the start fail.
                Forms.RFID08.pc_id.Text = "05"
                window.Query_Start.PerformClick()
                Assert.Equal(" 启动轮询失败！ ", window.result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Wake_selects_the_tag_whose_code_matches_and_read_shows_its_words()
        Run(Sub()
                App().Command2.PerformClick()
                Dim wake = Forms.GB_TAG_Wake
                ' Matching 8 bits of the code against FF fails, as no tag's code starts with FF.
                ' 3B then wakes the tag whose code starts 3B 3C, the second of the three in the
                ' query.
                wake.M_Code.Checked = True
                wake.Wake_Len.Text = "8"
                wake.Wake_Mask.Text = "FF"
                wake.Command1.PerformClick()
                Assert.Equal(" 唤醒标签失败！", wake.result.Text)
                wake.Wake_Mask.Text = "3B"
                wake.Command1.PerformClick()
                Assert.Equal(" 唤醒标签成功, 编码区= 3B   3C 3D 3E 3F 40 41 42", wake.result.Text)
                Dim window = Forms.GB_TAG_APP
                window.Command3.PerformClick()
                Dim reader = Forms.GB_TAG_Read
                ' The TID read that follows answers from the woken tag. Waking the tag whose code
                ' starts 46 changes the TID that comes back.
                reader.M_Tid.Checked = True
                reader.Command1.PerformClick()
                Assert.Equal(" E0 12 23 34 45 56 67 78 89 9A AB BC", reader.List1.Items(1))
                wake.Wake_Mask.Text = "46"
                wake.Command1.PerformClick()
                reader.Command1.PerformClick()
                ' The list keeps earlier lines, so the second read's data sits at item 3, after
                ' the first read's at item 1.
                Assert.Equal(" E0 13 24 35 46 57 68 79 8A 9B AC BD", reader.List1.Items(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub Access_key_follows_the_passwords_that_edit_and_set_key_give()
        Run(Sub()
                App()
                Assert.Equal(" 密码校验成功！ ", Access())
                Forms.GB_TAG_APP.Command7.PerformClick()
                Dim edit = Forms.GB_TAG_Edit_Pwd
                edit.Read_Pwd.Text = "11223344"
                edit.Write_Pwd.Text = "55667788"
                ' Writing new read and write passwords makes the check fail, as the access window
                ' still holds the old ones. Set_Key then gives it the new pair, and the check
                ' passes again.
                edit.Command1.PerformClick()
                Assert.Equal(" 写标签数据成功！ ", Items(edit.result))
                Assert.Equal(" 密码校验失败！ ", Access())
                Forms.GB_TAG_APP.Command5.PerformClick()
                Dim key = Forms.GB_TAG_Set_Key
                key.Read_Pwd.Text = "11223344"
                key.Write_Pwd.Text = "55667788"
                key.Command2.PerformClick()
                Assert.Equal(" 密码设置成功！ ", key.Result_a.Text)
                Assert.Equal(" 密码校验成功！ ", Access())
                ' Choosing the write password, and then the second user area, still passes with
                ' the passwords Set_Key gave.
                Forms.GB_TAG_Access_Key.Write_Pwd.Checked = True
                Assert.Equal(" 密码校验成功！ ", Access())
                Forms.GB_TAG_Access_Key.M_User2.Checked = True
                Assert.Equal(" 密码校验成功！ ", Access())
                Forms.RFID08.pc_id.Text = "05"
                key.Command2.PerformClick()
                Assert.Equal(" 密码设置失败！ ", key.Result_a.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Unreadable_lock_makes_a_read_fail_with_its_code()
        Run(Sub()
                App()
                Assert.Equal(" 读标签数据成功！ ", Read().result.Text)
                Forms.GB_TAG_APP.Command4.PerformClick()
                Dim lock = Forms.GB_TAG_Lock
                ' Action_3 locks the default area against reading. The read then fails with error
                ' code 4, while the second user area stays readable.
                lock.Action_3.Checked = True
                lock.Command1.PerformClick()
                Assert.Equal(" 锁定标签成功！ ", lock.result.Text)
                Assert.Equal(" 读标签数据失败！错误代码=4", Read().result.Text)
                Forms.GB_TAG_Read.M_User2.Checked = True
                Assert.Equal(" 读标签数据成功！ ", Read().result.Text)
                ' The data line of a read with length 70 holds 224 bytes. Each byte is shown as a
                ' space and two hex digits, so the line is 224 × 3 characters.
                Forms.GB_TAG_Read.Read_Len.Text = "70"
                Assert.Equal(" 读标签数据成功！ ", Read().result.Text)
                Assert.Equal(224 * 3, Forms.GB_TAG_Read.List1.Items(5).ToString().Length)
                ' With 05 on RFID08 the lock fails.
                Forms.RFID08.pc_id.Text = "05"
                lock.Command1.PerformClick()
                Assert.Equal(" 锁定标签失败！", lock.result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Loop_writes_5555_at_word_4_of_user_area_1()
        Run(Sub()
                Dim main = Linked()
                main.GB_Cycle_Read.PerformClick()
                Dim window = Forms.GB_TAG_Loop_Read
                ' Both read and write are turned on for the loop. Afterwards the read window,
                ' reached again through Set_GB, shows 55 55 at the start of its first data line.
                window.read_enable.Checked = True
                window.write_enable.Checked = True
                Assert.Equal("断   开|False", RunLoop(window.Command1, window.Command2))
                Assert.Equal("测   试", window.Command1.Text)
                Assert.True(window.Command2.Enabled)
                main.Set_GB.PerformClick()
                Assert.Equal(" 55 55 00 00 00 00 00 00 00 00 00 00 00 00 00 00", Read().List1.Items(1))
            End Sub)
    End Sub
End Class
