''' <summary>
''' Stand-in for the radio on its cable, which this machine lacks. It opens the far end of a serial
''' line made by socat (a file, "radio" unless named) and answers each download frame it reads,
''' 01 51 03 .. 04, with the recordings of the .rec file named on its command line.
''' Usage: mono Radio.exe RECORDINGS.rec [LINE]
''' </summary>
Module Radio
    Sub Main(Args() As String)
        Dim Recordings() As Byte = IO.File.ReadAllBytes(Args(0))
        Dim Line As String = If(Args.Length > 1, Args(1), "radio")
        Dim Last(7) As Byte
        Using S As New IO.FileStream(Line, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite, 1)
            Do
                Dim B As Integer = S.ReadByte()
                If B < 0 Then Exit Do
                Array.Copy(Last, 1, Last, 0, 7)
                Last(7) = CByte(B)
                If Last(0) = 1 AndAlso Last(1) = &H51 AndAlso Last(2) = 3 AndAlso Last(7) = 4 Then
                    Console.WriteLine("download frame: sending " & Recordings.Length & " bytes")
                    S.Write(Recordings, 0, Recordings.Length)
                    S.Flush()
                    Array.Clear(Last, 0, 8)
                End If
            Loop
        End Using
    End Sub
End Module
