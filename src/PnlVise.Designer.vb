<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PnlVise
    Inherits System.Windows.Forms.UserControl

    'Usercontrol 重写 Dispose，以清理组件列表。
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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TxTDataInfo = New System.Windows.Forms.RichTextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.BntCopy = New System.Windows.Forms.Button
        Me.LabIn = New System.Windows.Forms.Label
        Me.BntClean = New System.Windows.Forms.Button
        Me.LabOut = New System.Windows.Forms.Label
        Me.GroupBox4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.DimGray
        Me.GroupBox4.Controls.Add(Me.TxTDataInfo)
        Me.GroupBox4.Controls.Add(Me.Panel1)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.GroupBox4.Size = New System.Drawing.Size(734, 246)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "数据监测"
        '
        'TxTDataInfo
        '
        Me.TxTDataInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxTDataInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxTDataInfo.Location = New System.Drawing.Point(10, 17)
        Me.TxTDataInfo.Name = "TxTDataInfo"
        Me.TxTDataInfo.Size = New System.Drawing.Size(607, 226)
        Me.TxTDataInfo.TabIndex = 16
        Me.TxTDataInfo.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(617, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(114, 226)
        Me.Panel1.TabIndex = 15
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.BntCopy)
        Me.Panel2.Controls.Add(Me.LabIn)
        Me.Panel2.Controls.Add(Me.BntClean)
        Me.Panel2.Controls.Add(Me.LabOut)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 79)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(114, 147)
        Me.Panel2.TabIndex = 17
        '
        'BntCopy
        '
        Me.BntCopy.ForeColor = System.Drawing.Color.Black
        Me.BntCopy.Location = New System.Drawing.Point(9, 83)
        Me.BntCopy.Name = "BntCopy"
        Me.BntCopy.Size = New System.Drawing.Size(94, 31)
        Me.BntCopy.TabIndex = 11
        Me.BntCopy.Text = "拷 贝"
        Me.BntCopy.UseVisualStyleBackColor = True
        '
        'LabIn
        '
        Me.LabIn.AutoSize = True
        Me.LabIn.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabIn.Location = New System.Drawing.Point(12, 65)
        Me.LabIn.Name = "LabIn"
        Me.LabIn.Size = New System.Drawing.Size(31, 15)
        Me.LabIn.TabIndex = 16
        Me.LabIn.Text = "收："
        '
        'BntClean
        '
        Me.BntClean.ForeColor = System.Drawing.Color.Black
        Me.BntClean.Location = New System.Drawing.Point(9, 114)
        Me.BntClean.Name = "BntClean"
        Me.BntClean.Size = New System.Drawing.Size(94, 31)
        Me.BntClean.TabIndex = 12
        Me.BntClean.Text = "清 空"
        Me.BntClean.UseVisualStyleBackColor = True
        '
        'LabOut
        '
        Me.LabOut.AutoSize = True
        Me.LabOut.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LabOut.Location = New System.Drawing.Point(12, 43)
        Me.LabOut.Name = "LabOut"
        Me.LabOut.Size = New System.Drawing.Size(31, 15)
        Me.LabOut.TabIndex = 15
        Me.LabOut.Text = "发："
        '
        'PnlVise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox4)
        Me.Name = "PnlVise"
        Me.Size = New System.Drawing.Size(734, 246)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents BntClean As System.Windows.Forms.Button
    Friend WithEvents BntCopy As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxTDataInfo As System.Windows.Forms.RichTextBox
    Friend WithEvents LabIn As System.Windows.Forms.Label
    Friend WithEvents LabOut As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

End Class
