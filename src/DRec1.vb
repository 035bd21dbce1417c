''' <summary>
''' Locates recording entries in the byte buffer RECC, indexes them, and turns one entry into a PCM
''' byte stream with a text report. Find0151A3 or Find0151A31 scan for 72-byte headers and fill
''' RCJJ, RECJJ and RECJN per entry; RECCtoPCM then reads those tables for entry Z, gathers its
''' 350-byte payload rows into D, logs a hex dump and can save the report lines to a file. The
''' logging helpers append to FLog at FLogp and may mirror lines to AFREC.ListREC and RunMess.dat.
''' Several routines assign the shared P, so RECLine_INfo and LogAdd_N overwrite any position a
''' caller keeps there.
''' </summary>
Module DRec1
    ''' <summary>
    ''' Tests whether a marker starts at P. It needs three bytes, so it returns False when P + 2
    ''' passes EndP. BL is only ever set to True and never cleared, so the caller must reset it.
    ''' </summary>
    Public Function Check录音数据(ByRef P As Integer, EndP As Integer, ByRef JJJ As Integer, ByRef BL As Boolean) As Boolean
        JJJ = P
        If P + 2 > EndP Then Return False
        Dim B1 As Integer = RECC(P)
        Dim B2 As Integer = RECC(P + 1)
        Dim B11 As Integer = RECC(P + 2)
        ' The 01 51 A3 form is accepted with no length check, and P stays where it is.
        If B1 = 1 And B2 = &H51 And B11 = &HA3 Then
            JJJ = P
            BL = True
            Return True
        End If
        If B1 <> 1 Or B2 <> &H52 Or B11 <> &HA3 Then Return False
        Dim SLen, J As Integer
        ' For the 01 52 A3 form, a 4-byte length at P + 3 gives the closing byte's place. For
        ' example, P = 100 and SLen = 10 give J = 117. If RECC(117) is 04, then P becomes 117 and
        ' JJJ becomes 118.
        SLen = D4intREC(RECC, P + 3)
        J = P + SLen + 7
        If J > EndP Then Return False
        If RECC(J) = &H4 Then
            P = J
            JJJ = J + 1
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' Z = -1 means no entry is selected. D must hold NXN * 350 + NXX - 1 bytes.
    ''' </summary>
    Public Sub RECCtoPCM(Z As Integer, ByRef D() As Byte, ByRef SS As String, BLsave As Boolean)
        Dim J, I, NJ As Integer

        Dim Disp As Boolean = True
        Dim RJJ As Integer
        Dim N0 As Integer
        Dim LenDD, NLinDD, NEndDD As Integer
        If Z = -1 Then Return
        RJJ = RECJJ(Z)

        NJ = RECJJ(Z + 1)
        N0 = 0
        ' RECJJ(Z) is the header start plus 72, so payload rows begin right after the 72-byte
        ' header.
        Dim P1 As Integer = RECJJ(Z)
        Dim NXN As Integer = RCJJ(Z, 1)
        Dim NXX As Integer = RCJJ(Z, 2)

        For Nn As Integer = 0 To NXN - 1
            ' Each data row is 360 bytes: a 7-byte prefix, then payload packed into D at a
            ' 350-byte stride. P is the module-level position; below it is reset to count the
            ' SetLang lines.
            P = P1 + Nn * 360 + 7
            For J = 0 To 350
                D(N0 + Nn * 350 + J) = RECC(P + J)
            Next
        Next
        P = P1 + NXN * 360 + 7
        ' The tail copies NXX - 1 bytes, which is why N31 below subtracts 2 and matches RECJN.
        If NXX > 0 Then
            For J = 0 To NXX - 2
                D(N0 + NXN * 350 + J) = RECC(P + J)
            Next
        End If

        Dim I1, I2, I3, SS1 As Integer
        Dim SSDate, IDtime, CH, xmess, SlenLL, ID As String
        I = 0
        Dim N31 As Integer
        ' I1 is the header start. Fields are read at fixed offsets from it: name at +5, date at
        ' +37, time at +40 and length at +45.
        I1 = RCJJ(Z, I)
        CH = ZZ_name.DDtoUniName(RECC, I1 + 5, 16)
        SSDate = SSRECDate(I1 + 37)
        IDtime = SSRECtime1(I1 + 40)
        SlenLL = SSRECLength(I1 + 45)
        ' The four ID bytes at +49 to +52 are written last byte first.
        ID = HEXss(RECC(I1 + 52)) + HEXss(RECC(I1 + 51)) + HEXss(RECC(I1 + 50)) + HEXss(RECC(I1 + 49))

        xmess = "录音列表别名= " + CH
        P = 0 : SetLang(P) = xmess
        xmess = "       日期= " + SSDate
        P += 1 : SetLang(P) = xmess
        xmess = "       时间= " + IDtime
        P += 1 : SetLang(P) = xmess
        xmess = "       长度= " + SlenLL
        P += 1 : SetLang(P) = xmess
        xmess = "       ID= " + ID
        P += 1 : SetLang(P) = xmess
        ' Example: NXN = 2 and NXX = 100 give N31 = 700 + 98 = 798 data bytes.
        N31 = NXN * 350 + NXX - 2
        P += 1 : SetLang(P) = ""
        ListREC_空列()
        P += 1 : SetLang(P) = "数据总字节数="
        DSTFFREC(Disp, True, "数据总字节数=" & CStr(N31), 0)

        ' The dump goes to FLog in 46-byte lines. Inside RECC_Disp1, P is local, so the SetLang
        ' count in P is kept.
        RECC_Disp1(D, N0, N31, P, SetLang, 46)
        P += 1 : SetLang(P) = ""
        SS = SSDate + " " + IDtime + " " + ID + " " + CH
        If BLsave Then
            Dim FN As String
            ' Only the name part is passed through FileNamePart. The path is stored in
            ' WAVFilePH(Z), and FileSave writes the SetLang lines counted by P.
            FN = Application.StartupPath + "\" + SSDate + " " + IDtime + " " + ID + " " + FileNamePart(CH) + ".PCM"
            WAVFilePH(Z) = FN
            Runcode = File_Save.FileSave(FN, SetLang, P)
            DSTFFREC(Disp, True, "已存档:" & FN, 0)
        End If
    End Sub
    ''' <summary>
    ''' Every character the platform rejects in file names becomes "_", so "a/b" gives "a_b".
    ''' Nothing is passed back unchanged.
    ''' </summary>
    Private Function FileNamePart(S As String) As String
        If S Is Nothing Then Return S
        For Each C As Char In IO.Path.GetInvalidFileNameChars()
            S = S.Replace(C, "_"c)
        Next
        Return S
    End Function
    ''' <summary>
    ''' FLogp is the next free slot in FLog. When BL is False, nothing is logged.
    ''' </summary>
    Public Sub LogAdd(BL As Boolean, S As String)
        If BL = False Then Exit Sub
        FLog(FLogp) = S : FLogp += 1
    End Sub
    Public Sub LogAdd1(BL As Boolean, S As String)
        If BL = False Then Exit Sub
        FLog(FLogp) = S : FLogp += 1
        With AFREC
            .ListREC.Items.Add(S)
            ' Selecting the last item scrolls the list to the newest line.
            .ListREC.SelectedIndex = .ListREC.Items.Count - 1
        End With
    End Sub
    Public Sub ListREC_空列()
        With AFREC
            .ListREC.Items.Add("")
            .ListREC.SelectedIndex = .ListREC.Items.Count - 1
        End With
        ' A line holding one space is appended to RunMess.dat, and any file error is ignored.
        ' DoEvents then lets the list repaint.
        If BLListRECsave Then
            Try
                Dim FN As String = Application.StartupPath + "/RunMess.dat"
                Dim J As New IO.StreamWriter(FN, True)
                J.Flush()
                J.WriteLine(" ")
                J.Close()
            Catch ex As Exception
            End Try
            Application.DoEvents()
        End If
    End Sub
    ''' <summary>
    ''' The body is the same as ListREC_空列, so both flags have no effect.
    ''' </summary>
    Public Sub ListREC_空列1(BLLog As Boolean, BLLogsave As Boolean)
        With AFREC
            .ListREC.Items.Add("")
            .ListREC.SelectedIndex = .ListREC.Items.Count - 1
        End With
        If BLListRECsave Then
            Try
                Dim FN As String = Application.StartupPath + "/RunMess.dat"
                Dim J As New IO.StreamWriter(FN, True)
                J.Flush()
                J.WriteLine(" ")
                J.Close()
            Catch ex As Exception
            End Try
            Application.DoEvents()
        End If
    End Sub
    ''' <summary>
    ''' N bytes from J are split into lines of Bn bytes. For example, N = 100 and Bn = 46 give full
    ''' lines at J and J + 46, then 8 bytes at J + 92. Unlike RECC_Disp1, this routine assigns the
    ''' shared P.
    ''' </summary>
    Public Sub LogAdd_N(D() As Byte, J As Integer, N As Integer, Bn As Integer)
        Dim X0, XX As Integer
        X0 = N \ Bn
        XX = N Mod Bn

        If X0 > 0 Then
            For I As Integer = 0 To X0 - 1
                P = I * Bn + J
                LogAdd_1S(D, P, P + Bn - 1, "")
            Next
        End If

        If XX > 0 Then
            ' The remainder starts after the X0 full lines.
            P = X0 * Bn + J
            LogAdd_1S(D, P, P + XX - 1, "")
        End If

        LogAdd(True, "")
    End Sub
    ''' <summary>
    ''' The line reads as P1 formatted by ZZZZs, then " = ", then the bytes P1 to P2 inclusive, then
    ''' Mess. It is stored in FLog and also returned.
    ''' </summary>
    Public Function LogAdd_1S(D() As Byte, P1 As Integer, P2 As Integer, Mess As String) As String
        Dim e1, e2, es As String

        es = ZZZZs(P1, 7, " ")
        e2 = Array_string(D, P1, P2)
        e1 = es + " = " + e2 + "  " + Mess
        FLog(FLogp) = e1 : FLogp += 1
        Return e1
    End Function
    '====================================================================================
    Public Sub RECC_Disp1(D() As Byte, J As Integer, N As Integer, ByRef FSp As Integer, ByRef FS() As String, Bn As Integer)
        ' A local P, so the caller's line counter, the module's P, is kept.
        Dim X0, XX, P As Integer
        X0 = N \ Bn
        XX = N Mod Bn

        For I As Integer = 0 To X0 - 1
            P = I * Bn + J
            LogAdd_1S(D, P, P + Bn - 1, "")
        Next

        If XX > 0 Then
            P = X0 * Bn + J
            LogAdd_1S(D, P, P + XX - 1, "")
        End If

        LogAdd(True, "")
    End Sub
    Public Function ListREC_ADD0(D() As Byte, P As Integer, N As Integer, ByRef FSp As Integer, ByRef FS() As String) As String
        ' The range P to P + N is inclusive, so N + 1 bytes are shown. The line is stored at
        ' FS(FSp), and FSp is advanced.
        Dim Data As String = Array_string(D, P, P + N)
        Dim SS0 = ZZZZs(P, 7, " ")
        Data = SS0 & "= " & Data
        FS(FSp) = Data : FSp += 1
        Return Data
    End Function
    '获取 录音列表数据，把ASCII转化为字符串存入最后41字节
    Public Function RECList_Get1(Z As Integer, P As Integer, D() As Byte) As String
        Dim L As Integer = 72
        Dim SSDate, CH As String
        Dim SID1, DID1 As String
        Dim S11
        ' This raw text of the header is returned if an exception stops the parse before SSDate is
        ' rebuilt.
        SSDate = Array_string(RECC, P, P + L - 1) + "[" + CStr(Z + 1) + "]"
        LogAdd_1S(RECC, P, P + L - 1, "[" + CStr(Z + 1) + "]")
        Try
            ' REClist rows 1 to 5 come from 4-byte integers at offsets +5 to +21, 4 bytes apart.
            ' Rows 2 and 3 are also kept as SID1 and DID1 for the sort lists.
            REClist(1, Z) = CStr(D4int(D, P + 5))
            SID1 = CStr(D4int(D, P + 9))
            REClist(2, Z) = SID1
            DID1 = CStr(D4int(D, P + 13))
            REClist(3, Z) = DID1
            REClist(4, Z) = CStr(D4int(D, P + 17))
            REClist(5, Z) = CStr(D4int(D, P + 21))
            '年月日时
            SSDate = "20" + CStr(D(P + 25)) + "-" + CStr(D(P + 26)) + "-" + CStr(D(P + 27)) + " "
            S11 = SSDate
            Dim h As String = CStr(D(P + 28))
            If h.Length = 1 Then h = "0" + h
            Dim M As String = CStr(D(P + 29))
            If M.Length = 1 Then M = "0" + M
            Dim S As String = CStr(D(P + 30))
            If S.Length = 1 Then S = "0" + S
            SSDate = SSDate + h + ":" + M + ":" + S
            S11 = S11 & h + M + S
            REClist(16, Z) = CStr(S11)
            REClist(6, Z) = SSDate
            CH = ZZ_name.DDtoUniName(D, P + 33, 16)              '名称16Byte
            REClist(7, Z) = CH
            ' Rows 8 and 9 are read from RECC, while the other fields come from D.
            REClist(8, Z) = CStr(Dint(RECC, P + 65))
            REClist(9, Z) = CStr(Dint(RECC, P + 67))
            ' The sort lists gain each distinct date, name, source ID and destination ID only
            ' once.
            If Not RSortDate.Contains(CStr(S11)) Then RSortDate.Add(CStr(S11))
            If Not RSortCH.Contains(CH) Then RSortCH.Add(CH)
            If Not RSortSrcID.Contains(SID1) Then RSortSrcID.Add(SID1)
            If Not RSortDestID.Contains(DID1) Then RSortDestID.Add(DID1)
        Catch ex As Exception
            DSTFFREC(True, True, "ERROR:RECList_GetRR", 0)
        End Try
        Return SSDate
    End Function

    Public Function RECLine_INfo(I As Integer) As String
        Dim Sn As String
        Dim abc As Integer
        Dim SS1 As String
        Dim dzi As Integer = RCJJ(I, 1)
        Dim dxi As Integer = RCJJ(I, 2)
        Dim N111 As Integer = dxi
        ' abc is the 72-byte header plus the stored rows. For example, 3 rows with a remainder of
        ' 100 give 72 + 1080 + 100 + 10 = 1262, and the line shows RN = 1190.
        abc = 72 + 360 * dzi + dxi
        If dxi > 0 Then abc = abc + 10
        ' This sets the shared P to the entry's header start.
        P = RCJJ(I, 0)
        SS1 = "[" + ZZZZs(I + 1, 3, " ") + "] " + ZZZZs(P, 7, " ") + ZZZZs(abc, 7, " ") + "=" + "72+"
        Sn = "360*" & CStr(RCJJ(I, 1))
        If dxi > 0 Then dxi += 10
        Dim SS As String = "+" + CStr(dxi)
        SS = SS1 + Sn + SS + " RN=" & CStr(360 * RCJJ(I, 1) + dxi)
        Return SS
    End Function

    Public Sub ListREC_ShowN(D() As String, L1 As Integer, L2 As Integer, BLsave As Boolean)
        With AFREC.ListREC
            For I As Integer = L1 To L2
                .Items.Add(D(I))
            Next
            .SelectedIndex = .Items.Count - 1
        End With
        Dim FN As String = Application.StartupPath + "/RunMess.dat"
        ' FileSave22 is given FLog with the same index range, not D.
        If BLsave Then FileSave22(FN, FLog, L1, L2, False)
    End Sub
    Public Function FileToRECJJ(BLSave As Boolean) As Boolean
        Dim BL As Boolean
        Dim LPRR As Integer = -1
        Try
            ' Find0151A3 always returns True, so BL is False only when the scan throws.
            BL = Find0151A3(RECC, 0, RECnn - 1, LPRR, True, True)
        Catch ex As Exception
            BL = False
        End Try
        LN录音条数RR = LPRR
        If BLSave = True Then
            Dim FN As String = Application.StartupPath + "/RunMess.dat"
            ' LPRR is the count found, so entries 0 to LPRR - 1 are written.
            FileSave22(FN, RECListSS, 0, LPRR - 1, False)
            Application.DoEvents()
        End If
        Return BL
    End Function


    Public Function Find0151A3(D() As Byte, ByRef II As Integer, EP As Integer, ByRef L As Integer, BLDGV As Boolean, Disp As Boolean) As Boolean
        Dim LIST1 As New List(Of String)
        Dim LL As Integer() = New Integer(1000) {}
        Dim L1 As Integer = 72
        Dim B1, b2, b3, b4, b71 As Byte
        Dim N1, N3, N1W, N2W As Integer
        Dim N16, N16a As Integer
        N16 = 0 : N16a = 0
        L = 0
        LIST1.Clear()
        Dim SS, SS1 As String
        Dim Tims As Integer
        For I As Integer = II To EP
            ' Each candidate needs bytes up to I + 73, the byte after the 72-byte header.
            If I + 73 > EP Then Exit For
            B1 = D(I) : b2 = D(I + 1) : b3 = D(I + 2)
            b4 = D(I + 3) : b71 = D(I + 71)
            ' The header signature is 1, 81, 163, 64. The byte at I + 71 must also be 4.
            If (B1 = 1 And b2 = 81 And b3 = 163 And b4 = 64) Then
                If b71 = 4 Then
                    ' The byte after the header decides the case. 81 means another header follows
                    ' with no data, and 82 means a data block follows.
                    Select Case D(I + 71 + 2)
                        Case 81
                            SS1 = Array_string(RECC, I, I + 72 - 1)
                            SS = "Error:缺少数据 [" + ZZZZs(I, 7, " ") + "] " + SS1
                            LIST1.Add(SS)
                            SS = "Error:缺少数据 --------------"
                            DSTFFREC(True, True, SS, 0)
                            RECNGn += 1
                        Case 82
                            ' N1 is the payload length, stored as rows of 350 bytes that take 360
                            ' each. A partial row takes its bytes plus 10. For example, N1 = 800
                            ' gives N1W = 2, N2W = 100, N3 = 720 + 110 = 830 and RECJN = 798.
                            N1 = D4intREC(RECC, I + 21)
                            N1W = N1 \ 350
                            N2W = N1 Mod 350
                            N3 = N1W * 360
                            If N2W > 0 Then N3 += N2W + 10
                            RCJJ(L, 0) = I          '有效REC开始位置
                            RCJJ(L, 1) = N1W        '有效REC行数
                            RCJJ(L, 2) = N2W        '有效REC字节数
                            RCJJ(L, 3) = I + N1W * 360  '末块位置(不含72字节台头)
                            RCJJ(L, 4) = N3 + L1
                            RCJJ(L, 5) = (N1 \ 7) * 360
                            RCJJ(L, 6) = N3
                            RECJN(L) = N1W * 350 + N2W - 2 ' 数据长度
                            RECJJ(L) = I + L1    '首批数据的首台头偏移
                            DSTFFREC(True, True, "[" + ZZZZs(L + 1, 3, " ") + "] " + ZZZZs(I, 7, " ") + "  <" + ZZZZs(N3, 7, " ") + "> ," + CStr(I + 72 + N3), 0)
                            L += 1
                    End Select
                    I += (L1 - 1)
                End If
            End If
        Next
        ' L is the number of entries found, and it is also stored as the entry count.
        LN录音条数RR = L
        Tims = LIST1.Count
        If Tims > 0 Then
            DSTFFREC(True, True, "Error=" & CStr(Tims) + "    --------------", 0)
            For I As Integer = 0 To Tims - 1
                DSTFFREC(True, True, LIST1(I), 0)
            Next
        End If
        Return True
    End Function
    '检查录音数据
    Public Function Find0151A31(D() As Byte, ByRef I As Integer, EP As Integer, ByRef LP As Integer, BLDGV As Boolean, Disp As Boolean) As Boolean
        Dim LL As Integer() = New Integer(1000) {}
        Dim L1 As Integer = 72
        Dim B1, b2, b3, b4 As Byte
        Dim N1, N3, N1W, N2W As Integer
        Dim N16, N16a As Integer
        N16 = 0 : N16a = 0
        LP = 0
        Dim S4 As String
        ' A header is found by its 01 51 A3 marker; Find0151A3 also tests the 40 and the 04 at +71.
        For N As Integer = I To EP - L1
            B1 = D(N) : b2 = D(N + 1) : b3 = D(N + 2)
            ' Near EP, b4 keeps its value from the previous candidate.
            If N + L1 + 2 < EP Then b4 = D(N + L1 + 1)
            Select Case b2
                Case 81
                    If B1 <> 1 Or b3 <> &HA3 Then Continue For
                    N1 = D4intREC(RECC, N + 21)
                    N1W = N1 \ 350
                    N2W = N1 Mod 350
                    N3 = N1W * 360
                    If N2W > 0 Then N3 += N2W + 10
                    RCJJ(LP, 0) = N         '有效REC开始位置
                    RCJJ(LP, 1) = N1W       '有效REC行数
                    RCJJ(LP, 2) = N2W       '有效REC字节数
                    RCJJ(LP, 3) = N + N1W * 360  '末块位置(不含72字节台头)
                    RCJJ(LP, 4) = N3 + L1
                    RCJJ(LP, 5) = (N1 \ 7) * 360
                    RECJN(LP) = N1W * 350 + N2W - 2
                    RECJJ(LP) = N + L1    '首批数据的首台头偏移
                    ' RECLine_INfo sets the shared P, but the scan only uses N.
                    RECListSS(LP) = RECLine_INfo(LP)
                    DSTFFREC(BLLog, True, RECListSS(LP), 0)
                    If LP = 0 Then S4 = Array_string(D, N, N + L1 - 1)
                    Select Case b4
                        Case 82
                            ' For a data block, N jumps over the header and N3 data bytes, landing
                            ' on the next header. An entry is recorded in both cases, and also
                            ' when b4 is neither value, in which case N is not advanced.
                            N += (N3 + L1 - 1)
                        Case 81
                            N += (L1 - 1)
                            DSTFFREC(True, True, "[" + ZZZZs(LP + 1, 3, " ") + "] 缺少数据", 0)
                    End Select
                    LP += 1
                Case 82
            End Select
        Next
        LN录音条数RR = LP

        Return True
    End Function

End Module
