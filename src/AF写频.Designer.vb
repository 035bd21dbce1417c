<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AF写频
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
        Me.CKID自动增1 = New System.Windows.Forms.CheckBox()
        Me.LB本机ID = New System.Windows.Forms.Label()
        Me.CK时钟同步 = New System.Windows.Forms.CheckBox()
        Me.LB密码 = New System.Windows.Forms.Label()
        Me.CK结束提示 = New System.Windows.Forms.CheckBox()
        Me.CK结束后离开 = New System.Windows.Forms.CheckBox()
        Me.BNok = New System.Windows.Forms.Button()
        Me.BNCodedone = New System.Windows.Forms.Button()
        Me.BNcancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CKID自动增1
        '
        Me.CKID自动增1.Location = New System.Drawing.Point(20, 20)
        Me.CKID自动增1.Name = "CKID自动增1"
        Me.CKID自动增1.Size = New System.Drawing.Size(280, 20)
        Me.CKID自动增1.TabIndex = 0
        Me.CKID自动增1.UseVisualStyleBackColor = True
        '
        'LB本机ID
        '
        Me.LB本机ID.Location = New System.Drawing.Point(40, 45)
        Me.LB本机ID.Name = "LB本机ID"
        Me.LB本机ID.Size = New System.Drawing.Size(260, 20)
        Me.LB本机ID.TabIndex = 1
        '
        'CK时钟同步
        '
        Me.CK时钟同步.Location = New System.Drawing.Point(20, 70)
        Me.CK时钟同步.Name = "CK时钟同步"
        Me.CK时钟同步.Size = New System.Drawing.Size(280, 20)
        Me.CK时钟同步.TabIndex = 2
        Me.CK时钟同步.UseVisualStyleBackColor = True
        '
        'LB密码
        '
        Me.LB密码.Location = New System.Drawing.Point(20, 95)
        Me.LB密码.Name = "LB密码"
        Me.LB密码.Size = New System.Drawing.Size(280, 20)
        Me.LB密码.TabIndex = 3
        '
        'CK结束提示
        '
        Me.CK结束提示.Location = New System.Drawing.Point(20, 120)
        Me.CK结束提示.Name = "CK结束提示"
        Me.CK结束提示.Size = New System.Drawing.Size(280, 20)
        Me.CK结束提示.TabIndex = 4
        Me.CK结束提示.UseVisualStyleBackColor = True
        '
        'CK结束后离开
        '
        Me.CK结束后离开.Location = New System.Drawing.Point(20, 145)
        Me.CK结束后离开.Name = "CK结束后离开"
        Me.CK结束后离开.Size = New System.Drawing.Size(280, 20)
        Me.CK结束后离开.TabIndex = 5
        Me.CK结束后离开.UseVisualStyleBackColor = True
        '
        'BNok
        '
        Me.BNok.Location = New System.Drawing.Point(20, 180)
        Me.BNok.Name = "BNok"
        Me.BNok.Size = New System.Drawing.Size(85, 25)
        Me.BNok.TabIndex = 6
        Me.BNok.UseVisualStyleBackColor = True
        '
        'BNCodedone
        '
        Me.BNCodedone.Location = New System.Drawing.Point(118, 180)
        Me.BNCodedone.Name = "BNCodedone"
        Me.BNCodedone.Size = New System.Drawing.Size(85, 25)
        Me.BNCodedone.TabIndex = 7
        Me.BNCodedone.UseVisualStyleBackColor = True
        '
        'BNcancel
        '
        Me.BNcancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BNcancel.Location = New System.Drawing.Point(216, 180)
        Me.BNcancel.Name = "BNcancel"
        Me.BNcancel.Size = New System.Drawing.Size(85, 25)
        Me.BNcancel.TabIndex = 8
        Me.BNcancel.UseVisualStyleBackColor = True
        '
        'AF写频
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BNcancel
        Me.ClientSize = New System.Drawing.Size(320, 220)
        Me.Controls.Add(Me.BNcancel)
        Me.Controls.Add(Me.BNCodedone)
        Me.Controls.Add(Me.BNok)
        Me.Controls.Add(Me.CK结束后离开)
        Me.Controls.Add(Me.CK结束提示)
        Me.Controls.Add(Me.LB密码)
        Me.Controls.Add(Me.CK时钟同步)
        Me.Controls.Add(Me.LB本机ID)
        Me.Controls.Add(Me.CKID自动增1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AF写频"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CKID自动增1 As System.Windows.Forms.CheckBox
    Friend WithEvents LB本机ID As System.Windows.Forms.Label
    Friend WithEvents CK时钟同步 As System.Windows.Forms.CheckBox
    Friend WithEvents LB密码 As System.Windows.Forms.Label
    Friend WithEvents CK结束提示 As System.Windows.Forms.CheckBox
    Friend WithEvents CK结束后离开 As System.Windows.Forms.CheckBox
    Friend WithEvents BNok As System.Windows.Forms.Button
    Friend WithEvents BNCodedone As System.Windows.Forms.Button
    Friend WithEvents BNcancel As System.Windows.Forms.Button
End Class
