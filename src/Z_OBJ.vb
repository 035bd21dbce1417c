''' <summary>
''' Keeps a row of 0/1 slot flags in mmp for each item, where position L in EXP selects the row, and
''' mirrors those flags to and from cell selection in one grid column. The init routines reset a row
''' so only slot 0 is set. MMPcheck copies grid selection into the flags, MMPselect pushes the flags
''' back to the grid, and MMPswitch swaps two slots within a row.
''' </summary>
Module Z_OBJ

    Public Sub MMPswitch(ByRef mmp(,) As Integer, Z As Integer, P As Integer, NEWP As Integer)
        Dim X As Integer = mmp(Z, P)
        mmp(Z, P) = mmp(Z, NEWP)
        mmp(Z, NEWP) = X
    End Sub

    ''' <summary>
    ''' Resets the row of each of the first N entries of EXP so only slot 0 is set.
    ''' </summary>
    Public Sub MMPinitALL(EXP() As Integer, ByRef mmp(,) As Integer, N As Integer, Mn As Integer)
        Dim Z As Integer
        For I As Integer = 0 To N - 1
            Z = EXP(I)
            mmp(Z, 0) = 1
            For J As Integer = 1 To Mn - 1
                mmp(Z, J) = 0
            Next
        Next
    End Sub

    Public Sub MMPinit(EXP() As Integer, ByRef mmp(,) As Integer, L As Integer, Mn As Integer)
        Dim Z As Integer = EXP(L)
        mmp(Z, 0) = 1
        If Mn > 1 Then
            For J As Integer = 1 To Mn - 1
                mmp(Z, J) = 0
            Next
        End If
    End Sub

    ''' <summary>
    ''' Sets slot K of row EXP(L) to 1 when grid row K is selected in column J. It sets 0 when the
    ''' row is not selected or K is past the grid's rows.
    ''' </summary>
    Public Sub MMPcheck(DGV As DataGridView, EXP() As Integer, ByRef mmp(,) As Integer, L As Integer, Mn As Integer, J As Integer)
        Dim Z As Integer = EXP(L)
        Dim N As Integer
        With DGV
            N = .Rows.Count
            For K As Integer = 0 To Mn - 1
                If K < N Then
                    If .Rows(K).Cells(J).Selected = True Then
                        mmp(Z, K) = 1
                    Else
                        mmp(Z, K) = 0
                    End If
                Else
                    mmp(Z, K) = 0
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Reverses MMPcheck: any nonzero flag selects the cell and zero clears it. Slots past the row
    ''' count are ignored.
    ''' </summary>
    Public Sub MMPselect(DGV As DataGridView, EXP() As Integer, ByRef mmp(,) As Integer, L As Integer, Mn As Integer, J As Integer)
        Dim Z As Integer = EXP(L)
        Dim N As Integer
        With DGV
            N = .Rows.Count
            For K As Integer = 0 To Mn - 1
                If K < N Then
                    If mmp(Z, K) = 0 Then
                        .Rows(K).Cells(J).Selected = False
                    Else
                        .Rows(K).Cells(J).Selected = True
                    End If
                End If
            Next
        End With
    End Sub

End Module
