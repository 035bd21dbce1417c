<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AF读频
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
        Me.CK读取前保存数据 = New System.Windows.Forms.CheckBox()
        Me.CK结束提示 = New System.Windows.Forms.CheckBox()
        Me.CK结束后离开 = New System.Windows.Forms.CheckBox()
        Me.BNok = New System.Windows.Forms.Button()
        Me.BNcancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CK读取前保存数据
        '
        Me.CK读取前保存数据.Location = New System.Drawing.Point(20, 20)
        Me.CK读取前保存数据.Name = "CK读取前保存数据"
        Me.CK读取前保存数据.Size = New System.Drawing.Size(260, 20)
        Me.CK读取前保存数据.TabIndex = 0
        Me.CK读取前保存数据.UseVisualStyleBackColor = True
        '
        'CK结束提示
        '
        Me.CK结束提示.Location = New System.Drawing.Point(20, 45)
        Me.CK结束提示.Name = "CK结束提示"
        Me.CK结束提示.Size = New System.Drawing.Size(260, 20)
        Me.CK结束提示.TabIndex = 1
        Me.CK结束提示.UseVisualStyleBackColor = True
        '
        'CK结束后离开
        '
        Me.CK结束后离开.Location = New System.Drawing.Point(20, 70)
        Me.CK结束后离开.Name = "CK结束后离开"
        Me.CK结束后离开.Size = New System.Drawing.Size(260, 20)
        Me.CK结束后离开.TabIndex = 2
        Me.CK结束后离开.UseVisualStyleBackColor = True
        '
        'BNok
        '
        Me.BNok.Location = New System.Drawing.Point(50, 105)
        Me.BNok.Name = "BNok"
        Me.BNok.Size = New System.Drawing.Size(85, 25)
        Me.BNok.TabIndex = 3
        Me.BNok.UseVisualStyleBackColor = True
        '
        'BNcancel
        '
        Me.BNcancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BNcancel.Location = New System.Drawing.Point(165, 105)
        Me.BNcancel.Name = "BNcancel"
        Me.BNcancel.Size = New System.Drawing.Size(85, 25)
        Me.BNcancel.TabIndex = 4
        Me.BNcancel.UseVisualStyleBackColor = True
        '
        'AF读频
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BNcancel
        Me.ClientSize = New System.Drawing.Size(300, 145)
        Me.Controls.Add(Me.BNcancel)
        Me.Controls.Add(Me.BNok)
        Me.Controls.Add(Me.CK结束后离开)
        Me.Controls.Add(Me.CK结束提示)
        Me.Controls.Add(Me.CK读取前保存数据)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AF读频"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CK读取前保存数据 As System.Windows.Forms.CheckBox
    Friend WithEvents CK结束提示 As System.Windows.Forms.CheckBox
    Friend WithEvents CK结束后离开 As System.Windows.Forms.CheckBox
    Friend WithEvents BNok As System.Windows.Forms.Button
    Friend WithEvents BNcancel As System.Windows.Forms.Button
End Class
