<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_GO_Button
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            If disposing Then
                TMR_AutoRepeat.Dispose()
                TMR_AutoGODelay.Dispose()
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
        Me.CMD_GO = New System.Windows.Forms.Button
        Me.CHK_AutoGO = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'CMD_GO
        '
        Me.CMD_GO.BackColor = System.Drawing.Color.Black
        Me.CMD_GO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CMD_GO.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_GO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_GO.Location = New System.Drawing.Point(0, 0)
        Me.CMD_GO.Name = "CMD_GO"
        Me.CMD_GO.Size = New System.Drawing.Size(175, 50)
        Me.CMD_GO.TabIndex = 99
        Me.CMD_GO.Text = "GO"
        Me.CMD_GO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CMD_GO.UseVisualStyleBackColor = False
        '
        'CHK_AutoGO
        '
        Me.CHK_AutoGO.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.CHK_AutoGO.AutoSize = True
        Me.CHK_AutoGO.BackColor = System.Drawing.Color.Black
        Me.CHK_AutoGO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CHK_AutoGO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CHK_AutoGO.Location = New System.Drawing.Point(119, 17)
        Me.CHK_AutoGO.Name = "CHK_AutoGO"
        Me.CHK_AutoGO.Size = New System.Drawing.Size(56, 17)
        Me.CHK_AutoGO.TabIndex = 106
        Me.CHK_AutoGO.Text = "AUTO"
        Me.CHK_AutoGO.UseVisualStyleBackColor = False
        '
        'UC_GO_Button
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CHK_AutoGO)
        Me.Controls.Add(Me.CMD_GO)
        Me.Name = "UC_GO_Button"
        Me.Size = New System.Drawing.Size(175, 50)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CMD_GO As System.Windows.Forms.Button
    Friend WithEvents CHK_AutoGO As System.Windows.Forms.CheckBox

End Class
