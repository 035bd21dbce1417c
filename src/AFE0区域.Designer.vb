<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFE0区域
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BNAdd = New System.Windows.Forms.Button()
        Me.BNdel = New System.Windows.Forms.Button()
        Me.BNIns = New System.Windows.Forms.Button()
        Me.BNMove = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 21)
        Me.TextBox1.TabIndex = 0
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column3, Me.ColumnU})
        Me.DGV.Location = New System.Drawing.Point(12, 42)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        Me.DGV.Size = New System.Drawing.Size(440, 400)
        Me.DGV.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.Width = 60
        Me.Column1.Name = "Column1"
        '
        'Column3
        '
        Me.Column3.Width = 200
        Me.Column3.Name = "Column3"
        '
        'ColumnU
        '
        Me.ColumnU.Width = 160
        Me.ColumnU.Name = "ColumnU"
        '
        'BNAdd
        '
        Me.BNAdd.Location = New System.Drawing.Point(470, 42)
        Me.BNAdd.Name = "BNAdd"
        Me.BNAdd.Size = New System.Drawing.Size(110, 28)
        Me.BNAdd.TabIndex = 2
        Me.BNAdd.UseVisualStyleBackColor = True
        '
        'BNdel
        '
        Me.BNdel.Location = New System.Drawing.Point(470, 76)
        Me.BNdel.Name = "BNdel"
        Me.BNdel.Size = New System.Drawing.Size(110, 28)
        Me.BNdel.TabIndex = 3
        Me.BNdel.UseVisualStyleBackColor = True
        '
        'BNIns
        '
        Me.BNIns.Location = New System.Drawing.Point(470, 110)
        Me.BNIns.Name = "BNIns"
        Me.BNIns.Size = New System.Drawing.Size(110, 28)
        Me.BNIns.TabIndex = 4
        Me.BNIns.Text = "Insert"
        Me.BNIns.UseVisualStyleBackColor = True
        '
        'BNMove
        '
        Me.BNMove.Location = New System.Drawing.Point(470, 144)
        Me.BNMove.Name = "BNMove"
        Me.BNMove.Size = New System.Drawing.Size(110, 28)
        Me.BNMove.TabIndex = 5
        Me.BNMove.Text = "Move"
        Me.BNMove.UseVisualStyleBackColor = True
        '
        'AFE0区域
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(600, 460)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.BNAdd)
        Me.Controls.Add(Me.BNdel)
        Me.Controls.Add(Me.BNIns)
        Me.Controls.Add(Me.BNMove)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AFE0区域"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BNAdd As System.Windows.Forms.Button
    Friend WithEvents BNdel As System.Windows.Forms.Button
    Friend WithEvents BNIns As System.Windows.Forms.Button
    Friend WithEvents BNMove As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
