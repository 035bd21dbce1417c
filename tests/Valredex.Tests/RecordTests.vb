Imports System.Linq

''' <summary>
''' Opens a file of the three sample recordings on the record page and checks the list it shows. The
''' tests cover each row's columns, the order by date, the sort filters, saving the filtered list
''' and deleting all. Rows reads every cell as a string so whole rows can be compared. OpenThree
''' answers message boxes through UI.OpenRecordPage before RecOpen, so any message shown lands in
''' UI.Told.
''' </summary>
Public Class RecordTests
    Private Shared Function Rows() As String()()
        Return UI.Forms.AFREC.DGV.Rows.Cast(Of DataGridViewRow).Select(Function(R) R.Cells.Cast(Of DataGridViewCell).Select(Function(C) CStr(C.Value)).ToArray()).ToArray()
    End Function

    Private Shared Sub OpenThree()
        UI.OpenRecordPage()
        UI.Forms.AFREC.RecOpen(RecFile.TempFile("three.rec", RecFile.ThreeRecordings()))
    End Sub

    <Fact>
    Public Sub OpenListsEveryRecordingInDateOrderAndLogs()
        UI.Run(Sub()
                   ' Deleting the log first means its presence afterwards shows that opening wrote
                   ' it.
                   Dim Log = Application.StartupPath & "/RunMess.dat"
                   IO.File.Delete(Log)
                   OpenThree()
                   Dim R = Rows()
                   Assert.Equal(3, R.Length)
                   ' Two recordings share one second; the one first in the file keeps the plain
                   ' stamp, the other gets " 01", and the later one comes last.
                   Assert.Equal({"1", "2026-03-07 090502 0000", "Alpha", "1001", "2001", LS(1, 729), LS(1, 118), "700", "0", "0", "2.25"}, R(0))
                   ' Tx/Rx value 9 shows as LS(1, 729) and 1 as LS(1, 730); call types 1, 2 and 0
                   ' show as LS(1, 118), LS(1, 119) and LS(1, 117).
                   Assert.Equal({"2026-03-07 090502 0000 01", "Bravo", "1001", "2002", LS(1, 730), LS(1, 119)}, R(1).Skip(1).Take(6))
                   Assert.Equal({"2026-03-08 100000 0000", "Bravo", "1002", "2001", LS(1, 730), LS(1, 117)}, R(2).Skip(1).Take(6))
                   Assert.True(IO.File.Exists(Log) AndAlso New IO.FileInfo(Log).Length > 0)
                   ' More than one record takes the default sort settings again.
                   UI.Forms.AFREC.CKTX.Checked = False
                   UI.Forms.AFREC.RecFind()
                   Assert.True(UI.Forms.AFREC.CKTX.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachSortListNarrowsTheRowsAndAllBringsThemBack()
        UI.Run(Sub()
                   OpenThree()
                   With UI.Forms.AFREC
                       .CKALL.Checked = False
                       Assert.True(.PanelSort.Enabled)
                       ' Resets the sort lists through RECSortEnable and sets the channel, source
                       ' and destination lists to index 0. It then picks one index on one list,
                       ' applies the filter and returns the stamp column.
                       Dim Only = Function(CB As ComboBox, Index As Integer) As String()
                                      RECSortEnable()
                                      .CBSortCH.SelectedIndex = 0 : .CBSRCID.SelectedIndex = 0 : .CBDestID.SelectedIndex = 0
                                      CB.SelectedIndex = Index
                                      .BNsortALL.PerformClick()
                                      Return Rows().Select(Function(X) X(1)).ToArray()
                                  End Function
                       Assert.Equal({"2026-03-07 090502 0000"}, Only(.CBSortCH, 1))
                       Assert.Equal({"2026-03-08 100000 0000"}, Only(.CBSRCID, 2))
                       Assert.Equal({"2026-03-07 090502 0000 01"}, Only(.CBDestID, 2))
                       ' Index 1 of CBFlags keeps the one recording with Tx/Rx value 9; index 2
                       ' keeps the two with value 1.
                       Assert.Equal({"2026-03-07 090502 0000"}, Only(.CBFlags, 1))
                       Assert.Equal(2, Only(.CBFlags, 2).Length)
                       Assert.Equal({"2026-03-07 090502 0000 01"}, Only(.CB呼叫类型, 3))
                       ' The date lists act as bounds: start index 1 drops the first stamp, and
                       ' stop index 0 keeps only it.
                       Assert.Equal({"2026-03-07 090502 0000 01", "2026-03-08 100000 0000"}, Only(.CBDateStart, 1))
                       Assert.Equal({"2026-03-07 090502 0000"}, Only(.CBDateStop, 0))
                       ' A choice that matches no record empties the list; ALL still answers.
                       .CBDestID.SelectedIndex = 2
                       .BNsortALL.PerformClick()
                       Assert.Empty(Rows())
                       .CKALL.Checked = True
                       Assert.Equal(3, Rows().Length)
                       Assert.False(.PanelSort.Enabled)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedListOpensAgainAsTheSameRows()
        UI.Run(Sub()
                   OpenThree()
                   With UI.Forms.AFREC
                       .CKALL.Checked = False
                       .CBSRCID.SelectedIndex = 1
                       .BNsortALL.PerformClick()
                       Dim Shown = Rows()
                       Assert.Equal(2, Shown.Length)
                       Dim F = IO.Path.Combine(IO.Path.GetTempPath(), "src1001.rec")
                       ' A directory path is refused with False; a file path is written and
                       ' returns True.
                       Assert.False(SaveSortListToFile(IO.Path.GetTempPath()))
                       Assert.True(SaveSortListToFile(F))
                       .RecOpen(F)
                       Assert.Equal(Shown, Rows())
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteAllEmptiesTheListAndAHeaderWithoutDataIsNoRecord()
        UI.Run(Sub()
                   OpenThree()
                   With UI.Forms.AFREC
                       .BNDelAll.PerformClick()
                       Assert.Empty(Rows())
                       Assert.Equal(0, RECnn)
                       Assert.False(.BNSaveFile.Enabled)
                       Assert.Equal({LS(1, 746)}, UI.Told)
                       UI.Told.Clear()
                       ' A header announcing zero audio bytes has no blocks after it and gives
                       ' message LS(1, 745) instead of a row.
                       .RecOpen(RecFile.TempFile("header.rec", RecFile.Record(#2026-03-07#, "Alpha", 1, 2, 9, 1, 0)))
                       Assert.Equal({LS(1, 745)}, UI.Told)
                       Assert.Empty(Rows())
                   End With
               End Sub)
    End Sub
End Class
