' Sends a command over the serial port and gathers the reply, then turns recorded blocks from it
' into raw PCM files. SendRECData22 writes the command and appends each incoming chunk to the
' shared buffer RECC. After each chunk it calls PCMfind1, which finds the 72-byte record headers
' and fills one RCJJ row per record. DGVPlay and DataToFilePCM then use an RCJJ row to copy that
' record's payload out of RECC. They decode it 7 bytes at a time with Valredex.MBEDecoder and
' write 320 bytes per frame, so they depend on a finished receive.
Imports NAudio.SoundFont
Imports System.IO

Module DRec2

    Public Sub DGVPlay(Lnp As Integer, Filesave As String)
        '数据块--->PCM
        '参数：LNp序号

        Dim BLStart, BLStop As Integer
        ' The 72-byte record header comes before the first block; each full block is 360 bytes,
        ' with 350 payload bytes starting 7 bytes in.
        Dim d8 As Integer = 72
        Dim Dadd As Integer
        Dim L, ljj As Integer


        '改写数据

        BLStart = Adim.RCJJ(Lnp, 0)
        Dadd = BLStart + d8
        Dim BY1, BY2 As Byte()
        Dim jn As New List(Of Byte)


        jn.Clear()

        ' RCJJ column 1 holds the full-block count; with 2 blocks, bytes Dadd+7..Dadd+356 and
        ' Dadd+367..Dadd+716 are copied, 700 in all.
        L = Adim.RCJJ(Lnp, 1)
        ljj = 0
        If L > 0 Then
            For I = 0 To L - 1
                BLStart = Dadd + I * 360 + 7
                For J = 0 To 349
                    jn.Add(Adim.RECC(BLStart + J))
                    ljj = ljj + 1
                Next
            Next
        End If

        L = Adim.RCJJ(Lnp, 2)
        If L > 0 Then
            ' The partial last block lies past the 72-byte header and the full blocks, and also
            ' skips 7 bytes; L-2 bytes are taken, the count stored in RECJN.
            BLStart = Adim.RCJJ(Lnp, 3) + d8 + 7
            For J = 0 To L - 3
                jn.Add(Adim.RECC(BLStart + J))
                ljj = ljj + 1
            Next
        End If

        ' ljj counts every payload byte gathered from the full and partial blocks.
        DSTFFREC(True, True, "Data number=" & ljj, 0)


        BY1 = jn.ToArray()

        ' Bytes short of a full group are dropped: 998 bytes give 142 frames and leave 4 unused.
        Dim Num As Integer = ljj \ 7  ' 计算完整的7字节组数
        Dim jj As Integer = 0

        Dim decoder2 As New Valredex.MBEDecoder()
        Dim dataToDecode2(6) As Byte
        Dim Err1 As (Code As Integer, Line As Integer, Msg As String)
        Try
            ' 打开文件流

            Using fs = New FileStream(Filesave, FileMode.Create, FileAccess.Write)

                ' Frames are decoded in stream order by one decoder instance, and each frame
                ' yields one 320-byte chunk of output.
                For i = 0 To Num - 1
                    BLStart = i * 7
                    For j = 0 To 6
                        dataToDecode2(j) = BY1(BLStart + j)
                    Next

                    Dim decodedData2() As Short = decoder2.DecodeFrame(dataToDecode2)

                    Dim byteArray(319) As Byte
                    ' Takes 320 bytes (160 Short samples in native byte order) from the decoded
                    ' array; a shorter array makes BlockCopy throw, which ends decoding in the
                    ' Catch.
                    Buffer.BlockCopy(decodedData2, 0, byteArray, 0, byteArray.Length)

                    ' 写入数据到文件
                    fs.Write(byteArray, 0, byteArray.Length)
                    jj = jj + 1

                    Err1 = decoder2.GetLastError()
                    If Err1.Line > 0 Then

                    End If
                Next
            End Using

        Catch ex As Exception



            ' Any exception, such as a failed file open, stops decoding; the Using block closes
            ' the stream, so bytes already written stay in the file.
            DSTFFREC(True, True, "解压缩错误!", 0)
        Finally
            If decoder2 IsNot Nothing Then
                decoder2.Dispose()
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Same extraction and decoding as DGVPlay, except that the partial block contributes all L5
    ''' bytes; success is kept in Adim.Runcode and returned, and ZZ is only shown 1-based in log
    ''' lines.
    ''' </summary>
    Public Function DataToFilePCM(ZZ As Integer, Lnp As Integer, Filesave As String) As Boolean
        '数据块--->PCM
        '参数：ZZ_序号,LNp_位置序号,Filesave=PCM文件
        Dim BLStart, BLStop As Integer
        Dim d8 As Integer = 72
        Dim Dadd As Integer
        Dim L, ljj As Integer

        '改写数据

        BLStart = Adim.RCJJ(Lnp, 0)
        Dadd = BLStart + d8
        Dim BY1, BY2 As Byte()
        Dim jn As New List(Of Byte)


        jn.Clear()

        L = Adim.RCJJ(Lnp, 1)
        ljj = 0
        ' T0 is taken before copying, so the logged time covers both gathering and decoding.
        Dim T0 As Integer = My.Computer.Clock.TickCount '取基准时钟
        If L > 0 Then
            For I = 0 To L - 1
                BLStart = Dadd + I * 360 + 7
                For J = 0 To 349
                    jn.Add(Adim.RECC(BLStart + J))
                    ljj = ljj + 1
                Next
            Next
        End If

        L = Adim.RCJJ(Lnp, 2)
        If L > 0 Then
            BLStart = Adim.RCJJ(Lnp, 3) + d8 + 7
            For J = 0 To L - 1
                jn.Add(Adim.RECC(BLStart + J))
                ljj = ljj + 1
            Next
        End If


        BY1 = jn.ToArray()

        Dim Num As Integer = ljj \ 7  ' 计算完整的7字节组数
        Dim jj As Integer = 0

        Dim decoder2 As New Valredex.MBEDecoder()
        Dim dataToDecode2(6) As Byte
        Dim Err1 As (Code As Integer, Line As Integer, Msg As String)

        Try
            ' 打开文件流

            Using fs = New FileStream(Filesave, FileMode.Create, FileAccess.Write)

                For i = 0 To Num - 1
                    BLStart = i * 7
                    For j = 0 To 6
                        dataToDecode2(j) = BY1(BLStart + j)
                    Next

                    Dim decodedData2() As Short = decoder2.DecodeFrame(dataToDecode2)

                    Dim byteArray(319) As Byte
                    Buffer.BlockCopy(decodedData2, 0, byteArray, 0, byteArray.Length)

                    ' 写入数据到文件
                    fs.Write(byteArray, 0, byteArray.Length)
                    jj = jj + 1

                    Err1 = decoder2.GetLastError()
                    If Err1.Line > 0 Then

                    End If

                Next
            End Using
            ' Reached only when every frame was written without an exception.
            Adim.Runcode = True

        Catch ex As Exception

            DSTFFREC(True, True, "Error:解压缩错误! [" & CStr(ZZ + 1) & "]", 0)
            DSTFFREC(True, True, ex.Message, 0)
            Adim.Runcode = False

        Finally
            '释放资源
            If decoder2 IsNot Nothing Then
                decoder2.Dispose()
            End If
        End Try
        If Adim.Runcode Then
            DSTFFREC(True, True, "[" & CStr(ZZ + 1) & "]" & " 解压缩:" & Filesave, T0)
        End If

        Return Adim.Runcode
    End Function

    ''' <summary>
    ''' Writes D, optionally waits T等待, then reads into RECC until about 50 empty polls in a row or
    ''' RECDLStop; it returns True only when Checkss is empty and no exception left the receive
    ''' loop.
    ''' </summary>
    Public Function SendRECData22(D() As Byte, T等待 As Integer, T超时 As Integer, RN As Integer, Checkss As String _
                                  , mess As String, disp As Boolean) As Boolean
        '函数:SendRECData22
        '功能:发送数据后接收录音数据
        'D()=发送的数组
        'T超时=超时时间
        'RN= 发送次数
        Dim Dn, L, Tnow, Tnowm, Tover, TRem As Long, Rn1, RRn2, Stime, Stimem As Integer
        Dim Tam As Long
        Dim RXG, IKi, RG, SW0, SW1 As Boolean
        Dim mk1, mk2, mk1n As Integer, Ty2 As Integer
        Dim SPnx As Boolean
        Dim Lspnn As Integer
        Dim Rectimes As Integer = 4000
        Dim Tnm, SRX1, RXTS As Integer

        Dim SWx As Integer = 0
        ' Resetting the counters starts a fresh capture, with RECC filled from index 0 and table
        ' rows from row 0.
        Adim.RECnn = 0
        Adim.RECJJn = 0

        Dim SRn1 As Boolean = False
        If D(1) = 81 And D(2) = 3 Then
            SRn1 = True
        End If


        Dim L8 As Integer = UBound(D)

        Wwss = Array_string(D, 0, L8)
        With AF.SerialPort1
            Try
                ' Both buffers are emptied first, so stale bytes are not taken as part of the
                ' reply.
                .DiscardOutBuffer()
                .DiscardInBuffer()
                Sleep(10)
                DSTFFREC(disp, True, mess & ">" & Wwss, Tnow9)
                Tnow9 = My.Computer.Clock.TickCount  '取基准时钟
                .Write(D, 0, L8 + 1)
            Catch ex As Exception
                DSTFFREC(disp, True, "送出数据失败!" & mess & " >" & Wwss, Tnow9)
            End Try
        End With


        '发送数据后是否延迟
        '延迟时间=T等待
        If T等待 > 0 Then
            SleepREC(T等待, disp)
        End If
        SRX1 = 0
        RXTS = 0

        Tnow9 = My.Computer.Clock.TickCount  '取基准时钟
        With AF.SerialPort1 '接收数据
            RECNGn = 0
            TT1 = 0
            TT2 = 0
            RRn1 = 0
            ' JP at 0 makes PCMfind1 scan from the buffer start.
            Adim.JP = 0
            RECJJn = 0
            AFRECpg.PG.Value = 0
            AFRECpg.PG.Maximum = 1000
            Adim.RECErrLS.Clear()
            Try
                Do
                    Sleep(1)
                    RRn = .BytesToRead
                    Select Case RRn
                        Case 0
                            RXG = True
                        Case Is > 0
                            RXG = False
                        Case Else

                    End Select
                    If RXG Then
                        TT2 = TT2 + 1
                        AFRECpg.Label1.Text = TT2
                        Try
                            ' Fills the bar once the received bytes reach the end of the last
                            ' found record (its start plus column 4); before any record is found,
                            ' RECJJn-1 is -1 and the lookup throws, which only logs.
                            If RECnn + RRn < RCJJ(RECJJn - 1, 0) + RCJJ(RECJJn - 1, 4) Then

                            Else
                                AFRECpg.PG.Value = AFRECpg.PG.Maximum
                                Application.DoEvents()
                            End If
                        Catch ex As Exception
                            DSTFFREC(BLLog, True, "Error: AFRECpg.PG", 0)
                        End Try

                        Sleep(10)
                        ' Each idle poll sleeps about 11 ms, so roughly 50 empty polls (over half
                        ' a second) end reception; any received chunk resets TT2.
                        If TT2 < 50 Then Continue Do


                        Exit Do
                    Else
                        RRn1 = RRn
                        TT2 = 0
                        Tnm = My.Computer.Clock.TickCount
                        ' Chunks are appended at RECnn, so RECC holds the reply contiguously and
                        ' the offsets PCMfind1 stores stay valid.
                        ReDim RR(RRn - 1)
                        .Read(RR, 0, RRn)


                        For I = 0 To RRn - 1
                            RECC(RECnn + I) = RR(I)
                        Next
                        RECnn = RECnn + RRn
                        SRX1 = SRX1 + 1
                        Try
                            ' PCMfind1 resumes at JP, so a header split across chunks is found
                            ' once the rest of it arrives.
                            PCMfind1(RECC, RECJJn) '查找数据
                        Catch ex As Exception
                            DSTFFREC(BLLog, True, "Error:PCMfind1 [" & CStr(RECJJn) & "]", 0)
                            Exit Do
                        End Try

                        TTnow = My.Computer.Clock.TickCount - Tnow9

                    End If
                Loop Until RECDLStop

            Catch ex As Exception
                DSTFFREC(BLLog, True, "接收返回值!" & mess & "RRn=" & CStr(RRn) & "已用时间=" & Dn, Tnow9)
                SendRECData22 = False
                Exit Function

            End Try
            Application.DoEvents()
            ' One last drain picks up bytes that arrived after the loop ended.
            RRn = .BytesToRead
            If RRn > 0 Then
                ReDim RR(RRn - 1)
                .Read(RR, 0, RRn)


                For I = 0 To RRn - 1
                    RECC(RECnn + I) = RR(I)
                Next
                RECnn = RECnn + RRn
                Try
                    PCMfind1(RECC, RECJJn) '查找数据
                Catch ex As Exception

                    DSTFFREC(BLLog, True, "Error:PCMfind1 [" & CStr(RECJJn) & "]", 0)
                End Try

            End If

            DSTFFREC(BLLog, True, " ,RECnn=" & RECnn, 0)

            ' A non-empty Checkss always leads to False, with Runcode cleared.
            If Checkss = "" Then
                SendRECData22 = True
                Exit Function
            End If
        End With
        Runcode = False
        SendRECData22 = False
    End Function

    ''' <summary>
    ''' Scans D from JP to RECnn-1 for headers and adds one table row per record header; between
    ''' headers it only moves the progress bar of the latest record.
    ''' </summary>
    Public Sub PCMfind1(ByVal D() As Byte, ByRef L As Integer)

        '查找数据
        Dim T1 As Integer
        Dim Icp As Boolean = True 'True表示前
        Dim Lr As Integer = JP
        Dim Lx As Boolean = False
        Dim LN, L2, L3, L5, Lc2 As Integer
        LN = RECnn - 1
        For I = Lr To LN
            Try
                If I + 73 > LN Then
                    JP = I
                    Exit For '完成
                End If


                ' Header signature: 01 51 A3 40 in the first four bytes and 04 at offset 71; the
                ' byte at offset 73 selects the kind.
                If D(I) = &H1 And D(I + 1) = &H51 And D(I + 2) = &HA3 And D(I + 3) = &H40 And D(I + 71) = &H4 Then
                    Select Case D(I + 71 + 2)
                        Case &H51
                            RECErrLS.Add("Error:缺少数据 [" & ZZZZs(CStr(I), 7, " ") & "] " & Array_string(RECC, I, I + 71))

                            DSTFFREC(True, True, "Error:缺少数据 --------------", 0)
                            RECNGn = RECNGn + 1
                        Case &H52
                            ' L2 is the payload length read from offset 21; with L2=1000, L3=2,
                            ' L5=300 and Lc2=720+310=1030, so the record spans 1102 bytes from I.
                            L2 = CInt(D4intREC(RECC, I + 21))
                            L3 = L2 \ 350
                            L5 = L2 Mod 350
                            Lc2 = L3 * 360 'L2片数据
                            If L5 > 0 Then Lc2 = Lc2 + L5 + 10
                            '    各行LST记录:
                            '    [lj,0]=BL起始位置，
                            '    [lj,1]=L3 (完整的块数) ,[lj,2]=L5 (剩余的字节数量)
                            '    [lj,3]=BL+L3*360 (末块位置,不含72字节台头)
                            '    [lj,4]=LC2总字节数(依据L+L2字节数量)
                            '    [lj,5]= L2/7*360
                            '    [lj,6]=Lc2不含开头的72字节数
                            RCJJ(L, 0) = I
                            RCJJ(L, 1) = L3
                            RCJJ(L, 2) = L5
                            ' Column 3 is the partial block's offset without the 72-byte header,
                            ' which is why the readers add 72 back.
                            RCJJ(L, 3) = I + L3 * 360
                            RCJJ(L, 4) = Lc2 + 72
                            RCJJ(L, 5) = (L2 \ 7) * 360
                            RCJJ(L, 6) = Lc2

                            '解码后总字节数量
                            RECJN(L) = L3 * 350 + L5 - 2

                            RECJJ(L) = I + 72
                            DSTFFREC(True, True, "[" & ZZZZs(CStr(L + 1), 3, " ") & "] " & ZZZZs(CStr(I), 7, " ") & "'Rn=" & CStr(Lc2) & " ," & CStr(I + Lc2 + 72), 0)

                            AFRECpg.PG.Maximum = Lc2 + 72
                            AFRECpg.PG.Value = 72
                            ' L is ByRef, so the caller's row counter advances with each record.
                            L = L + 1

                    End Select
                    LN录音条数RR = L + RECNGn
                    If LN录音条数RR < AFRECpg.PGL.Maximum Then
                        AFRECpg.PGL.Value = LN录音条数RR
                        AFRECpg.LBL.Text = CStr(LN录音条数RR) & "/" & CStr(LN录音条数R)

                    End If

                    Application.DoEvents()
                    ' Any matched header, even one with an unknown kind byte, is skipped whole:
                    ' adding 71, plus the loop's own step, lands on I+72.
                    JP = I + 72
                    I = I + 71
                ElseIf L > 0 Then
                    ' Inside the latest record, the bar shows the highest offset reached from that
                    ' record's start.
                    T1 = RCJJ(L - 1, 0) '本行RECC(i)不是数据头，则计算进度是否OK
                    If I < T1 + RCJJ(L - 1, 4) And I > T1 Then
                        Try
                            If I - T1 > AFRECpg.PG.Value Then AFRECpg.PG.Value = I - T1
                        Catch ex As Exception
                            DSTFFREC(BLLog, True, "Error: I=" & CStr(I) & " ," & CStr(I - T1) & " ,PG.max=" & CStr(AFRECpg.PG.Maximum), 0)
                        End Try

                    End If
                End If
            Catch ex As Exception
                ' JP is left where it was last set, so the next call rescans from there.
                DSTFFREC(BLLog, True, "Error:[" & CStr(I) & "]", 0)

                Exit For
            End Try
        Next
    End Sub
End Module
