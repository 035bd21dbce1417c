''' <summary>
''' Fills AFML.DGV with the message names and sets the Add and Delete buttons from the message
''' count. Adim.Forminit is held True while the rows are rebuilt.
''' </summary>
Module Dmessage
    ''' <summary>
    ''' Rows are numbered from 1, and each name is taken through EMLP, so rows follow EMLP's order.
    ''' With rows present, the first cell is selected and EMLDGV is reset to 0.
    ''' </summary>
    Public Sub AFmessageDGV_init()
        Adim.Forminit = True
        With AFML.DGV
            .Rows.Clear()
            If (EMLnum > 0) Then
                Dim I As Integer
                For I = 0 To (EMLnum - 1)

                    .Rows.Add(1)
                    .Rows(I).Cells(0).Value = I + 1
                    .Rows(I).Cells(1).Value = EMLNamebuf(EMLP(I))

                    .Rows(I).Height = Adim.DGVHeight
                Next I

                EMLDGV = 0 '复位选择
                .Rows(0).Cells(0).Selected = True
            End If
        End With
        Adim.Forminit = False
    End Sub

    ''' <summary>
    ''' Add is always enabled, and Delete is disabled only when exactly one message exists, so the
    ''' last one cannot be removed. The count comes from Adim.EMLnum.
    ''' </summary>
    Public Sub AFmessagesetup(RI As Object)
        With AFML
            Select Case (Adim.EMLnum)
                Case 1
                    .BNAdd.Enabled = True
                    .BNdel.Enabled = False
                Case 32
                    .BNAdd.Enabled = True
                    .BNdel.Enabled = True
                Case Else
                    .BNAdd.Enabled = True
                    .BNdel.Enabled = True
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Sets the same button states as AFmessagesetup, but reads the count from EMLnum.
    ''' </summary>
    Public Sub AFML_BNset()
        With AFML
            Select Case (EMLnum)
                Case 1
                    .BNAdd.Enabled = True
                    .BNdel.Enabled = False

                Case 32
                    .BNAdd.Enabled = True
                    .BNdel.Enabled = True
                Case Else
                    .BNAdd.Enabled = True
                    .BNdel.Enabled = True

            End Select

        End With

    End Sub

End Module
