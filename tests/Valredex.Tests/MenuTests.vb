Imports System.Linq

''' <summary>
''' Checks that the language and model menu items change the text of open windows and write the
''' choice back to Setting.ini, so that rereading the file restores it.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub LanguageItemsRetranslateEveryWindowAndAreKeptInSettingIni()
        UI.Run(Sub()
                   UI.Start("[Run]", "Model= R8", "Language = English", "Comport =")
                   Assert.True(UI.Forms.AF.LChinese.Available)
                   UI.Forms.AF.LChinese.PerformClick()
                   Assert.Equal("文件", UI.Forms.AF.FileMenu.Text)
                   Assert.Equal("基本信息", UI.Forms.AF.TreeView1.Nodes(0).Nodes(0).Text)
                   Assert.Equal(LS(0, 76), UI.Forms.AF2A.CK单独工作.Text)
                   ' The rewrite keeps the first two lines, replaces the language line and writes
                   ' an UpDataLoad line where Comport stood, six lines in all.
                   Dim Saved = IO.File.ReadAllLines(UI.SettingFile)
                   Assert.Equal({"[Run]", "Model= R8", "Language = Chinese", "UpDataLoad = "}, Saved.Take(4))
                   Assert.Equal(6, Saved.Length)

                   UI.Forms.AF.L韩文.PerformClick()
                   Assert.Equal("파일", UI.Forms.AF.FileMenu.Text)
                   ' Clearing the globals before SettingINI proves the Korean choice comes back
                   ' from the file, as code 2.
                   LangCode = 1 : Langss = ""
                   SettingINI()
                   Assert.Equal(2, LangCode)
                   Assert.Equal("Korean", Langss)
               End Sub)
    End Sub

    <Fact>
    Public Sub ModelItemRetitlesTheWindowAndIsKeptInSettingIni()
        UI.Run(Sub()
                   UI.Start("[Run]", "Model= R8", "Language = English", "Comport =")
                   UI.Forms.AF.TModel1.PerformClick()
                   Assert.Equal("R7", UI.Forms.AF.Text)
                   Assert.Equal("R7", UI.Forms.AF.TreeView1.Nodes(0).Text)
                   Assert.Equal("R7", UI.Forms.AFAbout.LBmodel.Text)
                   Assert.True(UI.Forms.AF.TModel1.Checked)
                   Assert.Contains("Model= R7", IO.File.ReadAllLines(UI.SettingFile))
               End Sub)
    End Sub
End Class
