''' <summary>
''' Sends a request over AF.SerialPort1 and collects the reply into RECL, parsing recording records
''' as bytes arrive. ReadRECData drives the receive loop and calls RECLfindREC after each chunk.
''' RECLfindREC resumes at JP, the first byte not yet scanned up to RECnn, and fills RCJJ, RECJN and
''' RECJJ under the record count RECJJn. ReadRECData resets RECnn, JP and RECJJn before reading,
''' because the parser depends on them.
''' </summary>
Module DRec5
    ''' <summary>
    ''' Returns True when Checkss is empty. A non-empty Checkss gives False and sets Runcode False,
    ''' as does an exception while receiving. A failed send is only logged.
    ''' </summary>
    Public Function ReadRECData(D() As Byte, T等待 As Integer, T超时 As Integer, RN As Integer, Checkss As String, mess As String, disp As Boolean) As Boolean
        '读录音数据  用于读录音数据列表
        ReadRECData = True
        Dim Time1 As Long
        Dim BL As Boolean
        Dim TMax As Integer = 4000
        Dim Tnn As Integer
        Tnn = 0
        RECnn = 0
        RECJJn = 0
        Dim BLDetailRecread As Boolean
        BLDetailRecread = False
        If (D(1) = &H51 And (D(2) = &H3)) Then
            BLDetailRecread = True
        End If

        Dim Len As Integer
        Len = UBound(D)
        WWss = Array_string(D, 0, Len)

        With AF.SerialPort1
            Try
                ' Both buffers are emptied first so stale bytes are not appended to RECL.
                .DiscardOutBuffer()
                .DiscardInBuffer()
                Sleep(10)
                DSTFFREC(disp, True, mess + ">" + WWss, Tnow9)
                ' Tnow9 is restamped after the log line, so later timings count from the send.
                Tnow9 = My.Computer.Clock.TickCount
                ' Len is UBound, so Len+1 sends the whole array.
                .Write(D, 0, Len + 1)
            Catch ex As Exception
                DSTFFREC(disp, True, "送出数据失败!" + mess + " >" + WWss, Tnow9)
            End Try
        End With

        If (T等待 > 0) Then
            SleepREC(T等待, disp)
        End If

        Dim JJ, TT1 As Integer '次数

        JJ = 0
        TT1 = 0
        Tnow9 = My.Computer.Clock.TickCount

        With AF.SerialPort1
            ' Counters reset per read: TT2 counts idle polls, RRn1 holds the last chunk size, and
            ' JP is the parser's resume point.
            Uart.TT1 = 0
            TT2 = 0
            RRn1 = 0
            JP = 0
            RECJJn = 0
            AFRECpg.PG.Value = 0
            AFRECpg.PG.Maximum = 1000

            Try
                Do

                    Sleep(1)

                    RRn = .BytesToRead
                    ' A pending count of 0 counts as idle; any other is read.
                    Select Case (RRn)
                        Case 0
                            BL = True
                        Case Is > 0
                            BL = False
                        Case Else
                    End Select
                    If (BL = True) Then
                        TT2 = TT2 + 1
                        AFRECpg.Label1.Text = TT2

                        Sleep(10)
                        ' 100 idle polls, each at least 11 ms, end the loop; what is left is read
                        ' below.
                        If (TT2 >= 100) Then
                            Exit Do
                        End If
                    Else
                        RRn1 = RRn
                        TT2 = 0
                        JJ = My.Computer.Clock.TickCount
                        ReDim RR(RRn - 1)
                        .Read(RR, 0, RRn)
                        For JJ = 0 To RRn - 1
                            RECL.Add(RR(JJ))
                        Next
                        RECnn = RECnn + RRn
                        TT1 = TT1 + 1
                        ' Each chunk is parsed at once; RECJJn is passed ByRef and grows as
                        ' headers are found.
                        RECLfindREC(RECL, RECJJn)

                        TTnow = My.Computer.Clock.TickCount - Tnow9
                    End If

                Loop Until TT1 = 1000
            Catch ex As Exception
                DSTFFREC(disp, True, "接收返回值!" + mess + "RRn=" + CStr(RRn) + "已用时间=" + CStr(Time1), Tnow9)
                ReadRECData = False
                Exit Function
            End Try
            Application.DoEvents()

            ' Bytes that arrived after the loop ended are read and parsed the same way.
            RRn = .BytesToRead
            '如果还有数据要看看
            If (RRn > 0) Then
                '需要将数据也读入
                ReDim RR(RRn - 1)
                .Read(RR, 0, RRn)
                For JJ = 0 To RRn - 1
                    RECL.Add(RR(JJ))
                Next
                RECnn = RECnn + RRn
                TT1 = TT1 + 1
                RECLfindREC(RECL, RECJJn)
            End If

            If (Checkss = "") Then
                ReadRECData = True
            Else
                '检查返回结果
                Runcode = False
                ReadRECData = False
            End If
        End With

    End Function

    Public Sub RECLfindREC(ByRef D As List(Of Byte), ByRef L As Integer)
        Dim JJ As Integer '次数
        Dim BL As Boolean '找到录音记录标题
        Dim JJ录音记录字节长度 As Integer '录音记录字节长度
        Dim JJ录音记录起始标记 As Integer '录音记录起始标记
        Dim JJ录音记录头标记 As Integer '录音记录头标记
        Dim JJ录音记录尾部节长度 As Integer '录音记录尾部字节长度
        Dim ZBL As Boolean
        BL = True
        JJ录音记录字节长度 = &H48

        Dim JJST As Integer
        JJST = JP
        ZBL = False
        For I = JJST To (RECnn - 1)
            If (I + 73 > (RECnn - 1)) Then
                JP = I

                Exit For
            End If

            Try
                BL = ((D.Item(I) = &H1) And (D.Item(I + 1) = &H51) And (D.Item(I + 2) = &HA3) And (D.Item(I + 3) = &H40) And (D.Item(I + 71) = &H4))

                If (BL = True) Then
                    Select Case D.Item(I + 71 + 2)
                        Case &H51
                            DSTFFREC(True, True, "[" + ZZZZs(L + 1, 3, " ") + "] " + ZZZZs(I, 7, " ") + "'Rn=0 NG", 0)
                        Case &H52
                            Dim JJDD As Integer
                            JJDD = RECLtoINT(I + 21)
                            Dim N, M, TJJj, JJA As Integer
                            N = JJDD \ 350
                            M = JJDD Mod 350
                            ' A full block takes 360 bytes for 350 audio bytes, and a partial
                            ' block takes M+10. For JJDD=1000: N=2, M=300, TJJj=1030,
                            ' RCJJ(L,4)=1102, RECJN=998, and the blocks start at RECJJ=I+72.
                            TJJj = (N * 360)
                            If (M > 0) Then
                                TJJj = TJJj + M + 10
                            End If
                            RCJJ(L, 0) = I  '起始p
                            RCJJ(L, 1) = N  'N计算算法N=录音数据长度\350
                            RCJJ(L, 2) = M  'M计算 M = 录音数据长度 % 350
                            RCJJ(L, 3) = I + (N * 360) '末块位置(不含72字节台头)
                            RCJJ(L, 4) = TJJj + 72 '录音数据范围字节长度
                            RCJJ(L, 5) = (JJDD \ 7) * 360
                            RCJJ(L, 6) = TJJj
                            RECJN(L) = N * 350 + M - 2
                            RECJJ(L) = I + 72
                            ' The record-count bar advances once per record but never past its
                            ' maximum.
                            If (AFRECpg.PGL.Value < AFRECpg.PGL.Maximum) Then
                                AFRECpg.PGL.Value += 1
                                AFRECpg.LBL.Text = CStr(L + 1) + "/" + CStr(LN录音条数R)
                            End If
                            DSTFFREC(True, True, "[" + ZZZZs(L + 1, 3, " ") + "] " + ZZZZs(I, 7, " ") + "'Rn=" + CStr(TJJj) + " ," + CStr(I + TJJj + 72), 0)
                            ' The per-record bar spans the whole record and starts at 72, because
                            ' the header is already counted.
                            AFRECpg.PG.Maximum = TJJj + 72

                            AFRECpg.PG.Value = 72 '初值
                        Case Else
                    End Select
                    L = L + 1
                    JP = I + &H48
                    ' With the For increment, the scan resumes at I+72, the byte after the header,
                    ' the same point stored in JP.
                    I = I + 71
                    Continue For
                ElseIf L > 0 Then
                    If (I < RCJJ(L - 1, 0) + RCJJ(L - 1, 4)) Then
                        Dim JJX As Integer = I - RCJJ(L - 1, 0)
                        If (JJX > AFRECpg.PG.Value) Then
                            AFRECpg.PG.Value = JJX
                        End If
                    End If
                End If
            Catch ex As Exception
                ' An exception ends this call's scan; the next call starts again from JP.
                Exit For
            End Try
        Next
    End Sub
End Module
