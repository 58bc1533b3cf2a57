''' <summary>RFID08's own buttons.</summary>
Public Class MainWindowTests
    <Fact>
    Public Sub Link_succeeds_at_the_readers_rate_only()
        Run(Sub()
                ' The link succeeds at the main window's first rate. Relinking at 19200 fails and
                ' turns the reader commands off again.
                Dim main = Linked()
                Assert.Equal(" | 设备联接成功！", Items(main.List1))
                main.BaudRate.Text = "19200"
                main.linka.PerformClick()
                Assert.Equal(" | 设备联接不成功！", Items(main.List1))
                Assert.False(main.Reseta.Enabled)
                Assert.False(main.Set_GB.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Lamp_and_reset_answer_the_linked_reader_only()
        Run(Sub()
                ' Lamp and reset succeed for the linked number 1 and fail once pc_id says 05.
                Dim main = Linked()
                main.lampa.PerformClick()
                Assert.Contains("驱动LED和蜂鸣器成功", Items(main.List1))
                main.Reseta.PerformClick()
                Assert.Contains("机器复位成功", Items(main.List1))
                main.pc_id.Text = "05"
                main.lampa.PerformClick()
                Assert.Contains("驱动LED和蜂鸣器失败", Items(main.List1))
                main.Reseta.PerformClick()
                Assert.Contains("机器复位失败", Items(main.List1))
            End Sub)
    End Sub

    <Fact>
    Public Sub Lamp_and_unlink_fail_before_a_link()
        Run(Sub()
                ' Without a link, both the lamp and the unlink fail. After a link the unlink
                ' succeeds, turning the commands off but leaving TCP_Link on.
                Dim main = Opened()
                main.lampa.PerformClick()
                Assert.Contains("驱动LED和蜂鸣器失败", Items(main.List1))
                main.Unlinka.PerformClick()
                Assert.Equal(" | 断开联接失败！", Items(main.List1))
                main.linka.PerformClick()
                main.Unlinka.PerformClick()
                Assert.Equal(" | 断开联接成功！", Items(main.List1))
                Assert.False(main.lampa.Enabled)
                Assert.True(main.TCP_Link.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Exit_unlinks_and_closes_and_clear_empties_the_list()
        Run(Sub()
                Dim main = Linked()
                main.clear.PerformClick()
                Assert.Equal(0, main.List1.Items.Count)
                ' Exit unlinks and disposes the window, so a later UnLinkCom returns a nonzero
                ' failure code.
                main.exita.PerformClick()
                Assert.True(main.IsDisposed)
                Assert.NotEqual(0, UnLinkCom())
            End Sub)
    End Sub

    <Fact>
    Public Sub Reader_number_takes_hex_digits_and_backspace_only()
        Run(Sub()
                Dim main = Opened()
                ' The number field takes hex digits of either case and backspace, ChrW(8). It
                ' refuses other letters and spaces.
                Assert.True(Accepts(main.pc_id, "a"c))
                Assert.True(Accepts(main.pc_id, "F"c))
                Assert.True(Accepts(main.pc_id, "9"c))
                Assert.True(Accepts(main.pc_id, ChrW(8)))
                Assert.False(Accepts(main.pc_id, "g"c))
                Assert.False(Accepts(main.pc_id, " "c))
            End Sub)
    End Sub
End Class
