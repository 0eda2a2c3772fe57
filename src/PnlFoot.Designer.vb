<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PnlFoot
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Me.PnlState = New System.Windows.Forms.Panel
        Me.LabVersion = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LabState = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlState
        '
        Me.PnlState.BackColor = System.Drawing.Color.Red
        Me.PnlState.Location = New System.Drawing.Point(14, 10)
        Me.PnlState.Name = "PnlState"
        Me.PnlState.Size = New System.Drawing.Size(26, 15)
        Me.PnlState.TabIndex = 16
        '
        'LabVersion
        '
        Me.LabVersion.AutoSize = True
        Me.LabVersion.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabVersion.ForeColor = System.Drawing.Color.White
        Me.LabVersion.Location = New System.Drawing.Point(3, 10)
        Me.LabVersion.Name = "LabVersion"
        Me.LabVersion.Size = New System.Drawing.Size(69, 15)
        Me.LabVersion.TabIndex = 15
        Me.LabVersion.Text = "LabVersion"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabVersion)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(658, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(84, 36)
        Me.Panel1.TabIndex = 17
        '
        'LabState
        '
        Me.LabState.AutoSize = True
        Me.LabState.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabState.ForeColor = System.Drawing.Color.White
        Me.LabState.Location = New System.Drawing.Point(46, 10)
        Me.LabState.Name = "LabState"
        Me.LabState.Size = New System.Drawing.Size(19, 15)
        Me.LabState.TabIndex = 18
        Me.LabState.Text = "    "
        '
        'PnlFoot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MidnightBlue
        Me.Controls.Add(Me.LabState)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PnlState)
        Me.Name = "PnlFoot"
        Me.Size = New System.Drawing.Size(742, 36)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PnlState As System.Windows.Forms.Panel
    Friend WithEvents LabVersion As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabState As System.Windows.Forms.Label

End Class
