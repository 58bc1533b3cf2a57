' A form that links to a device over USB or a COM port through LinkCom, turns its buttons on or
' off according to the result, and opens other forms for settings, tag work and looped reads. The
' GB, GJB and EPC test handlers each run one fixed sequence of calls: set a password, set the work
' parameters, wake a tag, check access, write 16 bytes, read them back and halt the tag. Each
' step's result goes to List1. Every device call stores its return code in the shared status
' field, where 0 is success, and each step runs whether or not the steps before it failed. Reset,
' LED and link calls take the device address from the first two hex characters of pc_id, while the
' three tests always use &HFF.
Option Strict Off
Option Explicit On
Partial Friend Class RFID08
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Return code of the latest device call, shared by every handler. It is only read right after
    ''' the call that set it: 0 means success, and the write steps also test for 1.
    ''' </summary>
    Dim status As Integer
    Private Sub clear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clear.Click
        List1.Items.Clear()
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        PSAM_FD_Issue_A.Show()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        FM151M_APP.Show()
    End Sub

    Private Sub GB_Cycle_Read_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GB_Cycle_Read.Click
        GB_TAG_Loop_Read.Show()
    End Sub

    ''' <summary>
    ''' Runs the GB sequence from top to bottom and logs one line per step. The read step reuses
    ''' tag_id, so the wake data is overwritten by then.
    ''' </summary>
    Private Sub GB_Test_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GB_Test.Click
        'This is a GB test.
        List1.Items.Clear()
        Dim j As Integer
        Dim unr As Byte
        ' Each array has five elements (0 to 4). Only 0 to 3 are filled, and each array is passed
        ' by its first element.
        Dim Ping1(4), Ping2(4) As Byte
        Dim dev_no As Integer
        Dim pwd_flag As Byte
        Dim NBY As Byte
        Dim hh As Byte
        Dim num As Byte


        '--------------- 设置GB密码-------------------------------

        dev_no = &HFF   '全地址命令
        pwd_flag = 1     '设置访问密码
        unr = 3   'GB 密码长度

        For j = 0 To 3
            Ping1(j) = 0
        Next j

        For j = 0 To 3  '新密码
            Ping2(j) = 0
        Next j

        ' The flag, length and the two byte arrays are passed in that order. The result only
        ' decides which message is logged.
        status = GB_Set_Pwd(dev_no, pwd_flag, unr, Ping1(0), Ping2(0))

        If status = 0 Then

            List1.Items.Add(" GB 密码设置成功！ ")
        Else

            List1.Items.Add(" GB 密码设置失败！ ")
        End If

        '--------------------设置读写器工作参数-----------------------

        Dim work_para(10) As Byte

        ' Byte 0 differs per test: 0 here, 1 in GJB_Test and 2 in EPC_Test. Bytes 1 and 2 also
        ' differ (0,0 here; 0,1 for GJB; 2,0 for EPC). Bytes 4 to 7 are the same in all three, and
        ' bytes 8 to 10 stay 0.
        work_para(0) = 0 '协议类型
        work_para(1) = 0
        work_para(2) = 0
        work_para(3) = 0
        work_para(4) = 1  '通信波特率
        work_para(5) = 0
        work_para(6) = 27
        work_para(7) = 4

        status = Set_Work_Param(dev_no, work_para(0))

        If status = 0 Then

            List1.Items.Add(" 设置读写器工作参数成功！ ")
        Else

            List1.Items.Add(" 设置读写器工作参数失败！ ")
        End If
        '-----------------  唤醒标签 -----------------------------------

        Dim bbb(48), tag_id(48) As Byte
        Dim id_str, str_add As String


        unr = 3 'GB带密码保护的标签
        bbb(0) = &H0
        bbb(1) = 0
        bbb(2) = 0
        bbb(3) = 0
        ' On success tag_id(0) holds a byte count, and the ID bytes follow from tag_id(1).
        status = GB_Wake_TAG(dev_no, bbb(0), tag_id(0))

        If status = 0 Then

            id_str = ""
            NBY = tag_id(0)
            ' A count of 0 skips the loop, so an empty code is logged.
            For j = 1 To NBY
                ' Pads each byte to two hex digits by taking the last two characters. For 5, "005"
                ' has length 3, so Mid from 2 gives "05". For &HAB, "00AB" has length 4, so Mid
                ' from 3 gives "AB".
                str_add = "00" + Hex(tag_id(j))
                hh = Len("00" + Hex(tag_id(j)))
                str_add = Mid(str_add, hh - 1, 2)
                ' The first byte is followed by a space and the rest are joined with no separator.
                ' Bytes 01, AB, 05 give "01 AB05".
                If j = 1 Then
                    id_str = str_add + " "
                Else
                    id_str = id_str + str_add
                End If

            Next j

            List1.Items.Add(" 唤醒标签成功, 编码区= " + id_str)
        Else

            List1.Items.Add(" 唤醒标签失败！")
        End If

        '-------------------读密码校验----------------------------------

        Dim bb1 As Byte
        Dim access As Byte

        bb1 = 3  'GB 带密码保护的标签
        access = 0 '读

        ' The same call runs twice with bb1 = 3, first with access 0 and then with access 1.
        status = GB_Access_Proc(dev_no, bb1, access)

        If status = 0 Then

            List1.Items.Add(" 读密码校验成功！ ")
        Else

            List1.Items.Add(" 读密码校验失败！ ")
        End If
        '-------------------------------写密码校验-----------------
        bb1 = 3
        access = 1 '写

        status = GB_Access_Proc(dev_no, bb1, access)

        If status = 0 Then

            List1.Items.Add(" 写密码校验成功！ ")
        Else

            List1.Items.Add(" 写密码校验失败！ ")
        End If

        '-----------------  写GB标签-----------------------------------


        Dim bb2(100) As Byte

        Dim data_leng As Byte

        bb1 = 3 '保密区,标签密码
        ' The header takes bb2(0) to bb2(4), and data starts at bb2(5).
        bb2(0) = bb1
        bb2(1) = 0 '单元地址
        bb2(2) = 4
        bb2(3) = 0 '不加密
        bb2(4) = 8 '长度


        ' The byte count is twice the length in bb2(4). 8 gives 16 bytes, filled with 17 (&H11)
        ' into bb2(5) through bb2(20).
        data_leng = 8 * 2
        For j = 0 To data_leng - 1
            bb2(j + 5) = 17
        Next j


        status = GB_Write_TAG(dev_no, bb2(0))

        If status = 0 Then

            List1.Items.Add(" 写标签数据成功！ ")
        Else
            ' Status 1 logs a plain failure. Any other nonzero status also shows bb2(0) in hex,
            ' read after the call returns.
            If status <> 1 Then


                List1.Items.Add(" 写标签数据失败！ 错误代码=" + Hex(bb2(0)))
            Else
                List1.Items.Add(" 写标签数据失败！")
            End If
        End If
        '-----------------  读GB标签-----------------------------------

        Dim bc1(5) As Byte
        bb1 = 3

        ' Uses the same five header values as the write, with no data part. bc1(5) is never set.
        bc1(0) = bb1
        bc1(1) = 0 '单元地址
        bc1(2) = 4
        bc1(3) = 0 '不加密
        bc1(4) = 8 '长度

        status = GB_Read_TAG(dev_no, bc1(0), tag_id(0))

        If status = 0 Then
            id_str = ""
            num = tag_id(0)
            ' Every byte is preceded by a space, so 16 bytes of &H11 log as " 11 11 … 11".
            For j = 1 To num
                str_add = "00" + Hex(tag_id(j))
                hh = Len("00" + Hex(tag_id(j)))
                str_add = Mid(str_add, hh - 1, 2)
                id_str = id_str + " " + str_add

            Next j

            List1.Items.Add(" 读标签数据成功！ " + id_str)
        Else

            ' On failure tag_id(0) is shown as the error code.
            List1.Items.Add(" 读标签数据失败！" + "错误代码=" + Hex(tag_id(0)))
        End If



        '-------------------休眠标签----------------------------------

        status = GB_Halt_TAG(dev_no)
        If status = 0 Then

            List1.Items.Add(" 休眠标签成功！ ")
        Else

            List1.Items.Add(" 休眠标签失败！")
        End If

        '------------------------------------------------------------
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Same step order as GB_Test, with GJB calls. The password is 16 bytes, the access check takes
    ''' no area argument, and bb2(2) and bc1(2) are 0 instead of 4.
    ''' </summary>
    Private Sub GJB_Test_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GJB_Test.Click
        ' This is a GJB test.

        List1.Items.Clear()
        Dim j As Integer
        Dim dev_no As Integer
        Dim gjb_pwd(16) As Byte

        '--------------- 设置GJB密码-------------------------------


        dev_no = &HFF   '全地址命令
        Dim pwd_flag As Byte

        pwd_flag = 1     '设置访问密码

        ' gjb_pwd(16) has 17 elements, and only 0 to 15 are filled.
        For j = 0 To 15 'GJB 密码长度
            gjb_pwd(j) = 0
        Next j

        status = GJB_Set_Pwd(dev_no, pwd_flag, gjb_pwd(0))

        If status = 0 Then

            List1.Items.Add(" GJB 密码设置成功！ ")
        Else

            List1.Items.Add(" GJB 密码设置失败！ ")
        End If

        '--------------------设置读写器工作参数-----------------------


        Dim work_para(10) As Byte

        work_para(0) = 1 '协议类型
        work_para(1) = 0
        work_para(2) = 1
        work_para(3) = 0
        work_para(4) = 1  '通信波特率
        work_para(5) = 0
        work_para(6) = 27
        work_para(7) = 4

        status = Set_Work_Param(dev_no, work_para(0))

        If status = 0 Then

            List1.Items.Add(" 设置读写器工作参数成功！ ")
        Else

            List1.Items.Add(" 设置读写器工作参数失败！ ")
        End If
        '-----------------  唤醒标签 -----------------------------------


        Dim BBB(48) As Byte

        Dim tag_id(48), id_len As Byte
        Dim id_str, str_add As String

        BBB(0) = &H0
        BBB(1) = 0
        BBB(2) = 0
        BBB(3) = 0

        status = GJB_Wake_TAG(dev_no, BBB(0), tag_id(0))

        If status = 0 Then

            id_str = ""
            id_len = tag_id(0)
            ' Same two-digit padding and layout as in GB_Test: first byte, a space, then the rest
            ' joined together.
            For j = 1 To id_len

                str_add = "00" + Hex(tag_id(j))
                Dim hh As Byte
                hh = Len("00" + Hex(tag_id(j)))

                str_add = Mid(str_add, hh - 1, 2)
                If j = 1 Then
                    id_str = str_add + " "
                Else
                    id_str = id_str + str_add
                End If
            Next j

            List1.Items.Add(" 唤醒标签成功, 编码区= " + id_str)
        Else

            List1.Items.Add(" 唤醒标签失败！")
        End If

        '-------------------读密码校验----------------------------------

        Dim access As Byte


        access = 0 '读

        ' Called with access 0 and then 1. Unlike GB_Access_Proc, no area byte is passed.
        status = GJB_Access_Proc(dev_no, access)

        If status = 0 Then

            List1.Items.Add(" 读密码校验成功！ ")
        Else

            List1.Items.Add(" 读密码校验失败！ ")
        End If
        '-------------------------------写密码校验-----------------
        access = 1 '写

        status = GJB_Access_Proc(dev_no, access)

        If status = 0 Then

            List1.Items.Add(" 写密码校验成功！ ")
        Else

            List1.Items.Add(" 写密码校验失败！ ")
        End If

        '-----------------  写GJB标签-----------------------------------


        Dim bb2(100) As Byte
        Dim bank As Byte
        Dim data_leng As Byte

        bank = 3 '保密区
        bb2(0) = bank
        bb2(1) = 0 '单元地址
        bb2(2) = 0
        bb2(3) = 0 '不加密
        ' As in GB_Test, 8 here gives 16 data bytes of &H11 starting at bb2(5).
        bb2(4) = 8 '长度


        data_leng = 8 * 2
        For j = 0 To data_leng - 1
            bb2(j + 5) = 17
        Next j


        status = GJB_Write_TAG(dev_no, bb2(0))

        If status = 0 Then

            List1.Items.Add(" 写标签数据成功！ ")
        Else
            ' Status 1 logs a plain failure, and any other nonzero status shows bb2(0) in hex.
            If status <> 1 Then


                List1.Items.Add(" 写标签数据失败！ 错误代码=" + Hex(bb2(0)))
            Else
                List1.Items.Add(" 写标签数据失败！")
            End If
        End If
        '-----------------  读GJB标签-----------------------------------

        Dim bc1(5) As Byte
        bc1(0) = 3 '保密区
        bc1(1) = 0 '单元地址
        bc1(2) = 0
        bc1(3) = 0 '不加密
        bc1(4) = 8 '长度

        status = GJB_Read_TAG(dev_no, bc1(0), tag_id(0))

        If status = 0 Then
            id_str = ""
            id_len = tag_id(0)
            For j = 1 To id_len

                str_add = "00" + Hex(tag_id(j))
                Dim hh As Byte
                hh = Len("00" + Hex(tag_id(j)))
                str_add = Mid(str_add, hh - 1, 2)

                id_str = id_str + " " + str_add

            Next j

            List1.Items.Add(" 读标签数据成功！ " + id_str)
        Else

            List1.Items.Add(" 读标签数据失败！" + "错误代码=" + Hex(tag_id(0)))
        End If



        '-------------------休眠标签----------------------------------

        status = GJB_Halt_TAG(dev_no)
        If status = 0 Then

            List1.Items.Add(" 休眠标签成功！ ")
        Else

            List1.Items.Add(" 休眠标签失败！")
        End If

        '------------------------------------------------------------
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' EPC sequence. It differs from the other two in these ways: BBB(0) is 1, the access check is
    ''' a single call, there is a plain write followed by a block write, the headers are three
    ''' bytes, and the cursor is not reset at the end.
    ''' </summary>
    Private Sub EPC_Test_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EPC_Test.Click
        'This is a test for EPC Tag
        Dim j As Integer
        Dim dev_no As Integer
        Dim Ping(4), Ping1(4) As Byte
        List1.Items.Clear()
        '--------------- 设置EPC密码-------------------------------

        dev_no = &HFF   '全地址命令
        Dim flag As Byte
        flag = 1     '设置访问密码

        For j = 0 To 3 ' EPC 密码长度
            Ping(j) = 0
        Next j

        For j = 0 To 3 '新密码
            Ping1(j) = 0
        Next j

        ' Ping and Ping1 each have five elements, with 0 to 3 filled. They are passed after the
        ' flag.
        status = EPC_Set_Pwd(dev_no, flag, Ping(0), Ping1(0))

        If status = 0 Then

            List1.Items.Add(" EPC 密码设置成功！ ")
        Else

            List1.Items.Add(" EPC 密码设置失败！ ")
        End If


        '--------------------设置读写器工作参数-----------------------


        Dim work_para(10) As Byte

        work_para(0) = 2 '协议类型
        work_para(1) = 2
        work_para(2) = 0
        work_para(3) = 0
        work_para(4) = 1  '通信波特率
        work_para(5) = 0
        work_para(6) = 27
        work_para(7) = 4

        status = Set_Work_Param(dev_no, work_para(0))

        If status = 0 Then

            List1.Items.Add(" 设置读写器工作参数成功！ ")
        Else

            List1.Items.Add(" 设置读写器工作参数失败！ ")
        End If
        '-----------------  唤醒标签 -----------------------------------

        Dim BBB(48), RB(48) As Byte
        Dim str1 As String
        Dim str_add As String
        Dim hh As Integer

        dev_no = &HFF
        BBB(0) = 1
        BBB(1) = 0
        BBB(2) = 0
        BBB(3) = 0

        status = EPC_Wake_TAG(dev_no, BBB(0), RB(0))

        If status = 0 Then
            Dim idlen As Byte
            str1 = ""
            idlen = RB(0)
            ' Unlike the GB and GJB wake output, every byte is joined with no space. Bytes 30, 00,
            ' AB give "3000AB".
            For j = 1 To idlen
                str_add = "00" + Hex(RB(j))
                hh = Len("00" + Hex(RB(j)))
                str_add = Mid(str_add, hh - 1, 2)
                str1 = str1 + str_add
            Next j

            List1.Items.Add(" 唤醒标签成功, EPC = " + str1)
        Else

            List1.Items.Add(" 唤醒标签失败！")
        End If

        '------------------ 密码校验 ------------------------------

        status = EPC_Access_Proc(dev_no)

        If status = 0 Then

            List1.Items.Add(" 密码校验成功！ ")
        Else

            List1.Items.Add(" 密码校验失败！ ")
        End If

        '-------------------写标签--------------------------------

        Dim bb1(100), LEN1 As Byte

        ' Three-byte header: bb1(0) = 3, bb1(1) = 0 and bb1(2) = 8 as the length. Data starts at
        ' bb1(3).
        bb1(0) = 3
        bb1(1) = 0
        bb1(2) = 8

        ' Byte arithmetic: 8 * 2 = 16, so bb1(3) through bb1(18) are set to &HFF.
        LEN1 = bb1(2) * 2


        For j = 0 To LEN1 - 1
            bb1(j + 3) = &HFF
        Next j

        status = EPC_Write_TAG(dev_no, bb1(0))

        If status = 0 Then

            List1.Items.Add(" 写标签数据成功！ ")
        Else
            ' Here status 1 shows bb1(0) in hex and any other nonzero status logs a plain failure.
            ' This is the reverse of the GB and GJB branches.
            If status = 1 Then


                List1.Items.Add(" 写标签数据失败！ 错误代码=" + Hex(bb1(0)))
            Else
                List1.Items.Add(" 写标签数据失败！")
            End If
        End If


        '-------------------块写标签--------------------------------

        bb1(0) = 3
        bb1(1) = 0
        bb1(2) = 8
        LEN1 = bb1(2) * 2


        For j = 0 To LEN1 - 1
            bb1(j + 3) = &H11
        Next j

        status = EPC_Write_Block_TAG(dev_no, bb1(0))

        If status = 0 Then

            List1.Items.Add(" 块写标签数据成功！ ")
        Else

            If status = 1 Then


                List1.Items.Add(" 块写标签数据失败！ 错误代码=" + Hex(bb1(0)))
            Else
                List1.Items.Add(" 块写标签数据失败！")
            End If
        End If


        '-----------------------读标签-------------------------------

        Dim bc1(20), bc2(200), LEN2 As Byte

        ' Reads with the same three header values used by both writes. No error code is logged on
        ' failure.
        bc1(0) = 3
        bc1(1) = 0
        bc1(2) = 8

        status = EPC_Read_TAG(dev_no, bc1(0), bc2(0))

        If status = 0 Then
            Dim hh1 As Integer

            str1 = ""
            ' The byte count for this loop is taken from bc2(0), the length returned by the read.
            LEN2 = bc2(0)
            For j = 1 To LEN2
                str_add = "00" + Hex(bc2(j))
                hh1 = Len("00" + Hex(bc2(j)))
                str_add = Mid(str_add, hh1 - 1, 2)
                ' Each byte is preceded by a space, as in the GB and GJB reads.
                str1 = str1 + " " + str_add
            Next j

            List1.Items.Add(" 读标签数据成功！" + str1)
        Else
            List1.Items.Add(" 读标签数据失败！")
        End If


        '-------------------休眠标签---------------------------------

        status = EPC_Halt_TAG(dev_no)

        If status = 0 Then

            List1.Items.Add(" 休眠标签成功！ ")
        Else

            List1.Items.Add(" 休眠标签失败！")
        End If

    End Sub

    Private Sub EPC_Cycle_Read_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EPC_Cycle_Read.Click
        EPC_TAG_Loop_Read.Show()
    End Sub

    Private Sub GJB_Cycle_Read_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GJB_Cycle_Read.Click
        GJB_TAG_Loop_Read.Show()
    End Sub

    ''' <summary>
    ''' The UnLinkCom result is not checked; lianjie overwrites status with the LinkCom result.
    ''' </summary>
    Private Sub linka_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles linka.Click
        status = UnLinkCom()

        lianjie()

    End Sub

    ''' <summary>
    ''' Lets through only 0-9, a-f, A-F and backspace (8). Any other key becomes Chr(0) and is
    ''' marked handled, so it never reaches pc_id.
    ''' </summary>
    Private Sub pc_id_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles pc_id.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case Asc("0") To Asc("9")
            Case Asc("a") To Asc("f")
            Case 8
            Case Asc("A") To Asc("F")
            Case Else
                KeyAscii = 0
        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub PSAM_Command_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PSAM_Command.Click
        PSAM_APP.Show()
    End Sub

    ''' <summary>
    ''' Succeeds by clearing the list before the message. On failure, lines are appended to what is
    ''' already there.
    ''' </summary>
    Private Sub Reseta_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Reseta.Click
        Dim dev_no As Integer

        ' Padding makes sure Mid always has two characters to take. "FF" becomes "FF    ", Mid
        ' gives "FF", and Val("&HFF") is 255. A single "5" gives "5 ", and Val stops at the space,
        ' giving 5.
        pc_id.Text = pc_id.Text + "    "
        dev_no = Val("&H" + Mid(pc_id.Text, 1, 2))


        status = DeviceReset(dev_no)

        If status = 0 Then

            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 机器复位成功！请等待机器重启后再作其他功能. ")
        Else

            List1.Items.Add("")
            List1.Items.Add(" 机器复位失败！")
        End If

    End Sub

    Private Sub lampa_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lampa.Click
        Dim pon, ton, toff, nn As Integer
        Dim dev_no As Integer


        ' Fixed values passed to ALARM in this order: 7, 20, 20, 3.
        pon = 7
        ton = 20
        toff = 20
        nn = 3
        pc_id.Text = pc_id.Text + "    "
        ' Same two-character hex address parsing as in Reseta_Click.
        dev_no = Val("&H" + Mid(pc_id.Text, 1, 2))

        status = ALARM(dev_no, pon, ton, toff, nn)
        If status = 0 Then

            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 驱动LED和蜂鸣器成功！(请等动作完成后再作下一个操作) ")
        Else

            List1.Items.Add("")
            List1.Items.Add(" 驱动LED和蜂鸣器失败！")
        End If
    End Sub

    Private Sub Set_Device_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Set_Device.Click
        Set_Device_Work.Show()
        ' Show opens the form without waiting, so the cursor reset runs at once.
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Set_GB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Set_GB.Click
        GB_TAG_APP.Show()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Set_GJB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Set_GJB.Click
        GJB_TAG_APP.Show()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Both branches disable the same controls except TCP_Link, which stays enabled only when
    ''' UnLinkCom returns 0. linka and exita are left as they are.
    ''' </summary>
    Private Sub unlinka_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Unlinka.Click
        status = UnLinkCom()
        If status = 0 Then

            lampa.Enabled = False
            TCP_Link.Enabled = True
            Reseta.Enabled = False
            Unlinka.Enabled = False
            Set_para.Enabled = False
            Set_Tag_A.Enabled = False
            Set_Device.Enabled = False
            Set_GB.Enabled = False
            Set_GJB.Enabled = False
            PSAM_Command.Enabled = False
            GB_Test.Enabled = False
            GJB_Test.Enabled = False
            EPC_Test.Enabled = False
            GB_Cycle_Read.Enabled = False
            GJB_Cycle_Read.Enabled = False
            EPC_Cycle_Read.Enabled = False
            Command1.Enabled = False
            Command2.Enabled = False
            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 断开联接成功！")
        Else

            lampa.Enabled = False

            TCP_Link.Enabled = False
            Reseta.Enabled = False
            Unlinka.Enabled = False
            Set_para.Enabled = False
            Set_Tag_A.Enabled = False
            Set_Device.Enabled = False
            Set_GB.Enabled = False
            Set_GJB.Enabled = False
            PSAM_Command.Enabled = False
            GB_Test.Enabled = False
            GJB_Test.Enabled = False
            EPC_Test.Enabled = False
            GB_Cycle_Read.Enabled = False
            GJB_Cycle_Read.Enabled = False
            EPC_Cycle_Read.Enabled = False
            Command1.Enabled = False
            Command2.Enabled = False
            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 断开联接失败！")
        End If
    End Sub
    ''' <summary>
    ''' Fills the port and baud lists and sets the defaults "USB" and 9600. Device address text
    ''' starts as "FF" (255).
    ''' </summary>
    Private Sub RFID08_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        pc_id.Text = "FF"
        PORT.Items.Add("USB")
        PORT.Items.Add("COM1")
        PORT.Items.Add("COM2")
        PORT.Items.Add("COM3")
        PORT.Items.Add("COM4")
        PORT.Items.Add("COM5")
        PORT.Items.Add("COM6")
        PORT.Items.Add("COM7")
        PORT.Items.Add("COM8")
        PORT.Items.Add("COM9")
        PORT.Items.Add("COM10")
        PORT.Text = "USB"

        BaudRate.Items.Add("9600")
        BaudRate.Items.Add("19200")
        BaudRate.Items.Add("38400")
        BaudRate.Items.Add("57600")
        BaudRate.Items.Add("115200")

        BaudRate.Text = "9600"

        linka.Enabled = True
        lampa.Enabled = True
        TCP_Link.Enabled = True
        Reseta.Enabled = True
        Unlinka.Enabled = True
        exita.Enabled = True
        Set_para.Enabled = True
        Set_Tag_A.Enabled = True
        Set_Device.Enabled = True
        Set_GB.Enabled = True
        Set_GJB.Enabled = True
        PSAM_Command.Enabled = True
        ' The three test buttons start disabled. lianjie never enables them and only disables them
        ' again on failure.
        GB_Test.Enabled = False
        GJB_Test.Enabled = False
        EPC_Test.Enabled = False
        GB_Cycle_Read.Enabled = True
        GJB_Cycle_Read.Enabled = True
        EPC_Cycle_Read.Enabled = True
        Command1.Enabled = True
        Command2.Enabled = True
    End Sub
    ''' <summary>
    ''' Called from linka_Click. It maps the port choice to a code, parses the address and baud
    ''' rate, calls LinkCom, and sets the button states from the result.
    ''' </summary>
    Public Sub lianjie()

        Dim port1, baud1, dev_no As Integer
        ' USB maps to &H20 and COM1 to COM10 map to 0 to 9.
        If PORT.Text = "USB" Then
            port1 = &H20
        ElseIf PORT.Text = "COM1" Then
            port1 = &H0
        ElseIf PORT.Text = "COM2" Then
            port1 = &H1
        ElseIf PORT.Text = "COM3" Then
            port1 = &H2
        ElseIf PORT.Text = "COM4" Then
            port1 = &H3
        ElseIf PORT.Text = "COM5" Then
            port1 = &H4
        ElseIf PORT.Text = "COM6" Then
            port1 = &H5
        ElseIf PORT.Text = "COM7" Then
            port1 = &H6
        ElseIf PORT.Text = "COM8" Then
            port1 = &H7
        ElseIf PORT.Text = "COM9" Then
            port1 = &H8
        ElseIf PORT.Text = "COM10" Then
            port1 = &H9
        Else
            ' Any other text, including typed text, maps to 0, the same code as COM1.
            port1 = 0
        End If

        ' Option Strict Off lets the text convert implicitly: "9600" gives 9600. Text that is not
        ' a number raises InvalidCastException at this line.
        baud1 = BaudRate.Text

        pc_id.Text = pc_id.Text + "    "
        dev_no = Val("&H" + Mid(pc_id.Text, 1, 2))
        List1.Items.Clear()

        status = LinkCom(dev_no, port1, baud1)
        ' Success enables the same set of controls that Load enables, apart from linka and exita,
        ' and leaves the three test buttons as they were.
        If status = 0 Then

            lampa.Enabled = True
            TCP_Link.Enabled = True
            Reseta.Enabled = True
            Unlinka.Enabled = True
            Set_para.Enabled = True
            Set_Device.Enabled = True
            Set_Tag_A.Enabled = True
            Set_GB.Enabled = True
            Set_GJB.Enabled = True
            PSAM_Command.Enabled = True
            GB_Cycle_Read.Enabled = True
            GJB_Cycle_Read.Enabled = True
            EPC_Cycle_Read.Enabled = True
            Command1.Enabled = True
            Command2.Enabled = True
            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 设备联接成功！")
        Else

            ' Failure disables everything except linka and exita, so a new link can still be
            ' tried.
            lampa.Enabled = False
            TCP_Link.Enabled = False
            Reseta.Enabled = False
            Unlinka.Enabled = False
            Set_para.Enabled = False
            Set_Tag_A.Enabled = False
            Set_Device.Enabled = False
            Set_GB.Enabled = False
            Set_GJB.Enabled = False
            PSAM_Command.Enabled = False
            GB_Test.Enabled = False
            GJB_Test.Enabled = False
            EPC_Test.Enabled = False
            GB_Cycle_Read.Enabled = False
            GJB_Cycle_Read.Enabled = False
            EPC_Cycle_Read.Enabled = False
            Command1.Enabled = False
            Command2.Enabled = False
            List1.Items.Clear()
            List1.Items.Add(" ")
            List1.Items.Add(" 设备联接不成功！")
        End If

    End Sub

    Private Sub Set_para_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Set_para.Click
        set_Device_a.Show()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Set_Tag_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Set_Tag_A.Click
        EPC_TAG_APP.Show()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub TCP_Link_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TCP_Link.Click
        y_tcp_connect.Show()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub exita_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles exita.Click
        ' The unlink result is not checked before the form closes.
        status = UnLinkCom()

        Me.Close()
    End Sub

    Private Sub Menjin_Click(sender As Object, e As EventArgs) Handles Menjin.Click
        Set_Menjin.Show()
    End Sub

    Private Sub List1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles List1.SelectedIndexChanged

    End Sub
End Class
