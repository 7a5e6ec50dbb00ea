<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CTL_ProgressBar
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写了 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 下面的过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CTL_Progress = New System.Windows.Forms.PictureBox
        CType(Me.CTL_Progress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CTL_Progress
        '
        Me.CTL_Progress.BackColor = System.Drawing.Color.RoyalBlue
        Me.CTL_Progress.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CTL_Progress.Location = New System.Drawing.Point(0, 349)
        Me.CTL_Progress.Name = "CTL_Progress"
        Me.CTL_Progress.Size = New System.Drawing.Size(141, 66)
        Me.CTL_Progress.TabIndex = 0
        Me.CTL_Progress.TabStop = False
        '
        'CTL_ProgressBar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.CTL_Progress)
        Me.Name = "CTL_ProgressBar"
        Me.Size = New System.Drawing.Size(141, 415)
        CType(Me.CTL_Progress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CTL_Progress As System.Windows.Forms.PictureBox

End Class
