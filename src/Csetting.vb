' Loads Setting.ini from the program folder into shared module state and the main form, and writes
' that state back to the file. SettingINI builds a default file through Setting重建 when none
' exists, reads its lines into SetLang, and parses each "key = value" line. It then applies the
' language to the menus and window title. SettingINI_save rebuilds SetLang from LangCode, Langss,
' DEbugWrite, DebugeVisible and the other fields, so a later save writes back what loading found.
' OPENMenuitem_click changes the model and then saves.
Option Explicit On
Imports System

Imports System.IO.Ports
Imports System.IO
Imports System.Drawing.Drawing2D

Imports System.Reflection

Imports NAudio.CoreAudioApi.Interfaces
Imports System.Runtime.InteropServices.Marshal
Imports System.Security.Cryptography
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Data.SqlTypes
Imports System.Net.Sockets
Imports System.Windows.Forms.ComponentModel.Com2Interop.IManagedPropertyGridOption
Imports System.Windows.Forms.ComponentModel.Com2Interop


Module Csetting

    Public LangFlag As Boolean '调用过选择语言后的标志位
    Public LangCode As Integer = 1 '0=Chinese  1=English   2=Korean
    Public LangCodeOld As Integer  '0=Chinese  1=English   2=Korean
    Public TVDebug As Boolean = False '测试强制保存
    Public Logsave As Boolean = False '测试强制保存
    Public Langss As String = "" '给语言
    ''' <summary>
    ''' OPENMenuitem_click writes the model name into column 10 of rows 0 to 2, so the tree's first
    ''' node shows it whatever language is selected.
    ''' </summary>
    Public LS(3, 2000) As String '语言菜单 ""= 英文  "Chinese"= 中文    "Korean"=韩文   
    Public DEbugWrite As String
    Public Setnum As Int16 'languase txt length
    Public UpDataLoad As String
    Public Filepath As String
    Public DebugeVisible As Boolean = False '隐藏选择选项

    Public ComportINI As String = "" 'com 口


    ''' <summary>
    ''' Holds the lines of Setting.ini for both loading and saving (indices 0 to 1000); Setnum is
    ''' the number of lines loaded.
    ''' </summary>
    Public SetLang(1000) As String  'Setting.ini LB
    Public SetINI(1000) As String   'Setting.ini  
    Public Version As String = "1.0.0.0"
    Public Sub SettingINI()

        Dim F As String = Application.StartupPath() + "\Setting.ini"

        Dim A As Int32
        Dim Str As String
        Dim Key As String
        Dim InL As Int32
        Dim key1 As String
        Dim K As Int32

        ' Dir returns an empty string for a missing file, which compares equal to Nothing, so a
        ' missing file is rebuilt before it is loaded.
        If FileSystem.Dir(F) = Nothing Then
            Call Setting重建(SetLang, Setnum)
        End If
        Try
            ' If loading throws, Runcode becomes False but parsing still runs over whatever
            ' SetLang already holds.
            Runcode = FileLoad(F, SetLang, Setnum)
        Catch ex As Exception
            Runcode = False

        End Try

        ' Defaults are reset first, so a file without a model line gives ModelType 2 and one
        ' without a comport line leaves ComportINI empty.
        A = 0
        ModelType = 2
        ComportINI = ""

        For K = 0 To Setnum - 1

            Str = Trim(SetLang(K))
            If Str = "" Then
                Continue For
            End If
            ' StrB keeps the original case. Keys and most values are matched in lower case, but
            ' model names are compared with the original-case text StrA.
            Dim StrB = Str
            Str = Str.ToLower
            InL = InStr(Str, "=")
            ' Lines without "=", such as the "[Run]" header, are skipped.
            If InL > 0 Then
                Key = Trim(Mid(Str, 1, InL - 1))
                key1 = Trim(Mid(Str, InL + 1, Str.Length - InL))

                Dim StrA = Trim(Mid(StrB, InL + 1, Str.Length - InL))
                Select Case Key

                    Case "debuge", "debug"

                        ' The mere presence of a debug line sets DebugeVisible, so SettingINI_save
                        ' writes DEbugWrite back even when it is false.
                        DebugeVisible = True

                        ' debug=true forces Chinese and shows the language menus. A language line
                        ' later in the file can still change Langss and LangCode, because the
                        ' settings after the loop use the last values.
                        If key1 = "true" Then
                            TVDebug = True
                            DEbugWrite = "debug=true"
                            Call LangShow(True)
                            Langss = "Chinese"
                            LangCode = 0
                            Call LangCheck(LangCode)
                            AF.ToolRunMess.Visible = True
                        Else
                            TVDebug = False
                            DEbugWrite = "debug=false"
                            AF.ToolRunMess.Visible = False
                        End If

                    Case "updataload"
                        UpDataLoad = Trim(key1)
                        AFISP.TextBox1.Text = Trim(key1)
                    Case "version"

                        Version = UCase(key1)

                    Case "path"

                        Filepath = key1

                    Case "comport"
                        ' Example: "comport = com3" gives key1 "com3", which is longer than 3
                        ' characters, starts with "com", and Val("3") is 3, so ComportINI becomes
                        ' "COM3". "com0" and "com" are ignored.
                        If key1.Length > 3 Then
                            If Mid(key1, 1, 3).ToUpper = "COM" And Val(Mid(key1, 4, key1.Length - 3)) > 0 Then
                                ComportINI = key1.ToUpper
                                Com可用清单(0) = ComportINI
                            End If
                        End If

                    Case "model"

                        ' Model names must match a ModelnameList entry exactly. Any other value
                        ' falls back to entry 2.
                        If WorkModelList Then
                            Select Case StrA

                                Case ModelnameList(0)
                                    ModelType = 0
                                Case ModelnameList(1)
                                    ModelType = 1
                                Case ModelnameList(2)
                                    ModelType = 2
                                Case Else
                                    ModelType = 2
                            End Select
                            Modelname = ModelnameList(ModelType)
                        End If

                    Case "language" '设置 语言 在Setting.ini 中
                        Select Case key1.ToLower

                            Case "chinese" '语言菜单 ""= 英文  "Chinese"= 中文    "Korean"=韩文       
                                LangCode = 0
                                Langss = "Chinese"
                            Case "korean"

                                LangCode = 2
                                Langss = "Korean"

                            Case "english"
                                LangCode = 1
                                Langss = "English" 'LangCode 0--chinese
                            Case ""
                                LangCode = 1
                                Langss = ""
                            ' An unrecognised language falls back to English or Chinese depending
                            ' on WorkENG.
                            Case Else
                                If WorkENG Then
                                    Langss = "" : LangCode = 1
                                Else
                                    Langss = "Chinese" : LangCode = 0
                                End If

                        End Select

                End Select
            End If
        Next
        '--------------设置语言--------------'
        If Langss = "" Then
            LangCode = 1
            Call LangShow(False)
        Else
            Call LangShow(True)
        End If
        Call LangCheck(LangCode)
        AF.Text = LangStr(0) & ProgVer & ProgDate
        Dim A1 As String = LangStr(10)
        AF.TreeView1.Nodes.Item(0).Text = A1


    End Sub

    Public Sub LangShow(ByVal BL As Boolean)
        AF.Toolchinese.Visible = BL
        AF.ToolEnglish.Visible = BL
        AF.LEnglish.Visible = BL
        AF.LChinese.Visible = BL
    End Sub

    ''' <summary>
    ''' The clicked menu item's text becomes the model name. It is shown in the tree and the
    ''' test-mode label, the model is applied only when ModelListGet returns True, and the settings
    ''' are saved every time.
    ''' </summary>
    Public Sub OPENMenuitem_click(ByVal sender As Object, ByVal e As EventArgs)
        Dim FileName As String
        FileName = sender.text
        Modelname = FileName
        LS(0, 10) = Modelname
        LS(1, 10) = Modelname
        LS(2, 10) = Modelname
        AF.TreeView1.Nodes.Item(0).Text = Modelname
        AF1.TTMcuMode.Text = Modelname '测试模式
        If ModelListGet(FileName) Then MModel()
        SettingINI_save()
    End Sub
    '----------------------------------------------------------------------------------------------
    '--正常模式状态勾选 
    Public Sub LangCheck(ByVal N As Integer)
        With AF
            Select Case N
                Case 1
                    .LChinese.Checked = False
                    .LEnglish.Checked = True
                    .L韩文.Checked = False

                Case 2
                    .L韩文.Checked = True
                    .LEnglish.Checked = False
                    .LChinese.Checked = False
                Case Else
                    ' Any code other than 1 or 2 is treated as Chinese and stored back into
                    ' LangCode as 0.
                    N = 0
                    .LEnglish.Checked = False
                    .L韩文.Checked = False
                    .LChinese.Checked = True
            End Select
            LangCode = N
        End With
    End Sub

    '-----因文本缺少重建-------------------
    Public Sub Setting重建(ByRef A() As String, ByRef N As Integer)
        P = 0
        A(P) = "[Run]"
        ' The Model line uses the default name ModelnameDF, and a Language line is written only
        ' when Langss is already set.
        If WorkModelList Then : P += 1 : A(P) = "Model= " & ModelnameDF : End If
        If Langss <> "" Then : P += 1 : A(P) = "Language = " & Langss : End If
        ' Writes empty UpDataLoad, Path and Comport entries, then an empty final entry at index P,
        ' before saving.
        P += 1 : A(P) = "UpDataLoad =" 'UpDataLoad
        P += 1 : A(P) = "Path =" 'Path
        P += 1 : A(P) = "Comport ="
        P += 1 : A(P) = ""

        Call FileSave11(Application.StartupPath() + "\Setting.ini", A, P, False)
    End Sub

    '----------------------------------------------------------------------------------------------
    '-1-设置 语言 在Setting.ini 中 Setting 写入到Setting.ini文件
    Public Sub SettingINI_save()
        ' I1 is the index of the last written line until the final increment, which turns it into
        ' the line count passed to FileSave11. With a model and a language but no debug line,
        ' indices 0 to 5 are filled and I1 is 6.
        Dim I1 As UInt32 = 0

        SetLang(I1) = "[Run]"

        If WorkModelList Then
            I1 += 1
            SetLang(I1) = "Model= " & Modelname
        End If
        If Langss <> "" Then
            I1 += 1
            SetLang(I1) = "Language = " & Langss
        End If
        ' The debug line is written only if one was present when the file was loaded.
        If DebugeVisible Then
            I1 += 1
            SetLang(I1) = DEbugWrite
        End If

        I1 += 1
        SetLang(I1) = "UpDataLoad = " & UpDataLoad
        I1 += 1
        SetLang(I1) = "Path = " & Filepath
        I1 += 1
        SetLang(I1) = "Comport = " & ComportINI

        I1 += 1
        Dim F1 As String = Application.StartupPath() + "\Setting.ini"
        Call FileSave11(F1, SetLang, I1, True)

    End Sub

End Module
