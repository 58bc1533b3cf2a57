' Checks a tag access password: Command1 takes a device number from the main form's pc_id, maps
' the checked option to password type 0–3, calls GJB_Access_Proc, and reports success only when it
' returns zero.
Option Strict Off
Option Explicit On
Friend Class GJB_TAG_Access_Key
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim dev_no As Integer
        Dim pc_id_text As String
        Dim Pwd_Type As Byte
        Dim Result1 As Integer
		
		' The spaces make sure the two-character slice below exists even when pc_id is shorter.
		pc_id_text = RFID08.pc_id.Text + "    "
		' The first two characters of pc_id are read as a hex byte, e.g. "3000" gives &H30
		' = 48.
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))

		If Read_Pwd.Checked = True Then
			Pwd_Type = 0
		ElseIf Write_Pwd.Checked = True Then 
			Pwd_Type = 1
		ElseIf Lock_Pwd.Checked = True Then 
			Pwd_Type = 2
		ElseIf Kill_Pwd.Checked = True Then 
			Pwd_Type = 3
		Else
			' If no option is checked, it falls back to the read password, type 0.
			Pwd_Type = 0
		End If
		
        Result1 = GJB_Access_Proc(dev_no, Pwd_Type)

        If Result1 = 0 Then
            Result.Text = " 密码校验成功！ "
        Else
            Result.Text = " 密码校验失败！ "
        End If
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Close()
	End Sub
	
	Private Sub GJB_TAG_Access_Key_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Checks the read option on load, so one option is always selected at the start.
		Read_Pwd.Checked = True
	End Sub
End Class
