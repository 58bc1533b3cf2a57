' Runs a reader's polling mode from a form: one button starts polling on the device, another
' fetches the polled tag list and prints each tag as a line of hex bytes, and a third clears the
' output. Both device calls take the device number from the first two characters of RFID08.pc_id
' read as hex. A call succeeds only when it returns 0.
Option Strict Off
Option Explicit On
Friend Class GB_TAG_Query
	Inherits System.Windows.Forms.Form
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Query_list.Items.Clear()
		result.Text = ""
	End Sub
	
	Private Sub GB_TAG_Query_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Each entry begins with the flag digit that Query_Read_Click passes to the device, so
		' that leading character must stay 0, 1 or 2.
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
		Dim ret As Integer
		Dim k As Integer
		Dim i As Integer
		Dim s As String
		Dim buff(2560) As Byte
		Dim s1 As String
		Dim tag_count As Byte
		Dim out_num As Byte
		Dim read_flag_i As Byte
		Dim tag_total As Short
		Dim pst As Short
		' Padding keeps Mid from failing on a short pc_id; "1A" gives device 26.
		s = RFID08.pc_id.Text & "    "
		dev_no = Val("&H" & Mid(s, 1, 2))
		read_flag_i = Mid(read_flag.Text, 1, 1)
		ret = GB_Read_Tag_List(dev_no, read_flag_i, CInt(read_len.Text), buff(0))
		If ret = 0 Then
			' Reply layout: bytes 2-3 hold the big-endian total, byte 4 the count sent this time,
			' then from byte 5 each tag as a length byte followed by that many bytes.
			tag_count = buff(4)
			out_num = buff(5)
			pst = 5
			If tag_count > 0 Then ' 得到标签数据
				Query_list.Items.Add(" ")
				' For example buff(2)=1 and buff(3)=4 give 260.
				tag_total = buff(2) * 256 + buff(3)
				Query_list.Items.Clear()
				Query_list.Items.Add("共有标签数量=" & LTrim(Str(tag_total)))
				Query_list.Items.Add("本次传送数量=" & LTrim(Str(buff(4))))
				Query_list.Items.Add("")
				Query_list.Items.Add("数据长度 + 安全字 + 编码区 ")
				For k = 0 To tag_count - 1
					' Prefixing "00" and keeping the last two characters pads to two hex digits,
					' so 5 becomes "05".
					s1 = "00" & Hex(buff(pst))
					s = Mid(s1, Len(s1) - 1, 2) & "  "
					' Each record moves pst forward by its length plus one.
					out_num = buff(pst)
					pst = pst + 1
					For i = 1 To out_num
						s1 = "00" & Hex(buff(pst))
						s = s & " " & Mid(s1, Len(s1) - 1, 2)
						pst = pst + 1
					Next 
					Query_list.Items.Add(s)
				Next 
			Else
				Query_list.Items.Clear()
				Query_list.Items.Add(" ")
				tag_total = buff(2) * 256 + buff(3)
				Query_list.Items.Add("共有标签数量=" & LTrim(Str(tag_total)))
				Query_list.Items.Add("本次传送数量=" & LTrim(Str(buff(4))))
			End If
			result.Text = " 读标签轮询数据成功！ "
		Else
			result.Text = " 读标签轮询数据失败！ "
		End If 
	End Sub
	
	Private Sub Query_Start_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Query_Start.Click
		Dim ret As Integer
		Dim s As String
		Dim dev_no As Integer
		
		s = RFID08.pc_id.Text & "    "
		dev_no = Val("&H" & Mid(s, 1, 2))
		ret = GB_Query_ON(dev_no)
		If ret = 0 Then
			result.Text = " 启动轮询成功！ "
		Else
			result.Text = " 启动轮询失败！ "
		End If 
		
	End Sub
End Class
