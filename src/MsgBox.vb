''' <summary>
''' Shows modal message dialogs by reconfiguring one shared form, AFmsg, on each call. Both
''' functions clear FormMsgBoxbutton1, reset the form to a common default layout, then apply the
''' size, position, buttons and label text picked by a numeric style code before calling ShowDialog.
''' Because the same form instance is reused, any property a style does not set keeps whatever an
''' earlier call left on it. A style code with no matching case returns 0 without showing anything.
''' Otherwise the style code itself is returned.
''' </summary>
Module MsgBox

    ''' <summary>
    ''' Pumps pending messages and pauses 10 ms, then lays the form out by Style and blocks in
    ''' ShowDialog until it closes. Title becomes the caption and str the label text in every style
    ''' that is shown.
    ''' </summary>
    Public Function FormMsgBox(Title As String, Style As Integer, str As String) As Integer

        Dim LENstr As Integer
        ' Cleared at the start of every call, including calls with an unknown Style that return 0
        ' without showing the form.
        FormMsgBoxbutton1 = 0

        Application.DoEvents()
        Sleep(10)
        With AFmsg

            LENstr = Len(str)
            ' These are the defaults for every style: 300 by 160, centred, panels and both buttons
            ' hidden, buttons at top 70. Label1's position, Button1.Left and the Button1 and
            ' Button2 texts are not reset here. Styles that do not set them inherit the previous
            ' call's values.
            .Width = 300
            .Height = 160
            .StartPosition = FormStartPosition.CenterScreen
            .Text = Title
            .PanelMSG3.Visible = False
            .PanelMSG4.Visible = False
            .Button1.Visible = False
            .Button1.Top = 70
            .Button2.Top = 70
            .Button2.Visible = False
            ' The three BN captions are reloaded from the localized table on every call. Style 67
            ' later overwrites BNyes for that call only.
            .BNyes.Text = LangStr(1812) '是(&Y)
            .BNno.Text = LangStr(1811) '否(&N)
            .BNcancel.Text = LangStr(1813) '取消(&C) 
            Select Case Style

                ' Keeps the defaults, centered with no buttons visible, and shows the message.
                Case 404 '字符参数
                    .Label1.Text = str



                ' Styles 221, 222, 212, 601, 313, 213, 263, 224, 225 and 51 share one pattern: a
                ' single Button1 with text LangStr(171), the label at 25,25, and a manual position
                ' offset from an owner form's top-left. They differ in width, owner form and
                ' offsets. For example, 221 opens 50 px right of and 145 px below AF写频's corner.
                Case 221
                    .Width = 360
                    .Button1.Text = LangStr(171)

                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF写频.Location.X + 50, AF写频.Location.Y + 145)
                    .Button1.Visible = True
                    .Button1.Left = 140

                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str

                Case 222
                    .Width = 360
                    .Button1.Text = LangStr(171)

                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF.Location.X + 50, AF.Location.Y + 145)
                    .Button1.Visible = True
                    .Button1.Left = 140

                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str

                ' Len(str) > 20 widens the dialog for long text. A 25-character message here gives
                ' width 430 instead of 330, while exactly 20 characters stays at 330.
                Case 212
                    .Width = 330
                    If Len(str) > 20 Then
                        .Width = 430
                    End If
                    .Button1.Text = LangStr(171)

                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF写频.Location.X + 50, AF写频.Location.Y + 145)
                    .Button1.Visible = True
                    .Button1.Left = 140

                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str

                Case 601
                    .Width = 260
                    If Len(str) > 20 Then
                        .Width = 430
                    End If
                    .Button1.Text = LangStr(171)

                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF.Location.X + 50, AF.Location.Y + 145)
                    .Button1.Visible = True
                    .Button1.Left = 140

                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str


                Case 313
                    .Width = 360
                    If Len(str) > 20 Then
                        .Width = 430
                    End If
                    .Button1.Text = LangStr(171)

                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF.Location.X + 50, AF.Location.Y + 145)
                    .Button1.Visible = True
                    .Button1.Left = 140

                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str
                Case 213
                    .Width = 360
                    If Len(str) > 20 Then
                        .Width = 430
                    End If
                    .Button1.Text = LangStr(171)
                    .StartPosition = FormStartPosition.Manual
                    ' Offset 15,60 instead of 50,145 places this dialog nearer AF's top-left
                    ' corner. Style 51 uses the same spot.
                    .Location = New Point(AF.Location.X + 15, AF.Location.Y + 60)
                    .Button1.Visible = True
                    .Button1.Left = 140
                    .Label1.Top = 25
                    .Label1.Left = 25

                    .Label1.Text = str

                Case 263
                    .Width = 260
                    If Len(str) > 20 Then
                        .Width = 260
                    End If
                    .Button1.Text = LangStr(171)

                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF读频.Location.X + 50, AF读频.Location.Y + 145)
                    .Button1.Visible = True
                    .Button1.Left = 140

                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str
                Case 224
                    .Width = 300
                    .Button1.Text = LangStr(171)

                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF读频.Location.X + 50, AF读频.Location.Y + 145)
                    .Button1.Visible = True
                    .Button1.Left = 145

                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str
                Case 225
                    .Width = 300
                    .Button1.Text = LangStr(171)

                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF写频.Location.X + 50, AF写频.Location.Y + 145)
                    .Button1.Visible = True
                    .Button1.Left = 145

                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str

                ' This is the only style in this function that shows both buttons. The height
                ' grows to 175 so both can move down to top 85, with Button2 (LangStr(173)) at
                ' left 235 beside Button1 at 145.
                Case 625
                    .Width = 360
                    .Height = 175
                    .Button1.Text = LangStr(171)
                    .Button2.Text = LangStr(173)
                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF写频.Location.X + 50, AF写频.Location.Y + 145)
                    .Button1.Visible = True
                    .Button2.Visible = True
                    .Button1.Top = 85
                    .Button2.Top = 85
                    .Button1.Left = 145
                    .Button2.Left = 235

                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str
                    .Button2.Focus()
                Case 214
                    .Width = 420

                    .Button1.Text = LangStr(171)
                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF读频.Location.X + 50, AF读频.Location.Y + 145)
                    .Button1.Visible = True
                    .Button1.Left = 80
                    .Label1.Top = 25
                    .Label1.Left = 25

                    .Label1.Text = str

                Case 517
                    .Width = 420
                    .Button1.Text = LangStr(171)
                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF.Location.X + 220, AF.Location.Y + 175)
                    .Button1.Visible = True
                    .Button1.Left = 210
                    .Label1.Top = 25
                    .Label1.Left = 25

                    .Label1.Text = str
                Case 518
                    .Width = 520
                    .Button1.Text = LangStr(171)
                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF.Location.X + 220, AF.Location.Y + 175)
                    .Button1.Visible = True
                    .Button1.Left = 210
                    .Label1.Top = 25
                    .Label1.Left = 25

                    .Label1.Text = str

                ' Sets BNyes as well as Button1 to LangStr(44), replacing the LangStr(1812)
                ' caption assigned above. The next call restores it.
                Case 67
                    .Width = 280

                    .BNyes.Text = LangStr(44) '确定
                    .Button1.Text = LangStr(44) '确定
                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF2A.Location.X + 380, AF2A.Location.Y + 280)
                    .Button1.Visible = True
                    .Button1.Left = 160
                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str

                ' The start position is manual but no Location is assigned, so the dialog opens
                ' wherever AFmsg was last placed.
                Case 52
                    .Width = 450
                    .Height = 145
                    .Button1.Text = LangStr(1823) '关闭
                    .StartPosition = FormStartPosition.Manual
                    .Button1.Visible = True
                    .Button1.Left = 250
                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str

                ' Button1.Text is not set here, so the button shows whatever text the previous
                ' call gave it.
                Case 83  '电话号码唯一
                    .Width = 230
                    .StartPosition = FormStartPosition.Manual
                    .Button1.Visible = True
                    .Button1.Left = 80
                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str
                    .Location = New Point(AFE4联系人.Location.X + 380, AFE4联系人.Location.Y + 165)


                Case 82
                    .Width = 430
                    .Height = 145
                    .Button1.Text = LangStr(1823)  '关闭
                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AFE4联系人.Location.X + 380, AFE4联系人.Location.Y + 165)
                    .Button1.Visible = True
                    .Button1.Left = 250
                    .Label1.Top = 25
                    .Label1.Left = 25

                    .Label1.Text = str

                ' Button1.Left is not set here, so the button keeps the left position from the
                ' previous call.
                Case 50
                    .Width = 320
                    .Button1.Text = LangStr(1352) '确定
                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF读频.Location.X + 50, AF读频.Location.Y + 32)
                    .Button1.Visible = True
                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str

                ' Styles 3 and 4 show no button. Instead, PanelMSG3 or PanelMSG4 is made visible;
                ' no other style in this function shows these panels.
                Case 3 ''程控无应答
                    .Width = 320
                    .Height = 160
                    .Label1.Text = str
                    .Label1.Top = 25
                    .Label1.Left = 25
                    .PanelMSG3.Visible = True

                Case 4 ''应答符
                    .Width = 300
                    .Height = 160
                    .Label1.Text = str
                    .Label1.Top = 25
                    .Label1.Left = 25
                    .PanelMSG4.Visible = True

                ' Keeps the centred start position and default width. Button1 moves down to 100 on
                ' the taller 170 px form, and its text and left position stay as earlier calls
                ' left them.
                Case 5 '文件改变
                    .Label1.Top = 25
                    .Height = 170
                    .Button1.Visible = True
                    .Button1.Top = 100
                    .Label1.Text = str
                Case 51
                    .Width = 260
                    If Len(str) > 20 Then
                        .Width = 430
                    End If
                    .Button1.Text = LangStr(171)

                    .StartPosition = FormStartPosition.Manual
                    .Location = New Point(AF.Location.X + 15, AF.Location.Y + 60)
                    .Button1.Visible = True
                    .Button1.Left = 140

                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str

                Case Else

                    ' Returns 0 with the form already reset to the defaults above but never shown.
                    Return 0
            End Select


            ' Any exception from ShowDialog is swallowed, for example if AFmsg is already visible,
            ' and the call still returns Style.
            Try
                .ShowDialog()
            Catch ex As Exception

            End Try

            Sleep(10)

        End With
        ' Returns the style code, so callers can tell a shown dialog (nonzero code) from an
        ' unknown style (0). The button pressed is not part of the return value.
        Return Style

    End Function

    ''' <summary>
    ''' Uses the same dialog mechanism as FormMsgBox for a smaller set of styles, but waits DT
    ''' before showing and again after the dialog closes, instead of a fixed 10 ms. Styles 3, 4 and
    ''' 5 lay out as they do in FormMsgBox.
    ''' </summary>
    Public Function FormMsgBoxT(Title As String, Style As Integer, str As String, DT As Double) As Integer  '带延时

        FormMsgBoxbutton1 = 0

        Application.DoEvents()
        Sleep(DT)
        With AFmsg
            .Width = 300
            .Height = 160
            .StartPosition = FormStartPosition.CenterScreen
            .Text = Title
            .PanelMSG3.Visible = False
            .PanelMSG4.Visible = False
            .Button1.Visible = False
            ' Unlike FormMsgBox, this does not reset the BNyes, BNno and BNcancel texts. They
            ' keep the values from the last FormMsgBox call.
            .Button1.Top = 70
            .Button2.Visible = False

            Select Case Style

                ' Shows Button1 at top 70 on a 150 px form. The label keeps the position from the
                ' previous call.
                Case 1  '-秒延时不显示按钮
                    .Height = 150
                    .Button1.Visible = True
                    .Label1.Text = str
                Case 2 '恢复出厂
                    ' Keeps the default 300 by 160 centred layout, with Button1 at top 70 and the
                    ' label at 25,25.
                    .Button1.Visible = True

                    .Label1.Top = 25
                    .Label1.Left = 25
                    .Label1.Text = str

                Case 3 ''程控无应答
                    .Width = 320
                    .Height = 160
                    .Label1.Text = str
                    .Label1.Top = 25
                    .Label1.Left = 25
                    .PanelMSG3.Visible = True

                Case 4 ''应答符
                    .Width = 300
                    .Height = 160
                    .Label1.Text = str
                    .Label1.Top = 25
                    .Label1.Left = 25
                    .PanelMSG4.Visible = True

                Case 5 '文件改变
                    .Label1.Top = 25
                    .Height = 170
                    .Button1.Visible = True
                    .Button1.Top = 100
                    .Label1.Text = str

                Case Else
                    Return 0
            End Select

            ' Not wrapped in Try here, unlike FormMsgBox, so an exception from ShowDialog reaches
            ' the caller and the trailing delay is skipped.
            .ShowDialog()
            Application.DoEvents()
            Sleep(DT)
        End With

        ' Returns Style for any shown dialog and 0 for an unknown one, matching FormMsgBox.
        Return Style

    End Function

End Module
