''' <summary>
''' Fills the AF3 key form. Key-code tables are chosen by Modelname and the WW05 flag, each key's
''' stored code is shown in its combo, and a six-row one-key grid is built from WWKL. AF3setup calls
''' Buttoninit first, so the key lists exist before BNselect maps a stored WW02 byte to a combo
''' index through KeyCodeIndex_Find. KeyCodeIndex_Find writes a default code back when the byte is
''' not in the list. AF3onekeyinit then rebuilds the contact and message lists before filling the
''' grid, because OKClist and the message order link list positions back to stored numbers. Stored
''' values the form cannot show are corrected in WW02 and WWKL as they are read.
''' </summary>
Module AF3_Setup
    ''' <summary>
    ''' Records in KeyNoneIndex the first position of code 0 in BSK1S. If there is none, the
    ''' previous value stays, and errors are ignored.
    ''' </summary>
    Public Sub KeyNoneCheck()
        Dim t1 As Integer
        Dim t2 As Integer
        Try
            t1 = UBound(BSK1S)
            For t2 = 0 To t1
                If BSK1S(t2) = 0 Then
                    KeyNoneIndex = t2
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
    Public Sub Buttoninit()
        Dim CK1 As Boolean

        ' This is the same WW05(784) test AF2setup uses for CK单独工作. When it is off, &H40 codes are
        ' reset to 0 before the reduced table is loaded.
        CK1 = Dchecked(WW05, 784, 1)
        Select Case Modelname
            Case "R8", "R7", "R2"
                If CK1 Then
                    Buttonarrayset_INIT(BSK_R8)
                Else
                    '系统默认
                    If WW02(JP2SK1S) = &H40 Then WW02(JP2SK1S) = 0
                    If WW02(JP2SK1L) = &H40 Then WW02(JP2SK1L) = 0
                    If WW02(JP2SK2S) = &H40 Then WW02(JP2SK2S) = 0
                    If WW02(JP2SK2L) = &H40 Then WW02(JP2SK2L) = 0
                    Buttonarrayset_INIT(BSK_R8_0)
                End If
            Case "D5", "D97"
                If CK1 Then
                    Buttonarrayset_INIT(BSK_D9)
                Else
                    '没有单独工作包如果是一个键0就只开S 没有S 0也不能开S
                    If WW02(JP2SK1S) = &H40 Then WW02(JP2SK1S) = 0
                    If WW02(JP2SK1L) = &H40 Then WW02(JP2SK1L) = 0
                    If WW02(JP2SK2S) = &H40 Then WW02(JP2SK2S) = 0
                    If WW02(JP2SK2L) = &H40 Then WW02(JP2SK2L) = 0
                    Buttonarrayset_INIT(BSK_D9_0)
                End If
            ' Other models always use BSK_R8, whatever the flag.
            Case Else
                Buttonarrayset_INIT(BSK_R8)
        End Select
        ' Runs after the tables are set, so KeyNoneIndex follows the table just loaded.
        KeyNoneCheck()
    End Sub
    Public Function AF3setup() As Boolean
        Dim a1, a2 As Byte
        With AF3
            ' Must run first: BNselect below looks codes up in the lists this sets.
            Buttoninit()
            Try
                .CB长按时间.SelectedIndex = DCheck(WW02, &H68, 0, 9, 0)
                a1 = WW02(JP2SK1S)
                a2 = WW02(JP2SK1L)
                ' Codes &HC and &HD must pair across a key's short and long press: if one side
                ' holds either, the other is forced to its partner. Both checks use the values
                ' read before any change. For example, short 3 with long &HC makes short &HD, and
                ' short &HD with long 5 makes long &HC.
                Select Case a1
                    Case &HD '13=对讲按住锁定
                        If a2 <> &HC Then WW02(JP2SK1L) = &HC
                    Case &HC '12=按住呼叫
                        If a2 <> &HD Then WW02(JP2SK1L) = &HD
                End Select
                Select Case a2
                    Case &HD
                        If a1 <> &HC Then WW02(JP2SK1S) = &HC
                    Case &HC
                        If a1 <> &HD Then WW02(JP2SK1S) = &HD
                End Select
                ' Runs after pairing, so the combos show the corrected bytes.
                BNselect(.CB短按SK1, JP2SK1S, BSK1S, DFK1S)
                BNselect(.CB长按SK1, JP2SK1L, BSK1L, DFK1L)
                a1 = WW02(JP2SK2S)
                a2 = WW02(JP2SK2L)
                Select Case a1
                    Case &HD '13=对讲按住锁定
                        If a2 <> &HC Then WW02(JP2SK2L) = &HC
                    Case &HC '12=按住呼叫
                        If a2 <> &HD Then WW02(JP2SK2L) = &HD
                End Select
                Select Case a2
                    Case &HD
                        If a1 <> &HC Then WW02(JP2SK2S) = &HC
                    Case &HC
                        If a1 <> &HD Then WW02(JP2SK2S) = &HD
                End Select
                BNselect(.CB短按SK2, JP2SK2S, BSK2S, DFK2S)
                BNselect(.CB长按SK2, JP2SK2L, BSK2L, DFK2L)
                '-------------------------------------------------R8特殊按键--------------------------------------------------------
                If WorkTK = True Then
                    a1 = WW02(106)
                    a2 = WW02(107)
                    Select Case a1
                        Case &HD '13=对讲按住锁定
                            If a2 <> &HC Then WW02(107) = &HC
                        Case &HC '12=按住呼叫
                            If a2 <> &HD Then WW02(107) = &HD
                    End Select
                    Select Case a2
                        Case &HD
                            If a1 <> &HC Then WW02(106) = &HC
                        Case &HC
                            If a1 <> &HD Then WW02(106) = &HD
                    End Select
                    BNselect(.CBTKS, 106, BTKS, DFTKS)
                    BNselect(.CBTKL, 107, BTKL, DFTKL)
                End If
            Catch ex As Exception
                ' An error here stops setup with False and Forminit cleared. An error in
                ' AF3onekeyinit also returns False.
                Forminit = False
                Return False
            End Try
            Try
                AF3onekeyinit()
            Catch ex As Exception
                Return False
            End Try
        End With
        Forminit = False
        Return True
    End Function
    ''' <summary>
    ''' Finds the index of WW02(P) in BKKK, replacing an unknown code with the default, and selects
    ''' it. An index the control rejects is ignored.
    ''' </summary>
    Public Sub BNselect(BN As Object, P As Integer, BKKK() As Byte, DFindex As Integer)
        Dim KA As Byte
        Dim ssc As Integer
        Dim B3 As String
        ssc = KeyCodeIndex_Find(BKKK, P, DFindex, KA)
        B3 = LS(LangCode, 600 + KA)
        Try
            BN.SelectedIndex = ssc
        Catch ex As Exception
        End Try
    End Sub
    Public Sub AF3onekeyinit()
        Dim L As Integer
        Dim K0, K1 As Integer
        Dim s1, s2 As String
        Dim emlnum As Integer
        Dim Dw6 As DataGridView
        With AF3
            Dw6 = .DGV
            ' The lists are rebuilt first, because grid cells copy their texts and the contact
            ' lookup uses OKClist.
            OneKeyContactCreat()
            OneKeyMessageCreat("")
            emlnum = .LT短信.Items.Count
            '-----------------------------------------
            Dw6.Rows.Clear()
            Dw6.Rows.Add(6)
            For L = 0 To 5
                ' Each row owns four bytes at 16 + L*4, so row 2 uses 24 to 27. Byte 0 is the
                ' flag, byte 1 a contact number matched against OKClist, byte 2 the selector for
                ' cell 3, and byte 3 a 1-based message number.
                P = 16 + L * 4
                Dw6.Rows(L).Cells(0).Value = L + 1
                K0 = WWKL(P + 0)
                ' A zero flag blanks the row and zeroes all four bytes. Any other flag is
                ' normalised to 1.
                If K0 = 0 Then
                    OnekeynoneD(P, L)
                Else
                    WWKL(P + 0) = 1 '按键
                    Dw6.Rows(L).Cells(1).Value = LangStr(165)
                    Try
                        K1 = WWKL(P + 1)
                        s1 = ""
                        ' A number above E4num, or one not found in OKClist, falls back to contact
                        ' number 1 and the first list entry. If the list is empty, the row is
                        ' skipped and cells 2 to 4 stay unset.
                        If K1 <= E4num Then
                            For K0 = 0 To .LT呼叫.Items.Count - 1
                                If K1 = OKClist(K0) Then
                                    s1 = .LT呼叫.Items(K0)
                                    Exit For
                                End If
                            Next
                        End If
                        If s1 = "" Then
                            WWKL(P + 0) = 1
                            WWKL(P + 1) = 1 '没找到呼叫对象
                            s1 = .LT呼叫.Items(0)
                        End If
                        Dw6.Rows(L).Cells(2).Value = s1
                    Catch ex As Exception
                        Continue For
                    End Try
                    K0 = WWKL(P + 2)
                    ' Only 1 keeps the message cell. Values 2 to 6 show LangStr(407) to
                    ' LangStr(411) and grey cell 4; any other value shows LangStr(167) and greys
                    ' it.
                    Select Case K0
                        Case 1
                            s1 = LangStr(168)
                            K0 = 1
                            WWKL(P + 2) = 1
                        Case 2 To 6
                            s1 = LangStr(405 + K0)
                            OneKeynone1(L, 4)
                        Case Else
                            s1 = LangStr(167)
                            OneKeynone1(L, 4)
                    End Select
                    If K0 = 0 Then
                        s1 = LangStr(167)
                        OneKeynone1(L, 4)
                    Else
                    End If
                    Dw6.Rows(L).Cells(3).Value = s1
                    If K0 = 1 Then
                        emlnum = .LT短信.Items.Count
                        K1 = WWKL(P + 3)
                        ' The message number is 1-based, so 3 shows item index 2. Zero or a number
                        ' above the list count is rewritten to 1 and shows the first item.
                        If K1 <= emlnum And K1 <> 0 Then
                            Try
                                s1 = .LT短信.Items(K1 - 1)
                            Catch ex As Exception
                                s1 = ""
                            End Try
                        Else
                            WWKL(P + 3) = 1
                            s1 = .LT短信.Items(0)
                        End If
                        Dw6.Rows(L).Cells(4).Value = s1
                    End If
                End If
            Next
        End With
        Forminit = False
    End Sub

    ''' <summary>
    ''' Marks row L as unused: LangStr(600) goes in cell 1, cells 2 to 4 become blank, grey and
    ''' read-only, and the four WWKL bytes from P are zeroed. P must be 16 + L*4 for those bytes to
    ''' belong to the row.
    ''' </summary>
    Public Sub OnekeynoneD(P As Integer, L As Integer)
        Forminit = True
        With AF3.DGV
            .Rows(L).Cells(1).Value = LangStr(600)
            For K0 As Integer = 2 To 4
                OneKeynone1(L, K0)
            Next
        End With
        WWKL(P + 0) = 0
        WWKL(P + 1) = 0
        WWKL(P + 2) = 0
        WWKL(P + 3) = 0
        Forminit = False
    End Sub
    ''' <summary>
    ''' Works like OnekeynoneD but puts LangStr(246) in cell 1 and leaves the WWKL bytes unchanged.
    ''' </summary>
    Public Sub Onekeynone(L As Integer)
        Forminit = True
        With AF3.DGV
            .Rows(L).Cells(1).Value = LangStr(246)
            For K0 As Integer = 2 To 4
                OneKeynone1(L, K0)
            Next
        End With
        Forminit = False
    End Sub
    ''' <summary>
    ''' Each call ends with Forminit False, whatever it was before, even inside callers that set it
    ''' True.
    ''' </summary>
    Public Sub OneKeynone1(L As Integer, X As Integer)
        Forminit = True
        With AF3.DGV
            .Rows(L).Cells(X).Value = ""
            .Rows(L).Cells(X).Style.BackColor = Color.Gray
            .Rows(L).Cells(X).ReadOnly = True
        End With
        Forminit = False
    End Sub
    ''' <summary>
    ''' Shows S on a white background but keeps the cell read-only.
    ''' </summary>
    Public Sub OneKeyV1(L As Integer, X As Integer, S As String)
        Forminit = True
        With AF3.DGV
            .Rows(L).Cells(X).Value = S
            .Rows(L).Cells(X).Style.BackColor = Color.White
            .Rows(L).Cells(X).ReadOnly = True
        End With
        Forminit = False
    End Sub
    ''' <summary>
    ''' Selects the LT呼叫 entry whose OKClist number matches the row's stored contact byte. With no
    ''' match, the byte becomes 0 and the first entry is selected.
    ''' </summary>
    Public Sub OneKeyContactSelect(S As String, L As Integer)
        Dim t1, t2 As Integer
        Dim pos As Integer
        pos = 16 + L * 4
        t1 = WWKL(pos + 1)
        With AF3.LT呼叫
            t2 = .Items.Count
            For K1 As Integer = 0 To t2 - 1
                If OKClist(K1) = t1 Then
                    .SelectedIndex = K1
                    Exit Sub
                End If
            Next
            WWKL(pos + 1) = 0
            .SelectedIndex = 0
        End With
    End Sub
    Public Sub OneKeyMessageCreat(S As String)
        Dim L As Integer
        Dim t0 As Integer
        Dim k1, k2 As Integer
        Dim L3 As Boolean
        Dim num1 As Integer
        ' Lists EMLnum message names in EMLP order, so list index i holds EMLNamebuf(EMLP(i)). The
        ' 1-based message number n used in AF3onekeyinit maps to index n-1.
        num1 = EMLnum
        L3 = True
        With AF3.LT短信
            Forminit = True
            .Items.Clear()
            t0 = 0
            For L = 0 To num1 - 1
                k1 = EMLP(L)
                If L3 = True Then
                    .Items.Add(EMLNamebuf(k1))
                Else
                    .Items(L) = EMLNamebuf(k1)
                End If
                If S <> "" And t0 = 0 Then
                    If S = EMLNamebuf(k1) Then
                        t0 = L
                    End If
                End If
            Next
            ' On an empty list, selecting index 0 throws and the error is ignored.
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
            Forminit = False
        End With
    End Sub
    Public Sub OneKeyContactCreat()
        Dim num1 As Integer
        Dim S As String = ""
        Dim ss, k2 As Integer
        With AF3.LT呼叫
            .Items.Clear()
            num1 = 0
            For L As Integer = 0 To E4num - 1 '联系人
                ss = 1
                S = ""
                ss = E4P(L)
                k2 = E4TY(ss)
                ' Entries of type 2 are left out, so list positions can fall behind the contact
                ' order. OKClist records each entry's 1-based position L+1: if the second contact
                ' is type 2, the third lands at list index 1 with OKClist(1) = 3. OKCtype keeps
                ' the entry's type.
                If k2 = 2 Then Continue For
                .Items.Add(S & E4Namebuf(ss))
                OKClist(num1) = L + 1
                OKCtype(num1) = k2
                num1 += 1
            Next
        End With
    End Sub
    ''' <summary>
    ''' The key list BK becomes the codes of table D, and CB lists their texts (600 + code).
    ''' </summary>
    Public Sub ButtonArraySet(D() As Byte, ByRef BK() As Byte, CB As ComboBox)
        ' BK then refers to the same array as D, so the caller's key list and the table are one
        ' array.
        BK = D
        Forminit = True
        CB.Items.Clear()
        For Each K As Byte In D
            CB.Items.Add(LS(LangCode, 600 + K))
        Next
        Forminit = False
    End Sub
    ''' <summary>
    ''' The index in BKKK of the key code WW02(P), its code in KA. A code not in the list
    ''' takes the default index DFindex, and its code is stored back.
    ''' </summary>
    Public Function KeyCodeIndex_Find(BKKK() As Byte, P As Integer, DFindex As Integer, ByRef KA As Byte) As Integer
        ' IndexOf returns the first match, or -1 when the code is absent. DFindex must be a valid
        ' index of BKKK: with BKKK = {0, 5, 9}, a stored 7 and DFindex 1, the byte becomes 5 and 1
        ' is returned.
        Dim I As Integer = Array.IndexOf(BKKK, WW02(P))
        If I < 0 Then
            I = DFindex
            WW02(P) = BKKK(I)
        End If
        KA = BKKK(I)
        Return I
    End Function
End Module
