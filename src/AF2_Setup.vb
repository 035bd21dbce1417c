''' <summary>
''' Fills the AF2A settings form from the shared arrays WW02, WW0A, WW05, WW32 and CH, and clears
''' the read/write password bytes. AF2setup reads each setting and turns bits, nibbles or scaled
''' values into checkbox states, combo indexes and numeric values. Where a stored value lies outside
''' what a control accepts, it writes the corrected value back so the array matches what is shown.
''' The settings guarded by WorkBT and WorkGPS are read only when those flags are True. Forminit is
''' held True while controls change and reset False at the end.
''' </summary>
Module AF2_Setup
    ''' <summary>
    ''' Sets WW02(24) to 248 and zeroes the eight password bytes 44 to 51. The text field shows
    ''' eight spaces, which matches the eight-character width AF2setup pads to.
    ''' </summary>
    Public Sub CodeClear()
        Forminit = True
        WW02(24) = 248
        For i As Integer = 44 To 51
            WW02(i) = 0
        Next
        AF2A.TT读写密码.Text = "        "
        Forminit = False
    End Sub
    Public Function AF2setup() As Boolean
        Forminit = True
        Dim CK1 As Boolean
        Dim a1, a2 As Byte
        Dim ss1 As String
        Dim t1 As Integer
        Dim t2 As Double
        With AF2A
            a1 = WW02(24)
            ' Only the value 2 in WW02(24) counts as enabled. Any other value, including the 248
            ' written by CodeClear, leaves the box unchecked and the password field disabled.
            If a1 = 2 Then
                .CK读写频密码.Checked = True
                .TT读写密码.Enabled = True
            Else
                .CK读写频密码.Checked = False
                .TT读写密码.Enabled = False
            End If
            ss1 = Dstring(WW02, 44, 51)
            ' Pads the text with spaces to eight characters, one per byte from 44 to 51. A longer
            ' result is left as it is.
            If Len(ss1) < 8 Then
                For t1 = 1 To (8 - Len(ss1))
                    ss1 = ss1 & " "
                Next
            End If
            Forminit = True
            .TT读写密码.Text = ss1
            a1 = WW0A(18)
            .CK倒放.Checked = VBL(a1)
            .UP倒放预警时间.Value = DCheck(WW0A, 19, 3, 240)
            .UP倒放延时.Value = DCheck(WW0A, 20, 3, 240)
            a1 = DCheck(WW0A, 21, 10, 60)
            ' Rounds down to a multiple of five and stores that back. The combo counts steps of
            ' five from 10, so 37 becomes 35 and gives index 35\5-2 = 5. An index the combo
            ' rejects is ignored by the Try.
            a1 = (a1 \ 5) * 5
            WW0A(21) = a1
            a1 = (a1 \ 5 - 2)
            Try
                .CB倒放启动角度.SelectedIndex = a1
            Catch ex As Exception
            End Try
            Forminit = True
            a1 = WW05(784)
            CK1 = Dchecked(WW05, 784, 1)
            .CK单独工作.Checked = CK1
            .CK单独工作预警提示音.Enabled = CK1
            .UP单独工作响应时间.Enabled = CK1
            .UP单独工作预警时间.Enabled = CK1
            .LB单独工作响应时间.Enabled = CK1
            .LB单独工作预警时间.Enabled = CK1
            .CK单独工作预警提示音.Checked = Dchecked(WW05, 784, 4)
            .UP单独工作响应时间.Value = DCheck(WW05, 785, 1, 255, 1)
            .UP单独工作预警时间.Value = DCheck(WW05, 786, 1, 59, 59)
            a1 = 0
            ' A stored 6 selects index 1 and 12 selects index 2. Any other value selects index 0
            ' and the byte itself is not changed.
            Select Case WW02(17)
                Case 6
                    a1 = 1
                Case 12
                    a1 = 2
            End Select
            .CB内置麦克风增益.SelectedIndex = a1
            t1 = WW02(19)
            t1 = DCheck(WW02, 19, 0, 62)
            ' The control shows the stored value minus 42, so 50 shows as 8.
            t1 = t1 - 42
            .UP模拟麦克风增益.Value = t1
            ' Only bit 0 picks the combo index, 0 or 1.
            a1 = WW02(18) And 1
            Try
                .CBMIC自动增益.SelectedIndex = a1
            Catch ex As Exception
            End Try
            a1 = WW02(84) '静噪电平
            ' Levels above 9 are written back as 9, so the stored byte matches the index shown.
            If a1 > 9 Then
                a1 = 9
                WW02(84) = 9
            End If
            .CB静噪电平级别.SelectedIndex = a1
            a1 = WW02(95)
            .CB语音播报.SelectedIndex = DCheck(WW02, 95, 0, 2, 0)

            a1 = WW02(76)
            ' Volumes above 127 are capped at 127 in both the byte and the control. The next byte,
            ' 77, follows the same rule.
            If a1 > 127 Then
                a1 = 127
                WW02(76) = a1
            End If
            .UP最大音量.Value = a1

            a1 = WW02(77)
            If a1 > 127 Then
                a1 = 127
                WW02(77) = a1
            End If
            .UP最小音量.Value = a1

            a1 = WW02(78)
            ' Only bit 0 drives the checkbox; the other bits are ignored.
            a1 = a1 And 1
            If a1 = 0 Then
                .CK降噪开关.Checked = False
            Else
                .CK降噪开关.Checked = True
            End If

            a1 = WW02(94)
            ' WW02(94) packs two fields: the low nibble is the mode and the high nibble is the
            ' delay index. A mode outside 0 to 2 is shown as 0 but not written back, and the delay
            ' index is capped at 11. For example, &H52 gives mode 2 and delay index 5.
            a2 = a1 And 15
            Select Case a2
                Case 0, 1, 2
                Case Else
                    a2 = 0
            End Select
            Forminit = True
            .CB省电模式.SelectedIndex = a2
            ' Mode 0 disables both dependent combos and resets the ratio combo to its first entry.
            If a2 = 0 Then
                .CB省电比例.Enabled = False
                .CB延时时间.Enabled = False
                .CB省电比例.SelectedIndex = 0
            Else
                .CB省电比例.Enabled = True
                .CB延时时间.Enabled = True
            End If
            Forminit = True
            a2 = (a1 And &HF0) \ 16
            If a2 > 11 Then a2 = 11
            .CB延时时间.SelectedIndex = a2
            ' Only bit 0 is shown. When it is set, the whole byte is rewritten to 1, dropping its
            ' other bits; when it is clear, the byte stays unchanged.
            a1 = WW02(93) And 1 '信道灵敏度
            If a1 > 0 Then WW02(93) = a1 Or 1
            .CB灵敏度.SelectedIndex = a1
            a1 = WW02(92)
            ' Values above 2 are stored back as 2.
            If a1 > 2 Then
                a1 = 2
                WW02(92) = 2
            End If
            Try
                .CB信道模式.SelectedIndex = a1
            Catch ex As Exception
            End Try
            '短信格式
            Dim c1 As Integer
            ' The message format is the two low bits of CH entry 34 for channel CHDI(0). A value
            ' of 3 is cleared to 0 with mask 252, which keeps the upper six bits.
            c1 = CHDI(0)
            a1 = CH(c1, 34) And 3
            If a1 = 3 Then
                CH(c1, 34) = CH(c1, 34) And 252
                a1 = 0
            End If
            Try
                .CB短消息格式.SelectedIndex = a1
            Catch ex As Exception
            End Try
            If WorkBT = True Then
                Try
                    Forminit = True
                    a1 = WW02(91)
                    If a1 = 0 Then
                        .CKbt.Checked = False
                    Else
                        .CKbt.Checked = True
                    End If
                Catch ex As Exception
                End Try
                a1 = WW02(90)
                ' Bit 1 of WW02(90) drives the timed-report box and its interval combo, and bit 0
                ' drives CKBT上报随录. The interval index is capped at 108 and selected only while
                ' timed reports are on; otherwise it is -1, which shows no selection.
                .CKBT上报定时.Checked = (a1 And 2) <> 0
                .CBBT定时报告间隔.Enabled = .CKBT上报定时.Checked
                t1 = WW02(89)
                If t1 > 108 Then
                    t1 = 108
                    WW02(89) = t1
                End If
                If .CKBT上报定时.Checked Then
                    .CBBT定时报告间隔.SelectedIndex = t1
                Else
                    .CBBT定时报告间隔.SelectedIndex = -1
                End If
                .CKBT上报随录.Checked = (a1 And 1) <> 0
            End If
            a1 = WW02(88)
            ' The value is stored in tenths, so 35 shows as 3.5. A value outside the control's
            ' range becomes 5 and is stored as 50, keeping the times-ten scale.
            t2 = a1 / 10
            If t2 < .UP长按关机时间.Minimum Or
                t2 > .UP长按关机时间.Maximum Then
                t2 = 5
                WW02(88) = 50
            End If
            AF2A.UP长按关机时间.Value = t2
            '#####定位设置
            If WorkGPS = True Then
                a1 = WW32(16)
                ' Only 10 counts as checked. Any other value is rewritten to 2.
                If a1 = 10 Then
                    .CK定位回报.Checked = True
                Else
                    .CK定位回报.Checked = False
                    WW32(16) = 2
                End If
                Try
                    Forminit = True
                    a1 = WW32(18)
                    ' An index above 25 is reset to 12 in both the byte and the combo.
                    If a1 > 25 Then
                        a1 = 12
                        WW32(18) = 12
                    End If
                    .CB时区.SelectedIndex = a1
                Catch ex As Exception
                End Try
                P = 20
                ' Bytes P+3 down to P+0 are joined highest first through HEXss, and the text is
                ' parsed with Val. The shared P is 20 for the target ID and then 24 for the
                ' command ID.
                ss1 = HEXss(WW32(P + 3)) & HEXss(WW32(P + 2)) & HEXss(WW32(P + 1)) & HEXss(WW32(P + 0))
                .TT目标ID.Text = Val(ss1)
                P = 24
                ss1 = HEXss(WW32(P + 3)) & HEXss(WW32(P + 2)) & HEXss(WW32(P + 1)) & HEXss(WW32(P + 0))
                .TT命令ID.Text = Val(ss1)
                t1 = Dint(WW32, 31)
                Try
                    .CB最小报告间隔.SelectedIndex = t1
                Catch ex As Exception
                End Try
                t1 = WW32(30)
                Try
                    .CB固定距离报告间隔.SelectedIndex = t1
                Catch ex As Exception
                End Try
                ' A value above 7200 is capped and written back at the same offset with IntToD.
                t1 = Dint(WW32, 35)
                If t1 > 7200 Then
                    t1 = 7200
                    IntToD(WW32, 35, t1)
                End If
                Try
                    .UP数据最大有效期.Value = t1
                Catch ex As Exception
                End Try
                a1 = WW32(17)
                ' Bytes 17 and 29 of WW32 follow the same bit and cap rules as WW02(90) and
                ' WW02(89) above.
                .CKGPS上报定时.Checked = (a1 And 2) <> 0
                .CB定时报告间隔.Enabled = .CKGPS上报定时.Checked
                t1 = WW32(29)
                If t1 > 108 Then
                    t1 = 108
                    WW32(29) = t1
                End If
                If .CKGPS上报定时.Checked Then
                    .CB定时报告间隔.SelectedIndex = t1
                Else
                    .CB定时报告间隔.SelectedIndex = -1
                End If
                .CKGPS上报随录.Checked = (a1 And 1) <> 0
            End If
            Forminit = True
            a1 = WW02(103)
            ' Both low bits must be set for the box to be checked. Otherwise both bits are cleared
            ' and the upper six bits are kept.
            a2 = a1 And 3
            If a2 = 3 Then
                .CKREC.Checked = True
            Else
                WW02(103) = a1 And &HFC
                .CKREC.Checked = False
            End If

            a1 = WW02(16) And 1
            .CBVcode.SelectedIndex = a1
        End With
        Forminit = False
        ' Returns Runcode, which nothing in this function changes.
        Return Runcode
    End Function
    ''' <summary>
    ''' Resets key codes of &amp;H40 to 0, the same reset Buttoninit does when the WW05 flag is off.
    ''' Forminit is cleared first, and any error, such as an offset outside WW02, is ignored.
    ''' </summary>
    Public Sub WorkAloneKeycheck()
        Try
            Forminit = False
            If WW02(JP2SK1S) = &H40 Then WW02(JP2SK1S) = 0
            If WW02(JP2SK1L) = &H40 Then WW02(JP2SK1L) = 0
            If WW02(JP2SK2S) = &H40 Then WW02(JP2SK2S) = 0
            If WW02(JP2SK2L) = &H40 Then WW02(JP2SK2L) = 0
        Catch ex As Exception
        End Try
    End Sub
End Module
