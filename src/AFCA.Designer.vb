<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFCA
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.BNadd = New System.Windows.Forms.Button()
        Me.BNdel = New System.Windows.Forms.Button()
        Me.TextBoxD = New System.Windows.Forms.TextBox()
        Me.LTpower = New System.Windows.Forms.ListBox()
        Me.LTrxonly = New System.Windows.Forms.ListBox()
        Me.LTRxtone = New System.Windows.Forms.ListBox()
        Me.LTTxtone = New System.Windows.Forms.ListBox()
        Me.LTScan = New System.Windows.Forms.ListBox()
        Me.LB信道编号 = New System.Windows.Forms.Label()
        Me.LB信道别名 = New System.Windows.Forms.Label()
        Me.TT信道别名 = New System.Windows.Forms.TextBox()
        Me.LB信道间隔 = New System.Windows.Forms.Label()
        Me.LB扫描漫游列表 = New System.Windows.Forms.Label()
        Me.CB扫描列表A = New System.Windows.Forms.ComboBox()
        Me.CK自动开始扫描 = New System.Windows.Forms.CheckBox()
        Me.CK只接收 = New System.Windows.Forms.CheckBox()
        Me.CK脱网 = New System.Windows.Forms.CheckBox()
        Me.CK耳语 = New System.Windows.Forms.CheckBox()
        Me.LB扰频 = New System.Windows.Forms.Label()
        Me.CB扰频 = New System.Windows.Forms.ComboBox()
        Me.CKcompander = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LB亚音频尾音消除 = New System.Windows.Forms.Label()
        Me.CK尾音消除 = New System.Windows.Forms.CheckBox()
        Me.GB1 = New System.Windows.Forms.GroupBox()
        Me.LB接收频率 = New System.Windows.Forms.Label()
        Me.LB亚音解码 = New System.Windows.Forms.Label()
        Me.CB亚音解码 = New System.Windows.Forms.ComboBox()
        Me.LB接收静噪模式 = New System.Windows.Forms.Label()
        Me.CB接收静噪模式 = New System.Windows.Forms.ComboBox()
        Me.GBGS = New System.Windows.Forms.GroupBox()
        Me.CK频率同步 = New System.Windows.Forms.CheckBox()
        Me.Ck亚音同步 = New System.Windows.Forms.CheckBox()
        Me.LB偏移 = New System.Windows.Forms.Label()
        Me.BNcopyR = New System.Windows.Forms.Button()
        Me.BNcopyT = New System.Windows.Forms.Button()
        Me.GB2 = New System.Windows.Forms.GroupBox()
        Me.LB发射频率 = New System.Windows.Forms.Label()
        Me.LB亚音编码 = New System.Windows.Forms.Label()
        Me.CB亚音编码 = New System.Windows.Forms.ComboBox()
        Me.LB发射允许条件 = New System.Windows.Forms.Label()
        Me.CB发射允许条件 = New System.Windows.Forms.ComboBox()
        Me.LB功率级别 = New System.Windows.Forms.Label()
        Me.CB功率级别A = New System.Windows.Forms.ComboBox()
        Me.LB紧急报警系统 = New System.Windows.Forms.Label()
        Me.CB紧急报警系统 = New System.Windows.Forms.ComboBox()
        Me.LB超时禁发时间 = New System.Windows.Forms.Label()
        Me.CB超时禁发时间 = New System.Windows.Forms.ComboBox()
        Me.LB预告警时间 = New System.Windows.Forms.Label()
        Me.LB再按键时间 = New System.Windows.Forms.Label()
        Me.LB复位时间 = New System.Windows.Forms.Label()
        Me.ColumnNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnaAlias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnRxFreq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTxFreq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPower = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnRxOnly = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnRxTone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTxTone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnScan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GB1.SuspendLayout()
        Me.GBGS.SuspendLayout()
        Me.GB2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 18)
        Me.Label2.TabIndex = 0
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNo, Me.ColumnaAlias, Me.ColumnRxFreq, Me.ColumnTxFreq, Me.ColumnPower, Me.ColumnRxOnly, Me.ColumnRxTone, Me.ColumnTxTone, Me.ColumnScan})
        Me.DGV.Location = New System.Drawing.Point(12, 36)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        Me.DGV.Size = New System.Drawing.Size(770, 240)
        Me.DGV.TabIndex = 1
        '
        'ColumnNo
        '
        Me.ColumnNo.Name = "ColumnNo"
        Me.ColumnNo.Width = 50
        '
        'ColumnaAlias
        '
        Me.ColumnaAlias.Name = "ColumnaAlias"
        Me.ColumnaAlias.Width = 110
        '
        'ColumnRxFreq
        '
        Me.ColumnRxFreq.Name = "ColumnRxFreq"
        Me.ColumnRxFreq.Width = 90
        '
        'ColumnTxFreq
        '
        Me.ColumnTxFreq.Name = "ColumnTxFreq"
        Me.ColumnTxFreq.Width = 90
        '
        'ColumnPower
        '
        Me.ColumnPower.Name = "ColumnPower"
        Me.ColumnPower.Width = 70
        '
        'ColumnRxOnly
        '
        Me.ColumnRxOnly.Name = "ColumnRxOnly"
        Me.ColumnRxOnly.Width = 70
        '
        'ColumnRxTone
        '
        Me.ColumnRxTone.HeaderText = "Rx Tone"
        Me.ColumnRxTone.Name = "ColumnRxTone"
        Me.ColumnRxTone.Width = 80
        '
        'ColumnTxTone
        '
        Me.ColumnTxTone.HeaderText = "Tx Tone"
        Me.ColumnTxTone.Name = "ColumnTxTone"
        Me.ColumnTxTone.Width = 80
        '
        'ColumnScan
        '
        Me.ColumnScan.Name = "ColumnScan"
        Me.ColumnScan.Width = 90
        '
        'BNadd
        '
        Me.BNadd.Location = New System.Drawing.Point(790, 36)
        Me.BNadd.Name = "BNadd"
        Me.BNadd.Size = New System.Drawing.Size(90, 26)
        Me.BNadd.TabIndex = 2
        '
        'BNdel
        '
        Me.BNdel.Location = New System.Drawing.Point(790, 68)
        Me.BNdel.Name = "BNdel"
        Me.BNdel.Size = New System.Drawing.Size(90, 26)
        Me.BNdel.TabIndex = 3
        '
        'TextBoxD
        '
        Me.TextBoxD.Location = New System.Drawing.Point(790, 100)
        Me.TextBoxD.Name = "TextBoxD"
        Me.TextBoxD.Size = New System.Drawing.Size(90, 21)
        Me.TextBoxD.TabIndex = 4
        '
        'LTpower
        '
        Me.LTpower.Items.AddRange(New Object() {"0", "1"})
        Me.LTpower.Location = New System.Drawing.Point(890, 36)
        Me.LTpower.Name = "LTpower"
        Me.LTpower.Size = New System.Drawing.Size(100, 30)
        Me.LTpower.TabIndex = 5
        '
        'LTrxonly
        '
        Me.LTrxonly.Items.AddRange(New Object() {"0", "1"})
        Me.LTrxonly.Location = New System.Drawing.Point(890, 72)
        Me.LTrxonly.Name = "LTrxonly"
        Me.LTrxonly.Size = New System.Drawing.Size(100, 30)
        Me.LTrxonly.TabIndex = 6
        '
        'LTRxtone
        '
        Me.LTRxtone.Items.AddRange(New Object() {"0"})
        Me.LTRxtone.Location = New System.Drawing.Point(890, 108)
        Me.LTRxtone.Name = "LTRxtone"
        Me.LTRxtone.Size = New System.Drawing.Size(100, 52)
        Me.LTRxtone.TabIndex = 7
        '
        'LTTxtone
        '
        Me.LTTxtone.Items.AddRange(New Object() {"0"})
        Me.LTTxtone.Location = New System.Drawing.Point(890, 166)
        Me.LTTxtone.Name = "LTTxtone"
        Me.LTTxtone.Size = New System.Drawing.Size(100, 52)
        Me.LTTxtone.TabIndex = 8
        '
        'LTScan
        '
        Me.LTScan.Items.AddRange(New Object() {"0"})
        Me.LTScan.Location = New System.Drawing.Point(890, 224)
        Me.LTScan.Name = "LTScan"
        Me.LTScan.Size = New System.Drawing.Size(100, 52)
        Me.LTScan.TabIndex = 9
        '
        'LB信道编号
        '
        Me.LB信道编号.Location = New System.Drawing.Point(12, 293)
        Me.LB信道编号.Name = "LB信道编号"
        Me.LB信道编号.Size = New System.Drawing.Size(270, 18)
        Me.LB信道编号.TabIndex = 10
        '
        'LB信道别名
        '
        Me.LB信道别名.Location = New System.Drawing.Point(12, 321)
        Me.LB信道别名.Name = "LB信道别名"
        Me.LB信道别名.Size = New System.Drawing.Size(130, 18)
        Me.LB信道别名.TabIndex = 11
        '
        'TT信道别名
        '
        Me.TT信道别名.Location = New System.Drawing.Point(146, 318)
        Me.TT信道别名.Name = "TT信道别名"
        Me.TT信道别名.Size = New System.Drawing.Size(140, 20)
        Me.TT信道别名.TabIndex = 12
        '
        'LB信道间隔
        '
        Me.LB信道间隔.Location = New System.Drawing.Point(12, 349)
        Me.LB信道间隔.Name = "LB信道间隔"
        Me.LB信道间隔.Size = New System.Drawing.Size(270, 18)
        Me.LB信道间隔.TabIndex = 13
        '
        'LB扫描漫游列表
        '
        Me.LB扫描漫游列表.Location = New System.Drawing.Point(12, 377)
        Me.LB扫描漫游列表.Name = "LB扫描漫游列表"
        Me.LB扫描漫游列表.Size = New System.Drawing.Size(130, 18)
        Me.LB扫描漫游列表.TabIndex = 14
        '
        'CB扫描列表A
        '
        Me.CB扫描列表A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB扫描列表A.Items.AddRange(New Object() {"0"})
        Me.CB扫描列表A.Location = New System.Drawing.Point(146, 374)
        Me.CB扫描列表A.Name = "CB扫描列表A"
        Me.CB扫描列表A.Size = New System.Drawing.Size(140, 20)
        Me.CB扫描列表A.TabIndex = 15
        '
        'CK自动开始扫描
        '
        Me.CK自动开始扫描.Location = New System.Drawing.Point(12, 402)
        Me.CK自动开始扫描.Name = "CK自动开始扫描"
        Me.CK自动开始扫描.Size = New System.Drawing.Size(270, 20)
        Me.CK自动开始扫描.TabIndex = 16
        '
        'CK只接收
        '
        Me.CK只接收.Location = New System.Drawing.Point(12, 428)
        Me.CK只接收.Name = "CK只接收"
        Me.CK只接收.Size = New System.Drawing.Size(270, 20)
        Me.CK只接收.TabIndex = 17
        '
        'CK脱网
        '
        Me.CK脱网.Location = New System.Drawing.Point(12, 454)
        Me.CK脱网.Name = "CK脱网"
        Me.CK脱网.Size = New System.Drawing.Size(270, 20)
        Me.CK脱网.TabIndex = 18
        '
        'CK耳语
        '
        Me.CK耳语.Location = New System.Drawing.Point(12, 480)
        Me.CK耳语.Name = "CK耳语"
        Me.CK耳语.Size = New System.Drawing.Size(270, 20)
        Me.CK耳语.TabIndex = 19
        '
        'LB扰频
        '
        Me.LB扰频.Location = New System.Drawing.Point(12, 509)
        Me.LB扰频.Name = "LB扰频"
        Me.LB扰频.Size = New System.Drawing.Size(130, 18)
        Me.LB扰频.TabIndex = 20
        '
        'CB扰频
        '
        Me.CB扰频.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB扰频.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.CB扰频.Location = New System.Drawing.Point(146, 506)
        Me.CB扰频.Name = "CB扰频"
        Me.CB扰频.Size = New System.Drawing.Size(140, 20)
        Me.CB扰频.TabIndex = 21
        '
        'CKcompander
        '
        Me.CKcompander.Location = New System.Drawing.Point(12, 534)
        Me.CKcompander.Name = "CKcompander"
        Me.CKcompander.Size = New System.Drawing.Size(270, 20)
        Me.CKcompander.TabIndex = 22
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LB亚音频尾音消除)
        Me.GroupBox1.Controls.Add(Me.CK尾音消除)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 564)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(290, 76)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        '
        'LB亚音频尾音消除
        '
        Me.LB亚音频尾音消除.Location = New System.Drawing.Point(10, 23)
        Me.LB亚音频尾音消除.Name = "LB亚音频尾音消除"
        Me.LB亚音频尾音消除.Size = New System.Drawing.Size(270, 18)
        Me.LB亚音频尾音消除.TabIndex = 0
        '
        'CK尾音消除
        '
        Me.CK尾音消除.Location = New System.Drawing.Point(10, 46)
        Me.CK尾音消除.Name = "CK尾音消除"
        Me.CK尾音消除.Size = New System.Drawing.Size(270, 20)
        Me.CK尾音消除.TabIndex = 1
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.LB接收频率)
        Me.GB1.Controls.Add(Me.LB亚音解码)
        Me.GB1.Controls.Add(Me.CB亚音解码)
        Me.GB1.Controls.Add(Me.LB接收静噪模式)
        Me.GB1.Controls.Add(Me.CB接收静噪模式)
        Me.GB1.Location = New System.Drawing.Point(312, 290)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(320, 112)
        Me.GB1.TabIndex = 24
        Me.GB1.TabStop = False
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
        Me.LB亚音解码.Size = New System.Drawing.Size(130, 18)
        Me.LB亚音解码.TabIndex = 1
        '
        'CB亚音解码
        '
        Me.CB亚音解码.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB亚音解码.Items.AddRange(New Object() {"0"})
        Me.CB亚音解码.Location = New System.Drawing.Point(144, 46)
        Me.CB亚音解码.Name = "CB亚音解码"
        Me.CB亚音解码.Size = New System.Drawing.Size(150, 20)
        Me.CB亚音解码.TabIndex = 2
        '
        'LB接收静噪模式
        '
        Me.LB接收静噪模式.Location = New System.Drawing.Point(10, 77)
        Me.LB接收静噪模式.Name = "LB接收静噪模式"
        Me.LB接收静噪模式.Size = New System.Drawing.Size(130, 18)
        Me.LB接收静噪模式.TabIndex = 3
        '
        'CB接收静噪模式
        '
        Me.CB接收静噪模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB接收静噪模式.Items.AddRange(New Object() {"0", "1"})
        Me.CB接收静噪模式.Location = New System.Drawing.Point(144, 74)
        Me.CB接收静噪模式.Name = "CB接收静噪模式"
        Me.CB接收静噪模式.Size = New System.Drawing.Size(150, 20)
        Me.CB接收静噪模式.TabIndex = 4
        '
        'GBGS
        '
        Me.GBGS.Controls.Add(Me.CK频率同步)
        Me.GBGS.Controls.Add(Me.Ck亚音同步)
        Me.GBGS.Controls.Add(Me.LB偏移)
        Me.GBGS.Controls.Add(Me.BNcopyR)
        Me.GBGS.Controls.Add(Me.BNcopyT)
        Me.GBGS.Location = New System.Drawing.Point(312, 412)
        Me.GBGS.Name = "GBGS"
        Me.GBGS.Size = New System.Drawing.Size(320, 132)
        Me.GBGS.TabIndex = 25
        Me.GBGS.TabStop = False
        '
        'CK频率同步
        '
        Me.CK频率同步.Location = New System.Drawing.Point(10, 20)
        Me.CK频率同步.Name = "CK频率同步"
        Me.CK频率同步.Size = New System.Drawing.Size(300, 20)
        Me.CK频率同步.TabIndex = 0
        '
        'Ck亚音同步
        '
        Me.Ck亚音同步.Location = New System.Drawing.Point(10, 44)
        Me.Ck亚音同步.Name = "Ck亚音同步"
        Me.Ck亚音同步.Size = New System.Drawing.Size(300, 20)
        Me.Ck亚音同步.TabIndex = 1
        '
        'LB偏移
        '
        Me.LB偏移.Location = New System.Drawing.Point(10, 71)
        Me.LB偏移.Name = "LB偏移"
        Me.LB偏移.Size = New System.Drawing.Size(300, 18)
        Me.LB偏移.TabIndex = 2
        '
        'BNcopyR
        '
        Me.BNcopyR.Location = New System.Drawing.Point(10, 94)
        Me.BNcopyR.Name = "BNcopyR"
        Me.BNcopyR.Size = New System.Drawing.Size(145, 26)
        Me.BNcopyR.TabIndex = 3
        '
        'BNcopyT
        '
        Me.BNcopyT.Location = New System.Drawing.Point(165, 94)
        Me.BNcopyT.Name = "BNcopyT"
        Me.BNcopyT.Size = New System.Drawing.Size(145, 26)
        Me.BNcopyT.TabIndex = 4
        '
        'GB2
        '
        Me.GB2.Controls.Add(Me.LB发射频率)
        Me.GB2.Controls.Add(Me.LB亚音编码)
        Me.GB2.Controls.Add(Me.CB亚音编码)
        Me.GB2.Controls.Add(Me.LB发射允许条件)
        Me.GB2.Controls.Add(Me.CB发射允许条件)
        Me.GB2.Controls.Add(Me.LB功率级别)
        Me.GB2.Controls.Add(Me.CB功率级别A)
        Me.GB2.Controls.Add(Me.LB紧急报警系统)
        Me.GB2.Controls.Add(Me.CB紧急报警系统)
        Me.GB2.Controls.Add(Me.LB超时禁发时间)
        Me.GB2.Controls.Add(Me.CB超时禁发时间)
        Me.GB2.Controls.Add(Me.LB预告警时间)
        Me.GB2.Controls.Add(Me.LB再按键时间)
        Me.GB2.Controls.Add(Me.LB复位时间)
        Me.GB2.Location = New System.Drawing.Point(642, 290)
        Me.GB2.Name = "GB2"
        Me.GB2.Size = New System.Drawing.Size(340, 270)
        Me.GB2.TabIndex = 26
        Me.GB2.TabStop = False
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
        Me.LB亚音编码.Size = New System.Drawing.Size(150, 18)
        Me.LB亚音编码.TabIndex = 1
        '
        'CB亚音编码
        '
        Me.CB亚音编码.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB亚音编码.Items.AddRange(New Object() {"0"})
        Me.CB亚音编码.Location = New System.Drawing.Point(164, 46)
        Me.CB亚音编码.Name = "CB亚音编码"
        Me.CB亚音编码.Size = New System.Drawing.Size(166, 20)
        Me.CB亚音编码.TabIndex = 2
        '
        'LB发射允许条件
        '
        Me.LB发射允许条件.Location = New System.Drawing.Point(10, 77)
        Me.LB发射允许条件.Name = "LB发射允许条件"
        Me.LB发射允许条件.Size = New System.Drawing.Size(150, 18)
        Me.LB发射允许条件.TabIndex = 3
        '
        'CB发射允许条件
        '
        Me.CB发射允许条件.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB发射允许条件.Items.AddRange(New Object() {"0", "1", "2"})
        Me.CB发射允许条件.Location = New System.Drawing.Point(164, 74)
        Me.CB发射允许条件.Name = "CB发射允许条件"
        Me.CB发射允许条件.Size = New System.Drawing.Size(166, 20)
        Me.CB发射允许条件.TabIndex = 4
        '
        'LB功率级别
        '
        Me.LB功率级别.Location = New System.Drawing.Point(10, 105)
        Me.LB功率级别.Name = "LB功率级别"
        Me.LB功率级别.Size = New System.Drawing.Size(150, 18)
        Me.LB功率级别.TabIndex = 5
        '
        'CB功率级别A
        '
        Me.CB功率级别A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB功率级别A.Items.AddRange(New Object() {"0", "1"})
        Me.CB功率级别A.Location = New System.Drawing.Point(164, 102)
        Me.CB功率级别A.Name = "CB功率级别A"
        Me.CB功率级别A.Size = New System.Drawing.Size(166, 20)
        Me.CB功率级别A.TabIndex = 6
        '
        'LB紧急报警系统
        '
        Me.LB紧急报警系统.Location = New System.Drawing.Point(10, 133)
        Me.LB紧急报警系统.Name = "LB紧急报警系统"
        Me.LB紧急报警系统.Size = New System.Drawing.Size(150, 18)
        Me.LB紧急报警系统.TabIndex = 7
        '
        'CB紧急报警系统
        '
        Me.CB紧急报警系统.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB紧急报警系统.Items.AddRange(New Object() {"0"})
        Me.CB紧急报警系统.Location = New System.Drawing.Point(164, 130)
        Me.CB紧急报警系统.Name = "CB紧急报警系统"
        Me.CB紧急报警系统.Size = New System.Drawing.Size(166, 20)
        Me.CB紧急报警系统.TabIndex = 8
        '
        'LB超时禁发时间
        '
        Me.LB超时禁发时间.Location = New System.Drawing.Point(10, 161)
        Me.LB超时禁发时间.Name = "LB超时禁发时间"
        Me.LB超时禁发时间.Size = New System.Drawing.Size(150, 18)
        Me.LB超时禁发时间.TabIndex = 9
        '
        'CB超时禁发时间
        '
        Me.CB超时禁发时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB超时禁发时间.Items.AddRange(New Object() {"0"})
        Me.CB超时禁发时间.Location = New System.Drawing.Point(164, 158)
        Me.CB超时禁发时间.Name = "CB超时禁发时间"
        Me.CB超时禁发时间.Size = New System.Drawing.Size(166, 20)
        Me.CB超时禁发时间.TabIndex = 10
        '
        'LB预告警时间
        '
        Me.LB预告警时间.Location = New System.Drawing.Point(10, 189)
        Me.LB预告警时间.Name = "LB预告警时间"
        Me.LB预告警时间.Size = New System.Drawing.Size(320, 18)
        Me.LB预告警时间.TabIndex = 11
        '
        'LB再按键时间
        '
        Me.LB再按键时间.Location = New System.Drawing.Point(10, 215)
        Me.LB再按键时间.Name = "LB再按键时间"
        Me.LB再按键时间.Size = New System.Drawing.Size(320, 18)
        Me.LB再按键时间.TabIndex = 12
        '
        'LB复位时间
        '
        Me.LB复位时间.Location = New System.Drawing.Point(10, 241)
        Me.LB复位时间.Name = "LB复位时间"
        Me.LB复位时间.Size = New System.Drawing.Size(320, 18)
        Me.LB复位时间.TabIndex = 13
        '
        'AFCA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 660)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.BNadd)
        Me.Controls.Add(Me.BNdel)
        Me.Controls.Add(Me.TextBoxD)
        Me.Controls.Add(Me.LTpower)
        Me.Controls.Add(Me.LTrxonly)
        Me.Controls.Add(Me.LTRxtone)
        Me.Controls.Add(Me.LTTxtone)
        Me.Controls.Add(Me.LTScan)
        Me.Controls.Add(Me.LB信道编号)
        Me.Controls.Add(Me.LB信道别名)
        Me.Controls.Add(Me.TT信道别名)
        Me.Controls.Add(Me.LB信道间隔)
        Me.Controls.Add(Me.LB扫描漫游列表)
        Me.Controls.Add(Me.CB扫描列表A)
        Me.Controls.Add(Me.CK自动开始扫描)
        Me.Controls.Add(Me.CK只接收)
        Me.Controls.Add(Me.CK脱网)
        Me.Controls.Add(Me.CK耳语)
        Me.Controls.Add(Me.LB扰频)
        Me.Controls.Add(Me.CB扰频)
        Me.Controls.Add(Me.CKcompander)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GB1)
        Me.Controls.Add(Me.GBGS)
        Me.Controls.Add(Me.GB2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AFCA"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        Me.GBGS.ResumeLayout(False)
        Me.GBGS.PerformLayout()
        Me.GB2.ResumeLayout(False)
        Me.GB2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents BNadd As System.Windows.Forms.Button
    Friend WithEvents BNdel As System.Windows.Forms.Button
    Friend WithEvents TextBoxD As System.Windows.Forms.TextBox
    Friend WithEvents LTpower As System.Windows.Forms.ListBox
    Friend WithEvents LTrxonly As System.Windows.Forms.ListBox
    Friend WithEvents LTRxtone As System.Windows.Forms.ListBox
    Friend WithEvents LTTxtone As System.Windows.Forms.ListBox
    Friend WithEvents LTScan As System.Windows.Forms.ListBox
    Friend WithEvents LB信道编号 As System.Windows.Forms.Label
    Friend WithEvents LB信道别名 As System.Windows.Forms.Label
    Friend WithEvents TT信道别名 As System.Windows.Forms.TextBox
    Friend WithEvents LB信道间隔 As System.Windows.Forms.Label
    Friend WithEvents LB扫描漫游列表 As System.Windows.Forms.Label
    Friend WithEvents CB扫描列表A As System.Windows.Forms.ComboBox
    Friend WithEvents CK自动开始扫描 As System.Windows.Forms.CheckBox
    Friend WithEvents CK只接收 As System.Windows.Forms.CheckBox
    Friend WithEvents CK脱网 As System.Windows.Forms.CheckBox
    Friend WithEvents CK耳语 As System.Windows.Forms.CheckBox
    Friend WithEvents LB扰频 As System.Windows.Forms.Label
    Friend WithEvents CB扰频 As System.Windows.Forms.ComboBox
    Friend WithEvents CKcompander As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LB亚音频尾音消除 As System.Windows.Forms.Label
    Friend WithEvents CK尾音消除 As System.Windows.Forms.CheckBox
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Friend WithEvents LB接收频率 As System.Windows.Forms.Label
    Friend WithEvents LB亚音解码 As System.Windows.Forms.Label
    Friend WithEvents CB亚音解码 As System.Windows.Forms.ComboBox
    Friend WithEvents LB接收静噪模式 As System.Windows.Forms.Label
    Friend WithEvents CB接收静噪模式 As System.Windows.Forms.ComboBox
    Friend WithEvents GBGS As System.Windows.Forms.GroupBox
    Friend WithEvents CK频率同步 As System.Windows.Forms.CheckBox
    Friend WithEvents Ck亚音同步 As System.Windows.Forms.CheckBox
    Friend WithEvents LB偏移 As System.Windows.Forms.Label
    Friend WithEvents BNcopyR As System.Windows.Forms.Button
    Friend WithEvents BNcopyT As System.Windows.Forms.Button
    Friend WithEvents GB2 As System.Windows.Forms.GroupBox
    Friend WithEvents LB发射频率 As System.Windows.Forms.Label
    Friend WithEvents LB亚音编码 As System.Windows.Forms.Label
    Friend WithEvents CB亚音编码 As System.Windows.Forms.ComboBox
    Friend WithEvents LB发射允许条件 As System.Windows.Forms.Label
    Friend WithEvents CB发射允许条件 As System.Windows.Forms.ComboBox
    Friend WithEvents LB功率级别 As System.Windows.Forms.Label
    Friend WithEvents CB功率级别A As System.Windows.Forms.ComboBox
    Friend WithEvents LB紧急报警系统 As System.Windows.Forms.Label
    Friend WithEvents CB紧急报警系统 As System.Windows.Forms.ComboBox
    Friend WithEvents LB超时禁发时间 As System.Windows.Forms.Label
    Friend WithEvents CB超时禁发时间 As System.Windows.Forms.ComboBox
    Friend WithEvents LB预告警时间 As System.Windows.Forms.Label
    Friend WithEvents LB再按键时间 As System.Windows.Forms.Label
    Friend WithEvents LB复位时间 As System.Windows.Forms.Label
    Friend WithEvents ColumnNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnaAlias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRxFreq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTxFreq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPower As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRxOnly As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnRxTone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTxTone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnScan As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
