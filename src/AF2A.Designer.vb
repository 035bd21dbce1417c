<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AF2A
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
        Me.UG倒放 = New System.Windows.Forms.GroupBox()
        Me.CK倒放 = New System.Windows.Forms.CheckBox()
        Me.LB倒放预警时间 = New System.Windows.Forms.Label()
        Me.UP倒放预警时间 = New System.Windows.Forms.NumericUpDown()
        Me.LB倒放延时 = New System.Windows.Forms.Label()
        Me.UP倒放延时 = New System.Windows.Forms.NumericUpDown()
        Me.LB倒放启动角度 = New System.Windows.Forms.Label()
        Me.CB倒放启动角度 = New System.Windows.Forms.ComboBox()
        Me.UG单独工作 = New System.Windows.Forms.GroupBox()
        Me.CK单独工作 = New System.Windows.Forms.CheckBox()
        Me.CK单独工作预警提示音 = New System.Windows.Forms.CheckBox()
        Me.LB单独工作响应时间 = New System.Windows.Forms.Label()
        Me.UP单独工作响应时间 = New System.Windows.Forms.NumericUpDown()
        Me.LB单独工作预警时间 = New System.Windows.Forms.Label()
        Me.UP单独工作预警时间 = New System.Windows.Forms.NumericUpDown()
        Me.UG电池省电 = New System.Windows.Forms.GroupBox()
        Me.LB省电模式 = New System.Windows.Forms.Label()
        Me.CB省电模式 = New System.Windows.Forms.ComboBox()
        Me.LB省电比例 = New System.Windows.Forms.Label()
        Me.CB省电比例 = New System.Windows.Forms.ComboBox()
        Me.lb延时时间 = New System.Windows.Forms.Label()
        Me.CB延时时间 = New System.Windows.Forms.ComboBox()
        Me.UG蓝牙 = New System.Windows.Forms.GroupBox()
        Me.CKbt = New System.Windows.Forms.CheckBox()
        Me.CKBT上报随录 = New System.Windows.Forms.CheckBox()
        Me.CKBT上报定时 = New System.Windows.Forms.CheckBox()
        Me.LB定时报告间隔BT = New System.Windows.Forms.Label()
        Me.CBBT定时报告间隔 = New System.Windows.Forms.ComboBox()
        Me.UG读写频密码 = New System.Windows.Forms.GroupBox()
        Me.CK读写频密码 = New System.Windows.Forms.CheckBox()
        Me.LB确认密码 = New System.Windows.Forms.Label()
        Me.TT读写密码 = New System.Windows.Forms.TextBox()
        Me.LB更新密码请按Enter = New System.Windows.Forms.Label()
        Me.LB灵敏度 = New System.Windows.Forms.Label()
        Me.CB灵敏度 = New System.Windows.Forms.ComboBox()
        Me.LB信道模式 = New System.Windows.Forms.Label()
        Me.CB信道模式 = New System.Windows.Forms.ComboBox()
        Me.LB短消息格式 = New System.Windows.Forms.Label()
        Me.CB短消息格式 = New System.Windows.Forms.ComboBox()
        Me.LB长按关机时间 = New System.Windows.Forms.Label()
        Me.UP长按关机时间 = New System.Windows.Forms.NumericUpDown()
        Me.CKHighsensitivity = New System.Windows.Forms.CheckBox()
        Me.UGVcode = New System.Windows.Forms.GroupBox()
        Me.LBVcode = New System.Windows.Forms.Label()
        Me.CBVcode = New System.Windows.Forms.ComboBox()
        Me.UG麦克风增益 = New System.Windows.Forms.GroupBox()
        Me.LB内置麦克风增益 = New System.Windows.Forms.Label()
        Me.CB内置麦克风增益 = New System.Windows.Forms.ComboBox()
        Me.LB模拟麦克风增益 = New System.Windows.Forms.Label()
        Me.UP模拟麦克风增益 = New System.Windows.Forms.NumericUpDown()
        Me.LBMIC自动增益 = New System.Windows.Forms.Label()
        Me.CBMIC自动增益 = New System.Windows.Forms.ComboBox()
        Me.UG声音 = New System.Windows.Forms.GroupBox()
        Me.LB静噪电平级别 = New System.Windows.Forms.Label()
        Me.CB静噪电平级别 = New System.Windows.Forms.ComboBox()
        Me.LB语音播报 = New System.Windows.Forms.Label()
        Me.CB语音播报 = New System.Windows.Forms.ComboBox()
        Me.LB最大音量 = New System.Windows.Forms.Label()
        Me.UP最大音量 = New System.Windows.Forms.NumericUpDown()
        Me.LB最小音量 = New System.Windows.Forms.Label()
        Me.UP最小音量 = New System.Windows.Forms.NumericUpDown()
        Me.CK降噪开关 = New System.Windows.Forms.CheckBox()
        Me.UGGPS = New System.Windows.Forms.GroupBox()
        Me.CK定位系统 = New System.Windows.Forms.CheckBox()
        Me.CK定位回报 = New System.Windows.Forms.CheckBox()
        Me.LB时区 = New System.Windows.Forms.Label()
        Me.CB时区 = New System.Windows.Forms.ComboBox()
        Me.LB目标ID = New System.Windows.Forms.Label()
        Me.TT目标ID = New System.Windows.Forms.TextBox()
        Me.LB命令ID = New System.Windows.Forms.Label()
        Me.TT命令ID = New System.Windows.Forms.TextBox()
        Me.CB最小报告间隔 = New System.Windows.Forms.ComboBox()
        Me.CKGPS上报随录 = New System.Windows.Forms.CheckBox()
        Me.CKGPS上报定时 = New System.Windows.Forms.CheckBox()
        Me.LB定时报告间隔 = New System.Windows.Forms.Label()
        Me.CB定时报告间隔 = New System.Windows.Forms.ComboBox()
        Me.LB固定距离报告间隔 = New System.Windows.Forms.Label()
        Me.CB固定距离报告间隔 = New System.Windows.Forms.ComboBox()
        Me.LB数据最大有效期 = New System.Windows.Forms.Label()
        Me.UP数据最大有效期 = New System.Windows.Forms.NumericUpDown()
        Me.UGREC = New System.Windows.Forms.GroupBox()
        Me.CKREC = New System.Windows.Forms.CheckBox()
        Me.CKRECTXon = New System.Windows.Forms.CheckBox()
        Me.CKRECRXon = New System.Windows.Forms.CheckBox()
        Me.UG倒放.SuspendLayout()
        Me.UG单独工作.SuspendLayout()
        Me.UG电池省电.SuspendLayout()
        Me.UG蓝牙.SuspendLayout()
        Me.UG读写频密码.SuspendLayout()
        Me.UGVcode.SuspendLayout()
        Me.UG麦克风增益.SuspendLayout()
        Me.UG声音.SuspendLayout()
        Me.UGGPS.SuspendLayout()
        Me.UGREC.SuspendLayout()
        CType(Me.UP倒放预警时间, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UP倒放延时, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UP单独工作响应时间, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UP单独工作预警时间, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UP长按关机时间, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UP模拟麦克风增益, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UP最大音量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UP最小音量, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UP数据最大有效期, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UG倒放
        '
        Me.UG倒放.Controls.Add(Me.CK倒放)
        Me.UG倒放.Controls.Add(Me.LB倒放预警时间)
        Me.UG倒放.Controls.Add(Me.UP倒放预警时间)
        Me.UG倒放.Controls.Add(Me.LB倒放延时)
        Me.UG倒放.Controls.Add(Me.UP倒放延时)
        Me.UG倒放.Controls.Add(Me.LB倒放启动角度)
        Me.UG倒放.Controls.Add(Me.CB倒放启动角度)
        Me.UG倒放.Location = New System.Drawing.Point(12, 12)
        Me.UG倒放.Name = "UG倒放"
        Me.UG倒放.Size = New System.Drawing.Size(320, 134)
        Me.UG倒放.TabIndex = 0
        Me.UG倒放.TabStop = False
        '
        'CK倒放
        '
        Me.CK倒放.Location = New System.Drawing.Point(12, 22)
        Me.CK倒放.Name = "CK倒放"
        Me.CK倒放.Size = New System.Drawing.Size(296, 16)
        Me.CK倒放.TabIndex = 0
        Me.CK倒放.UseVisualStyleBackColor = True
        '
        'LB倒放预警时间
        '
        Me.LB倒放预警时间.Location = New System.Drawing.Point(12, 51)
        Me.LB倒放预警时间.Name = "LB倒放预警时间"
        Me.LB倒放预警时间.Size = New System.Drawing.Size(155, 16)
        Me.LB倒放预警时间.TabIndex = 1
        '
        'UP倒放预警时间
        '
        Me.UP倒放预警时间.Location = New System.Drawing.Point(170, 48)
        Me.UP倒放预警时间.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.UP倒放预警时间.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.UP倒放预警时间.Name = "UP倒放预警时间"
        Me.UP倒放预警时间.Size = New System.Drawing.Size(140, 21)
        Me.UP倒放预警时间.TabIndex = 2
        '
        'LB倒放延时
        '
        Me.LB倒放延时.Location = New System.Drawing.Point(12, 79)
        Me.LB倒放延时.Name = "LB倒放延时"
        Me.LB倒放延时.Size = New System.Drawing.Size(155, 16)
        Me.LB倒放延时.TabIndex = 3
        '
        'UP倒放延时
        '
        Me.UP倒放延时.Location = New System.Drawing.Point(170, 76)
        Me.UP倒放延时.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.UP倒放延时.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.UP倒放延时.Name = "UP倒放延时"
        Me.UP倒放延时.Size = New System.Drawing.Size(140, 21)
        Me.UP倒放延时.TabIndex = 4
        '
        'LB倒放启动角度
        '
        Me.LB倒放启动角度.Location = New System.Drawing.Point(12, 107)
        Me.LB倒放启动角度.Name = "LB倒放启动角度"
        Me.LB倒放启动角度.Size = New System.Drawing.Size(155, 16)
        Me.LB倒放启动角度.TabIndex = 5
        '
        'CB倒放启动角度
        '
        Me.CB倒放启动角度.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB倒放启动角度.FormattingEnabled = True
        Me.CB倒放启动角度.Items.AddRange(New Object() {"10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60"})
        Me.CB倒放启动角度.Location = New System.Drawing.Point(170, 104)
        Me.CB倒放启动角度.Name = "CB倒放启动角度"
        Me.CB倒放启动角度.Size = New System.Drawing.Size(140, 20)
        Me.CB倒放启动角度.TabIndex = 6
        '
        'UG单独工作
        '
        Me.UG单独工作.Controls.Add(Me.CK单独工作)
        Me.UG单独工作.Controls.Add(Me.CK单独工作预警提示音)
        Me.UG单独工作.Controls.Add(Me.LB单独工作响应时间)
        Me.UG单独工作.Controls.Add(Me.UP单独工作响应时间)
        Me.UG单独工作.Controls.Add(Me.LB单独工作预警时间)
        Me.UG单独工作.Controls.Add(Me.UP单独工作预警时间)
        Me.UG单独工作.Location = New System.Drawing.Point(12, 152)
        Me.UG单独工作.Name = "UG单独工作"
        Me.UG单独工作.Size = New System.Drawing.Size(320, 134)
        Me.UG单独工作.TabIndex = 1
        Me.UG单独工作.TabStop = False
        '
        'CK单独工作
        '
        Me.CK单独工作.Location = New System.Drawing.Point(12, 22)
        Me.CK单独工作.Name = "CK单独工作"
        Me.CK单独工作.Size = New System.Drawing.Size(296, 16)
        Me.CK单独工作.TabIndex = 0
        Me.CK单独工作.UseVisualStyleBackColor = True
        '
        'CK单独工作预警提示音
        '
        Me.CK单独工作预警提示音.Location = New System.Drawing.Point(12, 50)
        Me.CK单独工作预警提示音.Name = "CK单独工作预警提示音"
        Me.CK单独工作预警提示音.Size = New System.Drawing.Size(296, 16)
        Me.CK单独工作预警提示音.TabIndex = 1
        Me.CK单独工作预警提示音.UseVisualStyleBackColor = True
        '
        'LB单独工作响应时间
        '
        Me.LB单独工作响应时间.Location = New System.Drawing.Point(12, 79)
        Me.LB单独工作响应时间.Name = "LB单独工作响应时间"
        Me.LB单独工作响应时间.Size = New System.Drawing.Size(155, 16)
        Me.LB单独工作响应时间.TabIndex = 2
        '
        'UP单独工作响应时间
        '
        Me.UP单独工作响应时间.Location = New System.Drawing.Point(170, 76)
        Me.UP单独工作响应时间.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UP单独工作响应时间.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UP单独工作响应时间.Name = "UP单独工作响应时间"
        Me.UP单独工作响应时间.Size = New System.Drawing.Size(140, 21)
        Me.UP单独工作响应时间.TabIndex = 3
        '
        'LB单独工作预警时间
        '
        Me.LB单独工作预警时间.Location = New System.Drawing.Point(12, 107)
        Me.LB单独工作预警时间.Name = "LB单独工作预警时间"
        Me.LB单独工作预警时间.Size = New System.Drawing.Size(155, 16)
        Me.LB单独工作预警时间.TabIndex = 4
        '
        'UP单独工作预警时间
        '
        Me.UP单独工作预警时间.Location = New System.Drawing.Point(170, 104)
        Me.UP单独工作预警时间.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.UP单独工作预警时间.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.UP单独工作预警时间.Name = "UP单独工作预警时间"
        Me.UP单独工作预警时间.Size = New System.Drawing.Size(140, 21)
        Me.UP单独工作预警时间.TabIndex = 5
        '
        'UG电池省电
        '
        Me.UG电池省电.Controls.Add(Me.LB省电模式)
        Me.UG电池省电.Controls.Add(Me.CB省电模式)
        Me.UG电池省电.Controls.Add(Me.LB省电比例)
        Me.UG电池省电.Controls.Add(Me.CB省电比例)
        Me.UG电池省电.Controls.Add(Me.lb延时时间)
        Me.UG电池省电.Controls.Add(Me.CB延时时间)
        Me.UG电池省电.Location = New System.Drawing.Point(12, 292)
        Me.UG电池省电.Name = "UG电池省电"
        Me.UG电池省电.Size = New System.Drawing.Size(320, 106)
        Me.UG电池省电.TabIndex = 2
        Me.UG电池省电.TabStop = False
        '
        'LB省电模式
        '
        Me.LB省电模式.Location = New System.Drawing.Point(12, 23)
        Me.LB省电模式.Name = "LB省电模式"
        Me.LB省电模式.Size = New System.Drawing.Size(155, 16)
        Me.LB省电模式.TabIndex = 0
        '
        'CB省电模式
        '
        Me.CB省电模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB省电模式.FormattingEnabled = True
        Me.CB省电模式.Items.AddRange(New Object() {"0", "1", "2"})
        Me.CB省电模式.Location = New System.Drawing.Point(170, 20)
        Me.CB省电模式.Name = "CB省电模式"
        Me.CB省电模式.Size = New System.Drawing.Size(140, 20)
        Me.CB省电模式.TabIndex = 1
        '
        'LB省电比例
        '
        Me.LB省电比例.Location = New System.Drawing.Point(12, 51)
        Me.LB省电比例.Name = "LB省电比例"
        Me.LB省电比例.Size = New System.Drawing.Size(155, 16)
        Me.LB省电比例.TabIndex = 2
        '
        'CB省电比例
        '
        Me.CB省电比例.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB省电比例.FormattingEnabled = True
        Me.CB省电比例.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.CB省电比例.Location = New System.Drawing.Point(170, 48)
        Me.CB省电比例.Name = "CB省电比例"
        Me.CB省电比例.Size = New System.Drawing.Size(140, 20)
        Me.CB省电比例.TabIndex = 3
        '
        'lb延时时间
        '
        Me.lb延时时间.Location = New System.Drawing.Point(12, 79)
        Me.lb延时时间.Name = "lb延时时间"
        Me.lb延时时间.Size = New System.Drawing.Size(155, 16)
        Me.lb延时时间.TabIndex = 4
        '
        'CB延时时间
        '
        Me.CB延时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB延时时间.FormattingEnabled = True
        Me.CB延时时间.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11"})
        Me.CB延时时间.Location = New System.Drawing.Point(170, 76)
        Me.CB延时时间.Name = "CB延时时间"
        Me.CB延时时间.Size = New System.Drawing.Size(140, 20)
        Me.CB延时时间.TabIndex = 5
        '
        'UG蓝牙
        '
        Me.UG蓝牙.Controls.Add(Me.CKbt)
        Me.UG蓝牙.Controls.Add(Me.CKBT上报随录)
        Me.UG蓝牙.Controls.Add(Me.CKBT上报定时)
        Me.UG蓝牙.Controls.Add(Me.LB定时报告间隔BT)
        Me.UG蓝牙.Controls.Add(Me.CBBT定时报告间隔)
        Me.UG蓝牙.Location = New System.Drawing.Point(12, 404)
        Me.UG蓝牙.Name = "UG蓝牙"
        Me.UG蓝牙.Size = New System.Drawing.Size(320, 134)
        Me.UG蓝牙.TabIndex = 3
        Me.UG蓝牙.TabStop = False
        '
        'CKbt
        '
        Me.CKbt.Location = New System.Drawing.Point(12, 22)
        Me.CKbt.Name = "CKbt"
        Me.CKbt.Size = New System.Drawing.Size(296, 16)
        Me.CKbt.TabIndex = 0
        Me.CKbt.UseVisualStyleBackColor = True
        '
        'CKBT上报随录
        '
        Me.CKBT上报随录.Location = New System.Drawing.Point(12, 50)
        Me.CKBT上报随录.Name = "CKBT上报随录"
        Me.CKBT上报随录.Size = New System.Drawing.Size(296, 16)
        Me.CKBT上报随录.TabIndex = 1
        Me.CKBT上报随录.UseVisualStyleBackColor = True
        '
        'CKBT上报定时
        '
        Me.CKBT上报定时.Location = New System.Drawing.Point(12, 78)
        Me.CKBT上报定时.Name = "CKBT上报定时"
        Me.CKBT上报定时.Size = New System.Drawing.Size(296, 16)
        Me.CKBT上报定时.TabIndex = 2
        Me.CKBT上报定时.UseVisualStyleBackColor = True
        '
        'LB定时报告间隔BT
        '
        Me.LB定时报告间隔BT.Location = New System.Drawing.Point(12, 107)
        Me.LB定时报告间隔BT.Name = "LB定时报告间隔BT"
        Me.LB定时报告间隔BT.Size = New System.Drawing.Size(155, 16)
        Me.LB定时报告间隔BT.TabIndex = 3
        '
        'CBBT定时报告间隔
        '
        Me.CBBT定时报告间隔.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBBT定时报告间隔.FormattingEnabled = True
        Me.CBBT定时报告间隔.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108"})
        Me.CBBT定时报告间隔.Location = New System.Drawing.Point(170, 104)
        Me.CBBT定时报告间隔.Name = "CBBT定时报告间隔"
        Me.CBBT定时报告间隔.Size = New System.Drawing.Size(140, 20)
        Me.CBBT定时报告间隔.TabIndex = 4
        '
        'UG读写频密码
        '
        Me.UG读写频密码.Controls.Add(Me.CK读写频密码)
        Me.UG读写频密码.Controls.Add(Me.LB确认密码)
        Me.UG读写频密码.Controls.Add(Me.TT读写密码)
        Me.UG读写频密码.Controls.Add(Me.LB更新密码请按Enter)
        Me.UG读写频密码.Location = New System.Drawing.Point(342, 12)
        Me.UG读写频密码.Name = "UG读写频密码"
        Me.UG读写频密码.Size = New System.Drawing.Size(320, 106)
        Me.UG读写频密码.TabIndex = 4
        Me.UG读写频密码.TabStop = False
        '
        'CK读写频密码
        '
        Me.CK读写频密码.Location = New System.Drawing.Point(12, 22)
        Me.CK读写频密码.Name = "CK读写频密码"
        Me.CK读写频密码.Size = New System.Drawing.Size(296, 16)
        Me.CK读写频密码.TabIndex = 0
        Me.CK读写频密码.UseVisualStyleBackColor = True
        '
        'LB确认密码
        '
        Me.LB确认密码.Location = New System.Drawing.Point(12, 51)
        Me.LB确认密码.Name = "LB确认密码"
        Me.LB确认密码.Size = New System.Drawing.Size(155, 16)
        Me.LB确认密码.TabIndex = 1
        '
        'TT读写密码
        '
        Me.TT读写密码.Location = New System.Drawing.Point(170, 48)
        Me.TT读写密码.MaxLength = 8
        Me.TT读写密码.Name = "TT读写密码"
        Me.TT读写密码.Size = New System.Drawing.Size(140, 21)
        Me.TT读写密码.TabIndex = 2
        '
        'LB更新密码请按Enter
        '
        Me.LB更新密码请按Enter.Location = New System.Drawing.Point(12, 79)
        Me.LB更新密码请按Enter.Name = "LB更新密码请按Enter"
        Me.LB更新密码请按Enter.Size = New System.Drawing.Size(296, 16)
        Me.LB更新密码请按Enter.TabIndex = 3
        '
        'LB灵敏度
        '
        Me.LB灵敏度.Location = New System.Drawing.Point(354, 131)
        Me.LB灵敏度.Name = "LB灵敏度"
        Me.LB灵敏度.Size = New System.Drawing.Size(155, 16)
        Me.LB灵敏度.TabIndex = 5
        '
        'CB灵敏度
        '
        Me.CB灵敏度.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB灵敏度.FormattingEnabled = True
        Me.CB灵敏度.Items.AddRange(New Object() {"0", "1"})
        Me.CB灵敏度.Location = New System.Drawing.Point(512, 128)
        Me.CB灵敏度.Name = "CB灵敏度"
        Me.CB灵敏度.Size = New System.Drawing.Size(140, 20)
        Me.CB灵敏度.TabIndex = 6
        '
        'LB信道模式
        '
        Me.LB信道模式.Location = New System.Drawing.Point(354, 157)
        Me.LB信道模式.Name = "LB信道模式"
        Me.LB信道模式.Size = New System.Drawing.Size(155, 16)
        Me.LB信道模式.TabIndex = 7
        '
        'CB信道模式
        '
        Me.CB信道模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB信道模式.FormattingEnabled = True
        Me.CB信道模式.Items.AddRange(New Object() {"0", "1", "2"})
        Me.CB信道模式.Location = New System.Drawing.Point(512, 154)
        Me.CB信道模式.Name = "CB信道模式"
        Me.CB信道模式.Size = New System.Drawing.Size(140, 20)
        Me.CB信道模式.TabIndex = 8
        '
        'LB短消息格式
        '
        Me.LB短消息格式.Location = New System.Drawing.Point(354, 180)
        Me.LB短消息格式.Name = "LB短消息格式"
        Me.LB短消息格式.Size = New System.Drawing.Size(155, 16)
        Me.LB短消息格式.TabIndex = 9
        '
        'CB短消息格式
        '
        Me.CB短消息格式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB短消息格式.FormattingEnabled = True
        Me.CB短消息格式.Items.AddRange(New Object() {"0", "1", "2"})
        Me.CB短消息格式.Location = New System.Drawing.Point(512, 180)
        Me.CB短消息格式.Name = "CB短消息格式"
        Me.CB短消息格式.Size = New System.Drawing.Size(140, 20)
        Me.CB短消息格式.TabIndex = 10
        '
        'LB长按关机时间
        '
        Me.LB长按关机时间.Location = New System.Drawing.Point(354, 209)
        Me.LB长按关机时间.Name = "LB长按关机时间"
        Me.LB长按关机时间.Size = New System.Drawing.Size(155, 16)
        Me.LB长按关机时间.TabIndex = 11
        '
        'UP长按关机时间
        '
        Me.UP长按关机时间.DecimalPlaces = 1
        Me.UP长按关机时间.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.UP长按关机时间.Location = New System.Drawing.Point(512, 206)
        Me.UP长按关机时间.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.UP长按关机时间.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.UP长按关机时间.Name = "UP长按关机时间"
        Me.UP长按关机时间.Size = New System.Drawing.Size(140, 21)
        Me.UP长按关机时间.TabIndex = 12
        '
        'CKHighsensitivity
        '
        Me.CKHighsensitivity.Location = New System.Drawing.Point(354, 236)
        Me.CKHighsensitivity.Name = "CKHighsensitivity"
        Me.CKHighsensitivity.Size = New System.Drawing.Size(296, 16)
        Me.CKHighsensitivity.TabIndex = 13
        Me.CKHighsensitivity.UseVisualStyleBackColor = True
        '
        'UGVcode
        '
        Me.UGVcode.Controls.Add(Me.LBVcode)
        Me.UGVcode.Controls.Add(Me.CBVcode)
        Me.UGVcode.Location = New System.Drawing.Point(342, 258)
        Me.UGVcode.Name = "UGVcode"
        Me.UGVcode.Size = New System.Drawing.Size(320, 50)
        Me.UGVcode.TabIndex = 14
        Me.UGVcode.TabStop = False
        '
        'LBVcode
        '
        Me.LBVcode.Location = New System.Drawing.Point(12, 23)
        Me.LBVcode.Name = "LBVcode"
        Me.LBVcode.Size = New System.Drawing.Size(155, 16)
        Me.LBVcode.TabIndex = 0
        '
        'CBVcode
        '
        Me.CBVcode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBVcode.FormattingEnabled = True
        Me.CBVcode.Items.AddRange(New Object() {"0", "1"})
        Me.CBVcode.Location = New System.Drawing.Point(170, 20)
        Me.CBVcode.Name = "CBVcode"
        Me.CBVcode.Size = New System.Drawing.Size(140, 20)
        Me.CBVcode.TabIndex = 1
        '
        'UG麦克风增益
        '
        Me.UG麦克风增益.Controls.Add(Me.LB内置麦克风增益)
        Me.UG麦克风增益.Controls.Add(Me.CB内置麦克风增益)
        Me.UG麦克风增益.Controls.Add(Me.LB模拟麦克风增益)
        Me.UG麦克风增益.Controls.Add(Me.UP模拟麦克风增益)
        Me.UG麦克风增益.Controls.Add(Me.LBMIC自动增益)
        Me.UG麦克风增益.Controls.Add(Me.CBMIC自动增益)
        Me.UG麦克风增益.Location = New System.Drawing.Point(342, 314)
        Me.UG麦克风增益.Name = "UG麦克风增益"
        Me.UG麦克风增益.Size = New System.Drawing.Size(320, 106)
        Me.UG麦克风增益.TabIndex = 15
        Me.UG麦克风增益.TabStop = False
        '
        'LB内置麦克风增益
        '
        Me.LB内置麦克风增益.Location = New System.Drawing.Point(12, 23)
        Me.LB内置麦克风增益.Name = "LB内置麦克风增益"
        Me.LB内置麦克风增益.Size = New System.Drawing.Size(155, 16)
        Me.LB内置麦克风增益.TabIndex = 0
        '
        'CB内置麦克风增益
        '
        Me.CB内置麦克风增益.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB内置麦克风增益.FormattingEnabled = True
        Me.CB内置麦克风增益.Items.AddRange(New Object() {"0", "1", "2"})
        Me.CB内置麦克风增益.Location = New System.Drawing.Point(170, 20)
        Me.CB内置麦克风增益.Name = "CB内置麦克风增益"
        Me.CB内置麦克风增益.Size = New System.Drawing.Size(140, 20)
        Me.CB内置麦克风增益.TabIndex = 1
        '
        'LB模拟麦克风增益
        '
        Me.LB模拟麦克风增益.Location = New System.Drawing.Point(12, 51)
        Me.LB模拟麦克风增益.Name = "LB模拟麦克风增益"
        Me.LB模拟麦克风增益.Size = New System.Drawing.Size(155, 16)
        Me.LB模拟麦克风增益.TabIndex = 2
        '
        'UP模拟麦克风增益
        '
        Me.UP模拟麦克风增益.Location = New System.Drawing.Point(170, 48)
        Me.UP模拟麦克风增益.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.UP模拟麦克风增益.Minimum = New Decimal(New Integer() {42, 0, 0, -2147483648})
        Me.UP模拟麦克风增益.Name = "UP模拟麦克风增益"
        Me.UP模拟麦克风增益.Size = New System.Drawing.Size(140, 21)
        Me.UP模拟麦克风增益.TabIndex = 3
        '
        'LBMIC自动增益
        '
        Me.LBMIC自动增益.Location = New System.Drawing.Point(12, 79)
        Me.LBMIC自动增益.Name = "LBMIC自动增益"
        Me.LBMIC自动增益.Size = New System.Drawing.Size(155, 16)
        Me.LBMIC自动增益.TabIndex = 4
        '
        'CBMIC自动增益
        '
        Me.CBMIC自动增益.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBMIC自动增益.FormattingEnabled = True
        Me.CBMIC自动增益.Items.AddRange(New Object() {"0", "1"})
        Me.CBMIC自动增益.Location = New System.Drawing.Point(170, 76)
        Me.CBMIC自动增益.Name = "CBMIC自动增益"
        Me.CBMIC自动增益.Size = New System.Drawing.Size(140, 20)
        Me.CBMIC自动增益.TabIndex = 5
        '
        'UG声音
        '
        Me.UG声音.Controls.Add(Me.LB静噪电平级别)
        Me.UG声音.Controls.Add(Me.CB静噪电平级别)
        Me.UG声音.Controls.Add(Me.LB语音播报)
        Me.UG声音.Controls.Add(Me.CB语音播报)
        Me.UG声音.Controls.Add(Me.LB最大音量)
        Me.UG声音.Controls.Add(Me.UP最大音量)
        Me.UG声音.Controls.Add(Me.LB最小音量)
        Me.UG声音.Controls.Add(Me.UP最小音量)
        Me.UG声音.Controls.Add(Me.CK降噪开关)
        Me.UG声音.Location = New System.Drawing.Point(342, 426)
        Me.UG声音.Name = "UG声音"
        Me.UG声音.Size = New System.Drawing.Size(320, 162)
        Me.UG声音.TabIndex = 16
        Me.UG声音.TabStop = False
        '
        'LB静噪电平级别
        '
        Me.LB静噪电平级别.Location = New System.Drawing.Point(12, 23)
        Me.LB静噪电平级别.Name = "LB静噪电平级别"
        Me.LB静噪电平级别.Size = New System.Drawing.Size(155, 16)
        Me.LB静噪电平级别.TabIndex = 0
        '
        'CB静噪电平级别
        '
        Me.CB静噪电平级别.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB静噪电平级别.FormattingEnabled = True
        Me.CB静噪电平级别.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.CB静噪电平级别.Location = New System.Drawing.Point(170, 20)
        Me.CB静噪电平级别.Name = "CB静噪电平级别"
        Me.CB静噪电平级别.Size = New System.Drawing.Size(140, 20)
        Me.CB静噪电平级别.TabIndex = 1
        '
        'LB语音播报
        '
        Me.LB语音播报.Location = New System.Drawing.Point(12, 51)
        Me.LB语音播报.Name = "LB语音播报"
        Me.LB语音播报.Size = New System.Drawing.Size(155, 16)
        Me.LB语音播报.TabIndex = 2
        '
        'CB语音播报
        '
        Me.CB语音播报.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB语音播报.FormattingEnabled = True
        Me.CB语音播报.Items.AddRange(New Object() {"0", "1", "2"})
        Me.CB语音播报.Location = New System.Drawing.Point(170, 48)
        Me.CB语音播报.Name = "CB语音播报"
        Me.CB语音播报.Size = New System.Drawing.Size(140, 20)
        Me.CB语音播报.TabIndex = 3
        '
        'LB最大音量
        '
        Me.LB最大音量.Location = New System.Drawing.Point(12, 79)
        Me.LB最大音量.Name = "LB最大音量"
        Me.LB最大音量.Size = New System.Drawing.Size(155, 16)
        Me.LB最大音量.TabIndex = 4
        '
        'UP最大音量
        '
        Me.UP最大音量.Location = New System.Drawing.Point(170, 76)
        Me.UP最大音量.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.UP最大音量.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UP最大音量.Name = "UP最大音量"
        Me.UP最大音量.Size = New System.Drawing.Size(140, 21)
        Me.UP最大音量.TabIndex = 5
        '
        'LB最小音量
        '
        Me.LB最小音量.Location = New System.Drawing.Point(12, 107)
        Me.LB最小音量.Name = "LB最小音量"
        Me.LB最小音量.Size = New System.Drawing.Size(155, 16)
        Me.LB最小音量.TabIndex = 6
        '
        'UP最小音量
        '
        Me.UP最小音量.Location = New System.Drawing.Point(170, 104)
        Me.UP最小音量.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.UP最小音量.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UP最小音量.Name = "UP最小音量"
        Me.UP最小音量.Size = New System.Drawing.Size(140, 21)
        Me.UP最小音量.TabIndex = 7
        '
        'CK降噪开关
        '
        Me.CK降噪开关.Location = New System.Drawing.Point(12, 134)
        Me.CK降噪开关.Name = "CK降噪开关"
        Me.CK降噪开关.Size = New System.Drawing.Size(296, 16)
        Me.CK降噪开关.TabIndex = 8
        Me.CK降噪开关.Text = "Noise Reduction"
        Me.CK降噪开关.UseVisualStyleBackColor = True
        '
        'UGGPS
        '
        Me.UGGPS.Controls.Add(Me.CK定位系统)
        Me.UGGPS.Controls.Add(Me.CK定位回报)
        Me.UGGPS.Controls.Add(Me.LB时区)
        Me.UGGPS.Controls.Add(Me.CB时区)
        Me.UGGPS.Controls.Add(Me.LB目标ID)
        Me.UGGPS.Controls.Add(Me.TT目标ID)
        Me.UGGPS.Controls.Add(Me.LB命令ID)
        Me.UGGPS.Controls.Add(Me.TT命令ID)
        Me.UGGPS.Controls.Add(Me.CB最小报告间隔)
        Me.UGGPS.Controls.Add(Me.CKGPS上报随录)
        Me.UGGPS.Controls.Add(Me.CKGPS上报定时)
        Me.UGGPS.Controls.Add(Me.LB定时报告间隔)
        Me.UGGPS.Controls.Add(Me.CB定时报告间隔)
        Me.UGGPS.Controls.Add(Me.LB固定距离报告间隔)
        Me.UGGPS.Controls.Add(Me.CB固定距离报告间隔)
        Me.UGGPS.Controls.Add(Me.LB数据最大有效期)
        Me.UGGPS.Controls.Add(Me.UP数据最大有效期)
        Me.UGGPS.Location = New System.Drawing.Point(672, 12)
        Me.UGGPS.Name = "UGGPS"
        Me.UGGPS.Size = New System.Drawing.Size(320, 330)
        Me.UGGPS.TabIndex = 17
        Me.UGGPS.TabStop = False
        '
        'CK定位系统
        '
        Me.CK定位系统.Location = New System.Drawing.Point(12, 22)
        Me.CK定位系统.Name = "CK定位系统"
        Me.CK定位系统.Size = New System.Drawing.Size(296, 16)
        Me.CK定位系统.TabIndex = 0
        Me.CK定位系统.UseVisualStyleBackColor = True
        '
        'CK定位回报
        '
        Me.CK定位回报.Location = New System.Drawing.Point(12, 50)
        Me.CK定位回报.Name = "CK定位回报"
        Me.CK定位回报.Size = New System.Drawing.Size(296, 16)
        Me.CK定位回报.TabIndex = 1
        Me.CK定位回报.UseVisualStyleBackColor = True
        '
        'LB时区
        '
        Me.LB时区.Location = New System.Drawing.Point(12, 79)
        Me.LB时区.Name = "LB时区"
        Me.LB时区.Size = New System.Drawing.Size(155, 16)
        Me.LB时区.TabIndex = 2
        '
        'CB时区
        '
        Me.CB时区.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB时区.FormattingEnabled = True
        Me.CB时区.Items.AddRange(New Object() {"-12", "-11", "-10", "-9", "-8", "-7", "-6", "-5", "-4", "-3", "-2", "-1", "0", "+1", "+2", "+3", "+4", "+5", "+6", "+7", "+8", "+9", "+10", "+11", "+12", "+13"})
        Me.CB时区.Location = New System.Drawing.Point(170, 76)
        Me.CB时区.Name = "CB时区"
        Me.CB时区.Size = New System.Drawing.Size(140, 20)
        Me.CB时区.TabIndex = 3
        '
        'LB目标ID
        '
        Me.LB目标ID.Location = New System.Drawing.Point(12, 107)
        Me.LB目标ID.Name = "LB目标ID"
        Me.LB目标ID.Size = New System.Drawing.Size(155, 16)
        Me.LB目标ID.TabIndex = 4
        '
        'TT目标ID
        '
        Me.TT目标ID.Location = New System.Drawing.Point(170, 104)
        Me.TT目标ID.Name = "TT目标ID"
        Me.TT目标ID.Size = New System.Drawing.Size(140, 21)
        Me.TT目标ID.TabIndex = 5
        '
        'LB命令ID
        '
        Me.LB命令ID.Location = New System.Drawing.Point(12, 135)
        Me.LB命令ID.Name = "LB命令ID"
        Me.LB命令ID.Size = New System.Drawing.Size(155, 16)
        Me.LB命令ID.TabIndex = 6
        '
        'TT命令ID
        '
        Me.TT命令ID.Location = New System.Drawing.Point(170, 132)
        Me.TT命令ID.Name = "TT命令ID"
        Me.TT命令ID.Size = New System.Drawing.Size(140, 21)
        Me.TT命令ID.TabIndex = 7
        '
        'CB最小报告间隔
        '
        Me.CB最小报告间隔.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB最小报告间隔.FormattingEnabled = True
        Me.CB最小报告间隔.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.CB最小报告间隔.Location = New System.Drawing.Point(170, 160)
        Me.CB最小报告间隔.Name = "CB最小报告间隔"
        Me.CB最小报告间隔.Size = New System.Drawing.Size(140, 20)
        Me.CB最小报告间隔.TabIndex = 8
        '
        'CKGPS上报随录
        '
        Me.CKGPS上报随录.Location = New System.Drawing.Point(12, 190)
        Me.CKGPS上报随录.Name = "CKGPS上报随录"
        Me.CKGPS上报随录.Size = New System.Drawing.Size(296, 16)
        Me.CKGPS上报随录.TabIndex = 9
        Me.CKGPS上报随录.UseVisualStyleBackColor = True
        '
        'CKGPS上报定时
        '
        Me.CKGPS上报定时.Location = New System.Drawing.Point(12, 218)
        Me.CKGPS上报定时.Name = "CKGPS上报定时"
        Me.CKGPS上报定时.Size = New System.Drawing.Size(296, 16)
        Me.CKGPS上报定时.TabIndex = 10
        Me.CKGPS上报定时.UseVisualStyleBackColor = True
        '
        'LB定时报告间隔
        '
        Me.LB定时报告间隔.Location = New System.Drawing.Point(12, 247)
        Me.LB定时报告间隔.Name = "LB定时报告间隔"
        Me.LB定时报告间隔.Size = New System.Drawing.Size(155, 16)
        Me.LB定时报告间隔.TabIndex = 11
        '
        'CB定时报告间隔
        '
        Me.CB定时报告间隔.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB定时报告间隔.FormattingEnabled = True
        Me.CB定时报告间隔.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108"})
        Me.CB定时报告间隔.Location = New System.Drawing.Point(170, 244)
        Me.CB定时报告间隔.Name = "CB定时报告间隔"
        Me.CB定时报告间隔.Size = New System.Drawing.Size(140, 20)
        Me.CB定时报告间隔.TabIndex = 12
        '
        'LB固定距离报告间隔
        '
        Me.LB固定距离报告间隔.Location = New System.Drawing.Point(12, 275)
        Me.LB固定距离报告间隔.Name = "LB固定距离报告间隔"
        Me.LB固定距离报告间隔.Size = New System.Drawing.Size(155, 16)
        Me.LB固定距离报告间隔.TabIndex = 13
        '
        'CB固定距离报告间隔
        '
        Me.CB固定距离报告间隔.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB固定距离报告间隔.FormattingEnabled = True
        Me.CB固定距离报告间隔.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.CB固定距离报告间隔.Location = New System.Drawing.Point(170, 272)
        Me.CB固定距离报告间隔.Name = "CB固定距离报告间隔"
        Me.CB固定距离报告间隔.Size = New System.Drawing.Size(140, 20)
        Me.CB固定距离报告间隔.TabIndex = 14
        '
        'LB数据最大有效期
        '
        Me.LB数据最大有效期.Location = New System.Drawing.Point(12, 303)
        Me.LB数据最大有效期.Name = "LB数据最大有效期"
        Me.LB数据最大有效期.Size = New System.Drawing.Size(155, 16)
        Me.LB数据最大有效期.TabIndex = 15
        '
        'UP数据最大有效期
        '
        Me.UP数据最大有效期.Location = New System.Drawing.Point(170, 300)
        Me.UP数据最大有效期.Maximum = New Decimal(New Integer() {7200, 0, 0, 0})
        Me.UP数据最大有效期.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UP数据最大有效期.Name = "UP数据最大有效期"
        Me.UP数据最大有效期.Size = New System.Drawing.Size(140, 21)
        Me.UP数据最大有效期.TabIndex = 16
        '
        'UGREC
        '
        Me.UGREC.Controls.Add(Me.CKREC)
        Me.UGREC.Controls.Add(Me.CKRECTXon)
        Me.UGREC.Controls.Add(Me.CKRECRXon)
        Me.UGREC.Location = New System.Drawing.Point(672, 348)
        Me.UGREC.Name = "UGREC"
        Me.UGREC.Size = New System.Drawing.Size(320, 106)
        Me.UGREC.TabIndex = 18
        Me.UGREC.TabStop = False
        '
        'CKREC
        '
        Me.CKREC.Location = New System.Drawing.Point(12, 22)
        Me.CKREC.Name = "CKREC"
        Me.CKREC.Size = New System.Drawing.Size(296, 16)
        Me.CKREC.TabIndex = 0
        Me.CKREC.UseVisualStyleBackColor = True
        '
        'CKRECTXon
        '
        Me.CKRECTXon.Location = New System.Drawing.Point(12, 50)
        Me.CKRECTXon.Name = "CKRECTXon"
        Me.CKRECTXon.Size = New System.Drawing.Size(296, 16)
        Me.CKRECTXon.TabIndex = 1
        Me.CKRECTXon.UseVisualStyleBackColor = True
        '
        'CKRECRXon
        '
        Me.CKRECRXon.Location = New System.Drawing.Point(12, 78)
        Me.CKRECRXon.Name = "CKRECRXon"
        Me.CKRECRXon.Size = New System.Drawing.Size(296, 16)
        Me.CKRECRXon.TabIndex = 2
        Me.CKRECRXon.UseVisualStyleBackColor = True
        '
        'AF2A
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 600)
        Me.Controls.Add(Me.UG倒放)
        Me.Controls.Add(Me.UG单独工作)
        Me.Controls.Add(Me.UG电池省电)
        Me.Controls.Add(Me.UG蓝牙)
        Me.Controls.Add(Me.UG读写频密码)
        Me.Controls.Add(Me.LB灵敏度)
        Me.Controls.Add(Me.CB灵敏度)
        Me.Controls.Add(Me.LB信道模式)
        Me.Controls.Add(Me.CB信道模式)
        Me.Controls.Add(Me.LB短消息格式)
        Me.Controls.Add(Me.CB短消息格式)
        Me.Controls.Add(Me.LB长按关机时间)
        Me.Controls.Add(Me.UP长按关机时间)
        Me.Controls.Add(Me.CKHighsensitivity)
        Me.Controls.Add(Me.UGVcode)
        Me.Controls.Add(Me.UG麦克风增益)
        Me.Controls.Add(Me.UG声音)
        Me.Controls.Add(Me.UGGPS)
        Me.Controls.Add(Me.UGREC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AF2A"
        Me.Text = "General Settings"
        Me.UG倒放.ResumeLayout(False)
        Me.UG倒放.PerformLayout()
        Me.UG单独工作.ResumeLayout(False)
        Me.UG单独工作.PerformLayout()
        Me.UG电池省电.ResumeLayout(False)
        Me.UG电池省电.PerformLayout()
        Me.UG蓝牙.ResumeLayout(False)
        Me.UG蓝牙.PerformLayout()
        Me.UG读写频密码.ResumeLayout(False)
        Me.UG读写频密码.PerformLayout()
        Me.UGVcode.ResumeLayout(False)
        Me.UGVcode.PerformLayout()
        Me.UG麦克风增益.ResumeLayout(False)
        Me.UG麦克风增益.PerformLayout()
        Me.UG声音.ResumeLayout(False)
        Me.UG声音.PerformLayout()
        Me.UGGPS.ResumeLayout(False)
        Me.UGGPS.PerformLayout()
        Me.UGREC.ResumeLayout(False)
        Me.UGREC.PerformLayout()
        CType(Me.UP倒放预警时间, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UP倒放延时, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UP单独工作响应时间, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UP单独工作预警时间, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UP长按关机时间, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UP模拟麦克风增益, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UP最大音量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UP最小音量, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UP数据最大有效期, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UG倒放 As System.Windows.Forms.GroupBox
    Friend WithEvents CK倒放 As System.Windows.Forms.CheckBox
    Friend WithEvents LB倒放预警时间 As System.Windows.Forms.Label
    Friend WithEvents UP倒放预警时间 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LB倒放延时 As System.Windows.Forms.Label
    Friend WithEvents UP倒放延时 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LB倒放启动角度 As System.Windows.Forms.Label
    Friend WithEvents CB倒放启动角度 As System.Windows.Forms.ComboBox
    Friend WithEvents UG单独工作 As System.Windows.Forms.GroupBox
    Friend WithEvents CK单独工作 As System.Windows.Forms.CheckBox
    Friend WithEvents CK单独工作预警提示音 As System.Windows.Forms.CheckBox
    Friend WithEvents LB单独工作响应时间 As System.Windows.Forms.Label
    Friend WithEvents UP单独工作响应时间 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LB单独工作预警时间 As System.Windows.Forms.Label
    Friend WithEvents UP单独工作预警时间 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UG电池省电 As System.Windows.Forms.GroupBox
    Friend WithEvents LB省电模式 As System.Windows.Forms.Label
    Friend WithEvents CB省电模式 As System.Windows.Forms.ComboBox
    Friend WithEvents LB省电比例 As System.Windows.Forms.Label
    Friend WithEvents CB省电比例 As System.Windows.Forms.ComboBox
    Friend WithEvents lb延时时间 As System.Windows.Forms.Label
    Friend WithEvents CB延时时间 As System.Windows.Forms.ComboBox
    Friend WithEvents UG蓝牙 As System.Windows.Forms.GroupBox
    Friend WithEvents CKbt As System.Windows.Forms.CheckBox
    Friend WithEvents CKBT上报随录 As System.Windows.Forms.CheckBox
    Friend WithEvents CKBT上报定时 As System.Windows.Forms.CheckBox
    Friend WithEvents LB定时报告间隔BT As System.Windows.Forms.Label
    Friend WithEvents CBBT定时报告间隔 As System.Windows.Forms.ComboBox
    Friend WithEvents UG读写频密码 As System.Windows.Forms.GroupBox
    Friend WithEvents CK读写频密码 As System.Windows.Forms.CheckBox
    Friend WithEvents LB确认密码 As System.Windows.Forms.Label
    Friend WithEvents TT读写密码 As System.Windows.Forms.TextBox
    Friend WithEvents LB更新密码请按Enter As System.Windows.Forms.Label
    Friend WithEvents LB灵敏度 As System.Windows.Forms.Label
    Friend WithEvents CB灵敏度 As System.Windows.Forms.ComboBox
    Friend WithEvents LB信道模式 As System.Windows.Forms.Label
    Friend WithEvents CB信道模式 As System.Windows.Forms.ComboBox
    Friend WithEvents LB短消息格式 As System.Windows.Forms.Label
    Friend WithEvents CB短消息格式 As System.Windows.Forms.ComboBox
    Friend WithEvents LB长按关机时间 As System.Windows.Forms.Label
    Friend WithEvents UP长按关机时间 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CKHighsensitivity As System.Windows.Forms.CheckBox
    Friend WithEvents UGVcode As System.Windows.Forms.GroupBox
    Friend WithEvents LBVcode As System.Windows.Forms.Label
    Friend WithEvents CBVcode As System.Windows.Forms.ComboBox
    Friend WithEvents UG麦克风增益 As System.Windows.Forms.GroupBox
    Friend WithEvents LB内置麦克风增益 As System.Windows.Forms.Label
    Friend WithEvents CB内置麦克风增益 As System.Windows.Forms.ComboBox
    Friend WithEvents LB模拟麦克风增益 As System.Windows.Forms.Label
    Friend WithEvents UP模拟麦克风增益 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LBMIC自动增益 As System.Windows.Forms.Label
    Friend WithEvents CBMIC自动增益 As System.Windows.Forms.ComboBox
    Friend WithEvents UG声音 As System.Windows.Forms.GroupBox
    Friend WithEvents LB静噪电平级别 As System.Windows.Forms.Label
    Friend WithEvents CB静噪电平级别 As System.Windows.Forms.ComboBox
    Friend WithEvents LB语音播报 As System.Windows.Forms.Label
    Friend WithEvents CB语音播报 As System.Windows.Forms.ComboBox
    Friend WithEvents LB最大音量 As System.Windows.Forms.Label
    Friend WithEvents UP最大音量 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LB最小音量 As System.Windows.Forms.Label
    Friend WithEvents UP最小音量 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CK降噪开关 As System.Windows.Forms.CheckBox
    Friend WithEvents UGGPS As System.Windows.Forms.GroupBox
    Friend WithEvents CK定位系统 As System.Windows.Forms.CheckBox
    Friend WithEvents CK定位回报 As System.Windows.Forms.CheckBox
    Friend WithEvents LB时区 As System.Windows.Forms.Label
    Friend WithEvents CB时区 As System.Windows.Forms.ComboBox
    Friend WithEvents LB目标ID As System.Windows.Forms.Label
    Friend WithEvents TT目标ID As System.Windows.Forms.TextBox
    Friend WithEvents LB命令ID As System.Windows.Forms.Label
    Friend WithEvents TT命令ID As System.Windows.Forms.TextBox
    Friend WithEvents CB最小报告间隔 As System.Windows.Forms.ComboBox
    Friend WithEvents CKGPS上报随录 As System.Windows.Forms.CheckBox
    Friend WithEvents CKGPS上报定时 As System.Windows.Forms.CheckBox
    Friend WithEvents LB定时报告间隔 As System.Windows.Forms.Label
    Friend WithEvents CB定时报告间隔 As System.Windows.Forms.ComboBox
    Friend WithEvents LB固定距离报告间隔 As System.Windows.Forms.Label
    Friend WithEvents CB固定距离报告间隔 As System.Windows.Forms.ComboBox
    Friend WithEvents LB数据最大有效期 As System.Windows.Forms.Label
    Friend WithEvents UP数据最大有效期 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UGREC As System.Windows.Forms.GroupBox
    Friend WithEvents CKREC As System.Windows.Forms.CheckBox
    Friend WithEvents CKRECTXon As System.Windows.Forms.CheckBox
    Friend WithEvents CKRECRXon As System.Windows.Forms.CheckBox
End Class
