''' <summary>
''' Builds recordings in the radio's format: a 72-byte header, then audio blocks of 350 bytes
''' (360 with their frame) and a last block of the remainder.
''' </summary>
Module RecFile
    Public Function Record(Stamp As Date, ChannelAlias As String, Src As Integer, Dest As Integer, TxRx As Integer, CallType As Integer, AudioBytes As Integer, Optional Seed As Byte = 1) As Byte()
        Dim H(71) As Byte
        H(0) = 1 : H(1) = &H51 : H(2) = &HA3 : H(3) = &H40
        BitConverter.GetBytes(Src).CopyTo(H, 9)
        BitConverter.GetBytes(Dest).CopyTo(H, 13)
        BitConverter.GetBytes(AudioBytes).CopyTo(H, 21)
        H(25) = Stamp.Year - 2000 : H(26) = Stamp.Month : H(27) = Stamp.Day
        H(28) = Stamp.Hour : H(29) = Stamp.Minute : H(30) = Stamp.Second
        Text.Encoding.Unicode.GetBytes(ChannelAlias).CopyTo(H, 33)
        H(65) = TxRx
        H(67) = CallType
        H(71) = 4
        Dim R As New List(Of Byte)(H)
        Dim Left As Integer = AudioBytes
        Dim K As Integer = 0
        Do While Left > 0
            Dim N As Integer = Math.Min(350, Left)
            R.AddRange({1, &H52, &HA3})
            R.AddRange(BitConverter.GetBytes(N + 2))
            For I As Integer = 1 To N
                R.Add(CByte((K * 7 + Seed) And &HFF))
                K += 1
            Next
            R.AddRange({0, 0, 4})
            Left -= N
        Loop
        Return R.ToArray()
    End Function

    ''' <summary>
    ''' Three recordings: two channels, two source IDs, Tx and Rx, the last two in one second.
    ''' </summary>
    Public Function ThreeRecordings() As Byte()
        Dim R As New List(Of Byte)
        R.AddRange(Record(#2026-03-07 09:05:02#, "Alpha", 1001, 2001, 9, 1, 700))
        R.AddRange(Record(#2026-03-08 10:00:00#, "Bravo", 1002, 2001, 1, 0, 420, 3))
        R.AddRange(Record(#2026-03-07 09:05:02#, "Bravo", 1001, 2002, 1, 2, 100, 5))
        Return R.ToArray()
    End Function

    Public Function TempFile(Name As String, Bytes As Byte()) As String
        Dim F = IO.Path.Combine(IO.Path.GetTempPath(), Name)
        IO.File.WriteAllBytes(F, Bytes)
        Return F
    End Function
End Module
