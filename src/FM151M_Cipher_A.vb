' A Windows form that runs data through a hex-driven cipher module by calling FM151M_Cipher with a
' byte command buffer, tagcmd, and reading the reply from tagback. Command1_Click checks that the
' hex key, data and initial vector lengths suit the chosen algorithm. It then packs them into
' tagcmd and makes the set-up, chunk and release calls, collecting each chunk's output as hex in
' Result_Data. The option handlers only relabel the expected key and vector sizes, and Load picks
' the starting choices. The device number comes from the first two hex characters of RFID08.pc_id.
Option Strict Off
Option Explicit On
Friend Class FM151M_Cipher_A
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Makes three FM151M_Cipher calls in a fixed order: set up (step 0), one call per chunk of
	''' data (step 1), then release (step 2). Any failed call shows a message and returns at once,
	''' a failed chunk after releasing the module.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim test_r As Integer
        Dim pos As Integer
        Dim tail_len As Short
        Dim dev_no As Integer
        ' tagcmd layout used by every call: byte 0 step, 1 direction, 2 mode, 3 algorithm code, 4
        ' payload byte count, payload from byte 5. tagback(0) is the reply byte count and bytes 1
        ' onward are the output.
        Dim tagcmd(1100), tagback(1100) As Byte
        ' Any runtime error jumps to err_, which only sets the failure message and makes no
        ' further module call.
        On Error GoTo err_

        Dim i, j, k As Short
        Dim n As Integer
        Dim temp_str, temp_str1 As String
        Dim word_len As Short

        ' The four spaces make sure Mid always has two characters to read; for example a pc_id of
        ' "1A" gives dev_no 26.
        temp_str = RFID08.pc_id.Text & "    "
        dev_no = Val("&H" & Mid(temp_str, 1, 2))

        tagcmd(0) = 0      '初始化模块
        If JIAMI.Checked = True Then
            tagcmd(1) = 1      '加密
        Else
            tagcmd(1) = 0      '解密
        End If
        If CBC_MODE.Checked = True Then
            tagcmd(2) = 1    'CBC
        Else
            tagcmd(2) = 0    'ECB
        End If
        ' Algorithm codes 0 to 5 go in byte 3. With no option checked the code falls back to 0 and
        ' none of the length checks below run.
        If Option1.Checked = True Then
            tagcmd(3) = 0   'DES
            word_len = 8
        ElseIf Option2.Checked = True Then
            tagcmd(3) = 1  'TDES
            word_len = 8
        ElseIf Option3.Checked = True Then
            tagcmd(3) = 2  'ssf33
            word_len = 16
        ElseIf Option4.Checked = True Then
            tagcmd(3) = 3   'SM1
            word_len = 16
        ElseIf Option5.Checked = True Then
            tagcmd(3) = 4  'SM7
            word_len = 8
        ElseIf Option6.Checked = True Then
            tagcmd(3) = 5   'SM4
            word_len = 16
        Else
            tagcmd(3) = 0   'des
            word_len = 8
        End If

        '...........................................密钥的长度判定
        If Option1.Checked = True Then
            n = Len(key_word.Text)
            If n <> 16 Then
                result_a.Text = " 密钥长度不对，应为8个字节！"
                Exit Sub
            End If

            n = Len(Input_Data.Text) Mod 16
            If n > 0 Then
                result_a.Text = " 数据长度不对，应为8个字节的倍数！"
                Exit Sub
            End If

            If CBC_MODE.Checked = True Then
                n = Len(Init_data.Text)
                If n <> 16 Then
                    result_a.Text = " 初始向量的数据长度不对，应为8个字节！"
                    Exit Sub
                End If
            End If
        End If
        ' The TDES key may be 32 or 48 characters (16 or 24 bytes), while data and vector use
        ' 8-byte units as for DES.
        If Option2.Checked = True Then
            n = Len(key_word.Text)
            If n <> 32 And n <> 48 Then
                result_a.Text = " 密钥长度不对，应为16个字节或24个字节！"
                Exit Sub
            End If
            n = Len(Input_Data.Text) Mod 16
            If n > 0 Then
                result_a.Text = " 数据长度不对，应为8个字节的倍数！"
                Exit Sub
            End If
            If CBC_MODE.Checked = True Then
                n = Len(Init_data.Text)
                If n <> 16 Then
                    result_a.Text = " 初始向量的数据长度不对，应为8个字节！"
                    Exit Sub
                End If
            End If
        End If

        ' Option3 accepts a 32- or 64-character key and works in 32-character (16-byte) units for
        ' data and vector.
        If Option3.Checked = True Then
            n = Len(key_word.Text)
            If n <> 32 And n <> 64 Then
                result_a.Text = " 密钥长度不对，应为16个字节或32个字节！"
                Exit Sub
            End If
            n = Len(Input_Data.Text) Mod 32
            If n > 0 Then
                result_a.Text = " 数据长度不对，应为16个字节的倍数！"
                Exit Sub
            End If
            If CBC_MODE.Checked = True Then
                n = Len(Init_data.Text)
                If n <> 32 Then
                    result_a.Text = " 初始向量的数据长度不对，应为16个字节！"
                    Exit Sub
                End If
            End If
        End If
        If Option4.Checked = True Then
            n = Len(key_word.Text)
            If n <> 32 Then
                result_a.Text = " 密钥长度不对，应为16个字节！"
                Exit Sub
            End If
            n = Len(Input_Data.Text) Mod 32
            If n > 0 Then
                result_a.Text = " 数据长度不对，应为16个字节的倍数！"
                Exit Sub
            End If
            If CBC_MODE.Checked = True Then
                n = Len(Init_data.Text)
                If n <> 32 Then
                    result_a.Text = " 初始向量的数据长度不对，应为16个字节！"
                    Exit Sub
                End If
            End If
        End If
        ' Option5 takes a 16-byte key but, unlike Options 4 and 6, uses 8-byte data and vector
        ' units.
        If Option5.Checked = True Then
            n = Len(key_word.Text)
            If n <> 32 Then
                result_a.Text = " 密钥长度不对，应为16个字节！"
                Exit Sub
            End If
            n = Len(Input_Data.Text) Mod 16
            If n > 0 Then
                result_a.Text = " 数据长度不对，应为8个字节的倍数！"
                Exit Sub
            End If
            If CBC_MODE.Checked = True Then
                n = Len(Init_data.Text)
                If n <> 16 Then
                    result_a.Text = " 初始向量的数据长度不对，应为8个字节！"
                    Exit Sub
                End If
            End If
        End If
        If Option6.Checked = True Then
            n = Len(key_word.Text)
            If n <> 32 Then
                result_a.Text = " 密钥长度不对，应为16个字节！"
                Exit Sub
            End If
            n = Len(Input_Data.Text) Mod 32
            If n > 0 Then
                result_a.Text = " 数据长度不对，应为16个字节的倍数！"
                Exit Sub
            End If
            If CBC_MODE.Checked = True Then
                n = Len(Init_data.Text)
                If n <> 32 Then
                    result_a.Text = " 初始向量的数据长度不对，应为16个字节！"
                    Exit Sub
                End If
            End If
        End If

        ' The key bytes are written from index 5 on, one byte per hex pair; for example "0A1B"
        ' gives 10 then 27. k runs on past the key so the vector can follow directly.
        k = 5
        n = Len(key_word.Text) / 2
        pos = 1
        For i = 1 To n
            temp_str = Mid(key_word.Text, pos, 2)
            tagcmd(k) = Val("&h" & temp_str)
            pos = pos + 2
            k = k + 1
        Next i

        ' The vector is appended only in CBC mode, so in ECB mode the payload holds the key alone.
        If CBC_MODE.Checked = True Then
            pos = 1
            n = Len(Init_data.Text) / 2
            For i = 1 To n
                temp_str = Mid(Init_data.Text, pos, 2)
                tagcmd(k) = Val("&h" & temp_str)
                pos = pos + 2
                k = k + 1
            Next i
        End If

        ' The count covers key plus vector: DES in CBC gives 8 + 8 = 16, and a 24-byte TDES key in
        ' ECB gives 24.
        tagcmd(4) = k - 5  '密钥长度
        ' A nonzero return means failure. Here nothing has been set up yet, so no release call
        ' follows.
        test_r = FM151M_Cipher(dev_no, tagcmd(0), tagback(0))
        If test_r <> 0 Then
            result_a.Text = " Cipher 初始化失败！"
            Exit Sub
        End If

        '... 加解密准备
        tagcmd(0) = 1      '加密准备
        ' Bytes 1 to 3 are written again with the same direction, mode and algorithm for the step
        ' 1 calls.
        If JIAMI.Checked = True Then
            tagcmd(1) = 1      '加密
        Else
            tagcmd(1) = 0      '解密
        End If
        If CBC_MODE.Checked = True Then
            tagcmd(2) = 1    'CBC
        Else
            tagcmd(2) = 0    'ECB
        End If
        If Option1.Checked = True Then
            tagcmd(3) = 0   'DES
            word_len = 8
        ElseIf Option2.Checked = True Then
            tagcmd(3) = 1  'TDES
            word_len = 8
        ElseIf Option3.Checked = True Then
            tagcmd(3) = 2  'ssf33
            word_len = 16
        ElseIf Option4.Checked = True Then
            tagcmd(3) = 3   'SM1
            word_len = 16
        ElseIf Option5.Checked = True Then
            tagcmd(3) = 4  'SM7
            word_len = 8
        ElseIf Option6.Checked = True Then
            tagcmd(3) = 5   'SM4
            word_len = 16
        Else
            tagcmd(3) = 0  'des
            word_len = 8
        End If

        ' Data is sent in chunks of 240 bytes. For 500 bytes, k = 2 full chunks and tail_len = 20
        ' bytes left over. Because 240 is a multiple of both 8 and 16, every chunk holds whole blocks.
        ' Empty data sends no chunks and goes straight to release.
        n = Len(Input_Data.Text) / 2
        ' k is reused here as the count of full chunks, and pos restarts at the first data
        ' character.
        tail_len = n Mod 240
        k = (n - tail_len) / 240
        pos = 1
        Result_Data.Text = ""
        For i = 1 To k
            ' Each chunk overwrites payload bytes 5 to 244, while header bytes 0 to 3 keep the
            ' step 1 values across chunks.
            tagcmd(4) = 240
            For j = 0 To 239
                temp_str = Mid(Input_Data.Text, pos, 2)
                tagcmd(j + 5) = Val("&h" & temp_str)  '输入数据
                pos = pos + 2
            Next j

            ' On failure a step 2 call with a zero length is sent before leaving, and its return
            ' value is not checked.
            test_r = FM151M_Cipher(dev_no, tagcmd(0), tagback(0))
            If test_r <> 0 Then
                result_a.Text = " Cipher加解密失败！"
                tagcmd(0) = 2      '释放模块
                tagcmd(4) = 0
                FM151M_Cipher(dev_no, tagcmd(0), tagback(0))
                Exit Sub
            End If
            ' The reply sets how many output bytes are read, so the output length comes from the
            ' module, not from the input chunk size.
            word_len = tagback(0)
            temp_str1 = ""
            For j = 1 To word_len
                ' This gives two-digit hex: Hex(5) is "5", "005" keeps "05"; Hex(171) is "AB",
                ' "00AB" keeps "AB".
                temp_str = Mid("00" & Hex(tagback(j)), Len("00" & Hex(tagback(j))) - 1, 2)
                temp_str1 = temp_str1 & temp_str
            Next j
            Result_Data.Text = Result_Data.Text & temp_str1
        Next i

        ' The tail uses the same layout with only tail_len payload bytes filled. Any older bytes
        ' past that point stay in the buffer but lie outside the stated count.
        If tail_len <> 0 Then
            tagcmd(4) = tail_len
            For j = 0 To tail_len - 1
                temp_str = Mid(Input_Data.Text, pos, 2)
                tagcmd(j + 5) = Val("&h" & temp_str)  '输入数据
                pos = pos + 2
            Next j
            test_r = FM151M_Cipher(dev_no, tagcmd(0), tagback(0))
            If test_r <> 0 Then
                result_a.Text = " Cipher加解密失败！"
                tagcmd(0) = 2      '释放模块
                tagcmd(4) = 0
                FM151M_Cipher(dev_no, tagcmd(0), tagback(0))
                Exit Sub
            End If
            word_len = tagback(0)
            temp_str1 = ""
            For j = 1 To word_len
                temp_str = Mid("00" & Hex(tagback(j)), Len("00" & Hex(tagback(j))) - 1, 2)
                temp_str1 = temp_str1 & temp_str
            Next j
            Result_Data.Text = Result_Data.Text & temp_str1
        End If
        ' The release call rebuilds the header and sends no payload (byte 4 is 0).
        tagcmd(0) = 2      '释放模块
        If JIAMI.Checked = True Then
            tagcmd(1) = 1      '加密
        Else
            tagcmd(1) = 0      '解密
        End If
        If CBC_MODE.Checked = True Then
            tagcmd(2) = 1    'CBC
        Else
            tagcmd(2) = 0    'ECB
        End If
        If Option1.Checked = True Then
            tagcmd(3) = 0   'DES
            word_len = 8
        ElseIf Option2.Checked = True Then
            tagcmd(3) = 1  'TDES
            word_len = 8
        ElseIf Option3.Checked = True Then
            tagcmd(3) = 2  'ssf33
            word_len = 16
        ElseIf Option4.Checked = True Then
            tagcmd(3) = 3   'SM1
            word_len = 16
        ElseIf Option5.Checked = True Then
            tagcmd(3) = 4  'SM7
            word_len = 8
        ElseIf Option6.Checked = True Then
            tagcmd(3) = 5   'SM4
            word_len = 16
        Else
            tagcmd(3) = 0  'des
            word_len = 8
        End If
        tagcmd(4) = 0
        test_r = FM151M_Cipher(dev_no, tagcmd(0), tagback(0))
        If test_r <> 0 Then
            result_a.Text = " Cipher 释放失败！"
            Exit Sub
        End If
        ' On success Result_Data holds every chunk's output joined in input order.
        result_a.Text = " Cipher 释放成功！ "
        Exit Sub
err_:
        result_a.Text = " Cipher 计算失败！"
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' These defaults (DES, encrypt, CBC) match the first validation branch, which needs an 8-byte
    ''' key and an 8-byte vector.
    ''' </summary>
    Private Sub FM151M_Cipher_A_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Option1.Checked = True
        JIAMI.Checked = True
        CBC_MODE.Checked = True
    End Sub

    ''' <summary>
    ''' Keystroke filter that keeps 0-9, a-f, A-F and backspace, and drops any other key by setting
    ''' KeyAscii to 0.
    ''' </summary>
    Private Sub RN_Len_KeyPress(ByRef KeyAscii As Short)
        Select Case KeyAscii
            Case Asc("0") To Asc("9"), Asc("a") To Asc("f"), System.Windows.Forms.Keys.Back
            Case Asc("A") To Asc("F")
            Case Else
                KeyAscii = 0
        End Select
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when an option is cleared, so the labels are set only by the
    ''' option that becomes checked. Each handler's sizes match the checks in Command1_Click.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        If eventSender.Checked Then
            key_len.Text = "8 字节"
            Init_len.Text = "8 字节"
        End If
    End Sub

    ''' <summary>
    ''' Shows both TDES key sizes that Command1_Click accepts, along with the 8-byte vector.
    ''' </summary>
    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
        If eventSender.Checked Then
            key_len.Text = "16/24 字节"
            Init_len.Text = "8 字节"
        End If
    End Sub

    ''' <summary>
    ''' Option3 is the only choice that accepts two key sizes with a 16-byte vector.
    ''' </summary>
    Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
        If eventSender.Checked Then
            key_len.Text = "16/32 字节"
            Init_len.Text = "16 字节"
        End If
    End Sub

    Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged
        If eventSender.Checked Then
            key_len.Text = "16 字节"
            Init_len.Text = "16 字节"
        End If
    End Sub

    ''' <summary>
    ''' Option5 pairs a 16-byte key with an 8-byte vector, as its length checks require.
    ''' </summary>
    Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
        If eventSender.Checked Then
            key_len.Text = "16 字节"
            Init_len.Text = "8 字节"
        End If
    End Sub

    ''' <summary>
    ''' Option6 uses the same 16-byte key and vector sizes as Option4.
    ''' </summary>
    Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
        If eventSender.Checked Then
            key_len.Text = "16 字节"
            Init_len.Text = "16 字节"
        End If
    End Sub
End Class
