<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AF1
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
        Me.GB1 = New System.Windows.Forms.GroupBox()
        Me.LB序列号 = New System.Windows.Forms.Label()
        Me.LB机型名称 = New System.Windows.Forms.Label()
        Me.TTMcuMode = New System.Windows.Forms.TextBox()
        Me.LB频率范围 = New System.Windows.Forms.Label()
        Me.LB固件 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LB最后编程日期 = New System.Windows.Forms.Label()
        Me.LBCPS软件版本 = New System.Windows.Forms.Label()
        Me.LB对讲机类型 = New System.Windows.Forms.Label()
        Me.LB数据文件名 = New System.Windows.Forms.Label()
        Me.LB硬件 = New System.Windows.Forms.Label()
        Me.GB1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.LB序列号)
        Me.GB1.Controls.Add(Me.LB机型名称)
        Me.GB1.Controls.Add(Me.TTMcuMode)
        Me.GB1.Controls.Add(Me.LB频率范围)
        Me.GB1.Controls.Add(Me.LB固件)
        Me.GB1.Controls.Add(Me.Label2)
        Me.GB1.Controls.Add(Me.LB最后编程日期)
        Me.GB1.Controls.Add(Me.LBCPS软件版本)
        Me.GB1.Controls.Add(Me.LB对讲机类型)
        Me.GB1.Controls.Add(Me.LB数据文件名)
        Me.GB1.Controls.Add(Me.LB硬件)
        Me.GB1.Location = New System.Drawing.Point(12, 12)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(480, 340)
        Me.GB1.TabIndex = 0
        Me.GB1.TabStop = False
        '
        'LB序列号
        '
        Me.LB序列号.Location = New System.Drawing.Point(20, 30)
        Me.LB序列号.Name = "LB序列号"
        Me.LB序列号.Size = New System.Drawing.Size(180, 20)
        Me.LB序列号.TabIndex = 0
        '
        'LB机型名称
        '
        Me.LB机型名称.Location = New System.Drawing.Point(20, 60)
        Me.LB机型名称.Name = "LB机型名称"
        Me.LB机型名称.Size = New System.Drawing.Size(180, 20)
        Me.LB机型名称.TabIndex = 1
        '
        'TTMcuMode
        '
        Me.TTMcuMode.Location = New System.Drawing.Point(210, 57)
        Me.TTMcuMode.Name = "TTMcuMode"
        Me.TTMcuMode.ReadOnly = True
        Me.TTMcuMode.Size = New System.Drawing.Size(250, 21)
        Me.TTMcuMode.TabIndex = 2
        '
        'LB频率范围
        '
        Me.LB频率范围.Location = New System.Drawing.Point(20, 90)
        Me.LB频率范围.Name = "LB频率范围"
        Me.LB频率范围.Size = New System.Drawing.Size(180, 20)
        Me.LB频率范围.TabIndex = 3
        '
        'LB固件
        '
        Me.LB固件.Location = New System.Drawing.Point(20, 120)
        Me.LB固件.Name = "LB固件"
        Me.LB固件.Size = New System.Drawing.Size(180, 20)
        Me.LB固件.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 20)
        Me.Label2.TabIndex = 5
        '
        'LB最后编程日期
        '
        Me.LB最后编程日期.Location = New System.Drawing.Point(20, 180)
        Me.LB最后编程日期.Name = "LB最后编程日期"
        Me.LB最后编程日期.Size = New System.Drawing.Size(180, 20)
        Me.LB最后编程日期.TabIndex = 6
        '
        'LBCPS软件版本
        '
        Me.LBCPS软件版本.Location = New System.Drawing.Point(20, 210)
        Me.LBCPS软件版本.Name = "LBCPS软件版本"
        Me.LBCPS软件版本.Size = New System.Drawing.Size(180, 20)
        Me.LBCPS软件版本.TabIndex = 7
        '
        'LB对讲机类型
        '
        Me.LB对讲机类型.Location = New System.Drawing.Point(20, 240)
        Me.LB对讲机类型.Name = "LB对讲机类型"
        Me.LB对讲机类型.Size = New System.Drawing.Size(180, 20)
        Me.LB对讲机类型.TabIndex = 8
        '
        'LB数据文件名
        '
        Me.LB数据文件名.Location = New System.Drawing.Point(20, 270)
        Me.LB数据文件名.Name = "LB数据文件名"
        Me.LB数据文件名.Size = New System.Drawing.Size(180, 20)
        Me.LB数据文件名.TabIndex = 9
        '
        'LB硬件
        '
        Me.LB硬件.Location = New System.Drawing.Point(20, 300)
        Me.LB硬件.Name = "LB硬件"
        Me.LB硬件.Size = New System.Drawing.Size(180, 20)
        Me.LB硬件.TabIndex = 10
        '
        'AF1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(520, 380)
        Me.Controls.Add(Me.GB1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AF1"
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Friend WithEvents LB序列号 As System.Windows.Forms.Label
    Friend WithEvents LB机型名称 As System.Windows.Forms.Label
    Friend WithEvents TTMcuMode As System.Windows.Forms.TextBox
    Friend WithEvents LB频率范围 As System.Windows.Forms.Label
    Friend WithEvents LB固件 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LB最后编程日期 As System.Windows.Forms.Label
    Friend WithEvents LBCPS软件版本 As System.Windows.Forms.Label
    Friend WithEvents LB对讲机类型 As System.Windows.Forms.Label
    Friend WithEvents LB数据文件名 As System.Windows.Forms.Label
    Friend WithEvents LB硬件 As System.Windows.Forms.Label
End Class
