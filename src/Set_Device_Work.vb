Option Strict Off
Option Explicit On
''' <summary>
''' Reads and writes the reader's work parameters, and opens the channel settings. The box holds
''' bytes 0 to 7 of the 11-byte parameter block, the bytes RFID08's tests fill; the rest stay 0.
''' </summary>
Friend Class Set_Device_Work
	Inherits System.Windows.Forms.Form

	Private Sub Read_a_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Read_a.Click
		Dim status As Integer
		Dim work_para(10) As Byte
		Dim dev_no As Integer, t As Byte
		Dim S As String
		dev_no = Val("&H" & Mid(RFID08.pc_id.Text & "    ", 1, 2))
		status = Get_Work_Param(dev_no, work_para(0))
		If status = 0 Then
			S = ""
			For t = 0 To 7
				S = S & Mid("00" & Hex(work_para(t)), Len("00" & Hex(work_para(t))) - 1, 2)
			Next t
			Work_Data.Text = S
			Result.Text = " 读参数数据成功！ "
		Else
			Result.Text = " 读参数数据失败！"
		End If
	End Sub

	Private Sub Write_a_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Write_a.Click
		Dim status As Integer
		Dim work_para(10) As Byte
		Dim dev_no As Integer, t As Byte
		dev_no = Val("&H" & Mid(RFID08.pc_id.Text & "    ", 1, 2))
		For t = 0 To 7
			' Short input is padded with zeros on the right.
			work_para(t) = Val("&h" & Mid(Trim(Work_Data.Text & "0000000000000000"), t * 2 + 1, 2))
		Next t
		status = Set_Work_Param(dev_no, work_para(0))
		If status = 0 Then
			Result.Text = " 写参数数据成功！ "
		Else
			Result.Text = " 写参数数据失败！"
		End If
	End Sub

	Private Sub CH_Set_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CH_Set.Click
		set_CH_Active_a.Show()
	End Sub

	Private Sub exit_a_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles exit_a.Click
		Me.Close()
	End Sub

	Private Sub Work_Data_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Work_Data.KeyPress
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
