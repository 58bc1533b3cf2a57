''' <summary>
''' A form that reads a reader device's network settings into five masked text boxes and writes them
''' back. These are the gateway, mask, physical address, IP address and port. Button1 calls
''' Get_IP_Address, then slices the 20-byte block into fields and formats each one into its box.
''' Button2 does the reverse: it parses the boxes into the same byte layout and passes it to
''' Set_IP_Address. Both handlers take the device number from the first two characters of
''' RFID08.pc_id, read as hexadecimal, and report the outcome in the result label.
''' </summary>
Public Class yset_ip_address
    Private Sub gate_address_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles gate_address.MaskInputRejected

    End Sub
    Private Sub yset_ip_address_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each "#" is one digit position, so an octet gets at most three digits, matching the
        ' three-digit text Button1 writes. The physical address mask gives two alphanumeric
        ' positions per part, for hex pairs.
        gate_address.Mask = "###.###.###.###"
        mask_address.Mask = "###.###.###.###"
        phy_address.Mask = "aa.aa.aa.aa.aa.aa"
        ip_address.Mask = "###.###.###.###"
        port_address.Mask = "#####"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim gate_bits As Byte()
        ReDim gate_bits(4)
        Dim mask_bits As Byte()
        ReDim mask_bits(4)
        Dim phy_bits As Byte()
        ReDim phy_bits(6)
        Dim ip_bits As Byte()
        ReDim ip_bits(4)
        Dim port_bits As Byte()
        ReDim port_bits(2)
        Dim j As Integer
        Dim i, OffPos As Byte
        Dim k As Integer

        Dim ff As Byte
        Dim dev_no As Long


        Dim address_param(20) As Byte
        Dim Tmp_string, Result_string As String

        Dim pc_id_text As String
        ' The four trailing spaces keep the two-character slice below filled even when pc_id holds
        ' fewer than two characters.
        pc_id_text = RFID08.pc_id.Text & "    "

        ' Val reads the "&H" prefix as hexadecimal, so text starting "0A" gives device number 10.
        ' Text that is not hex yields 0.
        dev_no = Val("&H" & Mid(pc_id_text, 1, 2))

        ' The call fills address_param from index 0 in this layout: bytes 0-3 gateway, 4-7 mask,
        ' 8-13 physical address, 14-17 IP, 18-19 port. The array has 21 elements.
        k = Get_IP_Address(dev_no, address_param(0))

        ' Only a return of 0 fills the boxes. Any other code leaves them as they were and shows
        ' the failure message.
        If k = 0 Then '读取成功
            For i = 0 To 3 Step 1
                gate_bits(i) = address_param(i)
            Next
            ' OffPos is the start of the next field in address_param. It advances by each field's
            ' width, 4, 4, 6 and 4, so the port is read from bytes 18 and 19.
            OffPos = 4

            Tmp_string = Trim(Str(gate_bits(0)))
            ' Str puts a leading space before a positive number, which Trim removes. Padding with
            ' zeros and keeping the last three characters gives a fixed width: byte 5 becomes
            ' "0000005", and Mid from position 5 returns "005".
            Tmp_string = Mid("000000" & Tmp_string, Len("000000" & Tmp_string) - 2, 3)
            Result_string = Tmp_string

            For ff = 1 To 3 Step 1
                Tmp_string = Trim(Str(gate_bits(ff)))
                Tmp_string = Mid("000000" & Tmp_string, Len("000000" & Tmp_string) - 2, 3)
                Result_string = Result_string + "." + Tmp_string
            Next
            Me.gate_address.Text = Result_string

            '--------------------------------------------
            '读Mask
            '--------------------------------------------
            For i = 0 To 3 Step 1
                mask_bits(i) = address_param(i + OffPos)
            Next
            OffPos = OffPos + 4


            Tmp_string = Trim(Str(mask_bits(0)))
            Tmp_string = Mid("000000" & Tmp_string, Len("000000" & Tmp_string) - 2, 3)
            Result_string = Tmp_string

            For ff = 1 To 3 Step 1
                Tmp_string = Trim(Str(mask_bits(ff)))
                Tmp_string = Mid("000000" & Tmp_string, Len("000000" & Tmp_string) - 2, 3)
                Result_string = Result_string + "." + Tmp_string
            Next
            Me.mask_address.Text = Result_string


            '--------------------------------------------
            '读端机物理地址
            '--------------------------------------------
            For i = 0 To 5 Step 1
                phy_bits(i) = address_param(i + OffPos)
            Next
            OffPos = OffPos + 6

            Tmp_string = Trim(Hex(phy_bits(0)))
            ' The same padding with two-character width gives hex pairs: byte 10 becomes "A", then
            ' "000000A", and Mid from position 6 returns "0A".
            Tmp_string = Mid("000000" & Tmp_string, Len("000000" & Tmp_string) - 1, 2)
            Result_string = Tmp_string

            For ff = 1 To 5 Step 1
                Tmp_string = Trim(Hex(phy_bits(ff)))
                Tmp_string = Mid("000000" & Tmp_string, Len("000000" & Tmp_string) - 1, 2)
                Result_string = Result_string + "." + Tmp_string
            Next
            Me.phy_address.Text = Result_string

            '--------------------------------------------
            '读IP地址
            '--------------------------------------------
            For i = 0 To 3 Step 1
                ip_bits(i) = address_param(i + OffPos)
            Next
            OffPos = OffPos + 4


            Tmp_string = Trim(Str(ip_bits(0)))
            Tmp_string = Mid("000000" & Tmp_string, Len("000000" & Tmp_string) - 2, 3)
            Result_string = Tmp_string

            For ff = 1 To 3 Step 1
                Tmp_string = Trim(Str(ip_bits(ff)))
                Tmp_string = Mid("000000" & Tmp_string, Len("000000" & Tmp_string) - 2, 3)
                Result_string = Result_string + "." + Tmp_string
            Next
            Me.ip_address.Text = Result_string

            '--------------------------------------------
            '读端口号
            '--------------------------------------------
            For i = 0 To 1 Step 1
                port_bits(i) = address_param(i + OffPos)
            Next
            ' The first port byte is the high byte, so bytes 31 and 144 give 31 * 256 + 144 =
            ' 8080.
            j = port_bits(0) * &H100 + port_bits(1)
            port_address.Text = Trim(Str(j))
            Me.result.Text = " 读读写器IP地址参数成功！"
            '--------------------------------------------
        Else 'k<>0
            Me.result.Text = " 读读写器IP地址参数失败！"
        End If
    End Sub

    ''' <summary>
    ''' The inverse of Button1: text is turned into bytes in the same field order and widths that
    ''' Button1 reads, so unchanged values survive a read followed by a write.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim gate_bits As Byte()
        ReDim gate_bits(4)
        Dim mask_bits As Byte()
        ReDim mask_bits(4)
        Dim phy_bits As Byte()
        ReDim phy_bits(6)
        Dim ip_bits As Byte()
        ReDim ip_bits(4)
        Dim port_bits As Byte()
        ReDim port_bits(2)
        Dim i, OffPos As Byte
        Dim k2 As Integer
        Dim buf_string() As String
        Dim s_result() As Integer
        ' s_result is reused as scratch for every field. Only the physical address fills six of
        ' its slots.
        ReDim s_result(6)
        Dim p As Integer


        Dim address_param(20) As Byte
        Dim ff2 As Byte
        Dim dev_no As Long


        Dim pc_id_text As String
        pc_id_text = RFID08.pc_id.Text & "    "

        dev_no = Val("&H" & Mid(pc_id_text, 1, 2))

        '---------------准备参数
        buf_string = Split(gate_address.Text, ".")
        ' Four parts are read after splitting on dots, so the text must contain at least three
        ' dots. Val turns an empty part into 0.
        For i = 0 To 3 Step 1
            s_result(i) = Val(buf_string(i))
        Next i


        For i = 0 To 3 Step 1
            ' And &HFF keeps the low eight bits, so 300 becomes 44 instead of overflowing the
            ' Byte.
            gate_bits(i) = s_result(i) And &HFF
        Next i

        buf_string = Split(mask_address.Text, ".")

        For i = 0 To 3 Step 1
            s_result(i) = Val(buf_string(i))
        Next i


        For i = 0 To 3 Step 1
            mask_bits(i) = s_result(i) And &HFF
        Next i

        '-----------------------
        buf_string = Split(phy_address.Text, ".")

        For i = 0 To 5 Step 1
            ' Each part is read as hexadecimal, the inverse of the Hex formatting in Button1, so
            ' "0A" gives 10.
            s_result(i) = Val("&h" & buf_string(i))
        Next i


        For i = 0 To 5 Step 1
            phy_bits(i) = s_result(i) And &HFF
        Next i
        '--------------------------------------END 置物理地址值
        buf_string = Split(ip_address.Text, ".")

        For i = 0 To 3 Step 1
            s_result(i) = Val(buf_string(i))
        Next i


        For i = 0 To 3 Step 1
            ip_bits(i) = s_result(i) And &HFF
        Next i
        '-----------------------

        p = Val(port_address.Text) '通信端口号
        ' This splits the port into high and low bytes, e.g. 8080 -> 31 and 144. The "#####" mask
        ' takes five digits, so every port up to 65535 fits in two bytes.
        port_bits(0) = Int(p / 256) And &HFF
        port_bits(1) = p And &HFF
        '-----------------------

        OffPos = 0
        ' The layout is gateway at bytes 0-3, mask at 4-7, physical address at 8-13, IP at 14-17
        ' and port at 18-19, the same layout Button1 reads.
        For ff2 = 0 To 3 Step 1
            address_param(ff2 + OffPos) = gate_bits(ff2)
        Next

        OffPos = OffPos + 4

        For ff2 = 0 To 3 Step 1
            address_param(ff2 + OffPos) = mask_bits(ff2)
        Next

        OffPos = OffPos + 4

        For ff2 = 0 To 5 Step 1
            address_param(ff2 + OffPos) = phy_bits(ff2)
        Next

        OffPos = OffPos + 6

        For ff2 = 0 To 3 Step 1
            address_param(ff2 + OffPos) = ip_bits(ff2)
        Next

        OffPos = OffPos + 4

        For ff2 = 0 To 1 Step 1
            address_param(ff2 + OffPos) = port_bits(ff2)
        Next

        k2 = Set_IP_Address(dev_no, address_param(0))
        ' As with the read call, 0 means success and any other value is reported as failure. The
        ' boxes are left unchanged either way.
        If k2 = 0 Then
            Me.result.Text = " 设置读写器IP地址参数成功！ "
            '--------------------------------------------
        Else
            Me.result.Text = " 设置读写器IP地址参数失败！ "
            '--------------------------------------------
        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Closing the form does not send anything. Values typed into the boxes but not sent with
        ' Button2 are lost.
        Me.Close()
    End Sub
End Class
