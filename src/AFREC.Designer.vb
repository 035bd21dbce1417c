<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFREC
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AFREC))
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.GBPlay = New System.Windows.Forms.GroupBox()
        Me.BNPlaynn = New System.Windows.Forms.Button()
        Me.LBNo = New System.Windows.Forms.Label()
        Me.lblCurrentTime = New System.Windows.Forms.Label()
        Me.BNSortPlaystop = New System.Windows.Forms.Button()
        Me.BNSortPlay = New System.Windows.Forms.Button()
        Me.BNsortStop = New System.Windows.Forms.Button()
        Me.TBPG = New System.Windows.Forms.TrackBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GBSort = New System.Windows.Forms.GroupBox()
        Me.PanelSort = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CBFlags = New System.Windows.Forms.ComboBox()
        Me.LBSortCH = New System.Windows.Forms.Label()
        Me.LBDestID = New System.Windows.Forms.Label()
        Me.LBSRCID = New System.Windows.Forms.Label()
        Me.CB呼叫类型 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CBSortCH = New System.Windows.Forms.ComboBox()
        Me.CBDestID = New System.Windows.Forms.ComboBox()
        Me.CBSRCID = New System.Windows.Forms.ComboBox()
        Me.CBDateStop = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CBDateStart = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CKALL = New System.Windows.Forms.CheckBox()
        Me.BNsortALL = New System.Windows.Forms.Button()
        Me.BNSaveFile = New System.Windows.Forms.Button()
        Me.BNopenfile = New System.Windows.Forms.Button()
        Me.BNDelAll = New System.Windows.Forms.Button()
        Me.CBcomlist = New System.Windows.Forms.ComboBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Column0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAlias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSRCID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDestID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFlags = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDataSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSEG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSector = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPlayTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListREC = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TBVolumn = New System.Windows.Forms.TrackBar()
        Me.CBDay = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.UPFileLineN = New System.Windows.Forms.NumericUpDown()
        Me.BNFileWavPlay = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BN分析 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CKTX = New System.Windows.Forms.CheckBox()
        Me.BN查询 = New System.Windows.Forms.Button()
        Me.CKRX = New System.Windows.Forms.CheckBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.CKTrsWAV = New System.Windows.Forms.CheckBox()
        Me.BNPlay = New System.Windows.Forms.Button()
        Me.BNPlayStop = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CKfind = New System.Windows.Forms.CheckBox()
        Me.CKTrsPCM = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CKDestID = New System.Windows.Forms.CheckBox()
        Me.CKSortCH = New System.Windows.Forms.CheckBox()
        Me.CKsrcID = New System.Windows.Forms.CheckBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.BNListRECClear = New System.Windows.Forms.Button()
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.TmrPositionUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.CKLog = New System.Windows.Forms.CheckBox()
        Me.BNListClear = New System.Windows.Forms.Button()
        Me.BNDLcancel = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GBPlay.SuspendLayout()
        CType(Me.TBPG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBSort.SuspendLayout()
        Me.PanelSort.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBVolumn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.UPFileLineN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OFD
        '
        Me.OFD.FileName = "OpenFileDialog1"
        '
        'GBPlay
        '
        Me.GBPlay.Controls.Add(Me.BNPlaynn)
        Me.GBPlay.Controls.Add(Me.LBNo)
        Me.GBPlay.Controls.Add(Me.lblCurrentTime)
        Me.GBPlay.Controls.Add(Me.BNSortPlaystop)
        Me.GBPlay.Controls.Add(Me.BNSortPlay)
        Me.GBPlay.Controls.Add(Me.BNsortStop)
        Me.GBPlay.Controls.Add(Me.TBPG)
        Me.GBPlay.Location = New System.Drawing.Point(13, 153)
        Me.GBPlay.Name = "GBPlay"
        Me.GBPlay.Size = New System.Drawing.Size(782, 70)
        Me.GBPlay.TabIndex = 112
        Me.GBPlay.TabStop = False
        Me.GBPlay.Text = "GroupBox2"
        '
        'BNPlaynn
        '
        Me.BNPlaynn.Image = Global.Valredex.My.Resources.Resources.playnn
        Me.BNPlaynn.Location = New System.Drawing.Point(5, 20)
        Me.BNPlaynn.Name = "BNPlaynn"
        Me.BNPlaynn.Size = New System.Drawing.Size(42, 39)
        Me.BNPlaynn.TabIndex = 110
        Me.BNPlaynn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BNPlaynn.UseVisualStyleBackColor = True
        '
        'LBNo
        '
        Me.LBNo.ForeColor = System.Drawing.Color.Black
        Me.LBNo.Location = New System.Drawing.Point(223, 20)
        Me.LBNo.Name = "LBNo"
        Me.LBNo.Size = New System.Drawing.Size(39, 18)
        Me.LBNo.TabIndex = 109
        Me.LBNo.Text = "1"
        Me.LBNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrentTime
        '
        Me.lblCurrentTime.ForeColor = System.Drawing.Color.Black
        Me.lblCurrentTime.Location = New System.Drawing.Point(196, 47)
        Me.lblCurrentTime.Name = "lblCurrentTime"
        Me.lblCurrentTime.Size = New System.Drawing.Size(66, 18)
        Me.lblCurrentTime.TabIndex = 90
        Me.lblCurrentTime.Text = "00:00.00"
        Me.lblCurrentTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BNSortPlaystop
        '
        Me.BNSortPlaystop.Image = CType(resources.GetObject("BNSortPlaystop.Image"), System.Drawing.Image)
        Me.BNSortPlaystop.Location = New System.Drawing.Point(101, 20)
        Me.BNSortPlaystop.Name = "BNSortPlaystop"
        Me.BNSortPlaystop.Size = New System.Drawing.Size(42, 38)
        Me.BNSortPlaystop.TabIndex = 91
        Me.BNSortPlaystop.UseVisualStyleBackColor = True
        '
        'BNSortPlay
        '
        Me.BNSortPlay.Image = CType(resources.GetObject("BNSortPlay.Image"), System.Drawing.Image)
        Me.BNSortPlay.Location = New System.Drawing.Point(53, 20)
        Me.BNSortPlay.Name = "BNSortPlay"
        Me.BNSortPlay.Size = New System.Drawing.Size(42, 38)
        Me.BNSortPlay.TabIndex = 84
        Me.BNSortPlay.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BNSortPlay.UseVisualStyleBackColor = True
        '
        'BNsortStop
        '
        Me.BNsortStop.Enabled = False
        Me.BNsortStop.Image = CType(resources.GetObject("BNsortStop.Image"), System.Drawing.Image)
        Me.BNsortStop.Location = New System.Drawing.Point(148, 20)
        Me.BNsortStop.Name = "BNsortStop"
        Me.BNsortStop.Size = New System.Drawing.Size(42, 38)
        Me.BNsortStop.TabIndex = 89
        Me.BNsortStop.UseVisualStyleBackColor = True
        '
        'TBPG
        '
        Me.TBPG.Location = New System.Drawing.Point(264, 20)
        Me.TBPG.Name = "TBPG"
        Me.TBPG.Size = New System.Drawing.Size(512, 45)
        Me.TBPG.TabIndex = 85
        Me.TBPG.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(513, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 16)
        Me.Label4.TabIndex = 110
        Me.Label4.Text = "音量"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GBSort
        '
        Me.GBSort.Controls.Add(Me.PanelSort)
        Me.GBSort.Controls.Add(Me.CKALL)
        Me.GBSort.Controls.Add(Me.BNsortALL)
        Me.GBSort.Location = New System.Drawing.Point(13, 49)
        Me.GBSort.Name = "GBSort"
        Me.GBSort.Size = New System.Drawing.Size(782, 100)
        Me.GBSort.TabIndex = 109
        Me.GBSort.TabStop = False
        Me.GBSort.Text = "查询"
        '
        'PanelSort
        '
        Me.PanelSort.Controls.Add(Me.Label5)
        Me.PanelSort.Controls.Add(Me.CBFlags)
        Me.PanelSort.Controls.Add(Me.LBSortCH)
        Me.PanelSort.Controls.Add(Me.LBDestID)
        Me.PanelSort.Controls.Add(Me.LBSRCID)
        Me.PanelSort.Controls.Add(Me.CB呼叫类型)
        Me.PanelSort.Controls.Add(Me.Label3)
        Me.PanelSort.Controls.Add(Me.CBSortCH)
        Me.PanelSort.Controls.Add(Me.CBDestID)
        Me.PanelSort.Controls.Add(Me.CBSRCID)
        Me.PanelSort.Controls.Add(Me.CBDateStop)
        Me.PanelSort.Controls.Add(Me.Label2)
        Me.PanelSort.Controls.Add(Me.CBDateStart)
        Me.PanelSort.Controls.Add(Me.Label1)
        Me.PanelSort.Location = New System.Drawing.Point(81, 12)
        Me.PanelSort.Name = "PanelSort"
        Me.PanelSort.Size = New System.Drawing.Size(684, 85)
        Me.PanelSort.TabIndex = 84
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(468, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 16)
        Me.Label5.TabIndex = 102
        Me.Label5.Text = "Tx/Rx"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CBFlags
        '
        Me.CBFlags.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBFlags.FormattingEnabled = True
        Me.CBFlags.Items.AddRange(New Object() {"Tx & Rx", "Tx", "Rx"})
        Me.CBFlags.Location = New System.Drawing.Point(543, 5)
        Me.CBFlags.Name = "CBFlags"
        Me.CBFlags.Size = New System.Drawing.Size(98, 20)
        Me.CBFlags.TabIndex = 102
        '
        'LBSortCH
        '
        Me.LBSortCH.ForeColor = System.Drawing.Color.Black
        Me.LBSortCH.Location = New System.Drawing.Point(13, 61)
        Me.LBSortCH.Name = "LBSortCH"
        Me.LBSortCH.Size = New System.Drawing.Size(96, 17)
        Me.LBSortCH.TabIndex = 88
        Me.LBSortCH.Text = "开始"
        Me.LBSortCH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBDestID
        '
        Me.LBDestID.ForeColor = System.Drawing.Color.Black
        Me.LBDestID.Location = New System.Drawing.Point(273, 36)
        Me.LBDestID.Name = "LBDestID"
        Me.LBDestID.Size = New System.Drawing.Size(69, 16)
        Me.LBDestID.TabIndex = 87
        Me.LBDestID.Text = "开始"
        Me.LBDestID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBSRCID
        '
        Me.LBSRCID.ForeColor = System.Drawing.Color.Black
        Me.LBSRCID.Location = New System.Drawing.Point(273, 9)
        Me.LBSRCID.Name = "LBSRCID"
        Me.LBSRCID.Size = New System.Drawing.Size(69, 16)
        Me.LBSRCID.TabIndex = 86
        Me.LBSRCID.Text = "开始"
        Me.LBSRCID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CB呼叫类型
        '
        Me.CB呼叫类型.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB呼叫类型.FormattingEnabled = True
        Me.CB呼叫类型.Items.AddRange(New Object() {"ALL", "个呼", "组呼", "全呼", "不完整"})
        Me.CB呼叫类型.Location = New System.Drawing.Point(543, 34)
        Me.CB呼叫类型.Name = "CB呼叫类型"
        Me.CB呼叫类型.Size = New System.Drawing.Size(98, 20)
        Me.CB呼叫类型.TabIndex = 83
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(484, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "呼叫类型"
        '
        'CBSortCH
        '
        Me.CBSortCH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBSortCH.FormattingEnabled = True
        Me.CBSortCH.Items.AddRange(New Object() {"1"})
        Me.CBSortCH.Location = New System.Drawing.Point(111, 60)
        Me.CBSortCH.Name = "CBSortCH"
        Me.CBSortCH.Size = New System.Drawing.Size(121, 20)
        Me.CBSortCH.TabIndex = 79
        '
        'CBDestID
        '
        Me.CBDestID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBDestID.FormattingEnabled = True
        Me.CBDestID.Items.AddRange(New Object() {"1"})
        Me.CBDestID.Location = New System.Drawing.Point(344, 34)
        Me.CBDestID.Name = "CBDestID"
        Me.CBDestID.Size = New System.Drawing.Size(88, 20)
        Me.CBDestID.TabIndex = 77
        '
        'CBSRCID
        '
        Me.CBSRCID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBSRCID.FormattingEnabled = True
        Me.CBSRCID.Items.AddRange(New Object() {"1"})
        Me.CBSRCID.Location = New System.Drawing.Point(343, 7)
        Me.CBSRCID.Name = "CBSRCID"
        Me.CBSRCID.Size = New System.Drawing.Size(88, 20)
        Me.CBSRCID.TabIndex = 75
        '
        'CBDateStop
        '
        Me.CBDateStop.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBDateStop.FormattingEnabled = True
        Me.CBDateStop.Items.AddRange(New Object() {"1"})
        Me.CBDateStop.Location = New System.Drawing.Point(111, 34)
        Me.CBDateStop.Name = "CBDateStop"
        Me.CBDateStop.Size = New System.Drawing.Size(141, 20)
        Me.CBDateStop.TabIndex = 72
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(39, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 18)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "结束"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CBDateStart
        '
        Me.CBDateStart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBDateStart.FormattingEnabled = True
        Me.CBDateStart.Items.AddRange(New Object() {"1"})
        Me.CBDateStart.Location = New System.Drawing.Point(111, 7)
        Me.CBDateStart.Name = "CBDateStart"
        Me.CBDateStart.Size = New System.Drawing.Size(141, 20)
        Me.CBDateStart.TabIndex = 70
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(39, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "开始"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CKALL
        '
        Me.CKALL.AutoSize = True
        Me.CKALL.Location = New System.Drawing.Point(18, 20)
        Me.CKALL.Name = "CKALL"
        Me.CKALL.Size = New System.Drawing.Size(42, 16)
        Me.CKALL.TabIndex = 69
        Me.CKALL.Text = "ALL"
        Me.CKALL.UseVisualStyleBackColor = True
        '
        'BNsortALL
        '
        Me.BNsortALL.Enabled = False
        Me.BNsortALL.Location = New System.Drawing.Point(18, 52)
        Me.BNsortALL.Name = "BNsortALL"
        Me.BNsortALL.Size = New System.Drawing.Size(57, 24)
        Me.BNsortALL.TabIndex = 61
        Me.BNsortALL.Text = "筛选"
        Me.BNsortALL.UseVisualStyleBackColor = True
        '
        'BNSaveFile
        '
        Me.BNSaveFile.Enabled = False
        Me.BNSaveFile.Location = New System.Drawing.Point(168, 13)
        Me.BNSaveFile.Name = "BNSaveFile"
        Me.BNSaveFile.Size = New System.Drawing.Size(64, 30)
        Me.BNSaveFile.TabIndex = 108
        Me.BNSaveFile.Text = "存档"
        Me.BNSaveFile.UseVisualStyleBackColor = True
        '
        'BNopenfile
        '
        Me.BNopenfile.Location = New System.Drawing.Point(93, 13)
        Me.BNopenfile.Name = "BNopenfile"
        Me.BNopenfile.Size = New System.Drawing.Size(57, 30)
        Me.BNopenfile.TabIndex = 107
        Me.BNopenfile.Text = "开档"
        Me.BNopenfile.UseVisualStyleBackColor = True
        '
        'BNDelAll
        '
        Me.BNDelAll.Location = New System.Drawing.Point(415, 10)
        Me.BNDelAll.Name = "BNDelAll"
        Me.BNDelAll.Size = New System.Drawing.Size(92, 30)
        Me.BNDelAll.TabIndex = 106
        Me.BNDelAll.Text = "删除全部"
        Me.BNDelAll.UseVisualStyleBackColor = True
        '
        'CBcomlist
        '
        Me.CBcomlist.DropDownHeight = 140
        Me.CBcomlist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBcomlist.FormattingEnabled = True
        Me.CBcomlist.IntegralHeight = False
        Me.CBcomlist.Items.AddRange(New Object() {"COM1"})
        Me.CBcomlist.Location = New System.Drawing.Point(14, 16)
        Me.CBcomlist.Name = "CBcomlist"
        Me.CBcomlist.Size = New System.Drawing.Size(59, 20)
        Me.CBcomlist.TabIndex = 105
        Me.CBcomlist.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(14, 827)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(995, 49)
        Me.TextBox2.TabIndex = 104
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToResizeColumns = False
        Me.DGV.AllowUserToResizeRows = False
        Me.DGV.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column0, Me.ColumnTime, Me.ColumnAlias, Me.ColumnSRCID, Me.ColumnDestID, Me.ColumnFlags, Me.ColumnType, Me.ColumnDataSize, Me.ColumnSEG, Me.ColumnSector, Me.ColumnPlayTime})
        Me.DGV.Location = New System.Drawing.Point(13, 235)
        Me.DGV.Margin = New System.Windows.Forms.Padding(4)
        Me.DGV.MultiSelect = False
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RowHeadersVisible = False
        Me.DGV.RowTemplate.Height = 23
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(795, 412)
        Me.DGV.TabIndex = 103
        '
        'Column0
        '
        Me.Column0.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Column0.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column0.FillWeight = 50.76143!
        Me.Column0.Frozen = True
        Me.Column0.HeaderText = "No."
        Me.Column0.MaxInputLength = 4
        Me.Column0.MinimumWidth = 40
        Me.Column0.Name = "Column0"
        Me.Column0.ReadOnly = True
        Me.Column0.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column0.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column0.Width = 40
        '
        'ColumnTime
        '
        Me.ColumnTime.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle15.Format = "N6"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.ColumnTime.DefaultCellStyle = DataGridViewCellStyle15
        Me.ColumnTime.Frozen = True
        Me.ColumnTime.HeaderText = "Time"
        Me.ColumnTime.MinimumWidth = 140
        Me.ColumnTime.Name = "ColumnTime"
        Me.ColumnTime.ReadOnly = True
        Me.ColumnTime.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnTime.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnTime.Width = 140
        '
        'ColumnAlias
        '
        Me.ColumnAlias.Frozen = True
        Me.ColumnAlias.HeaderText = "Chan Alias"
        Me.ColumnAlias.MaxInputLength = 6
        Me.ColumnAlias.MinimumWidth = 180
        Me.ColumnAlias.Name = "ColumnAlias"
        Me.ColumnAlias.ReadOnly = True
        Me.ColumnAlias.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnAlias.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnAlias.Width = 180
        '
        'ColumnSRCID
        '
        Me.ColumnSRCID.Frozen = True
        Me.ColumnSRCID.HeaderText = "SRCID"
        Me.ColumnSRCID.MinimumWidth = 70
        Me.ColumnSRCID.Name = "ColumnSRCID"
        Me.ColumnSRCID.ReadOnly = True
        Me.ColumnSRCID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnSRCID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSRCID.Width = 70
        '
        'ColumnDestID
        '
        Me.ColumnDestID.Frozen = True
        Me.ColumnDestID.HeaderText = "DestID"
        Me.ColumnDestID.MinimumWidth = 70
        Me.ColumnDestID.Name = "ColumnDestID"
        Me.ColumnDestID.ReadOnly = True
        Me.ColumnDestID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnDestID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDestID.Width = 70
        '
        'ColumnFlags
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnFlags.DefaultCellStyle = DataGridViewCellStyle16
        Me.ColumnFlags.Frozen = True
        Me.ColumnFlags.HeaderText = "Flags"
        Me.ColumnFlags.MinimumWidth = 85
        Me.ColumnFlags.Name = "ColumnFlags"
        Me.ColumnFlags.ReadOnly = True
        Me.ColumnFlags.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnFlags.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnFlags.Width = 85
        '
        'ColumnType
        '
        Me.ColumnType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnType.DefaultCellStyle = DataGridViewCellStyle17
        Me.ColumnType.HeaderText = "Type"
        Me.ColumnType.MaxInputLength = 512
        Me.ColumnType.MinimumWidth = 90
        Me.ColumnType.Name = "ColumnType"
        Me.ColumnType.ReadOnly = True
        Me.ColumnType.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnType.Width = 90
        '
        'ColumnDataSize
        '
        Me.ColumnDataSize.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle18.Format = "N6"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.ColumnDataSize.DefaultCellStyle = DataGridViewCellStyle18
        Me.ColumnDataSize.HeaderText = "Data Size"
        Me.ColumnDataSize.MaxInputLength = 18
        Me.ColumnDataSize.MinimumWidth = 100
        Me.ColumnDataSize.Name = "ColumnDataSize"
        Me.ColumnDataSize.ReadOnly = True
        Me.ColumnDataSize.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnDataSize.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnDataSize.Visible = False
        '
        'ColumnSEG
        '
        Me.ColumnSEG.HeaderText = "SEG"
        Me.ColumnSEG.MinimumWidth = 50
        Me.ColumnSEG.Name = "ColumnSEG"
        Me.ColumnSEG.ReadOnly = True
        Me.ColumnSEG.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnSEG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSEG.Visible = False
        Me.ColumnSEG.Width = 50
        '
        'ColumnSector
        '
        Me.ColumnSector.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnSector.DefaultCellStyle = DataGridViewCellStyle19
        Me.ColumnSector.HeaderText = "Sector"
        Me.ColumnSector.MaxInputLength = 4
        Me.ColumnSector.MinimumWidth = 80
        Me.ColumnSector.Name = "ColumnSector"
        Me.ColumnSector.ReadOnly = True
        Me.ColumnSector.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnSector.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSector.Visible = False
        Me.ColumnSector.Width = 80
        '
        'ColumnPlayTime
        '
        Me.ColumnPlayTime.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnPlayTime.HeaderText = "时间(秒)"
        Me.ColumnPlayTime.Name = "ColumnPlayTime"
        Me.ColumnPlayTime.ReadOnly = True
        Me.ColumnPlayTime.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnPlayTime.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ListREC
        '
        Me.ListREC.FormattingEnabled = True
        Me.ListREC.ItemHeight = 12
        Me.ListREC.Location = New System.Drawing.Point(14, 661)
        Me.ListREC.Name = "ListREC"
        Me.ListREC.Size = New System.Drawing.Size(995, 160)
        Me.ListREC.TabIndex = 102
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(252, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 30)
        Me.Button1.TabIndex = 101
        Me.Button1.Text = "导出"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TBVolumn
        '
        Me.TBVolumn.Location = New System.Drawing.Point(573, 10)
        Me.TBVolumn.Maximum = 100
        Me.TBVolumn.Name = "TBVolumn"
        Me.TBVolumn.Size = New System.Drawing.Size(162, 45)
        Me.TBVolumn.TabIndex = 111
        Me.TBVolumn.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBVolumn.Value = 50
        '
        'CBDay
        '
        Me.CBDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBDay.FormattingEnabled = True
        Me.CBDay.Items.AddRange(New Object() {"1"})
        Me.CBDay.Location = New System.Drawing.Point(47, 517)
        Me.CBDay.Name = "CBDay"
        Me.CBDay.Size = New System.Drawing.Size(88, 20)
        Me.CBDay.TabIndex = 119
        Me.CBDay.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.BN分析)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.CBDay)
        Me.Panel1.Controls.Add(Me.CKTX)
        Me.Panel1.Controls.Add(Me.BN查询)
        Me.Panel1.Controls.Add(Me.CKRX)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.CKTrsWAV)
        Me.Panel1.Controls.Add(Me.BNPlay)
        Me.Panel1.Controls.Add(Me.BNPlayStop)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.CKfind)
        Me.Panel1.Controls.Add(Me.CKTrsPCM)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.CKDestID)
        Me.Panel1.Controls.Add(Me.CKSortCH)
        Me.Panel1.Controls.Add(Me.CKsrcID)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.BNListRECClear)
        Me.Panel1.Location = New System.Drawing.Point(815, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(69, 54)
        Me.Panel1.TabIndex = 118
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.UPFileLineN)
        Me.GroupBox1.Controls.Add(Me.BNFileWavPlay)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Location = New System.Drawing.Point(34, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(448, 119)
        Me.GroupBox1.TabIndex = 65
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "File WAV Play"
        Me.GroupBox1.Visible = False
        '
        'UPFileLineN
        '
        Me.UPFileLineN.Location = New System.Drawing.Point(10, 64)
        Me.UPFileLineN.Name = "UPFileLineN"
        Me.UPFileLineN.Size = New System.Drawing.Size(58, 21)
        Me.UPFileLineN.TabIndex = 58
        Me.UPFileLineN.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'BNFileWavPlay
        '
        Me.BNFileWavPlay.Location = New System.Drawing.Point(6, 27)
        Me.BNFileWavPlay.Name = "BNFileWavPlay"
        Me.BNFileWavPlay.Size = New System.Drawing.Size(63, 23)
        Me.BNFileWavPlay.TabIndex = 57
        Me.BNFileWavPlay.Text = "档案"
        Me.BNFileWavPlay.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(286, 72)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(63, 30)
        Me.Button5.TabIndex = 56
        Me.Button5.Text = "下载"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(81, 27)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(339, 39)
        Me.TextBox3.TabIndex = 54
        Me.TextBox3.Text = "decode_1.pcm"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(165, 72)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(63, 30)
        Me.Button3.TabIndex = 50
        Me.Button3.Text = "STOP"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(81, 72)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(63, 30)
        Me.Button2.TabIndex = 49
        Me.Button2.Text = "播放"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BN分析
        '
        Me.BN分析.Location = New System.Drawing.Point(40, 3)
        Me.BN分析.Name = "BN分析"
        Me.BN分析.Size = New System.Drawing.Size(45, 30)
        Me.BN分析.TabIndex = 62
        Me.BN分析.Text = "分析"
        Me.BN分析.UseVisualStyleBackColor = True
        Me.BN分析.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(90, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(45, 30)
        Me.Button9.TabIndex = 61
        Me.Button9.Text = "Data"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Visible = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(141, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(49, 30)
        Me.Button8.TabIndex = 59
        Me.Button8.Text = "LIST"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(40, 181)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(63, 30)
        Me.Button4.TabIndex = 52
        Me.Button4.Text = "下载"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'CKTX
        '
        Me.CKTX.AutoSize = True
        Me.CKTX.Location = New System.Drawing.Point(52, 373)
        Me.CKTX.Name = "CKTX"
        Me.CKTX.Size = New System.Drawing.Size(48, 16)
        Me.CKTX.TabIndex = 115
        Me.CKTX.Text = "发射"
        Me.CKTX.UseVisualStyleBackColor = True
        Me.CKTX.Visible = False
        '
        'BN查询
        '
        Me.BN查询.Location = New System.Drawing.Point(102, 417)
        Me.BN查询.Name = "BN查询"
        Me.BN查询.Size = New System.Drawing.Size(44, 30)
        Me.BN查询.TabIndex = 117
        Me.BN查询.Text = "查询"
        Me.BN查询.UseVisualStyleBackColor = True
        Me.BN查询.Visible = False
        '
        'CKRX
        '
        Me.CKRX.AutoSize = True
        Me.CKRX.Location = New System.Drawing.Point(52, 395)
        Me.CKRX.Name = "CKRX"
        Me.CKRX.Size = New System.Drawing.Size(48, 16)
        Me.CKRX.TabIndex = 116
        Me.CKRX.Text = "接收"
        Me.CKRX.UseVisualStyleBackColor = True
        Me.CKRX.Visible = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(109, 181)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(63, 30)
        Me.Button10.TabIndex = 92
        Me.Button10.Text = "存档"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(503, 65)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(55, 76)
        Me.ListBox1.TabIndex = 55
        Me.ListBox1.Visible = False
        '
        'CKTrsWAV
        '
        Me.CKTrsWAV.AutoSize = True
        Me.CKTrsWAV.Location = New System.Drawing.Point(279, 271)
        Me.CKTrsWAV.Name = "CKTrsWAV"
        Me.CKTrsWAV.Size = New System.Drawing.Size(42, 16)
        Me.CKTrsWAV.TabIndex = 68
        Me.CKTrsWAV.Text = "WAV"
        Me.CKTrsWAV.UseVisualStyleBackColor = True
        Me.CKTrsWAV.Visible = False
        '
        'BNPlay
        '
        Me.BNPlay.Location = New System.Drawing.Point(47, 417)
        Me.BNPlay.Name = "BNPlay"
        Me.BNPlay.Size = New System.Drawing.Size(49, 30)
        Me.BNPlay.TabIndex = 113
        Me.BNPlay.Text = "播放"
        Me.BNPlay.UseVisualStyleBackColor = True
        Me.BNPlay.Visible = False
        '
        'BNPlayStop
        '
        Me.BNPlayStop.Enabled = False
        Me.BNPlayStop.Location = New System.Drawing.Point(47, 453)
        Me.BNPlayStop.Name = "BNPlayStop"
        Me.BNPlayStop.Size = New System.Drawing.Size(44, 30)
        Me.BNPlayStop.TabIndex = 114
        Me.BNPlayStop.Text = "停止"
        Me.BNPlayStop.UseVisualStyleBackColor = True
        Me.BNPlayStop.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(40, 217)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(378, 23)
        Me.TextBox1.TabIndex = 51
        Me.TextBox1.Text = "DCH 3-19000101002014-7.wav"
        Me.TextBox1.Visible = False
        '
        'CKfind
        '
        Me.CKfind.AutoSize = True
        Me.CKfind.Checked = True
        Me.CKfind.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CKfind.Location = New System.Drawing.Point(19, 19)
        Me.CKfind.Name = "CKfind"
        Me.CKfind.Size = New System.Drawing.Size(15, 14)
        Me.CKfind.TabIndex = 66
        Me.CKfind.UseVisualStyleBackColor = True
        Me.CKfind.Visible = False
        '
        'CKTrsPCM
        '
        Me.CKTrsPCM.AutoSize = True
        Me.CKTrsPCM.Checked = True
        Me.CKTrsPCM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CKTrsPCM.Location = New System.Drawing.Point(279, 249)
        Me.CKTrsPCM.Name = "CKTrsPCM"
        Me.CKTrsPCM.Size = New System.Drawing.Size(42, 16)
        Me.CKTrsPCM.TabIndex = 67
        Me.CKTrsPCM.Text = "PCM"
        Me.CKTrsPCM.UseVisualStyleBackColor = True
        Me.CKTrsPCM.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(55, 318)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(45, 30)
        Me.Button6.TabIndex = 57
        Me.Button6.Text = "下载"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'CKDestID
        '
        Me.CKDestID.AutoSize = True
        Me.CKDestID.Location = New System.Drawing.Point(40, 274)
        Me.CKDestID.Name = "CKDestID"
        Me.CKDestID.Size = New System.Drawing.Size(60, 16)
        Me.CKDestID.TabIndex = 76
        Me.CKDestID.Text = "接收ID"
        Me.CKDestID.UseVisualStyleBackColor = True
        Me.CKDestID.Visible = False
        '
        'CKSortCH
        '
        Me.CKSortCH.AutoSize = True
        Me.CKSortCH.Location = New System.Drawing.Point(40, 296)
        Me.CKSortCH.Name = "CKSortCH"
        Me.CKSortCH.Size = New System.Drawing.Size(60, 16)
        Me.CKSortCH.TabIndex = 78
        Me.CKSortCH.Text = "信道号"
        Me.CKSortCH.UseVisualStyleBackColor = True
        Me.CKSortCH.Visible = False
        '
        'CKsrcID
        '
        Me.CKsrcID.AutoSize = True
        Me.CKsrcID.Location = New System.Drawing.Point(40, 252)
        Me.CKsrcID.Name = "CKsrcID"
        Me.CKsrcID.Size = New System.Drawing.Size(60, 16)
        Me.CKsrcID.TabIndex = 74
        Me.CKsrcID.Text = "来源ID"
        Me.CKsrcID.UseVisualStyleBackColor = True
        Me.CKsrcID.Visible = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(199, 249)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(63, 30)
        Me.Button11.TabIndex = 63
        Me.Button11.Text = "Data all"
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Visible = False
        '
        'BNListRECClear
        '
        Me.BNListRECClear.Location = New System.Drawing.Point(115, 252)
        Me.BNListRECClear.Name = "BNListRECClear"
        Me.BNListRECClear.Size = New System.Drawing.Size(63, 24)
        Me.BNListRECClear.TabIndex = 60
        Me.BNListRECClear.Text = "CLEAR"
        Me.BNListRECClear.UseVisualStyleBackColor = True
        Me.BNListRECClear.Visible = False
        '
        'SFD
        '
        '
        'TmrPositionUpdate
        '
        '
        'CKLog
        '
        Me.CKLog.AutoSize = True
        Me.CKLog.Checked = True
        Me.CKLog.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CKLog.Location = New System.Drawing.Point(815, 207)
        Me.CKLog.Name = "CKLog"
        Me.CKLog.Size = New System.Drawing.Size(48, 16)
        Me.CKLog.TabIndex = 120
        Me.CKLog.Text = "日志"
        Me.CKLog.UseVisualStyleBackColor = True
        '
        'BNListClear
        '
        Me.BNListClear.Location = New System.Drawing.Point(815, 619)
        Me.BNListClear.Name = "BNListClear"
        Me.BNListClear.Size = New System.Drawing.Size(62, 28)
        Me.BNListClear.TabIndex = 121
        Me.BNListClear.Text = "清除"
        Me.BNListClear.UseVisualStyleBackColor = True
        Me.BNListClear.Visible = False
        '
        'BNDLcancel
        '
        Me.BNDLcancel.Location = New System.Drawing.Point(838, 293)
        Me.BNDLcancel.Name = "BNDLcancel"
        Me.BNDLcancel.Size = New System.Drawing.Size(64, 30)
        Me.BNDLcancel.TabIndex = 122
        Me.BNDLcancel.Text = "取消"
        Me.BNDLcancel.UseVisualStyleBackColor = True
        Me.BNDLcancel.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(336, 13)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 30)
        Me.Button7.TabIndex = 123
        Me.Button7.Text = "ALL"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(838, 341)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(64, 30)
        Me.Button12.TabIndex = 124
        Me.Button12.Text = "PRINT"
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Visible = False
        '
        'AFREC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1029, 890)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.BNDLcancel)
        Me.Controls.Add(Me.BNListClear)
        Me.Controls.Add(Me.CKLog)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GBPlay)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GBSort)
        Me.Controls.Add(Me.BNSaveFile)
        Me.Controls.Add(Me.BNopenfile)
        Me.Controls.Add(Me.BNDelAll)
        Me.Controls.Add(Me.CBcomlist)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.ListREC)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TBVolumn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AFREC"
        Me.Text = "AFRec"
        Me.GBPlay.ResumeLayout(False)
        Me.GBPlay.PerformLayout()
        CType(Me.TBPG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBSort.ResumeLayout(False)
        Me.GBSort.PerformLayout()
        Me.PanelSort.ResumeLayout(False)
        Me.PanelSort.PerformLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBVolumn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.UPFileLineN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GBPlay As System.Windows.Forms.GroupBox
    Friend WithEvents BNPlaynn As System.Windows.Forms.Button
    Friend WithEvents LBNo As System.Windows.Forms.Label
    Friend WithEvents lblCurrentTime As System.Windows.Forms.Label
    Friend WithEvents BNSortPlaystop As System.Windows.Forms.Button
    Friend WithEvents BNSortPlay As System.Windows.Forms.Button
    Friend WithEvents BNsortStop As System.Windows.Forms.Button
    Friend WithEvents TBPG As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GBSort As System.Windows.Forms.GroupBox
    Friend WithEvents PanelSort As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CBFlags As System.Windows.Forms.ComboBox
    Friend WithEvents LBSortCH As System.Windows.Forms.Label
    Friend WithEvents LBDestID As System.Windows.Forms.Label
    Friend WithEvents LBSRCID As System.Windows.Forms.Label
    Friend WithEvents CB呼叫类型 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CBSortCH As System.Windows.Forms.ComboBox
    Friend WithEvents CBDestID As System.Windows.Forms.ComboBox
    Friend WithEvents CBSRCID As System.Windows.Forms.ComboBox
    Friend WithEvents CBDateStop As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CBDateStart As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CKALL As System.Windows.Forms.CheckBox
    Friend WithEvents BNsortALL As System.Windows.Forms.Button
    Friend WithEvents BNSaveFile As System.Windows.Forms.Button
    Friend WithEvents BNopenfile As System.Windows.Forms.Button
    Friend WithEvents BNDelAll As System.Windows.Forms.Button
    Friend WithEvents CBcomlist As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Column0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAlias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSRCID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDestID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFlags As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDataSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSEG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSector As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPlayTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ListREC As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TBVolumn As System.Windows.Forms.TrackBar
    Friend WithEvents CBDay As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UPFileLineN As System.Windows.Forms.NumericUpDown
    Friend WithEvents BNFileWavPlay As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BN分析 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents CKTX As System.Windows.Forms.CheckBox
    Friend WithEvents BN查询 As System.Windows.Forms.Button
    Friend WithEvents CKRX As System.Windows.Forms.CheckBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents CKTrsWAV As System.Windows.Forms.CheckBox
    Friend WithEvents BNPlay As System.Windows.Forms.Button
    Friend WithEvents BNPlayStop As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CKfind As System.Windows.Forms.CheckBox
    Friend WithEvents CKTrsPCM As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents CKDestID As System.Windows.Forms.CheckBox
    Friend WithEvents CKSortCH As System.Windows.Forms.CheckBox
    Friend WithEvents CKsrcID As System.Windows.Forms.CheckBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents BNListRECClear As System.Windows.Forms.Button
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TmrPositionUpdate As System.Windows.Forms.Timer
    Friend WithEvents CKLog As System.Windows.Forms.CheckBox
    Friend WithEvents BNListClear As System.Windows.Forms.Button
    Friend WithEvents BNDLcancel As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
