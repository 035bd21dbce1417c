<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFRECpg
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PG = New System.Windows.Forms.ProgressBar()
        Me.LBL = New System.Windows.Forms.Label()
        Me.PGL = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 20)
        Me.Label1.TabIndex = 0
        '
        'PG
        '
        Me.PG.Location = New System.Drawing.Point(12, 32)
        Me.PG.Name = "PG"
        Me.PG.Size = New System.Drawing.Size(360, 20)
        Me.PG.TabIndex = 1
        '
        'LBL
        '
        Me.LBL.Location = New System.Drawing.Point(12, 60)
        Me.LBL.Name = "LBL"
        Me.LBL.Size = New System.Drawing.Size(360, 20)
        Me.LBL.TabIndex = 2
        '
        'PGL
        '
        Me.PGL.Location = New System.Drawing.Point(12, 83)
        Me.PGL.Name = "PGL"
        Me.PGL.Size = New System.Drawing.Size(360, 20)
        Me.PGL.TabIndex = 3
        '
        'AFRECpg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 115)
        Me.Controls.Add(Me.PGL)
        Me.Controls.Add(Me.LBL)
        Me.Controls.Add(Me.PG)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AFRECpg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PG As System.Windows.Forms.ProgressBar
    Friend WithEvents LBL As System.Windows.Forms.Label
    Friend WithEvents PGL As System.Windows.Forms.ProgressBar
End Class
