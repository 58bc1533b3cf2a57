Option Strict Off
Option Explicit On
''' <summary>
''' The loop of GJB_TAG_Loop_Read with the GB calls: wake, check the passwords of user area 1, read
''' and write it, halt, and sound the alarm after a good pass.
''' </summary>
Friend Class GB_TAG_Loop_Read
	Inherits System.Windows.Forms.Form
	Dim exit_flag As Byte

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim dev_no, retn_int As Integer
		Dim read_para(4) As Byte
		Dim wake_para(48), read_data(48) As Byte
		Dim write_para(100) As Byte

		Command2.Enabled = False
		' A second click, handled during DoEvents, sets exit_flag to 1 and the loop stops on its
		' next pass.
		If exit_flag = 1 Then
			Me.Command1.Text = "断   开"
			exit_flag = 0
		Else
			Me.Command1.Text = "测   试"
			exit_flag = 1
		End If

		wake_para(0) = 0 : wake_para(1) = 0 : wake_para(2) = 0 : wake_para(3) = 0
		dev_no = 255
		While True
			If exit_flag = 1 Then Exit While
			retn_int = GB_Wake_TAG(dev_no, wake_para(0), read_data(0))
			If retn_int <> 0 Then
				GoTo Out1
			End If
			If access_enable.CheckState = CheckState.Checked Then
				' 用户区1的读密码与写密码校验
				retn_int = GB_Access_Proc(dev_no, 3, 0)
				If retn_int <> 0 Then GoTo Out1
				retn_int = GB_Access_Proc(dev_no, 3, 1)
				If retn_int <> 0 Then GoTo Out1
			End If
			read_para(0) = 3 : read_para(1) = 0 : read_para(2) = 4 : read_para(3) = 0 : read_para(4) = 8
			If read_enable.CheckState = CheckState.Checked Then
				retn_int = GB_Read_TAG(dev_no, read_para(0), read_data(0))
			End If
			If retn_int <> 0 Then GoTo Out1

			write_para(0) = 3 : write_para(1) = 0 : write_para(2) = 4 : write_para(3) = 0 : write_para(4) = 1 : write_para(5) = &H55 : write_para(6) = &H55
			If write_enable.CheckState = CheckState.Checked Then
				retn_int = GB_Write_TAG(dev_no, write_para(0))
			End If
			If retn_int <> 0 Then GoTo Out1
			retn_int = GB_Halt_TAG(dev_no)
			retn_int = ALARM(dev_no, 7, 5, 5, 1)
Out1:
			retn_int = GB_Halt_TAG(dev_no)
			System.Windows.Forms.Application.DoEvents()
		End While

		Command2.Enabled = True
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub

	Private Sub GB_TAG_Loop_Read_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		access_enable.CheckState = CheckState.Checked
		read_enable.CheckState = CheckState.Unchecked
		write_enable.CheckState = CheckState.Unchecked
		exit_flag = 1
		Command1.Text = "测   试"
	End Sub
End Class
