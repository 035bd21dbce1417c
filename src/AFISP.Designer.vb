<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFISP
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CK结束提示 = New System.Windows.Forms.CheckBox()
        Me.CK结束后离开 = New System.Windows.Forms.CheckBox()
        Me.BN升级 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(20, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(340, 21)
        Me.TextBox1.TabIndex = 0
        '
        'CK结束提示
        '
        Me.CK结束提示.Location = New System.Drawing.Point(20, 55)
        Me.CK结束提示.Name = "CK结束提示"
        Me.CK结束提示.Size = New System.Drawing.Size(340, 20)
        Me.CK结束提示.TabIndex = 1
        Me.CK结束提示.UseVisualStyleBackColor = True
        '
        'CK结束后离开
        '
        Me.CK结束后离开.Location = New System.Drawing.Point(20, 80)
        Me.CK结束后离开.Name = "CK结束后离开"
        Me.CK结束后离开.Size = New System.Drawing.Size(340, 20)
        Me.CK结束后离开.TabIndex = 2
        Me.CK结束后离开.UseVisualStyleBackColor = True
        '
        'BN升级
        '
        Me.BN升级.Location = New System.Drawing.Point(140, 115)
        Me.BN升级.Name = "BN升级"
        Me.BN升级.Size = New System.Drawing.Size(100, 25)
        Me.BN升级.TabIndex = 3
        Me.BN升级.UseVisualStyleBackColor = True
        '
        'AFISP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 155)
        Me.Controls.Add(Me.BN升级)
        Me.Controls.Add(Me.CK结束后离开)
        Me.Controls.Add(Me.CK结束提示)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AFISP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CK结束提示 As System.Windows.Forms.CheckBox
    Friend WithEvents CK结束后离开 As System.Windows.Forms.CheckBox
    Friend WithEvents BN升级 As System.Windows.Forms.Button
End Class
