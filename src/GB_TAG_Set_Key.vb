' Collects a device number, a memory bank choice, a flag and two 8-hex-digit passwords, then hands
' them to GB_Set_Pwd and reports the outcome in Result_a. Load sets the default passwords and
' bank, and each bank's CheckedChanged handler relabels the two password fields. The KeyPress
' handlers keep the password boxes to hex digits and backspace. Command2 reads all of this control
' state, plus RFID08.pc_id, only when it is clicked.
Option Strict Off
Option Explicit On
Friend Class GB_TAG_Set_Key
	Inherits System.Windows.Forms.Form
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Dim dev_no, result_num As Integer
		Dim i As Integer
		Dim pc_id_text As String
		Dim pwd_flag As Byte
		Dim mBank_Set As Byte
		Dim AccessPassword(4), KillPassword(4) As Byte

		' The first two characters of pc_id are read as hex, so "1F..." gives dev_no 31; the four
		' padding spaces are added before Mid takes them.
		pc_id_text = RFID08.pc_id.Text + "    "
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		' An unchecked box sends flag 0 and a checked box sends flag 1.
		If Password_FLAG.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			pwd_flag = 0 'Volt_YES
		Else
			pwd_flag = 1 'Volt_SAVE
		End If
		' Banks map to codes in order: TID 0, code 1, safe 2, then User1 to User16 as 3 to 18, so
		' UserN is N+2. The first checked button wins, and if none is checked the code falls back
		' to 0.
		If M_Tid.Checked = True Then
			mBank_Set = 0
		ElseIf M_Code.Checked = True Then 
			mBank_Set = 1
		ElseIf M_safe.Checked = True Then 
			mBank_Set = 2
		ElseIf M_User1.Checked = True Then 
			mBank_Set = 3
		ElseIf M_User2.Checked = True Then 
			mBank_Set = 4
		ElseIf M_User3.Checked = True Then 
			mBank_Set = 5
		ElseIf M_User4.Checked = True Then 
			mBank_Set = 6
		ElseIf M_User5.Checked = True Then 
			mBank_Set = 7
		ElseIf M_User6.Checked = True Then 
			mBank_Set = 8
		ElseIf M_User7.Checked = True Then 
			mBank_Set = 9
		ElseIf M_User8.Checked = True Then 
			mBank_Set = 10
		ElseIf M_User9.Checked = True Then 
			mBank_Set = 11
		ElseIf M_User10.Checked = True Then 
			mBank_Set = 12
		ElseIf M_User11.Checked = True Then 
			mBank_Set = 13
		ElseIf M_User12.Checked = True Then 
			mBank_Set = 14
		ElseIf M_User13.Checked = True Then 
			mBank_Set = 15
		ElseIf M_User14.Checked = True Then 
			mBank_Set = 16
		ElseIf M_User15.Checked = True Then 
			mBank_Set = 17
		ElseIf M_User16.Checked = True Then 
			mBank_Set = 18
		Else
			mBank_Set = 0
		End If

		' Eight zeros are appended before the first eight characters are taken, so short input is
		' right-padded. For example, "12AB" becomes "12AB0000" and gives bytes &H12, &HAB, 0, 0.
		' Characters past the eighth are ignored.
		For i = 0 To 3
			AccessPassword(i) = Val("&h" & Mid(Trim(Read_Pwd.Text & "00000000"), i * 2 + 1, 2))
		Next i
		' Write_Pwd is split into KillPassword the same way, two hex digits per byte for four
		' bytes.
		For i = 0 To 3
			KillPassword(i) = Val("&h" & Mid(Trim(Write_Pwd.Text & "00000000"), i * 2 + 1, 2))
		Next i

		' The first element of each password array is passed. A return of 0 is shown as success
		' and any other value as failure.
		result_num = GB_Set_Pwd(dev_no, pwd_flag, mBank_Set, AccessPassword(0), KillPassword(0)) '设置密码
		If result_num = 0 Then
			Result_a.Text = " 密码设置成功！ "
		Else
			Result_a.Text = " 密码设置失败！ "
		End If

	End Sub

	''' <summary>
	''' Closes the form without sending anything to the device.
	''' </summary>
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        Me.Close()
	End Sub


	''' <summary>
	''' Both passwords start as eight zeros. TID and code are disabled, so a user cannot pick them.
	''' Checking User1 fires its CheckedChanged handler, which sets the read/write captions.
	''' </summary>
	Private Sub GB_TAG_Set_Key_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Read_Pwd.Text = "00000000"
		Write_Pwd.Text = "00000000"
		M_Tid.Enabled = False
		M_Code.Enabled = False
		M_User1.Checked = True
	End Sub

	''' <summary>
	''' CheckedChanged fires for both the button losing and the one gaining the check, so only the
	''' newly checked one updates the captions. The code bank uses the kill/lock captions.
	''' </summary>
	Private Sub M_Code_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_Code.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "灭活密码:"
			Label6.Text = "锁定密码:"
		End If
	End Sub

	''' <summary>
	''' The safe bank also switches the captions to kill and lock passwords.
	''' </summary>
	Private Sub M_Safe_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_safe.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "灭活密码:"
			Label6.Text = "锁定密码:"
		End If
	End Sub

	''' <summary>
	''' TID shares the kill/lock captions, though Load disables it.
	''' </summary>
	Private Sub M_Tid_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_Tid.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "灭活密码:"
			Label6.Text = "锁定密码:"
		End If
	End Sub

	''' <summary>
	''' Every user bank, User1 to User16, sets the same read/write captions. The last one checked
	''' decides the text.
	''' </summary>
	Private Sub M_User1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User1.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User10.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User11_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User11.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User12_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User12.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User13_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User13.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User14_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User14.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User15_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User15.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User16_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User16.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub


	Private Sub M_User2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User2.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User3.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User4.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User5.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User6.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User7.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User8.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub

	Private Sub M_User9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User9.CheckedChanged
		If eventSender.Checked Then
			Label7.Text = "读密码:"
			Label6.Text = "写密码:"
		End If
	End Sub


	''' <summary>
	''' Allowed codes are 48 to 57 (0 to 9), 97 to 102 (a to f), 65 to 70 (A to F) and 8
	''' (backspace). Any other key is turned into Chr(0) and marked Handled, so it never reaches the
	''' box. Length is not limited here; Command2 reads only the first eight characters.
	''' </summary>
	Private Sub Read_Pwd_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Read_Pwd.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 48 To 57, 97 To 102, 8, 65 To 70
				'**0-9,a-f,A-F可以输入
			Case Else
				KeyAscii = 0
		End Select
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Uses the same hex-and-backspace filter as Read_Pwd, so both password boxes accept the same
	''' keys.
	''' </summary>
	Private Sub Write_Pwd_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Write_Pwd.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 48 To 57, 97 To 102, 8, 65 To 70
				'*0-9,a-f,A-F可以输入
			Case Else
				KeyAscii = 0
		End Select
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
