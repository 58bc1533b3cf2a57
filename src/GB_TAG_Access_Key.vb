' Windows form that checks a password on a tag through GB_Access_Proc. When the button is clicked
' it reads the device number from the RFID08 form's pc_id text and turns the checked radio buttons
' into a bank code and a password-type code. It then shows a success or failure message in Result.
' The CheckedChanged handlers only change the captions of the two password-type options to match
' the kind of bank chosen, so they never change the codes that are sent. Late-bound access to
' eventSender.Checked in those handlers relies on Option Strict Off.
Option Strict Off
Option Explicit On

Friend Class GB_TAG_Access_Key
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		Dim ret As Integer
		Dim pc_id_text As String
		Dim dev_no As Integer
		Dim bank As Byte
		Dim pwd_type As Byte
		
		
		' Padding with spaces means a blank or one-character field still yields a two-character
		' slice. Val then stops at the first non-hex character, so a blank field gives device 0.
		pc_id_text = RFID08.pc_id.Text & "    "
		
		' The first two characters are read as hexadecimal. For example, pc_id "0A…" gives
		' Val("&H0A") = 10.
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		
		' Checked in chain order: TID 0, code 1, safe 2, and M_UserN gives N + 2 (M_User5 gives
		' 7). If nothing is checked the code falls back to 0, the same as TID.
		If M_Tid.Checked = True Then
			bank = 0
		ElseIf M_Code.Checked = True Then 
			bank = 1
		ElseIf M_Safe.Checked = True Then 
			bank = 2
		ElseIf M_User1.Checked = True Then 
			bank = 3
		ElseIf M_User2.Checked = True Then 
			bank = 4
		ElseIf M_User3.Checked = True Then 
			bank = 5
		ElseIf M_User4.Checked = True Then 
			bank = 6
		ElseIf M_User5.Checked = True Then 
			bank = 7
		ElseIf M_User6.Checked = True Then 
			bank = 8
		ElseIf M_User7.Checked = True Then 
			bank = 9
		ElseIf M_User8.Checked = True Then 
			bank = 10
		ElseIf M_User9.Checked = True Then 
			bank = 11
		ElseIf M_User10.Checked = True Then 
			bank = 12
		ElseIf M_User11.Checked = True Then 
			bank = 13
		ElseIf M_User12.Checked = True Then 
			bank = 14
		ElseIf M_User13.Checked = True Then 
			bank = 15
		ElseIf M_User14.Checked = True Then 
			bank = 16
		ElseIf M_User15.Checked = True Then 
			bank = 17
		ElseIf M_User16.Checked = True Then 
			bank = 18
		Else 
			bank = 0
		End If
		
		' Read maps to 0 and write to 1. If neither is checked the code defaults to 0, the same as
		' read.
		If Read_Pwd.Checked = True Then
			pwd_type = 0
		ElseIf Write_Pwd.Checked = True Then 
			pwd_type = 1
		Else
			pwd_type = 0
		End If
		
		' A return of 0 means success, and any other value means failure.
		ret = GB_Access_Proc(dev_no, bank, pwd_type)
		' Result is overwritten on every click, so an earlier outcome never lingers after a new
		' attempt.
		If ret = 0 Then
			Result.Text = " 密码校验成功！ "
		Else
			Result.Text = " 密码校验失败！ "
		End If
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Only closes this form. The device selection stays on RFID08.
		Close()
	End Sub
	
	Private Sub GB_TAG_Access_Key_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' TID and code cannot be chosen here, so in practice bank codes 0 and 1 are reached only
		' through the fallback branch.
		M_Tid.Enabled = False
		M_Code.Enabled = False
		' A default bank and password type guarantee the click handler has a selection. Setting
		' M_User1 also raises its CheckedChanged, which sets the user-bank captions.
		M_User1.Checked = True
		Read_Pwd.Checked = True
	End Sub
	
	''' <summary>
	''' Unchecking the previous button raises this event too. The Checked guard keeps that event
	''' from overwriting the captions set by the newly checked button.
	''' </summary>
	Private Sub M_Code_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_Code.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "灭活口令"
			Write_Pwd.Text = "锁定口令"
		End If
	End Sub
	
	Private Sub M_Safe_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_Safe.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "灭活口令"
			Write_Pwd.Text = "锁定口令"
		End If
	End Sub
	
	''' <summary>
	''' TID, code and safe share one pair of captions, while every user bank shares another. A new
	''' bank button needs a matching handler, or the captions keep whatever the last handler set.
	''' </summary>
	Private Sub M_Tid_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_Tid.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "灭活口令"
			Write_Pwd.Text = "锁定口令"
		End If
	End Sub
	
	''' <summary>
	''' The sixteen user-bank handlers are identical and only relabel the options. Read_Pwd and
	''' Write_Pwd still send 0 and 1 under either caption.
	''' </summary>
	Private Sub M_User1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User1.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User10.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User11_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User11.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User12_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User12.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User13_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User13.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User14_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User14.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User15_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User15.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User16_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User16.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User2.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User3.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User4.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User5.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User6.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User7.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	Private Sub M_User8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User8.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	''' <summary>
	''' Last of the user-bank handlers. Its caption text must stay the same as the other user
	''' handlers so that the captions don't depend on which user bank was checked.
	''' </summary>
	Private Sub M_User9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User9.CheckedChanged
		If eventSender.Checked Then
			Read_Pwd.Text = "读取口令"
			Write_Pwd.Text = "写入口令"
		End If
	End Sub
	
	
End Class
