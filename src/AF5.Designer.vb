<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AF5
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
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BNAdd = New System.Windows.Forms.Button()
        Me.BNDel = New System.Windows.Forms.Button()
        Me.LB报警系统列名 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LB报警类型 = New System.Windows.Forms.Label()
        Me.CB报警类型 = New System.Windows.Forms.ComboBox()
        Me.LB报警跳转信道 = New System.Windows.Forms.Label()
        Me.CB报警跳转信道 = New System.Windows.Forms.ComboBox()
        Me.LB报警模式 = New System.Windows.Forms.Label()
        Me.CB报警模式 = New System.Windows.Forms.ComboBox()
        Me.LB礼貌发射次数 = New System.Windows.Forms.Label()
        Me.LB不礼貌发射次数 = New System.Windows.Forms.Label()
        Me.LB热麦克持续时间 = New System.Windows.Forms.Label()
        Me.LB接收持续时间 = New System.Windows.Forms.Label()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV
        '
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DGV.Location = New System.Drawing.Point(12, 12)
        Me.DGV.Name = "DGV"
        Me.DGV.Size = New System.Drawing.Size(200, 300)
        Me.DGV.TabIndex = 0
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.RowHeadersVisible = False
        '
        'Column1
        '
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 180
        '
        'BNAdd
        '
        Me.BNAdd.Location = New System.Drawing.Point(12, 320)
        Me.BNAdd.Name = "BNAdd"
        Me.BNAdd.Size = New System.Drawing.Size(95, 28)
        Me.BNAdd.TabIndex = 1
        Me.BNAdd.UseVisualStyleBackColor = True
        '
        'BNDel
        '
        Me.BNDel.Location = New System.Drawing.Point(117, 320)
        Me.BNDel.Name = "BNDel"
        Me.BNDel.Size = New System.Drawing.Size(95, 28)
        Me.BNDel.TabIndex = 2
        Me.BNDel.UseVisualStyleBackColor = True
        '
        'LB报警系统列名
        '
        Me.LB报警系统列名.Location = New System.Drawing.Point(235, 15)
        Me.LB报警系统列名.Name = "LB报警系统列名"
        Me.LB报警系统列名.Size = New System.Drawing.Size(170, 20)
        Me.LB报警系统列名.TabIndex = 3
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(410, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(180, 21)
        Me.TextBox1.TabIndex = 4
        '
        'LB报警类型
        '
        Me.LB报警类型.Location = New System.Drawing.Point(235, 45)
        Me.LB报警类型.Name = "LB报警类型"
        Me.LB报警类型.Size = New System.Drawing.Size(170, 20)
        Me.LB报警类型.TabIndex = 5
        '
        'CB报警类型
        '
        Me.CB报警类型.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB报警类型.FormattingEnabled = True
        Me.CB报警类型.Items.AddRange(New Object() {"0", "1", "2", "3", "4"})
        Me.CB报警类型.Location = New System.Drawing.Point(410, 42)
        Me.CB报警类型.Name = "CB报警类型"
        Me.CB报警类型.Size = New System.Drawing.Size(180, 20)
        Me.CB报警类型.TabIndex = 6
        '
        'LB报警跳转信道
        '
        Me.LB报警跳转信道.Location = New System.Drawing.Point(235, 75)
        Me.LB报警跳转信道.Name = "LB报警跳转信道"
        Me.LB报警跳转信道.Size = New System.Drawing.Size(170, 20)
        Me.LB报警跳转信道.TabIndex = 7
        '
        'CB报警跳转信道
        '
        Me.CB报警跳转信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB报警跳转信道.FormattingEnabled = True
        Me.CB报警跳转信道.Items.AddRange(New Object() {"0"})
        Me.CB报警跳转信道.Location = New System.Drawing.Point(410, 72)
        Me.CB报警跳转信道.Name = "CB报警跳转信道"
        Me.CB报警跳转信道.Size = New System.Drawing.Size(180, 20)
        Me.CB报警跳转信道.TabIndex = 8
        '
        'LB报警模式
        '
        Me.LB报警模式.Location = New System.Drawing.Point(235, 105)
        Me.LB报警模式.Name = "LB报警模式"
        Me.LB报警模式.Size = New System.Drawing.Size(170, 20)
        Me.LB报警模式.TabIndex = 9
        '
        'CB报警模式
        '
        Me.CB报警模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB报警模式.FormattingEnabled = True
        Me.CB报警模式.Items.AddRange(New Object() {"0", "1", "2"})
        Me.CB报警模式.Location = New System.Drawing.Point(410, 102)
        Me.CB报警模式.Name = "CB报警模式"
        Me.CB报警模式.Size = New System.Drawing.Size(180, 20)
        Me.CB报警模式.TabIndex = 10
        '
        'LB礼貌发射次数
        '
        Me.LB礼貌发射次数.Location = New System.Drawing.Point(235, 135)
        Me.LB礼貌发射次数.Name = "LB礼貌发射次数"
        Me.LB礼貌发射次数.Size = New System.Drawing.Size(170, 20)
        Me.LB礼貌发射次数.TabIndex = 11
        '
        'LB不礼貌发射次数
        '
        Me.LB不礼貌发射次数.Location = New System.Drawing.Point(235, 165)
        Me.LB不礼貌发射次数.Name = "LB不礼貌发射次数"
        Me.LB不礼貌发射次数.Size = New System.Drawing.Size(170, 20)
        Me.LB不礼貌发射次数.TabIndex = 12
        '
        'LB热麦克持续时间
        '
        Me.LB热麦克持续时间.Location = New System.Drawing.Point(235, 195)
        Me.LB热麦克持续时间.Name = "LB热麦克持续时间"
        Me.LB热麦克持续时间.Size = New System.Drawing.Size(170, 20)
        Me.LB热麦克持续时间.TabIndex = 13
        '
        'LB接收持续时间
        '
        Me.LB接收持续时间.Location = New System.Drawing.Point(235, 225)
        Me.LB接收持续时间.Name = "LB接收持续时间"
        Me.LB接收持续时间.Size = New System.Drawing.Size(170, 20)
        Me.LB接收持续时间.TabIndex = 14
        '
        'AF5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(620, 370)
        Me.Controls.Add(Me.LB接收持续时间)
        Me.Controls.Add(Me.LB热麦克持续时间)
        Me.Controls.Add(Me.LB不礼貌发射次数)
        Me.Controls.Add(Me.LB礼貌发射次数)
        Me.Controls.Add(Me.CB报警模式)
        Me.Controls.Add(Me.LB报警模式)
        Me.Controls.Add(Me.CB报警跳转信道)
        Me.Controls.Add(Me.LB报警跳转信道)
        Me.Controls.Add(Me.CB报警类型)
        Me.Controls.Add(Me.LB报警类型)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LB报警系统列名)
        Me.Controls.Add(Me.BNDel)
        Me.Controls.Add(Me.BNAdd)
        Me.Controls.Add(Me.DGV)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AF5"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BNAdd As System.Windows.Forms.Button
    Friend WithEvents BNDel As System.Windows.Forms.Button
    Friend WithEvents LB报警系统列名 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LB报警类型 As System.Windows.Forms.Label
    Friend WithEvents CB报警类型 As System.Windows.Forms.ComboBox
    Friend WithEvents LB报警跳转信道 As System.Windows.Forms.Label
    Friend WithEvents CB报警跳转信道 As System.Windows.Forms.ComboBox
    Friend WithEvents LB报警模式 As System.Windows.Forms.Label
    Friend WithEvents CB报警模式 As System.Windows.Forms.ComboBox
    Friend WithEvents LB礼貌发射次数 As System.Windows.Forms.Label
    Friend WithEvents LB不礼貌发射次数 As System.Windows.Forms.Label
    Friend WithEvents LB热麦克持续时间 As System.Windows.Forms.Label
    Friend WithEvents LB接收持续时间 As System.Windows.Forms.Label
End Class
