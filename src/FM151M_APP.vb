Option Strict Off
Option Explicit On
''' <summary>
''' Commands of the FM151M crypto chip: its ID, random numbers, a digest, and the cipher window.
''' Each reply starts with its byte count.
''' </summary>
Friend Class FM151M_APP
	Inherits System.Windows.Forms.Form

	Private Sub FM151M_APP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		RN_Len.Text = "08"
	End Sub

	''' <summary>
	''' The bytes after the count byte, each as two hex digits.
	''' </summary>
	Private Function Reply_Text(ByVal buf() As Byte) As String
		Dim i As Integer
		Dim s As String
		s = ""
		For i = 1 To buf(0)
			s = s & Mid("00" & Hex(buf(i)), Len("00" & Hex(buf(i))) - 1, 2)
		Next i
		Reply_Text = s
	End Function

	Private Sub Get_ID_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Get_ID.Click
		Dim back(300) As Byte
		If FM151M_Get_ID(Val("&H" & Mid(RFID08.pc_id.Text & "    ", 1, 2)), back(0)) = 0 Then
			List1.Items.Add(" 读ID成功！ ID= " & Reply_Text(back))
		Else
			List1.Items.Add(" 读ID失败！")
		End If
	End Sub

	Private Sub Get_RN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Get_RN.Click
		Dim back(300) As Byte
		' The length box is hex, like the other boxes of the chip's windows.
		If FM151M_Get_RN(Val("&H" & Mid(RFID08.pc_id.Text & "    ", 1, 2)), Val("&H" & RN_Len.Text), back(0)) = 0 Then
			List1.Items.Add(" 取随机数成功！ 随机数= " & Reply_Text(back))
		Else
			List1.Items.Add(" 取随机数失败！")
		End If
	End Sub

	Private Sub Hash_a_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Hash_a.Click
		Dim tagcmd(300), back(300) As Byte
		Dim i, n As Integer
		n = Len(Hash_Data.Text) \ 2
		' input(0) is the byte count; the chip takes at most 240 bytes.
		If n > 240 Then
			List1.Items.Add(" 数据长度不对，应不超过240个字节！")
			Exit Sub
		End If
		tagcmd(0) = n
		For i = 1 To n
			tagcmd(i) = Val("&h" & Mid(Hash_Data.Text, i * 2 - 1, 2))
		Next i
		If FM151M_Hash(Val("&H" & Mid(RFID08.pc_id.Text & "    ", 1, 2)), tagcmd(0), back(0)) = 0 Then
			List1.Items.Add(" 杂凑运算成功！ 杂凑值= " & Reply_Text(back))
		Else
			List1.Items.Add(" 杂凑运算失败！")
		End If
	End Sub

	Private Sub Cipher_a_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cipher_a.Click
		FM151M_Cipher_A.Show()
	End Sub

	Private Sub clear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clear.Click
		List1.Items.Clear()
	End Sub

	Private Sub exit_a_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles exit_a.Click
		Me.Close()
	End Sub

	Private Sub Hex_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles RN_Len.KeyPress, Hash_Data.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 48 To 57, 97 To 102, 8, 65 To 70
			Case Else
				KeyAscii = 0
		End Select
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
