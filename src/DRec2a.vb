Imports System.IO
Module DRec2a
    Public receivedBytes As New List(Of Byte)
    Public SyncLock1 As New Object()
    ''' <summary>
    ''' Overwrites any existing file at filePath (FileMode.Create truncates it) with a snapshot
    ''' array of data taken when the call runs.
    ''' </summary>
    Public Sub SaveByteListToFile(filePath As String, data As List(Of Byte))
        Using fs As New FileStream(filePath, FileMode.Create, FileAccess.Write)
            Dim byteArray() As Byte = data.ToArray()
            fs.Write(byteArray, 0, byteArray.Length)
        End Using
    End Sub
    ''' <summary>
    ''' Reads whatever the port reports as waiting in one call, then appends only the bytesRead
    ''' bytes actually returned, since Read may deliver fewer than requested.
    ''' </summary>
    Private Sub ProcessBinaryData()
        Dim availableBytes As Integer = AF.SerialPort1.BytesToRead
        If availableBytes > 0 Then
            '创建缓冲区读取数据
            Dim buffer(availableBytes - 1) As Byte
            Dim bytesRead As Integer = AF.SerialPort1.Read(buffer, 0, availableBytes)

            '线程安全地添加数据到列表
            SyncLock SyncLock1
                receivedBytes.AddRange(buffer.Take(bytesRead))
            End SyncLock
        End If
    End Sub
    ''' <summary>
    ''' Drains the port in chunks of at most 1024 bytes into one reused buffer; for example, 2500
    ''' waiting bytes are read as 1024, 1024, then 452.
    ''' </summary>
    Private Sub ProcessBinaryDataWithBuffer()
        Dim buffer(1024 - 1) As Byte
        While AF.SerialPort1.BytesToRead > 0
            Dim bytesToRead As Integer = Math.Min(AF.SerialPort1.BytesToRead, 1024)
            Dim bytesRead As Integer = AF.SerialPort1.Read(buffer, 0, bytesToRead)

            SyncLock SyncLock1
                ' AddRange consumes the Take sequence at once, so the buffer can be overwritten on
                ' the next pass.
                receivedBytes.AddRange(buffer.Take(bytesRead))
            End SyncLock
        End While
    End Sub
    ''' <summary>
    ''' Runs the display pipeline in order: decode each record and collect its key, build the sorted
    ''' lists, map sorted keys back to record indices, fill the combo boxes, then fill the grid.
    ''' Each later step reads lists the earlier ones built.
    ''' </summary>
    Public Function RECCtoOBJinit(N As Integer) As Boolean
        '首先解码所有记录内容，保存在RECListDP  RECList中，
        Dim NDP As Integer
        If N > 0 Then
            RECListDP.Clear()
            For J = 0 To N - 1
                Runcode = RECCtoRECList1(J, RECC)
                If Not Runcode Then Return False
                ' Adding the key only after decoding record J keeps RECListDP.Count equal to the
                ' number of records already decoded, which RECCtoRECList1 uses to find earlier
                ' records with the same timestamp.
                RECListDP.Add(REClist(14, J))
            Next
        End If
        NDP = RECListDP.Count
        Runcode = RECListToSortList(N)           '重新生成排序列表

        Runcode = RSortDP_Get(N)
        RECOBJinit(N)
        DGVSort_init(N)
        Return Runcode
    End Function
    Public Function RECCtoRECList1(Z As Integer, D() As Byte) As Boolean
        '将Z号记录  依次 注入  REClist，等待排序
        '因为同一秒时可能有同一时标多个记录，再将所有序号相同事件用序号区别
        Dim JJ As Integer
        ' JJ is the start offset of record Z inside D; every field below is read at a fixed offset
        ' from it.
        JJ = RCJJ(Z, 0)
        Dim RS As Object
        Dim A2S, A3S, ST3, JJS As String
        Dim CH As String

        Try
            REClist(1, Z) = D4int(D, JJ + 5)                  '地址
            A2S = D4intREC(D, JJ + 9)
            REClist(2, Z) = A2S                               ' 呼叫ID
            A3S = D4intREC(D, JJ + 13)
            REClist(3, Z) = A3S
            REClist(4, Z) = D4intREC(D, JJ + 17)              ' 时标计数
            REClist(5, Z) = D4intREC(D, JJ + 21)              ' 呼叫计数 

            Dim YY, HH, NN, SS As String
            ' YY is a String, so the year byte is added to 2000 and converted, e.g. byte 24 gives
            ' "2024".
            YY = 2000 + D(JJ + 25)
            JJS = YY.ToString() & "-" & RRS2(D, JJ + 26) & "-" & RRS2(D, JJ + 27) & " "
            RS = JJS
            HH = RRS2(D, JJ + 28)
            NN = RRS2(D, JJ + 29)
            SS = RRS2(D, JJ + 30)
            Dim HHstr, NNstr As String
            HHstr = HEXss(D(JJ + 31))
            NNstr = HEXss(D(JJ + 32))

            JJS = JJS & HH & ":" & NN & ":" & SS & " " & HHstr & NNstr
            Dim CHINDEXstr As String = ""
            Dim CHSELECTindex As Integer
            ' Counts earlier records whose full timestamp text matches this one, giving
            ' same-second records a distinct two-digit suffix. For three identical timestamps, the
            ' first gets "", the second "01" and the third "02".
            If Z = 0 Then
                REClist(15, 0) = ""
            Else
                CHSELECTindex = 0
                For J = 0 To RECListDP.Count - 1
                    CH = REClist(6, J)
                    If JJS = CH Then CHSELECTindex += 1
                Next
                If CHSELECTindex = 0 Then '序号为 0
                    CHINDEXstr = ""
                Else     '添加序号
                    CHINDEXstr = CHSELECTindex.ToString()
                    If CHINDEXstr.Length = 1 Then CHINDEXstr = "0" & CHINDEXstr
                End If
                REClist(15, Z) = CHINDEXstr
            End If
            REClist(6, Z) = JJS

            ' RS uses the same fields as JJS, but without colons in the time, plus the suffix, so
            ' it stays unique and can be used in a file name.
            RS &= HH & NN & SS & " " & HHstr & NNstr

            If CHINDEXstr <> "" Then
                RS &= " " & CHINDEXstr
            End If
            REClist(14, Z) = RS

            ' For example, a key "2024-03-07 081530 xxxx 01" gives "...\PCM\Record 2024-03-07
            ' 081530 xxxx 01.pcm".
            REClist(16, Z) = Application.StartupPath & "\PCM\Record " & RS & ".pcm"

            ST3 = DDtoUniName(D, JJ + 33, 16)                       '通道
            REClist(7, Z) = ST3
            '正序、反序
            REClist(8, Z) = Dint(RECC, JJ + 65)

            ' Or evaluates both sides; if either ID text is "0", the content code is forced to "3"
            ' instead of being read from the record.
            If A2S = "0" Or A3S = "0" Then    '视在源ID或视在目的ID为零
                REClist(9, Z) = "3"                         '判定为不完整呼叫记录
            Else
                REClist(9, Z) = Dint(RECC, JJ + 67)         '录音内容
            End If
        Catch ex As Exception
            DSTFFREC(True, True, "ERROR:RECCtoRECList", 0)
            Return False
        End Try
        Return True
    End Function

    '将单个记录时标转换为  YY-MM-DD HH:MM:SS 格式
    Public Function RRS2(D() As Byte, J As Integer) As String
        Dim N As Integer
        N = D(J)
        ' Pads one digit to two, so 7 gives "07" and 12 stays "12"; this zero padding lets the
        ' timestamp strings sort in time order.
        If N < 10 Then Return "0" & N.ToString Else Return N.ToString
    End Function

    ''' <summary>
    ''' Rebuilds four lists from REClist: every record key goes into RSortDate, while channels,
    ''' source IDs and destination IDs are added only once each. All four are then sorted as
    ''' strings. N = 0 leaves them empty and returns True.
    ''' </summary>
    Public Function RECListToSortList(N As Integer) As Boolean
        Dim DATE1 As String
        Dim CH, SrcID, DestID As String
        RSortDate.Clear() '清除排序列表，重新生成时标到通道维数
        RSortCH.Clear()
        RSortSrcID.Clear()
        RSortDestID.Clear()
        If N = 0 Then Return True

        Try
            For J = 0 To N - 1     '将排序日期、通道、视在源ID、视在目的ID 添加到 RSortDate   RSortCH    RSortSrcID   RSortDestID
                DATE1 = REClist(14, J)       '时标为REClist(0...N,14)
                RSortDate.Add(DATE1)
                CH = REClist(7, J)
                If Not RSortCH.Contains(CH) Then RSortCH.Add(CH)
                SrcID = REClist(2, J)
                If Not RSortSrcID.Contains(SrcID) Then RSortSrcID.Add(SrcID)
                DestID = REClist(3, J)
                If Not RSortDestID.Contains(DestID) Then RSortDestID.Add(DestID)
            Next
        Catch ex As Exception
            DSTFFREC(True, True, "Error:RECListToSortList", 0)
            Return False
        End Try
        Try
            '对各行进行排列
            If RSortDate.Count > 1 Then RSortDate.Sort()
            If RSortCH.Count > 1 Then RSortCH.Sort()
            If RSortSrcID.Count > 1 Then RSortSrcID.Sort()
            If RSortDestID.Count > 1 Then RSortDestID.Sort()
        Catch ex As Exception
            DSTFFREC(True, True, "Error:SortList", 0)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Forminit is raised around the refill so change handlers ignore the item changes. When BL is
    ''' set, an extra first item from LangStr(725) shifts every list entry down by one index.
    ''' </summary>
    Public Sub OBJRSortInit(RSort As List(Of String), CB As ComboBox, BL As Boolean)
        '只用于排序ConmboBox初始化
        '先将RSortDATE           RSortCH               RSortSrcID               RSortDestID  添加到 ConmboBox
        Forminit = True            '通过窗体初始化标志，禁止改变项时动作
        Try
            CB.Items.Clear()
            If BL Then CB.Items.Add(LangStr(725))
            Dim CH As String
            For J = 0 To RSort.Count - 1
                CH = RSort(J)
                ' Only the first entry is checked for "0" and shown as LangNone.
                If J = 0 And CH = "0" Then CH = LangNone
                CB.Items.Add(CH)
            Next
            If (RSort.Count > 0) Then CB.SelectedIndex = 0   '有选择  选择第一项
        Catch ex As Exception
        End Try
        Forminit = False
    End Sub
    ''' <summary>
    ''' For each sorted key, looks up its position in RECListDP, so RSortDP and RSortSP hold record
    ''' indices in sorted order. For example, RECListDP = [B, A] with A before B gives [1, 0]. A key
    ''' that cannot be found returns False.
    ''' </summary>
    Public Function RSortDP_Get(N As Integer) As Boolean
        '由RSortDate生成RSortDP   已经确定 N不为零
        RSortDP.Clear()
        RSortSP.Clear()
        Try
            Dim date1 As String
            Dim index As Integer
            For J = 0 To N - 1
                If J = 18 Then date1 = ""
                date1 = RSortDate(J)
                index = RECListDP.IndexOf(date1)
                If index = -1 Then Return False  '不在清单中
                RSortDP.Add(index)                 '在清单中，记录RECListDP的索引
                RSortSP.Add(index)
            Next
        Catch ex As Exception
            DSTFFREC(True, True, "ERROR:RECListDP CREAT", 0)
            GoTo fail1
        End Try
        '与  RECListDP相同
        Return True

fail1:
        Return False
    End Function

    Public Sub RECOBJinit(N As Integer)
        '将各参数添加到  录音界面  排序  CB对象中，并设置首选项
        '进入本程序必定有录音
        If N = 0 Then Return
        Dim SortENABLE As Boolean = True
        With AFREC

            ' Start defaults to the earliest key and stop to the latest, so the initial date range
            ' covers every record.
            OBJRSortInit(RSortDate, .CBDateStart, False)    '由于添加CBDateStart.Selectedindex = 0 会产生事件，需要用Forminit 阻遏   
            If RSortDate.Count > 0 Then .CBDateStart.SelectedIndex = 0             '满足Changed函数要求
            OBJRSortInit(RSortDate, .CBDateStop, False) '由于添加CBDateStop.selectedindex = 0 会产生事件，需要用Forminit 阻遏   
            If RSortDate.Count > 0 Then .CBDateStop.SelectedIndex = RSortDate.Count - 1

            OBJRSortInit(RSortCH, .CBSortCH, True)
            OBJRSortInit(RSortSrcID, .CBSRCID, True)
            OBJRSortInit(RSortDestID, .CBDestID, True)
            .CB呼叫类型.SelectedIndex = 0
            .CBFlags.SelectedIndex = 0
            If N = 1 Then SortENABLE = False     '只有一个不排序
            .GBSort.Enabled = SortENABLE
            ' RECSortEnable clears Forminit when it finishes, and the line below sets it again. In
            ' RECCtoOBJinit, DGVSort_init runs next and clears it.
            If SortENABLE Then RECSortEnable()
            Forminit = True
            .CKALL.Checked = True               '刚进录音页面，CKALL 总是 ickEd  
            .PanelSort.Enabled = False        '灰色显示
            If N > 0 Then                         '有录音内容
                .GBSort.Enabled = True
                .BNPlay.Enabled = True
                .BNSaveFile.Enabled = True
                .BNPlayStop.Enabled = False
                .BNDelAll.Enabled = True
            End If
        End With
    End Sub
    Public Sub RECSortEnable()
        '将录音内容排序设置为默认配置（全选）
        Forminit = True
        With AFREC
            If .CBDateStart.Items.Count > 0 Then .CBDateStart.SelectedIndex = 0     'Changed函数  响应全选
            If .CBDateStop.Items.Count > 0 Then .CBDateStop.SelectedIndex = .CBDateStop.Items.Count - 1

            .CKsrcID.Checked = False
            .CKDestID.Checked = False
            .CBSRCID.Enabled = True
            .CBDestID.Enabled = True
            .CKTX.Checked = True
            .CKRX.Checked = True
            .CKSortCH.Checked = False
            .CBSortCH.Enabled = True              '需要将三个通道  加入  .CBSortCH
            .CBFlags.Enabled = True
            .CBFlags.SelectedIndex = 0            '全部内容
            .CB呼叫类型.SelectedIndex = 0         '全部类型
        End With
        Forminit = False
    End Sub
    Public Sub DGVSort_init(nn As Integer)
        Forminit = True   '暂停运行程序
        AFREC.DGV.Rows.Clear()
        If nn = 0 Then Forminit = False : Return
        ' All rows are created up front, then grid row J is filled from record RSortSP(J), so the
        ' grid follows the sorted order. A row whose fill throws stays as added.
        AFREC.DGV.Rows.Add(nn)
        Dim I As Integer
        For J = 0 To nn - 1
            Try
                I = RSortSP(J)        '根据排列顺序
                RECDGVLineAdd(False, J, I, False)
            Catch ex As Exception
            End Try
        Next
        Forminit = False   '重启程序，不被中断
    End Sub

    ''' <summary>
    ''' Z is the grid row and J is the record index in REClist. BLAdd appends one row first for
    ''' callers that have not pre-created it.
    ''' </summary>
    Public Sub RECDGVLineAdd(BLAdd As Boolean, Z As Integer, J As Integer, Disp As Boolean) '添加第 Z 行的内容到  DGV
        Dim CONTSTR As String
        Dim TTSecond As Double
        With AFREC
            If BLAdd Then .DGV.Rows.Add(1)
            .DGV(0, Z).Value = Z + 1
            .DGV(1, Z).Value = REClist(14, J)                      '时间（要包括序号）  14号元素(日期时间   - *)
            .DGV(2, Z).Value = REClist(7, J)                        '呼叫通道
            Dim srcID, destID As String
            Dim idstr, dsetid As String         '将视在目的为 0  置换为 无 
            srcID = REClist(2, J)
            If srcID = "0" Then
                idstr = LangNone
            Else
                idstr = srcID
            End If
            .DGV(3, Z).Value = idstr              '视在源ID
            destID = REClist(3, J)
            If destID = "0" Then
                dsetid = LangNone
            Else
                dsetid = destID
            End If
            .DGV(4, Z).Value = dsetid                               ' 视在目的ID
            Dim str As String = REClist(8, J)            '正序反序  REClist(8正序1，反序9)

            ' The string is converted for comparison with integer cases: "1" selects LangStr(730),
            ' "9" selects LangStr(729), and any other value shows empty text.
            Select Case str                                       '  将索引值转化为内容
                Case 1 : CONTSTR = LangStr(730)
                Case 9 : CONTSTR = LangStr(729)
                Case Else : CONTSTR = ""
            End Select
            .DGV(5, Z).Value = CONTSTR
            '完整/不完整标志
            If destID = "0" Or srcID = "0" Then
                CONTSTR = LangStr(105)
            Else
                CONTSTR = LangStr(118)
                Dim str1 As String = REClist(9, J)     'REClist(9 完整/不完整标志，不完整3，完整1 
                Select Case str1
                    Case 0 : CONTSTR = LangStr(117)
                    Case 1 : CONTSTR = LangStr(118)
                    Case 2 : CONTSTR = LangStr(119)
                End Select
            End If
            .DGV(6, Z).Value = CONTSTR

            .DGV(7, Z).Value = REClist(5, J)               ' 呼叫计数
            .DGV(8, Z).Value = REClist(1, J)                '呼叫地址
            .DGV(9, Z).Value = REClist(4, J)                ' 时标序号
            ' Divides the value by 16000 and formats it with two decimals, e.g. 48000 shows
            ' "3.00".
            TTSecond = RCJJ(J, 5) / 16000
            .DGV(10, Z).Value = TTSecond.ToString("F2")
        End With

    End Sub
    Public Sub RECCTOFILE1()
        '将RECC  以  64 个字节分行，保存到文本文件。

        Dim NNN As Integer = RECnn \ 64, KKK As Integer = RECnn Mod 64
        Dim JJ As Integer, ST As String
        Dim AR(100000) As String, J As Integer = 0, S0, S00 As String
        For Z = 0 To NNN - 1
            JJ = Z * 64
            ST = Array_string(RECC, JJ, JJ + 63)
            ' Each line starts with its byte offset formatted by ZZZZs to width 8, then "=", then
            ' the bytes as text from Array_string.
            S0 = ZZZZs(JJ, 8, " ")
            S00 = S0 & "=" & ST
            AR(J) = S00
            J += 1
        Next
        JJ = NNN * 64
        ST = Array_string(RECC, JJ, JJ + KKK - 1)
        S0 = ZZZZs(JJ, 8, " ")
        S00 = S0 & "=" & ST
        AR(J) = S00
        J += 1
        Dim FILEPATH = Application.StartupPath & "\File12.txt"
        ' J is the count of lines filled, and only those lines are passed for saving.
        FileSave22(FILEPATH, AR, 0, J, False)
    End Sub
End Module
