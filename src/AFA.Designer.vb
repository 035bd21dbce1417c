<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFA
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
        Me.LB本机别名 = New System.Windows.Forms.Label()
        Me.LB本机ID数字 = New System.Windows.Forms.Label()
        Me.LB组呼保持时间 = New System.Windows.Forms.Label()
        Me.LB个呼保持时间 = New System.Windows.Forms.Label()
        Me.LB优先信道保持时间 = New System.Windows.Forms.Label()
        Me.LB远程监听持续时间 = New System.Windows.Forms.Label()
        Me.LB遥死解码源ID = New System.Windows.Forms.Label()
        Me.LB头帧 = New System.Windows.Forms.Label()
        Me.UGB数字解码 = New System.Windows.Forms.GroupBox()
        Me.CK遥晕激活解码 = New System.Windows.Forms.CheckBox()
        Me.CK呼叫提示解码 = New System.Windows.Forms.CheckBox()
        Me.CK远程监听解码 = New System.Windows.Forms.CheckBox()
        Me.CK对讲机检查解码 = New System.Windows.Forms.CheckBox()
        Me.UGB数字解码.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB本机别名
        '
        Me.LB本机别名.Location = New System.Drawing.Point(20, 20)
        Me.LB本机别名.Name = "LB本机别名"
        Me.LB本机别名.Size = New System.Drawing.Size(220, 20)
        Me.LB本机别名.TabIndex = 0
        '
        'LB本机ID数字
        '
        Me.LB本机ID数字.Location = New System.Drawing.Point(20, 50)
        Me.LB本机ID数字.Name = "LB本机ID数字"
        Me.LB本机ID数字.Size = New System.Drawing.Size(220, 20)
        Me.LB本机ID数字.TabIndex = 1
        '
        'LB组呼保持时间
        '
        Me.LB组呼保持时间.Location = New System.Drawing.Point(20, 80)
        Me.LB组呼保持时间.Name = "LB组呼保持时间"
        Me.LB组呼保持时间.Size = New System.Drawing.Size(220, 20)
        Me.LB组呼保持时间.TabIndex = 2
        '
        'LB个呼保持时间
        '
        Me.LB个呼保持时间.Location = New System.Drawing.Point(20, 110)
        Me.LB个呼保持时间.Name = "LB个呼保持时间"
        Me.LB个呼保持时间.Size = New System.Drawing.Size(220, 20)
        Me.LB个呼保持时间.TabIndex = 3
        '
        'LB优先信道保持时间
        '
        Me.LB优先信道保持时间.Location = New System.Drawing.Point(20, 140)
        Me.LB优先信道保持时间.Name = "LB优先信道保持时间"
        Me.LB优先信道保持时间.Size = New System.Drawing.Size(220, 20)
        Me.LB优先信道保持时间.TabIndex = 4
        '
        'LB远程监听持续时间
        '
        Me.LB远程监听持续时间.Location = New System.Drawing.Point(20, 170)
        Me.LB远程监听持续时间.Name = "LB远程监听持续时间"
        Me.LB远程监听持续时间.Size = New System.Drawing.Size(220, 20)
        Me.LB远程监听持续时间.TabIndex = 5
        '
        'LB遥死解码源ID
        '
        Me.LB遥死解码源ID.Location = New System.Drawing.Point(20, 200)
        Me.LB遥死解码源ID.Name = "LB遥死解码源ID"
        Me.LB遥死解码源ID.Size = New System.Drawing.Size(220, 20)
        Me.LB遥死解码源ID.TabIndex = 6
        '
        'LB头帧
        '
        Me.LB头帧.Location = New System.Drawing.Point(20, 230)
        Me.LB头帧.Name = "LB头帧"
        Me.LB头帧.Size = New System.Drawing.Size(220, 20)
        Me.LB头帧.TabIndex = 7
        '
        'UGB数字解码
        '
        Me.UGB数字解码.Controls.Add(Me.CK遥晕激活解码)
        Me.UGB数字解码.Controls.Add(Me.CK呼叫提示解码)
        Me.UGB数字解码.Controls.Add(Me.CK远程监听解码)
        Me.UGB数字解码.Controls.Add(Me.CK对讲机检查解码)
        Me.UGB数字解码.Location = New System.Drawing.Point(20, 265)
        Me.UGB数字解码.Name = "UGB数字解码"
        Me.UGB数字解码.Size = New System.Drawing.Size(420, 85)
        Me.UGB数字解码.TabIndex = 8
        Me.UGB数字解码.TabStop = False
        '
        'CK遥晕激活解码
        '
        Me.CK遥晕激活解码.Location = New System.Drawing.Point(15, 22)
        Me.CK遥晕激活解码.Name = "CK遥晕激活解码"
        Me.CK遥晕激活解码.Size = New System.Drawing.Size(190, 20)
        Me.CK遥晕激活解码.TabIndex = 0
        Me.CK遥晕激活解码.UseVisualStyleBackColor = True
        '
        'CK呼叫提示解码
        '
        Me.CK呼叫提示解码.Location = New System.Drawing.Point(215, 22)
        Me.CK呼叫提示解码.Name = "CK呼叫提示解码"
        Me.CK呼叫提示解码.Size = New System.Drawing.Size(190, 20)
        Me.CK呼叫提示解码.TabIndex = 1
        Me.CK呼叫提示解码.UseVisualStyleBackColor = True
        '
        'CK远程监听解码
        '
        Me.CK远程监听解码.Location = New System.Drawing.Point(15, 50)
        Me.CK远程监听解码.Name = "CK远程监听解码"
        Me.CK远程监听解码.Size = New System.Drawing.Size(190, 20)
        Me.CK远程监听解码.TabIndex = 2
        Me.CK远程监听解码.UseVisualStyleBackColor = True
        '
        'CK对讲机检查解码
        '
        Me.CK对讲机检查解码.Location = New System.Drawing.Point(215, 50)
        Me.CK对讲机检查解码.Name = "CK对讲机检查解码"
        Me.CK对讲机检查解码.Size = New System.Drawing.Size(190, 20)
        Me.CK对讲机检查解码.TabIndex = 3
        Me.CK对讲机检查解码.UseVisualStyleBackColor = True
        '
        'AFA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(470, 370)
        Me.Controls.Add(Me.UGB数字解码)
        Me.Controls.Add(Me.LB头帧)
        Me.Controls.Add(Me.LB遥死解码源ID)
        Me.Controls.Add(Me.LB远程监听持续时间)
        Me.Controls.Add(Me.LB优先信道保持时间)
        Me.Controls.Add(Me.LB个呼保持时间)
        Me.Controls.Add(Me.LB组呼保持时间)
        Me.Controls.Add(Me.LB本机ID数字)
        Me.Controls.Add(Me.LB本机别名)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AFA"
        Me.UGB数字解码.ResumeLayout(False)
        Me.UGB数字解码.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LB本机别名 As System.Windows.Forms.Label
    Friend WithEvents LB本机ID数字 As System.Windows.Forms.Label
    Friend WithEvents LB组呼保持时间 As System.Windows.Forms.Label
    Friend WithEvents LB个呼保持时间 As System.Windows.Forms.Label
    Friend WithEvents LB优先信道保持时间 As System.Windows.Forms.Label
    Friend WithEvents LB远程监听持续时间 As System.Windows.Forms.Label
    Friend WithEvents LB遥死解码源ID As System.Windows.Forms.Label
    Friend WithEvents LB头帧 As System.Windows.Forms.Label
    Friend WithEvents UGB数字解码 As System.Windows.Forms.GroupBox
    Friend WithEvents CK遥晕激活解码 As System.Windows.Forms.CheckBox
    Friend WithEvents CK呼叫提示解码 As System.Windows.Forms.CheckBox
    Friend WithEvents CK远程监听解码 As System.Windows.Forms.CheckBox
    Friend WithEvents CK对讲机检查解码 As System.Windows.Forms.CheckBox
End Class
