Option Strict Off
Option Explicit On
''' <summary>
''' Issues the PSAM card in the chosen slot with the typed data, in PSAM_APP's command layout: the
''' slot, the data length, then the data.
''' </summary>
Friend Class PSAM_FD_Issue_A
	Inherits System.Windows.Forms.Form

	Private Sub PSAM_FD_Issue_A_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Sam_No.Items.Add("1")
		Sam_No.Items.Add("2")
		Sam_No.Items.Add("3")
		Sam_No.Items.Add("4")
		Sam_No.Text = "1"
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim cmd(255), ack(300) As Byte
		Dim i, n As Integer
		Dim s As String
		n = Len(Issue_Data.Text) \ 2
		cmd(0) = Val(Sam_No.Text)
		cmd(1) = n
		For i = 0 To n - 1
			cmd(i + 2) = Val("&h" & Mid(Issue_Data.Text, i * 2 + 1, 2))
		Next i
		If PSAM_FD_Issue(Val("&H" & Mid(RFID08.pc_id.Text & "    ", 1, 2)), cmd(0), ack(0)) = 0 Then
			s = ""
			For i = 1 To ack(0)
				s = s & " " & Mid("00" & Hex(ack(i)), Len("00" & Hex(ack(i))) - 1, 2)
			Next i
			result.Text = " PSAM卡发行成功！ 响应=" & s
		Else
			result.Text = " PSAM卡发行失败！"
		End If
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub

	Private Sub Issue_Data_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Issue_Data.KeyPress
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
