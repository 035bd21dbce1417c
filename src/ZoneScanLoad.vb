Module ZoneScanLoad

    ''' <summary>
    ''' Loads up to 16 zone entries of 68 bytes from D, starting at JJ. LNP is the offset of the
    ''' entry's index, read as a byte when wn=1 and as a word when wn=2. Any out-of-range index,
    ''' member count or member value returns False, and entries loaded before it stay in the arrays.
    ''' </summary>
    Function ROLDtoE0(D() As Byte, JJ As Integer, LNP As Integer, wn As Integer) As Boolean

        Dim e0i, e0a, e0b As Integer

        E0num = 0

        EindexClear(E0P, E0z, 16)

        Dim e0c = 0

        For j As Integer = 0 To 15

            P = JJ + j * 68

            If wn = 1 Then e0i = D(P + LNP)
            If wn = 2 Then e0i = Dint(D, P + LNP)

            If e0i = &HFFFF Then GoTo Noe0

            ' The member count is at offset 34, and the member words follow from offset 36.
            e0b = Dint(D, P + 34)

            If e0b = 0 Or e0b = &HFFFF Then GoTo Noe0 '支架步数为零时，不跳出支架

            If e0i < 1 Or e0i > UBound(E0Namebuf) Or e0i > UBound(E0z) Or e0i > UBound(E0M, 1) _
                Or e0i > UBound(E0Mn) Or e0i - 1 > UBound(E0P) Then
                Return False
            End If

            If e0b > UBound(E0M, 2) + 1 Then Return False

            E0Namebuf(e0i) = DDtoUniName(D, P, 16)

            E0z(e0i) = 1
            Try
                For k As Integer = 0 To e0b - 1
                    e0a = Dint(D, P + 36 + k * 2)
                    ' Members must be between 1 and 256.
                    If e0a = 0 Or e0a > 256 Then
                        e0c = e0c + 1
                        Return False
                    End If
                    E0M(e0i, k) = e0a
                Next

            Catch ex As Exception
                e0c = e0c + 1
            End Try
            If e0c > 0 Then Return False
            ' E0P is zero-based, so index e0i is stored in slot e0i-1.
            E0Mn(e0i) = e0b : E0P(e0i - 1) = e0i : E0num = E0num + 1

Noe0:

        Next

        If e0c > 0 Then Return False

        Return True

    End Function

    '==================将E1的编码编号赋值到扫文件

    Function RoldtoE1(D() As Byte, JJ As Integer, LNP As Integer, wn As Integer) As Boolean

        ' Loads up to 32 scan entries of 90 bytes each. The count is at offset 56 and the member
        ' words start at 58.
        Dim e1c, e1a, e1i, e1b, j As Integer

        E1num = 0

        EindexClear(E1P, E1z, 32)

        e1c = 0

        For j = 0 To 31

            P = JJ + j * 90

            If wn = 1 Then e1i = D(P + LNP)
            If wn = 2 Then e1i = Dint(D, P + LNP)

            e1a = Dint(D, P + 56)

            If e1a = 0 Or e1a = &HFFFF Then GoTo Noe1

            If e1i < 1 Or e1i > UBound(Scan, 1) Or UBound(Scan, 2) < 90 Or e1i > UBound(E1Namebuf) _
                Or e1i > UBound(E1z) Or e1i > UBound(E1M, 1) Or e1i > UBound(E1Mn) Or e1i - 1 > UBound(E1P) Then
                Return False
            End If

            If e1a > UBound(E1M, 2) + 1 Then Return False

            ' The entry's 90 bytes, 0 to 89, are copied.
            For ii As Integer = 0 To 89

                Scan(e1i, ii) = D(P + ii)

            Next

            E1Namebuf(e1i) = DDtoUniName(D, P, 16) : E1z(e1i) = 1
            Dim e1d As Integer

            Try

                For e1d = 0 To e1a - 1
                    e1b = Dint(D, P + 58 + e1d * 2)

                    ' Unlike the E0 table, a member value of 0 is accepted here. Only values above
                    ' 256 are rejected.
                    If e1b > 256 Then
                        e1c = e1c + 1
                        Return False
                    End If

                    E1M(e1i, e1d) = e1b

                Next

            Catch ex As Exception
                e1c = e1c + 1
            End Try
            If e1c > 0 Then Return False

            E1Mn(e1i) = e1a

            E1P(e1i - 1) = e1i : E1num = E1num + 1

            For ii As Integer = 32 To 53

                Scan(e1i, ii) = D(P + ii)

            Next

Noe1:

        Next

        If e1c > 0 Then Return False

        Return True

    End Function

End Module
