''' <summary>
''' A form that runs a polling loop against a tag reader. Command1 toggles the loop: the same
''' handler runs again nested on a second click and flips exit_flag to stop it. Each pass wakes a
''' tag, may check two password types, then reads or writes as the checkboxes allow, halts the tag
''' and sounds an alarm. Any nonzero return jumps to Out1, which halts the tag before the next pass.
''' Command2 closes the form and is disabled while the loop runs.
''' </summary>
Friend Class GJB_TAG_Loop_Read
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' 1 means stopped. The loop tests it at the top of every pass.
	''' </summary>
	Dim exit_flag As Byte
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
       Dim dev_no, retn_int As Integer
		Dim read_para(4) As Byte
		Dim wake_para(48), read_data(48) As Byte
		Dim write_para(100) As Byte

		Command2.Enabled = False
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
			' 询唤， 得到当前读写器工作状态， 无符合的单一标签, 不建立通信ID
			If exit_flag = 1 Then Exit While
           retn_int = GJB_Wake_TAG(dev_no, wake_para(0), read_data(0))
			If retn_int <> 0 Then
				GoTo Out1
			End If
			If access_enable.CheckState = CheckState.Checked Then
				' 电子标签密码效验设定
				' '0'字节:密码类型, 0:效验查询密码, 1:效验设置密码
				Dim pwd_type As Byte
				' Type 0 is checked before type 1, and either failure skips to Out1.
				pwd_type = 0
                retn_int = GJB_Access_Proc(dev_no, pwd_type)
				If retn_int <> 0 Then GoTo Out1
				pwd_type = 1
                retn_int = GJB_Access_Proc(dev_no, pwd_type)
				If retn_int <> 0 Then GoTo Out1
			End If
			read_para(0) = 3 : read_para(1) = 0 : read_para(2) = 0 : read_para(3) = 0 : read_para(4) = 8
			If read_enable.CheckState = CheckState.Checked Then
                retn_int = GJB_Read_TAG(dev_no, read_para(0), read_data(0))
            End If
				' With reading off, retn_int still holds the earlier zero, so this check passes.
				If retn_int <> 0 Then GoTo Out1

				write_para(0) = 3 : write_para(1) = 0 : write_para(2) = 4 : write_para(3) = 0 : write_para(4) = 1 : write_para(5) = &H55 : write_para(6) = &H55
				If write_enable.CheckState = CheckState.Checked Then
                retn_int = GJB_Write_TAG(dev_no, write_para(0))
            End If
				If retn_int <> 0 Then GoTo Out1
				' A pass that succeeds halts the tag here and again at Out1.
				retn_int = GJB_Halt_TAG(dev_no)
            retn_int = ALARM(dev_no, 7, 5, 5, 1)
        Out1:
			retn_int = GJB_Halt_TAG(dev_no)
			' Lets a Command1 click run nested; that is the only way exit_flag changes mid-loop.
			System.Windows.Forms.Application.DoEvents()
		End While

		Command2.Enabled = True

	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub


	Private Sub GJB_TAG_Loop_Read_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		access_enable.CheckState = CheckState.Checked
		read_enable.CheckState = CheckState.Unchecked
		write_enable.CheckState = CheckState.Unchecked
		' Starting at 1 makes the first click start the loop.
		exit_flag = 1
		Command1.Text = "测   试"
	End Sub
End Class
