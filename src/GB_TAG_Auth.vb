Option Strict Off
Option Explicit On
''' <summary>
''' Mutual authentication between the reader and the tag with the key of the typed key number,
''' diversified by the tag's TID when 分散 is ticked.
''' </summary>
Friend Class GB_TAG_Auth
	Inherits System.Windows.Forms.Form

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim Diver As Integer
		If Diver_Enable.CheckState = System.Windows.Forms.CheckState.Checked Then
			Diver = 1
		Else
			Diver = 0
		End If
		If GB_FD_Dual_Auth(Val("&H" & Mid(RFID08.pc_id.Text & "    ", 1, 2)), Diver, Val("&H" & Auth_ID.Text)) = 0 Then
			result.Text = " 双向鉴别成功！ "
		Else
			result.Text = " 双向鉴别失败！"
		End If
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub

	Private Sub Auth_ID_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Auth_ID.KeyPress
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
