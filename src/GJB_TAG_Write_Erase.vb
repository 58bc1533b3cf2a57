' Lets the user block-erase part of a tag's memory: the erase button reads a device number, a
' memory bank and a hex start address and length from the form, packs them into bytes for
' GJB_Erase_TAG and logs the outcome. Key handlers keep the two hex fields to hex digits and
' backspace, and Load sets the defaults the button reads.
Option Strict Off
Option Explicit On

Friend Class GJB_TAG_Write_Erase
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		Dim dev_no As Integer
		Dim ret As Integer
        Dim bank As Integer
        Dim erase_para(6) As Byte
        Dim tmp_x As String

        Dim pc_id_text As String
		' Four spaces are appended so Mid always has two characters to read, even when pc_id is
		' empty or shorter; "1A..." gives dev_no 26, and blank text gives 0.
		pc_id_text = RFID08.pc_id.Text & "    "
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		
		
		' The radio buttons map to banks 0 to 2; anything else, including M_User, which Load
		' checks by default, gives bank 3.
		If M_Tid.Checked Then
			bank = 0
		ElseIf M_Code.Checked Then 
			bank = 1
		ElseIf M_Safe.Checked Then 
			bank = 2
		Else
			bank = 3
		End If
		erase_para(0) = bank

        tmp_x = Erase_address.Text
        ' Zero-padding and reading two characters from four before the end gives the high byte of
        ' the last four hex digits, so "1A3" becomes "00001A3", this reads "01", and the low-byte
        ' step reads "A3", or 163.
        tmp_x = Mid("0000" & tmp_x, Len("0000" & tmp_x) - 3, 2)
        erase_para(1) = Val("&h" & tmp_x)

        tmp_x = Erase_address.Text
        tmp_x = Mid("0000" & tmp_x, Len("0000" & tmp_x) - 1, 2)
        erase_para(2) = Val("&h" & tmp_x)

        ' The length is split into high and low bytes like the address, so digits beyond the last
        ' four are dropped and empty text gives 0 and 0.
        tmp_x = Erase_Len.Text
        tmp_x = Mid("0000" & tmp_x, Len("0000" & tmp_x) - 3, 2)
        erase_para(3) = Val("&h" & tmp_x)

        tmp_x = Erase_Len.Text
        tmp_x = Mid("0000" & tmp_x, Len("0000" & tmp_x) - 1, 2)
        erase_para(4) = Val("&h" & tmp_x)

        ' Elements 0 to 4 hold bank, address high, address low, length high and length low, in
        ' that order.
        ret = GJB_Erase_TAG(dev_no, erase_para(0))
		
		
		' A return of 0 means success and 1 means failure; any other value also shows
		' erase_para(0) in hex as the error code.
		If (ret = 0) Then
			Erase_result.Items.Add(" 块擦除标签数据成功！ ")
		ElseIf (ret = 1) Then 
			Erase_result.Items.Add(" 块擦除标签数据失败！")
		Else
			Erase_result.Items.Add(" 块擦除标签数据失败！ 错误代码=" & Hex(erase_para(0)))
		End If
		
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Erase_result.Items.Clear()
	End Sub
	
	Private Sub Erase_address_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Erase_address.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Anything that is not a hex digit or backspace becomes character 0 and is marked handled,
        ' so the text box never receives it.
        If KeyAscii >= Asc("0") And KeyAscii <= Asc("9") Then

        ElseIf KeyAscii >= Asc("a") And KeyAscii <= Asc("f") Then

        ElseIf KeyAscii = 8 Then

        ElseIf KeyAscii >= Asc("A") And KeyAscii <= Asc("F") Then

        Else
            KeyAscii = 0
        End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    Private Sub Erase_Len_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Erase_Len.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii >= Asc("0") And KeyAscii <= Asc("9") Then

        ElseIf KeyAscii >= Asc("a") And KeyAscii <= Asc("f") Then

        ElseIf KeyAscii = 8 Then

        ElseIf KeyAscii >= Asc("A") And KeyAscii <= Asc("F") Then

        Else
            KeyAscii = 0
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
	
	Private Sub GJB_TAG_Write_Erase_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		M_User.Checked = True
		' With Option Strict Off these numbers become the texts "0" and "1".
		Erase_address.Text = 0
		Erase_Len.Text = 1
	End Sub
	
	''' <summary>
	''' Applies the same filter by changing KeyAscii in place; with no Handles clause it runs only
	''' when called.
	''' </summary>
	Private Sub Write_Len_KeyPress(ByRef KeyAscii As Short)
		
		
		If KeyAscii >= Asc("0") And KeyAscii <= Asc("9") Then
			
		ElseIf KeyAscii >= Asc("a") And KeyAscii <= Asc("f") Then
			
		ElseIf KeyAscii = 8 Then
			
		ElseIf KeyAscii >= Asc("A") And KeyAscii <= Asc("F") Then
			
		Else
			KeyAscii = 0
		End If
	End Sub
	
	Private Sub Write_Start_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii >= Asc("0") And KeyAscii <= Asc("9") Then

        ElseIf KeyAscii >= Asc("a") And KeyAscii <= Asc("f") Then

        ElseIf KeyAscii = 8 Then

        ElseIf KeyAscii >= Asc("A") And KeyAscii <= Asc("F") Then

        Else
            KeyAscii = 0
        End If
    End Sub
End Class
