''' <summary>
''' Converts names between .NET strings and fixed-layout byte buffers. Writers put UTF-16LE bytes at
''' an offset, and readers read them back until a 00 00 or FF FF pair. The writers end the field in
''' different ways: some leave trailing bytes alone, some add a zero pair and pad with 255, and the
''' STRtoWW pair writes one byte per character instead. Length helpers measure names either in
''' UTF-16 bytes or as a weighted count where characters above U+00FF count 2, and
''' RadioAliasLengthCheck trims a text box to that weight. The remaining routines rename matching
''' grid cells and find or check unused names.
''' </summary>
Module ZZ_name
    ''' <summary>
    ''' Measures NS in UTF-16 bytes, two per character, so "AB" is 4, and returns False when that
    ''' fits MaxL. Otherwise, or when encoding throws, it passes Mess and the measured length to
    ''' DSTFF and returns True. The length is left in L for the caller.
    ''' </summary>
    Public Function Alias长度检查失败(NS As String, ByRef L As Integer, ByRef MaxL As Integer, Mess As String) As Boolean
        Try
            L = 0
            Dim DTT() As Byte = System.Text.Encoding.Unicode.GetBytes(NS)
            L = DTT.Length
            If L <= MaxL Then
                Return False
            End If
        Catch ex As Exception
        End Try
        DSTFF(TVDebug, Runcode, Mess & "长度检查失败!" & L & "," & NS, Tnow9)
        Return True
    End Function

    ''' <summary>
    ''' Sets every row of column CI whose trimmed text equals OLDNS to NS, repainting after each
    ''' change. The grid is unlocked for the loop and set ReadOnly afterwards whatever its earlier
    ''' state. Forminit stays True during the loop and is cleared at the end.
    ''' </summary>
    Public Sub DGVnamechange(DGV As DataGridView, CI As Integer, OLDNS As String, NS As String)
        Dim PS As Integer
        With DGV
            .ReadOnly = False
            PS = .Rows.Count
            Dim TS$
            For I = 0 To PS - 1
                Forminit = True
                TS = Trim(.Rows(I).Cells(CI).Value)
                If TS = OLDNS Then
                    .Rows(I).Cells(CI).Value = NS
                    .RefreshEdit()
                    .Refresh()
                    Application.DoEvents()
                End If
            Next
            .ReadOnly = True
        End With
        Forminit = False
    End Sub

    ''' <summary>
    ''' Copies the UTF-16 bytes of NS into row Z from column J. Nothing is terminated or padded, so
    ''' bytes past the name keep their old values.
    ''' </summary>
    Public Sub UpdataNameDD(ByRef DD(,) As Byte, Z As Integer, J As Integer, NS As String)
        Dim DTT() As Byte = System.Text.Encoding.Unicode.GetBytes(NS)
        Dim K As Integer = UBound(DTT)
        For I As Integer = 0 To K
            DD(Z, J + I) = DTT(I)
        Next
    End Sub
    ''' <summary>
    ''' Same copy as UpdataNameDD, but into a flat array at offset J.
    ''' </summary>
    Public Sub UpdataNameD(ByRef D() As Byte, J As Integer, NS As String)
        Dim DTT() As Byte = System.Text.Encoding.Unicode.GetBytes(NS)
        Dim I, K As Integer
        K = UBound(DTT)
        For I = 0 To K
            D(J + I) = DTT(I)
        Next
    End Sub
    ''' <summary>
    ''' Writes NS into a 32-byte field of row Z at P, keeping at most 32 bytes (16 characters). "AB"
    ''' gives k=3, zeros at 4 and 5, then 255 from 6 to 31. With 14 characters k=27, so zeros land
    ''' at 28-29 and 255 at 30-31. With 15 characters k=29, no zero pair is written, and only 30-31
    ''' become 255.
    ''' </summary>
    Public Sub UpdataNameCH(ByRef DD(,) As Byte, Z As Integer, P As Integer, NS As String)
        Dim DDT0() As Byte = System.Text.Encoding.Unicode.GetBytes(NS)
        Dim k As Integer = UBound(DDT0)
        If k > 31 Then
            k = 31
        End If
        For I As Integer = 0 To k
            DD(Z, P + I) = DDT0(I)
        Next
        If k < 28 Then
            DD(Z, P + k + 1) = 0
            DD(Z, P + k + 2) = 0
            k = k + 2
        End If
        If k < 31 Then
            For I As Integer = k + 1 To 31
                DD(Z, P + I) = 255
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies NS as UTF-16 and, if L exceeds its byte count, fills offsets K+1 through L with 255;
    ''' for "AB" with L=8 that is offsets 4 to 8.
    ''' </summary>
    Public Sub UpdataName_English1(ByRef D() As Byte, P As Integer, NS As String, L As Integer)
        Dim DTT() As Byte = System.Text.Encoding.Unicode.GetBytes(NS)
        Dim K As Integer = UBound(DTT)
        For J As Integer = 0 To K
            D(P + J) = DTT(J)
        Next
        If L > K + 1 Then
            For J As Integer = K + 1 To L
                D(P + J) = 255
            Next
        End If
    End Sub
    ''' <summary>
    ''' Fills L bytes at P with X, then overwrites the start with the trimmed NS at one Asc byte per
    ''' character. In VB, Nothing and "" compare equal, so either leaves only the fill. Errors are
    ''' swallowed, keeping whatever was already written.
    ''' </summary>
    Public Sub STRtoWWX(WW() As Byte, P As Integer, NS As String, L As Integer, X As Byte)
        Try
            Dim K As Integer
            For K = 0 To L - 1
                WW(K + P) = X
            Next
            If NS <> Nothing Then
                Dim ns1 As String = Trim(NS)
                Dim i As Integer
                For K = 0 To ns1.Length - 1
                    i = P + K
                    WW(i) = Asc(Mid(ns1, K + 1, 1))
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' With no text, zeroes L bytes at P. Otherwise it writes one Asc byte per character of the
    ''' untrimmed NS and leaves later bytes unchanged, so L is used only in the empty case.
    ''' </summary>
    Public Sub STRtoWW(WW() As Byte, P As Integer, NS As String, L As Integer)
        Try
            Dim K As Integer
            If NS = Nothing Then
                For K = 0 To L - 1
                    WW(K + P) = 0
                Next
            Else
                Dim i As Integer
                For K = 0 To NS.Length - 1
                    i = P + K
                    WW(i) = Asc(Mid(NS, K + 1, 1))
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Stores NS as a counted UTF-16 name, with the character count at P+2 and the bytes from P+4.
    ''' When the name has fewer than 256 characters, the area after it up to P+4+510 is set to 255,
    ''' so "AB" fills P+8 through P+514.
    ''' </summary>
    Public Sub 别名回存WWML(WW() As Byte, P As Integer, NS As String)
        Dim DTT() As Byte = System.Text.Encoding.Unicode.GetBytes(NS)
        Dim K As Integer = UBound(DTT)
        Dim Kns As Integer = Len(NS)
        ' The word at P+2 counts the characters, and the name follows it from P+4.
        IntToD(WW, P + 2, Kns)
        Dim i As Integer
        For i = 0 To K
            WW(P + 4 + i) = DTT(i)
        Next
        Try
            If Kns < 256 Then
                For i = K + 1 To 510
                    WW(P + 4 + i) = 255
                Next
            End If
        Catch ex As Exception
            Kns = 10
        End Try
    End Sub

    ''' <summary>
    ''' Writes an alias into a 32-byte slot at P. Empty input becomes 32 bytes of 255, and longer
    ''' input is first cut to WorkAliasLength characters. Names of 1 to 15 characters get a zero
    ''' pair and then 255 up to byte 31; "AB" writes zeros at 4-5 and 255 at 6-31. Names of 16 or
    ''' more characters get no padding.
    ''' </summary>
    Public Sub 别名回存WW(WW() As Byte, P As Integer, NS As String)
        Dim DTT() As Byte
        If NS = "" Then
            ReDim DTT(31)
            For I As Integer = 0 To 31
                DTT(I) = 255
            Next
        Else
            If Len(NS) > WorkAliasLength Then
                NS = Mid(NS, 1, WorkAliasLength)
            End If
            DTT = System.Text.Encoding.Unicode.GetBytes(NS)
        End If
        Dim K As Integer = UBound(DTT)
        For I As Integer = 0 To K
            WW(P + I) = DTT(I)
        Next
        Dim Kns As Integer = Len(NS)
        If Kns > 0 And Kns < 16 Then
            WW(P + K + 1) = 0
            WW(P + K + 2) = 0
            For I As Integer = K + 3 To 31
                WW(P + I) = 255
            Next
        End If
    End Sub

    ''' <summary>
    ''' Decodes exactly L bytes from J as UTF-16 without looking for a terminator, so padding bytes
    ''' are decoded too; returns "" if copying or decoding throws. Shares the externally declared
    ''' DName buffer with the two readers below.
    ''' </summary>
    Public Function MLtoUniName(D() As Byte, J As Integer, L As Integer) As String
        ReDim DName(L - 1)
        Dim NS As String = ""
        Try
            For K As Integer = 0 To L - 1
                DName(K) = D(J + K)
            Next
            NS = System.Text.Encoding.Unicode.GetString(DName, 0, DName.Length)
        Catch ex As Exception
        End Try
        Return NS
    End Function
    ''' <summary>
    ''' Reads at most L characters (2L bytes) from J and stops at the first 00 00 or FF FF pair,
    ''' which undoes the padded writers above. If no pair is found, j1 ends at L. For example, 41 00
    ''' 42 00 FF FF gives j1=2, four bytes and "AB"; a leading pair returns "".
    ''' </summary>
    Public Function DDtoUniName(D() As Byte, J As Integer, L As Integer) As String
        Dim ii As Integer
        Dim j1 As Integer
        Dim j2 As Integer
        For j1 = 0 To L - 1
            ii = J + j1 * 2
            If D(ii) = 0 And D(ii + 1) = 0 Then
                Exit For
            ElseIf D(ii) = 255 And D(ii + 1) = 255 Then
                Exit For
            End If
        Next
        j2 = j1 * 2
        If j2 = 0 Then
            Return ""
        Else
            ReDim DName(j2 - 1)
            For j1 = 0 To j2 - 1
                DName(j1) = D(J + j1)
            Next
            Return System.Text.Encoding.Unicode.GetString(DName, 0, DName.Length)
        End If
    End Function
    ''' <summary>
    ''' Same scan as DDtoUniName, but returns DF instead of "" when the field starts with a
    ''' terminator pair.
    ''' </summary>
    Public Function DDtoUniNameDF(D() As Byte, J As Integer, L As Integer, DF As String) As String
        Dim ii As Integer
        Dim j1 As Integer
        Dim j2 As Integer
        For j1 = 0 To L - 1
            ii = J + j1 * 2
            If D(ii) = 0 And D(ii + 1) = 0 Then
                Exit For
            ElseIf D(ii) = 255 And D(ii + 1) = 255 Then
                Exit For
            End If
        Next
        j2 = j1 * 2
        If j2 = 0 Then
            Return DF
        Else
            ReDim DName(j2 - 1)
            For j1 = 0 To j2 - 1
                DName(j1) = D(J + j1)
            Next
            Return System.Text.Encoding.Unicode.GetString(DName, 0, DName.Length)
        End If
    End Function

    ''' <summary>
    ''' Returns True when NS matches none of D(0) to D(NN-1), meaning the name is free; NN=0 always
    ''' gives True.
    ''' </summary>
    Public Function NSname_Check(D() As String, NS As String, NN As Integer) As Boolean
        For I As Integer = 0 To NN - 1
            If NS = D(I) Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Tries TS1, TS2 and so on up to TS &amp; NameMax, and returns the first name not already held
    ''' in Namebuf by a slot J from 1 to 255 with ZZZ(J)=1. With NameMax=0 the loop is skipped and
    ''' TS &amp; "1" is returned. Str puts a leading space before positive numbers, hence the Trim.
    ''' </summary>
    Public Function NewName_CheckCH(NameMax As Integer, Namebuf() As String, TS As String, ZZZ() As Integer) As String
        Dim FT As Boolean
        Dim newname = TS & Trim(Str(NameMax + 1))
        For I As Integer = 1 To NameMax
            newname = TS & Trim(Str(I))
            FT = False
            For J As Integer = 1 To 255
                If ZZZ(J) = 1 Then
                    If Namebuf(J) = newname Then
                        FT = True
                        Exit For
                    End If
                End If
            Next J
            If FT = False Then
                Exit For
            End If
        Next I
        Return newname
    End Function

    ''' <summary>
    ''' Returns a weighted length: 1 for each character whose UTF-16 high byte is zero, 2 otherwise,
    ''' so "A中" gives 3. On an exception the message goes to DSTFF, and the result is Kns if
    ''' GetBytes threw, or the partial count otherwise.
    ''' </summary>
    Public Function AliasLengthGet(NS As String, mess As String) As Integer
        Dim Kns As Integer = Len(NS)
        Dim L As Integer = Kns
        Try
            Dim DTT() As Byte = System.Text.Encoding.Unicode.GetBytes(NS)
            L = 0
            Dim j As Integer
            For i As Integer = 0 To Kns - 1
                j = i * 2
                If DTT(j + 1) > 0 Then
                    L += 2
                Else
                    L += 1
                End If
            Next
        Catch ex As Exception
            DSTFF(TVDebug, Runcode, mess & "长度检查失败!" & Kns & "," & NS, Tnow9)
        End Try
        Return L
    End Function
    ''' <summary>
    ''' Removes trailing characters until AliasLengthGet is at most AL, then writes the result back
    ''' to the box with Forminit held True. With AL=4, "AB中文" weighs 6; one character is removed,
    ''' "AB中" weighs 4, and the loop stops. Empty text returns "" without touching the box.
    ''' </summary>
    Public Function RadioAliasLengthCheck(TT As TextBox, mess As String, AL As Integer) As String
        Dim L, LF As Integer
        Dim NS As String = TT.Text
        Try
            If NS = "" Then
                Return ""
            End If
            Do
                LF = Len(NS)
                L = AliasLengthGet(NS, mess)
                If L > AL Then
                    NS = Mid(NS, 1, LF - 1)
                End If
            Loop Until L < AL + 1
        Catch ex As Exception
        End Try
        Forminit = True
        TT.Text = NS
        TT.Refresh()
        Forminit = False
        Return NS
    End Function
End Module
