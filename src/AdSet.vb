Module AdSet
    ''' <summary>
    ''' Number of entries that the last ModelListLoad call put in MList.
    ''' </summary>
    Public MLLn As Integer
    Public MList As New List(Of String)
    Public MLL(100, 10) As String
    ''' <summary>
    ''' Rebuilds the list on every call and then does an exact, case-sensitive match; on a miss
    ''' Modelname keeps its earlier value and False is returned.
    ''' </summary>
    Function ModelListGet(Cpsname As String) As Boolean
        Call ModelListLoad(MLL)
        ' MList.Contains uses default string equality, so "r7" does not match "R7".
        If MList.Contains(Cpsname) Then
            Modelname = Cpsname
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Must run after Modelname is set; a name with no Case below leaves ModelType, the flags and
    ''' the version globals at their earlier values.
    ''' </summary>
    Sub MModel()

        AF.HELPToolStripMenuItem.Visible = False
        AF.MenuItemAbout.Visible = False

        AF.HelpMenu.Text = D_Lang.LangStr(6)
        FreqBand = 1
        ' Built from Modelname before the Select, so it uses the name as it was passed in.
        PathNewLoad = System.Windows.Forms.Application.StartupPath & "\" & Modelname & ".dat"
        Superkey = "12345678"

        ' ModelType chosen here is the index that ModelItemCheck, SET_TreeViewText and SETicon
        ' read later.
        Select Case Modelname
            Case "R2"
                ModelType = 0
                MCUnameList(0) = Modelname
                ModelnameList(0) = Modelname
                MCUname = "R2"
                MCUname1 = MCUname
                MCUname2 = MCUname
                ' CPSset sets the program version/date globals and MCUset the MCU ones, including
                ' bytes 44 to 47 of RRMU.
                Call CPSset("T001", "2026", 6, 29)
                Call MCUset("1.0.0.0", "2026", 4, 20)
                F起始频率 = 400
                F终止频率 = 480
                WorkGPS = True
                WorkBT = True
                WorkTK = False
                WorkModelItem = True
                Work扰频 = False
                Work压扩 = False
            Case "R7"
                ModelType = 1
                Modelname = "R7"
                MCUnameList(1) = Modelname
                ModelnameList(1) = Modelname
                MCUname = "R7"
                MCUname1 = MCUname
                MCUname2 = MCUname
                Call CPSset("T001", "2026", 6, 29)
                Call MCUset("1.0.0.0", "2026", 6, 27)
                F起始频率 = 400
                F终止频率 = 480
                WorkGPS = True
                WorkBT = True
                WorkTK = False
                WorkModelItem = True
                Work扰频 = False
                Work压扩 = False
            Case "R8"
                ModelType = 2
                Modelname = "R8"
                MCUnameList(2) = Modelname
                ModelnameList(2) = Modelname
                MCUname = "R8"
                MCUname1 = MCUname
                MCUname2 = MCUname
                Call CPSset("T001", "2026", 6, 29)
                Call MCUset("1.0.0.0", "2026", 5, 29)
                F起始频率 = 400
                F终止频率 = 480
                WorkGPS = True
                WorkBT = True
                WorkTK = False
                WorkModelItem = True
                Work扰频 = False
                Work压扩 = False
            Case "D5"
                ModelType = 11
                Modelname = "D5"
                MCUnameList(2) = Modelname
                ModelnameList(2) = Modelname
                MCUname = "D5"
                MCUname1 = MCUname
                MCUname2 = MCUname
                Call CPSset("T001", "2026", 6, 1)
                Call MCUset("1.0.0.0", "2026", 5, 29)
                F起始频率 = 400
                F终止频率 = 480
                WorkGPS = False
                WorkBT = False
                WorkTK = False
                WorkModelItem = False
                Work扰频 = True
                Work压扩 = True
            Case "D9"
                ModelType = 12
                MCUnameList(2) = Modelname
                ModelnameList(2) = Modelname
                MCUname = "D9"
                MCUname1 = MCUname
                MCUname2 = MCUname
                Call CPSset("T001", "2026", 6, 1)
                Call MCUset("1.0.0.0", "2026", 4, 10)
                F起始频率 = 400
                F终止频率 = 480
                WorkGPS = False
                WorkBT = False
                WorkTK = False
                WorkModelItem = False
                Work扰频 = True
                Work压扩 = True
        End Select

        ' D5 and D9 have no entry in the model menu, so for them it is hidden.
        AF.ModelMenuitem.Visible = WorkModelItem
        ' Only types 0 to 2 set WorkModelItem, and those match the three TModel menu items.
        If WorkModelItem Then
            ModelItemCheck(ModelType)
        End If
        ModelnameDF = Modelname
        ' SETTITLE reads ProgTitle, so it has to be set before the calls below.
        ProgTitle = Modelname
        Lang当前信道 = D_Lang.LangStr(361)
        CHname(0) = Lang当前信道
        BL单呼停用紧急报警系统 = True
        BLSNwrite = True
        SCROLLset(True)
        ' Runs after ModelItemCheck and sets node 0 again; for types other than 9 both write
        ' Modelname.
        SET_TreeViewText(ModelType)
        SETicon(ModelType)
        SETTITLE(ModelType)

        SET_AliasLength(WorkAliasLength)

        ' Column 10 of rows 0 to 2 of LS holds the model name.
        LS(0, 10) = Modelname
        LS(1, 10) = Modelname
        LS(2, 10) = Modelname

        DFK1S = 0
        DFK1L = 1
        DFK2S = 3
        DFK2L = 2
        WorkKeyEM = True
        WorkKeyEMcheck = False
        DFTKS = 9
        DFTKL = 10
        ' Every model loads its key combo boxes from the same BSK_R8 array.
        Buttonarrayset_INIT(BSK_R8)
        AF3_Setup.KeyNoneCheck()
    End Sub

    ''' <summary>
    ''' Sets the three model menu items like radio buttons. For example, Z=1 checks TModel1 and
    ''' unchecks TModel0 and TModel2. Indices above 2 have no menu item, so a Z of 11 would leave
    ''' all of them unchecked.
    ''' </summary>
    Sub ModelItemCheck(ByVal Z As Integer)
        Dim M As Integer = UBound(ModelnameList)
        Dim Ch As Boolean
        For i = 0 To M
            If i = Z Then
                Ch = True
            Else
                Ch = False
            End If
            Select Case i
                Case 0
                    AF.TModel0.Checked = Ch
                Case 1
                    AF.TModel1.Checked = Ch
                Case 2
                    AF.TModel2.Checked = Ch
            End Select


        Next
        AF.TreeView1.Nodes(0).Text = Modelname

    End Sub
    ''' <summary>
    ''' Each call fills one short-press or long-press combo box from D, using the matching BSK
    ''' index.
    ''' </summary>
    Sub Buttonarrayset_INIT(ByVal D As Byte())
        Call ButtonArraySet(D, BSK1S, AF3.CB短按SK1)
        Call ButtonArraySet(D, BSK1L, AF3.CB长按SK1)
        Call ButtonArraySet(D, BSK2S, AF3.CB短按SK2)
        Call ButtonArraySet(D, BSK2L, AF3.CB长按SK2)
    End Sub


    ''' <summary>
    ''' Sets AutoScroll to the same value on a fixed set of forms and one panel.
    ''' </summary>
    Sub SCROLLset(ByVal bl As Boolean)
        AF1.AutoScroll = bl
        AF2A.AutoScroll = bl
        AF3.AutoScroll = bl
        AF3.Panel1.AutoScroll = bl
        AF4.AutoScroll = bl
        AF5.AutoScroll = bl
        AFA.AutoScroll = bl
        AFE0区域.AutoScroll = bl
        AFE1扫描.AutoScroll = bl
        AFE4联系人.AutoScroll = bl
        AFE5接收组.AutoScroll = bl
        AFE7加密.AutoScroll = bl
        AFMA.AutoScroll = bl
        AFML.AutoScroll = bl
    End Sub
    ''' <summary>
    ''' Applies a single alias length limit to every alias and name text box listed.
    ''' </summary>
    Sub SET_AliasLength(ByVal L As Integer)
        AFE0区域.TextBox1.MaxLength = L
        AFE1扫描.TextBox1.MaxLength = L
        AFE4联系人.Textbox1.MaxLength = L
        AFE5接收组.TextBox1.MaxLength = L
        AFE7加密.TextBox1.MaxLength = L
        AF5.TextBox1.MaxLength = L

        AFCA.TextBoxD.MaxLength = L
        AF6数字信道1.TextBoxD.MaxLength = L
        AF6数字信道1.TT信道别名.MaxLength = L
        AFCA.TextBoxD.MaxLength = L
        AFCA.TT信道别名.MaxLength = L
    End Sub
    ''' <summary>
    ''' Type 9 shows and places the short message format controls and hides MIC gain; every other
    ''' type does the reverse.
    ''' </summary>
    Sub SET_AF2A(ByVal M As Integer)
        With AF2A
            Select Case M
                Case 9
                    .LB短消息格式.Visible = True
                    .CB短消息格式.Visible = True
                    .LB短消息格式.Location = New System.Drawing.Point(354, 180)
                    .CB短消息格式.Location = New System.Drawing.Point(512, 180)

                    .LBMIC自动增益.Visible = False
                    .CBMIC自动增益.Visible = False
                Case Else
                    .LB短消息格式.Visible = False
                    .CB短消息格式.Visible = False

                    .LBMIC自动增益.Visible = True
                    .CBMIC自动增益.Visible = True

            End Select

        End With
    End Sub
    Sub SET_TreeViewText(ByVal M As Integer)
        Select Case M
            Case 9
                ' Type 9 shows a fixed label in place of the model name.
                AF.TreeView1.Nodes(0).Text = "P4"
            Case Else
                AF.TreeView1.Nodes(0).Text = Modelname
        End Select
    End Sub
    ''' <summary>
    ''' The main form icon changes only for type 9; the about form always gets WT2.
    ''' </summary>
    Sub SETicon(ByVal M As Integer)
        Dim A1 As Icon = My.Resources.WT2
        Select Case M
            Case 1
            Case 9
                AF.Icon = My.Resources.Resource1.R64
        End Select

        AFAbout.Icon = A1
    End Sub
    Sub SETTITLE(ByVal M As Integer)
        AF.Text = ProgTitle
        AFAbout.LBmodel.Text = ProgTitle

    End Sub

    ''' <summary>
    ''' SM and SD are read as hex digits. 6 becomes "&amp;H6" = 6, but 12 becomes "&amp;H12" = 18,
    ''' so each decimal digit lands in one hex nibble before HEXss formats it.
    ''' </summary>
    Sub CPSset(ByVal SVER As String, ByVal SY As String, ByVal SM As Byte, ByVal SD As Byte)
        ' ProgVer is padded on both sides and Prog版本 only at the end.
        ProgVer = " " & SVER & " "
        Prog版本 = SVER & " "
        ProgVerDF = SVER
        ProgDateY = SY
        ProgMM = SM
        Progdd = SD
        ProgDateM = HEXss(CByte("&H" & SM))
        ProgDateD = HEXss(CByte("&H" & SD))
        ProgDateDF = ProgDateY & "-" & ProgDateM & "-" & ProgDateD
        ProgDate = ProgDateDF
    End Sub
    ''' <summary>
    ''' Packs the date in the same digit-per-nibble way. For example, year "1999" gives 0x19 and
    ''' 0x99, and month 12 gives 0x12. SY needs four hex-digit characters, or CByte fails.
    ''' </summary>
    Sub MCUset(ByVal SVER As String, ByVal SY As String, ByVal SM As Byte, ByVal SD As Byte)
        MCUversion = SVER
        MCUversionR = SVER
        MCUversionDF = SVER

        RRMU(44) = CByte("&H" & Mid(SY, 1, 2))
        RRMU(45) = CByte("&H" & Mid(SY, 3, 2))
        RRMU(46) = CByte("&H" & CStr(SM))
        RRMU(47) = CByte("&H" & CStr(SD))
        ' MCUDatess gets RRMU only after bytes 44 to 47 are written, so this order must stay.
        MCUDateDF = MCUDatess(RRMU)
        MCUDate = MCUDateDF
        MCUDateR = MCUDateDF

    End Sub
    ''' <summary>
    ''' Fills the model list (MList, and column 0 of M) with the models of ModelnameList.
    ''' </summary>
    Sub ModelListLoad(ByRef M(,) As String)
        ' Clearing first keeps repeated ModelListGet calls from adding the same names again.
        MList.Clear()
        For I As Integer = 0 To UBound(ModelnameList)
            M(I, 0) = ModelnameList(I)
            MList.Add(ModelnameList(I))
        Next
        ' Equals the number of entries in ModelnameList, because each one is added once.
        MLLn = MList.Count
    End Sub
End Module
