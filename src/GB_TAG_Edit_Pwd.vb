' Packs a memory-area selector and two 8-hex-digit passwords into a byte buffer and passes it,
' with a device number taken from RFID08.pc_id, to GB_Edit_TAG_Pwd, then logs the result in the
' result list. Load disables M_Tid and M_Code and preselects M_User1, so the area byte starts at
' 3. Each CheckedChanged handler sets the two password captions for the chosen area, and the
' KeyPress handlers limit the password boxes to hex digits and backspace. Option Strict Off is
' needed because those handlers read eventSender.Checked late-bound.
Option Strict Off
Option Explicit On
Partial Friend Class GB_TAG_Edit_Pwd
	Inherits System.Windows.Forms.Form
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim errorcode As Integer
		Dim i As Integer
		Dim dev_no As Integer
		' The buffer holds 101 bytes, but only indexes 0 to 8 are filled; the rest stay zero.
		Dim buffer(100) As Byte
		Dim temp_str As String
		Dim pc_id_text As String

		' The four padding spaces ensure Mid can always take two characters; an empty pc_id yields
		' "&H  ", which Val reads as 0.
		pc_id_text = RFID08.pc_id.Text & "    "

		' dev_no is the first two characters of pc_id read as hex. For example, "30..." gives 48.
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))


		' Maps the checked radio button to an area index, with M_Tid as 0, M_Code as 1, M_Safe as
		' 2 and M_User1 to M_User16 as 3 to 18.
		If M_Tid.Checked = True Then
			i = 0
		ElseIf M_Code.Checked = True Then
			i = 1
		ElseIf M_Safe.Checked = True Then
			i = 2
		ElseIf M_User1.Checked = True Then
			i = 3
		ElseIf M_User2.Checked = True Then
			i = 4
		ElseIf M_User3.Checked = True Then
			i = 5
		ElseIf M_User4.Checked = True Then
			i = 6
		ElseIf M_User5.Checked = True Then
			i = 7
		ElseIf M_User6.Checked = True Then
			i = 8
		ElseIf M_User7.Checked = True Then
			i = 9
		ElseIf M_User8.Checked = True Then
			i = 10
		ElseIf M_User9.Checked = True Then
			i = 11
		ElseIf M_User10.Checked = True Then
			i = 12
		ElseIf M_User11.Checked = True Then
			i = 13
		ElseIf M_User12.Checked = True Then
			i = 14
		ElseIf M_User13.Checked = True Then
			i = 15
		ElseIf M_User14.Checked = True Then
			i = 16
		ElseIf M_User15.Checked = True Then
			i = 17
		ElseIf M_User16.Checked = True Then
			i = 18
		Else
			i = 0
		End If

		' Byte 0 is the area index, and 18 is the largest value, so it always fits in a byte.
		buffer(0) = i

		' Left-pads the text with eight zeros and keeps only its last eight characters, split into
		' four hex pairs, most significant first. For "1A2B" the padded string "000000001A2B" has
		' length 12, so Mid starts at 5, 7, 9 and 11, giving bytes 00, 00, 1A and 2B. Text longer
		' than eight characters loses its leading characters.
		temp_str = Read_Pwd.Text
		temp_str = Mid("00000000" & temp_str, Len("00000000" & temp_str) - 7, 2)
		buffer(1) = Val("&h" & temp_str)
		temp_str = Read_Pwd.Text
		temp_str = Mid("00000000" & temp_str, Len("00000000" & temp_str) - 5, 2)
		buffer(2) = Val("&h" & temp_str)
		temp_str = Read_Pwd.Text
		temp_str = Mid("00000000" & temp_str, Len("00000000" & temp_str) - 3, 2)
		buffer(3) = Val("&h" & temp_str)
		temp_str = Read_Pwd.Text
		temp_str = Mid("00000000" & temp_str, Len("00000000" & temp_str) - 1, 2)
		buffer(4) = Val("&h" & temp_str)

		' The write password is packed into bytes 5 to 8 in the same way.
		temp_str = Write_Pwd.Text
		temp_str = Mid("00000000" & temp_str, Len("00000000" & temp_str) - 7, 2)
		buffer(5) = Val("&h" & temp_str)
		temp_str = Write_Pwd.Text
		temp_str = Mid("00000000" & temp_str, Len("00000000" & temp_str) - 5, 2)
		buffer(6) = Val("&h" & temp_str)
		temp_str = Write_Pwd.Text
		temp_str = Mid("00000000" & temp_str, Len("00000000" & temp_str) - 3, 2)
		buffer(7) = Val("&h" & temp_str)
		temp_str = Write_Pwd.Text
		temp_str = Mid("00000000" & temp_str, Len("00000000" & temp_str) - 1, 2)
		buffer(8) = Val("&h" & temp_str)

		' buffer(0) is passed as the first element, and the area and password bytes follow it in
		' the array.
		errorcode = GB_Edit_TAG_Pwd(dev_no, buffer(0))

		' A return of 0 means success, 1 means a plain failure, and any other value is a failure
		' reported with a code.
		If errorcode = 0 Then
			result.Items.Add(" 写标签数据成功！ ")
		Else
			If errorcode = 1 Then
				result.Items.Add(" 写标签数据失败！")
			Else
				' The code shown in hex is buffer(0) as read after the call, not errorcode.
				result.Items.Add(" 写标签数据失败！ 错误代码=" & Hex(buffer(0)))
			End If
		End If
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Closing the form discards the result list contents.
		Close()
	End Sub

	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		' Only the log is cleared; the inputs and area selection stay as they are.
		result.Items.Clear()
	End Sub

	Private Sub GB_TAG_Edit_Pwd_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' The tag ID and code areas cannot be chosen from this form, so the M_Tid and M_Code
		' branches above can only be reached if these buttons are enabled elsewhere.
		M_Tid.Enabled = False
		M_Code.Enabled = False
		M_User1.Checked = True
	End Sub

	''' <summary>
	''' Accepts 0-9, a-f, A-F and backspace. Keys.D0 to Keys.D9 equal the ASCII codes 48 to 57, and
	''' Keys.Back equals 8. Any other key is set to 0 so the caller can drop it.
	''' </summary>
	Private Sub Write_Data_KeyPress(ByRef KeyAscii As Short)

		Select Case KeyAscii
			Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D9
			Case Asc("a") To Asc("f")
			Case System.Windows.Forms.Keys.Back
			Case Asc("A") To Asc("F")
			Case Else

				KeyAscii = 0
		End Select
	End Sub

	Private Sub Write_Len_KeyPress(ByRef KeyAscii As Short)

		Select Case KeyAscii
			Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D9
			Case Asc("a") To Asc("f")
			Case System.Windows.Forms.Keys.Back
			Case Asc("A") To Asc("F")
			Case Else

				KeyAscii = 0
		End Select
	End Sub

	Private Sub Write_address_KeyPress(ByRef KeyAscii As Short)

		Select Case KeyAscii
			Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D9
			Case Asc("a") To Asc("f")
			Case System.Windows.Forms.Keys.Back
			Case Asc("A") To Asc("F")
			Case Else

				KeyAscii = 0
		End Select
	End Sub

	''' <summary>
	''' CheckedChanged also fires when a button is unchecked, so the labels change only on the
	''' button that became checked. M_Safe gets its own pair of captions.
	''' </summary>
	Private Sub M_Safe_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_Safe.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "灭活口令："
			Label4.Text = "锁定口令："
		End If
	End Sub

	''' <summary>
	''' Every user area from M_User1 to M_User16 sets the same read and write captions. M_Tid and
	''' M_Code have no handler, so they leave the last captions in place.
	''' </summary>
	Private Sub M_User1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User1.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User10.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User11_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User11.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User12_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User12.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User13_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User13.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User14_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User14.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User15_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User15.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User16_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User16.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User2.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User3.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User4.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User5.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User6.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User7.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User8.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub M_User9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User9.CheckedChanged
		If eventSender.Checked Then
			Label3.Text = "读口令："
			Label4.Text = "写口令："
		End If
	End Sub

	Private Sub Read_Pwd_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Read_Pwd.KeyPress
		' Asc converts the typed character to its code, so the same ranges as the helpers above
		' apply.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D9
			Case Asc("a") To Asc("f")
			Case System.Windows.Forms.Keys.Back
			Case Asc("A") To Asc("F")
			Case Else
				KeyAscii = 0
		End Select
		' A rejected key becomes Chr(0), and Handled = True stops it from reaching the text box.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Uses the same filter as Read_Pwd, so both passwords can only contain hex digits typed from
	''' the keyboard.
	''' </summary>
	Private Sub Write_Pwd_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Write_Pwd.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D9
			Case Asc("a") To Asc("f")
			Case System.Windows.Forms.Keys.Back
			Case Asc("A") To Asc("F")
			Case Else
				KeyAscii = 0
		End Select
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
