''' <summary>
''' Text files: Setting.ini, the radio data file, logs. BLnew True writes a new file, False
''' appends to it.
''' </summary>
Module File_Save

    ''' <summary>
    ''' Writes lines A(0) to A(N) into a new file F.
    ''' </summary>
    Public Function FileSave(F As String, A() As String, N As Integer) As Boolean
        Return FileSave22(F, A, 0, N, True)
    End Function

    ''' <summary>
    ''' Writes the N lines A(0) to A(N - 1).
    ''' </summary>
    Public Function FileSave11(F As String, A() As String, N As Integer, BLnew As Boolean) As Boolean
        Return FileSave22(F, A, 0, N - 1, BLnew)
    End Function

    ''' <summary>
    ''' Writes lines A(L1) to A(L2).
    ''' </summary>
    Public Function FileSave22(F As String, A() As String, L1 As Integer, L2 As Integer, BLnew As Boolean) As Boolean
        Try
            Using SW As New IO.StreamWriter(F, Not BLnew)
                For I As Integer = L1 To L2
                    SW.WriteLine(A(I))
                Next
            End Using
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Reads the lines of F into A and their count into N.
    ''' </summary>
    Public Function FileLoad(F As String, ByRef A() As String, ByRef N As Integer) As Boolean
        Dim L() As String = IO.File.ReadAllLines(F)
        N = Math.Min(L.Length, A.Length)
        Array.Copy(L, A, N)
        Return True
    End Function

    ''' <summary>
    ''' Adds the line "label" &amp; the bytes P1..P2 of WW as text to WDAT, after line L.
    ''' </summary>
    Public Sub SSww1(WW() As Byte, Label As String, P1 As Integer, P2 As Integer, ByRef L As Integer, Disp As Boolean)
        Dim S As String = Label & Array_string(WW, P1, P2)
        L += 1
        WDAT(L) = S
    End Sub

    Public Sub ADDEmptyLine(ByRef L As Integer, Disp As Boolean)
        L += 1
        WDAT(L) = ""
    End Sub
End Module
