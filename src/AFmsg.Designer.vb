<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AFmsg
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PanelMSG3 = New System.Windows.Forms.Panel()
        Me.BNyes = New System.Windows.Forms.Button()
        Me.BNno = New System.Windows.Forms.Button()
        Me.BNcancel = New System.Windows.Forms.Button()
        Me.PanelMSG4 = New System.Windows.Forms.Panel()
        Me.BNyes4 = New System.Windows.Forms.Button()
        Me.PanelMSG3.SuspendLayout()
        Me.PanelMSG4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(25, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 40)
        Me.Label1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(105, 70)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(190, 70)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PanelMSG3
        '
        Me.PanelMSG3.Controls.Add(Me.BNyes)
        Me.PanelMSG3.Controls.Add(Me.BNno)
        Me.PanelMSG3.Controls.Add(Me.BNcancel)
        Me.PanelMSG3.Location = New System.Drawing.Point(10, 68)
        Me.PanelMSG3.Name = "PanelMSG3"
        Me.PanelMSG3.Size = New System.Drawing.Size(284, 35)
        Me.PanelMSG3.TabIndex = 3
        '
        'BNyes
        '
        Me.BNyes.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.BNyes.Location = New System.Drawing.Point(7, 6)
        Me.BNyes.Name = "BNyes"
        Me.BNyes.Size = New System.Drawing.Size(80, 23)
        Me.BNyes.TabIndex = 0
        Me.BNyes.UseVisualStyleBackColor = True
        '
        'BNno
        '
        Me.BNno.DialogResult = System.Windows.Forms.DialogResult.No
        Me.BNno.Location = New System.Drawing.Point(102, 6)
        Me.BNno.Name = "BNno"
        Me.BNno.Size = New System.Drawing.Size(80, 23)
        Me.BNno.TabIndex = 1
        Me.BNno.UseVisualStyleBackColor = True
        '
        'BNcancel
        '
        Me.BNcancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BNcancel.Location = New System.Drawing.Point(197, 6)
        Me.BNcancel.Name = "BNcancel"
        Me.BNcancel.Size = New System.Drawing.Size(80, 23)
        Me.BNcancel.TabIndex = 2
        Me.BNcancel.UseVisualStyleBackColor = True
        '
        'PanelMSG4
        '
        Me.PanelMSG4.Controls.Add(Me.BNyes4)
        Me.PanelMSG4.Location = New System.Drawing.Point(95, 68)
        Me.PanelMSG4.Name = "PanelMSG4"
        Me.PanelMSG4.Size = New System.Drawing.Size(95, 35)
        Me.PanelMSG4.TabIndex = 4
        '
        'BNyes4
        '
        Me.BNyes4.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.BNyes4.Location = New System.Drawing.Point(10, 6)
        Me.BNyes4.Name = "BNyes4"
        Me.BNyes4.Size = New System.Drawing.Size(75, 23)
        Me.BNyes4.TabIndex = 0
        Me.BNyes4.UseVisualStyleBackColor = True
        '
        'AFmsg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 121)
        Me.Controls.Add(Me.PanelMSG4)
        Me.Controls.Add(Me.PanelMSG3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AFmsg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PanelMSG3.ResumeLayout(False)
        Me.PanelMSG4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PanelMSG3 As System.Windows.Forms.Panel
    Friend WithEvents BNyes As System.Windows.Forms.Button
    Friend WithEvents BNno As System.Windows.Forms.Button
    Friend WithEvents BNcancel As System.Windows.Forms.Button
    Friend WithEvents PanelMSG4 As System.Windows.Forms.Panel
    Friend WithEvents BNyes4 As System.Windows.Forms.Button
End Class
