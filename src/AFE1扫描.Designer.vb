<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFE1扫描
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
        Me.GB1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVM = New System.Windows.Forms.DataGridView()
        Me.ColumnMNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnMember = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BNAdd = New System.Windows.Forms.Button()
        Me.BNdel = New System.Windows.Forms.Button()
        Me.BNIns = New System.Windows.Forms.Button()
        Me.BNMove = New System.Windows.Forms.Button()
        Me.GB优先信道 = New System.Windows.Forms.GroupBox()
        Me.LBPriority1 = New System.Windows.Forms.Label()
        Me.LBPCH1 = New System.Windows.Forms.Label()
        Me.BNPriority1 = New System.Windows.Forms.Button()
        Me.LBPriority2 = New System.Windows.Forms.Label()
        Me.LBPCH2 = New System.Windows.Forms.Label()
        Me.BNPriority2 = New System.Windows.Forms.Button()
        Me.LBRevertChannel = New System.Windows.Forms.Label()
        Me.CB回复信道 = New System.Windows.Forms.ComboBox()
        Me.LBDesignatedChannel = New System.Windows.Forms.Label()
        Me.LBHangTime = New System.Windows.Forms.Label()
        Me.LBPrioritySweepTimers = New System.Windows.Forms.Label()
        Me.CKTalkBack = New System.Windows.Forms.CheckBox()
        Me.CKNuisanceDelete = New System.Windows.Forms.CheckBox()
        Me.CKScanLED = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GB1.SuspendLayout()
        Me.GB优先信道.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.TextBox1)
        Me.GB1.Controls.Add(Me.DGV)
        Me.GB1.Controls.Add(Me.DGVM)
        Me.GB1.Controls.Add(Me.BNAdd)
        Me.GB1.Controls.Add(Me.BNdel)
        Me.GB1.Controls.Add(Me.BNIns)
        Me.GB1.Controls.Add(Me.BNMove)
        Me.GB1.Location = New System.Drawing.Point(12, 12)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(700, 490)
        Me.GB1.TabIndex = 0
        Me.GB1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(15, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 21)
        Me.TextBox1.TabIndex = 0
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column3, Me.ColumnU})
        Me.DGV.Location = New System.Drawing.Point(15, 52)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        Me.DGV.Size = New System.Drawing.Size(380, 380)
        Me.DGV.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.Width = 60
        Me.Column1.Name = "Column1"
        '
        'Column3
        '
        Me.Column3.Width = 180
        Me.Column3.Name = "Column3"
        '
        'ColumnU
        '
        Me.ColumnU.Width = 130
        Me.ColumnU.Name = "ColumnU"
        '
        'DGVM
        '
        Me.DGVM.AllowUserToAddRows = False
        Me.DGVM.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnMNo, Me.ColumnMember})
        Me.DGVM.Location = New System.Drawing.Point(405, 52)
        Me.DGVM.Name = "DGVM"
        Me.DGVM.RowHeadersVisible = False
        Me.DGVM.Size = New System.Drawing.Size(280, 380)
        Me.DGVM.TabIndex = 2
        '
        'ColumnMNo
        '
        Me.ColumnMNo.HeaderText = "No."
        Me.ColumnMNo.Width = 60
        Me.ColumnMNo.Name = "ColumnMNo"
        '
        'ColumnMember
        '
        Me.ColumnMember.HeaderText = "Member"
        Me.ColumnMember.Width = 210
        Me.ColumnMember.Name = "ColumnMember"
        '
        'BNAdd
        '
        Me.BNAdd.Location = New System.Drawing.Point(15, 445)
        Me.BNAdd.Name = "BNAdd"
        Me.BNAdd.Size = New System.Drawing.Size(95, 28)
        Me.BNAdd.TabIndex = 3
        Me.BNAdd.UseVisualStyleBackColor = True
        '
        'BNdel
        '
        Me.BNdel.Location = New System.Drawing.Point(120, 445)
        Me.BNdel.Name = "BNdel"
        Me.BNdel.Size = New System.Drawing.Size(95, 28)
        Me.BNdel.TabIndex = 4
        Me.BNdel.UseVisualStyleBackColor = True
        '
        'BNIns
        '
        Me.BNIns.Location = New System.Drawing.Point(225, 445)
        Me.BNIns.Name = "BNIns"
        Me.BNIns.Size = New System.Drawing.Size(95, 28)
        Me.BNIns.TabIndex = 5
        Me.BNIns.Text = "Insert"
        Me.BNIns.UseVisualStyleBackColor = True
        '
        'BNMove
        '
        Me.BNMove.Location = New System.Drawing.Point(330, 445)
        Me.BNMove.Name = "BNMove"
        Me.BNMove.Size = New System.Drawing.Size(95, 28)
        Me.BNMove.TabIndex = 6
        Me.BNMove.Text = "Move"
        Me.BNMove.UseVisualStyleBackColor = True
        '
        'GB优先信道
        '
        Me.GB优先信道.Controls.Add(Me.LBPriority1)
        Me.GB优先信道.Controls.Add(Me.LBPCH1)
        Me.GB优先信道.Controls.Add(Me.BNPriority1)
        Me.GB优先信道.Controls.Add(Me.LBPriority2)
        Me.GB优先信道.Controls.Add(Me.LBPCH2)
        Me.GB优先信道.Controls.Add(Me.BNPriority2)
        Me.GB优先信道.Controls.Add(Me.LBRevertChannel)
        Me.GB优先信道.Controls.Add(Me.CB回复信道)
        Me.GB优先信道.Controls.Add(Me.LBDesignatedChannel)
        Me.GB优先信道.Controls.Add(Me.LBHangTime)
        Me.GB优先信道.Controls.Add(Me.LBPrioritySweepTimers)
        Me.GB优先信道.Controls.Add(Me.CKTalkBack)
        Me.GB优先信道.Controls.Add(Me.CKNuisanceDelete)
        Me.GB优先信道.Controls.Add(Me.CKScanLED)
        Me.GB优先信道.Location = New System.Drawing.Point(724, 12)
        Me.GB优先信道.Name = "GB优先信道"
        Me.GB优先信道.Size = New System.Drawing.Size(395, 330)
        Me.GB优先信道.TabIndex = 1
        Me.GB优先信道.TabStop = False
        '
        'LBPriority1
        '
        Me.LBPriority1.Location = New System.Drawing.Point(15, 30)
        Me.LBPriority1.Name = "LBPriority1"
        Me.LBPriority1.Size = New System.Drawing.Size(110, 20)
        Me.LBPriority1.TabIndex = 0
        '
        'LBPCH1
        '
        Me.LBPCH1.Location = New System.Drawing.Point(130, 30)
        Me.LBPCH1.Name = "LBPCH1"
        Me.LBPCH1.Size = New System.Drawing.Size(150, 20)
        Me.LBPCH1.TabIndex = 1
        '
        'BNPriority1
        '
        Me.BNPriority1.Location = New System.Drawing.Point(285, 25)
        Me.BNPriority1.Name = "BNPriority1"
        Me.BNPriority1.Size = New System.Drawing.Size(95, 28)
        Me.BNPriority1.TabIndex = 2
        Me.BNPriority1.UseVisualStyleBackColor = True
        '
        'LBPriority2
        '
        Me.LBPriority2.Location = New System.Drawing.Point(15, 64)
        Me.LBPriority2.Name = "LBPriority2"
        Me.LBPriority2.Size = New System.Drawing.Size(110, 20)
        Me.LBPriority2.TabIndex = 3
        '
        'LBPCH2
        '
        Me.LBPCH2.Location = New System.Drawing.Point(130, 64)
        Me.LBPCH2.Name = "LBPCH2"
        Me.LBPCH2.Size = New System.Drawing.Size(150, 20)
        Me.LBPCH2.TabIndex = 4
        '
        'BNPriority2
        '
        Me.BNPriority2.Location = New System.Drawing.Point(285, 59)
        Me.BNPriority2.Name = "BNPriority2"
        Me.BNPriority2.Size = New System.Drawing.Size(95, 28)
        Me.BNPriority2.TabIndex = 5
        Me.BNPriority2.UseVisualStyleBackColor = True
        '
        'LBRevertChannel
        '
        Me.LBRevertChannel.Location = New System.Drawing.Point(15, 102)
        Me.LBRevertChannel.Name = "LBRevertChannel"
        Me.LBRevertChannel.Size = New System.Drawing.Size(150, 20)
        Me.LBRevertChannel.TabIndex = 6
        '
        'CB回复信道
        '
        Me.CB回复信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB回复信道.Items.AddRange(New Object() {"0", "1", "2"})
        Me.CB回复信道.Location = New System.Drawing.Point(170, 99)
        Me.CB回复信道.Name = "CB回复信道"
        Me.CB回复信道.Size = New System.Drawing.Size(210, 20)
        Me.CB回复信道.TabIndex = 7
        Me.CB回复信道.FormattingEnabled = True
        '
        'LBDesignatedChannel
        '
        Me.LBDesignatedChannel.Location = New System.Drawing.Point(15, 134)
        Me.LBDesignatedChannel.Name = "LBDesignatedChannel"
        Me.LBDesignatedChannel.Size = New System.Drawing.Size(365, 20)
        Me.LBDesignatedChannel.TabIndex = 8
        '
        'LBHangTime
        '
        Me.LBHangTime.Location = New System.Drawing.Point(15, 164)
        Me.LBHangTime.Name = "LBHangTime"
        Me.LBHangTime.Size = New System.Drawing.Size(365, 20)
        Me.LBHangTime.TabIndex = 9
        '
        'LBPrioritySweepTimers
        '
        Me.LBPrioritySweepTimers.Location = New System.Drawing.Point(15, 194)
        Me.LBPrioritySweepTimers.Name = "LBPrioritySweepTimers"
        Me.LBPrioritySweepTimers.Size = New System.Drawing.Size(365, 20)
        Me.LBPrioritySweepTimers.TabIndex = 10
        '
        'CKTalkBack
        '
        Me.CKTalkBack.Location = New System.Drawing.Point(15, 228)
        Me.CKTalkBack.Name = "CKTalkBack"
        Me.CKTalkBack.Size = New System.Drawing.Size(365, 22)
        Me.CKTalkBack.TabIndex = 11
        Me.CKTalkBack.UseVisualStyleBackColor = True
        '
        'CKNuisanceDelete
        '
        Me.CKNuisanceDelete.Location = New System.Drawing.Point(15, 258)
        Me.CKNuisanceDelete.Name = "CKNuisanceDelete"
        Me.CKNuisanceDelete.Size = New System.Drawing.Size(365, 22)
        Me.CKNuisanceDelete.TabIndex = 12
        Me.CKNuisanceDelete.UseVisualStyleBackColor = True
        '
        'CKScanLED
        '
        Me.CKScanLED.Location = New System.Drawing.Point(15, 288)
        Me.CKScanLED.Name = "CKScanLED"
        Me.CKScanLED.Size = New System.Drawing.Size(365, 22)
        Me.CKScanLED.TabIndex = 13
        Me.CKScanLED.UseVisualStyleBackColor = True
        '
        'AFE1扫描
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1130, 515)
        Me.Controls.Add(Me.GB1)
        Me.Controls.Add(Me.GB优先信道)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AFE1扫描"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        Me.GB优先信道.ResumeLayout(False)
        Me.GB优先信道.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVM As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnMNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnMember As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BNAdd As System.Windows.Forms.Button
    Friend WithEvents BNdel As System.Windows.Forms.Button
    Friend WithEvents BNIns As System.Windows.Forms.Button
    Friend WithEvents BNMove As System.Windows.Forms.Button
    Friend WithEvents GB优先信道 As System.Windows.Forms.GroupBox
    Friend WithEvents LBPriority1 As System.Windows.Forms.Label
    Friend WithEvents LBPCH1 As System.Windows.Forms.Label
    Friend WithEvents BNPriority1 As System.Windows.Forms.Button
    Friend WithEvents LBPriority2 As System.Windows.Forms.Label
    Friend WithEvents LBPCH2 As System.Windows.Forms.Label
    Friend WithEvents BNPriority2 As System.Windows.Forms.Button
    Friend WithEvents LBRevertChannel As System.Windows.Forms.Label
    Friend WithEvents CB回复信道 As System.Windows.Forms.ComboBox
    Friend WithEvents LBDesignatedChannel As System.Windows.Forms.Label
    Friend WithEvents LBHangTime As System.Windows.Forms.Label
    Friend WithEvents LBPrioritySweepTimers As System.Windows.Forms.Label
    Friend WithEvents CKTalkBack As System.Windows.Forms.CheckBox
    Friend WithEvents CKNuisanceDelete As System.Windows.Forms.CheckBox
    Friend WithEvents CKScanLED As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
