Friend Class EPC_TAG_Lock
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim R_CODE, dev_no As Integer
		Dim pc_id_text As String
		Dim Mem(6) As Byte
		Dim A_Bit As Byte
		
		pc_id_text = RFID08.pc_id.Text & "    "
		' The first two characters of pc_id are read as a hex number, so "0C..." gives
		' dev_no = 12; empty text gives 0.
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))

		' Mem(0) to Mem(4) hold the kill, access, EPC, TID and user areas in that order, and
		' EPC_Lock_TAG is handed Mem(0), so that order must not change.
		For A_Bit = 0 To 4
			Mem(A_Bit) = 0
		Next A_Bit
        'Reserved_Pwd
        '灭活口令区
        '读/写保护
		If Kill_Write_Flag.CheckState = CheckState.Checked Then
			' Each area byte uses four bits: &H8 and &H4 for the two flag boxes, &H2 and &H1 for
			' the two protect/lock boxes. With all four ticked the byte is &HF.
			Mem(0) = Mem(0) Or &H8
		End If
        '永久锁定
		If Kill_Pera_Flag.CheckState = CheckState.Checked Then
			Mem(0) = Mem(0) Or &H4
		End If
        '读/写保护
		If Kill_Write_Pwd.CheckState = CheckState.Checked Then
			Mem(0) = Mem(0) Or &H2
		End If
        '永久锁定
		If Kill_Pera_Pwd.CheckState = CheckState.Checked Then
			Mem(0) = Mem(0) Or &H1
		End If
        'Reserved_Pwd

        'Access_Pwd
        '访问口令区
        '读/写保护
		If Access_Write_Flag.CheckState = CheckState.Checked Then
			Mem(1) = Mem(1) Or &H8
		End If
        '永久锁定
		If Access_Pera_Flag.CheckState = CheckState.Checked Then
			Mem(1) = Mem(1) Or &H4
		End If
        '读/写保护
		If Access_Write_Pwd.CheckState = CheckState.Checked Then
			Mem(1) = Mem(1) Or &H2
		End If
        '永久锁定
		If Access_Pera_Pwd.CheckState = CheckState.Checked Then
			Mem(1) = Mem(1) Or &H1
		End If
        'Access_Pwd

        'EPCMem
        'EPC区
        '读/写保护
		If EPC_Write_Flag.CheckState = CheckState.Checked Then
			Mem(2) = Mem(2) Or &H8
		End If
        '永久锁定
		If EPC_Pera_Flag.CheckState = CheckState.Checked Then
			Mem(2) = Mem(2) Or &H4
		End If
        '读/写保护
		If EPC_Write_Pwd.CheckState = CheckState.Checked Then
			Mem(2) = Mem(2) Or &H2
		End If
        '永久锁定
		If EPC_Pera_Pwd.CheckState = CheckState.Checked Then
			Mem(2) = Mem(2) Or &H1
		End If
        'EPCMem

        'TID
        'TID区
        '读/写保护
		If TID_Write_Flag.CheckState = CheckState.Checked Then
			Mem(3) = Mem(3) Or &H8
		End If
        '永久锁定
		If TID_Pera_Flag.CheckState = CheckState.Checked Then
			Mem(3) = Mem(3) Or &H4
		End If
        '读/写保护
		If TID_Write_Pwd.CheckState = CheckState.Checked Then
			Mem(3) = Mem(3) Or &H2
		End If
        '永久锁定
		If TID_Pera_Pwd.CheckState = CheckState.Checked Then
			Mem(3) = Mem(3) Or &H1
		End If
        'TID

        'USER
        '用户区
        '读/写保护
		If User_Write_Flag.CheckState = CheckState.Checked Then
			Mem(4) = Mem(4) Or &H8
		End If
        '永久锁定
		If User_Pera_Flag.CheckState = CheckState.Checked Then
			Mem(4) = Mem(4) Or &H4
		End If
        '读/写保护
		If User_Write_Pwd.CheckState = CheckState.Checked Then
			Mem(4) = Mem(4) Or &H2
		End If
        '永久锁定
		If User_Pera_Pwd.CheckState = CheckState.Checked Then
			Mem(4) = Mem(4) Or &H1
		End If
        'USER

		R_CODE = EPC_Lock_TAG(dev_no, Mem(0))
		
		If R_CODE = 0 Then
			result.Text = " 锁定标签成功！ "
		ElseIf R_CODE = 1 Then 
			' Error code 1 shows the value of Mem(0) after the call; other non-zero codes show no
			' code.
			result.Text = " 锁定标签失败！ 错误代码=" & Str(Mem(0))
		Else
			result.Text = " 锁定标签失败！"
		End If
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		result.Text = " "
	End Sub
End Class
