<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AF6混合数字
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
        Me.LB信道编号 = New System.Windows.Forms.Label()
        Me.LB信道别名 = New System.Windows.Forms.Label()
        Me.LB色码 = New System.Windows.Forms.Label()
        Me.LB信道间隔 = New System.Windows.Forms.Label()
        Me.LB扫描列表 = New System.Windows.Forms.Label()
        Me.CK自动开始扫描 = New System.Windows.Forms.CheckBox()
        Me.CK单独工作 = New System.Windows.Forms.CheckBox()
        Me.CK只接收 = New System.Windows.Forms.CheckBox()
        Me.CK脱网 = New System.Windows.Forms.CheckBox()
        Me.LB偏移 = New System.Windows.Forms.Label()
        Me.CK加密 = New System.Windows.Forms.CheckBox()
        Me.LB基本加密密钥 = New System.Windows.Forms.Label()
        Me.GB接收 = New System.Windows.Forms.GroupBox()
        Me.LB接收频率 = New System.Windows.Forms.Label()
        Me.LB亚音解码 = New System.Windows.Forms.Label()
        Me.LB接收组列表 = New System.Windows.Forms.Label()
        Me.GB发射 = New System.Windows.Forms.GroupBox()
        Me.LB发射频率 = New System.Windows.Forms.Label()
        Me.LB亚音编码 = New System.Windows.Forms.Label()
        Me.LB数字发射允许条件 = New System.Windows.Forms.Label()
        Me.CB数字发射允许条件 = New System.Windows.Forms.ComboBox()
        Me.LB模拟发射允许条件 = New System.Windows.Forms.Label()
        Me.CB模拟发射允许条件 = New System.Windows.Forms.ComboBox()
        Me.LB发射联系人 = New System.Windows.Forms.Label()
        Me.LB功率级别 = New System.Windows.Forms.Label()
        Me.CB功率级别 = New System.Windows.Forms.ComboBox()
        Me.LB紧急报警系统 = New System.Windows.Forms.Label()
        Me.LB超时禁发时间 = New System.Windows.Forms.Label()
        Me.LB预告警时间 = New System.Windows.Forms.Label()
        Me.LB再按键时间 = New System.Windows.Forms.Label()
        Me.LB复位时间 = New System.Windows.Forms.Label()
        Me.CK个呼确认 = New System.Windows.Forms.CheckBox()
        Me.GB接收.SuspendLayout()
        Me.GB发射.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB信道编号
        '
        Me.LB信道编号.Location = New System.Drawing.Point(12, 15)
        Me.LB信道编号.Name = "LB信道编号"
        Me.LB信道编号.Size = New System.Drawing.Size(270, 18)
        Me.LB信道编号.TabIndex = 0
        '
        'LB信道别名
        '
        Me.LB信道别名.Location = New System.Drawing.Point(12, 43)
        Me.LB信道别名.Name = "LB信道别名"
        Me.LB信道别名.Size = New System.Drawing.Size(270, 18)
        Me.LB信道别名.TabIndex = 1
        '
        'LB色码
        '
        Me.LB色码.Location = New System.Drawing.Point(12, 71)
        Me.LB色码.Name = "LB色码"
        Me.LB色码.Size = New System.Drawing.Size(270, 18)
        Me.LB色码.TabIndex = 2
        '
        'LB信道间隔
        '
        Me.LB信道间隔.Location = New System.Drawing.Point(12, 99)
        Me.LB信道间隔.Name = "LB信道间隔"
        Me.LB信道间隔.Size = New System.Drawing.Size(270, 18)
        Me.LB信道间隔.TabIndex = 3
        '
        'LB扫描列表
        '
        Me.LB扫描列表.Location = New System.Drawing.Point(12, 127)
        Me.LB扫描列表.Name = "LB扫描列表"
        Me.LB扫描列表.Size = New System.Drawing.Size(270, 18)
        Me.LB扫描列表.TabIndex = 4
        '
        'CK自动开始扫描
        '
        Me.CK自动开始扫描.Location = New System.Drawing.Point(12, 152)
        Me.CK自动开始扫描.Name = "CK自动开始扫描"
        Me.CK自动开始扫描.Size = New System.Drawing.Size(270, 20)
        Me.CK自动开始扫描.TabIndex = 5
        '
        'CK单独工作
        '
        Me.CK单独工作.Location = New System.Drawing.Point(12, 178)
        Me.CK单独工作.Name = "CK单独工作"
        Me.CK单独工作.Size = New System.Drawing.Size(270, 20)
        Me.CK单独工作.TabIndex = 6
        '
        'CK只接收
        '
        Me.CK只接收.Location = New System.Drawing.Point(12, 204)
        Me.CK只接收.Name = "CK只接收"
        Me.CK只接收.Size = New System.Drawing.Size(270, 20)
        Me.CK只接收.TabIndex = 7
        '
        'CK脱网
        '
        Me.CK脱网.Location = New System.Drawing.Point(12, 230)
        Me.CK脱网.Name = "CK脱网"
        Me.CK脱网.Size = New System.Drawing.Size(270, 20)
        Me.CK脱网.TabIndex = 8
        '
        'LB偏移
        '
        Me.LB偏移.Location = New System.Drawing.Point(12, 259)
        Me.LB偏移.Name = "LB偏移"
        Me.LB偏移.Size = New System.Drawing.Size(270, 18)
        Me.LB偏移.TabIndex = 9
        '
        'CK加密
        '
        Me.CK加密.Location = New System.Drawing.Point(12, 284)
        Me.CK加密.Name = "CK加密"
        Me.CK加密.Size = New System.Drawing.Size(270, 20)
        Me.CK加密.TabIndex = 10
        '
        'LB基本加密密钥
        '
        Me.LB基本加密密钥.Location = New System.Drawing.Point(12, 313)
        Me.LB基本加密密钥.Name = "LB基本加密密钥"
        Me.LB基本加密密钥.Size = New System.Drawing.Size(270, 18)
        Me.LB基本加密密钥.TabIndex = 11
        '
        'GB接收
        '
        Me.GB接收.Controls.Add(Me.LB接收频率)
        Me.GB接收.Controls.Add(Me.LB亚音解码)
        Me.GB接收.Controls.Add(Me.LB接收组列表)
        Me.GB接收.Location = New System.Drawing.Point(312, 12)
        Me.GB接收.Name = "GB接收"
        Me.GB接收.Size = New System.Drawing.Size(320, 100)
        Me.GB接收.TabIndex = 12
        Me.GB接收.TabStop = False
        '
        'LB接收频率
        '
        Me.LB接收频率.Location = New System.Drawing.Point(10, 23)
        Me.LB接收频率.Name = "LB接收频率"
        Me.LB接收频率.Size = New System.Drawing.Size(300, 18)
        Me.LB接收频率.TabIndex = 0
        '
        'LB亚音解码
        '
        Me.LB亚音解码.Location = New System.Drawing.Point(10, 49)
        Me.LB亚音解码.Name = "LB亚音解码"
        Me.LB亚音解码.Size = New System.Drawing.Size(300, 18)
        Me.LB亚音解码.TabIndex = 1
        '
        'LB接收组列表
        '
        Me.LB接收组列表.Location = New System.Drawing.Point(10, 75)
        Me.LB接收组列表.Name = "LB接收组列表"
        Me.LB接收组列表.Size = New System.Drawing.Size(300, 18)
        Me.LB接收组列表.TabIndex = 2
        '
        'GB发射
        '
        Me.GB发射.Controls.Add(Me.LB发射频率)
        Me.GB发射.Controls.Add(Me.LB亚音编码)
        Me.GB发射.Controls.Add(Me.LB数字发射允许条件)
        Me.GB发射.Controls.Add(Me.CB数字发射允许条件)
        Me.GB发射.Controls.Add(Me.LB模拟发射允许条件)
        Me.GB发射.Controls.Add(Me.CB模拟发射允许条件)
        Me.GB发射.Controls.Add(Me.LB发射联系人)
        Me.GB发射.Controls.Add(Me.LB功率级别)
        Me.GB发射.Controls.Add(Me.CB功率级别)
        Me.GB发射.Controls.Add(Me.LB紧急报警系统)
        Me.GB发射.Controls.Add(Me.LB超时禁发时间)
        Me.GB发射.Controls.Add(Me.LB预告警时间)
        Me.GB发射.Controls.Add(Me.LB再按键时间)
        Me.GB发射.Controls.Add(Me.LB复位时间)
        Me.GB发射.Controls.Add(Me.CK个呼确认)
        Me.GB发射.Location = New System.Drawing.Point(642, 12)
        Me.GB发射.Name = "GB发射"
        Me.GB发射.Size = New System.Drawing.Size(340, 342)
        Me.GB发射.TabIndex = 13
        Me.GB发射.TabStop = False
        '
        'LB发射频率
        '
        Me.LB发射频率.Location = New System.Drawing.Point(10, 23)
        Me.LB发射频率.Name = "LB发射频率"
        Me.LB发射频率.Size = New System.Drawing.Size(320, 18)
        Me.LB发射频率.TabIndex = 0
        '
        'LB亚音编码
        '
        Me.LB亚音编码.Location = New System.Drawing.Point(10, 49)
        Me.LB亚音编码.Name = "LB亚音编码"
        Me.LB亚音编码.Size = New System.Drawing.Size(320, 18)
        Me.LB亚音编码.TabIndex = 1
        '
        'LB数字发射允许条件
        '
        Me.LB数字发射允许条件.Location = New System.Drawing.Point(10, 75)
        Me.LB数字发射允许条件.Name = "LB数字发射允许条件"
        Me.LB数字发射允许条件.Size = New System.Drawing.Size(150, 18)
        Me.LB数字发射允许条件.TabIndex = 2
        '
        'CB数字发射允许条件
        '
        Me.CB数字发射允许条件.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB数字发射允许条件.Items.AddRange(New Object() {"0", "1", "2"})
        Me.CB数字发射允许条件.Location = New System.Drawing.Point(164, 72)
        Me.CB数字发射允许条件.Name = "CB数字发射允许条件"
        Me.CB数字发射允许条件.Size = New System.Drawing.Size(166, 20)
        Me.CB数字发射允许条件.TabIndex = 3
        '
        'LB模拟发射允许条件
        '
        Me.LB模拟发射允许条件.Location = New System.Drawing.Point(10, 103)
        Me.LB模拟发射允许条件.Name = "LB模拟发射允许条件"
        Me.LB模拟发射允许条件.Size = New System.Drawing.Size(150, 18)
        Me.LB模拟发射允许条件.TabIndex = 4
        '
        'CB模拟发射允许条件
        '
        Me.CB模拟发射允许条件.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB模拟发射允许条件.Items.AddRange(New Object() {"0", "1", "2"})
        Me.CB模拟发射允许条件.Location = New System.Drawing.Point(164, 100)
        Me.CB模拟发射允许条件.Name = "CB模拟发射允许条件"
        Me.CB模拟发射允许条件.Size = New System.Drawing.Size(166, 20)
        Me.CB模拟发射允许条件.TabIndex = 5
        '
        'LB发射联系人
        '
        Me.LB发射联系人.Location = New System.Drawing.Point(10, 131)
        Me.LB发射联系人.Name = "LB发射联系人"
        Me.LB发射联系人.Size = New System.Drawing.Size(320, 18)
        Me.LB发射联系人.TabIndex = 6
        '
        'LB功率级别
        '
        Me.LB功率级别.Location = New System.Drawing.Point(10, 157)
        Me.LB功率级别.Name = "LB功率级别"
        Me.LB功率级别.Size = New System.Drawing.Size(150, 18)
        Me.LB功率级别.TabIndex = 7
        '
        'CB功率级别
        '
        Me.CB功率级别.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB功率级别.Items.AddRange(New Object() {"0", "1"})
        Me.CB功率级别.Location = New System.Drawing.Point(164, 154)
        Me.CB功率级别.Name = "CB功率级别"
        Me.CB功率级别.Size = New System.Drawing.Size(166, 20)
        Me.CB功率级别.TabIndex = 8
        '
        'LB紧急报警系统
        '
        Me.LB紧急报警系统.Location = New System.Drawing.Point(10, 185)
        Me.LB紧急报警系统.Name = "LB紧急报警系统"
        Me.LB紧急报警系统.Size = New System.Drawing.Size(320, 18)
        Me.LB紧急报警系统.TabIndex = 9
        '
        'LB超时禁发时间
        '
        Me.LB超时禁发时间.Location = New System.Drawing.Point(10, 211)
        Me.LB超时禁发时间.Name = "LB超时禁发时间"
        Me.LB超时禁发时间.Size = New System.Drawing.Size(320, 18)
        Me.LB超时禁发时间.TabIndex = 10
        '
        'LB预告警时间
        '
        Me.LB预告警时间.Location = New System.Drawing.Point(10, 237)
        Me.LB预告警时间.Name = "LB预告警时间"
        Me.LB预告警时间.Size = New System.Drawing.Size(320, 18)
        Me.LB预告警时间.TabIndex = 11
        '
        'LB再按键时间
        '
        Me.LB再按键时间.Location = New System.Drawing.Point(10, 263)
        Me.LB再按键时间.Name = "LB再按键时间"
        Me.LB再按键时间.Size = New System.Drawing.Size(320, 18)
        Me.LB再按键时间.TabIndex = 12
        '
        'LB复位时间
        '
        Me.LB复位时间.Location = New System.Drawing.Point(10, 289)
        Me.LB复位时间.Name = "LB复位时间"
        Me.LB复位时间.Size = New System.Drawing.Size(320, 18)
        Me.LB复位时间.TabIndex = 13
        '
        'CK个呼确认
        '
        Me.CK个呼确认.Location = New System.Drawing.Point(10, 312)
        Me.CK个呼确认.Name = "CK个呼确认"
        Me.CK个呼确认.Size = New System.Drawing.Size(320, 20)
        Me.CK个呼确认.TabIndex = 14
        '
        'AF6混合数字
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 366)
        Me.Controls.Add(Me.LB信道编号)
        Me.Controls.Add(Me.LB信道别名)
        Me.Controls.Add(Me.LB色码)
        Me.Controls.Add(Me.LB信道间隔)
        Me.Controls.Add(Me.LB扫描列表)
        Me.Controls.Add(Me.CK自动开始扫描)
        Me.Controls.Add(Me.CK单独工作)
        Me.Controls.Add(Me.CK只接收)
        Me.Controls.Add(Me.CK脱网)
        Me.Controls.Add(Me.LB偏移)
        Me.Controls.Add(Me.CK加密)
        Me.Controls.Add(Me.LB基本加密密钥)
        Me.Controls.Add(Me.GB接收)
        Me.Controls.Add(Me.GB发射)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AF6混合数字"
        Me.GB接收.ResumeLayout(False)
        Me.GB接收.PerformLayout()
        Me.GB发射.ResumeLayout(False)
        Me.GB发射.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LB信道编号 As System.Windows.Forms.Label
    Friend WithEvents LB信道别名 As System.Windows.Forms.Label
    Friend WithEvents LB色码 As System.Windows.Forms.Label
    Friend WithEvents LB信道间隔 As System.Windows.Forms.Label
    Friend WithEvents LB扫描列表 As System.Windows.Forms.Label
    Friend WithEvents CK自动开始扫描 As System.Windows.Forms.CheckBox
    Friend WithEvents CK单独工作 As System.Windows.Forms.CheckBox
    Friend WithEvents CK只接收 As System.Windows.Forms.CheckBox
    Friend WithEvents CK脱网 As System.Windows.Forms.CheckBox
    Friend WithEvents LB偏移 As System.Windows.Forms.Label
    Friend WithEvents CK加密 As System.Windows.Forms.CheckBox
    Friend WithEvents LB基本加密密钥 As System.Windows.Forms.Label
    Friend WithEvents GB接收 As System.Windows.Forms.GroupBox
    Friend WithEvents LB接收频率 As System.Windows.Forms.Label
    Friend WithEvents LB亚音解码 As System.Windows.Forms.Label
    Friend WithEvents LB接收组列表 As System.Windows.Forms.Label
    Friend WithEvents GB发射 As System.Windows.Forms.GroupBox
    Friend WithEvents LB发射频率 As System.Windows.Forms.Label
    Friend WithEvents LB亚音编码 As System.Windows.Forms.Label
    Friend WithEvents LB数字发射允许条件 As System.Windows.Forms.Label
    Friend WithEvents CB数字发射允许条件 As System.Windows.Forms.ComboBox
    Friend WithEvents LB模拟发射允许条件 As System.Windows.Forms.Label
    Friend WithEvents CB模拟发射允许条件 As System.Windows.Forms.ComboBox
    Friend WithEvents LB发射联系人 As System.Windows.Forms.Label
    Friend WithEvents LB功率级别 As System.Windows.Forms.Label
    Friend WithEvents CB功率级别 As System.Windows.Forms.ComboBox
    Friend WithEvents LB紧急报警系统 As System.Windows.Forms.Label
    Friend WithEvents LB超时禁发时间 As System.Windows.Forms.Label
    Friend WithEvents LB预告警时间 As System.Windows.Forms.Label
    Friend WithEvents LB再按键时间 As System.Windows.Forms.Label
    Friend WithEvents LB复位时间 As System.Windows.Forms.Label
    Friend WithEvents CK个呼确认 As System.Windows.Forms.CheckBox
End Class
