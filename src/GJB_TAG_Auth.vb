' Shows a tag's security parameters, read for the device number taken from RFID08.pc_id, as hex
' bytes in result; the second button closes the form.
Option Strict Off
Option Explicit On
Friend Class GJB_TAG_Auth
    Inherits System.Windows.Forms.Form

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim mystr As String
        Dim sec_size, i As Integer
        Dim response As String
        Dim status, dev_no As Integer
        Dim pc_id_text As String
        Dim sz_out(10) As Byte
        pc_id_text = RFID08.pc_id.Text + "    "
        ' The first two characters of pc_id are read as one hex byte.
        dev_no = Val("&H" + Mid$(pc_id_text, 1, 2))
        ' A status of 0 means success; sz_out is filled from element 0.
        status = GJB_Get_SecPara(dev_no, sz_out(0))
        If status = 0 Then ' 读成功
            response = ""
            ' The first byte holds how many parameter bytes follow it.
            sec_size = sz_out(0)
            For i = 1 To sec_size
                ' Pads the hex with "00" and keeps the last two characters, so 5 becomes "05" and
                ' 171 becomes "AB".
                mystr = Mid$("00" + Hex(sz_out(i)), Len("00" + Hex(sz_out(i))) - 1, 2)
                response = response + " " + mystr
            Next
            ' A blank entry separates each read's output.
            result.Items.Add("")
            result.Items.Add(response)
            a_result.Text = " 读标签安全参数成功！ "
        Else
            a_result.Text = " 读标签安全参数失败！"
        End If

    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

End Class
