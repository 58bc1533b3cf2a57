' Repeatedly polls reader device 255 for tags until the user stops it. Command1 toggles exit_flag,
' where 1 means idle, and starts the loop. A second click, handled during DoEvents, sets the flag
' back to 1 so the running loop ends. Each pass wakes a tag, runs the access, read and write steps
' the checkboxes allow, then halts the tag and sounds an alarm if every step returned zero.
Option Explicit On
Friend Class EPC_TAG_Loop_Read
	Inherits System.Windows.Forms.Form
	Dim exit_flag As Byte
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim retn_int As Integer
		
		Dim dev_no As Integer
		Dim read_para(4) As Byte
		Dim wake_para(48) As Byte
		Dim read_data(48) As Byte
		
		Dim write_para(100) As Byte
		
		
		' Close stays disabled while the loop runs and is re-enabled only after the loop exits.
		Command2.Enabled = False
		If exit_flag = 1 Then
			Command1.Text = "断   开"
			exit_flag = 0
		Else
			Command1.Text = "测   试"
			exit_flag = 1
		End If
		
		wake_para(0) = &H1
		wake_para(1) = &H0
		wake_para(2) = &H0
		wake_para(3) = &H0
		dev_no = 255
		Do 
			If exit_flag = 1 Then Exit Do
			retn_int = EPC_Wake_TAG(dev_no, wake_para(0), read_data(0))
			If retn_int = 0 Then
				' An unchecked step is skipped and leaves retn_int at zero, so the chain continues
				' to the next step.
				If access_enable.CheckState = System.Windows.Forms.CheckState.Checked Then retn_int = EPC_Access_Proc(dev_no)
				If retn_int = 0 Then
					
					read_para(0) = &H3
					read_para(1) = &H0
					read_para(2) = &H0
					read_para(3) = &H8
					If read_enable.CheckState = System.Windows.Forms.CheckState.Checked Then retn_int = EPC_Read_TAG(dev_no, read_para(0), read_data(0))
					If retn_int = 0 Then
						write_para(0) = &H3
						write_para(1) = &H0
						write_para(2) = &H0
						write_para(3) = &H1
						write_para(4) = &H55
						write_para(5) = &H55
						If write_enable.CheckState = System.Windows.Forms.CheckState.Checked Then retn_int = EPC_Write_TAG(dev_no, write_para(0))
						If retn_int = 0 Then
							retn_int = EPC_Halt_TAG(dev_no)
							retn_int = ALARM(dev_no, 7, 5, 5, 1)
						End If
					End If
				End If
			End If
			' Halts the tag after every pass whatever the result, and DoEvents lets the stopping
			' click arrive.
			retn_int = EPC_Halt_TAG(dev_no)
			System.Windows.Forms.Application.DoEvents()
		Loop 
		Command2.Enabled = True
	End Sub
	
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	
    Private Sub EPC_TAG_Loop_Read_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        access_enable.CheckState = System.Windows.Forms.CheckState.Checked
        read_enable.CheckState = System.Windows.Forms.CheckState.Unchecked
        write_enable.CheckState = System.Windows.Forms.CheckState.Unchecked
        ' Starts idle, so the first Command1 click sets the flag to 0 and begins the loop.
        exit_flag = 1
        Command1.Text = "测   试"
    End Sub
End Class
