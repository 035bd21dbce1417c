Imports System.Linq

''' <summary>
''' Exercises the record page's download over a serial line and its failure path. The first test
''' links two pseudo-terminals with socat and plays the radio on a background thread. That thread
''' reads the program's request and answers with three recordings. The test then checks the request,
''' the raw buffer, the listed rows and that the port ends up closed. The second test opens a port
''' name that cannot be opened and expects exactly one message.
''' </summary>
Public Class DownloadTests
    <Fact>
    Public Sub DownloadListsTheRecordingsTheRadioSends()
        UI.Run(Sub()
                   Dim Here = Environment.CurrentDirectory
                   ' Stale links from an earlier run are removed, so the wait below only ends once
                   ' this socat instance has made its own.
                   IO.File.Delete(Here & "/COM7")
                   IO.File.Delete(Here & "/radio")
                   Dim Line = Process.Start("socat", "pty,raw,echo=0,link=" & Here & "/COM7 pty,raw,echo=0,link=" & Here & "/radio")
                   Try
                       Do Until IO.File.Exists(Here & "/COM7") AndAlso IO.File.Exists(Here & "/radio")
                           Threading.Thread.Sleep(20)
                       Loop
                       Dim Recordings = RecFile.ThreeRecordings()
                       Dim Frame(7) As Byte
                       Dim Radio As New Threading.Thread(Sub()
                                                             ' A one-byte buffer keeps the radio side from
                                                             ' reading ahead of the eight request bytes.
                                                             Using S As New IO.FileStream(Here & "/radio", IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite, 1)
                                                                 For I As Integer = 0 To 7
                                                                     Frame(I) = S.ReadByte()
                                                                 Next
                                                                 S.Write(Recordings, 0, Recordings.Length)
                                                                 S.Flush()
                                                                 ' The pause keeps the radio end open while the
                                                                 ' program reads the reply.
                                                                 Threading.Thread.Sleep(1500)
                                                             End Using
                                                         End Sub)
                       Radio.Start()
                       UI.OpenRecordPage("COM7")
                       Assert.Equal("COM7", UI.Forms.AFREC.CBcomlist.Items(0))
                       UI.Forms.AFREC.Button1.PerformClick()
                       ' Join must come before the asserts because Frame is filled on the radio
                       ' thread.
                       Radio.Join()
                       Assert.Equal({1, &H51, 3, 0, 0, 0, 0, 4}, Frame.Select(Function(B) CInt(B)))
                       Assert.Equal(Recordings, RECC.Take(RECnn))
                       Assert.Equal(3, UI.Forms.AFREC.DGV.Rows.Count)
                       Assert.Equal("2.25", UI.Forms.AFREC.DGV(10, 0).Value)
                       Assert.False(UI.Forms.AF.SerialPort1.IsOpen)
                   Finally
                       Line.Kill()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub APortThatCannotBeOpenedSaysTheDownloadFailed()
        UI.Run(Sub()
                   UI.OpenRecordPage("COM99")
                   UI.Forms.AFREC.Button1.PerformClick()
                   Assert.Equal({LS(1, 741)}, UI.Told)
               End Sub)
    End Sub
End Class
