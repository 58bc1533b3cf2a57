Option Strict Off
Option Explicit On
''' <summary>
''' Links to the reader over TCP at the IP address and port typed in, the fields yset_ip_address
''' reads and writes.
''' </summary>
Friend Class y_tcp_connect
	Inherits System.Windows.Forms.Form

	Private Sub y_tcp_connect_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		ip_address.Mask = "###.###.###.###"
		port_address.Mask = "#####"
	End Sub

	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		Dim k As Integer
		Dim i As Byte
		Dim ip_bits(4) As Byte
		Dim buf_string() As String
		Dim dev_no As Integer
		dev_no = Val("&H" & Mid(RFID08.pc_id.Text & "    ", 1, 2))

		' The mask keeps its dots, so the text splits into the four parts of the address.
		buf_string = Split(ip_address.Text, ".")
		For i = 0 To 3
			ip_bits(i) = Val(buf_string(i)) And &HFF
		Next i

		k = TCP_LinkCom(dev_no, Val(port_address.Text), ip_bits(0))
		If k = 0 Then
			result.Text = " 设备联接成功！"
			' The main window enables the same reader commands as after a link through 联接.
			For Each command As Button In New Button() {RFID08.lampa, RFID08.TCP_Link, RFID08.Reseta, RFID08.Unlinka, RFID08.Set_para, RFID08.Set_Device, RFID08.Set_Tag_A, RFID08.Set_GB, RFID08.Set_GJB, RFID08.PSAM_Command, RFID08.GB_Cycle_Read, RFID08.GJB_Cycle_Read, RFID08.EPC_Cycle_Read, RFID08.Command1, RFID08.Command2}
				command.Enabled = True
			Next
		Else
			result.Text = " 设备联接不成功！"
		End If
	End Sub

	Private Sub Button3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3.Click
		Me.Close()
	End Sub
End Class
