<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AF3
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
        Me.LB长按时间 = New System.Windows.Forms.Label()
        Me.CB长按时间 = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UGbox1 = New System.Windows.Forms.GroupBox()
        Me.LBSK1 = New System.Windows.Forms.Label()
        Me.LB短按SK1 = New System.Windows.Forms.Label()
        Me.CB短按SK1 = New System.Windows.Forms.ComboBox()
        Me.LB长按SK1 = New System.Windows.Forms.Label()
        Me.CB长按SK1 = New System.Windows.Forms.ComboBox()
        Me.UGbox2 = New System.Windows.Forms.GroupBox()
        Me.LBSK2 = New System.Windows.Forms.Label()
        Me.LB短按SK2 = New System.Windows.Forms.Label()
        Me.CB短按SK2 = New System.Windows.Forms.ComboBox()
        Me.LB长按SK2 = New System.Windows.Forms.Label()
        Me.CB长按SK2 = New System.Windows.Forms.ComboBox()
        Me.UGBTK = New System.Windows.Forms.GroupBox()
        Me.LB短按TK = New System.Windows.Forms.Label()
        Me.CBTKS = New System.Windows.Forms.ComboBox()
        Me.LB长按TK = New System.Windows.Forms.Label()
        Me.CBTKL = New System.Windows.Forms.ComboBox()
        Me.UGbox3 = New System.Windows.Forms.GroupBox()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Column序号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column模式 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column呼叫 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column呼叫类型 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column短信 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LT模式 = New System.Windows.Forms.ListBox()
        Me.LT呼叫类型 = New System.Windows.Forms.ListBox()
        Me.LT呼叫类型1 = New System.Windows.Forms.ListBox()
        Me.LT呼叫 = New System.Windows.Forms.ListBox()
        Me.LT短信 = New System.Windows.Forms.ListBox()
        Me.Panel1.SuspendLayout()
        Me.UGbox1.SuspendLayout()
        Me.UGbox2.SuspendLayout()
        Me.UGBTK.SuspendLayout()
        Me.UGbox3.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LB长按时间
        '
        Me.LB长按时间.Location = New System.Drawing.Point(15, 15)
        Me.LB长按时间.Name = "LB长按时间"
        Me.LB长按时间.Size = New System.Drawing.Size(150, 20)
        Me.LB长按时间.TabIndex = 0
        '
        'CB长按时间
        '
        Me.CB长按时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB长按时间.FormattingEnabled = True
        Me.CB长按时间.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.CB长按时间.Location = New System.Drawing.Point(170, 12)
        Me.CB长按时间.Name = "CB长按时间"
        Me.CB长按时间.Size = New System.Drawing.Size(120, 20)
        Me.CB长按时间.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UGbox1)
        Me.Panel1.Controls.Add(Me.UGbox2)
        Me.Panel1.Controls.Add(Me.UGBTK)
        Me.Panel1.Controls.Add(Me.UGbox3)
        Me.Panel1.Location = New System.Drawing.Point(12, 42)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(725, 550)
        Me.Panel1.TabIndex = 2
        Me.Panel1.AutoScroll = True
        '
        'UGbox1
        '
        Me.UGbox1.Controls.Add(Me.LBSK1)
        Me.UGbox1.Controls.Add(Me.LB短按SK1)
        Me.UGbox1.Controls.Add(Me.CB短按SK1)
        Me.UGbox1.Controls.Add(Me.LB长按SK1)
        Me.UGbox1.Controls.Add(Me.CB长按SK1)
        Me.UGbox1.Location = New System.Drawing.Point(3, 3)
        Me.UGbox1.Name = "UGbox1"
        Me.UGbox1.Size = New System.Drawing.Size(700, 58)
        Me.UGbox1.TabIndex = 0
        Me.UGbox1.TabStop = False
        '
        'LBSK1
        '
        Me.LBSK1.Location = New System.Drawing.Point(15, 25)
        Me.LBSK1.Name = "LBSK1"
        Me.LBSK1.Size = New System.Drawing.Size(100, 20)
        Me.LBSK1.TabIndex = 0
        '
        'LB短按SK1
        '
        Me.LB短按SK1.Location = New System.Drawing.Point(125, 25)
        Me.LB短按SK1.Name = "LB短按SK1"
        Me.LB短按SK1.Size = New System.Drawing.Size(90, 20)
        Me.LB短按SK1.TabIndex = 1
        '
        'CB短按SK1
        '
        Me.CB短按SK1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB短按SK1.FormattingEnabled = True
        Me.CB短按SK1.Location = New System.Drawing.Point(220, 22)
        Me.CB短按SK1.Name = "CB短按SK1"
        Me.CB短按SK1.Size = New System.Drawing.Size(160, 20)
        Me.CB短按SK1.TabIndex = 2
        '
        'LB长按SK1
        '
        Me.LB长按SK1.Location = New System.Drawing.Point(395, 25)
        Me.LB长按SK1.Name = "LB长按SK1"
        Me.LB长按SK1.Size = New System.Drawing.Size(90, 20)
        Me.LB长按SK1.TabIndex = 3
        '
        'CB长按SK1
        '
        Me.CB长按SK1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB长按SK1.FormattingEnabled = True
        Me.CB长按SK1.Location = New System.Drawing.Point(490, 22)
        Me.CB长按SK1.Name = "CB长按SK1"
        Me.CB长按SK1.Size = New System.Drawing.Size(160, 20)
        Me.CB长按SK1.TabIndex = 4
        '
        'UGbox2
        '
        Me.UGbox2.Controls.Add(Me.LBSK2)
        Me.UGbox2.Controls.Add(Me.LB短按SK2)
        Me.UGbox2.Controls.Add(Me.CB短按SK2)
        Me.UGbox2.Controls.Add(Me.LB长按SK2)
        Me.UGbox2.Controls.Add(Me.CB长按SK2)
        Me.UGbox2.Location = New System.Drawing.Point(3, 67)
        Me.UGbox2.Name = "UGbox2"
        Me.UGbox2.Size = New System.Drawing.Size(700, 58)
        Me.UGbox2.TabIndex = 1
        Me.UGbox2.TabStop = False
        '
        'LBSK2
        '
        Me.LBSK2.Location = New System.Drawing.Point(15, 25)
        Me.LBSK2.Name = "LBSK2"
        Me.LBSK2.Size = New System.Drawing.Size(100, 20)
        Me.LBSK2.TabIndex = 0
        '
        'LB短按SK2
        '
        Me.LB短按SK2.Location = New System.Drawing.Point(125, 25)
        Me.LB短按SK2.Name = "LB短按SK2"
        Me.LB短按SK2.Size = New System.Drawing.Size(90, 20)
        Me.LB短按SK2.TabIndex = 1
        '
        'CB短按SK2
        '
        Me.CB短按SK2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB短按SK2.FormattingEnabled = True
        Me.CB短按SK2.Location = New System.Drawing.Point(220, 22)
        Me.CB短按SK2.Name = "CB短按SK2"
        Me.CB短按SK2.Size = New System.Drawing.Size(160, 20)
        Me.CB短按SK2.TabIndex = 2
        '
        'LB长按SK2
        '
        Me.LB长按SK2.Location = New System.Drawing.Point(395, 25)
        Me.LB长按SK2.Name = "LB长按SK2"
        Me.LB长按SK2.Size = New System.Drawing.Size(90, 20)
        Me.LB长按SK2.TabIndex = 3
        '
        'CB长按SK2
        '
        Me.CB长按SK2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB长按SK2.FormattingEnabled = True
        Me.CB长按SK2.Location = New System.Drawing.Point(490, 22)
        Me.CB长按SK2.Name = "CB长按SK2"
        Me.CB长按SK2.Size = New System.Drawing.Size(160, 20)
        Me.CB长按SK2.TabIndex = 4
        '
        'UGBTK
        '
        Me.UGBTK.Controls.Add(Me.LB短按TK)
        Me.UGBTK.Controls.Add(Me.CBTKS)
        Me.UGBTK.Controls.Add(Me.LB长按TK)
        Me.UGBTK.Controls.Add(Me.CBTKL)
        Me.UGBTK.Location = New System.Drawing.Point(3, 131)
        Me.UGBTK.Name = "UGBTK"
        Me.UGBTK.Size = New System.Drawing.Size(700, 58)
        Me.UGBTK.TabIndex = 2
        Me.UGBTK.TabStop = False
        '
        'LB短按TK
        '
        Me.LB短按TK.Location = New System.Drawing.Point(125, 25)
        Me.LB短按TK.Name = "LB短按TK"
        Me.LB短按TK.Size = New System.Drawing.Size(90, 20)
        Me.LB短按TK.TabIndex = 1
        '
        'CBTKS
        '
        Me.CBTKS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBTKS.FormattingEnabled = True
        Me.CBTKS.Location = New System.Drawing.Point(220, 22)
        Me.CBTKS.Name = "CBTKS"
        Me.CBTKS.Size = New System.Drawing.Size(160, 20)
        Me.CBTKS.TabIndex = 2
        '
        'LB长按TK
        '
        Me.LB长按TK.Location = New System.Drawing.Point(395, 25)
        Me.LB长按TK.Name = "LB长按TK"
        Me.LB长按TK.Size = New System.Drawing.Size(90, 20)
        Me.LB长按TK.TabIndex = 3
        '
        'CBTKL
        '
        Me.CBTKL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBTKL.FormattingEnabled = True
        Me.CBTKL.Location = New System.Drawing.Point(490, 22)
        Me.CBTKL.Name = "CBTKL"
        Me.CBTKL.Size = New System.Drawing.Size(160, 20)
        Me.CBTKL.TabIndex = 4
        '
        'UGbox3
        '
        Me.UGbox3.Controls.Add(Me.DGV)
        Me.UGbox3.Controls.Add(Me.LT模式)
        Me.UGbox3.Controls.Add(Me.LT呼叫类型)
        Me.UGbox3.Controls.Add(Me.LT呼叫类型1)
        Me.UGbox3.Controls.Add(Me.LT呼叫)
        Me.UGbox3.Controls.Add(Me.LT短信)
        Me.UGbox3.Location = New System.Drawing.Point(3, 195)
        Me.UGbox3.Name = "UGbox3"
        Me.UGbox3.Size = New System.Drawing.Size(700, 330)
        Me.UGbox3.TabIndex = 3
        Me.UGbox3.TabStop = False
        '
        'DGV
        '
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column序号, Me.Column模式, Me.Column呼叫, Me.Column呼叫类型, Me.Column短信})
        Me.DGV.Location = New System.Drawing.Point(15, 22)
        Me.DGV.Name = "DGV"
        Me.DGV.Size = New System.Drawing.Size(670, 180)
        Me.DGV.TabIndex = 0
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.RowHeadersVisible = False
        '
        'Column序号
        '
        Me.Column序号.Name = "Column序号"
        Me.Column序号.Width = 50
        '
        'Column模式
        '
        Me.Column模式.Name = "Column模式"
        Me.Column模式.Width = 100
        '
        'Column呼叫
        '
        Me.Column呼叫.Name = "Column呼叫"
        Me.Column呼叫.Width = 180
        '
        'Column呼叫类型
        '
        Me.Column呼叫类型.Name = "Column呼叫类型"
        Me.Column呼叫类型.Width = 150
        '
        'Column短信
        '
        Me.Column短信.Name = "Column短信"
        Me.Column短信.Width = 180
        '
        'LT模式
        '
        Me.LT模式.FormattingEnabled = True
        Me.LT模式.Items.AddRange(New Object() {"0", "1"})
        Me.LT模式.Location = New System.Drawing.Point(15, 212)
        Me.LT模式.Name = "LT模式"
        Me.LT模式.Size = New System.Drawing.Size(90, 100)
        Me.LT模式.TabIndex = 1
        '
        'LT呼叫类型
        '
        Me.LT呼叫类型.FormattingEnabled = True
        Me.LT呼叫类型.Items.AddRange(New Object() {"0", "1"})
        Me.LT呼叫类型.Location = New System.Drawing.Point(115, 212)
        Me.LT呼叫类型.Name = "LT呼叫类型"
        Me.LT呼叫类型.Size = New System.Drawing.Size(90, 100)
        Me.LT呼叫类型.TabIndex = 2
        '
        'LT呼叫类型1
        '
        Me.LT呼叫类型1.FormattingEnabled = True
        Me.LT呼叫类型1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.LT呼叫类型1.Location = New System.Drawing.Point(215, 212)
        Me.LT呼叫类型1.Name = "LT呼叫类型1"
        Me.LT呼叫类型1.Size = New System.Drawing.Size(120, 100)
        Me.LT呼叫类型1.TabIndex = 3
        '
        'LT呼叫
        '
        Me.LT呼叫.FormattingEnabled = True
        Me.LT呼叫.Location = New System.Drawing.Point(345, 212)
        Me.LT呼叫.Name = "LT呼叫"
        Me.LT呼叫.Size = New System.Drawing.Size(165, 100)
        Me.LT呼叫.TabIndex = 4
        '
        'LT短信
        '
        Me.LT短信.FormattingEnabled = True
        Me.LT短信.Location = New System.Drawing.Point(520, 212)
        Me.LT短信.Name = "LT短信"
        Me.LT短信.Size = New System.Drawing.Size(165, 100)
        Me.LT短信.TabIndex = 5
        '
        'AF3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(750, 605)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CB长按时间)
        Me.Controls.Add(Me.LB长按时间)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AF3"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.UGbox1.ResumeLayout(False)
        Me.UGbox1.PerformLayout()
        Me.UGbox2.ResumeLayout(False)
        Me.UGbox2.PerformLayout()
        Me.UGBTK.ResumeLayout(False)
        Me.UGBTK.PerformLayout()
        Me.UGbox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LB长按时间 As System.Windows.Forms.Label
    Friend WithEvents CB长按时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UGbox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LBSK1 As System.Windows.Forms.Label
    Friend WithEvents LB短按SK1 As System.Windows.Forms.Label
    Friend WithEvents CB短按SK1 As System.Windows.Forms.ComboBox
    Friend WithEvents LB长按SK1 As System.Windows.Forms.Label
    Friend WithEvents CB长按SK1 As System.Windows.Forms.ComboBox
    Friend WithEvents UGbox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LBSK2 As System.Windows.Forms.Label
    Friend WithEvents LB短按SK2 As System.Windows.Forms.Label
    Friend WithEvents CB短按SK2 As System.Windows.Forms.ComboBox
    Friend WithEvents LB长按SK2 As System.Windows.Forms.Label
    Friend WithEvents CB长按SK2 As System.Windows.Forms.ComboBox
    Friend WithEvents UGBTK As System.Windows.Forms.GroupBox
    Friend WithEvents LB短按TK As System.Windows.Forms.Label
    Friend WithEvents CBTKS As System.Windows.Forms.ComboBox
    Friend WithEvents LB长按TK As System.Windows.Forms.Label
    Friend WithEvents CBTKL As System.Windows.Forms.ComboBox
    Friend WithEvents UGbox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Column序号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column模式 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column呼叫 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column呼叫类型 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column短信 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LT模式 As System.Windows.Forms.ListBox
    Friend WithEvents LT呼叫类型 As System.Windows.Forms.ListBox
    Friend WithEvents LT呼叫类型1 As System.Windows.Forms.ListBox
    Friend WithEvents LT呼叫 As System.Windows.Forms.ListBox
    Friend WithEvents LT短信 As System.Windows.Forms.ListBox
End Class
