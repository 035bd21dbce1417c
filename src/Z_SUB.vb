''' <summary>
''' Byte, hex and check helpers shared by the pages, the file and the Record page.
''' Words are little-endian.
''' </summary>
Module Z_SUB

    Public Function HEXss(ByVal B As Byte) As String
        Return Hex(B).PadLeft(2, "0"c)
    End Function

    ''' <summary>
    ''' Bytes P1 to P2 inclusive as two-digit hex separated by spaces, e.g. "01 51 A3".
    ''' </summary>
    Public Function Array_string(D() As Byte, P1 As Integer, P2 As Integer) As String
        Dim SB As New System.Text.StringBuilder
        For I As Integer = P1 To P2
            If I > P1 Then SB.Append(" ")
            SB.Append(HEXss(D(I)))
        Next
        Return SB.ToString()
    End Function

    Public Function Dint(D() As Byte, P As Integer) As Integer
        Return D(P) + D(P + 1) * 256
    End Function

    Public Function DDint(DD(,) As Byte, Z As Integer, P As Integer) As Integer
        Return DD(Z, P) + DD(Z, P + 1) * 256
    End Function

    Public Function D4int(D() As Byte, P As Integer) As Integer
        Return BitConverter.ToInt32(D, P)
    End Function

    Public Function D4intREC(D() As Byte, P As Integer) As Long
        Return BitConverter.ToUInt32(D, P)
    End Function

    Public Function RECLtoINT(P As Integer) As Integer
        Return RECL(P) + RECL(P + 1) * &H100 + RECL(P + 2) * &H10000 + RECL(P + 3) * &H1000000
    End Function

    Public Sub IntToD(D() As Byte, P As Integer, V As Integer)
        D(P) = V And &HFF
        D(P + 1) = (V >> 8) And &HFF
    End Sub

    Public Sub IntToD4(D() As Byte, P As Integer, V As Integer)
        BitConverter.GetBytes(V).CopyTo(D, P)
    End Sub

    ''' <summary>
    ''' ASCII text of bytes P1 to P2, ended by the first 00 or FF.
    ''' </summary>
    Public Function Dstring(D() As Byte, P1 As Integer, P2 As Integer) As String
        Dim S As String = ""
        For I As Integer = P1 To P2
            If D(I) = 0 Or D(I) = 255 Then Exit For
            S &= Chr(D(I))
        Next
        Return S
    End Function

    ''' <summary>
    ''' D(P) kept within Min..Max: a value outside is set to the nearer limit and stored back.
    ''' </summary>
    Public Function DCheck(D() As Byte, P As Integer, Min As Integer, Max As Integer) As Integer
        If D(P) < Min Then D(P) = Min
        If D(P) > Max Then D(P) = Max
        Return D(P)
    End Function

    ''' <summary>
    ''' D(P) kept within Min..Max: a value outside is replaced by DF and stored back.
    ''' </summary>
    Public Function DCheck(D() As Byte, P As Integer, Min As Integer, Max As Integer, DF As Integer) As Integer
        If D(P) < Min Or D(P) > Max Then D(P) = DF
        Return D(P)
    End Function

    Public Function Dchecked(D() As Byte, P As Integer, Mask As Byte) As Boolean
        Return (D(P) And Mask) <> 0
    End Function

    Public Function VBL(ByVal B As Byte) As Boolean
        Return B <> 0
    End Function

    ''' <summary>
    ''' Clears an index list and its used flags before a table is loaded.
    ''' </summary>
    Public Sub EindexClear(EP() As Integer, EZ() As Integer, N As Integer)
        Array.Clear(EP, 0, Math.Min(N, EP.Length))
        Array.Clear(EZ, 0, EZ.Length)
    End Sub

    ''' <summary>
    ''' The firmware date held as BCD in bytes 44..47, e.g. 20 26 04 20 gives "2026-04-20".
    ''' </summary>
    Public Function MCUDatess(D() As Byte) As String
        Return HEXss(D(44)) & HEXss(D(45)) & "-" & HEXss(D(46)) & "-" & HEXss(D(47))
    End Function

    ''' <summary>
    ''' Debug log: while BL is set the line goes to RunMess.dat, with the time since T0 when
    ''' T0 is given.
    ''' </summary>
    Public Sub DSTFF(BL As Boolean, BLrun As Boolean, S As String, T0 As Integer)
        If Not BL Then Exit Sub
        If T0 <> 0 Then S &= "  [" & CStr(My.Computer.Clock.TickCount - T0) & " ms]"
        Try
            IO.File.AppendAllText(Application.StartupPath & "/RunMess.dat", S & vbCrLf)
        Catch ex As Exception
        End Try
    End Sub

    Public Sub DSTFS(BL As Boolean, BLrun As Boolean, S As String, T0 As Integer)
        DSTFF(BL, BLrun, S, T0)
    End Sub
End Module
