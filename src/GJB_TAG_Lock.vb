' Locks a tag memory bank through GJB_Lock_TAG. The click handler reads a device number from
' RFID08's pc_id text and fills a byte buffer with the chosen bank at index 0 and the lock action
' at index 1. It passes the buffer's first element to the call and shows success for 0, failure
' for 1, and failure with a hex code otherwise. Load preselects the user bank and action 0, so a
' choice exists before the first click.
Option Strict Off
Option Explicit On
Friend Class GJB_TAG_Lock
    Inherits System.Windows.Forms.Form
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim result1 As Integer
        Dim C As Byte
        Dim dev_no As Integer
        Dim data_in(6) As Byte
        Dim bank, action As Byte

        Dim pc_id_text As String
        ' Padding keeps Mid returning two characters for short text; only the first two are read
        ' as hex, e.g. "3A..." gives dev_no = 58.
        pc_id_text = RFID08.pc_id.Text & "    "
        dev_no = Val("&H" & Mid(pc_id_text, 1, 2))
        For C = 0 To 4
            data_in(C) = &H0
        Next 

        ' The radio buttons map to bank codes 0 to 3 in this order. With none checked, the bank
        ' falls back to 3, the same bank Load selects.
        If (M_Tid.Checked = True) Then
            bank = 0
        ElseIf (M_Code.Checked = True) Then
            bank = 1
        ElseIf (M_Safe.Checked = True) Then
            bank = 2
        ElseIf (M_User.Checked = True) Then
            bank = 3
        Else
            bank = 3
        End If
        data_in(0) = bank

        ' Action codes follow the same pattern. They fall back to 0, which matches Load's default
        ' of Action_0.
        If (Action_0.Checked = True) Then
            action = 0
        ElseIf (Action_1.Checked = True) Then
            action = 1
        ElseIf (Action_2.Checked = True) Then
            action = 2
        ElseIf (Action_3.Checked = True) Then
            action = 3
        Else
            action = 0
        End If
        data_in(1) = action

        result1 = GJB_Lock_TAG(dev_no, data_in(0))
        If result1 = 0 Then
            result.Text = " 锁定标签成功！ "
        ElseIf result1 = 1 Then
            result.Text = " 锁定标签失败！"
        Else
            result.Text = " 锁定标签失败！ 错误代码=" & Hex(data_in(0))
        End If

    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Close()
    End Sub
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        ' Clears the status text left by the last lock attempt.
        result.Text = " "
    End Sub
    Private Sub GJB_TAG_Lock_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        M_User.Checked = True
        Action_0.Checked = True
    End Sub
End Class
