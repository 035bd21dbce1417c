Imports System.Linq

''' <summary>
''' Saves the main window's data to a text file and checks its layout. The file holds the model
''' line, then lines led by a seven-character label and hex bytes, in a fixed order of ranges, with
''' only channels marked in use.
''' </summary>
Public Class SaveTests
    <Fact>
    Public Sub SaveWritesTheModelThenEachLabelledRangeAndOnlyUsedChannels()
        UI.Run(Sub()
                   UI.Start("[Run]", "Model= R8", "Language = English", "Comport =")
                   E4num = 0 : E5num = 0 : E7num = 0 : EMnum = 0 : EMLnum = 0 : E0num = 0 : E1num = 0
                   Array.Clear(WW08, 0, WW08.Length)
                   WW02(16) = &HAB
                   WW05(784) = 1
                   ' Channel records are 72 bytes from offset 16; this marks the third one, and
                   ' byte 66 set to 1 makes it the only channel written, as 08CH03.
                   WW08(16 + 2 * 72) = &H5A
                   WW08(16 + 2 * 72 + 66) = 1
                   Dim F = IO.Path.Combine(IO.Path.GetTempPath(), "valredex-save.dat")
                   UI.Forms.AF.DataSave(F)
                   Dim Lines = IO.File.ReadAllLines(F)
                   Assert.Equal("Model=R8", Lines(0))
                   Dim Labels = Lines.Skip(1).Where(Function(S) S <> "").Select(Function(S) S.Substring(0, 7)).ToList()
                   Assert.Equal({"010001 ", "010002 "}, Labels.Take(2))
                   Assert.True(Labels.IndexOf("020000 ") < Labels.IndexOf("050000 "))
                   Assert.True(Labels.IndexOf("050000 ") < Labels.IndexOf("0A0000 "))
                   Assert.True(Labels.IndexOf("0A0000 ") < Labels.IndexOf("KL0001 "))
                   Assert.StartsWith("020000 AB 00", Lines.Single(Function(S) S.StartsWith("020000")))
                   Assert.StartsWith("050000 01 ", Lines.Single(Function(S) S.StartsWith("050000")))
                   Assert.Equal({"08CH03 "}, Labels.Where(Function(S) S.StartsWith("08")))
                   Assert.StartsWith("08CH03 5A 00", Lines.Single(Function(S) S.StartsWith("08CH03")))
                   ' Saving also stores the folder, without its trailing slash, in Filepath.
                   Assert.Equal(IO.Path.GetTempPath().TrimEnd("/"c), Filepath)
               End Sub)
    End Sub
End Class
