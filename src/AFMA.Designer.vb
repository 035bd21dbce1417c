<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFMA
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
        Me.LB密码 = New System.Windows.Forms.Label()
        Me.BNok = New System.Windows.Forms.Button()
        Me.BNcancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LB密码
        '
        Me.LB密码.Location = New System.Drawing.Point(12, 15)
        Me.LB密码.Name = "LB密码"
        Me.LB密码.Size = New System.Drawing.Size(270, 20)
        Me.LB密码.TabIndex = 0
        '
        'BNok
        '
        Me.BNok.Location = New System.Drawing.Point(100, 60)
        Me.BNok.Name = "BNok"
        Me.BNok.Size = New System.Drawing.Size(85, 28)
        Me.BNok.TabIndex = 1
        Me.BNok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BNok.UseVisualStyleBackColor = True
        '
        'BNcancel
        '
        Me.BNcancel.Location = New System.Drawing.Point(195, 60)
        Me.BNcancel.Name = "BNcancel"
        Me.BNcancel.Size = New System.Drawing.Size(85, 28)
        Me.BNcancel.TabIndex = 2
        Me.BNcancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BNcancel.UseVisualStyleBackColor = True
        '
        'AFMA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 100)
        Me.Controls.Add(Me.BNcancel)
        Me.Controls.Add(Me.BNok)
        Me.Controls.Add(Me.LB密码)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "AFMA"
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LB密码 As System.Windows.Forms.Label
    Friend WithEvents BNok As System.Windows.Forms.Button
    Friend WithEvents BNcancel As System.Windows.Forms.Button
End Class
