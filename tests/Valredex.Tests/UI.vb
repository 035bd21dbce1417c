Imports System.Threading
Imports System.Collections.Concurrent

''' <summary>
''' Runs each test body on one lasting STA thread, so the program's default form instances
''' (My.Forms) are the same for every test, as they are for the program's own UI thread.
''' </summary>
Module UI
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim T As New Thread(Sub()
                                For Each A In Work.GetConsumingEnumerable()
                                    A()
                                Next
                            End Sub)
        T.SetApartmentState(ApartmentState.STA)
        T.IsBackground = True
        T.Start()
        Return T
    End Function

    Public Sub Run(Body As Action)
        Dim Failure As Exception = Nothing
        Dim Done As New ManualResetEventSlim
        Work.Add(Sub()
                     Try
                         Body()
                     Catch ex As Exception
                         Failure = ex
                     Finally
                         Done.Set()
                     End Try
                 End Sub)
        Done.Wait()
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    Public ReadOnly Property Forms As Valredex.My.MyProject.MyForms
        Get
            Return Valredex.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property SettingFile As String
        Get
            Return Application.StartupPath & "/Setting.ini"
        End Get
    End Property

    ''' <summary>
    ''' Shows the main window, or reruns its Load, from a Setting.ini with these lines.
    ''' </summary>
    Public Sub Start(ParamArray Lines() As String)
        IO.File.WriteAllLines(SettingFile, Lines)
        If Not Forms.AF.Visible Then
            Forms.AF.Show()
            Return
        End If
        Forms.AF.Close4ToolStripMenuItem.PerformClick()
        Dim Load = GetType(Valredex.AF).GetMethod("AF_Load", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Load.Invoke(Forms.AF, {Forms.AF, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Starts in English as R8 with this Comport, answers the message boxes, and opens the Record
    ''' page.
    ''' </summary>
    Public Sub OpenRecordPage(Optional Port As String = "")
        Start("[Run]", "Model= R8", "Language = English", "Comport = " & Port)
        AnswerMessages()
        Forms.AF.PageOpen(Forms.AF.TreeView1.Nodes.Find("NodeRecord", True)(0))
    End Sub

    Public ReadOnly Told As New List(Of String)
    Private Closer As System.Windows.Forms.Timer

    ''' <summary>
    ''' Answers the program's message boxes from now on: each one shown is noted in Told and
    ''' closed.
    ''' </summary>
    Public Sub AnswerMessages()
        Told.Clear()
        If Closer IsNot Nothing Then Return
        Closer = New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler Closer.Tick, Sub()
                                    If Forms.AFmsg.Visible Then
                                        Told.Add(Forms.AFmsg.Label1.Text)
                                        Forms.AFmsg.Close()
                                    End If
                                End Sub
        Closer.Start()
    End Sub
End Module
