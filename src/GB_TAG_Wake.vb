' Builds a wake-tag request from the form's radio buttons and hex text boxes, hands it to
' GB_Wake_TAG and shows the reply bytes as hex. Command1 fills wr_data in a fixed layout: byte 0
' is the area chosen by radio button, bytes 1 and 2 are the start address, byte 3 is the match
' length in bits, and the mask bytes follow from byte 4. The KeyPress handlers keep the three text
' boxes to hex digits, so the Val("&H" ...) conversions read hex. Load sets the defaults the click
' handler reads.
Option Strict Off
Option Explicit On
Friend Class GB_TAG_Wake
    Inherits System.Windows.Forms.Form
	'唤醒标签
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim ret As Integer
		Dim cc As Byte
		Dim dev_no As Integer
		Dim wr_data(48) As Byte
		Dim rd_data(48) As Byte
		Dim rd_data_len As Byte
		Dim id_str As String
		Dim pc_id_text As String
		
		pc_id_text = RFID08.pc_id.Text & "    "
		' The padding keeps Mid from running short on a short ID; the first two characters are
		' read as a hex reader number.
		dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
		
		Dim btAddress, bytText As String
        Dim MaskType As Byte

        ' The first checked button wins; with none checked MaskType falls back to 0, the same
        ' value as M_Tid.
        If M_Tid.Checked = True Then
            MaskType = 0
        ElseIf M_Code.Checked = True Then
            MaskType = 1
        ElseIf M_safe.Checked = True Then
            MaskType = 2
        ElseIf M_User1.Checked = True Then
            MaskType = 3
        ElseIf M_User2.Checked = True Then
            MaskType = 4
        ElseIf M_User3.Checked = True Then
            MaskType = 5
        ElseIf M_User4.Checked = True Then
            MaskType = 6
        ElseIf M_User5.Checked = True Then
            MaskType = 7
        ElseIf M_User6.Checked = True Then
            MaskType = 8
        ElseIf M_User7.Checked = True Then
            MaskType = 9
        ElseIf M_User8.Checked = True Then
            MaskType = 10
        ElseIf M_User9.Checked = True Then
            MaskType = 11

        ElseIf M_User10.Checked = True Then
            MaskType = 12
        ElseIf M_User11.Checked = True Then
            MaskType = 13
        ElseIf M_User12.Checked = True Then
            MaskType = 14
        ElseIf M_User13.Checked = True Then
            MaskType = 15
        ElseIf M_User14.Checked = True Then
            MaskType = 16
        ElseIf M_User15.Checked = True Then
            MaskType = 17
        ElseIf M_User16.Checked = True Then
            MaskType = 18

        Else
            MaskType = 0
        End If
        wr_data(0) = MaskType

        '开始地址
        btAddress = Wake_Address.Text
        ' Padding with four zeros keeps only the last four hex digits: "1A3" becomes "00001A3",
        ' length 7, so Mid from 4 gives "01" for wr_data(1) and the next step takes "A3" for
        ' wr_data(2).
        btAddress = Mid("0000" & btAddress, Len("0000" & btAddress) - 3, 2)
        wr_data(1) = Val("&h" & btAddress)
        btAddress = Wake_Address.Text
        btAddress = Mid("0000" & btAddress, Len("0000" & btAddress) - 1, 2)
        wr_data(2) = Val("&h" & btAddress)

        '匹配长度
        btAddress = Wake_Len.Text
        ' Only the last two hex digits count, so "12" means 18 bits.
        btAddress = Mid("00" & btAddress, Len("00" & btAddress) - 1, 2) ' 不写默认为00

        wr_data(3) = Val("&h" & btAddress)

        '匹配值
        rd_data_len = Int(wr_data(3) / 8)
        If wr_data(3) Mod 8 > 0 Then
            rd_data_len = rd_data_len + 1
        End If


        If rd_data_len > 0 Then
            For cc = 0 To (rd_data_len - 1)
                ' Byte cc comes from characters 2*cc+1 and 2*cc+2 of the mask, read from the left;
                ' the trailing zeros make a short mask send zero bytes for the missing pairs.
                wr_data(4 + cc) = Val("&h" & Mid(Trim(Wake_Mask.Text & "000000000000000000"), cc * 2 + 1, 2))

            Next
        End If

        ' The first element of each buffer is passed; on success rd_data(0) holds the count of
        ' reply bytes that follow it.
        ret = GB_Wake_TAG(dev_no, wr_data(0), rd_data(0))
        If ret = 0 Then

            result.Text = " 唤醒标签成功！ "

            id_str = ""
            rd_data_len = rd_data(0)
            ' A count of zero skips the loop and leaves id_str empty.
            For cc = 1 To rd_data_len

                ' Each byte becomes exactly two hex digits: 5 gives "005", trimmed to "05".
                bytText = Mid("00" & Hex(rd_data(cc)), Len("00" & Hex(rd_data(cc))) - 1, 2)

                ' The first byte is followed by two spaces and every later one is preceded by one,
                ' so the first pair stands three spaces apart.
                If cc = 1 Then
                    id_str = bytText + "  "
                Else
                    id_str = id_str + " " + bytText
                End If
            Next cc
            result.Text = " 唤醒标签成功, 编码区= " & id_str
        Else
            result.Text = " 唤醒标签失败！"
        End If
    End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	
	Private Sub GB_TAG_Wake_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		M_Tid.Checked = True
		' With address, length and mask at zero, a default request sends no mask bytes.
		Wake_Address.Text = 0
		Wake_Len.Text = 0
		Wake_Mask.Text = "0"
	End Sub
	
	Private Sub Wake_Address_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Wake_Address.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Digits (48-57), a-f, A-F and backspace (8) pass through; any other key becomes code 0
        ' and is marked handled, so it never reaches the box.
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
	
	''' <summary>
	''' Same filter as the address box, keeping the length hex.
	''' </summary>
	Private Sub Wake_Len_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Wake_Len.KeyPress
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
	
	''' <summary>
	''' Same filter again, so the mask holds only hex pairs.
	''' </summary>
	Private Sub Wake_Mask_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Wake_Mask.KeyPress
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
