' Provides a form that drives tag security operations through an attached reader. Each button
' handler reads the device number from the first two hex characters of RFID08.pc_id, packs any hex
' text field into a small byte buffer, and passes that number and the buffer's first element to a
' GB_ routine. A return of 0 counts as success, and the result list is cleared and given one
' status line. The key-press handlers limit the hex input boxes to hex digits and backspace, so
' the packing steps see mostly hex text.
Option Strict Off
Option Explicit On
Friend Class GB_TAG_FD_APP
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Lets through 0-9, a-f, A-F and backspace (8), and sets anything else to 0 so the caller can
	''' drop the key.
	''' </summary>
	Private Sub Auth_Pwd_KeyPress(ByRef KeyAscii As Short)
		Select Case KeyAscii
			Case 48 To 57, 97 To 102, 8, 65 To 70
			Case Else
				KeyAscii = 0
		End Select
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim i, j As Integer
		Dim ret As Integer
		Dim str1 As String
		Dim str2 As String
		Dim pc_id_text As String
		Dim dev_no As Integer
		Dim temp(20) As Byte
		' The four appended spaces make sure Mid always has two characters to take. For "1A..."
		' the device number becomes &H1A = 26; an empty box gives "&H  ", which Val reads as 0.
		pc_id_text = RFID08.pc_id.Text & "    "
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		
		ret = GB_Get_SecPara(dev_no, temp(0))
		If ret = 0 Then
			
			str1 = ""
			' After the call, temp(0) holds the last index to read. Bytes 1-6 become Read_SecPara,
			' and bytes 7 through that index become TID.
			j = temp(0)
			For i = 1 To 6
				' Keeps the last two characters of "00" plus the hex value, so every byte shows as
				' two digits: 5 gives "005", which becomes "05", and 171 gives "00AB", which
				' becomes "AB".
				str2 = Mid("00" & Hex(temp(i)), Len("00" & Hex(temp(i))) - 1, 2)
				str1 = str1 & str2
			Next i
			Me.Read_SecPara.Text = str1
			str1 = ""
			For i = 7 To j
				str2 = Mid("00" & Hex(temp(i)), Len("00" & Hex(temp(i))) - 1, 2)
				str1 = str1 & str2
			Next i
			Me.TID.Text = str1
			result.Items.Clear()
			result.Items.Add(" 读标签安全参数成功！ ")
		Else
			result.Items.Clear()
			result.Items.Add(" 读标签安全参数失败！")
		End If
	End Sub
	
	Private Sub Command10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command10.Click
		Dim i As Integer
		Dim ret As Integer
		Dim pc_id_text As String
		Dim dev_no As Integer
		Dim temp(6) As Byte
		pc_id_text = RFID08.pc_id.Text & "    "
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		
		For i = 0 To 5
			' The zero padding makes short input fill all six bytes: "12AB" becomes
			' "12AB00000000", which gives 12, AB, 00, 00, 00, 00. Characters after the twelfth are
			' ignored.
			temp(i) = Val("&h" & Mid(Trim(Write_SecPara.Text & "000000000000"), i * 2 + 1, 2))
		Next i
		ret = GB_Set_SecPara(dev_no, temp(0))
		If ret = 0 Then
			result.Items.Clear()
			result.Items.Add(" 写安全参数成功！ ")
		Else
			result.Items.Clear()
			result.Items.Add(" 写安全参数失败！ ")
		End If
	End Sub
	
	Private Sub Command11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command11.Click
		GB_FD_Get_Diver_Key_A.Show()
	End Sub
	
	Private Sub Command12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command12.Click
		result.Items.Clear()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		
		Dim i As Integer
		Dim ret As Integer
		Dim pc_id_text As String
		Dim dev_no As Integer
		Dim temp(6) As Byte
		pc_id_text = RFID08.pc_id.Text & "    "
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		For i = 0 To 3
			' Takes only the first eight hex digits, as four bytes. Shorter text is padded with
			' zeros on the right.
			temp(i) = Val("&h" & Mid(Trim(Access_Pwd.Text & "00000000"), i * 2 + 1, 2))
		Next i
		ret = GB_FD_Cust_Access(dev_no, temp(0))
		If ret = 0 Then
			result.Items.Clear()
			result.Items.Add(" 安全口令校验成功！ ")
		Else
			result.Items.Clear()
			result.Items.Add(" 安全口令校验失败！ ")
		End If
		' Sets the pointer back to the default cursor once the check has finished.
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
	
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		GB_TAG_Auth.Show()
	End Sub
	
	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
		Dim i As Integer
		Dim ret As Integer
		Dim pc_id_text As String
		Dim dev_no As Integer
		Dim temp(6) As Byte
		pc_id_text = RFID08.pc_id.Text & "    "
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		For i = 0 To 3
			' Packs the new password the same way as the access password: four bytes, with the
			' text padded with zeros.
			temp(i) = Val("&h" & Mid(Trim(Pwd_Write.Text & "00000000"), i * 2 + 1, 2))
		Next i
		ret = GB_FD_Cust_Pwd_Write(dev_no, temp(0))
		If ret = 0 Then
			result.Items.Clear()
			result.Items.Add(" 安全口令更新成功！ ")
		Else
			result.Items.Clear()
			result.Items.Add(" 写安全参数失败！ ")
		End If
	End Sub
	
	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		Dim ret As Integer
		Dim pc_id_text As String
		Dim dev_no As Integer
		Dim temp(6) As Byte
		pc_id_text = RFID08.pc_id.Text & "    "
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		' A checked Sec_Write_Enable sends 0 and an unchecked one sends 1. The load handler checks
		' it, so the default sends 0.
		If Sec_Write_Enable.Checked Then
			temp(0) = 0
		Else
			temp(0) = 1
		End If
		ret = GB_FD_Cust_Pwd_Lock(dev_no, temp(0))
		If ret = 0 Then
			result.Items.Clear()
			result.Items.Add(" 安全口令锁定成功！ ")
		Else
			result.Items.Clear()
			' The code shown after the error text is whatever temp(0) holds once the call returns,
			' written in hex.
			result.Items.Add(" 安全口令锁定失败！ 错误代码=" & Hex(temp(0)))
		End If
	End Sub
	
	Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
		Dim i, j As Integer
		Dim ret As Integer
		Dim str1 As String
		Dim str2 As String
		Dim pc_id_text As String
		Dim dev_no As Integer
		Dim temp(20) As Byte
		pc_id_text = RFID08.pc_id.Text & "    "
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		
		ret = GB_FD_Cust_Lock_Info(dev_no, temp(0))
		If ret = 0 Then
			
			str1 = ""
			' The first byte gives how many bytes follow. That many bytes are joined as two-digit
			' hex after the success message.
			j = temp(0)
			For i = 1 To j
				str2 = Mid("00" & Hex(temp(i)), Len("00" & Hex(temp(i))) - 1, 2)
				str1 = str1 & str2
			Next i
			
			result.Items.Clear()
			result.Items.Add(" 读标签锁定信息成功！ = " & str1)
		Else
			result.Items.Clear()
			result.Items.Add(" 读标签锁定信息失败！")
		End If
	End Sub
	
	Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click
		Dim ret As Integer
		Dim pc_id_text As String
		Dim dev_no As Integer
		Dim temp(6) As Byte
		pc_id_text = RFID08.pc_id.Text & "    "
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		
		' The buffer carries the four ASCII codes of "Init" as its first bytes.
		temp(0) = Asc("I")
		temp(1) = Asc("n")
		temp(2) = Asc("i")
		temp(3) = Asc("t")
		ret = GB_FD_Cust_Init_End(dev_no, temp(0))
		If ret = 0 Then
			result.Items.Clear()
			result.Items.Add(" 退出标签快速初始化模式成功！ ")
		Else
			result.Items.Clear()
			result.Items.Add(" 退出标签快速初始化模式失败！ ")
		End If
	End Sub
	
	Private Sub Command9_Click()
		Dim ret As Integer
		Dim pc_id_text As String
		Dim dev_no As Integer
		pc_id_text = RFID08.pc_id.Text & "    "
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		' Passes only the device number. Both branches of the result check are empty, so the form
		' shows nothing either way.
		ret = GB_Sec_Comm(dev_no)
		If ret = 0 Then
		Else
		End If
	End Sub
	
	Private Sub GB_TAG_FD_APP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Sets the defaults used by the lock handler: write enabled checked and read only
		' unchecked.
		Sec_Write_Enable.Checked = True
		Sec_Read_Only.Checked = False
	End Sub
	
	Private Sub Pwd_Write_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Pwd_Write.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		Select Case KeyAscii
			Case 48 To 57, 97 To 102, 8, 65 To 70
			Case Else
				KeyAscii = 0
		End Select
		' A rejected key becomes Chr(0) and is marked handled, so it never reaches the box.
		' Backspace passes, so editing still works.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Write_SecPara_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Write_SecPara.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		Select Case KeyAscii
			Case 48 To 57, 97 To 102, 8, 65 To 70
			Case Else
				KeyAscii = 0
		End Select
		' Applies the same filter as the password box, so the text packed into six bytes holds
		' only hex digits.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
