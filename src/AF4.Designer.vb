<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AF4
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UGB提示音 = New System.Windows.Forms.GroupBox()
        Me.CK关闭所有提示音 = New System.Windows.Forms.CheckBox()
        Me.CK低电告警音 = New System.Windows.Forms.CheckBox()
        Me.CK信道空闲指示提示音 = New System.Windows.Forms.CheckBox()
        Me.LB通话允许提示音 = New System.Windows.Forms.Label()
        Me.CB通话允许提示音 = New System.Windows.Forms.ComboBox()
        Me.UGB音量设置 = New System.Windows.Forms.GroupBox()
        Me.LB固定提示音音量等级 = New System.Windows.Forms.Label()
        Me.UGB单音 = New System.Windows.Forms.GroupBox()
        Me.CK遥毙 = New System.Windows.Forms.CheckBox()
        Me.CK激活 = New System.Windows.Forms.CheckBox()
        Me.CK错误操作警告 = New System.Windows.Forms.CheckBox()
        Me.CK遇忙禁发 = New System.Windows.Forms.CheckBox()
        Me.CK通话超时 = New System.Windows.Forms.CheckBox()
        Me.CK通话超时预提醒 = New System.Windows.Forms.CheckBox()
        Me.CK呼出 = New System.Windows.Forms.CheckBox()
        Me.CK单呼 = New System.Windows.Forms.CheckBox()
        Me.CK组呼 = New System.Windows.Forms.CheckBox()
        Me.CK全呼 = New System.Windows.Forms.CheckBox()
        Me.CK低电提醒 = New System.Windows.Forms.CheckBox()
        Me.CK空信道 = New System.Windows.Forms.CheckBox()
        Me.CK扫描列表为空 = New System.Windows.Forms.CheckBox()
        Me.CK联系人列表为空 = New System.Windows.Forms.CheckBox()
        Me.CK报警停留 = New System.Windows.Forms.CheckBox()
        Me.CK开机 = New System.Windows.Forms.CheckBox()
        Me.CK报警提示音 = New System.Windows.Forms.CheckBox()
        Me.CK呼叫提示 = New System.Windows.Forms.CheckBox()
        Me.CK优先信道提示音 = New System.Windows.Forms.CheckBox()
        Me.CK发送失败提示音 = New System.Windows.Forms.CheckBox()
        Me.UGB提示音.SuspendLayout()
        Me.UGB音量设置.SuspendLayout()
        Me.UGB单音.SuspendLayout()
        Me.SuspendLayout()
        '
        'UGB提示音
        '
        Me.UGB提示音.Controls.Add(Me.CK关闭所有提示音)
        Me.UGB提示音.Controls.Add(Me.CK低电告警音)
        Me.UGB提示音.Controls.Add(Me.CK信道空闲指示提示音)
        Me.UGB提示音.Controls.Add(Me.LB通话允许提示音)
        Me.UGB提示音.Controls.Add(Me.CB通话允许提示音)
        Me.UGB提示音.Location = New System.Drawing.Point(12, 12)
        Me.UGB提示音.Name = "UGB提示音"
        Me.UGB提示音.Size = New System.Drawing.Size(320, 134)
        Me.UGB提示音.TabIndex = 0
        Me.UGB提示音.TabStop = False
        '
        'CK关闭所有提示音
        '
        Me.CK关闭所有提示音.Location = New System.Drawing.Point(12, 22)
        Me.CK关闭所有提示音.Name = "CK关闭所有提示音"
        Me.CK关闭所有提示音.Size = New System.Drawing.Size(296, 16)
        Me.CK关闭所有提示音.TabIndex = 0
        Me.CK关闭所有提示音.UseVisualStyleBackColor = True
        '
        'CK低电告警音
        '
        Me.CK低电告警音.Location = New System.Drawing.Point(12, 50)
        Me.CK低电告警音.Name = "CK低电告警音"
        Me.CK低电告警音.Size = New System.Drawing.Size(296, 16)
        Me.CK低电告警音.TabIndex = 1
        Me.CK低电告警音.UseVisualStyleBackColor = True
        '
        'CK信道空闲指示提示音
        '
        Me.CK信道空闲指示提示音.Location = New System.Drawing.Point(12, 78)
        Me.CK信道空闲指示提示音.Name = "CK信道空闲指示提示音"
        Me.CK信道空闲指示提示音.Size = New System.Drawing.Size(296, 16)
        Me.CK信道空闲指示提示音.TabIndex = 2
        Me.CK信道空闲指示提示音.UseVisualStyleBackColor = True
        '
        'LB通话允许提示音
        '
        Me.LB通话允许提示音.Location = New System.Drawing.Point(12, 107)
        Me.LB通话允许提示音.Name = "LB通话允许提示音"
        Me.LB通话允许提示音.Size = New System.Drawing.Size(155, 16)
        Me.LB通话允许提示音.TabIndex = 3
        '
        'CB通话允许提示音
        '
        Me.CB通话允许提示音.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB通话允许提示音.FormattingEnabled = True
        Me.CB通话允许提示音.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.CB通话允许提示音.Location = New System.Drawing.Point(170, 104)
        Me.CB通话允许提示音.Name = "CB通话允许提示音"
        Me.CB通话允许提示音.Size = New System.Drawing.Size(140, 20)
        Me.CB通话允许提示音.TabIndex = 4
        '
        'UGB音量设置
        '
        Me.UGB音量设置.Controls.Add(Me.LB固定提示音音量等级)
        Me.UGB音量设置.Location = New System.Drawing.Point(12, 152)
        Me.UGB音量设置.Name = "UGB音量设置"
        Me.UGB音量设置.Size = New System.Drawing.Size(320, 50)
        Me.UGB音量设置.TabIndex = 1
        Me.UGB音量设置.TabStop = False
        '
        'LB固定提示音音量等级
        '
        Me.LB固定提示音音量等级.Location = New System.Drawing.Point(12, 23)
        Me.LB固定提示音音量等级.Name = "LB固定提示音音量等级"
        Me.LB固定提示音音量等级.Size = New System.Drawing.Size(296, 16)
        Me.LB固定提示音音量等级.TabIndex = 0
        '
        'UGB单音
        '
        Me.UGB单音.Controls.Add(Me.CK遥毙)
        Me.UGB单音.Controls.Add(Me.CK激活)
        Me.UGB单音.Controls.Add(Me.CK错误操作警告)
        Me.UGB单音.Controls.Add(Me.CK遇忙禁发)
        Me.UGB单音.Controls.Add(Me.CK通话超时)
        Me.UGB单音.Controls.Add(Me.CK通话超时预提醒)
        Me.UGB单音.Controls.Add(Me.CK呼出)
        Me.UGB单音.Controls.Add(Me.CK单呼)
        Me.UGB单音.Controls.Add(Me.CK组呼)
        Me.UGB单音.Controls.Add(Me.CK全呼)
        Me.UGB单音.Controls.Add(Me.CK低电提醒)
        Me.UGB单音.Controls.Add(Me.CK空信道)
        Me.UGB单音.Controls.Add(Me.CK扫描列表为空)
        Me.UGB单音.Controls.Add(Me.CK联系人列表为空)
        Me.UGB单音.Controls.Add(Me.CK报警停留)
        Me.UGB单音.Controls.Add(Me.CK开机)
        Me.UGB单音.Controls.Add(Me.CK报警提示音)
        Me.UGB单音.Controls.Add(Me.CK呼叫提示)
        Me.UGB单音.Controls.Add(Me.CK优先信道提示音)
        Me.UGB单音.Controls.Add(Me.CK发送失败提示音)
        Me.UGB单音.Location = New System.Drawing.Point(342, 12)
        Me.UGB单音.Name = "UGB单音"
        Me.UGB单音.Size = New System.Drawing.Size(400, 302)
        Me.UGB单音.TabIndex = 2
        Me.UGB单音.TabStop = False
        '
        'CK遥毙
        '
        Me.CK遥毙.Location = New System.Drawing.Point(12, 22)
        Me.CK遥毙.Name = "CK遥毙"
        Me.CK遥毙.Size = New System.Drawing.Size(182, 16)
        Me.CK遥毙.TabIndex = 0
        Me.CK遥毙.UseVisualStyleBackColor = True
        '
        'CK激活
        '
        Me.CK激活.Location = New System.Drawing.Point(12, 50)
        Me.CK激活.Name = "CK激活"
        Me.CK激活.Size = New System.Drawing.Size(182, 16)
        Me.CK激活.TabIndex = 1
        Me.CK激活.UseVisualStyleBackColor = True
        '
        'CK错误操作警告
        '
        Me.CK错误操作警告.Location = New System.Drawing.Point(12, 78)
        Me.CK错误操作警告.Name = "CK错误操作警告"
        Me.CK错误操作警告.Size = New System.Drawing.Size(182, 16)
        Me.CK错误操作警告.TabIndex = 2
        Me.CK错误操作警告.UseVisualStyleBackColor = True
        '
        'CK遇忙禁发
        '
        Me.CK遇忙禁发.Location = New System.Drawing.Point(12, 106)
        Me.CK遇忙禁发.Name = "CK遇忙禁发"
        Me.CK遇忙禁发.Size = New System.Drawing.Size(182, 16)
        Me.CK遇忙禁发.TabIndex = 3
        Me.CK遇忙禁发.UseVisualStyleBackColor = True
        '
        'CK通话超时
        '
        Me.CK通话超时.Location = New System.Drawing.Point(12, 134)
        Me.CK通话超时.Name = "CK通话超时"
        Me.CK通话超时.Size = New System.Drawing.Size(182, 16)
        Me.CK通话超时.TabIndex = 4
        Me.CK通话超时.UseVisualStyleBackColor = True
        '
        'CK通话超时预提醒
        '
        Me.CK通话超时预提醒.Location = New System.Drawing.Point(12, 162)
        Me.CK通话超时预提醒.Name = "CK通话超时预提醒"
        Me.CK通话超时预提醒.Size = New System.Drawing.Size(182, 16)
        Me.CK通话超时预提醒.TabIndex = 5
        Me.CK通话超时预提醒.UseVisualStyleBackColor = True
        '
        'CK呼出
        '
        Me.CK呼出.Location = New System.Drawing.Point(12, 190)
        Me.CK呼出.Name = "CK呼出"
        Me.CK呼出.Size = New System.Drawing.Size(182, 16)
        Me.CK呼出.TabIndex = 6
        Me.CK呼出.UseVisualStyleBackColor = True
        '
        'CK单呼
        '
        Me.CK单呼.Location = New System.Drawing.Point(12, 218)
        Me.CK单呼.Name = "CK单呼"
        Me.CK单呼.Size = New System.Drawing.Size(182, 16)
        Me.CK单呼.TabIndex = 7
        Me.CK单呼.UseVisualStyleBackColor = True
        '
        'CK组呼
        '
        Me.CK组呼.Location = New System.Drawing.Point(12, 246)
        Me.CK组呼.Name = "CK组呼"
        Me.CK组呼.Size = New System.Drawing.Size(182, 16)
        Me.CK组呼.TabIndex = 8
        Me.CK组呼.UseVisualStyleBackColor = True
        '
        'CK全呼
        '
        Me.CK全呼.Location = New System.Drawing.Point(12, 274)
        Me.CK全呼.Name = "CK全呼"
        Me.CK全呼.Size = New System.Drawing.Size(182, 16)
        Me.CK全呼.TabIndex = 9
        Me.CK全呼.UseVisualStyleBackColor = True
        '
        'CK低电提醒
        '
        Me.CK低电提醒.Location = New System.Drawing.Point(206, 22)
        Me.CK低电提醒.Name = "CK低电提醒"
        Me.CK低电提醒.Size = New System.Drawing.Size(182, 16)
        Me.CK低电提醒.TabIndex = 10
        Me.CK低电提醒.UseVisualStyleBackColor = True
        '
        'CK空信道
        '
        Me.CK空信道.Location = New System.Drawing.Point(206, 50)
        Me.CK空信道.Name = "CK空信道"
        Me.CK空信道.Size = New System.Drawing.Size(182, 16)
        Me.CK空信道.TabIndex = 11
        Me.CK空信道.UseVisualStyleBackColor = True
        '
        'CK扫描列表为空
        '
        Me.CK扫描列表为空.Location = New System.Drawing.Point(206, 78)
        Me.CK扫描列表为空.Name = "CK扫描列表为空"
        Me.CK扫描列表为空.Size = New System.Drawing.Size(182, 16)
        Me.CK扫描列表为空.TabIndex = 12
        Me.CK扫描列表为空.UseVisualStyleBackColor = True
        '
        'CK联系人列表为空
        '
        Me.CK联系人列表为空.Location = New System.Drawing.Point(206, 106)
        Me.CK联系人列表为空.Name = "CK联系人列表为空"
        Me.CK联系人列表为空.Size = New System.Drawing.Size(182, 16)
        Me.CK联系人列表为空.TabIndex = 13
        Me.CK联系人列表为空.UseVisualStyleBackColor = True
        '
        'CK报警停留
        '
        Me.CK报警停留.Location = New System.Drawing.Point(206, 134)
        Me.CK报警停留.Name = "CK报警停留"
        Me.CK报警停留.Size = New System.Drawing.Size(182, 16)
        Me.CK报警停留.TabIndex = 14
        Me.CK报警停留.UseVisualStyleBackColor = True
        '
        'CK开机
        '
        Me.CK开机.Location = New System.Drawing.Point(206, 162)
        Me.CK开机.Name = "CK开机"
        Me.CK开机.Size = New System.Drawing.Size(182, 16)
        Me.CK开机.TabIndex = 15
        Me.CK开机.UseVisualStyleBackColor = True
        '
        'CK报警提示音
        '
        Me.CK报警提示音.Location = New System.Drawing.Point(206, 190)
        Me.CK报警提示音.Name = "CK报警提示音"
        Me.CK报警提示音.Size = New System.Drawing.Size(182, 16)
        Me.CK报警提示音.TabIndex = 16
        Me.CK报警提示音.UseVisualStyleBackColor = True
        '
        'CK呼叫提示
        '
        Me.CK呼叫提示.Location = New System.Drawing.Point(206, 218)
        Me.CK呼叫提示.Name = "CK呼叫提示"
        Me.CK呼叫提示.Size = New System.Drawing.Size(182, 16)
        Me.CK呼叫提示.TabIndex = 17
        Me.CK呼叫提示.UseVisualStyleBackColor = True
        '
        'CK优先信道提示音
        '
        Me.CK优先信道提示音.Location = New System.Drawing.Point(206, 246)
        Me.CK优先信道提示音.Name = "CK优先信道提示音"
        Me.CK优先信道提示音.Size = New System.Drawing.Size(182, 16)
        Me.CK优先信道提示音.TabIndex = 18
        Me.CK优先信道提示音.UseVisualStyleBackColor = True
        '
        'CK发送失败提示音
        '
        Me.CK发送失败提示音.Location = New System.Drawing.Point(206, 274)
        Me.CK发送失败提示音.Name = "CK发送失败提示音"
        Me.CK发送失败提示音.Size = New System.Drawing.Size(182, 16)
        Me.CK发送失败提示音.TabIndex = 19
        Me.CK发送失败提示音.UseVisualStyleBackColor = True
        '
        'AF4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(754, 326)
        Me.Controls.Add(Me.UGB提示音)
        Me.Controls.Add(Me.UGB音量设置)
        Me.Controls.Add(Me.UGB单音)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AF4"
        Me.Text = "Tones"
        Me.UGB提示音.ResumeLayout(False)
        Me.UGB提示音.PerformLayout()
        Me.UGB音量设置.ResumeLayout(False)
        Me.UGB音量设置.PerformLayout()
        Me.UGB单音.ResumeLayout(False)
        Me.UGB单音.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UGB提示音 As System.Windows.Forms.GroupBox
    Friend WithEvents CK关闭所有提示音 As System.Windows.Forms.CheckBox
    Friend WithEvents CK低电告警音 As System.Windows.Forms.CheckBox
    Friend WithEvents CK信道空闲指示提示音 As System.Windows.Forms.CheckBox
    Friend WithEvents LB通话允许提示音 As System.Windows.Forms.Label
    Friend WithEvents CB通话允许提示音 As System.Windows.Forms.ComboBox
    Friend WithEvents UGB音量设置 As System.Windows.Forms.GroupBox
    Friend WithEvents LB固定提示音音量等级 As System.Windows.Forms.Label
    Friend WithEvents UGB单音 As System.Windows.Forms.GroupBox
    Friend WithEvents CK遥毙 As System.Windows.Forms.CheckBox
    Friend WithEvents CK激活 As System.Windows.Forms.CheckBox
    Friend WithEvents CK错误操作警告 As System.Windows.Forms.CheckBox
    Friend WithEvents CK遇忙禁发 As System.Windows.Forms.CheckBox
    Friend WithEvents CK通话超时 As System.Windows.Forms.CheckBox
    Friend WithEvents CK通话超时预提醒 As System.Windows.Forms.CheckBox
    Friend WithEvents CK呼出 As System.Windows.Forms.CheckBox
    Friend WithEvents CK单呼 As System.Windows.Forms.CheckBox
    Friend WithEvents CK组呼 As System.Windows.Forms.CheckBox
    Friend WithEvents CK全呼 As System.Windows.Forms.CheckBox
    Friend WithEvents CK低电提醒 As System.Windows.Forms.CheckBox
    Friend WithEvents CK空信道 As System.Windows.Forms.CheckBox
    Friend WithEvents CK扫描列表为空 As System.Windows.Forms.CheckBox
    Friend WithEvents CK联系人列表为空 As System.Windows.Forms.CheckBox
    Friend WithEvents CK报警停留 As System.Windows.Forms.CheckBox
    Friend WithEvents CK开机 As System.Windows.Forms.CheckBox
    Friend WithEvents CK报警提示音 As System.Windows.Forms.CheckBox
    Friend WithEvents CK呼叫提示 As System.Windows.Forms.CheckBox
    Friend WithEvents CK优先信道提示音 As System.Windows.Forms.CheckBox
    Friend WithEvents CK发送失败提示音 As System.Windows.Forms.CheckBox
End Class
