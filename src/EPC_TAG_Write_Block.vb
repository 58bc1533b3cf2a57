' Builds a block-write request for an RFID tag from this form's controls, sends it through
' EPC_Write_Block_TAG and logs the outcome in the Result list. The click handler packs bank, a
' two-byte start address, a word count and the data bytes into one byte buffer and passes the
' buffer's first element to the call. Key filters limit the address, length and data boxes to hex
' digits and backspace, and choosing the EPC bank moves the start address to 2.
Option Strict Off
Option Explicit On
Friend Class EPC_TAG_Write_Block
	Inherits System.Windows.Forms.Form
	
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
Dim W_Data() As Byte
Dim lens As Byte
Dim stadd As String
Dim dev_no As Integer
    Dim cret As Integer
ReDim W_Data(100)
        On Error GoTo Write_error

        ' The spaces keep Mid$ at two characters, so an empty pc_id gives Val("&H  ") = 0; "3000"
        ' gives &H30 = 48.
        dev_no = Val("&H" + Mid$(RFID08.pc_id.Text + "    ", 1, 2))

        ' Under Option Strict Off the first character of the bank text converts straight to a
        ' byte, so "3--User" gives 3.
        W_Data(0) = Mid$(Write_Bank.Text, 1, 1)

        ' Zero-padding on the left, then taking the last four characters as two hex bytes, high
        ' byte first: "2" becomes "00002", giving W_Data(1) = 0 and W_Data(2) = 2; longer input
        ' keeps only its last four digits.
        stadd = "0000" + Write_Start.Text
        W_Data(1) = Val("&h" + Mid$(stadd, Len(stadd) - 3, 2))
        W_Data(2) = Val("&h" + Mid$(stadd, Len(stadd) - 1, 2))

        stadd = "00" + Write_Len.Text
        W_Data(3) = Val("&h" + Mid$(stadd, Len(stadd) - 1, 2))
        Dim lengths As Byte

        ' Each word is two bytes, so a count of 2 fills W_Data(4) to W_Data(7). A count of 0 makes
        ' CByte(-1) overflow, and counts above 127 overflow lengths; both jump to Write_error.
        lengths = W_Data(3) * 2

        For lens = 0 To CByte(lengths - 1)
            ' Data text shorter than the requested bytes is padded with zeros, so missing bytes
            ' are sent as 0.
            W_Data(lens + 4) = Val("&h" + Mid$(Trim$(Write_Data.Text + "00000000000000000"), lens * 2 + 1, 2))
        Next lens

        cret = EPC_Write_Block_TAG(dev_no, W_Data(0))
        If cret = 0 Then
            Result.Items.Add(" 块写标签数据成功！ ")
        ElseIf cret = 1 Then
            ' On return code 1, W_Data(0) is read back after the call and shown in hex as the
            ' error code.
            Result.Items.Add(" 块写标签数据失败！ 错误代码=" + Hex(W_Data(0)))
        Else
            Result.Items.Add(" 块写标签数据失败！")
        End If
        Exit Sub
Write_error: 
        Result.Items.Add(" 块写标签数据失败！")
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Close 
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Result.Items.Clear 
	End Sub
	
	Private Sub EPC_TAG_Write_Block_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Write_Bank.Items.Add("0--Reserved") 
		Write_Bank.Items.Add("1--EPC") 
		Write_Bank.Items.Add("2--TID") 
		Write_Bank.Items.Add("3--User") 
		Write_Bank.Text = "3--User"
		
		' Defaults to writing one word at address 0 of the User bank.
		Write_Len.Text = 1
		Write_Start.Text = 0
		
	End Sub
	
	Private Sub Write_Bank_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Write_Bank.TextChanged
		If (Write_Bank.Text = "1--EPC") Then
			Write_Start.Text = 2
		End If
	End Sub
	
	Private Sub Write_Bank_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Write_Bank.SelectedIndexChanged
		If (Write_Bank.Text = "1--EPC") Then
			Write_Start.Text = 2
		End If
		
	End Sub
	
	Private Sub Write_bank_DragDrop(ByRef Source As System.Windows.Forms.Control, ByRef X As Single, ByRef Y As Single)
		If (Write_Bank.Text = "1--EPC") Then
			Write_Start.Text = 2
		End If
	End Sub
	
	Private Sub Write_Data_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Write_Data.KeyPress
		' Any key other than 0-9, a-f, A-F or backspace becomes Chr(0) and is marked handled, so
		' the box drops it.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 48 To 57
				
			Case 97 To 102
				
			Case 8
				
			Case 65 To 70
				
			Case Else
				KeyAscii = 0
		End Select
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Write_Len_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Write_Len.KeyPress
		' Same hex-only filter as the data box.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 48 To 57
				
			Case 97 To 102
				
			Case 8
				
			Case 65 To 70
				
			Case Else
				KeyAscii = 0
		End Select
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Write_Start_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Write_Start.KeyPress
		' Same hex-only filter as the data box.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 48 To 57
				
			Case 97 To 102
				
			Case 8
				
			Case 65 To 70
				
			Case Else
				KeyAscii = 0
		End Select
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
