''' <summary>
''' Shows the shared AFmsg1 dialog modally with a title and message, sizing and placing it according
''' to a Style code, then returns that same code. Known Style codes anchor the dialog to another
''' form's position or to coordinates stored in Adim. Any other code keeps the centred 400 by 220
''' default and leaves Label1's text unchanged. Adim.FormMsgBoxbutton1 is reset to 0 first, and the
''' call blocks until the dialog closes.
''' </summary>
Module MsgBox1
    Public Function FormMsgBox1(Title As String, Style As Integer, str As String) As Integer
        Adim.FormMsgBoxbutton1 = 0

        ' Pending window messages are processed and a short pause taken before the modal dialog
        ' opens.
        System.Windows.Forms.Application.DoEvents()
        Sleep(10)
        With AFmsg1
            ' These are defaults that the matching Case below overrides.
            .StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            .Text = Title
            .Width = 400
            .Height = 220

            Select Case Style
                Case 440 '串口已打开
                    .Width = 340
                    .Height = 150
                    ' Location only takes effect when StartPosition is Manual, so each positioned
                    ' case sets it first.
                    .StartPosition = System.Windows.Forms.FormStartPosition.Manual
                    ' For example, AFISP at (200,150) with BN升级 at (40,300) puts the dialog at
                    ' (240,550).
                    .Location = New Point(AFISP.Location.X + AFISP.BN升级.Location.X, AFISP.Location.Y + 100 + AFISP.BN升级.Location.Y)
                    .Label1.Text = str

                Case 441 '浏览窗口
                    .Width = 340
                    .Height = 150
                    .StartPosition = System.Windows.Forms.FormStartPosition.Manual
                    .Location = New Point(Adim.RWXX + 50, Adim.RWYY + 30)
                    .Label1.Text = str
                Case 442 '写频失败
                    .Width = 340
                    .Height = 150
                    .StartPosition = System.Windows.Forms.FormStartPosition.Manual
                    .Location = New Point(AF写频.Location.X + AF写频.BNok.Location.X, AF写频.Location.Y + 100 + AF写频.BNok.Location.Y)
                    .Label1.Text = str
                Case 600 '主窗口
                    .Width = 340
                    .Height = 150
                    .StartPosition = System.Windows.Forms.FormStartPosition.Manual
                    .Location = New Point(Adim.AFXX + 30, Adim.AFYY + 100)
                    ' A taller label leaves room for multi-line text, so the button moves down to
                    ' 75.
                    .Label1.Height = 65
                    .BNok.Top = 75
                    .Label1.Text = str
                Case 601
                    .Width = 220
                    .Height = 140
                    .StartPosition = System.Windows.Forms.FormStartPosition.Manual
                    .Location = New Point(Adim.AFXX + 30, Adim.AFYY + 100)
                    .Label1.Height = 26
                    .BNok.Top = 45
                    .BNok.Left = 100
                    .Label1.Text = str
                Case 701
                    .Width = 220
                    .Height = 140
                    .StartPosition = System.Windows.Forms.FormStartPosition.Manual
                    .Location = New Point(AF.Location.X + 30, AF.Location.Y + 100)
                    .Label1.Height = 26
                    .BNok.Top = 45
                    .BNok.Left = 100
                    .Label1.Text = str
                    ' Only Style 701 writes these three strings, into column 512 of Csetting.LS.
                    Csetting.LS(0, 512) = "确定"
                    Csetting.LS(1, 512) = "OK"
                    Csetting.LS(2, 512) = "알았어"
            End Select
            .ShowDialog()

            System.Windows.Forms.Application.DoEvents()
            ' Style is returned whichever way the dialog was closed.
            FormMsgBox1 = Style
        End With
    End Function
End Module
