<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFAbout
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
        Me.LBmodel = New System.Windows.Forms.Label()
        Me.LB版本 = New System.Windows.Forms.Label()
        Me.BNok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LBmodel
        '
        Me.LBmodel.Location = New System.Drawing.Point(20, 20)
        Me.LBmodel.Name = "LBmodel"
        Me.LBmodel.Size = New System.Drawing.Size(300, 20)
        Me.LBmodel.TabIndex = 0
        '
        'LB版本
        '
        Me.LB版本.Location = New System.Drawing.Point(20, 50)
        Me.LB版本.Name = "LB版本"
        Me.LB版本.Size = New System.Drawing.Size(300, 20)
        Me.LB版本.TabIndex = 1
        '
        'BNok
        '
        Me.BNok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BNok.Location = New System.Drawing.Point(132, 85)
        Me.BNok.Name = "BNok"
        Me.BNok.Size = New System.Drawing.Size(75, 25)
        Me.BNok.TabIndex = 2
        Me.BNok.Text = "OK"
        Me.BNok.UseVisualStyleBackColor = True
        '
        'AFAbout
        '
        Me.AcceptButton = Me.BNok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BNok
        Me.ClientSize = New System.Drawing.Size(340, 125)
        Me.Controls.Add(Me.BNok)
        Me.Controls.Add(Me.LB版本)
        Me.Controls.Add(Me.LBmodel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AFAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LBmodel As System.Windows.Forms.Label
    Friend WithEvents LB版本 As System.Windows.Forms.Label
    Friend WithEvents BNok As System.Windows.Forms.Button
End Class
