Imports System.Linq

Public Class PlayTests
    Private Shared Sub OpenTwo()
        UI.Start("[Run]", "Model= R8", "Language = English", "Comport =")
        UI.Forms.AF.PageOpen(UI.Forms.AF.TreeView1.Nodes.Find("NodeRecord", True)(0))
        Dim R As New List(Of Byte)(RecFile.Record(#2026-05-01 08:00:00#, "Alpha", 7, 8, 9, 1, 700))
        R.AddRange(RecFile.Record(#2026-05-02 08:00:00#, "Bravo", 7, 9, 1, 1, 420, 77))
        UI.Forms.AFREC.RecOpen(RecFile.TempFile("two.rec", R.ToArray()))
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
                   UI.Forms.AFREC.BNsortStop.PerformClick()
                   For I As Integer = 1 To 100
                       If Player Is Nothing Then Exit For
                       Application.DoEvents()
                       Threading.Thread.Sleep(10)
                   Next
                   Assert.Null(Player)
                   Dim Second = IO.File.ReadAllBytes(REClist(16, RSortSP(1)))
                   Assert.Equal((420 \ 7) * 320, Second.Length)

                   PlayRow(0)
                   Dim First = IO.File.ReadAllBytes(REClist(16, RSortSP(0)))
                   Assert.Equal((700 \ 7) * 320, First.Length)
                   Assert.NotEqual(First.Take(320), Second.Take(320))
                   With UI.Forms.AFREC
                       Assert.Equal("1", .LBNo.Text)
                       Assert.Equal(2000, .TBPG.Maximum)
                       Assert.False(.BNSortPlay.Enabled)
                       .TBVolumn.Value = 20
                       Assert.Equal(0.2F, Player.Volume, 2)
                       Dim T0 = Now
                       Do Until .BNSortPlay.Enabled OrElse (Now - T0).TotalSeconds > 10
                           Application.DoEvents()
                           Threading.Thread.Sleep(20)
                       Loop
                       Assert.True(.BNSortPlay.Enabled)
                       Assert.InRange((Now - T0).TotalSeconds, 1, 10)
                       Assert.False(.BNsortStop.Enabled)
                       Assert.Equal(2000, .TBPG.Value)
                       Assert.Null(Player)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub AFailedDecodeIsLoggedAndNothingPlays()
        UI.Run(Sub()
                   OpenTwo()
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
