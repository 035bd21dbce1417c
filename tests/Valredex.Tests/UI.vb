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
End Module
