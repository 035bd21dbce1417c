<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFE7加密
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
        Me.CK语音加密 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BNAdd = New System.Windows.Forms.Button()
        Me.BNDel = New System.Windows.Forms.Button()
        Me.BN关闭 = New System.Windows.Forms.Button()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CK语音加密
        '
        Me.CK语音加密.Location = New System.Drawing.Point(12, 12)
        Me.CK语音加密.Name = "CK语音加密"
        Me.CK语音加密.Size = New System.Drawing.Size(400, 22)
        Me.CK语音加密.TabIndex = 0
        Me.CK语音加密.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 42)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 21)
        Me.TextBox1.TabIndex = 1
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        Me.DGV.Location = New System.Drawing.Point(12, 72)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        Me.DGV.Size = New System.Drawing.Size(560, 400)
        Me.DGV.TabIndex = 2
        '
        'Column1
        '
        Me.Column1.Width = 60
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.Width = 130
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.Width = 120
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.Width = 120
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.Width = 120
        Me.Column5.Name = "Column5"
        '
        'BNAdd
        '
        Me.BNAdd.Location = New System.Drawing.Point(590, 72)
        Me.BNAdd.Name = "BNAdd"
        Me.BNAdd.Size = New System.Drawing.Size(110, 28)
        Me.BNAdd.TabIndex = 3
        Me.BNAdd.UseVisualStyleBackColor = True
        '
        'BNDel
        '
        Me.BNDel.Location = New System.Drawing.Point(590, 106)
        Me.BNDel.Name = "BNDel"
        Me.BNDel.Size = New System.Drawing.Size(110, 28)
        Me.BNDel.TabIndex = 4
        Me.BNDel.UseVisualStyleBackColor = True
        '
        'BN关闭
        '
        Me.BN关闭.Location = New System.Drawing.Point(590, 444)
        Me.BN关闭.Name = "BN关闭"
        Me.BN关闭.Size = New System.Drawing.Size(110, 28)
        Me.BN关闭.TabIndex = 5
        Me.BN关闭.UseVisualStyleBackColor = True
        '
        'AFE7加密
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(720, 490)
        Me.Controls.Add(Me.CK语音加密)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.BNAdd)
        Me.Controls.Add(Me.BNDel)
        Me.Controls.Add(Me.BN关闭)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AFE7加密"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CK语音加密 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BNAdd As System.Windows.Forms.Button
    Friend WithEvents BNDel As System.Windows.Forms.Button
    Friend WithEvents BN关闭 As System.Windows.Forms.Button
End Class
