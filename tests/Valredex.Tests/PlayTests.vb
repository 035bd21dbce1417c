Imports System.Linq

''' <summary>
''' Plays recordings from the record page and checks the PCM file each play writes, the controls
''' during and after playback, and the logged error when that file cannot be written. OpenTwo builds
''' a two-recording file and opens it. PlayRow selects a row and presses play. StopAndWait presses
''' stop and waits for the shared Player to be released. A row's PCM path is read from REClist(16,
''' RSortSP(row)).
''' </summary>
Public Class PlayTests
    Private Shared Sub OpenTwo(First As Byte(), Second As Byte())
        UI.OpenRecordPage()
        UI.Forms.AFREC.RecOpen(RecFile.TempFile("two.rec", First.Concat(Second).ToArray()))
    End Sub

    Private Shared Sub OpenTwo()
        ' The second recording uses seed 77, so its audio bytes, and the PCM decoded from them,
        ' differ from the first's.
        OpenTwo(RecFile.Record(#2026-05-01 08:00:00#, "Alpha", 7, 8, 9, 1, 700),
                RecFile.Record(#2026-05-02 08:00:00#, "Bravo", 7, 9, 1, 1, 420, 77))
    End Sub

    Private Shared Sub StopAndWait()
        UI.Forms.AFREC.BNsortStop.PerformClick()
        ' Up to 100 rounds of 10 ms pump this UI thread's message queue, so events the form
        ' handles there can run while the test waits for Player to clear.
        For I As Integer = 1 To 100
            If Player Is Nothing Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
        Assert.Null(Player)
    End Sub

    Private Shared Sub PlayRow(Row As Integer)
        With UI.Forms.AFREC
            .DGV.CurrentCell = .DGV(0, Row)
            .BNSortPlay.PerformClick()
        End With
    End Sub

    <Fact>
    Public Sub PlayDecodesTheRowIntoItsPcmFileAndPlaysToTheEnd()
        UI.Run(Sub()
                   OpenTwo()
                   PlayRow(1)
                   StopAndWait()
                   Dim Second = IO.File.ReadAllBytes(REClist(16, RSortSP(1)))
                   ' Each 7-byte frame decodes to 320 PCM bytes: 420 bytes give 60 frames, so
                   ' 19200 bytes.
                   Assert.Equal((420 \ 7) * 320, Second.Length)

                   PlayRow(0)
                   Dim First = IO.File.ReadAllBytes(REClist(16, RSortSP(0)))
                   Assert.Equal((700 \ 7) * 320, First.Length)
                   Assert.NotEqual(First.Take(320), Second.Take(320))
                   With UI.Forms.AFREC
                       Assert.Equal("1", .LBNo.Text)
                       ' The progress bar's maximum is 2000 for the first row's 100 frames, and
                       ' the bar reaches it when play ends by itself.
                       Assert.Equal(2000, .TBPG.Maximum)
                       Assert.False(.BNSortPlay.Enabled)
                       .TBVolumn.Value = 20
                       Assert.Equal(0.2F, Player.Volume, 2)
                       Dim T0 = Now
                       ' Waits up to ten seconds for playback to end on its own; the play button
                       ' coming back on marks the end.
                       Do Until .BNSortPlay.Enabled OrElse (Now - T0).TotalSeconds > 10
                           Application.DoEvents()
                           Threading.Thread.Sleep(20)
                       Loop
                       Assert.True(.BNSortPlay.Enabled)
                       Assert.InRange((Now - T0).TotalSeconds, 1, 10)
                       Assert.False(.BNsortStop.Enabled)
                       Assert.Equal(2000, .TBPG.Value)
                       Assert.Null(Player)

                       ' The row that played to the end plays again from a rewritten file.
                       PlayRow(0)
                       Assert.Equal(First, IO.File.ReadAllBytes(REClist(16, RSortSP(0))))
                       Assert.NotNull(Player)
                       Assert.False(.BNSortPlay.Enabled)
                       StopAndWait()
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub EveryFrameDecodesFromTheRecordingsOwnAudioBytes()
        UI.Run(Sub()
                   ' 1000 bytes end in a 300-byte block; 140 bytes are a last block alone.
                   OpenTwo(RecFile.Record(#2026-05-01 08:00:00#, "Alpha", 7, 8, 9, 1, 1000),
                           RecFile.Record(#2026-05-02 08:00:00#, "Bravo", 7, 9, 1, 1, 140, 77))
                   ' Alpha's 1000 bytes are 142 whole frames with six bytes left over; Bravo's 140
                   ' bytes are 20 frames.
                   For Each R In {(Row:=0, Bytes:=1000, Seed:=1), (Row:=1, Bytes:=140, Seed:=77)}
                       PlayRow(R.Row)
                       StopAndWait()
                       Dim Pcm As New List(Of Byte)
                       Using D As New MBEDecoder()
                           For F As Integer = 0 To R.Bytes \ 7 - 1
                               ' The expected audio is rebuilt from RecFile's formula with K
                               ' counting across blocks, so a match shows the block framing bytes
                               ' were left out.
                               Dim Samples = D.DecodeFrame(Enumerable.Range(F * 7, 7).
                                   Select(Function(K) CByte((K * 7 + R.Seed) And &HFF)).ToArray())
                               Dim B(319) As Byte
                               Buffer.BlockCopy(Samples, 0, B, 0, 320)
                               Pcm.AddRange(B)
                           Next
                       End Using
                       Assert.Equal(Pcm.ToArray(), IO.File.ReadAllBytes(REClist(16, RSortSP(R.Row))))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub AFailedDecodeIsLoggedAndNothingPlays()
        UI.Run(Sub()
                   OpenTwo()
                   ' A directory where the PCM file should be makes the decode's write fail.
                   Dim F = REClist(16, RSortSP(0))
                   IO.File.Delete(F)
                   IO.Directory.CreateDirectory(F)
                   Try
                       PlayRow(0)
                       Assert.Null(Player)
                       Assert.True(UI.Forms.AFREC.BNSortPlay.Enabled)
                       Assert.Contains("Error:解压缩错误! [1]", UI.Forms.AFREC.ListREC.Items.Cast(Of String))
                   Finally
                       IO.Directory.Delete(F)
                   End Try
               End Sub)
    End Sub
End Class
