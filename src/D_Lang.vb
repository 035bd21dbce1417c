''' <summary>
''' Relabels the program's forms in the current language by looking up strings in LS through
''' LangStr, keyed by the global LangCode and a numeric text index. AF_Lang relabels the main form,
''' its tree, the about box and the recording form, then calls Lang_REC to redo the recording grid;
''' each other *_Lang routine handles one form. Some routines also rewrite cells of grids that are
''' already filled, reading the underlying records (REClist, CH, WWKL, E4TY) through row-to-record
''' index arrays to pick each cell's text. While doing so they raise the shared Forminit flag, and
''' AF数字信道_Lang returns at once whenever that flag is set. List entries are mostly replaced only
''' when the list has the expected count, and a placeholder is relabelled only while it still holds
''' a none text.
''' </summary>
Module D_Lang
    ''' <summary>
    ''' Every lookup in this module goes through this helper, so the global LangCode picks the
    ''' language and p picks the text; the same index gives the matching text in each language.
    ''' </summary>
    Public Function LangStr(p As Integer) As String
        Return LS(LangCode, p)
    End Function


    ''' <summary>
    ''' Main relabelling pass. The tree and grid texts depend on the tree's node layout and on the
    ''' current ModelType, so it must run after the main form and tree have been built.
    ''' </summary>
    Public Sub AF_Lang()
        With AF
            LangNone = LangStr(600)
            Lang当前信道 = LangStr(361)
            ' Entry 0 of CHname takes the same text as Lang当前信道, so channel lists that show
            ' CHname(0) follow the language change.
            CHname(0) = Lang当前信道
            .ModelMenuitem.Text = LangStr(2)
            .FileMenu.Text = LangStr(1)
            .Setting.Text = LangStr(5)
            .MenuProg.Text = LangStr(4)
            .ToolMenu.Text = LangStr(9)
            .HelpMenu.Text = LangStr(6)
            .HELPToolStripMenuItem.Text = LangStr(7)
            ' The about item reuses the text of HelpMenu with ".." appended instead of having its
            ' own index.
            .MenuItemAbout.Text = LangStr(6) & ".."
            .ToolStripTextBox1.Text = LangStr(92)
            .OpenToolStripMenuItem.Text = LangStr(93)
            .SaveToolStripMenuItem.Text = LangStr(94)
            .ToolStripCOM.Text = LangStr(99)
            .LChinese.Text = LangStr(96)
            .LEnglish.Text = LangStr(97)
            .L韩文.Text = LangStr(98)
            .ISPMenu.Text = LangStr(133)
            .ClockMenu.Text = LangStr(147)
            AFClock.Text = LangStr(147)
            AFClock.Button1.Text = LangStr(295)
            AFClock.BNok.Text = LangStr(147)
            .R读频.Text = LangStr(141)
            .W写频.Text = LangStr(142)
            AFcom.Text = LangStr(99)
            .CloseOTHERMenuItem.Text = LangStr(46)
            .Close4ToolStripMenuItem.Text = LangStr(432)
            .NewToolStrip.Text = LangStr(92)
            .OpenToolStripButton.Text = LangStr(93)
            .SaveToolStripButton.Text = LangStr(94)
            .ToolStrip读频.Text = LangStr(141)
            .ToolStrip写频.Text = LangStr(142)
        End With

        AFISP.Text = LangStr(133)

        ' Node paths are fixed positions, so this block relies on the tree always having the same
        ' shape; a node added or reordered in the designer would get the wrong text or make the
        ' indexer throw.
        With AF.TreeView1
            .Nodes(0).Nodes(0).Text = LangStr(11)
            .Nodes(0).Nodes(1).Text = LangStr(12)
            .Nodes(0).Nodes(1).Nodes(0).Text = LangStr(12)
            .Nodes(0).Nodes(1).Nodes(1).Text = LangStr(32)
            .Nodes(0).Nodes(1).Nodes(2).Text = LangStr(28)
            .Nodes(0).Nodes(2).Text = LangStr(13)
            .Nodes(0).Nodes(3).Text = LangStr(16)
            .Nodes(0).Nodes(4).Text = LangStr(14)
            .Nodes(0).Nodes(4).Nodes(0).Text = LangStr(18)
            .Nodes(0).Nodes(4).Nodes(1).Text = LangStr(17)
            .Nodes(0).Nodes(5).Text = LangStr(15)
            .Nodes(0).Nodes(5).Nodes(0).Text = LangStr(29)
            .Nodes(0).Nodes(5).Nodes(1).Text = LangStr(23)
            .Nodes(0).Nodes(5).Nodes(2).Text = LangStr(24)
            .Nodes(0).Nodes(5).Nodes(3).Text = LangStr(22)
            .Nodes(0).Nodes(5).Nodes(4).Text = LangStr(168)
            ' For ModelType 9 the sixth child under Nodes(5) is left alone and keeps its current
            ' text; every other model gets LangStr(466) there.
            Select Case ModelType
                Case 9
                Case Else
                    .Nodes(0).Nodes(5).Nodes(5).Text = LangStr(466)
            End Select
            .Nodes(0).Nodes(5).Nodes(6).Text = LangStr(724)
        End With
        With AFAbout
            .Text = LangStr(6)
            ' The version label is built from ProgVer and ProgDate, not from the language table,
            ' so it looks the same in every language.
            .LB版本.Text = ProgVer & " " & ProgDate
        End With

        With AFREC
            .Text = LangStr(724)
            .Button1.Text = LangStr(733)
            .BNsortALL.Text = LangStr(734)
            .BNPlay.Text = LangStr(735)
            .GBPlay.Text = LangStr(735)
            ' Each sort button gets its text as a tooltip only, not as button text.
            .ToolTip1.SetToolTip(.BNSortPlay, LangStr(735))
            .ToolTip1.SetToolTip(.BNSortPlaystop, LangStr(738))
            .ToolTip1.SetToolTip(.BNsortStop, LangStr(748))

            .BNopenfile.Text = LangStr(736)
            .BNSaveFile.Text = LangStr(737)
            .BNDelAll.Text = LangStr(742)

            .GBSort.Text = LangStr(726)
            .Label1.Text = LangStr(727)
            .Label2.Text = LangStr(728)
            .CKTX.Text = LangStr(729)
            .CKRX.Text = LangStr(730)
            .LBSRCID.Text = LangStr(731)
            .LBDestID.Text = LangStr(732)
            .LBSortCH.Text = LangStr(202)
            ' CBFlags is relabelled only when it has exactly three entries. Its item 0 is
            ' overwritten again with LL further down, so after this routine it shows LangStr(725),
            ' not LangStr(744).
            If .CBFlags.Items.Count = 3 Then
                .CBFlags.Items(0) = LangStr(744)
                .CBFlags.Items(1) = LangStr(729)
                .CBFlags.Items(2) = LangStr(730)
            End If
            ' LL holds LangStr(725), the shared text for item 0 of each filter list and for CKALL;
            ' it is reused further down for other purposes.
            Dim LL As String = LangStr(725)
            .Label3.Text = LangStr(382)
            ' The five call-type filter entries are, in order, LL, the three call texts that also
            ' fill Adim.呼叫类型, and LangStr(105), the same text Lang_REC writes for records with an
            ' ID of "0".
            If .CB呼叫类型.Items.Count = 5 Then
                .CB呼叫类型.Items(0) = LL
                .CB呼叫类型.Items(1) = LangStr(117)
                .CB呼叫类型.Items(2) = LangStr(118)
                .CB呼叫类型.Items(3) = LangStr(119)
                .CB呼叫类型.Items(4) = LangStr(105)
            End If

            ' Adim.呼叫类型 holds the three call-type texts in index order 0, 1, 2, matching
            ' LangStr(117 + type). AFE4_Lang fills the same array.
            Adim.呼叫类型(0) = LangStr(117)
            Adim.呼叫类型(1) = LangStr(118)
            Adim.呼叫类型(2) = LangStr(119)

            ' These three item writes have no count check, so each list must already hold at least
            ' one entry when this runs.
            .CBSRCID.Items(0) = LL
            .CBDestID.Items(0) = LL
            .CBSortCH.Items(0) = LL
            .CBFlags.Items(0) = LL

            .CKALL.Text = LL
            .ColumnTime.HeaderText = LangStr(739)
            .ColumnAlias.HeaderText = LangStr(202)
            .ColumnSRCID.HeaderText = LangStr(731)
            .ColumnDestID.HeaderText = LangStr(732)
            .Label5.Text = LangStr(744)
            .ColumnFlags.HeaderText = LangStr(744)
            .ColumnType.HeaderText = LangStr(382)
            .ColumnDataSize.HeaderText = "Data Size"
            .ColumnSEG.HeaderText = "SEG"
            .ColumnSector.HeaderText = "Sector"
            .ColumnPlayTime.HeaderText = LangStr(743)

            ' Item 1 is replaced only while it still holds a none text in either language, so a
            ' real ID already placed there is kept. For example, "None" left over from English
            ' becomes LangNone after a switch, while "1001" stays as it is.
            If .CBSRCID.Items.Count > 1 Then
                LL = CStr(.CBSRCID.Items(1))
                If LL = "无" Or LL = "None" Then
                    .CBSRCID.Items(1) = LangNone
                End If
            End If
            If .CBDestID.Items.Count > 1 Then
                LL = CStr(.CBDestID.Items(1))
                If LL = "无" Or LL = "None" Then
                    .CBDestID.Items(1) = LangNone
                End If
            End If

            ' CKLog is set from a literal for LangCode 0 and replaced for LangCode 1; any other
            ' code keeps the first literal.
            .CKLog.Text = "日志"
            If LangCode = 1 Then .CKLog.Text = "Log"
            ' Run last so the grid cells can use LangNone, which was set at the top of AF_Lang.
            Lang_REC()
        End With
    End Sub

    ''' <summary>
    ''' Rewrites the language-dependent cells of each recording grid row: columns 3 and 4 for ID
    ''' "0", column 5 for the flag and column 6 for the call type. The other columns are left alone.
    ''' </summary>
    Public Sub Lang_REC()
        Dim I, B1, II, J As Integer, LL As String, TY, FL As String
        With AFREC
            ' Rows.Count of 0 skips the loop, so an empty grid is left unchanged.
            B1 = .DGV.Rows.Count
            If B1 > 0 Then
                For I = 0 To B1 - 1
                    II = RSortSP(I)
                    TY = REClist(2, II)
                    ' An ID stored as the string "0" shows as LangNone. Any other ID keeps the
                    ' value already in the cell.
                    If TY = "0" Then .DGV.Item(3, I).Value = LangNone
                    FL = REClist(3, II)
                    If FL = "0" Then .DGV.Item(4, I).Value = LangNone
                    ' REClist(8) picks the flag text. 1 gives the same text as CKRX, 9 the same as
                    ' CKTX, and any other value LangStr(744), the heading of the flag column.
                    Select Case REClist(8, II)
                        Case 1
                            LL = LangStr(730)
                        Case 9
                            LL = LangStr(729)
                        Case Else
                            LL = LangStr(744)
                    End Select

                    .DGV.Item(5, I).Value = LL
                    ' If either ID is "0" the call type shows LangStr(105) whatever REClist(9)
                    ' holds. Otherwise REClist(9) of 0, 1 or 2 maps to LangStr(117), (118) or
                    ' (119).
                    If TY = "0" Or FL = "0" Then
                        .DGV.Item(6, I).Value = LangStr(105)
                    Else
                        ' Preset for the Case Else branch: an out-of-range type such as 5 falls
                        ' through and shows LangStr(118), the same as type 1.
                        LL = LangStr(118)
                        Select Case REClist(9, II)
                            Case 0
                                LL = LangStr(117)
                            Case 1
                                LL = LangStr(118)
                            Case 2
                                LL = LangStr(119)
                            Case Else
                        End Select
                        .DGV.Item(6, I).Value = LL
                    End If
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Relabels the device-information panel of AF1; LB硬件 and Label2 both take LangStr(64).
    ''' </summary>
    Public Sub AF1_Lang()


        With AF1
            .GB1.Text = LangStr(11)
            .LB序列号.Text = LangStr(62)
            .LB机型名称.Text = LangStr(61)
            .LB频率范围.Text = LangStr(91)
            .LB固件.Text = LangStr(63)
            .Label2.Text = LangStr(64)
            .LB最后编程日期.Text = LangStr(65)
            .LBCPS软件版本.Text = LangStr(66)
            .LB对讲机类型.Text = LangStr(67)
            .LB数据文件名.Text = LangStr(49)
            .LB硬件.Text = LangStr(64)
        End With
    End Sub

    ''' <summary>
    ''' Relabels the general settings form AF2A. Some parts run only for certain models or when a
    ''' feature flag is on; labels outside those branches keep their current text.
    ''' </summary>
    Public Sub AF2_Lang()
        Dim tt
        With AF2A
            .UG读写频密码.Text = LangStr(68)
            .CK读写频密码.Text = LangStr(68)
            .LB确认密码.Text = LangStr(69)

            .UG倒放.Text = LangStr(72)
            .CK倒放.Text = LangStr(72)
            .LB倒放预警时间.Text = LangStr(74)
            .LB倒放延时.Text = LangStr(73)
            .LB倒放启动角度.Text = LangStr(75)
            .UG单独工作.Text = LangStr(76)
            .CK单独工作.Text = LangStr(76)
            .CK单独工作预警提示音.Text = LangStr(77)
            .LB单独工作响应时间.Text = LangStr(78)
            .LB单独工作预警时间.Text = LangStr(79)
            .UG麦克风增益.Text = LangStr(80)
            .LB内置麦克风增益.Text = LangStr(81)
            .LB模拟麦克风增益.Text = LangStr(82)
            .LBMIC自动增益.Text = LangStr(499)
            ' If CBMIC自动增益 has fewer than two entries, the exception is discarded and the
            ' remaining settings are still relabelled.
            Try
                .CBMIC自动增益.Items(0) = LangStr(157)
                .CBMIC自动增益.Items(1) = LangStr(158)
            Catch ex As Exception

            End Try
            ' Each list is relabelled only when it has at least the number of entries written;
            ' shorter lists are skipped instead of raising an error.
            If .CB内置麦克风增益.Items.Count >= 3 Then
                .CB内置麦克风增益.Items(0) = LangStr(83)
                .CB内置麦克风增益.Items(1) = LangStr(84)
                .CB内置麦克风增益.Items(2) = LangStr(85)
            End If

            .UG声音.Text = LangStr(86)
            .LB静噪电平级别.Text = LangStr(87)
            .LB语音播报.Text = LangStr(88)
            If .CB语音播报.Items.Count >= 3 Then
                .CB语音播报.Items(0) = LangStr(157)
                .CB语音播报.Items(1) = LangStr(97)
                .CB语音播报.Items(2) = LangStr(96)
            End If

            .LB最大音量.Text = LangStr(89)
            .LB最小音量.Text = LangStr(90)
            ' CK降噪开关 is set only for the models R7 and TE650, and only for LangCode 0 or 1, from
            ' literal strings instead of the LS table. Other models or codes keep the existing
            ' text.
            Select Case Modelname
                Case "R7"
                    If LangCode = 0 Then .CK降噪开关.Text = "降噪"
                    If LangCode = 1 Then .CK降噪开关.Text = "Noise Reduction"

                Case "TE650"
                    If LangCode = 0 Then .CK降噪开关.Text = "智能音频"
                    If LangCode = 1 Then .CK降噪开关.Text = "Noise Reduction"
            End Select
            .UG电池省电.Text = LangStr(34)
            .LB省电模式.Text = LangStr(71)
            If .CB省电模式.Items.Count >= 2 Then
                .CB省电模式.Items(0) = LangStr(131)
            End If
            .LB省电比例.Text = LangStr(38)
            .lb延时时间.Text = LangStr(39)
            .LB更新密码请按Enter.Text = LangStr(522)
            .CKHighsensitivity.Text = LangStr(491)
            ' Channel mode texts are set only when ModelType is 7.
            If ModelType = 7 Then
                .LB信道模式.Text = LangStr(497)
                If .CB信道模式.Items.Count >= 3 Then
                    .CB信道模式.Items(0) = LangStr(495)
                    .CB信道模式.Items(1) = LangStr(494)
                    .CB信道模式.Items(2) = LangStr(496)
                End If

            End If
            .LB灵敏度.Text = LangStr(490)
            If .CB灵敏度.Items.Count >= 2 Then
                .CB灵敏度.Items(0) = LangStr(492)
                .CB灵敏度.Items(1) = LangStr(493)
            End If

            .LB短消息格式.Text = LangStr(192)
            ' Bluetooth texts are written only when WorkBT is set; otherwise those controls keep
            ' their current text.
            If WorkBT Then
                .UG蓝牙.Text = LangStr(711)
                .CKbt.Text = LangStr(711)
                .CKBT上报随录.Text = LangStr(488)
                .CKBT上报定时.Text = LangStr(487)
                .LB定时报告间隔BT.Text = LangStr(707)
            End If
            .LB长按关机时间.Text = LangStr(489)

            ' Only when WorkGPS is set. Lang_AF32GPS sets most of the same labels with no such
            ' check.
            If WorkGPS Then
                .CB固定距离报告间隔.Items(0) = LangStr(131)
                tt = LangStr(700)
                .UGGPS.Text = LangStr(700)
                .CK定位系统.Text = LangStr(701)
                .CK定位回报.Text = LangStr(702)
                .LB时区.Text = LangStr(703)
                tt = LangStr(704)
                .LB目标ID.Text = tt
                .LB命令ID.Text = LangStr(705)
                .LB定时报告间隔.Text = LangStr(707)
                .LB固定距离报告间隔.Text = LangStr(708)
                .LB数据最大有效期.Text = LangStr(709)
                .CKGPS上报随录.Text = LangStr(488)
                .CKGPS上报定时.Text = LangStr(487)
            End If

            .CKREC.Text = LangStr(723)
            .UGREC.Text = LangStr(723)
            .CKRECTXon.Text = LangStr(721)
            .CKRECRXon.Text = LangStr(722)
            ' The vocoder text is a literal, not an LS entry: LangCode 1 uses the English word and
            ' any other code keeps the first one.
            tt = "声码器"
            If LangCode = 1 Then tt = "Vocoder"
            .LBVcode.Text = tt
            .UGVcode.Text = tt
        End With
    End Sub

    ''' <summary>
    ''' Relabels the key-assignment form AF3: key function lists through KeyLangSet, then fixed
    ''' labels, then the mode and call-type cells of the six-row key grid, which are rebuilt from
    ''' WWKL.
    ''' </summary>
    Public Sub Lang_AF3按键()
        Dim I, B1, B3, Abtk As Integer
        Dim LL As String, AT

        With AF3
            ' Each B* byte array lists the function codes shown in that combo box, in order;
            ' KeyLangSet turns each code into its text.
            KeyLangSet(.CB短按SK1, BSK1S)
            KeyLangSet(.CB长按SK1, BSK1L)
            KeyLangSet(.CB短按SK2, BSK2S)
            KeyLangSet(.CB长按SK2, BSK2L)
            KeyLangSet(.CBTKL, BTKL)
            KeyLangSet(.CBTKS, BTKS)
            .UGBTK.Text = LangStr(156)
            .LB长按时间.Text = LangStr(150)
            .LBSK1.Text = LangStr(152)
            .LBSK2.Text = LangStr(153)
            .LB短按SK1.Text = LangStr(155)
            .LB短按SK2.Text = LangStr(155)
            .LB短按TK.Text = LangStr(155)
            .LB长按SK1.Text = LangStr(154)
            .LB长按SK2.Text = LangStr(154)
            .LB长按TK.Text = LangStr(154)

            .UGbox1.Text = LangStr(152)
            .UGbox2.Text = LangStr(153)
            ' UGBTK was already given LangStr(156) above; this later write is the one that stays.
            .UGBTK.Text = LangStr(159)
            .UGbox3.Text = LangStr(169)
            .Column序号.HeaderText = ""
            .Column模式.HeaderText = LangStr(161)
            .Column呼叫.HeaderText = LangStr(162)
            .Column呼叫类型.HeaderText = LangStr(163)
            .Column短信.HeaderText = LangStr(164)

            Forminit = True
            ' These lists hold either two or seven entries, so each block writes only when the
            ' count matches exactly.
            If .LT模式.Items.Count = 2 Then
                .LT模式.Items(0) = LangStr(246)
                .LT模式.Items(1) = LangStr(165)
            End If
            If .LT呼叫类型.Items.Count = 2 Then
                .LT呼叫类型.Items(0) = LangStr(167)
                .LT呼叫类型.Items(1) = LangStr(168)
            End If
            If .LT呼叫类型1.Items.Count = 2 Then
                .LT呼叫类型1.Items(0) = LangStr(167)
                .LT呼叫类型1.Items(1) = LangStr(168)
            End If
        End With

        Forminit = True
        ' A seven-entry LT呼叫类型1 gets the two basic call texts followed by LangStr(407) to (411),
        ' the same texts the grid below uses for call types 2 to 6.
        With AF3.LT呼叫类型1
            If .Items.Count = 7 Then
                .Items(0) = LangStr(167)
                .Items(1) = LangStr(168)
                .Items(2) = LangStr(407)
                .Items(3) = LangStr(408)
                .Items(4) = LangStr(409)
                .Items(5) = LangStr(410)
                .Items(6) = LangStr(411)
            End If
        End With

        ' The grid is rebuilt only when it has exactly six rows, one per four-byte record in WWKL.
        With AF3.DGV
            B1 = .Rows.Count
            If B1 = 6 Then
                For B3 = 0 To B1 - 1
                    ' Records start at offset &H10 and are four bytes apart: byte 0 is the mode
                    ' and byte 2 the call type. Row 3, for example, reads offset &H1C for the mode
                    ' and &H1E for the call type.
                    P = &H10 + B3 * 4
                    Abtk = WWKL(P + 0)
                    If Abtk = 0 Then
                        LL = LangStr(246)
                    Else
                        LL = LangStr(165)
                    End If
                    .Rows(B3).Cells(1).Value = LL
                    ' The call type cell is rewritten only for mode 1. For mode 0 the cell keeps
                    ' whatever it held.
                    If Abtk = 1 Then
                        AT = WWKL(P + 2)
                        Select Case AT
                            Case 0
                                LL = LangStr(167)
                            Case 1
                                LL = LangStr(168)
                            ' Types 2 to 6 map to consecutive indices from 407: type 3 gives
                            ' LangStr(408) and type 6 gives LangStr(411). Types above 6 clear the
                            ' cell.
                            Case 2 To 6
                                LL = LangStr(405 + AT)
                            Case Else
                                LL = ""
                        End Select

                        .Rows(B3).Cells(3).Value = LL
                    End If
                Next
            End If
        End With
        ' Forminit is raised twice above but cleared only here, once all list and grid writes are
        ' finished.
        Forminit = False

    End Sub

    ''' <summary>
    ''' Replaces entry J of CBX with the text for function code D(J), found at LS index 600 plus the
    ''' code; code 3 gives LS(LangCode, 603).
    ''' </summary>
    Public Sub KeyLangSet(CBX As ComboBox, D() As Byte)
        Dim BB, N, LL, J As Integer
        BB = UBound(D)

        Try
            N = CBX.Items.Count
            ' The loop runs over every element of D, not over the list. The Try surrounds the
            ' whole loop, so the first write that throws ends the loop and later entries keep
            ' their old text.
            For J = 0 To UBound(D)
                If N >= J Then

                    LL = D(J)
                    ' Uses LS with LangCode directly, which gives the same string as LangStr(600 +
                    ' LL).
                    Dim MT As String = LS(LangCode, 600 + LL)
                    CBX.Items(J) = MT
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Relabels the tone settings form AF4. Only CB通话允许提示音 depends on a list size, and it needs at
    ''' least four entries.
    ''' </summary>
    Public Sub AF4_Lang()
        With AF4
            .UGB提示音.Text = LangStr(32)
            .CK关闭所有提示音.Text = LangStr(100)
            .CK低电告警音.Text = LangStr(101)
            .CK信道空闲指示提示音.Text = LangStr(102)
            .LB通话允许提示音.Text = LangStr(103)
            .UGB音量设置.Text = LangStr(108)
            .LB固定提示音音量等级.Text = LangStr(109)
            .UGB单音.Text = LangStr(130)
            .CK遥毙.Text = LangStr(110)
            .CK激活.Text = LangStr(111)
            .CK错误操作警告.Text = LangStr(112)
            .CK遇忙禁发.Text = LangStr(113)
            .CK通话超时.Text = LangStr(114)
            .CK通话超时预提醒.Text = LangStr(115)
            .CK呼出.Text = LangStr(116)
            .CK单呼.Text = LangStr(117)
            .CK组呼.Text = LangStr(118)
            .CK全呼.Text = LangStr(119)
            .CK低电提醒.Text = LangStr(120)
            .CK空信道.Text = LangStr(121)
            .CK扫描列表为空.Text = LangStr(122)
            .CK联系人列表为空.Text = LangStr(123)
            .CK报警停留.Text = LangStr(124)
            .CK开机.Text = LangStr(125)
            .CK报警提示音.Text = LangStr(126)
            .CK呼叫提示.Text = LangStr(127)
            .CK优先信道提示音.Text = LangStr(128)
            .CK发送失败提示音.Text = LangStr(129)

        End With
        If AF4.CB通话允许提示音.Items.Count >= 4 Then
            With AF4.CB通话允许提示音
                .Items(0) = LangStr(104)
                .Items(1) = LangStr(105)
                .Items(2) = LangStr(106)
                .Items(3) = LangStr(107)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Relabels the digital channel form and rewrites the language-dependent cells of its channel
    ''' grid from CH.
    ''' </summary>
    Public Sub AF数字信道_Lang()
        Dim NCH, P, BB, B1, N As Integer, TX As Byte
        ' Returns at once while another routine has Forminit raised, so this relabelling cannot
        ' run in the middle of those updates.
        If Forminit Then Exit Sub
        With AF6数字信道1
            .Column0.HeaderText = LangStr(269)
            .ColumnAlias.HeaderText = LangStr(270)
            .ColumnRxFreq.HeaderText = LangStr(271)
            .ColumnTxFreq.HeaderText = LangStr(267)
            .ColumnPower.HeaderText = LangStr(272)
            .ColumnCC.HeaderText = LangStr(273)
            .ColumnSlot.HeaderText = LangStr(207)
            .ColumnTxContact.HeaderText = LangStr(230)
            .ColumnRxGroup.HeaderText = LangStr(275)
            .ColumnScan.HeaderText = LangStr(208)

            .BNAdd.Text = LangStr(307)
            .BNdel.Text = LangStr(308)

            .LB信道编号.Text = LangStr(201)
            .LB信道别名.Text = LangStr(202)
            .LB色码.Text = LangStr(203)
            .CK只接收.Text = LangStr(205)
            .CK脱网.Text = LangStr(206)

            .LB时隙.Text = LangStr(259)
            .CK直通双时隙.Text = LangStr(204)

            .LB定时前导首选项.Text = LangStr(291)
            If .CB定时前导首选项.Items.Count = 3 Then
                .CB定时前导首选项.Items(0) = LangStr(248)
                .CB定时前导首选项.Items(1) = LangStr(249)
                .CB定时前导首选项.Items(2) = LangStr(250)
            End If

            .LB扫描列表.Text = LangStr(208)
            .CK自动开始扫描.Text = LangStr(209)
            .CK单独工作.Text = LangStr(211)
            .GB接收.Text = LangStr(215)
            .LB接收频率.Text = LangStr(216)
            .LB接收组列表.Text = LangStr(217)
            .CK紧急呼叫指示.Text = LangStr(218)
            .CK紧急警报指示.Text = LangStr(219)
            .CK紧急警报回复.Text = LangStr(220)

            .UG加密.Text = LangStr(221)
            .CK加密.Text = LangStr(222)
            .LB基本加密密钥.Text = LangStr(223)
            .CK随机密钥加密.Text = LangStr(282)
            .CK多密钥解密.Text = LangStr(283)

            .GB发射.Text = LangStr(227)
            .LB发射频率.Text = LangStr(228)
            .LB发射联系人.Text = LangStr(230)
            .LB发射允许条件.Text = LangStr(229)
            .LB功率级别.Text = LangStr(231)
            .LB紧急报警系统.Text = LangStr(232)
            .LB呼入接收过程发射时限.Text = LangStr(238)
            .CK个呼确认.Text = LangStr(240)
            .CB超时禁发时间.Items(0) = LangStr(241)
            .LB超时禁发时间.Text = LangStr(234)
            .LB预告警时间.Text = LangStr(235)
            .LB再按键时间.Text = LangStr(236)

            If .CB发射允许条件.Items.Count >= 3 Then
                .CB发射允许条件.Items(0) = LangStr(241)
                .CB发射允许条件.Items(1) = LangStr(242)
                .CB发射允许条件.Items(2) = LangStr(243)
            End If
            If .CB功率级别.Items.Count >= 2 Then
                .CB功率级别.Items(0) = LangStr(244)
                .CB功率级别.Items(1) = LangStr(245)
            End If
            If .LTpower.Items.Count >= 2 Then
                .LTpower.Items(0) = LangStr(244)
                .LTpower.Items(1) = LangStr(245)
            End If

            If .CB呼入时发射时限.Items.Count >= 2 Then
                .CB呼入时发射时限.Items(0) = LangStr(241)
                .CB呼入时发射时限.Items(1) = LangStr(247)
            End If

            .CK频率同步.Text = LangStr(284)
            .LB偏移.Text = LangStr(286)
            .BNcopyR.Text = LangStr(287)
            .BNcopyT.Text = LangStr(288)

            ' Adim.功率表 gets the two power texts, in the same order as the power combo boxes.
            Adim.功率表(0) = LangStr(244)
            Adim.功率表(1) = LangStr(245)
            ' Slot names are fixed literals and do not change with the language.
            Adim.时隙表(0) = "Slot1"
            Adim.时隙表(1) = "Slot2"

            .LB紧急报警系统.Text = LangStr(232)
            .CB紧急报警系统.Items(0) = LangStr(1900)
            .UG加密.Text = LangStr(221)
            .CK加密.Text = LangStr(222)

            .CK短消息确认.Text = LangStr(191)
            .LB短消息格式.Text = LangStr(192)

            ' Replaces the first entry of each reference list with LangStr(1900). Any exception is
            ' discarded, so the lists processed before a failing one keep their new text and the
            ' rest keep the old one.
            Try
                LTnone(.LTTxContact)
                LTnone(.LTRxGroup)
                LTnone(.LTScan)
                OBnone(.CB扫描列表)
                OBnone(.CB发射联系人)
                OBnone(.CB接收组列表)
                OBnone(.CB紧急报警系统)
                OBnone(.CB加密密钥)
            Catch ex As Exception

            End Try
            ' GBGS is set from literals for LangCode 0 and 1 only; any other code keeps the
            ' existing title.
            Select Case LangCode
                Case 0
                    .GBGS.Text = "全局设置"
                Case 1
                    .GBGS.Text = "Global Setting"
            End Select

            ' Forminit is raised only when the grid has rows, and is cleared again after the loop.
            B1 = .DGV1.Rows.Count
            If B1 > 0 Then
                Forminit = True
                For P = 0 To B1 - 1
                    ' CHDI maps grid row P to channel number NCH, which is the first index into
                    ' CH.
                    NCH = CHDI(P)
                    BB = &H10 + (NCH - 1) * 72
                    TX = CH(NCH, 33)
                    ' Only the low two bits of CH byte 33 choose the power text: 0 gives
                    ' LangStr(244) and any of 1 to 3 gives LangStr(245). For example, &H41 shows
                    ' LangStr(245).
                    If (TX And 3) = 0 Then
                        .DGV1.Item(4, P).Value = LangStr(244)
                    Else
                        .DGV1.Item(4, P).Value = LangStr(245)
                    End If
                    ' Byte 48 of 0 marks no transmit contact, and column 7 gets LangStr(600).
                    ' LBcall is a single label written on every row, so after the loop it shows
                    ' the value for the last row.
                    N = CH(NCH, 48)
                    If N = 0 Then
                        .LBcall.Text = ""
                        .DGV1.Item(7, P).Value = LangStr(600)
                    Else
                        ' LBcallTY chooses the call text as an offset from 117, the same scheme
                        ' Adim.呼叫类型 uses.
                        .LBcall.Text = LangStr(117 + LBcallTY)
                    End If

                    ' A value of 0 from DDint at &H32 shows column 8 as LangStr(600); any other
                    ' value keeps the cell's current text.
                    N = Z_SUB.DDint(CH, NCH, &H32)
                    If N = 0 Then
                        .DGV1.Item(8, P).Value = LangStr(600)
                    End If
                    ' Byte 58 of 0 shows column 9 as LangNone, and a nonzero value keeps the cell
                    ' as it is.
                    TX = CH(NCH, 58)
                    If TX = 0 Then
                        .DGV1.Item(9, P).Value = LangNone
                    End If
                Next
                Forminit = False
            End If

        End With
    End Sub

    Public Sub AFCHMA_Lang()

    End Sub

    ''' <summary>
    ''' Relabels the mixed digital form. Its digital and analogue transmit-condition lists take the
    ''' same three texts, each only when it holds at least three entries.
    ''' </summary>
    Public Sub AFCHMD_Lang()
        With AF6混合数字
            .LB信道编号.Text = LangStr(201)
            .LB信道别名.Text = LangStr(202)
            .LB色码.Text = LangStr(203)
            .CK只接收.Text = LangStr(205)
            .CK脱网.Text = LangStr(206)
            .LB扫描列表.Text = LangStr(208)
            .CK自动开始扫描.Text = LangStr(209)
            .CK单独工作.Text = LangStr(211)
            .LB接收频率.Text = LangStr(216)
            .LB发射频率.Text = LangStr(228)
            .GB发射.Text = LangStr(227)
            .GB接收.Text = LangStr(215)
            .LB数字发射允许条件.Text = LangStr(229)
            .LB模拟发射允许条件.Text = LangStr(229)

            .LB发射联系人.Text = LangStr(230)
            .LB接收组列表.Text = LangStr(217)

            .CK个呼确认.Text = LangStr(240)
            .CK加密.Text = LangStr(222)
            .LB基本加密密钥.Text = LangStr(223)
            .LB功率级别.Text = LangStr(231)
            .LB紧急报警系统.Text = LangStr(232)
            .LB超时禁发时间.Text = LangStr(234)
            .LB预告警时间.Text = LangStr(235)
            .LB再按键时间.Text = LangStr(236)
            .LB复位时间.Text = LangStr(237)

            .LB亚音解码.Text = LangStr(263)
            .LB亚音编码.Text = LangStr(264)
            .LB偏移.Text = LangStr(286)
            .LB信道间隔.Text = LangStr(253)
            If .CB功率级别.Items.Count >= 2 Then
                .CB功率级别.Items(0) = LangStr(244)
                .CB功率级别.Items(1) = LangStr(245)
            End If

        End With
        With AF6混合数字.CB数字发射允许条件.Items
            If .Count >= 3 Then
                .Item(0) = LangStr(241)
                .Item(1) = LangStr(242)
                .Item(2) = LangStr(243)
            End If
        End With
        With AF6混合数字.CB模拟发射允许条件.Items
            If .Count >= 3 Then
                .Item(0) = LangStr(241)
                .Item(1) = LangStr(242)
                .Item(2) = LangStr(243)
            End If
        End With

    End Sub

    ''' <summary>
    ''' Relabels the analogue channel form AFCA and rewrites the language-dependent cells of its
    ''' grid from CH. It also writes to CH, so calling it can change channel data as well as text.
    ''' </summary>
    Public Sub AFCHA_Lang()
        Dim I, P, BB, N1, N2, N3, NN As Integer, LL As String
        Dim NCH As Integer, AT As String, TX, TX1
        ' Raised for the whole routine, so AF数字信道_Lang would return at once if it ran while this
        ' routine is active.
        Forminit = True
        With AFCA
            .Label2.Text = LangStr(149)
            .ColumnNo.HeaderText = LangStr(269)
            .ColumnaAlias.HeaderText = LangStr(270)
            .ColumnRxFreq.HeaderText = LangStr(271)
            .ColumnTxFreq.HeaderText = LangStr(267)
            .ColumnPower.HeaderText = LangStr(272)
            .ColumnRxOnly.HeaderText = LangStr(205)
            .ColumnScan.HeaderText = LangStr(208)
            .LB信道编号.Text = LangStr(201)
            .LB信道别名.Text = LangStr(202)
            .LB信道间隔.Text = LangStr(253)

            .LB扫描漫游列表.Text = LangStr(208)

            ' CB扫描列表A and CB紧急报警系统 get LangStr(1900) directly, with no count check.
            .CB扫描列表A.Items(0) = LangStr(1900)
            .CK自动开始扫描.Text = LangStr(209)

            .GroupBox1.Text = LangStr(297)
            .LB亚音频尾音消除.Text = LangStr(265)
            .CK尾音消除.Text = LangStr(266)

            .CK只接收.Text = LangStr(205)
            If .LTrxonly.Items.Count >= 2 Then
                .LTrxonly.Items(0) = LangStr(514)
                .LTrxonly.Items(1) = LangStr(513)
            End If
            .CK频率同步.Text = LangStr(284)
            .Ck亚音同步.Text = LangStr(285)
            .LB偏移.Text = LangStr(286)

            .BNcopyR.Text = LangStr(287)
            .BNcopyT.Text = LangStr(288)


            .CK脱网.Text = LangStr(206)
            .CK耳语.Text = LangStr(212)

            .LB接收频率.Text = LangStr(216)
            .LB发射频率.Text = LangStr(230)
            .LB亚音解码.Text = LangStr(263)
            .LB亚音编码.Text = LangStr(264)

            .LB接收静噪模式.Text = LangStr(262)
            If .CB接收静噪模式.Items.Count >= 2 Then
                .CB接收静噪模式.Items(0) = LangStr(277)
                .CB接收静噪模式.Items(1) = LangStr(278)
            End If


            .LB发射频率.Text = LangStr(228)
            .LB发射允许条件.Text = LangStr(229)
            ' The check is for two entries but three are written. Any exception is discarded, so
            ' the first two texts stay when the third write fails.
            Try
                If .CB发射允许条件.Items.Count >= 2 Then
                    .CB发射允许条件.Items(0) = LangStr(241)
                    .CB发射允许条件.Items(1) = LangStr(242)
                    .CB发射允许条件.Items(2) = LangStr(281)
                End If
            Catch ex As Exception

            End Try


            .LB功率级别.Text = LangStr(231)
            If .CB功率级别A.Items.Count >= 2 Then
                .CB功率级别A.Items(0) = LangStr(244)
                .CB功率级别A.Items(1) = LangStr(245)
            End If

            If .LTpower.Items.Count >= 2 Then
                .LTpower.Items(0) = LangStr(244)
                .LTpower.Items(1) = LangStr(245)
            End If

            .LB紧急报警系统.Text = LangStr(232)
            .CB紧急报警系统.Items(0) = LangStr(1900)
            .CB超时禁发时间.Items(0) = LangStr(241)
            .LB超时禁发时间.Text = LangStr(234)
            .LB预告警时间.Text = LangStr(235)
            .LB再按键时间.Text = LangStr(236)
            .LB复位时间.Text = LangStr(237)

            .GB1.Text = LangStr(215)
            .GB2.Text = LangStr(227)

            .BNadd.Text = LangStr(307)
            .BNdel.Text = LangStr(308)

            ' The scrambling list is relabelled only when Work扰频 is on and the list has more than
            ' twelve entries; only entries 0 and 12 are language-dependent.
            If Work扰频 Then
                .LB扰频.Text = LangStr(138)
                If .CB扰频.Items.Count > 12 Then
                    .CB扰频.Items(0) = LangStr(131)
                    .CB扰频.Items(12) = LangStr(139)
                End If

            End If
            If Work压扩 Then
                .CKcompander.Text = LangStr(140)
            End If

            Select Case LangCode
                Case 0
                    .GBGS.Text = "全局设置"
                Case 1
                    .GBGS.Text = "Global Setting"
            End Select
            ' Entry 0 of each tone and scan list becomes LangNone. Any exception is discarded, so
            ' the lists written before a failing one keep the change.
            Try
                .CB亚音解码.Items(0) = LangNone
                .CB亚音编码.Items(0) = LangNone
                .LTRxtone.Items(0) = LangNone
                .LTTxtone.Items(0) = LangNone
                .LTScan.Items(0) = LangNone
            Catch ex As Exception

            End Try

            ' BB is also reused inside the loop, but VB fixes a For loop's upper bound when the
            ' loop starts, so those assignments do not change how many rows are visited.
            BB = .DGV.Rows.Count
            If BB > 0 Then


                For I = 0 To BB - 1
                    NCH = CHAI(I)
                    ' The low two bits of CH byte 33 choose the power text: 0 gives LangStr(244),
                    ' and any nonzero value gives LangStr(245).
                    TX = CH(NCH, 33) And 3
                    AT = LangStr(244)
                    If TX > 0 Then
                        AT = LangStr(245)
                        If TX <> 2 Then
                            ' Besides the text, a nonzero power field other than 2 is rewritten to
                            ' 2, keeping the upper six bits. For example, &H41 becomes &H42.
                            CH(NCH, 33) = (CH(NCH, 33) And &HFC) Or 2
                        End If
                    End If
                    .DGV.Item(4, I).Value = AT

                    If CH(NCH, 54) = 0 Then
                        .DGV.Item(8, I).Value = LangNone
                    End If

                    ' A DDint result of 1023 at &H3A (column 6) or at &H3C (column 7) shows that
                    ' cell as LangNone.
                    BB = Z_SUB.DDint(CH, NCH, &H3A)
                    If BB = 1023 Then .DGV.Item(6, I).Value = LangNone
                    BB = Z_SUB.DDint(CH, NCH, &H3C)
                    If BB = 1023 Then .DGV.Item(7, I).Value = LangNone

                    ' Byte 33 is read again so the receive-only test sees the value after any
                    ' power rewrite above. Bit 6 (64) set gives LangStr(513), otherwise
                    ' LangStr(514); with &H42, column 5 shows LangStr(513).
                    TX = CH(NCH, 33)

                    TX1 = (TX And 64) \ 64
                    LL = LangStr(514)
                    If TX1 = 1 Then LL = LangStr(513)
                    .DGV.Item(5, I).Value = LL
                Next

            End If
        End With
        ' Cleared whether or not the grid had rows, because it was raised unconditionally at the
        ' top.
        Forminit = False
    End Sub

    Public Sub AFML_Lang()
        With AFML
            .BNAdd.Text = LangStr(307)
            .BNdel.Text = LangStr(308)
            .Column1.HeaderText = LangStr(168)

        End With

    End Sub


    ''' <summary>
    ''' Relabels the zone form. Insert and move have no button text here; they get their texts as
    ''' tooltips.
    ''' </summary>
    Public Sub AFE0_Lang()

        With AFE0区域
            .BNAdd.Text = LangStr(307)
            .BNdel.Text = LangStr(308)
            .Column1.HeaderText = LangStr(368)
            .Column3.HeaderText = LangStr(351)
            .ColumnU.HeaderText = LangStr(363)

            .ToolTip1.SetToolTip(.BNIns, LangStr(369))
            .ToolTip1.SetToolTip(.BNMove, LangStr(370))

        End With
    End Sub
    ''' <summary>
    ''' Relabels the scan list form, including its priority channel labels and the first row of its
    ''' member grid.
    ''' </summary>
    Public Sub AFE1_Lang()
        Dim TT As String
        With AFE1扫描
            .GB1.Text = LangStr(16)
            .BNAdd.Text = LangStr(307)
            .BNdel.Text = LangStr(308)
            .Column1.HeaderText = LangStr(368)
            .Column3.HeaderText = LangStr(351)
            .ColumnU.HeaderText = LangStr(363)
            .GB优先信道.Text = LangStr(354)

            .LBRevertChannel.Text = LangStr(357)
            .LBDesignatedChannel.Text = LangStr(358)
            .LBHangTime.Text = LangStr(359)
            .LBPrioritySweepTimers.Text = LangStr(360)
            .CKTalkBack.Text = LangStr(364)
            .CKNuisanceDelete.Text = LangStr(365)
            .CKScanLED.Text = LangStr(366)
            ' The priority buttons and labels add the digits 1 and 2 to a shared text, so each
            ' pair uses one index.
            .BNPriority1.Text = LangStr(279) & 1
            .BNPriority2.Text = LangStr(279) & 2
            .LBPriority1.Text = LangStr(296) & 1
            .LBPriority2.Text = LangStr(296) & 2

            .ToolTip1.SetToolTip(.BNIns, LangStr(369))
            .ToolTip1.SetToolTip(.BNMove, LangStr(370))
            ' A priority channel label is reset only when it is empty or holds the none text of
            ' language 0 or 1. A label that already names a channel is kept.
            TT = .LBPCH1.Text
            If TT = LS(0, 600) Or TT = LS(1, 600) Or TT = "" Then
                .LBPCH1.Text = LangStr(600)
            End If
            TT = .LBPCH2.Text
            If TT = LS(0, 600) Or TT = LS(1, 600) Or TT = "" Then
                .LBPCH2.Text = LangStr(600)
            End If
            ' Row 0 of DGVM shows the same text as Lang当前信道 and as item 0 of CB回复信道.
            If .DGVM.Rows.Count > 0 Then
                .DGVM.Rows(0).Cells(1).Value = LangStr(361)
            End If
        End With
        With AFE1扫描.CB回复信道.Items
            If .Count >= 3 Then
                .Item(0) = LangStr(361)
                .Item(1) = LangStr(358)
                .Item(2) = LangStr(362)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Refills Adim.呼叫类型, then relabels the contacts form and the type column of each contact row.
    ''' </summary>
    Public Sub AFE4_Lang()
        Adim.呼叫类型(0) = LangStr(117)
        Adim.呼叫类型(1) = LangStr(118)
        Adim.呼叫类型(2) = LangStr(119)

        With AFE4联系人
            .BNAdd.Text = LangStr(307)
            .BNdel.Text = LangStr(308)
            .BN关闭.Text = LangStr(44)

            .ColumnName.HeaderText = LangStr(380)
            .ColumnID.HeaderText = LangStr(381)
            .ColumnTY.HeaderText = LangStr(382)


            Dim PP As Integer, EP As Object
            Forminit = True
            PP = .DGV.Rows.Count
            If PP > 0 Then
                For B1 As Integer = 0 To PP - 1
                    ' E4P maps grid row B1 to a contact entry, and E4TY gives that entry's call
                    ' type as an offset from 117. Type 1, for example, shows LangStr(118).
                    EP = E4P(B1)
                    .DGV.Rows(B1).Cells(3).Value = LangStr(117 + E4TY(EP))
                Next
            End If
            Forminit = False

        End With

    End Sub

    ''' <summary>
    ''' Relabels the receive group form; column U here uses LangStr(294), unlike the zone and scan
    ''' forms, which use LangStr(363).
    ''' </summary>
    Public Sub AFE5_Lang()
        With AFE5接收组
            .GB接收组列表.Text = LangStr(24)
            .BNAdd.Text = LangStr(307)
            .BNDel.Text = LangStr(308)
            .Column1.HeaderText = LangStr(368)
            .ColumnM.HeaderText = LangStr(351)
            .ColumnU.HeaderText = LangStr(294)
            .ColumnID.HeaderText = LangStr(381)

            .CK无成员删除列表.Text = LangStr(386)

        End With
    End Sub

    ''' <summary>
    ''' Relabels the encryption key form: button texts, column headers and the voice encryption
    ''' check box.
    ''' </summary>
    Public Sub AFE7_Lang()
        With AFE7加密
            .BNAdd.Text = LangStr(307)
            .BNDel.Text = LangStr(308)
            .BN关闭.Text = LangStr(44)
            .Column1.HeaderText = LangStr(390)
            .Column2.HeaderText = LangStr(391)
            .Column3.HeaderText = LangStr(392)
            .Column4.HeaderText = LangStr(393)
            .Column5.HeaderText = LangStr(394)
            .CK语音加密.Text = LangStr(395)

        End With

    End Sub

    ''' <summary>
    ''' Relabels the basic digital settings form AFA. Labels only, no lists or grids.
    ''' </summary>
    Public Sub Lang_AFADMR基本设置()
        With AFA
            .LB本机别名.Text = LangStr(415)
            .LB本机ID数字.Text = LangStr(401)
            .LB组呼保持时间.Text = LangStr(402)
            .LB个呼保持时间.Text = LangStr(403)
            .LB优先信道保持时间.Text = LangStr(404)
            .LB远程监听持续时间.Text = LangStr(405)
            .LB遥死解码源ID.Text = LangStr(406)
            .CK遥晕激活解码.Text = LangStr(414)
            .CK呼叫提示解码.Text = LangStr(408)
            .CK远程监听解码.Text = LangStr(409)
            .CK对讲机检查解码.Text = LangStr(411)
            .UGB数字解码.Text = LangStr(412)
            .LB头帧.Text = LangStr(413)

        End With

    End Sub

    ''' <summary>
    ''' Relabels the digital alarm form AF5. Its lists are written only when they hold at least the
    ''' checked number of entries.
    ''' </summary>
    Public Sub Lang_AF5数字告警()
        With AF5
            .BNAdd.Text = LangStr(307)
            .BNDel.Text = LangStr(308)
            .Column1.HeaderText = LangStr(450)
            .LB报警系统列名.Text = LangStr(450)
            .LB报警类型.Text = LangStr(451)
            .LB报警跳转信道.Text = LangStr(452)
            .LB报警模式.Text = LangStr(453)
            .LB礼貌发射次数.Text = LangStr(454)
            .LB不礼貌发射次数.Text = LangStr(455)
            .LB热麦克持续时间.Text = LangStr(456)
            .LB接收持续时间.Text = LangStr(457)
            ' Alarm types use five consecutive indices, 458 to 462, in list order.
            If .CB报警类型.Items.Count >= 5 Then
                .CB报警类型.Items(0) = LangStr(458)
                .CB报警类型.Items(1) = LangStr(459)
                .CB报警类型.Items(2) = LangStr(460)
                .CB报警类型.Items(3) = LangStr(461)
                .CB报警类型.Items(4) = LangStr(462)
            End If
            If .CB报警跳转信道.Items.Count >= 1 Then
                .CB报警跳转信道.Items(0) = LangStr(361)
            End If
            If .CB报警模式.Items.Count >= 2 Then
                .CB报警模式.Items(0) = LangStr(463)
                .CB报警模式.Items(1) = LangStr(464)
                .CB报警模式.Items(2) = LangStr(465)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Sets the same GPS labels as the WorkGPS branch of AF2_Lang, but with no WorkGPS check.
    ''' CB固定距离报告间隔 and the two report check boxes are not touched.
    ''' </summary>
    Public Sub Lang_AF32GPS()
        Dim tt As String
        With AF2A
            tt = LangStr(700)
            .UGGPS.Text = LangStr(700)
            .CK定位系统.Text = LangStr(701)
            .CK定位回报.Text = LangStr(702)
            .LB时区.Text = LangStr(703)
            tt = LangStr(704)
            .LB目标ID.Text = tt
            .LB命令ID.Text = LangStr(705)
            .LB定时报告间隔.Text = LangStr(707)
            .LB固定距离报告间隔.Text = LangStr(708)
            .LB数据最大有效期.Text = LangStr(709)

        End With
    End Sub


    ''' <summary>
    ''' Relabels the message dialog. BNyes and BNyes4 share LangStr(513), and BNno takes
    ''' LangStr(514), the same pair used for the receive-only column.
    ''' </summary>
    Public Sub Lang_AFmsg()
        With AFmsg
            .Button1.Text = LangStr(512)
            .BNyes.Text = LangStr(513)
            .BNno.Text = LangStr(514)
            .BNcancel.Text = LangStr(515)
            .BNyes4.Text = LangStr(513)
        End With

    End Sub


    ''' <summary>
    ''' Relabels the read dialog. Its title uses the same text as the read menu item and toolbar
    ''' button.
    ''' </summary>
    Public Sub Lang_AF读频()
        With AF读频
            .Text = LangStr(141)
            .BNok.Text = LangStr(171)
            .BNcancel.Text = LangStr(146)
            .CK读取前保存数据.Text = LangStr(176)
            .CK结束后离开.Text = LangStr(175)
            .CK结束提示.Text = LangStr(186)

        End With
    End Sub

    ''' <summary>
    ''' Relabels the write dialog. Its title matches the write menu item, and LB密码 shares
    ''' LangStr(69) with the password texts elsewhere.
    ''' </summary>
    Public Sub Lang_AF写频()
        With AF写频
            .Text = LangStr(142)
            .BNok.Text = LangStr(145)
            .BNcancel.Text = LangStr(146)
            .CK结束后离开.Text = LangStr(175)
            .CK结束提示.Text = LangStr(186)
            .CKID自动增1.Text = LangStr(143)
            .LB本机ID.Text = LangStr(144)
            .CK时钟同步.Text = LangStr(147)
            .BNCodedone.Text = LangStr(171)
            .LB密码.Text = LangStr(69)
        End With

    End Sub

    ''' <summary>
    ''' Sets the same three AFISP texts as AFISP_lang; AF_Lang sets only the form title.
    ''' </summary>
    Public Sub Lang_ISP()
        With AFISP
            .BN升级.Text = LangStr(134)
            .CK结束提示.Text = LangStr(186)
            .CK结束后离开.Text = LangStr(175)

        End With
    End Sub
    ''' <summary>
    ''' Relabels the port dialog. Its title uses LangStr(99), the same text as ToolStripCOM and the
    ''' AFcom title set in AF_Lang.
    ''' </summary>
    Public Sub AFcom_Lang()
        With AFcom
            .Text = LangStr(99)
            .BNok.Text = LangStr(512)
            .BNcancel.Text = LangStr(146)
            .Button1.Text = LangStr(295)

        End With
    End Sub

    ''' <summary>
    ''' Has the same effect as Lang_ISP, with the two check box texts set in the opposite order.
    ''' </summary>
    Public Sub AFISP_lang()
        With AFISP
            .BN升级.Text = LangStr(134)
            .CK结束后离开.Text = LangStr(175)
            .CK结束提示.Text = LangStr(186)
        End With
    End Sub

    ''' <summary>
    ''' Relabels the password dialog: the form title and LB密码 share LangStr(69).
    ''' </summary>
    Public Sub AFMA_Lang()
        Dim TT
        With AFMA
            .Text = LangStr(69)
            .LB密码.Text = LangStr(69)
            .BNok.Text = LangStr(512)
            .BNcancel.Text = LangStr(146)
        End With
    End Sub

    ''' <summary>
    ''' An empty list is left alone; otherwise its first entry becomes LangStr(1900).
    ''' </summary>
    Public Sub LTnone(ob As ListBox)
        If ob.Items.Count > 0 Then ob.Items(0) = LangStr(1900)
    End Sub
    ''' <summary>
    ''' Same rule as LTnone, but the Object parameter is late-bound, so it works with any control
    ''' that has an Items collection, such as the combo boxes passed in AF数字信道_Lang.
    ''' </summary>
    Public Sub OBnone(ob As Object)
        If ob.Items.Count > 0 Then ob.Items(0) = LangStr(1900)
    End Sub
End Module
