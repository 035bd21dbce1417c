Imports System.Linq

''' <summary>
''' Checks that a missing Setting.ini is rewritten with the default model and an empty Comport. A
''' written file then sets the model, language code 0 for Chinese, and the port on start.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MissingSettingIniIsRebuiltThenItsLanguageModelAndPortAreRead()
        UI.Run(Sub()
                   IO.File.Delete(UI.SettingFile)
                   Lang_init()
                   SettingINI()
                   Dim Rebuilt = IO.File.ReadAllLines(UI.SettingFile)
                   Assert.Equal({"[Run]", "Model= " & ModelnameDF}, Rebuilt.Take(2))
                   Assert.Contains("Comport =", Rebuilt)

                   UI.Start("[Run]", "Model= R7", "Language = Chinese", "Comport = COM7")
                   Assert.Equal("R7", Modelname)
                   Assert.Equal(0, LangCode)
                   Assert.Equal("COM7", ComportINI)
                   Assert.Equal("R7", UI.Forms.AF.Text)
                   Assert.Equal("文件", UI.Forms.AF.FileMenu.Text)
               End Sub)
    End Sub
End Class
