Imports System.Linq

''' <summary>
''' Opens settings pages of the main window from their tree nodes and checks how each page reads,
''' corrects and writes the shared byte arrays and the contact and message tables. Values are
''' planted in those globals before PageOpen, so each test sees what the page does with them on
''' load. A change made on one page is checked on another page reopened afterwards.
''' </summary>
Public Class PageTests
    ''' <summary>
    ''' Finds a node by key at any depth; Find returns an empty array when none matches, so a wrong
    ''' key fails here with an index error.
    ''' </summary>
    Private Shared Function Node(Name As String) As TreeNode
        Return UI.Forms.AF.TreeView1.Nodes.Find(Name, True)(0)
    End Function

    <Fact>
    Public Sub GeneralSettingsShowsAndCorrectsItsDataBlocks()
        UI.Run(Sub()
                   UI.Start("[Run]", "Model= R8", "Language = English", "Comport =")
                   ' With everything else zero, the password bytes after "1234" stay zero, which
                   ' is why the box shows the text padded to eight characters.
                   Array.Clear(WW02, 0, WW02.Length)
                   WW02(84) = 12
                   WW02(94) = &H52
                   WW02(24) = 2
                   Text.Encoding.ASCII.GetBytes("1234").CopyTo(WW02, 44)
                   WW05(786) = 0
                   WW0A(19) = 250
                   WW0A(21) = 37
                   UI.Forms.AF.PageOpen(Node("NodeGeneralSettings"))
                   With UI.Forms.AF2A
                       Assert.True(.Visible)
                       ' Out-of-range values are rewritten on load: 0 becomes 59, 250 becomes 240
                       ' and 37 becomes 35, and the controls show the corrected values.
                       Assert.Equal({59, 240, 35}, {WW05(786), WW0A(19), WW0A(21)})
                       Assert.Equal(59, .UP单独工作预警时间.Value)
                       Assert.Equal(240, .UP倒放预警时间.Value)
                       Assert.Equal(5, .CB倒放启动角度.SelectedIndex)
                       Assert.Equal(9, .CB静噪电平级别.SelectedIndex)
                       ' WW02(84) was 12 and is stored back as 9, the list's selected index.
                       Assert.Equal(9, WW02(84))
                       Assert.Equal(2, .CB省电模式.SelectedIndex)
                       Assert.Equal(5, .CB延时时间.SelectedIndex)
                       Assert.True(.CK读写频密码.Checked)
                       Assert.Equal("1234    ", .TT读写密码.Text)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub UncheckingThePasswordClearsIt()
        UI.Run(Sub()
                   UI.Start("[Run]", "Model= R8", "Language = English", "Comport =")
                   WW02(24) = 2
                   Text.Encoding.ASCII.GetBytes("1234").CopyTo(WW02, 44)
                   UI.Forms.AF.PageOpen(Node("NodeGeneralSettings"))
                   UI.Forms.AF2A.CK读写频密码.Checked = False
                   ' Unchecking turns byte 24 from 2 into 248 and zeroes the eight password bytes
                   ' from offset 44.
                   Assert.Equal(248, WW02(24))
                   Assert.All(WW02.Skip(44).Take(8), Sub(B) Assert.Equal(0, B))
                   Assert.False(UI.Forms.AF2A.TT读写密码.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub WorkAloneSwitchSetsItsBitAndTheButtonPageFollows()
        UI.Run(Sub()
                   UI.Start("[Run]", "Model= R8", "Language = English", "Comport =")
                   WW05(784) = 0
                   UI.Forms.AF.PageOpen(Node("NodeGeneralSettings"))
                   With UI.Forms.AF2A
                       Assert.False(.UP单独工作响应时间.Enabled)
                       .CK单独工作.Checked = True
                       Assert.Equal(1, WW05(784) And 1)
                       Assert.True(.UP单独工作响应时间.Enabled)
                   End With
                   ' With the switch on, SK1's short-press list offers the LS(1, 664) entry and
                   ' shows it for the value &H40.
                   WW02(JP2SK1S) = &H40
                   UI.Forms.AF.PageOpen(Node("NodeButton"))
                   Assert.Contains(LS(1, 664), UI.Forms.AF3.CB短按SK1.Items.Cast(Of String)())
                   Assert.Equal(LS(1, 664), UI.Forms.AF3.CB短按SK1.Text)

                   UI.Forms.AF.PageOpen(Node("NodeGeneralSettings"))
                   ' Turning the switch off clears bit 0 of WW05(784) and also resets SK1's short
                   ' press from &H40 to 0, so the button page no longer offers LS(1, 664).
                   UI.Forms.AF2A.CK单独工作.Checked = False
                   Assert.Equal(0, WW05(784) And 1)
                   Assert.Equal(0, WW02(JP2SK1S))
                   Assert.False(UI.Forms.AF2A.UP单独工作预警时间.Enabled)
                   UI.Forms.AF.PageOpen(Node("NodeButton"))
                   Assert.DoesNotContain(LS(1, 664), UI.Forms.AF3.CB短按SK1.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Public Sub ButtonPagePairsHoldKeysAndListsOneTouchRows()
        UI.Run(Sub()
                   UI.Start("[Run]", "Model= R8", "Language = English", "Comport =")
                   ' SK1's long press is rewritten from 0 to &HC when its short press is &HD, and
                   ' SK2's long &H99 is replaced by list entry 2, BSK2L(2).
                   WW02(JP2SK1S) = &HD
                   WW02(JP2SK1L) = 0
                   WW02(JP2SK2S) = 0
                   WW02(JP2SK2L) = &H99
                   E4num = 2 : E4P(0) = 1 : E4P(1) = 2 : E4TY(1) = 0 : E4TY(2) = 2
                   E4Namebuf(1) = "Alice" : E4Namebuf(2) = "Group"
                   EMLnum = 1 : EMLP(0) = 0 : EMLNamebuf(0) = "Hello"
                   Array.Clear(WWKL, 0, WWKL.Length)
                   ' The one-touch rows come from WWKL from offset 16; the 9 at offset 21 is
                   ' rewritten to 1 when the page loads.
                   WWKL(16) = 1 : WWKL(17) = 1 : WWKL(18) = 1 : WWKL(19) = 1
                   WWKL(20) = 1 : WWKL(21) = 9 : WWKL(22) = 3 : WWKL(23) = 0
                   UI.Forms.AF.PageOpen(Node("NodeButton"))
                   Assert.Equal(&HC, WW02(JP2SK1L))
                   Assert.Equal(2, UI.Forms.AF3.CB长按SK2.SelectedIndex)
                   Assert.Equal(BSK2L(2), WW02(JP2SK2L))
                   Assert.Equal(LS(1, 612), UI.Forms.AF3.CB长按SK1.Text)
                   With UI.Forms.AF3.DGV
                       Assert.Equal({"1", LS(1, 165), "Alice", LS(1, 168), "Hello"}, .Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(C) CStr(C.Value)))
                       Assert.Equal({"2", LS(1, 165), "Alice", LS(1, 408), ""}, .Rows(1).Cells.Cast(Of DataGridViewCell).Select(Function(C) CStr(C.Value)))
                       Assert.Equal(LS(1, 600), .Rows(2).Cells(1).Value)
                   End With
                   Assert.Equal(1, WWKL(21))
               End Sub)
    End Sub

    <Fact>
    Public Sub MessagePageListsMessagesInEmlpOrder()
        UI.Run(Sub()
                   UI.Start("[Run]", "Model= R8", "Language = English", "Comport =")
                   EMLnum = 2 : EMLP(0) = 1 : EMLP(1) = 0
                   EMLNamebuf(0) = "A" : EMLNamebuf(1) = "B"
                   UI.Forms.AF.PageOpen(Node("NodeMessage"))
                   ' Rows follow EMLP, so EMLP(0) = 1 puts message B first.
                   Assert.Equal({"B", "A"}, UI.Forms.AFML.DGV.Rows.Cast(Of DataGridViewRow).Select(Function(R) CStr(R.Cells(1).Value)))
                   Assert.True(UI.Forms.AFML.BNdel.Enabled)
                   EMLnum = 1
                   UI.Forms.AF.PageOpen(Node("NodeMessage"))
                   ' Delete is enabled with two messages and disabled with one.
                   Assert.False(UI.Forms.AFML.BNdel.Enabled)

                   UI.Forms.AF.Close4ToolStripMenuItem.PerformClick()
                   Assert.DoesNotContain(UI.Forms.AF.MdiChildren, Function(F) F.Visible)
               End Sub)
    End Sub
End Class
