' A form that starts tag polling on a reader and reads back the polled tag list, showing one hex
' line per tag. Both buttons take the device number from the first two characters of RFID08.pc_id,
' parsed as hex. Start calls GJB_Query_ON. Read calls GJB_Read_Tag_List with the chosen flag and
' length, then decodes the returned buffer.
Option Strict Off
Option Explicit On
Friend Class GJB_TAG_Query
	Inherits System.Windows.Forms.Form
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Query_list.Items.Clear()
		result.Text = ""
	End Sub
	
	Private Sub GJB_TAG_Query_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		read_flag.Items.Add("0--从头读")
		read_flag.Items.Add("1--重  读")
		read_flag.Items.Add("2--继续读")
		' The flag choices are 0, 1 and 2, and the default read length is 10.
		read_flag.Text = "0--从头读"
		read_len.Text = 10
	End Sub
	
	Private Sub Query_exit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Query_exit.Click
		Me.Close()
	End Sub
	
	Private Sub Query_Read_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Query_Read.Click
		Dim k, ret, i As Integer
		Dim j As Short
		Dim tag_total As Short
		Dim pc_id_text As String
		Dim lp_tagdata(2560) As Byte
		Dim each_list As String
		Dim dev_no As Integer
		Dim each_data As String
		Dim len1 As Byte
		Dim read_flag_i As Byte
		
		' Padding with spaces keeps Mid from running short on brief text, so "1A" gives
		' Val("&H1A") = 26.
		pc_id_text = RFID08.pc_id.Text & "    "
		
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		
		' The first character of the selected item is the numeric flag.
		read_flag_i = CByte(Mid(read_flag.Text, 1, 1))
		
		ret = GJB_Read_Tag_List(dev_no, read_flag_i, CInt(read_len.Text), lp_tagdata(0))
		If ret = 0 Then
			' Byte 4 is this transfer's tag count, and tag records begin at byte 5.
			len1 = lp_tagdata(4)
			j = 5
			If len1 > 0 Then
				Query_list.Items.Clear()
				Query_list.Items.Add(" ")
				' Bytes 2 and 3 hold the total tag count, high byte first, so 0x01, 0x2C gives
				' 300.
				tag_total = lp_tagdata(2) * 256 + lp_tagdata(3)
				Query_list.Items.Add("共有标签数量=" & LTrim(Str(tag_total)))
				Query_list.Items.Add("本次传送数量=" & LTrim(Str(lp_tagdata(4))))
				Query_list.Items.Add("")
				Query_list.Items.Add("数据长度 + 安全字 + 编码区 ")
				Query_list.Items.Add("")
				For k = 0 To len1 - 1
					each_list = "00" & Hex(lp_tagdata(j))
					' "00" & Hex pads the value to two digits, so 10 becomes "00A" and then "0A".
					each_data = Mid(each_list, Len(each_list) - 1, 2) & "  "
					' The outer For bound was fixed when the loop began, so reusing len1 here as
					' the record's length does not change the tag count.
					len1 = lp_tagdata(j)
					j = j + 1
					For i = 1 To len1
						each_list = "00" & Hex(lp_tagdata(j))
						each_data = each_data & " " & Mid(each_list, Len(each_list) - 1, 2)
						j = j + 1
					Next i
					Query_list.Items.Add(each_data)
				Next k
			Else
				Query_list.Items.Clear()
				Query_list.Items.Add(" ")
				tag_total = lp_tagdata(2) * 256 + lp_tagdata(3)
				Query_list.Items.Add("共有标签数量=" & LTrim(Str(tag_total)))
				Query_list.Items.Add("本次传送数量=" & LTrim(Str(lp_tagdata(4))))
			End If
			result.Text = " 读标签轮询数据成功！ "
		Else
			result.Text = " 读标签轮询数据失败！ "
		End If
	End Sub
	
	Private Sub Query_Start_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Query_Start.Click
		Dim ret As Integer
		Dim dev_no As Integer
		Dim pc_id_text As String
		pc_id_text = RFID08.pc_id.Text & "    "
		
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		
		ret = GJB_Query_ON(dev_no)
		If ret = 0 Then
			result.Text = " 启动轮询成功！ "
		Else
			result.Text = " 启动轮询失败！ "
		End If
	End Sub
End Class
