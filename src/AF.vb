Public Class AF

    <STAThread()>
    Shared Sub Main()
        Application.EnableVisualStyles()
        Application.Run(My.Forms.AF)
    End Sub

    Public Sub New()
        InitializeComponent()
        AddHandler TModel0.Click, AddressOf OPENMenuitem_click
        AddHandler TModel1.Click, AddressOf OPENMenuitem_click
        AddHandler TModel2.Click, AddressOf OPENMenuitem_click
    End Sub

    Private Sub AF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lang_init()
        SettingINI()
        If ModelListGet(Modelname) Then MModel()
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
        LangCheck(Code)
        LangAll()
        SettingINI_save()
    End Sub

    Private Sub HelpMenu_Click(sender As Object, e As EventArgs) Handles HelpMenu.Click
        AFAbout.ShowDialog()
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
