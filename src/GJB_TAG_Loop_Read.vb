Friend Class GJB_TAG_Loop_Read
	Inherits System.Windows.Forms.Form
	Dim exit_flag As Byte
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
       Dim dev_no, FWVersion As Integer
		Dim byte5(4) As Byte
		Dim byte49(48), tagtype(48) As Byte
		Dim byte101(100) As Byte

		' Exit stays disabled until the loop ends.
		Command2.Enabled = False
		' Command1 toggles: the first click starts the loop; a second click, handled during
		' DoEvents, sets exit_flag to 1 and the loop stops on its next pass.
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
			' 询唤， 得到当前读写器工作状态， 无符合的单一标签, 不建立通信ID
			If exit_flag = 1 Then Exit While
           FWVersion = GJB_Wake_TAG(dev_no, byte49(0), tagtype(0))
			' Any nonzero status skips the remaining steps and the alarm.
			If FWVersion <> 0 Then
				GoTo Out1
			End If
			If access_enable.CheckState = 1 Then
				' 电子标签密码效验设定
				' '0'字节:密码类型, 0:效验查询密码, 1:效验设置密码
				Dim Antenna1 As Byte
				Antenna1 = 0
                FWVersion = GJB_Access_Proc(dev_no, Antenna1)
				If FWVersion <> 0 Then GoTo Out1
				Antenna1 = 1
                FWVersion = GJB_Access_Proc(dev_no, Antenna1)
				If FWVersion <> 0 Then GoTo Out1
			End If
			byte5(0) = 3 : byte5(1) = 0 : byte5(2) = 0 : byte5(3) = 0 : byte5(4) = 8
			If read_enable.CheckState = 1 Then
                FWVersion = GJB_Read_TAG(dev_no, byte5(0), tagtype(0))
            End If
				' With reading off, FWVersion still holds the earlier zero, so this check passes.
				If FWVersion <> 0 Then GoTo Out1

				byte101(0) = 3 : byte101(1) = 0 : byte101(2) = 4 : byte101(3) = 0 : byte101(4) = 1 : byte101(5) = &H55 : byte101(6) = &H55
				If write_enable.CheckState = 1 Then
                FWVersion = GJB_Write_TAG(dev_no, byte101(0))
            End If
				If FWVersion <> 0 Then GoTo Out1
				FWVersion = GJB_Halt_TAG(dev_no)
            FWVersion = ALARM(dev_no, 7, 5, 5, 1)
        Out1:
			FWVersion = GJB_Halt_TAG(dev_no)
			' Without DoEvents the stop click is never handled, so the loop could not end.
			System.Windows.Forms.Application.DoEvents()
		End While

		Command2.Enabled = True

	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub


	Private Sub GJB_TAG_Loop_Read_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		access_enable.CheckState = 1
		read_enable.CheckState = 0
		write_enable.CheckState = 0
		exit_flag = 1
		Command1.Text = "测   试"
	End Sub
End Class
