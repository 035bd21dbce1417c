<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFE5接收组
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
        Me.GB接收组列表 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BNAdd = New System.Windows.Forms.Button()
        Me.BNDel = New System.Windows.Forms.Button()
        Me.CK无成员删除列表 = New System.Windows.Forms.CheckBox()
        Me.GB接收组列表.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GB接收组列表
        '
        Me.GB接收组列表.Controls.Add(Me.TextBox1)
        Me.GB接收组列表.Controls.Add(Me.DGV)
        Me.GB接收组列表.Controls.Add(Me.BNAdd)
        Me.GB接收组列表.Controls.Add(Me.BNDel)
        Me.GB接收组列表.Controls.Add(Me.CK无成员删除列表)
        Me.GB接收组列表.Location = New System.Drawing.Point(12, 12)
        Me.GB接收组列表.Name = "GB接收组列表"
        Me.GB接收组列表.Size = New System.Drawing.Size(610, 476)
        Me.GB接收组列表.TabIndex = 0
        Me.GB接收组列表.TabStop = False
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
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.ColumnM, Me.ColumnU, Me.ColumnID})
        Me.DGV.Location = New System.Drawing.Point(15, 52)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        Me.DGV.Size = New System.Drawing.Size(460, 380)
        Me.DGV.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.Width = 60
        Me.Column1.Name = "Column1"
        '
        'ColumnM
        '
        Me.ColumnM.Width = 140
        Me.ColumnM.Name = "ColumnM"
        '
        'ColumnU
        '
        Me.ColumnU.Width = 140
        Me.ColumnU.Name = "ColumnU"
        '
        'ColumnID
        '
        Me.ColumnID.Width = 110
        Me.ColumnID.Name = "ColumnID"
        '
        'BNAdd
        '
        Me.BNAdd.Location = New System.Drawing.Point(490, 52)
        Me.BNAdd.Name = "BNAdd"
        Me.BNAdd.Size = New System.Drawing.Size(105, 28)
        Me.BNAdd.TabIndex = 2
        Me.BNAdd.UseVisualStyleBackColor = True
        '
        'BNDel
        '
        Me.BNDel.Location = New System.Drawing.Point(490, 86)
        Me.BNDel.Name = "BNDel"
        Me.BNDel.Size = New System.Drawing.Size(105, 28)
        Me.BNDel.TabIndex = 3
        Me.BNDel.UseVisualStyleBackColor = True
        '
        'CK无成员删除列表
        '
        Me.CK无成员删除列表.Location = New System.Drawing.Point(15, 442)
        Me.CK无成员删除列表.Name = "CK无成员删除列表"
        Me.CK无成员删除列表.Size = New System.Drawing.Size(580, 22)
        Me.CK无成员删除列表.TabIndex = 4
        Me.CK无成员删除列表.UseVisualStyleBackColor = True
        '
        'AFE5接收组
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(640, 500)
        Me.Controls.Add(Me.GB接收组列表)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AFE5接收组"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB接收组列表.ResumeLayout(False)
        Me.GB接收组列表.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GB接收组列表 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BNAdd As System.Windows.Forms.Button
    Friend WithEvents BNDel As System.Windows.Forms.Button
    Friend WithEvents CK无成员删除列表 As System.Windows.Forms.CheckBox
End Class
