<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PnlVise1 = New TestTools.PnlVise
        Me.PnlFoot1 = New TestTools.PnlFoot
        Me.SuspendLayout()
        '
        'PnlVise1
        '
        Me.PnlVise1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlVise1.Location = New System.Drawing.Point(0, 0)
        Me.PnlVise1.Name = "PnlVise1"
        Me.PnlVise1.Size = New System.Drawing.Size(742, 246)
        Me.PnlVise1.TabIndex = 0
        '
        'PnlFoot1
        '
        Me.PnlFoot1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlFoot1.Location = New System.Drawing.Point(0, 246)
        Me.PnlFoot1.Name = "PnlFoot1"
        Me.PnlFoot1.Size = New System.Drawing.Size(742, 36)
        Me.PnlFoot1.TabIndex = 1
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 282)
        Me.Controls.Add(Me.PnlVise1)
        Me.Controls.Add(Me.PnlFoot1)
        Me.Name = "FrmMain"
        Me.Text = "TestTools"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlVise1 As TestTools.PnlVise
    Friend WithEvents PnlFoot1 As TestTools.PnlFoot

End Class
