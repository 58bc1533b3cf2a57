''' <summary>
''' Reads and writes a reader's active-channel mask for the region picked in National. Both buttons
''' take the reader number from the main window's pc_id text and the region code from the leading
''' digit of the National text. They store that code in byte 0 of a buffer and pass that byte to the
''' driver call. Bytes 1 to 8 hold the mask, which CH_Data shows as sixteen hex digits.
''' </summary>
Friend Class set_CH_Active_a
    Private Sub set_CH_Active_a_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        National.Items.Add("0-国标920MHz")
        National.Items.Add("1-国标840MHz")
        National.Items.Add("2-FCC 902MHz")
        National.Items.Add("3-ETSI 865MHz")
        National.Items.Add("4-JAPAN 952MHz")
        National.Text = "0-国标920MHz"
        CH_Data.Text = "FFFFFFFFFFFFFFFF"
    End Sub
    Private Sub CH_Data_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles CH_Data.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Only 0-9, a-f, A-F and backspace (8) pass; any other key becomes character 0 and is
            ' marked handled, so the box takes only hex digits.
            Case 48 To 57, 97 To 102, 8, 65 To 70
            Case Else
                KeyAscii = 0
        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub Set_Device_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        WriteNo.ShowDialog()
    End Sub
    Private Sub Read_a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_a.Click
        Dim status As Integer
        Dim CH_Active(8) As Byte
        Dim pc_id_text As String
        Dim dev_no As Integer, t As Byte
        Dim S, t1 As String
        pc_id_text = RFID08.pc_id.Text + "    "
        ' The reader number is the first two characters of the main window's pc_id text read as
        ' hex, so "0A" gives 10.
        dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
        ' Only the first character of the region text is used, so it must be a digit; "3-ETSI
        ' 865MHz" gives 3.
        CH_Active(0) = CByte(Mid(National.Text, 1, 1))
        status = Get_CH_Active(dev_no, CH_Active(0))
        If status = 0 Then
            S = ""
            t = 0
            Do Until t > 7
                ' Prefixing "00" and keeping the last two characters zero-pads each byte, so 10
                ' gives Hex "A" and then "0A".
                t1 = Mid("00" & Hex(CH_Active(t + 1)), Len("00" & Hex(CH_Active(t + 1))) - 1, 2)
                S = S & t1
                t = t + 1
            Loop
            CH_Data.Text = S
            Result.Text = " 读参数数据成功！ "
        Else
            Result.Text = " 读参数数据失败！"
        End If
    End Sub
    Private Sub exit_a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exit_a.Click
        ' Errors raised while closing are ignored.
        On Error Resume Next
        Me.Close()
    End Sub
    Private Sub Write_a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Write_a.Click
        Dim status As Integer
        Dim CH_Active(9) As Byte
        Dim hex_pair As String
        Dim pc_id_text As String
        Dim dev_no As Integer, t As Byte
        pc_id_text = RFID08.pc_id.Text + "    "
        dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
        CH_Active(0) = CByte(Mid(National.Text, 1, 1))
        t = 0
        Do Until t > 7
            ' Appending sixteen F's pads short input, so "12" sets byte 1 to 0x12 and bytes 2 to 8
            ' to 0xFF; characters after the sixteenth are never read.
            hex_pair = Mid(Trim(CH_Data.Text + "FFFFFFFFFFFFFFFF"), t * 2 + 1, 2)
            CH_Active(t + 1) = Val("&h" + hex_pair)
            t = t + 1
        Loop
        status = Set_CH_Active(dev_no, CH_Active(0))
        If status = 0 Then
            Result.Text = " 写参数数据成功！ "
        Else
            Result.Text = " 写标签数据失败！"
        End If
    End Sub
End Class
