''' <summary>
''' Reads and writes a card-reader parameter block for the device whose number comes from the first
''' two hex characters of the main form's pc_id box. Reading fills a byte array through
''' Get_Menjin_Param and spreads bytes 0 to 4 across the enable box, the bank, address and length
''' hex boxes and the output format list. Writing packs the same five controls back into bytes 0 to
''' 4 and sends them with Set_Menjin_Param. The KeyPress handlers keep typed input in the three hex
''' boxes to hex digits and backspace, which the write path's hex parsing relies on.
''' </summary>
Public Class Set_Menjin
    Private Sub Yread_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Yread.Click
        Dim dev_no As Integer
        Dim checkrtn As Integer
        Dim readerParam(10) As Byte
        ' Four trailing spaces keep Mid from running short when pc_id holds fewer than two
        ' characters; for example "1A" gives &H1A, device 26.
        Dim pc_id_text As String = RFID08.pc_id.Text + "    "

        On Error GoTo err_Renamed
        dev_no = Val("&H" + Mid(pc_id_text, 1, 2))
        ' Passing the first element lets the call fill the array from index 0; a return of 0
        ' counts as success, and any other value leaves the controls unchanged.
        checkrtn = Get_Menjin_Param(dev_no, readerParam(0))
        If checkrtn = 0 Then
            result.Text = " 读门禁读卡头参数成功！ "
        Else
            result.Text = " 读门禁读卡头参数失败！"
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Exit Sub
        End If

        ' Byte 0 is the enable flag, and only the value 1 ticks the box.
        If readerParam(0) = 1 Then
            reader_enable.CheckState = System.Windows.Forms.CheckState.Checked 'value = 1
        Else
            reader_enable.CheckState = System.Windows.Forms.CheckState.Unchecked 'value = 0
        End If

        ' Bytes 1 to 3 are shown in hex without padding, so 10 appears as "A".
        Read_Bank.Text = Hex(readerParam(1))
        address.Text = Hex(readerParam(2))
        Read_len.Text = Hex(readerParam(3))
        If readerParam(4) = 0 Then
            outputformat.Text = "0--WIG 26"
        ElseIf readerParam(4) = 1 Then
            outputformat.Text = "1--WIG 32"
        ElseIf readerParam(4) = 2 Then
            outputformat.Text = "2--WIG 34"
        ElseIf readerParam(4) = 3 Then
            outputformat.Text = "3--ABA"
        ElseIf readerParam(4) = 4 Then
            outputformat.Text = "4--RS 232"
        Else
            ' Values above 4 fall back to showing WIG 26.
            outputformat.Text = "0--WIG 26"
        End If

        Me.Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub
' Any runtime error in the block lands here, reports failure and restores the cursor.
err_Renamed:
        result.Text = " 读门禁读卡头参数失败！"
        Me.Cursor = System.Windows.Forms.Cursors.Default


    End Sub

    Private Sub ywrite_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ywrite.Click

        Dim checkrtn As Integer
        Dim dev_no As Integer
        Dim readerParam(48) As Byte
        Dim pc_id_text As String = RFID08.pc_id.Text + "    "

        Dim bknum As String
        dev_no = Val("&H" + Mid(pc_id_text, 1, 2))
        If reader_enable.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            readerParam(0) = 0
        Else
            readerParam(0) = 1
        End If

        bknum = Read_Bank.Text
        ' Prefixing "00" and keeping the last two characters pads or trims the text to one byte:
        ' "5" becomes "05", "1AB" becomes "AB", and an empty box becomes "00".
        bknum = Mid("00" + bknum, Len("00" + bknum) - 1, 2)
        readerParam(1) = Val("&h" + bknum)

        bknum = address.Text
        bknum = Mid("00" + bknum, Len("00" + bknum) - 1, 2)
        readerParam(2) = Val("&h" + bknum)

        bknum = Read_len.Text
        bknum = Mid("00" + bknum, Len("00" + bknum) - 1, 2)
        readerParam(3) = Val("&h" + bknum)

        ' The first character of the list text, such as "3" from "3--ABA", is converted to the
        ' format byte.
        readerParam(4) = Mid(outputformat.Text, 1, 1)

        ' Only bytes 0 to 4 are set here; the rest of the array stays zero.
        checkrtn = Set_Menjin_Param(dev_no, readerParam(0))
        If checkrtn = 0 Then
            result.Text = " 写门禁读卡头参数成功！ "

        Else
            result.Text = " 写门禁读卡头参数失败！"

        End If
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub yexit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles yexit.Click
        Me.Close()

    End Sub

    Private Sub address_KeyPress(ByVal eventSender As Object, ByVal eventArgs As KeyPressEventArgs) Handles address.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        'KeyAscii = 0 作用：禁止在文本框键入

        Select Case KeyAscii
            Case 48 To 57
            Case 97 To 102
            Case 8
            Case 65 To 70
            ' Anything other than digits, a-f, A-F or backspace is zeroed, then marked handled
            ' below so the box ignores it.
            Case Else
                KeyAscii = 0
        End Select

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Read_Bank_KeyPress(ByVal eventSender As Object, ByVal eventArgs As KeyPressEventArgs) Handles Read_Bank.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        'KeyAscii = 0 作用：禁止在文本框键入

        Select Case KeyAscii
            Case 48 To 57
            Case 97 To 102
            Case 8
            Case 65 To 70
            ' Same hex-only filter as the address box.
            Case Else
                KeyAscii = 0
        End Select

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Read_len_KeyPress(ByVal eventSender As Object, ByVal eventArgs As KeyPressEventArgs) Handles Read_len.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        'KeyAscii = 0 作用：禁止在文本框键入

        Select Case KeyAscii
            Case 48 To 57
            Case 97 To 102
            Case 8
            Case 65 To 70
            ' Same hex-only filter as the address box.
            Case Else
                KeyAscii = 0
        End Select

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Set_Menjin_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        outputformat.Items.Add("0--WIG 26")
        outputformat.Items.Add("1--WIG 32")
        outputformat.Items.Add("2--WIG 34")
        outputformat.Items.Add("3--ABA")
        outputformat.Items.Add("4--RS 232")

        ' These defaults give bank 1, address 0, length 4 and WIG 26, which the write handler
        ' sends if the controls are left untouched.
        outputformat.Text = "0--WIG 26"
        Read_Bank.Text = 1
        address.Text = 0
        Read_len.Text = 4
    End Sub

End Class
