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
		Dim dev_no, FWVersion As Integer
		Dim byte5(4) As Byte
		Dim byte49(48), tagtype(48) As Byte
		Dim byte101(100) As Byte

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

		byte49(0) = 0 : byte49(1) = 0 : byte49(2) = 0 : byte49(3) = 0
		dev_no = 255
		While True
			If exit_flag = 1 Then Exit While
			FWVersion = GB_Wake_TAG(dev_no, byte49(0), tagtype(0))
			If FWVersion <> 0 Then
				GoTo Out1
			End If
			If access_enable.CheckState = 1 Then
				' 用户区1的读密码与写密码校验
				FWVersion = GB_Access_Proc(dev_no, 3, 0)
				If FWVersion <> 0 Then GoTo Out1
				FWVersion = GB_Access_Proc(dev_no, 3, 1)
				If FWVersion <> 0 Then GoTo Out1
			End If
			byte5(0) = 3 : byte5(1) = 0 : byte5(2) = 4 : byte5(3) = 0 : byte5(4) = 8
			If read_enable.CheckState = 1 Then
				FWVersion = GB_Read_TAG(dev_no, byte5(0), tagtype(0))
			End If
			If FWVersion <> 0 Then GoTo Out1

			byte101(0) = 3 : byte101(1) = 0 : byte101(2) = 4 : byte101(3) = 0 : byte101(4) = 1 : byte101(5) = &H55 : byte101(6) = &H55
			If write_enable.CheckState = 1 Then
				FWVersion = GB_Write_TAG(dev_no, byte101(0))
			End If
			If FWVersion <> 0 Then GoTo Out1
			FWVersion = GB_Halt_TAG(dev_no)
			FWVersion = ALARM(dev_no, 7, 5, 5, 1)
Out1:
			FWVersion = GB_Halt_TAG(dev_no)
			System.Windows.Forms.Application.DoEvents()
		End While

		Command2.Enabled = True
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub

	Private Sub GB_TAG_Loop_Read_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		access_enable.CheckState = 1
		read_enable.CheckState = 0
		write_enable.CheckState = 0
		exit_flag = 1
		Command1.Text = "测   试"
	End Sub
End Class
