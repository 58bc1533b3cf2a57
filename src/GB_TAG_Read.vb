' Reads a block of tag memory through GB_Read_TAG and lists the returned bytes as hex. The
' memory-area radio buttons map to area codes 0 to 18, and their CheckedChanged handlers fill the
' address and length boxes with default values. The KeyPress handlers limit those boxes to hex
' digits and backspace. Command1 builds a parameter byte array from the device number in
' RFID08.pc_id and the two hex fields, calls GB_Read_TAG, and then either appends the reply to
' List1 or shows the error byte in result. Command3 clears the list and the status text, and
' Command2 closes the form.
Option Strict Off
Option Explicit On
Partial Friend Class GB_TAG_Read
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The request array holds the area code in byte 0, the start address (high byte, then low
    ''' byte) in bytes 1–2, and the length (high byte, then low byte) in bytes 3–4, all parsed as
    ''' hex. On success, byte 0 of id_buff holds the count of data bytes that follow it.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim Status As Integer
        Dim i As Byte
        Dim dev_no As Integer
        Dim data_p(5) As Byte
        Dim id_buff(255) As Byte
        Dim rt1 As String
        Dim rt2 As String
        Dim m_len As Byte
        Dim pc_id_text As String
        Dim m_type As Byte

        ' The four padding spaces make sure Mid always gets two characters, even from a short ID.
        ' Only the first two characters are read as hex, so "0A…" gives device 10.
        pc_id_text = RFID08.pc_id.Text & "    "
        dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
        ' The first checked button in this order wins. If no button is checked, the area code
        ' falls back to 0, the same as M_Tid.
        If M_Tid.Checked Then
            m_type = 0
        ElseIf M_Code.Checked Then
            m_type = 1
        ElseIf M_Safe.Checked Then
            m_type = 2
        ElseIf M_User1.Checked Then
            m_type = 3
        ElseIf M_User2.Checked Then
            m_type = 4
        ElseIf M_User3.Checked Then
            m_type = 5
        ElseIf M_User4.Checked Then
            m_type = 6
        ElseIf M_User5.Checked Then
            m_type = 7
        ElseIf M_User6.Checked Then
            m_type = 8
        ElseIf M_User7.Checked Then
            m_type = 9
        ElseIf M_User8.Checked Then
            m_type = 10
        ElseIf M_User9.Checked Then
            m_type = 11
        ElseIf M_User10.Checked Then
            m_type = 12
        ElseIf M_User11.Checked Then
            m_type = 13
        ElseIf M_User12.Checked Then
            m_type = 14
        ElseIf M_User13.Checked Then
            m_type = 15
        ElseIf M_User14.Checked Then
            m_type = 16
        ElseIf M_User15.Checked Then
            m_type = 17
        ElseIf M_User16.Checked Then
            m_type = 18
        Else
            m_type = 0
        End If

        data_p(0) = m_type
        ' Only the last four hex digits of the address count. The "0000" prefix pads short input,
        ' and Mid from Len-3 takes the high-byte pair. For example, "1A3" becomes "00001A3", which
        ' gives "01" here and "A3" in the low-byte step below. An address of "4" gives 00 and 04.
        rt1 = Read_address.Text
        rt1 = Mid("0000" & rt1, Len("0000" & rt1) - 3, 2)

        data_p(1) = Val("&h" & rt1)


        rt2 = Read_address.Text
        rt2 = Mid("0000" & rt2, Len("0000" & rt2) - 1, 2)
        data_p(2) = Val("&h" & rt2)

        ' The length is split into high and low bytes the same way, so the default "8" gives bytes
        ' 0x00 and 0x08.
        rt1 = Read_Len.Text
        rt1 = Mid("0000" & rt1, Len("0000" & rt1) - 3, 2)
        data_p(3) = Val("&h" & rt1)
        rt2 = Read_Len.Text
        rt2 = Mid("0000" & rt2, Len("0000" & rt2) - 1, 2)
        data_p(4) = Val("&h" & rt2)

        ' A status of zero is treated as success; any other value takes the error branch.
        Status = GB_Read_TAG(dev_no, data_p(0), id_buff(0))
        If Status = 0 Then
            rt1 = ""
            m_len = id_buff(0)
            ' When the reported count is 0, the loop is skipped and only an empty line is added to
            ' the list.
            For i = 1 To m_len
                ' Hex drops leading zeros, so the "00" prefix plus the last two characters always
                ' give a two-digit byte, e.g. 5 becomes "05".
                rt2 = Mid("00" & Hex(id_buff(i)), Len("00" & Hex(id_buff(i))) - 1, 2)
                rt1 = rt1 & " " & rt2
            Next
            ' The blank entry separates each read from the previous one in the list.
            List1.Items.Add("")
            List1.Items.Add(rt1)
            result.Text = " 读标签数据成功！ "
        Else
            ' The error code is taken from id_buff(0) and shown as hex without zero padding.
            result.Text = " 读标签数据失败！错误代码" & "=" & Hex(id_buff(0))
        End If
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        ' This resets only the display; the address, length and area selection keep their values.
        List1.Items.Clear()
        result.Text = ""
    End Sub

    Private Sub GB_TAG_Read_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Checking M_User1 fires its CheckedChanged handler, which already writes the same
        ' defaults; the next two lines set them again directly. Assigning integers to Text relies
        ' on the Option Strict Off conversion. Because Command1 parses these boxes as hex, 8 means
        ' eight bytes.
        M_User1.Checked = True
        Read_Len.Text = 8
        Read_address.Text = 4
    End Sub

    Private Sub M_Code_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_Code.CheckedChanged
        ' CheckedChanged fires both for the button being cleared and for the one being set, so
        ' this test lets only the newly checked button write its defaults. The late-bound
        ' eventSender.Checked call needs Option Strict Off.
        If eventSender.Checked Then

            Read_Len.Text = 8
            Read_address.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' The TID area defaults to a length of 6 starting at address 0.
    ''' </summary>
    Private Sub M_Tid_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_Tid.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 6
            Read_address.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Every user-area handler writes the same defaults, length 8 from address 4. Change them
    ''' together to keep the user areas consistent.
    ''' </summary>
    Private Sub M_User1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User1.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If

    End Sub

    Private Sub M_User10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User10.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User11_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User11.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User12_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User12.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User13_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User13.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User14_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User14.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User15_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User15.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User16_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User16.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User2.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User3.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User4.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User5.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User6.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User7.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User8.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    Private Sub M_User9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User9.CheckedChanged
        If eventSender.Checked Then
            Read_Len.Text = 8
            Read_address.Text = 4
        End If
    End Sub

    ''' <summary>
    ''' Only 0–9, a–f, A–F and backspace (code 8) are accepted. Any other key is replaced with
    ''' character 0 and marked handled, so the textbox ignores it. Lowercase input works because Val
    ''' reads hex in either case.
    ''' </summary>
    Private Sub Read_address_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Read_address.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 48 To 57 '0--9
            Case 97 To 102
            Case 8 '退格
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
    ''' This uses the same filter as Read_address, keeping Read_Len to the hex digits that the
    ''' Val("&amp;h"…) parse in Command1 expects.
    ''' </summary>
    Private Sub Read_Len_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Read_Len.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 48 To 57 '0--9
            Case 97 To 102
            Case 8 '退格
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
