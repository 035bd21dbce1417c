Public Class AF2A

    Private Sub CK读写频密码_CheckedChanged(sender As Object, e As EventArgs) Handles CK读写频密码.CheckedChanged
        If Forminit Then Exit Sub
        If CK读写频密码.Checked Then
            WW02(24) = 2
        Else
            CodeClear()
        End If
        TT读写密码.Enabled = CK读写频密码.Checked
    End Sub

    ''' <summary>
    ''' Work alone is bit 0 of WW05(784); its time and tone controls follow it, and switching it
    ''' off drops the work-alone key codes.
    ''' </summary>
    Private Sub CK单独工作_CheckedChanged(sender As Object, e As EventArgs) Handles CK单独工作.CheckedChanged
        If Forminit Then Exit Sub
        Dim CK1 As Boolean = CK单独工作.Checked
        If CK1 Then
            WW05(784) = WW05(784) Or 1
        Else
            WW05(784) = WW05(784) And &HFE
            WorkAloneKeycheck()
        End If
        CK单独工作预警提示音.Enabled = CK1
        UP单独工作响应时间.Enabled = CK1
        UP单独工作预警时间.Enabled = CK1
        LB单独工作响应时间.Enabled = CK1
        LB单独工作预警时间.Enabled = CK1
    End Sub
End Class
