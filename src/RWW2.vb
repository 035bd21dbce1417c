''' <summary>
''' Flattens a set of stored byte buffers into output by calling SSww1 again and again, each time
''' with a buffer, a record tag and an inclusive start and end offset, while L is passed by
''' reference through every call. WWxxToFILE drives the run: it resets L, puts the model line first,
''' then walks the sections in a fixed order and calls the list helpers for repeating records. Most
''' helpers work out each record's range from its index and a fixed stride; the ML helper works it
''' out from a length held inside the record. With ErrEnd set, the first guarded section that fails
''' makes the driver return False. The module-level Runcode and P are shared between the driver and
''' the helpers.
''' </summary>
Module RWW2

    ''' <summary>
    ''' L is reset to 0 and passed by reference into every call, so the caller gets back whatever
    ''' value the calls leave in it. WDAT(0) always holds the model line.
    ''' </summary>
    Function WWxxToFILE(ByRef L As Integer) As Boolean
        L = 0

        Dim Disp As Boolean = True
        ' ErrEnd is never cleared, so each guarded section below ends the function with False on
        ' its first failure.
        Dim ErrEnd As Boolean = True
        Dim Stemp As String

        ' Runcode is module state that the gates below read. The 050000 and 0A sections only set
        ' it on failure, so their gates rely on it still being True from the step before.
        Runcode = True
        Try

            WDAT(L) = "Model=" & Modelname

            SSww1(SC.WW01, "010001 ", 16, 47, L, Disp)

            SSww1(SC.WW01, "010002 ", 48, 53, L, Disp)

            SSww1(SC.WW01, "010003 ", 54, 54, L, Disp)

            SSww1(SC.WW01, "010004 ", 55, 58, L, Disp)

            SSww1(SC.WW01, "010005 ", 59, 63, L, Disp)

            SSww1(SC.WW01, "010006 ", 64, 79, L, Disp)

            SSww1(SC.WW01, "01APPN ", 80, 95, L, Disp) '源程序运行


            SSww1(SC.WW01, "01CPSV ", 96, 105, L, Disp) '软件版本

            SSww1(SC.WW01, "01CPSD ", 106, 115, L, Disp) '开发时间

            SSww1(SC.WW01, "010007 ", 128, 159, L, Disp)
            SSww1(SC.WW01, "010008 ", 160, 191, L, Disp)

            SSww1(SC.WW01, "01MCUV ", 192, 207, L, Disp)
            SSww1(SC.WW01, "01MCUD ", 208, 217, L, Disp)
            SSww1(SC.WW01, "01SN   ", 224, 255, L, Disp)
            SSww1(SC.WW01, "010009 ", 256, 271, L, Disp)

            ADDEmptyLine(L, Disp)

        Catch ex As Exception
            DSTFS(Csetting.TVDebug, True, "010000 NG " & ex.Message, 0)
            If ErrEnd Then Return False
        End Try
        Try


            SSww1(SC.WW02, "020000 ", 16, 23, L, Disp)

            SSww1(SC.WW02, "020100 ", 24, 43, L, Disp)


            SSww1(SC.WW02, "02CODE ", 44, 75, L, Disp)

            SSww1(SC.WW02, "020200 ", 76, 83, L, Disp)
            SSww1(SC.WW02, "020300 ", 84, 93, L, Disp)
            SSww1(SC.WW02, "020301 ", 94, 99, L, Disp)
            SSww1(SC.WW02, "020400 ", 100, 103, L, Disp)
            SSww1(SC.WW02, "02 KEY ", 104, 139, L, Disp)

            ADDEmptyLine(L, Disp)

        Catch ex As Exception
            DSTFS(Csetting.TVDebug, True, "020000 NG " & ex.Message, 0)
            If ErrEnd Then Return False
        End Try

        ' This 020700 call sits outside any Try, so an exception here leaves the function instead
        ' of being logged.
        SSww1(SC.WW02, "020700 ", 140, 143, L, Disp)


        Try
            ' The E7 records follow 020700 in the same buffer. The first one starts at 144, right
            ' after the 140 to 143 range.
            Runcode = SSww列表E71(L, Disp)
        Catch ex As Exception
            Runcode = False
        End Try

        If ErrEnd And Runcode = False Then Return False

        ADDEmptyLine(L, Disp)

        '030000 
        Try

            SSww1(SC.WW03, "030000 ", 16, 49, L, Disp)

            Stemp = Array_string(SC.WW03, 16, 47)
            ADDEmptyLine(L, Disp)

        Catch ex As Exception
            DSTFS(Csetting.TVDebug, True, "030000 NG  " & ex.Message, 0)
            If ErrEnd Then Return False
        End Try

        Try
            Runcode = SSww列表E41(L, Disp)
        Catch ex As Exception
            Runcode = False
        End Try

        If ErrEnd And Runcode = False Then Return False

        ADDEmptyLine(L, Disp)

        Try
            Runcode = SSww列表E51(L, Disp)
        Catch ex As Exception
            Runcode = False
        End Try

        If ErrEnd And Runcode = False Then Return False

        ADDEmptyLine(L, Disp)

        Try
            Runcode = SSww列表EM1(L, Disp)
        Catch ex As Exception
            Runcode = False
        End Try

        If ErrEnd And Runcode = False Then Return False

        ADDEmptyLine(L, Disp)

        Try
            SSww1(SC.WW05, "050000 ", 784, 787, L, Disp)

        Catch ex As Exception
            Runcode = False
        End Try

        If ErrEnd And Runcode = False Then Return False

        ADDEmptyLine(L, Disp)

        Try
            Runcode = SSww列表CH1(L, Disp) '08 通道设置
        Catch ex As Exception
            Runcode = False
        End Try

        If ErrEnd And Runcode = False Then Return False

        ADDEmptyLine(L, Disp)

        '07
        Try
            Runcode = SSww列表E01(L, Disp) '07 主位置基本设置
        Catch ex As Exception
            Runcode = False
        End Try

        If ErrEnd And Runcode = False Then Return False

        ADDEmptyLine(L, Disp)

        Try
            Runcode = SSww列表E11(L, Disp)
        Catch ex As Exception
            Runcode = False
        End Try

        If ErrEnd And Runcode = False Then Return False

        ADDEmptyLine(L, Disp)


        '0A
        Try

            SSww1(SC.WW0A, "0A0000 ", 16, 48, L, Disp)

        Catch ex As Exception
            DSTFF(Csetting.TVDebug, Runcode, "WW0A 存档异常", 0)
            Runcode = False
        End Try

        If ErrEnd And Runcode = False Then Return False

        ADDEmptyLine(L, Disp)

        ' The 32 section is written only when WorkGPS is set; otherwise the output goes straight
        ' from 0A to KL.
        If WorkGPS Then

            Try

                SSww1(SC.WW32, "320000 ", 16, 17, L, Disp) '工控机编号
                SSww1(SC.WW32, "3200TZ ", 18, 19, L, Disp) '串口通讯波特率
                SSww1(SC.WW32, "320DID ", 20, 23, L, Disp) '串口通讯发送ID
                SSww1(SC.WW32, "320CID ", 24, 27, L, Disp) '串口通讯接收ID
                SSww1(SC.WW32, "320001 ", 28, 34, L, Disp) '最后的查询刷新时间
                SSww1(SC.WW32, "3200MF ", 35, 47, L, Disp)

            Catch ex As Exception
                DSTFF(Csetting.TVDebug, Runcode, "WW32 存档异常", 0)
                Runcode = False
            End Try

            If ErrEnd And Runcode = False Then Return False

            ADDEmptyLine(L, Disp)

        End If

        ' A failure in the KL block is logged but has no gate. Runcode is then reassigned by the
        ' ML step, so a KL failure alone does not change the return value.
        Try

            SSww1(SC.WWKL, "KL0001 ", 16, 19, L, Disp) '一键通
            SSww1(SC.WWKL, "KL0002 ", 20, 23, L, Disp)
            SSww1(SC.WWKL, "KL0003 ", 24, 27, L, Disp)
            SSww1(SC.WWKL, "KL0004 ", 28, 31, L, Disp)
            SSww1(SC.WWKL, "KL0005 ", 32, 35, L, Disp)
            SSww1(SC.WWKL, "KL0006 ", 36, 39, L, Disp)

        Catch ex As Exception
            Runcode = False
            DSTFF(Csetting.TVDebug, Runcode, "一键通 KL 存档异常", 0)
        End Try

        ADDEmptyLine(L, Disp)

        Try
            Runcode = SSww列表ML1(L, Disp)
            ADDEmptyLine(L, Disp)
        Catch ex As Exception
            Runcode = False
            If ErrEnd Then Return False
        End Try


        ADDEmptyLine(L, Disp)

        ' Every earlier failure has already returned, so the value here is the ML helper's result.
        Return Runcode

    End Function

    Function SSww列表E71(ByRef zzz As Integer, Disp As Boolean) As Boolean

        Dim WWxx As String, Pi As Integer
        Try

            ' E7num is set elsewhere, and a count of zero writes nothing. CByte(i + 1) throws once
            ' the index passes 255, and the Catch turns that into False.
            For i As Integer = 0 To E7num - 1
                WWxx = "02E7" & HEXss(CByte(i + 1)) & " "
                ' Records are 68 bytes long from 144, so i = 2 gives P = 280 and the range 280 to
                ' 347.
                P = 144 + i * 68
                SSww1(SC.WW02, WWxx, P, P + 68 - 1, zzz, Disp)

            Next

        Catch ex As Exception

            Return False
        End Try

        Return True

    End Function

    Function SSww列表E41(ByRef zzz As Integer, Disp As Boolean) As Boolean

        Dim WWxx As String, Pi As Integer
        Try

            For i As Integer = 0 To E4num - 1
                WWxx = "04E4" & HEXss(CByte(i + 1)) & " "
                ' Records are 40 bytes long from 16, so i = 1 gives the range 56 to 95.
                P = 16 + i * 40

                SSww1(SC.WW04, WWxx, P, P + 40 - 1, zzz, Disp)
            Next

        Catch ex As Exception

            Return False
        End Try

        Return True

    End Function

    Function SSww列表E51(ByRef zzz As Integer, Disp As Boolean) As Boolean

        Dim WWxx As String, Pi As Integer
        Try

            For i As Integer = 0 To E5num - 1
                WWxx = "04E5" & HEXss(CByte(i + 1)) & " "
                ' E5 records share WW04 with E4 but start at 8016, so i = 1 gives 8088 to 8159.
                P = 8016 + i * 72

                SSww1(SC.WW04, WWxx, P, P + 72 - 1, zzz, Disp)

            Next

        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function

    Function SSww列表EM1(ByRef zzz As Integer, Disp As Boolean) As Boolean

        Dim WWxx As String, Pi As Integer
        Try

            For i As Integer = 0 To EMnum - 1
                WWxx = "05EM" & HEXss(CByte(i + 1)) & " "
                ' Records are 48 bytes long from 16, so i = 1 gives 64 to 111.
                P = 16 + i * 48

                SSww1(SC.WW05, WWxx, P, P + 48 - 1, zzz, Disp)

            Next

        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function

    '向文件中写出通道表可用通道
    Function SSww列表CH1(ByRef ZZZ As Integer, Disp As Boolean) As Boolean


        ' All 256 slots of 72 bytes are scanned, whether they are filled or not.
        For i As Integer = 0 To 255
            Dim WWxx As Object, Pi As Integer, Ep As Integer

            ' The last slot gets a fixed tag because CByte(256) would overflow.
            If i = 255 Then
                WWxx = "08C100 "
            Else
                WWxx = "08CH" & HEXss(CByte(i + 1)) & " "
            End If

            Pi = 16 + i * 72 : Ep = Pi + 72 - 1

            ' The word at offset 66 of the slot marks whether it is in use. For i = 0 that is
            ' offset 82, inside the slot range 16 to 87. Dint sits outside the Try, so its
            ' exceptions reach the caller's Catch.
            Dim W21 = Dint(SC.WW08, Pi + 66)

            ' Slots whose marker is 0 or &HFFFF are skipped and produce no output.
            If W21 = &HFFFF Or W21 = 0 Then
            Else
                Try

                    SSww1(SC.WW08, WWxx, Pi, Ep, ZZZ, Disp)

                Catch ex As Exception
                    DSTFS(Csetting.TVDebug, True, WWxx & " NG " & ex.Message, 0)
                    Return False
                End Try

            End If
        Next

        Return True

    End Function

    '向文件中写出主位置表可用位置
    Function SSww列表E01(ByRef zzz As Integer, Disp As Boolean) As Boolean

        Dim WWxx As String, Pi As Integer
        Try

            For i As Integer = 0 To E0num - 1
                WWxx = "07E0" & HEXss(CByte(i + 1)) & " "
                ' Records are 68 bytes long from 16, so i = 1 gives 84 to 151.
                P = 16 + i * 68

                SSww1(SC.WW07, WWxx, P, P + 68 - 1, zzz, Disp)

            Next

        Catch ex As Exception

            Return False
        End Try

        Return True

    End Function

    '向文件中写出机械轴可用位置
    Function SSww列表E11(ByRef zzz As Integer, Disp As Boolean) As Boolean
        Dim WWxx As String, Pi As Integer
        Try

            For i As Integer = 0 To E1num - 1
                WWxx = "06E1" & HEXss(CByte(i + 1)) & " "
                ' Records are 90 bytes long from 16, so i = 1 gives 106 to 195.
                P = 16 + i * 90

                SSww1(SC.WW06, WWxx, P, P + 90 - 1, zzz, Disp)

            Next

        Catch ex As Exception

            Return False
        End Try

        Return True

    End Function

    '向文件中写出多级主位置表可用位置
    Function SSww列表ML1(ByRef zzz As Integer, Disp As Boolean) As Boolean
        Dim WWxx As String, Pi As Integer
        Dim E1 As Integer

        Try

            For j As Integer = 0 To EMLnum - 1
                WWxx = "ML00" & HEXss(CByte(j + 1)) & " "

                ' Records sit in 516-byte slots, but only the used part of each slot is passed on.
                P = 16 + j * 516

                E1 = Dint(SC.WWML, P + 2)

                ' The value at offset 2 counts two-byte items after a header. With 10 at j = 0, E1
                ' = 10 * 2 + 16 + 3 = 39, so the range is 16 to 39.
                E1 = E1 * 2 + P + 3

                SSww1(SC.WWML, WWxx, P, E1, zzz, Disp)

            Next

        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function
End Module
