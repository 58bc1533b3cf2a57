' Sends a lock command for an RFID tag, built from the radio-button choices on this form, to the
' reader whose number is read from the main form's pc_id box. On load, default buttons are
' checked. Each area button's CheckedChanged handler then relabels the four action buttons, so the
' same action codes 0–3 read either as authentication options (TID, code and safety areas) or as
' read/write permissions (user areas 1–16). Clicking Command1 packs area, config and action into
' bytes 0–2 of a buffer and calls GB_Lock_TAG. It then writes the outcome into result. Option
' Strict Off lets the handlers read Checked from the Object-typed eventSender through late
' binding.
Option Strict Off
Option Explicit On
Friend Class GB_TAG_Lock
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the command buffer from the three radio groups, calls GB_Lock_TAG with the reader
    ''' number and buffer(0), and turns the returned code into a message in result.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim pc_id_text As String
        Dim dev_no As Integer
        Dim err As Integer
        Dim i As Byte
        ' Seven bytes, indices 0 to 6, and a fresh array on each click; only indices 0–2 receive
        ' values below.
        Dim buffer(6) As Byte
        Dim p_mode As Byte
        Dim p_config As Byte
        Dim p_action As Byte

        ' The first two characters of the main form's pc_id text are read as the hex reader number.
        ' The four trailing spaces keep Mid from coming up short when the text is one character or
        ' empty.
        pc_id_text = RFID08.pc_id.Text & "    "

        ' Val with the "&H" prefix reads the two characters as hexadecimal, so pc_id text "1F…"
        ' gives "&H1F" and a reader number of 31.
        dev_no = Val("&H" & Mid(pc_id_text, 1, 2)) ' 机器编号

        ' 初始化缓冲区
        For i = 0 To 4
            buffer(i) = 0
        Next

        '' 锁定信息
        If M_Tid.Checked = True Then
            p_mode = &H0
        ElseIf M_Code.Checked = True Then
            p_mode = &H1
        ElseIf M_Safe.Checked = True Then
            p_mode = &H2
        ElseIf M_User1.Checked = True Then
            p_mode = &H3
        ElseIf M_User2.Checked = True Then
            p_mode = &H4
        ElseIf M_User3.Checked = True Then
            p_mode = &H5
        ElseIf M_User4.Checked = True Then
            p_mode = &H6
        ElseIf M_User5.Checked = True Then
            p_mode = &H7
        ElseIf M_User6.Checked = True Then
            p_mode = &H8
        ElseIf M_User7.Checked = True Then
            p_mode = &H9
        ElseIf M_User8.Checked = True Then
            p_mode = &HA
        ElseIf M_User9.Checked = True Then
            p_mode = &HB
        ElseIf M_User10.Checked = True Then
            p_mode = &HC
        ElseIf M_User11.Checked = True Then
            p_mode = &HD
        ElseIf M_User12.Checked = True Then
            p_mode = &HE
        ElseIf M_User13.Checked = True Then
            p_mode = &HF
        ElseIf M_User14.Checked = True Then
            p_mode = &H10
        ElseIf M_User15.Checked = True Then
            p_mode = &H11
        ElseIf M_User16.Checked = True Then
            p_mode = &H12
        Else
            p_mode = &H0
        End If
        buffer(0) = p_mode

        '' 配置动作
        If Configure_0.Checked = True Then
            p_config = &H0
        ElseIf Configure_1.Checked = True Then
            p_config = &H1
        Else
            p_config = &H0
        End If
        buffer(1) = p_config

        ''锁定动作
        If Action_0.Checked = True Then
            p_action = &H0
        ElseIf Action_1.Checked = True Then
            p_action = &H1
        ElseIf Action_2.Checked = True Then
            p_action = &H2
        ElseIf Action_3.Checked = True Then
            p_action = &H3
        Else
            p_action = &H0
        End If
        buffer(2) = p_action


        ' The call receives buffer(0); the failure branch below shows buffer(0) afterwards, so
        ' that message reports whatever buffer(0) holds once the call returns.
        err = GB_Lock_TAG(dev_no, buffer(0))

        ' 0 means success and 1 a plain failure. Any other value adds buffer(0) in hex to the
        ' failure message.
        If err = 0 Then
            result.Text = " 锁定标签成功！ "
        ElseIf err = 1 Then
            result.Text = " 锁定标签失败！"
        Else
            result.Text = " 锁定标签失败！ 错误代码=" & Hex(buffer(0))
        End If
    End Sub

    ''' <summary>
    ''' Closes only this form; the main form that supplies pc_id stays open.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears the status line to a single space rather than an empty string.
    ''' </summary>
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        result.Text = " "
    End Sub


    ''' <summary>
    ''' Checking M_User1 here raises its CheckedChanged handler, so the action buttons open with the
    ''' read/write permission labels that match the default user area.
    ''' </summary>
    Private Sub GB_TAG_Lock_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        M_User1.Checked = True
        Configure_0.Checked = True
        Action_0.Checked = True
    End Sub

    ''' <summary>
    ''' Runs both when M_Code becomes checked and when it becomes unchecked. The Checked test
    ''' ignores the unchecked event, so the labels always follow the newly selected area.
    ''' </summary>
    Private Sub M_Code_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_Code.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "保留"
            Action_1.Text = "不需要鉴别"
            Action_2.Text = "需要鉴别，不需要安全通信"
            Action_3.Text = "需要鉴别，需要安全通信"
        End If
    End Sub

    ''' <summary>
    ''' Same labels as the TID and code areas; these three areas share the
    ''' authentication/secure-communication meaning of actions 0–3.
    ''' </summary>
    Private Sub M_Safe_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_Safe.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "保留"
            Action_1.Text = "不需要鉴别"
            Action_2.Text = "需要鉴别，不需要安全通信"
            Action_3.Text = "需要鉴别，需要安全通信"
        End If
    End Sub

    ''' <summary>
    ''' M_Tid is also the fallback area code 0 in Command1_Click, and it uses these same
    ''' authentication labels.
    ''' </summary>
    Private Sub M_Tid_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_Tid.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "保留"
            Action_1.Text = "不需要鉴别"
            Action_2.Text = "需要鉴别，不需要安全通信"
            Action_3.Text = "需要鉴别，需要安全通信"
        End If
    End Sub

    ''' <summary>
    ''' Each of the sixteen user-area handlers sets the identical four read/write labels, in order
    ''' from fully open (action 0) to neither readable nor writable (action 3).
    ''' </summary>
    Private Sub M_User1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User1.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    ''' <summary>
    ''' Sends area code &amp;HC when checked; the labels match every other user area.
    ''' </summary>
    Private Sub M_User10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User10.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    Private Sub M_User11_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User11.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    Private Sub M_User12_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User12.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    Private Sub M_User13_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User13.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    Private Sub M_User14_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User14.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    Private Sub M_User15_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User15.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    ''' <summary>
    ''' The highest user area, code &amp;H12, with the same read/write labels.
    ''' </summary>
    Private Sub M_User16_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User16.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    ''' <summary>
    ''' Area code &amp;H4; only the newly checked button's event changes the labels.
    ''' </summary>
    Private Sub M_User2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User2.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    Private Sub M_User3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User3.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    Private Sub M_User4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User4.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    Private Sub M_User5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User5.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    Private Sub M_User6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User6.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    Private Sub M_User7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User7.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    Private Sub M_User8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User8.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub

    ''' <summary>
    ''' Area code &amp;HB; like the other user handlers, it does nothing when its button is being
    ''' unchecked.
    ''' </summary>
    Private Sub M_User9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_User9.CheckedChanged
        If eventSender.Checked Then
            Action_0.Text = "可读可写"
            Action_1.Text = "可读不可写"
            Action_2.Text = "不可读可写"
            Action_3.Text = "不可读不可写"
        End If
    End Sub
End Class
