''' <summary>
''' The program's main window, started from Main, which opens the editing pages as maximized MDI
''' children when a tree node is clicked, switches the interface language and saves the radio's data
''' file. Load prepares the language tables and settings, loads the model, then translates every
''' window. Pages are default form instances: some are refilled before showing, and all are hidden
''' rather than closed. Saving fills WDAT with data lines, writes them to the chosen file and keeps
''' its folder in Setting.ini.
''' </summary>
Public Class AF

    <STAThread()>
    Shared Sub Main()
        Application.EnableVisualStyles()
        ' Running the default instance makes it the AF that other code reaches by name, such as
        ' the Record page's AF.SerialPort1.
        Application.Run(My.Forms.AF)
    End Sub

    Public Sub New()
        InitializeComponent()
        ' The three model items are wired here, after InitializeComponent has created them, and
        ' share one handler.
        AddHandler TModel0.Click, AddressOf OPENMenuitem_click
        AddHandler TModel1.Click, AddressOf OPENMenuitem_click
        AddHandler TModel2.Click, AddressOf OPENMenuitem_click
    End Sub

    Private Sub AF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lang_init()
        SettingINI()
        If ModelListGet(Modelname) Then MModel()
        ' Translation comes after the settings and model are loaded so every window ends up in the
        ' chosen language.
        LangAll()
        TreeView1.ExpandAll()
    End Sub

    Private Sub LChinese_Click(sender As Object, e As EventArgs) Handles LChinese.Click, Toolchinese.Click
        LangSet("Chinese", 0)
    End Sub

    Private Sub LEnglish_Click(sender As Object, e As EventArgs) Handles LEnglish.Click, ToolEnglish.Click
        LangSet("English", 1)
    End Sub

    Private Sub L韩文_Click(sender As Object, e As EventArgs) Handles L韩文.Click
        LangSet("Korean", 2)
    End Sub

    ''' <summary>
    ''' Switches every window to the language and keeps it in Setting.ini.
    ''' </summary>
    Private Sub LangSet(L As String, Code As Integer)
        Langss = L
        ' The callers pair Chinese with 0, English with 1 and Korean with 2; LangAll shows the new
        ' texts at once, and the save keeps the choice for the next start.
        LangCheck(Code)
        LangAll()
        SettingINI_save()
    End Sub

    Private Sub HelpMenu_Click(sender As Object, e As EventArgs) Handles HelpMenu.Click
        AFAbout.ShowDialog()
    End Sub

    Private Sub TreeView1_NodeMouseClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        PageOpen(e.Node)
    End Sub

    ''' <summary>
    ''' Opens the node's page inside the main window; a page with setup code is first refilled
    ''' from the data blocks.
    ''' </summary>
    Public Sub PageOpen(Node As TreeNode)
        Dim F As Form
        Select Case Node.Name
            Case "NodeBasic" : F = AF1
            Case "NodeGeneralSettings"
                SET_AF2A(ModelType)
                AF2setup()
                F = AF2A
            Case "NodeTones" : F = AF4
            Case "NodeButton"
                AF3setup()
                Lang_AF3按键()
                F = AF3
            Case "NodeZone" : F = AFE0区域
            Case "NodeScan" : F = AFE1扫描
            Case "NodeAnalogChannel" : F = AFCA
            Case "NodeDigitalChannel" : F = AF6数字信道1
            Case "NodeDigitalSettings" : F = AFA
            Case "NodeDigitalContacts" : F = AFE4联系人
            Case "NodeRxGroupList" : F = AFE5接收组
            Case "NodeVoiceEncryption" : F = AFE7加密
            Case "NodeMessage"
                AFmessageDGV_init()
                AFML_BNset()
                F = AFML
            Case "NodeDigitalEmergency" : F = AF5
            Case "NodeRecord"
                AFREC.ComListInit()
                F = AFREC
            ' Any other node name shows nothing, and returning keeps F, unassigned on this path,
            ' from being used below.
            Case Else : Return
        End Select
        ' Each page is one default instance, so a second click shows the same form again, and
        ' BringToFront raises it when it is already open behind others.
        F.MdiParent = Me
        F.WindowState = FormWindowState.Maximized
        F.Show()
        F.BringToFront()
    End Sub

    Private Sub CloseOTHERMenuItem_Click(sender As Object, e As EventArgs) Handles CloseOTHERMenuItem.Click
        For Each F As Form In MdiChildren
            ' Hidden pages keep their state and come back through PageOpen.
            If F IsNot ActiveMdiChild Then F.Hide()
        Next
    End Sub

    Private Sub Close4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Close4ToolStripMenuItem.Click
        For Each F As Form In MdiChildren
            F.Hide()
        Next
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click, SaveToolStripButton.Click
        Using D As New SaveFileDialog
            D.Filter = "*.dat|*.dat"
            D.FileName = Modelname & ".dat"
            ' The name defaults to the model, e.g. "R8.dat", and the folder falls back to the
            ' program's own when the remembered one no longer exists.
            D.InitialDirectory = If(IO.Directory.Exists(Filepath), Filepath, Application.StartupPath)
            If D.ShowDialog() = DialogResult.OK Then DataSave(D.FileName)
        End Using
    End Sub

    ''' <summary>
    ''' Writes the radio's data to F as WWxxToFILE lays it out, and keeps its folder as Path; a
    ''' failure is told in the program's message box.
    ''' </summary>
    Public Sub DataSave(F As String)
        Dim L As Integer
        ' AndAlso skips the write when building the lines fails; FileSave writes WDAT(0) to
        ' WDAT(L) inclusive into a new file, so L = 9 gives ten lines.
        If WWxxToFILE(L) AndAlso FileSave(F, WDAT, L) Then
            ' Only a successful save changes the folder the next dialog opens in.
            Filepath = IO.Path.GetDirectoryName(F)
            SettingINI_save()
        Else
            FormMsgBox(LangStr(94), 601, LangStr(521))
        End If
    End Sub

    ''' <summary>
    ''' Translates the main window and every page into LangCode.
    ''' </summary>
    Private Sub LangAll()
        AF_Lang()
        AF1_Lang()
        AF2_Lang()
        Lang_AF3按键()
        AF4_Lang()
        AF数字信道_Lang()
        AFCHMD_Lang()
        AFCHA_Lang()
        AFML_Lang()
        AFE0_Lang()
        AFE1_Lang()
        AFE4_Lang()
        AFE5_Lang()
        AFE7_Lang()
        Lang_AFADMR基本设置()
        Lang_AF5数字告警()
        Lang_AF32GPS()
        Lang_AFmsg()
        Lang_AF读频()
        Lang_AF写频()
        Lang_ISP()
        AFcom_Lang()
        AFISP_lang()
        AFMA_Lang()
    End Sub
End Class
