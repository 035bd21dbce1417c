Public Class AFREC

    Private Sub BNopenfile_Click(sender As Object, e As EventArgs) Handles BNopenfile.Click
        If OFD.ShowDialog() = DialogResult.OK Then RecOpen(OFD.FileName)
    End Sub

    ''' <summary>
    ''' Loads a recordings file into RECC and lists its records.
    ''' </summary>
    Public Sub RecOpen(F As String)
        Dim D() As Byte = IO.File.ReadAllBytes(F)
        D.CopyTo(RECC, 0)
        RECnn = D.Length
        RecFind()
    End Sub

    ''' <summary>
    ''' Finds the records of the RECnn bytes in RECC and lists them.
    ''' </summary>
    Public Sub RecFind()
        FileToRECJJ(False)
        RecShow(LN录音条数RR)
    End Sub

    ''' <summary>
    ''' Builds the list, the sort lists and the grid of the N records found; no record is told in
    ''' the program's message box.
    ''' </summary>
    Public Sub RecShow(N As Integer)
        If N > 0 Then
            RECCtoOBJinit(N)
            BNSortPlay.Enabled = True
        Else
            FormMsgBox(LangStr(724), 601, LangStr(745))
        End If
    End Sub

    ''' <summary>
    ''' The machine's serial ports, with Setting.ini's Comport first.
    ''' </summary>
    Public Sub ComListInit()
        Dim N As Integer = If(ComportINI = "", 0, 1)
        For Each S As String In IO.Ports.SerialPort.GetPortNames()
            If S <> ComportINI AndAlso N <= UBound(Com可用清单) Then
                Com可用清单(N) = S
                N += 1
            End If
        Next
        CBcomlist.Items.Clear()
        For I As Integer = 0 To N - 1
            CBcomlist.Items.Add(Com可用清单(I))
        Next
        If N > 0 Then CBcomlist.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Downloads the radio's recordings over the chosen port and lists them.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim OK As Boolean
        Try
            AF.SerialPort1.PortName = CBcomlist.Text
            AF.SerialPort1.Open()
        Catch ex As Exception
            FormMsgBox(LangStr(724), 601, LangStr(741))
            Exit Sub
        End Try
        AFRECpg.Show()
        OK = SendRECData22({1, &H51, 3, 0, 0, 0, 0, 4}, 0, 0, 1, "", LangStr(733), BLLog)
        AF.SerialPort1.Close()
        AFRECpg.Hide()
        If OK Then
            RecShow(RECJJn)
        Else
            FormMsgBox(LangStr(724), 601, LangStr(741))
        End If
    End Sub

    ''' <summary>
    ''' ALL shows every record; unticked, the sort panel picks them.
    ''' </summary>
    Private Sub CKALL_CheckedChanged(sender As Object, e As EventArgs) Handles CKALL.CheckedChanged
        If Forminit Then Exit Sub
        PanelSort.Enabled = Not CKALL.Checked
        BNsortALL.Enabled = Not CKALL.Checked
        If CKALL.Checked Then
            RSortSP.Clear()
            RSortSP.AddRange(RSortDP)
            DGVSort_init(RSortSP.Count)
        Else
            RECSortEnable()
        End If
    End Sub

    ''' <summary>
    ''' Shows the records between the start and end dates that match each chosen list; index 0 of
    ''' a list is all.
    ''' </summary>
    Private Sub BNsortALL_Click(sender As Object, e As EventArgs) Handles BNsortALL.Click
        RSortSP.Clear()
        For J As Integer = CBDateStart.SelectedIndex To CBDateStop.SelectedIndex
            Dim I As Integer = RSortDP(J)
            If CBSortCH.SelectedIndex > 0 AndAlso REClist(7, I) <> RSortCH(CBSortCH.SelectedIndex - 1) Then Continue For
            If CBSRCID.SelectedIndex > 0 AndAlso REClist(2, I) <> RSortSrcID(CBSRCID.SelectedIndex - 1) Then Continue For
            If CBDestID.SelectedIndex > 0 AndAlso REClist(3, I) <> RSortDestID(CBDestID.SelectedIndex - 1) Then Continue For
            If CBFlags.SelectedIndex > 0 AndAlso REClist(8, I) <> {"", "9", "1"}(CBFlags.SelectedIndex) Then Continue For
            If CB呼叫类型.SelectedIndex > 0 AndAlso REClist(9, I) <> CStr(CB呼叫类型.SelectedIndex - 1) Then Continue For
            RSortSP.Add(I)
        Next
        DGVSort_init(RSortSP.Count)
    End Sub

    Private Sub BNSaveFile_Click(sender As Object, e As EventArgs) Handles BNSaveFile.Click
        If SFD.ShowDialog() = DialogResult.OK Then SaveSortListToFile(SFD.FileName)
    End Sub

    Private Sub BNDelAll_Click(sender As Object, e As EventArgs) Handles BNDelAll.Click
        RECnn = 0
        LN录音条数RR = 0
        Array.Clear(RCJJ, 0, RCJJ.Length)
        Array.Clear(REClist, 0, REClist.Length)
        RECListDP.Clear()
        RSortDate.Clear()
        RSortCH.Clear()
        RSortSrcID.Clear()
        RSortDestID.Clear()
        RSortDP.Clear()
        RSortSP.Clear()
        DGV.Rows.Clear()
        BNSortPlay.Enabled = False
        BNPlay.Enabled = False
        BNSaveFile.Enabled = False
        BNDelAll.Enabled = False
        FormMsgBox(LangStr(724), 601, LangStr(746))
    End Sub

    Private Sub CKLog_CheckedChanged(sender As Object, e As EventArgs) Handles CKLog.CheckedChanged
        BLListRECsave = CKLog.Checked
        BLLog = CKLog.Checked
    End Sub
    ''' <summary>
    ''' Decodes the selected row's recording into its PCM file and plays it.
    ''' </summary>
    Private Sub BNSortPlay_Click(sender As Object, e As EventArgs) Handles BNSortPlay.Click
        If DGV.CurrentRow Is Nothing Then Exit Sub
        Dim Z As Integer = DGV.CurrentRow.Index
        Dim J As Integer = RSortSP(Z)
        LBNo.Text = CStr(Z + 1)
        IO.Directory.CreateDirectory(Application.StartupPath & "\PCM")
        If DataToFilePCM(Z, J, REClist(16, J)) Then
            WAV_Play(REClist(16, J), 8000, 16, 1)
            AddHandler Player.PlaybackStopped, AddressOf Player_PlaybackStopped
        End If
    End Sub

    Private Sub BNSortPlaystop_Click(sender As Object, e As EventArgs) Handles BNSortPlaystop.Click
        If Player Is Nothing Then Exit Sub
        If Player.PlaybackState = NAudio.Wave.PlaybackState.Playing Then
            Player.Pause()
        Else
            Player.Play()
        End If
    End Sub

    Private Sub BNsortStop_Click(sender As Object, e As EventArgs) Handles BNsortStop.Click
        Player?.Stop()
    End Sub

    Private Sub TBVolumn_ValueChanged(sender As Object, e As EventArgs) Handles TBVolumn.ValueChanged
        CurrentVolume = TBVolumn.Value / TBVolumn.Maximum
        If Player IsNot Nothing Then Player.Volume = CurrentVolume
    End Sub

    ''' <summary>
    ''' The played position in milliseconds, the unit of TBPG.Maximum.
    ''' </summary>
    Private Sub TmrPositionUpdate_Tick(sender As Object, e As EventArgs) Handles TmrPositionUpdate.Tick
        If Player Is Nothing Then Exit Sub
        Dim Ms As Integer = CInt(Math.Min(Player.GetPosition() * 1000 \ PCMStream.WaveFormat.AverageBytesPerSecond, TBPG.Maximum))
        TBPG.Value = Ms
        lblCurrentTime.Text = TimeSpan.FromMilliseconds(Ms).ToString("mm\:ss\.ff")
    End Sub
End Class
