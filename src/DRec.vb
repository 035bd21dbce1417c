' Handles recording records held in byte buffers: logging them, checking their markers, turning
' one record into a WAV file, playing WAV files and saving the raw buffer. RECCtoWAV reads the
' record table RCJJ and RECJJ that RECLfindREC fills. It copies audio blocks from RECC into D,
' then writes the 44-byte header through WaveFormat_Init, and fills SetLang with the record's
' name, date, time, length and ID through the SSREC helpers. WAV_Play and Player_PlaybackStopped
' share the module-level Player and PCMStream and switch the same AFREC buttons. Log lines go to
' AFREC.ListREC through ListREC_ADD and DSTFFREC.
Imports NAudio.Wave
Imports System.IO
Module DRec

    ''' <summary>
    ''' Formats bytes P through P+N with Z_SUB.Array_string and puts the offset in front,
    ''' right-aligned to 7 characters, so P=512 gives "    512= ..." followed by the bytes. It adds
    ''' the line to ListREC and selects the new last item, so the list scrolls to it. When
    ''' BLListRECsave is set the line is also appended to RunMess.dat. The formatted line is
    ''' returned.
    ''' </summary>
    Public Function ListREC_ADD(D() As Byte, P As Integer, N As Integer) As String
        Dim SS As String
        Dim SSnn As String
        With AFREC
            SS = Z_SUB.Array_string(D, P, P + N)
            SSnn = ZZZZs(P, 7, " ")
            SS = SSnn + "= " + SS
            .ListREC.Items.Add(SS)
            .ListREC.SelectedIndex = .ListREC.Items.Count - 1
        End With

        If (BLListRECsave = True) Then
            ' Any exception while appending is caught and ignored, so a file error does not
            ' interrupt the list update.
            Try
                Dim SSss As String = Application.StartupPath + "/RunMess.dat"
                ' The True argument opens in append mode, so the file is created if absent and
                ' earlier lines are kept.
                Dim sw As New StreamWriter(SSss, True)       '生成写入文件sttWrite
                sw.Flush()          '清空缓冲区
                'write()写入不会换行,而writeline()写入会换行
                sw.WriteLine(SS)   '写入单行数据
                sw.Close()          '关闭文件 StsWrite

            Catch ex As Exception

            End Try
            ' DoEvents lets the form repaint the list between successive log calls.
            Application.DoEvents()
        End If
        Return SS
    End Function

    ''' <summary>
    ''' Tests RECL at P for a block marker 01 xx A3. With 01 51 A3 it sets BL and returns True,
    ''' leaving P unchanged. With 01 52 A3 it requires a tail byte 04 at P+7+Rn, where Rn is the
    ''' length stored in the block. Any other bytes return False.
    ''' </summary>
    Public Function Check录音数据2(ByRef P As Integer, ByVal EndP As Integer, ByRef JJJ As Integer, ByRef BL As Boolean) As Boolean
        '检查P字节起始可能的可能的录音数据Rec64 头和尾。
        '0         1         2         3         4         5         6
        '0123456789012345678901234567890123456789012345678901234567890123456789
        '01,81,a3,40,0e,00,00,03,02,34,00,81,64,01,41,03,00,82,00,83,00,03,82,83,00,00,00,02,00,84,00,00,00,00,00,00,18,41,a3,00,04
        '         1         2         3         4         5         6         7
        '0123456789012345678901234567890123456789012345678901234567890123456789012
        '01,81,a3,40,0d,00,00,07,02,23,00,43,04,3e,00,c9,02,01,00,c0,00,ef,87,ff,00,00,01,38,42,13,46,03,cb,a3,00,04

        JJJ = P


        ' The three marker bytes P, P+1 and P+2 must lie within EndP.
        If (P + 2 > EndP) Then
            Check录音数据2 = False
            Exit Function
        End If

        Dim B1, B2, B3 As Integer
        B1 = RECL.Item(P)
        B2 = RECL.Item(P + 1)
        B3 = RECL.Item(P + 2)
        Dim Rn As Integer
        Dim A, A2 As Integer
        ' The 51 form is accepted on its marker alone, with no length or tail check.
        If (B1 = &H1 And B2 = &H51 And B3 = &HA3) Then
            JJJ = P
            BL = True
            Check录音数据2 = True
            Exit Function
        End If
        If (B1 <> &H1 Or B2 <> &H52 Or B3 <> &HA3) Then
            Check录音数据2 = False
            Exit Function
        End If

        ' Rn is a little-endian 16-bit length; bytes 5E 01 give 350, so the tail must sit at
        ' P+357.
        Rn = RECL.Item(P + 3) + (RECL.Item(P + 4) * 256)
        A = P + 7 + Rn
        ' A tail beyond EndP means the block is not complete in the buffer yet.
        If (A > EndP) Then
            Check录音数据2 = False
            Exit Function
        End If
        A2 = RECL.Item(A)

        ' On success P is moved onto the tail byte and JJJ to the byte after it, so the caller can
        ' continue scanning from JJJ.
        If (A2 = &H4) Then
            P = A
            Check录音数据2 = True
            JJJ = A + 1
            Exit Function
        Else
            Return (False)
        End If
    End Function


    ''' <summary>
    ''' Returns True only when index I+JJ is at most Endp and D holds K there; for example, I=100,
    ''' JJ=71, K=4 tests D(171) for 04.
    ''' </summary>
    Public Function FindEndp(D() As Byte, I As Integer, JJ As Integer, K As Byte, Endp As Integer) As Boolean
        FindEndp = False
        Dim A As Integer
        A = I + JJ
        If (A > Endp) Then
            Exit Function
        End If

        If (D(A) <> K) Then
            Exit Function
        End If
        FindEndp = True
    End Function


    ''' <summary>
    ''' Writes a 44-byte RIFF/WAVE PCM header into D(0..43) for mono, 8000 Hz, 16-bit audio. Only
    ''' those bytes are touched, so audio already copied into D from byte 44 on is kept.
    ''' </summary>
    Public Sub WaveFormat_Init(ByRef D() As Byte, DN As Integer)

        Dim 完整长度 As Integer
        完整长度 = UBound(D)
        For I = 0 To 43
            D(I) = &H0
        Next
        D(0) = &H52 'R
        D(1) = &H49 'I
        D(2) = &H46 'F
        D(3) = &H46 'F
        IntToD4(D, 4, 完整长度 - 8)
        D(8) = &H57 'W
        D(9) = &H41 'A
        D(10) = &H56 'V
        D(11) = &H45 'E
        D(12) = &H66 'f
        D(13) = &H6D 'm
        D(14) = &H74 't
        D(15) = &H20
        ' The fmt chunk length is 16, followed by format tag 1 (PCM) at 20 and a channel count of
        ' 1 at 22.
        D(16) = &H10
        D(17) = &H0
        D(18) = &H0
        D(19) = &H0
        D(20) = &H1
        D(21) = &H0
        D(22) = &H1
        D(23) = &H0
        D(24) = &H40 '采样率
        D(25) = &H1F
        D(26) = &H0
        D(27) = &H0

        ' Byte rate 16000 (80 3E): 8000 samples of 2 bytes each second.
        D(28) = &H80
        D(29) = &H3E
        D(30) = &H0
        D(31) = &H0

        ' Block align is 2 bytes, then 16 bits per sample at 34, then the "data" chunk tag.
        D(32) = &H2
        D(33) = &H0
        D(34) = &H10
        D(35) = &H0
        D(36) = &H64
        D(37) = &H61
        D(38) = &H74
        D(39) = &H61
        ' The data chunk size is DN, the audio byte count given by the caller.
        IntToD4(D, 40, DN)
    End Sub

    ''' <summary>
    '''  录音数据C转WAV文件
    ''' </summary>
    ''' <param name="Z"></param>
    ''' <param name="D"></param>
    ''' <param name="SS"></param>
    ''' <param name="BLsave"></param>
    Public Sub RECCtoWAV(Z As Integer, ByRef D() As Byte, ByRef SS As String, BLsave As Boolean)
        ' Builds the WAV for record Z in D and fills SetLang with its description lines and a dump
        ' of the audio bytes. With BLsave set it saves through FileSave. SS returns the record's
        ' date, time, ID and name as one string. BL stays True, so every DSTFFREC call here logs.
        Dim BL As Boolean = True

        ' -1 is the not-found index; D and SS are left unchanged.
        If (Z = -1) Then
            '查不到录音数据
            Exit Sub
        End If

        Dim JJn As Integer
        Dim JJ1, JJ2 As Integer
        Dim JJall As Integer
        Dim B As Integer
        Dim KM, N, M As Integer
        ' RECJJ(Z) points past the record's 72-byte header, where its first audio block begins.
        JJ1 = RECJJ(Z)
        JJ2 = RECJJ(Z + 1)
        B = 44

        JJ1 = RECJJ(Z)
        ' N full 350-byte blocks and M remainder bytes, as RECLfindREC stored them; 1000 audio
        ' bytes give N=2, M=300.
        N = RCJJ(Z, 1)
        M = RCJJ(Z, 2)
        ' Each full block takes 360 bytes in RECC, and its audio starts 7 bytes in, as in the
        ' partial last block. Audio lands after the header at 44 + KM*350. For KM=2 the source is
        ' JJ1+727 and the destination is 744.
        For KM = 0 To N - 1
            P = JJ1 + KM * 360 + 7
            For JJn = 0 To 350
                D(44 + (KM * 350) + JJn) = RECC(P + JJn)
            Next
        Next
        ' The partial block is read only when M is positive, and its audio lands right after the
        ' N*350 full-block bytes.
        P = JJ1 + (N * 360) + 7
        If (M > 0) Then
            For JJn = 0 To M - 2
                D(B + N * 350 + JJn) = RECC(P + JJn)
            Next
        End If
        Dim JJa As Integer = 0
        ' JJn is now the record's header position. Name, date, time, length and ID are read at
        ' fixed offsets from it: +5 (16 bytes), +37, +40, +45 and +49 through +52.
        JJn = RCJJ(Z, 0)
        Dim NAMESS As String = DDtoUniName(RECC, JJn + 5, 16)
        Dim DDD As String = SSRECDate(JJn + 37)
        Dim TTT As String = SSRECtime1(JJn + 40)
        Dim LL As String = SSRECLength(JJn + 45)
        ' The four ID bytes are printed highest address first, the same order SSRECID uses.
        Dim IDss As String = HEXss(RECC(JJn + 52)) + HEXss(RECC(JJn + 51)) + HEXss(RECC(JJn + 50)) + HEXss(RECC(JJn + 49))
        ' From here P counts the SetLang lines, the first at 0.
        P = 0
        SetLang(P) = "录音列表别名= " + NAMESS
        P = P + 1
        SetLang(P) = "       日期= " + DDD
        P = P + 1

        SetLang(P) = "       时间= " + TTT
        P = P + 1
        SetLang(P) = "       长度= " + LL
        P = P + 1
        SetLang(P) = "       ID= " + IDss
        ' The data size is N*350+M-2, so N=2, M=300 gives 998, the same value RECLfindREC stores
        ' in RECJN. The header is written after the audio copy because WaveFormat_Init only
        ' touches bytes 0 to 43.
        JJall = (N * 350) + M - 2
        WaveFormat_Init(D, JJall)
        P = P + 1
        SetLang(P) = ""
        DRec1.ListREC_空列()
        P = P + 1
        SetLang(P) = "数据总字节数="

        DSTFFREC(BL, True, "数据总字节数=" + CStr(JJall), 0)

        DRec1.RECC_Disp1(D, B, JJall, P, SetLang, 46)
        P = P + 1
        SetLang(P) = ""


        '保存档
        SS = DDD + " " + TTT + " " + IDss + " " + NAMESS
        If (BLsave = True) Then

            Dim PH As String = Application.StartupPath + "\" + SS + ".WAV"
            ' WAVFilePH keeps the saved path under the same index Z as the record.
            WAVFilePH(Z) = PH
            Runcode = FileSave(PH, SetLang, P)
            DSTFFREC(BL, True, "已存档:" + PH, 0)
        End If
    End Sub

    ''' <summary>
    ''' Renders three bytes at P as decimal and pads each to two digits, so a byte 7 becomes "07",
    ''' then joins them as "20" + a + "-" + b + "-" + c. A value of 100 or more keeps three digits.
    ''' </summary>
    Public Function SSRECDate1(P As Integer) As String
        Dim SS1, SS2, SS3 As String
        SS1 = RECC(P).ToString()
        SS2 = RECC(P + 1).ToString()
        SS3 = RECC(P + 2).ToString()
        If (Len(SS1) = 1) Then
            SS1 = "0" + SS1
        End If
        If (Len(SS2) = 1) Then
            SS2 = "0" + SS2
        End If
        If (Len(SS3) = 1) Then
            SS3 = "0" + SS3
        End If
        SSRECDate1 = "20" + SS1 + "-" + SS2 + "-" + SS3
    End Function

    ''' <summary>
    ''' Produces the same text as SSRECDate1 from the same three bytes.
    ''' </summary>
    Public Function SSRECDate(P As Integer) As String
        Dim SS1, SS2, SS3 As String
        SS1 = RECC(P).ToString()
        SS2 = RECC(P + 1).ToString()
        SS3 = RECC(P + 2).ToString()
        If (Len(SS1) = 1) Then
            SS1 = "0" + SS1
        End If
        If (Len(SS2) = 1) Then
            SS2 = "0" + SS2
        End If
        If (Len(SS3) = 1) Then
            SS3 = "0" + SS3
        End If
        SSRECDate = "20" + SS1 + "-" + SS2 + "-" + SS3
    End Function
    ''' <summary>
    ''' Pads three bytes to two digits each and joins them without separators, so 9, 5, 30 give
    ''' "090530". The Byte-to-String assignment yields the decimal text.
    ''' </summary>
    Public Function SSRECtime1(P As Integer) As String
        Dim SS1, SS2, SS3 As String
        SS1 = RECC(P)
        SS2 = RECC(P + 1)
        SS3 = RECC(P + 2)
        If (Len(SS1) = 1) Then
            SS1 = "0" + SS1
        End If
        If (Len(SS2) = 1) Then
            SS2 = "0" + SS2
        End If
        If (Len(SS3) = 1) Then
            SS3 = "0" + SS3
        End If
        SSRECtime1 = SS1 + SS2 + SS3
    End Function

    ''' <summary>
    ''' Same padding as SSRECtime1 but with colons, so 9, 5, 30 give "09:05:30".
    ''' </summary>
    Public Function SSRECtime(P As Integer) As String
        Dim SS1, SS2, SS3 As String
        SS1 = RECC(P)
        SS2 = RECC(P + 1)
        SS3 = RECC(P + 2)
        If (Len(SS1) = 1) Then
            SS1 = "0" + SS1
        End If
        If (Len(SS2) = 1) Then
            SS2 = "0" + SS2
        End If
        If (Len(SS3) = 1) Then
            SS3 = "0" + SS3
        End If
        SSRECtime = SS1 + ":" + SS2 + ":" + SS3
    End Function

    ''' <summary>
    ''' Reads a 24-bit little-endian count, so bytes 10 27 00 give 0x2710 = 10000, returned as
    ''' decimal text.
    ''' </summary>
    Public Function SSRECLength(P As Integer) As String
        Dim NN As Integer
        NN = RECC(P)
        NN = NN + (RECC(P + 1) * &H100)
        NN = NN + (RECC(P + 2) * &H10000)
        SSRECLength = CStr(NN)
    End Function

    ''' <summary>
    ''' Hex text of four bytes starting at J, most significant (J+3) first.
    ''' </summary>
    Public Function SSRECID(J As Integer) As String
        SSRECID = HEXss(RECC(J + 3)) + HEXss(RECC(J + 2)) + (HEXss(RECC(J + 1)) + (HEXss(RECC(J))))
    End Function


    ''' <summary>
    '''  播放WAV档案
    ''' </summary>
    ''' <param name="PH"></param>
    ''' <param name="采样率">8000</param>
    ''' <param name="位深度">16</param>
    ''' <param name="声道数">1</param>
    Public Sub WAV_Play(ByVal PH As String, 采样率 As Integer, 位深度 As Integer, 声道数 As Integer)
        '格式=声道数*位深度*采样率/8
        Dim Format As New WaveFormat(采样率, 位深度, 声道数) ' 8000Hz, 16bit, 单声道
        ' The file is read as raw samples in the given format; no header is parsed.
        Dim FS As New FileStream(PH, FileMode.Open, FileAccess.Read) '文件流   
        ' PCMStream and Player are module fields, released and set to Nothing by
        ' Player_PlaybackStopped.
        PCMStream = New RawSourceWaveStream(FS, Format)
        Player = New WaveOutEvent()
        ' RawSourceWaveStream leaves its stream open, so the file is closed when playback stops.
        AddHandler Player.PlaybackStopped, Sub() FS.Dispose()
        Player.Init(PCMStream)
        Player.Volume = Adim.CurrentVolume
        ' Track bar range in milliseconds; 32000 bytes at 8000 Hz, 16-bit mono (16000 bytes per
        ' second) gives 2000.
        AFREC.TBPG.Maximum = CInt(PCMStream.TotalTime.TotalMilliseconds)
        AFREC.TmrPositionUpdate.Enabled = True
        ' While playing, Play is disabled and both stop buttons are enabled;
        ' Player_PlaybackStopped reverses these states.
        AFREC.BNSortPlay.Enabled = False
        AFREC.BNSortPlaystop.Enabled = True
        AFREC.BNsortStop.Enabled = True
        Player.Play()
    End Sub

    ''' <summary>
    ''' Shows any playback error, disposes the stream and then the player, and clears both fields.
    ''' The Try keeps a dispose failure from blocking the timer and button reset that follows.
    ''' </summary>
    Public Sub Player_PlaybackStopped(sender As Object, e As StoppedEventArgs)
        If (e.Exception IsNot Nothing) Then
            MessageBox.Show($"播放出错：{e.Exception.Message}")
        End If
        Try
            PCMStream?.Dispose()
            Player.Dispose()
            PCMStream = Nothing
            Player = Nothing
        Catch ex As Exception
        End Try
        AFREC.TmrPositionUpdate.Enabled = False
        AFREC.BNSortPlay.Enabled = True
        AFREC.BNSortPlaystop.Enabled = False
        AFREC.BNsortStop.Enabled = False
    End Sub

    ''' <summary>
    ''' Writes a sine tone of 频率 Hz lasting 时长 seconds through NAudio's WaveFileWriter, which adds
    ''' the WAV header. Samples are interleaved with the same value in every channel, so 8000 Hz, 2
    ''' s and 2 channels give 32000 Shorts.
    ''' </summary>
    Public Sub WAVcreat(档名 As String, 采样率 As Integer, 声道数 As Integer, 位深度 As Integer, 频率 As Integer, 时长 As Integer, 音量 As Integer)
        Dim totalSamples As Integer = 采样率 * 时长
        ' 生成正弦波采样数据
        Dim samples(totalSamples * 声道数 - 1) As Short
        ' The peak amplitude 9830.1 is about 30% of the Short maximum 32767, so CShort cannot
        ' overflow.
        Dim 声音幅度 As Double = 9830.1

        ' 生成正弦波（每个声道独立）
        For i = 0 To totalSamples - 1
            ' VB's / operator is floating-point division, so time advances in fractions of a
            ' second.
            Dim time As Double = i / 采样率
            Dim value As Double = Math.Sin(2 * Math.PI * 频率 * time)
            Dim sampleValue As Short = CShort(value * 声音幅度)

            For c = 0 To 声道数 - 1
                samples(i * 声道数 + c) = sampleValue
            Next
        Next

        ' 写入标准PCM格式的WAV文件
        Dim filePath As String = Path.Combine(Application.StartupPath, 档名)
        ' FileMode.Create replaces any existing file with the same name.
        Using fileStream As New FileStream(filePath, FileMode.Create, FileAccess.Write)
            Using writer As New WaveFileWriter(fileStream, New WaveFormat(采样率, 位深度, 声道数))
                writer.WriteSamples(samples, 0, samples.Length)
            End Using
        End Using

    End Sub
    ''' <summary>
    ''' Left-pads S with ZS until it reaches 位数 characters, so ("42", 5, " ") gives "   42"; longer
    ''' strings are returned unchanged. Integer arguments arrive converted to text.
    ''' </summary>
    Public Function ZZZZs(S As String, 位数 As Integer, ZS As String) As String
        Dim NN As Integer
        Dim SS As String
        SS = S
        NN = Len(S)
        If (NN < 位数) Then
            For J = 1 To 位数 - NN
                SS = ZS + SS
            Next
        End If
        Return SS
    End Function

    ''' <summary>
    ''' Writes records in RSortSP order. Each record is RCJJ(JJ,4) bytes of RECC from its header
    ''' position RCJJ(JJ,0): the 72-byte header plus its blocks, for example 1102 bytes for 1000
    ''' audio bytes. A failure sets Runcode False and is logged when BLLog is set.
    ''' </summary>
    Public Function SaveSortListToFile(FilepathREC) As Boolean
        Dim JJ, N As Integer
        Dim B As Byte
        Dim P, J, K As Integer
        N = RSortSP.Count
        Runcode = True
        Try
            Using fs As New FileStream(FilepathREC, FileMode.Create, FileAccess.Write)
                Using writer As New BinaryWriter(fs)
                    Dim TJJj As Integer
                    For J = 0 To N - 1
                        JJ = RSortSP(J)
                        P = RCJJ(JJ, 0) '起始p
                        TJJj = RCJJ(JJ, 4)
                        For K = 0 To TJJj - 1
                            B = RECC(P + K)
                            writer.Write(B)
                        Next
                    Next
                End Using
            End Using
        Catch ex As Exception '其它情况
            Runcode = False
            DSTFFREC(BLLog, True, "Error:SaveSortListToFile", 0)
        End Try
        Return Runcode
    End Function

    ''' <summary>
    ''' Writes all of RECC, index 0 through UBound inclusive, replacing the file; the result is also
    ''' left in Runcode.
    ''' </summary>
    Public Function SaveToRec(FilepathREC) As Boolean
        Runcode = True
        Try
            Using fs As New FileStream(FilepathREC, FileMode.Create, FileAccess.Write)
                Using writer As New BinaryWriter(fs)
                    For j As Integer = 0 To UBound(RECC)
                        writer.Write(RECC(j))
                    Next
                End Using
            End Using

        Catch ex As Exception
            Runcode = False
            DSTFFREC(BLLog, True, "Error:SaveToRec", 0)
        End Try
        Return Runcode
    End Function

    ''' <summary>
    ''' The Record page's log: while BL is set the line goes to ListREC, and to RunMess.dat while
    ''' BLListRECsave is set; with T0 given, the time since T0 is added.
    ''' </summary>
    Public Sub DSTFFREC(BL As Boolean, BLrun As Boolean, S As String, T0 As Integer)
        If Not BL Then Exit Sub
        ' T0 = 0 means no timing; otherwise a T0 taken 1500 ms earlier appends "  [1500 ms]".
        If T0 <> 0 Then S &= "  [" & CStr(My.Computer.Clock.TickCount - T0) & " ms]"
        AFREC.ListREC.Items.Add(S)
        AFREC.ListREC.SelectedIndex = AFREC.ListREC.Items.Count - 1
        ' T0 is passed as 0 because S already carries the elapsed time.
        DSTFF(BLListRECsave, BLrun, S, 0)
    End Sub

End Module
