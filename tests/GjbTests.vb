''' <summary>The GJB tag windows, opened through GJB_TAG_APP, and the GJB loop.</summary>
Public Class GjbTests
    Private Function App() As GJB_TAG_APP
        Linked().Set_GJB.PerformClick()
        Return Forms.GJB_TAG_APP
    End Function

    ''' <summary>
    ''' Opens the query window, starts a query, reads one batch and returns the list as one string,
    ''' for the tests that check the tags' words.
    ''' </summary>
    Private Function Queried() As String
        Forms.GJB_TAG_APP.Command1.PerformClick()
        Dim window = Forms.GJB_TAG_Query
        window.Query_Start.PerformClick()
        window.Query_Read.PerformClick()
        Return Items(window.Query_list)
    End Function

    <Fact>
    Public Sub Query_lists_security_word_and_code_of_each_tag()
        Run(Sub()
                App()
                ' Each tag line shows a length of 0A, then a two-byte security word and an
                ' eight-byte code: 0A is 10 = 2 + 8.
                Assert.Equal(" |共有标签数量=3|本次传送数量=3||数据长度 + 安全字 + 编码区 ||" &
                             "0A   20 21 60 61 62 63 64 65 66 67|0A   21 22 6B 6C 6D 6E 6F 70 71 72|0A   22 23 76 77 78 79 7A 7B 7C 7D", Queried())
                Dim window = Forms.GJB_TAG_Query
                ' With batches of 1, the first read sends the first tag and "continue" sends the
                ' second. The "re-read" flag then sends the second tag again.
                window.read_len.Text = "1"
                window.Query_Read.PerformClick()
                window.read_flag.Text = "2--继续读"
                window.Query_Read.PerformClick()
                window.read_flag.Text = "1--重  读"
                window.Query_Read.PerformClick()
                ' Six lines come before the tag line, as the full list above shows, so item 6 is
                ' the one tag of the batch.
                Assert.Equal("0A   21 22 6B 6C 6D 6E 6F 70 71 72", window.Query_list.Items(6))
                Forms.RFID08.pc_id.Text = "05"
                window.Query_Read.PerformClick()
                Assert.Equal(" 读标签轮询数据失败！ ", window.result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Access_key_checks_every_password_type()
        Run(Sub()
                App().Command2.PerformClick()
                Dim window = Forms.GJB_TAG_Access_Key
                ' Each password type is checked in turn with the result cleared first, so every
                ' type must pass on its own.
                For Each type In {window.Read_Pwd, window.Write_Pwd, window.Lock_Pwd, window.Kill_Pwd}
                    type.Checked = True
                    window.Result.Text = ""
                    window.Command1.PerformClick()
                    Assert.Equal(" 密码校验成功！ ", window.Result.Text)
                Next
                Forms.RFID08.pc_id.Text = "05"
                window.Command1.PerformClick()
                Assert.Equal(" 密码校验失败！ ", window.Result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Erase_zeroes_the_words_and_a_write_lock_refuses_it()
        Run(Sub()
                App().Command4.PerformClick()
                Dim eraser = Forms.GJB_TAG_Write_Erase
                ' Erasing 2 words of the code zeroes four bytes: the first tag's 60 61 62 63
                ' become 00. Its security word 20 21 and the bytes 64 to 67 stay.
                eraser.M_Code.Checked = True
                eraser.Erase_Len.Text = "2"
                eraser.Command1.PerformClick()
                Assert.Equal(" 块擦除标签数据成功！ ", Items(eraser.Erase_result))
                Assert.Contains("0A   20 21 00 00 00 00 64 65 66 67", Queried())
                Forms.GJB_TAG_APP.Command3.PerformClick()
                Dim lock = Forms.GJB_TAG_Lock
                ' Action_1 locks the user area against writing, so erasing it then fails with
                ' error code 4.
                lock.Action_1.Checked = True
                lock.Command1.PerformClick()
                Assert.Equal(" 锁定标签成功！ ", lock.result.Text)
                eraser.M_User.Checked = True
                eraser.Command1.PerformClick()
                Assert.Contains(" 块擦除标签数据失败！ 错误代码=4", Items(eraser.Erase_result))
                ' Unlinking makes both this lock and the reads that follow fail.
                Forms.RFID08.Unlinka.PerformClick()
                lock.Command1.PerformClick()
                Assert.Equal(" 锁定标签失败！", lock.result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Auth_lists_the_security_parameters()
        Run(Sub()
                App().Command5.PerformClick()
                Dim window = Forms.GJB_TAG_Auth
                window.Command1.PerformClick()
                Assert.Equal(" 读标签安全参数成功！ ", window.a_result.Text)
                ' Six bytes of security parameters come back, 20 to 25.
                Assert.Equal("| 20 21 22 23 24 25", Items(window.result))
                Forms.RFID08.Unlinka.PerformClick()
                window.Command1.PerformClick()
                Assert.Equal(" 读标签安全参数失败！", window.a_result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Loop_writes_each_pass_until_the_second_click()
        Run(Sub()
                Linked().GJB_Cycle_Read.PerformClick()
                Dim window = Forms.GJB_TAG_Loop_Read
                window.write_enable.Checked = True
                Assert.Equal("断   开|False", RunLoop(window.Command1, window.Command2))
                Assert.True(window.Command2.Enabled)
                ' A direct GJB_Read_TAG call shows the loop's writes: 2, then 55 55, at the start
                ' of the reply.
                Dim request() As Byte = {3, 0, 4, 0, 1}, reply(8) As Byte
                Assert.Equal(0, GJB_Read_TAG(&HFF, request(0), reply(0)))
                Assert.Equal(New Byte() {2, &H55, &H55}, reply.Take(3).ToArray())
            End Sub)
    End Sub
End Class
