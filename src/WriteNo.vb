Option Strict Off
Option Explicit On
''' <summary>
''' Gives the reader a new device number; set_Device_a shows it as a dialog.
''' </summary>
Friend Class WriteNo
	Inherits System.Windows.Forms.Form

	Private Sub Write_a_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Write_a.Click
		Dim status As Integer
		Dim dev_no As Integer
		dev_no = Val("&H" & Mid(RFID08.pc_id.Text & "    ", 1, 2))
		status = WriteDeviceNo(dev_no, Val("&H" & New_No.Text))
		If status = 0 Then
			Result.Text = " 写设备号成功！ "
		Else
			Result.Text = " 写设备号失败！"
		End If
	End Sub

	Private Sub exit_a_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles exit_a.Click
		Me.Close()
	End Sub

	Private Sub New_No_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles New_No.KeyPress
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
