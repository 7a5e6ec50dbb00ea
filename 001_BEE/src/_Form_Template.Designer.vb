<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _Form_Template
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CMD_X = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'CMD_X
        '
        Me.CMD_X.BackColor = System.Drawing.Color.Black
        Me.CMD_X.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_X.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_X.Location = New System.Drawing.Point(579, 12)
        Me.CMD_X.Name = "CMD_X"
        Me.CMD_X.Size = New System.Drawing.Size(30, 28)
        Me.CMD_X.TabIndex = 112
        Me.CMD_X.Text = "X"
        Me.CMD_X.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CMD_X.UseVisualStyleBackColor = False
        '
        '_Form_Template
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.ClientSize = New System.Drawing.Size(621, 348)
        Me.ControlBox = False
        Me.Controls.Add(Me.CMD_X)
        Me.Name = "_Form_Template"
        Me.Text = "FRM_Template"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMD_X As System.Windows.Forms.Button
End Class
