' Controls EPC tag polling on a reader. Query_Start_Click turns polling on through EPC_Query_ON,
' and Query_Read_Click fetches the polled tag list through EPC_Read_Tag_List and lists it. Both
' calls take a reader number parsed from RFID08.pc_id.Text, and both report success only when the
' call returns 0. The read mode and length come from the read_flag and read_len controls, which
' are filled when the form loads.
Option Strict Off
Option Explicit On
Friend Class EPC_TAG_Query
	Inherits System.Windows.Forms.Form

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Query_list.Items.Clear()
		result.Text = ""
	End Sub

	Private Sub EPC_TAG_Query_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Only the leading digit of each entry, 0, 1 or 2, is later passed as the read mode.
		read_flag.Items.Add("0--从头读")
		read_flag.Items.Add("1--重  读")
		read_flag.Items.Add("2--继续读")
		read_flag.Text = "0--从头读"
		read_len.Text = 10
	End Sub

	Private Sub Query_exit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Query_exit.Click

		Me.Close()
	End Sub

    Private Sub Query_Read_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Query_Read.Click
        Dim dev_no As Integer
        Dim s As String
        Dim r_data(2560) As Byte
        Dim reads As Byte
        Dim ret, jj, kk As Integer

        Query_list.Items.Clear()
        result.Text = ""
        s = RFID08.pc_id.Text & "    "
        ' The trailing spaces keep Mid from running short; the first two characters are read as a
        ' hex reader number, e.g. "1F" gives 31.
        dev_no = Val("&H" & Mid(s, 1, 2))
        ' Option Strict Off lets the one-character string convert implicitly to Byte.
        Dim b_list As Byte = Mid(read_flag.Text, 1, 1)
        ' r_data(0) hands the start of the 2561-byte buffer to the call, which fills it.
        ret = EPC_Read_Tag_List(dev_no, b_list, read_len.Text, r_data(0))
        If ret = 0 Then
            Dim n As Byte
            Dim m As Short
            Dim s1 As String
            Dim tag_total As Short
            n = r_data(4)         '本系统每次读出的最多标签数
            m = 5
            If n > 0 Then
                Query_list.Items.Add(" ")

                ' Bytes 2 and 3 hold the total tag count high byte first, so 0x01 and 0x2C give
                ' 300.
                tag_total = r_data(2) * 256 + r_data(3)
                Query_list.Items.Add("共有标签数量=" & LTrim(Str(tag_total)))
                Query_list.Items.Add("本次传送数量=" & LTrim(Str(r_data(4))))
                Query_list.Items.Add("")

                ' Records start at byte 5. Each record is a length byte followed by that many data
                ' bytes, so m advances by 1 plus the length, for example 13 for a 12-byte tag.
                For kk = 0 To n - 1
                    reads = r_data(m)
                    ' Prefixing "00" and keeping the last two characters pads each byte to two hex
                    ' digits, so 0x0A gives "0A".
                    s1 = "00" & Hex(r_data(m))
                    s = Mid(s1, Len(s1) - 1, 2) & "    "
                    m = m + 1
                    For jj = 0 To reads - 1
                        s1 = "00" & Hex(r_data(m))
                        m = m + 1
                        s = s & Mid(s1, Len(s1) - 1, 2) & " "

                    Next jj
                    Query_list.Items.Add(s)     '显示数据
                Next kk
            Else
                ' When this transfer holds no tags, only the two counts are shown.
                Query_list.Items.Add(" ")
                tag_total = r_data(2) * 256 + r_data(3)
                Query_list.Items.Add("共有标签数量=" & LTrim(Str(tag_total)))
                Query_list.Items.Add("本次传送数量=" & LTrim(Str(r_data(4))))
            End If
            result.Text = " 读标签轮询数据成功！ "
        Else
            result.Text = " 读标签轮询数据失败！ "
        End If
    End Sub

    Private Sub Query_Start_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Query_Start.Click
        Dim dev_no As Integer
        Dim s As String
        Dim ret As Integer
        s = RFID08.pc_id.Text & "    "
        dev_no = Val("&H" & Mid(s, 1, 2))

        ret = EPC_Query_ON(dev_no)
        If ret = 0 Then
            result.Text = " 启动轮询成功！ "
        Else
            result.Text = " 启动轮询失败！ "
        End If

    End Sub
End Class
