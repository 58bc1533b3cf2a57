Option Strict Off
Option Explicit On
''' <summary>
''' Powers the PSAM card in the chosen slot on and off, resets it, and sends it an APDU. The command
''' buffer is the slot, the APDU length and the APDU; each reply starts with its byte count.
''' </summary>
Friend Class PSAM_APP
	Inherits System.Windows.Forms.Form

	Private Sub PSAM_APP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Sam_No.Items.Add("1")
		Sam_No.Items.Add("2")
		Sam_No.Items.Add("3")
		Sam_No.Items.Add("4")
		Sam_No.Text = "1"
		Apdu_Data.Text = "0084000008"
	End Sub

	''' <summary>
	''' The bytes after the count byte, each as two hex digits.
	''' </summary>
	Private Function Reply_Text(ByVal buf() As Byte) As String
		Dim i As Integer
		Dim s As String
		s = ""
		For i = 1 To buf(0)
			s = s & " " & Mid("00" & Hex(buf(i)), Len("00" & Hex(buf(i))) - 1, 2)
		Next i
		Reply_Text = s
	End Function

	Private Sub Power_On_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Power_On.Click
		Dim ATR(255) As Byte
		If PSAM_POWER_ON(Val("&H" & Mid(RFID08.pc_id.Text & "    ", 1, 2)), Val(Sam_No.Text), 1, ATR(0)) = 0 Then
			List1.Items.Add(" PSAM卡上电成功！ ATR=" & Reply_Text(ATR))
		Else
			List1.Items.Add(" PSAM卡上电失败！")
		End If
	End Sub

	Private Sub Power_Off_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Power_Off.Click
		Dim ATR(255) As Byte
		If PSAM_POWER_ON(Val("&H" & Mid(RFID08.pc_id.Text & "    ", 1, 2)), Val(Sam_No.Text), 0, ATR(0)) = 0 Then
			List1.Items.Add(" PSAM卡下电成功！ ")
		Else
			List1.Items.Add(" PSAM卡下电失败！")
		End If
	End Sub

	Private Sub Warm_Reset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Warm_Reset.Click
		Dim ATR(255) As Byte
		If PSAM_Warm_Reset(Val("&H" & Mid(RFID08.pc_id.Text & "    ", 1, 2)), Val(Sam_No.Text), ATR(0)) = 0 Then
			List1.Items.Add(" PSAM卡热复位成功！ ATR=" & Reply_Text(ATR))
		Else
			List1.Items.Add(" PSAM卡热复位失败！")
		End If
	End Sub

	Private Sub Send_a_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Send_a.Click
		Dim cmd(255), ack(300) As Byte
		Dim i, n As Integer
		n = Len(Apdu_Data.Text) \ 2
		cmd(0) = Val(Sam_No.Text)
		cmd(1) = n
		For i = 0 To n - 1
			cmd(i + 2) = Val("&h" & Mid(Apdu_Data.Text, i * 2 + 1, 2))
		Next i
		If PSAM_Command(Val("&H" & Mid(RFID08.pc_id.Text & "    ", 1, 2)), cmd(0), ack(0)) = 0 Then
			List1.Items.Add(" PSAM卡命令成功！ 响应=" & Reply_Text(ack))
		Else
			List1.Items.Add(" PSAM卡命令失败！")
		End If
	End Sub

	Private Sub clear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clear.Click
		List1.Items.Clear()
	End Sub

	Private Sub exit_a_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles exit_a.Click
		Me.Close()
	End Sub

	Private Sub Apdu_Data_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Apdu_Data.KeyPress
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
