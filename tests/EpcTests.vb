''' <summary>The EPC tag windows, opened through EPC_TAG_APP, and the EPC loop.</summary>
Public Class EpcTests
    ''' <summary>
    ''' Links, opens the EPC application window through Set_Tag_A and its query window through
    ''' Command1, and returns the query window.
    ''' </summary>
    Private Function Query() As EPC_TAG_Query
        Linked().Set_Tag_A.PerformClick()
        Forms.EPC_TAG_APP.Command1.PerformClick()
        Return Forms.EPC_TAG_Query
    End Function

    <Fact>
    Public Sub Query_lists_the_tags_in_batches()
        Run(Sub()
                Dim window = Query()
                ' Reading before Query_Start fails, as no query has run yet.
                window.Query_Read.PerformClick()
                Assert.Equal(" 读标签轮询数据失败！ ", window.result.Text)
                window.Query_Start.PerformClick()
                Assert.Equal(" 启动轮询成功！ ", window.result.Text)
                ' Three tags are found. A batch of 2 comes first, and the "continue" flag then
                ' sends the one left.
                window.read_len.Text = "2"
                window.Query_Read.PerformClick()
                Assert.Equal(" |共有标签数量=3|本次传送数量=2||0C    90 91 92 93 94 95 96 97 98 99 9A 9B |0C    9B 9C 9D 9E 9F A0 A1 A2 A3 A4 A5 A6 ", Items(window.Query_list))
                window.read_flag.Text = "2--继续读"
                window.Query_Read.PerformClick()
                Assert.Equal(" |共有标签数量=3|本次传送数量=1||0C    A6 A7 A8 A9 AA AB AC AD AE AF B0 B1 ", Items(window.Query_list))
                window.read_flag.Text = "0--从头读"
                ' Reading from the start with room for 10 sends all three tags. That gives four
                ' lines ahead of the tags, as the batches above show, plus one line per tag: 4 + 3
                ' = 7.
                window.read_len.Text = "10"
                window.Query_Read.PerformClick()
                Assert.Equal(7, window.Query_list.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub Block_write_to_the_epc_bank_shows_in_the_query()
        Run(Sub()
                Dim window = Query()
                Forms.EPC_TAG_APP.Command3.PerformClick()
                Dim write = Forms.EPC_TAG_Write_Block
                ' Choosing the EPC bank fills Write_Start with 2 by itself.
                write.Write_Bank.Text = "1--EPC"
                Assert.Equal("2", write.Write_Start.Text)
                write.Write_Data.Text = "ABCD"
                write.Command1.PerformClick()
                Assert.Equal(" 块写标签数据成功！ ", Items(write.Result))
                window.Query_Start.PerformClick()
                window.Query_Read.PerformClick()
                ' Item 4 is the first tag's line, and ABCD has replaced its first two code bytes,
                ' 90 91.
                Assert.Equal("0C    AB CD 92 93 94 95 96 97 98 99 9A 9B ", window.Query_list.Items(4))
                ' A start of 7F is refused with error code 3, where a start of 2 worked.
                write.Write_Start.Text = "7F"
                write.Command1.PerformClick()
                Assert.Contains(" 块写标签数据失败！ 错误代码=3", Items(write.Result))
            End Sub)
    End Sub

    <Fact>
    Public Sub Write_locked_user_bank_refuses_a_block_write()
        Run(Sub()
                Query()
                Forms.EPC_TAG_APP.Command3.PerformClick()
                Dim write = Forms.EPC_TAG_Write_Block
                write.Write_Data.Text = "1234"
                write.Command1.PerformClick()
                Assert.Equal(" 块写标签数据成功！ ", Items(write.Result))
                Forms.EPC_TAG_APP.Command2.PerformClick()
                Dim lock = Forms.EPC_TAG_Lock
                ' Locking writes to the user bank with its password makes the same block write
                ' that passed above fail with error code 4.
                lock.User_Write_Flag.Checked = True
                lock.User_Write_Pwd.Checked = True
                lock.Command1.PerformClick()
                Assert.Equal(" 锁定标签成功！ ", lock.result.Text)
                write.Command1.PerformClick()
                Assert.Contains(" 块写标签数据失败！ 错误代码=4", Items(write.Result))
                ' The lock window uses RFID08's number, so 05 makes the lock fail.
                Forms.RFID08.pc_id.Text = "05"
                lock.Command1.PerformClick()
                Assert.Equal(" 锁定标签失败！", lock.result.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Loop_writes_each_pass_until_the_second_click()
        Run(Sub()
                Linked().EPC_Cycle_Read.PerformClick()
                Dim window = Forms.EPC_TAG_Loop_Read
                ' With write_enable set, RunLoop starts the loop with Command1 and stops it with
                ' the second click. Afterwards Command1 shows its idle caption again and Command2
                ' is enabled.
                window.write_enable.Checked = True
                Assert.Equal("断   开|False", RunLoop(window.Command1, window.Command2))
                Assert.Equal("测   试", window.Command1.Text)
                Assert.True(window.Command2.Enabled)
                ' Reading the tag directly through EPC_Read_TAG shows what the loop wrote: a first
                ' reply byte of 2, then 55 55.
                Dim request() As Byte = {3, 0, 0, 1}, reply(8) As Byte
                Assert.Equal(0, EPC_Read_TAG(&HFF, request(0), reply(0)))
                Assert.Equal(New Byte() {2, &H55, &H55}, reply.Take(3).ToArray())
            End Sub)
    End Sub
End Class
