<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AF6数字信道1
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
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.BNAdd = New System.Windows.Forms.Button()
        Me.BNdel = New System.Windows.Forms.Button()
        Me.TextBoxD = New System.Windows.Forms.TextBox()
        Me.LTpower = New System.Windows.Forms.ListBox()
        Me.LTTxContact = New System.Windows.Forms.ListBox()
        Me.LTRxGroup = New System.Windows.Forms.ListBox()
        Me.LTScan = New System.Windows.Forms.ListBox()
        Me.LB信道编号 = New System.Windows.Forms.Label()
        Me.LB信道别名 = New System.Windows.Forms.Label()
        Me.TT信道别名 = New System.Windows.Forms.TextBox()
        Me.LB色码 = New System.Windows.Forms.Label()
        Me.LB时隙 = New System.Windows.Forms.Label()
        Me.CK直通双时隙 = New System.Windows.Forms.CheckBox()
        Me.LB定时前导首选项 = New System.Windows.Forms.Label()
        Me.CB定时前导首选项 = New System.Windows.Forms.ComboBox()
        Me.LB扫描列表 = New System.Windows.Forms.Label()
        Me.CB扫描列表 = New System.Windows.Forms.ComboBox()
        Me.CK自动开始扫描 = New System.Windows.Forms.CheckBox()
        Me.CK单独工作 = New System.Windows.Forms.CheckBox()
        Me.CK只接收 = New System.Windows.Forms.CheckBox()
        Me.CK脱网 = New System.Windows.Forms.CheckBox()
        Me.GBGS = New System.Windows.Forms.GroupBox()
        Me.CK频率同步 = New System.Windows.Forms.CheckBox()
        Me.LB偏移 = New System.Windows.Forms.Label()
        Me.BNcopyR = New System.Windows.Forms.Button()
        Me.BNcopyT = New System.Windows.Forms.Button()
        Me.GB接收 = New System.Windows.Forms.GroupBox()
        Me.LB接收频率 = New System.Windows.Forms.Label()
        Me.LB接收组列表 = New System.Windows.Forms.Label()
        Me.CB接收组列表 = New System.Windows.Forms.ComboBox()
        Me.CK紧急呼叫指示 = New System.Windows.Forms.CheckBox()
        Me.CK紧急警报指示 = New System.Windows.Forms.CheckBox()
        Me.CK紧急警报回复 = New System.Windows.Forms.CheckBox()
        Me.UG加密 = New System.Windows.Forms.GroupBox()
        Me.CK加密 = New System.Windows.Forms.CheckBox()
        Me.LB基本加密密钥 = New System.Windows.Forms.Label()
        Me.CB加密密钥 = New System.Windows.Forms.ComboBox()
        Me.CK随机密钥加密 = New System.Windows.Forms.CheckBox()
        Me.CK多密钥解密 = New System.Windows.Forms.CheckBox()
        Me.GB发射 = New System.Windows.Forms.GroupBox()
        Me.LB发射频率 = New System.Windows.Forms.Label()
        Me.LB发射联系人 = New System.Windows.Forms.Label()
        Me.CB发射联系人 = New System.Windows.Forms.ComboBox()
        Me.LBcall = New System.Windows.Forms.Label()
        Me.LB发射允许条件 = New System.Windows.Forms.Label()
        Me.CB发射允许条件 = New System.Windows.Forms.ComboBox()
        Me.LB功率级别 = New System.Windows.Forms.Label()
        Me.CB功率级别 = New System.Windows.Forms.ComboBox()
        Me.LB紧急报警系统 = New System.Windows.Forms.Label()
        Me.CB紧急报警系统 = New System.Windows.Forms.ComboBox()
        Me.LB呼入接收过程发射时限 = New System.Windows.Forms.Label()
        Me.CB呼入时发射时限 = New System.Windows.Forms.ComboBox()
        Me.CK个呼确认 = New System.Windows.Forms.CheckBox()
        Me.LB超时禁发时间 = New System.Windows.Forms.Label()
        Me.CB超时禁发时间 = New System.Windows.Forms.ComboBox()
        Me.LB预告警时间 = New System.Windows.Forms.Label()
        Me.LB再按键时间 = New System.Windows.Forms.Label()
        Me.CK短消息确认 = New System.Windows.Forms.CheckBox()
        Me.LB短消息格式 = New System.Windows.Forms.Label()
        Me.Column0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAlias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnRxFreq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTxFreq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPower = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnCC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSlot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTxContact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnRxGroup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnScan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBGS.SuspendLayout()
        Me.GB接收.SuspendLayout()
        Me.UG加密.SuspendLayout()
        Me.GB发射.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column0, Me.ColumnAlias, Me.ColumnRxFreq, Me.ColumnTxFreq, Me.ColumnPower, Me.ColumnCC, Me.ColumnSlot, Me.ColumnTxContact, Me.ColumnRxGroup, Me.ColumnScan})
        Me.DGV1.Location = New System.Drawing.Point(12, 12)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.RowHeadersVisible = False
        Me.DGV1.Size = New System.Drawing.Size(770, 250)
        Me.DGV1.TabIndex = 0
        '
        'Column0
        '
        Me.Column0.Name = "Column0"
        Me.Column0.Width = 45
        '
        'ColumnAlias
        '
        Me.ColumnAlias.Name = "ColumnAlias"
        Me.ColumnAlias.Width = 100
        '
        'ColumnRxFreq
        '
        Me.ColumnRxFreq.Name = "ColumnRxFreq"
        Me.ColumnRxFreq.Width = 85
        '
        'ColumnTxFreq
        '
        Me.ColumnTxFreq.Name = "ColumnTxFreq"
        Me.ColumnTxFreq.Width = 85
        '
        'ColumnPower
        '
        Me.ColumnPower.Name = "ColumnPower"
        Me.ColumnPower.Width = 55
        '
        'ColumnCC
        '
        Me.ColumnCC.Name = "ColumnCC"
        Me.ColumnCC.Width = 40
        '
        'ColumnSlot
        '
        Me.ColumnSlot.Name = "ColumnSlot"
        Me.ColumnSlot.Width = 55
        '
        'ColumnTxContact
        '
        Me.ColumnTxContact.Name = "ColumnTxContact"
        Me.ColumnTxContact.Width = 100
        '
        'ColumnRxGroup
        '
        Me.ColumnRxGroup.Name = "ColumnRxGroup"
        Me.ColumnRxGroup.Width = 90
        '
        'ColumnScan
        '
        Me.ColumnScan.Name = "ColumnScan"
        Me.ColumnScan.Width = 90
        '
        'BNAdd
        '
        Me.BNAdd.Location = New System.Drawing.Point(790, 12)
        Me.BNAdd.Name = "BNAdd"
        Me.BNAdd.Size = New System.Drawing.Size(90, 26)
        Me.BNAdd.TabIndex = 1
        '
        'BNdel
        '
        Me.BNdel.Location = New System.Drawing.Point(790, 44)
        Me.BNdel.Name = "BNdel"
        Me.BNdel.Size = New System.Drawing.Size(90, 26)
        Me.BNdel.TabIndex = 2
        '
        'TextBoxD
        '
        Me.TextBoxD.Location = New System.Drawing.Point(790, 76)
        Me.TextBoxD.Name = "TextBoxD"
        Me.TextBoxD.Size = New System.Drawing.Size(90, 21)
        Me.TextBoxD.TabIndex = 3
        '
        'LTpower
        '
        Me.LTpower.Items.AddRange(New Object() {"0", "1"})
        Me.LTpower.Location = New System.Drawing.Point(890, 12)
        Me.LTpower.Name = "LTpower"
        Me.LTpower.Size = New System.Drawing.Size(100, 30)
        Me.LTpower.TabIndex = 4
        '
        'LTTxContact
        '
        Me.LTTxContact.Items.AddRange(New Object() {"0"})
        Me.LTTxContact.Location = New System.Drawing.Point(890, 48)
        Me.LTTxContact.Name = "LTTxContact"
        Me.LTTxContact.Size = New System.Drawing.Size(100, 64)
        Me.LTTxContact.TabIndex = 5
        '
        'LTRxGroup
        '
        Me.LTRxGroup.Items.AddRange(New Object() {"0"})
        Me.LTRxGroup.Location = New System.Drawing.Point(890, 118)
        Me.LTRxGroup.Name = "LTRxGroup"
        Me.LTRxGroup.Size = New System.Drawing.Size(100, 64)
        Me.LTRxGroup.TabIndex = 6
        '
        'LTScan
        '
        Me.LTScan.Items.AddRange(New Object() {"0"})
        Me.LTScan.Location = New System.Drawing.Point(890, 188)
        Me.LTScan.Name = "LTScan"
        Me.LTScan.Size = New System.Drawing.Size(100, 64)
        Me.LTScan.TabIndex = 7
        '
        'LB信道编号
        '
        Me.LB信道编号.Location = New System.Drawing.Point(12, 279)
        Me.LB信道编号.Name = "LB信道编号"
        Me.LB信道编号.Size = New System.Drawing.Size(270, 18)
        Me.LB信道编号.TabIndex = 8
        '
        'LB信道别名
        '
        Me.LB信道别名.Location = New System.Drawing.Point(12, 307)
        Me.LB信道别名.Name = "LB信道别名"
        Me.LB信道别名.Size = New System.Drawing.Size(130, 18)
        Me.LB信道别名.TabIndex = 9
        '
        'TT信道别名
        '
        Me.TT信道别名.Location = New System.Drawing.Point(146, 304)
        Me.TT信道别名.Name = "TT信道别名"
        Me.TT信道别名.Size = New System.Drawing.Size(140, 20)
        Me.TT信道别名.TabIndex = 10
        '
        'LB色码
        '
        Me.LB色码.Location = New System.Drawing.Point(12, 335)
        Me.LB色码.Name = "LB色码"
        Me.LB色码.Size = New System.Drawing.Size(270, 18)
        Me.LB色码.TabIndex = 11
        '
        'LB时隙
        '
        Me.LB时隙.Location = New System.Drawing.Point(12, 363)
        Me.LB时隙.Name = "LB时隙"
        Me.LB时隙.Size = New System.Drawing.Size(270, 18)
        Me.LB时隙.TabIndex = 12
        '
        'CK直通双时隙
        '
        Me.CK直通双时隙.Location = New System.Drawing.Point(12, 388)
        Me.CK直通双时隙.Name = "CK直通双时隙"
        Me.CK直通双时隙.Size = New System.Drawing.Size(270, 20)
        Me.CK直通双时隙.TabIndex = 13
        '
        'LB定时前导首选项
        '
        Me.LB定时前导首选项.Location = New System.Drawing.Point(12, 417)
        Me.LB定时前导首选项.Name = "LB定时前导首选项"
        Me.LB定时前导首选项.Size = New System.Drawing.Size(130, 18)
        Me.LB定时前导首选项.TabIndex = 14
        '
        'CB定时前导首选项
        '
        Me.CB定时前导首选项.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB定时前导首选项.Items.AddRange(New Object() {"0", "1", "2"})
        Me.CB定时前导首选项.Location = New System.Drawing.Point(146, 414)
        Me.CB定时前导首选项.Name = "CB定时前导首选项"
        Me.CB定时前导首选项.Size = New System.Drawing.Size(140, 20)
        Me.CB定时前导首选项.TabIndex = 15
        '
        'LB扫描列表
        '
        Me.LB扫描列表.Location = New System.Drawing.Point(12, 445)
        Me.LB扫描列表.Name = "LB扫描列表"
        Me.LB扫描列表.Size = New System.Drawing.Size(130, 18)
        Me.LB扫描列表.TabIndex = 16
        '
        'CB扫描列表
        '
        Me.CB扫描列表.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB扫描列表.Items.AddRange(New Object() {"0"})
        Me.CB扫描列表.Location = New System.Drawing.Point(146, 442)
        Me.CB扫描列表.Name = "CB扫描列表"
        Me.CB扫描列表.Size = New System.Drawing.Size(140, 20)
        Me.CB扫描列表.TabIndex = 17
        '
        'CK自动开始扫描
        '
        Me.CK自动开始扫描.Location = New System.Drawing.Point(12, 470)
        Me.CK自动开始扫描.Name = "CK自动开始扫描"
        Me.CK自动开始扫描.Size = New System.Drawing.Size(270, 20)
        Me.CK自动开始扫描.TabIndex = 18
        '
        'CK单独工作
        '
        Me.CK单独工作.Location = New System.Drawing.Point(12, 496)
        Me.CK单独工作.Name = "CK单独工作"
        Me.CK单独工作.Size = New System.Drawing.Size(270, 20)
        Me.CK单独工作.TabIndex = 19
        '
        'CK只接收
        '
        Me.CK只接收.Location = New System.Drawing.Point(12, 522)
        Me.CK只接收.Name = "CK只接收"
        Me.CK只接收.Size = New System.Drawing.Size(270, 20)
        Me.CK只接收.TabIndex = 20
        '
        'CK脱网
        '
        Me.CK脱网.Location = New System.Drawing.Point(12, 548)
        Me.CK脱网.Name = "CK脱网"
        Me.CK脱网.Size = New System.Drawing.Size(270, 20)
        Me.CK脱网.TabIndex = 21
        '
        'GBGS
        '
        Me.GBGS.Controls.Add(Me.CK频率同步)
        Me.GBGS.Controls.Add(Me.LB偏移)
        Me.GBGS.Controls.Add(Me.BNcopyR)
        Me.GBGS.Controls.Add(Me.BNcopyT)
        Me.GBGS.Location = New System.Drawing.Point(12, 578)
        Me.GBGS.Name = "GBGS"
        Me.GBGS.Size = New System.Drawing.Size(290, 110)
        Me.GBGS.TabIndex = 22
        Me.GBGS.TabStop = False
        '
        'CK频率同步
        '
        Me.CK频率同步.Location = New System.Drawing.Point(10, 20)
        Me.CK频率同步.Name = "CK频率同步"
        Me.CK频率同步.Size = New System.Drawing.Size(270, 20)
        Me.CK频率同步.TabIndex = 0
        '
        'LB偏移
        '
        Me.LB偏移.Location = New System.Drawing.Point(10, 47)
        Me.LB偏移.Name = "LB偏移"
        Me.LB偏移.Size = New System.Drawing.Size(270, 18)
        Me.LB偏移.TabIndex = 1
        '
        'BNcopyR
        '
        Me.BNcopyR.Location = New System.Drawing.Point(10, 72)
        Me.BNcopyR.Name = "BNcopyR"
        Me.BNcopyR.Size = New System.Drawing.Size(130, 26)
        Me.BNcopyR.TabIndex = 2
        '
        'BNcopyT
        '
        Me.BNcopyT.Location = New System.Drawing.Point(150, 72)
        Me.BNcopyT.Name = "BNcopyT"
        Me.BNcopyT.Size = New System.Drawing.Size(130, 26)
        Me.BNcopyT.TabIndex = 3
        '
        'GB接收
        '
        Me.GB接收.Controls.Add(Me.LB接收频率)
        Me.GB接收.Controls.Add(Me.LB接收组列表)
        Me.GB接收.Controls.Add(Me.CB接收组列表)
        Me.GB接收.Controls.Add(Me.CK紧急呼叫指示)
        Me.GB接收.Controls.Add(Me.CK紧急警报指示)
        Me.GB接收.Controls.Add(Me.CK紧急警报回复)
        Me.GB接收.Location = New System.Drawing.Point(312, 276)
        Me.GB接收.Name = "GB接收"
        Me.GB接收.Size = New System.Drawing.Size(320, 160)
        Me.GB接收.TabIndex = 23
        Me.GB接收.TabStop = False
        '
        'LB接收频率
        '
        Me.LB接收频率.Location = New System.Drawing.Point(10, 23)
        Me.LB接收频率.Name = "LB接收频率"
        Me.LB接收频率.Size = New System.Drawing.Size(300, 18)
        Me.LB接收频率.TabIndex = 0
        '
        'LB接收组列表
        '
        Me.LB接收组列表.Location = New System.Drawing.Point(10, 49)
        Me.LB接收组列表.Name = "LB接收组列表"
        Me.LB接收组列表.Size = New System.Drawing.Size(130, 18)
        Me.LB接收组列表.TabIndex = 1
        '
        'CB接收组列表
        '
        Me.CB接收组列表.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB接收组列表.Items.AddRange(New Object() {"0"})
        Me.CB接收组列表.Location = New System.Drawing.Point(144, 46)
        Me.CB接收组列表.Name = "CB接收组列表"
        Me.CB接收组列表.Size = New System.Drawing.Size(150, 20)
        Me.CB接收组列表.TabIndex = 2
        '
        'CK紧急呼叫指示
        '
        Me.CK紧急呼叫指示.Location = New System.Drawing.Point(10, 74)
        Me.CK紧急呼叫指示.Name = "CK紧急呼叫指示"
        Me.CK紧急呼叫指示.Size = New System.Drawing.Size(300, 20)
        Me.CK紧急呼叫指示.TabIndex = 3
        '
        'CK紧急警报指示
        '
        Me.CK紧急警报指示.Location = New System.Drawing.Point(10, 100)
        Me.CK紧急警报指示.Name = "CK紧急警报指示"
        Me.CK紧急警报指示.Size = New System.Drawing.Size(300, 20)
        Me.CK紧急警报指示.TabIndex = 4
        '
        'CK紧急警报回复
        '
        Me.CK紧急警报回复.Location = New System.Drawing.Point(10, 126)
        Me.CK紧急警报回复.Name = "CK紧急警报回复"
        Me.CK紧急警报回复.Size = New System.Drawing.Size(300, 20)
        Me.CK紧急警报回复.TabIndex = 5
        '
        'UG加密
        '
        Me.UG加密.Controls.Add(Me.CK加密)
        Me.UG加密.Controls.Add(Me.LB基本加密密钥)
        Me.UG加密.Controls.Add(Me.CB加密密钥)
        Me.UG加密.Controls.Add(Me.CK随机密钥加密)
        Me.UG加密.Controls.Add(Me.CK多密钥解密)
        Me.UG加密.Location = New System.Drawing.Point(312, 446)
        Me.UG加密.Name = "UG加密"
        Me.UG加密.Size = New System.Drawing.Size(320, 132)
        Me.UG加密.TabIndex = 24
        Me.UG加密.TabStop = False
        '
        'CK加密
        '
        Me.CK加密.Location = New System.Drawing.Point(10, 20)
        Me.CK加密.Name = "CK加密"
        Me.CK加密.Size = New System.Drawing.Size(300, 20)
        Me.CK加密.TabIndex = 0
        '
        'LB基本加密密钥
        '
        Me.LB基本加密密钥.Location = New System.Drawing.Point(10, 49)
        Me.LB基本加密密钥.Name = "LB基本加密密钥"
        Me.LB基本加密密钥.Size = New System.Drawing.Size(130, 18)
        Me.LB基本加密密钥.TabIndex = 1
        '
        'CB加密密钥
        '
        Me.CB加密密钥.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB加密密钥.Items.AddRange(New Object() {"0"})
        Me.CB加密密钥.Location = New System.Drawing.Point(144, 46)
        Me.CB加密密钥.Name = "CB加密密钥"
        Me.CB加密密钥.Size = New System.Drawing.Size(150, 20)
        Me.CB加密密钥.TabIndex = 2
        '
        'CK随机密钥加密
        '
        Me.CK随机密钥加密.Location = New System.Drawing.Point(10, 74)
        Me.CK随机密钥加密.Name = "CK随机密钥加密"
        Me.CK随机密钥加密.Size = New System.Drawing.Size(300, 20)
        Me.CK随机密钥加密.TabIndex = 3
        '
        'CK多密钥解密
        '
        Me.CK多密钥解密.Location = New System.Drawing.Point(10, 100)
        Me.CK多密钥解密.Name = "CK多密钥解密"
        Me.CK多密钥解密.Size = New System.Drawing.Size(300, 20)
        Me.CK多密钥解密.TabIndex = 4
        '
        'GB发射
        '
        Me.GB发射.Controls.Add(Me.LB发射频率)
        Me.GB发射.Controls.Add(Me.LB发射联系人)
        Me.GB发射.Controls.Add(Me.CB发射联系人)
        Me.GB发射.Controls.Add(Me.LBcall)
        Me.GB发射.Controls.Add(Me.LB发射允许条件)
        Me.GB发射.Controls.Add(Me.CB发射允许条件)
        Me.GB发射.Controls.Add(Me.LB功率级别)
        Me.GB发射.Controls.Add(Me.CB功率级别)
        Me.GB发射.Controls.Add(Me.LB紧急报警系统)
        Me.GB发射.Controls.Add(Me.CB紧急报警系统)
        Me.GB发射.Controls.Add(Me.LB呼入接收过程发射时限)
        Me.GB发射.Controls.Add(Me.CB呼入时发射时限)
        Me.GB发射.Controls.Add(Me.CK个呼确认)
        Me.GB发射.Controls.Add(Me.LB超时禁发时间)
        Me.GB发射.Controls.Add(Me.CB超时禁发时间)
        Me.GB发射.Controls.Add(Me.LB预告警时间)
        Me.GB发射.Controls.Add(Me.LB再按键时间)
        Me.GB发射.Controls.Add(Me.CK短消息确认)
        Me.GB发射.Controls.Add(Me.LB短消息格式)
        Me.GB发射.Location = New System.Drawing.Point(642, 276)
        Me.GB发射.Name = "GB发射"
        Me.GB发射.Size = New System.Drawing.Size(340, 380)
        Me.GB发射.TabIndex = 25
        Me.GB发射.TabStop = False
        '
        'LB发射频率
        '
        Me.LB发射频率.Location = New System.Drawing.Point(10, 23)
        Me.LB发射频率.Name = "LB发射频率"
        Me.LB发射频率.Size = New System.Drawing.Size(320, 18)
        Me.LB发射频率.TabIndex = 0
        '
        'LB发射联系人
        '
        Me.LB发射联系人.Location = New System.Drawing.Point(10, 49)
        Me.LB发射联系人.Name = "LB发射联系人"
        Me.LB发射联系人.Size = New System.Drawing.Size(150, 18)
        Me.LB发射联系人.TabIndex = 1
        '
        'CB发射联系人
        '
        Me.CB发射联系人.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB发射联系人.Items.AddRange(New Object() {"0"})
        Me.CB发射联系人.Location = New System.Drawing.Point(164, 46)
        Me.CB发射联系人.Name = "CB发射联系人"
        Me.CB发射联系人.Size = New System.Drawing.Size(166, 20)
        Me.CB发射联系人.TabIndex = 2
        '
        'LBcall
        '
        Me.LBcall.Location = New System.Drawing.Point(164, 75)
        Me.LBcall.Name = "LBcall"
        Me.LBcall.Size = New System.Drawing.Size(166, 18)
        Me.LBcall.TabIndex = 3
        '
        'LB发射允许条件
        '
        Me.LB发射允许条件.Location = New System.Drawing.Point(10, 101)
        Me.LB发射允许条件.Name = "LB发射允许条件"
        Me.LB发射允许条件.Size = New System.Drawing.Size(150, 18)
        Me.LB发射允许条件.TabIndex = 4
        '
        'CB发射允许条件
        '
        Me.CB发射允许条件.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB发射允许条件.Items.AddRange(New Object() {"0", "1", "2"})
        Me.CB发射允许条件.Location = New System.Drawing.Point(164, 98)
        Me.CB发射允许条件.Name = "CB发射允许条件"
        Me.CB发射允许条件.Size = New System.Drawing.Size(166, 20)
        Me.CB发射允许条件.TabIndex = 5
        '
        'LB功率级别
        '
        Me.LB功率级别.Location = New System.Drawing.Point(10, 129)
        Me.LB功率级别.Name = "LB功率级别"
        Me.LB功率级别.Size = New System.Drawing.Size(150, 18)
        Me.LB功率级别.TabIndex = 6
        '
        'CB功率级别
        '
        Me.CB功率级别.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB功率级别.Items.AddRange(New Object() {"0", "1"})
        Me.CB功率级别.Location = New System.Drawing.Point(164, 126)
        Me.CB功率级别.Name = "CB功率级别"
        Me.CB功率级别.Size = New System.Drawing.Size(166, 20)
        Me.CB功率级别.TabIndex = 7
        '
        'LB紧急报警系统
        '
        Me.LB紧急报警系统.Location = New System.Drawing.Point(10, 157)
        Me.LB紧急报警系统.Name = "LB紧急报警系统"
        Me.LB紧急报警系统.Size = New System.Drawing.Size(150, 18)
        Me.LB紧急报警系统.TabIndex = 8
        '
        'CB紧急报警系统
        '
        Me.CB紧急报警系统.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB紧急报警系统.Items.AddRange(New Object() {"0"})
        Me.CB紧急报警系统.Location = New System.Drawing.Point(164, 154)
        Me.CB紧急报警系统.Name = "CB紧急报警系统"
        Me.CB紧急报警系统.Size = New System.Drawing.Size(166, 20)
        Me.CB紧急报警系统.TabIndex = 9
        '
        'LB呼入接收过程发射时限
        '
        Me.LB呼入接收过程发射时限.Location = New System.Drawing.Point(10, 185)
        Me.LB呼入接收过程发射时限.Name = "LB呼入接收过程发射时限"
        Me.LB呼入接收过程发射时限.Size = New System.Drawing.Size(150, 18)
        Me.LB呼入接收过程发射时限.TabIndex = 10
        '
        'CB呼入时发射时限
        '
        Me.CB呼入时发射时限.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB呼入时发射时限.Items.AddRange(New Object() {"0", "1"})
        Me.CB呼入时发射时限.Location = New System.Drawing.Point(164, 182)
        Me.CB呼入时发射时限.Name = "CB呼入时发射时限"
        Me.CB呼入时发射时限.Size = New System.Drawing.Size(166, 20)
        Me.CB呼入时发射时限.TabIndex = 11
        '
        'CK个呼确认
        '
        Me.CK个呼确认.Location = New System.Drawing.Point(10, 210)
        Me.CK个呼确认.Name = "CK个呼确认"
        Me.CK个呼确认.Size = New System.Drawing.Size(320, 20)
        Me.CK个呼确认.TabIndex = 12
        '
        'LB超时禁发时间
        '
        Me.LB超时禁发时间.Location = New System.Drawing.Point(10, 239)
        Me.LB超时禁发时间.Name = "LB超时禁发时间"
        Me.LB超时禁发时间.Size = New System.Drawing.Size(150, 18)
        Me.LB超时禁发时间.TabIndex = 13
        '
        'CB超时禁发时间
        '
        Me.CB超时禁发时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB超时禁发时间.Items.AddRange(New Object() {"0"})
        Me.CB超时禁发时间.Location = New System.Drawing.Point(164, 236)
        Me.CB超时禁发时间.Name = "CB超时禁发时间"
        Me.CB超时禁发时间.Size = New System.Drawing.Size(166, 20)
        Me.CB超时禁发时间.TabIndex = 14
        '
        'LB预告警时间
        '
        Me.LB预告警时间.Location = New System.Drawing.Point(10, 267)
        Me.LB预告警时间.Name = "LB预告警时间"
        Me.LB预告警时间.Size = New System.Drawing.Size(320, 18)
        Me.LB预告警时间.TabIndex = 15
        '
        'LB再按键时间
        '
        Me.LB再按键时间.Location = New System.Drawing.Point(10, 293)
        Me.LB再按键时间.Name = "LB再按键时间"
        Me.LB再按键时间.Size = New System.Drawing.Size(320, 18)
        Me.LB再按键时间.TabIndex = 16
        '
        'CK短消息确认
        '
        Me.CK短消息确认.Location = New System.Drawing.Point(10, 316)
        Me.CK短消息确认.Name = "CK短消息确认"
        Me.CK短消息确认.Size = New System.Drawing.Size(320, 20)
        Me.CK短消息确认.TabIndex = 17
        '
        'LB短消息格式
        '
        Me.LB短消息格式.Location = New System.Drawing.Point(10, 345)
        Me.LB短消息格式.Name = "LB短消息格式"
        Me.LB短消息格式.Size = New System.Drawing.Size(320, 18)
        Me.LB短消息格式.TabIndex = 18
        '
        'AF6数字信道1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.DGV1)
        Me.Controls.Add(Me.BNAdd)
        Me.Controls.Add(Me.BNdel)
        Me.Controls.Add(Me.TextBoxD)
        Me.Controls.Add(Me.LTpower)
        Me.Controls.Add(Me.LTTxContact)
        Me.Controls.Add(Me.LTRxGroup)
        Me.Controls.Add(Me.LTScan)
        Me.Controls.Add(Me.LB信道编号)
        Me.Controls.Add(Me.LB信道别名)
        Me.Controls.Add(Me.TT信道别名)
        Me.Controls.Add(Me.LB色码)
        Me.Controls.Add(Me.LB时隙)
        Me.Controls.Add(Me.CK直通双时隙)
        Me.Controls.Add(Me.LB定时前导首选项)
        Me.Controls.Add(Me.CB定时前导首选项)
        Me.Controls.Add(Me.LB扫描列表)
        Me.Controls.Add(Me.CB扫描列表)
        Me.Controls.Add(Me.CK自动开始扫描)
        Me.Controls.Add(Me.CK单独工作)
        Me.Controls.Add(Me.CK只接收)
        Me.Controls.Add(Me.CK脱网)
        Me.Controls.Add(Me.GBGS)
        Me.Controls.Add(Me.GB接收)
        Me.Controls.Add(Me.UG加密)
        Me.Controls.Add(Me.GB发射)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AF6数字信道1"
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBGS.ResumeLayout(False)
        Me.GBGS.PerformLayout()
        Me.GB接收.ResumeLayout(False)
        Me.GB接收.PerformLayout()
        Me.UG加密.ResumeLayout(False)
        Me.UG加密.PerformLayout()
        Me.GB发射.ResumeLayout(False)
        Me.GB发射.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents BNAdd As System.Windows.Forms.Button
    Friend WithEvents BNdel As System.Windows.Forms.Button
    Friend WithEvents TextBoxD As System.Windows.Forms.TextBox
    Friend WithEvents LTpower As System.Windows.Forms.ListBox
    Friend WithEvents LTTxContact As System.Windows.Forms.ListBox
    Friend WithEvents LTRxGroup As System.Windows.Forms.ListBox
    Friend WithEvents LTScan As System.Windows.Forms.ListBox
    Friend WithEvents LB信道编号 As System.Windows.Forms.Label
    Friend WithEvents LB信道别名 As System.Windows.Forms.Label
    Friend WithEvents TT信道别名 As System.Windows.Forms.TextBox
    Friend WithEvents LB色码 As System.Windows.Forms.Label
    Friend WithEvents LB时隙 As System.Windows.Forms.Label
    Friend WithEvents CK直通双时隙 As System.Windows.Forms.CheckBox
    Friend WithEvents LB定时前导首选项 As System.Windows.Forms.Label
    Friend WithEvents CB定时前导首选项 As System.Windows.Forms.ComboBox
    Friend WithEvents LB扫描列表 As System.Windows.Forms.Label
    Friend WithEvents CB扫描列表 As System.Windows.Forms.ComboBox
    Friend WithEvents CK自动开始扫描 As System.Windows.Forms.CheckBox
    Friend WithEvents CK单独工作 As System.Windows.Forms.CheckBox
    Friend WithEvents CK只接收 As System.Windows.Forms.CheckBox
    Friend WithEvents CK脱网 As System.Windows.Forms.CheckBox
    Friend WithEvents GBGS As System.Windows.Forms.GroupBox
    Friend WithEvents CK频率同步 As System.Windows.Forms.CheckBox
    Friend WithEvents LB偏移 As System.Windows.Forms.Label
    Friend WithEvents BNcopyR As System.Windows.Forms.Button
    Friend WithEvents BNcopyT As System.Windows.Forms.Button
    Friend WithEvents GB接收 As System.Windows.Forms.GroupBox
    Friend WithEvents LB接收频率 As System.Windows.Forms.Label
    Friend WithEvents LB接收组列表 As System.Windows.Forms.Label
    Friend WithEvents CB接收组列表 As System.Windows.Forms.ComboBox
    Friend WithEvents CK紧急呼叫指示 As System.Windows.Forms.CheckBox
    Friend WithEvents CK紧急警报指示 As System.Windows.Forms.CheckBox
    Friend WithEvents CK紧急警报回复 As System.Windows.Forms.CheckBox
    Friend WithEvents UG加密 As System.Windows.Forms.GroupBox
    Friend WithEvents CK加密 As System.Windows.Forms.CheckBox
    Friend WithEvents LB基本加密密钥 As System.Windows.Forms.Label
    Friend WithEvents CB加密密钥 As System.Windows.Forms.ComboBox
    Friend WithEvents CK随机密钥加密 As System.Windows.Forms.CheckBox
    Friend WithEvents CK多密钥解密 As System.Windows.Forms.CheckBox
    Friend WithEvents GB发射 As System.Windows.Forms.GroupBox
    Friend WithEvents LB发射频率 As System.Windows.Forms.Label
    Friend WithEvents LB发射联系人 As System.Windows.Forms.Label
    Friend WithEvents CB发射联系人 As System.Windows.Forms.ComboBox
    Friend WithEvents LBcall As System.Windows.Forms.Label
    Friend WithEvents LB发射允许条件 As System.Windows.Forms.Label
    Friend WithEvents CB发射允许条件 As System.Windows.Forms.ComboBox
    Friend WithEvents LB功率级别 As System.Windows.Forms.Label
    Friend WithEvents CB功率级别 As System.Windows.Forms.ComboBox
    Friend WithEvents LB紧急报警系统 As System.Windows.Forms.Label
    Friend WithEvents CB紧急报警系统 As System.Windows.Forms.ComboBox
    Friend WithEvents LB呼入接收过程发射时限 As System.Windows.Forms.Label
    Friend WithEvents CB呼入时发射时限 As System.Windows.Forms.ComboBox
    Friend WithEvents CK个呼确认 As System.Windows.Forms.CheckBox
    Friend WithEvents LB超时禁发时间 As System.Windows.Forms.Label
    Friend WithEvents CB超时禁发时间 As System.Windows.Forms.ComboBox
    Friend WithEvents LB预告警时间 As System.Windows.Forms.Label
    Friend WithEvents LB再按键时间 As System.Windows.Forms.Label
    Friend WithEvents CK短消息确认 As System.Windows.Forms.CheckBox
    Friend WithEvents LB短消息格式 As System.Windows.Forms.Label
    Friend WithEvents Column0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAlias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRxFreq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTxFreq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPower As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnCC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSlot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTxContact As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRxGroup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnScan As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
