Public Class AF

    <STAThread()>
    Shared Sub Main()
        Application.EnableVisualStyles()
        Application.Run(My.Forms.AF)
    End Sub

    Private Sub AF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lang_init()
        SettingINI()
        If ModelListGet(Modelname) Then MModel()
        LangAll()
        TreeView1.ExpandAll()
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
