<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CTL_Octave
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CMD_C = New System.Windows.Forms.Button
        Me.CMD_D = New System.Windows.Forms.Button
        Me.CMD_E = New System.Windows.Forms.Button
        Me.CMD_F = New System.Windows.Forms.Button
        Me.CMD_G = New System.Windows.Forms.Button
        Me.CMD_A = New System.Windows.Forms.Button
        Me.CMD_B = New System.Windows.Forms.Button
        Me.CMD_CC = New System.Windows.Forms.Button
        Me.CMD_DD = New System.Windows.Forms.Button
        Me.CMD_FF = New System.Windows.Forms.Button
        Me.CMD_GG = New System.Windows.Forms.Button
        Me.CMD_AA = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'CMD_C
        '
        Me.CMD_C.BackColor = System.Drawing.Color.White
        Me.CMD_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.CMD_C.Location = New System.Drawing.Point(0, 0)
        Me.CMD_C.Name = "CMD_C"
        Me.CMD_C.Size = New System.Drawing.Size(28, 133)
        Me.CMD_C.TabIndex = 0
        Me.CMD_C.TabStop = False
        Me.CMD_C.Tag = "0"
        Me.CMD_C.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CMD_C.UseVisualStyleBackColor = False
        '
        'CMD_D
        '
        Me.CMD_D.BackColor = System.Drawing.Color.White
        Me.CMD_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.CMD_D.Location = New System.Drawing.Point(28, 0)
        Me.CMD_D.Name = "CMD_D"
        Me.CMD_D.Size = New System.Drawing.Size(28, 133)
        Me.CMD_D.TabIndex = 1
        Me.CMD_D.TabStop = False
        Me.CMD_D.Tag = "2"
        Me.CMD_D.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CMD_D.UseVisualStyleBackColor = False
        '
        'CMD_E
        '
        Me.CMD_E.BackColor = System.Drawing.Color.White
        Me.CMD_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.CMD_E.Location = New System.Drawing.Point(56, 0)
        Me.CMD_E.Name = "CMD_E"
        Me.CMD_E.Size = New System.Drawing.Size(28, 133)
        Me.CMD_E.TabIndex = 2
        Me.CMD_E.TabStop = False
        Me.CMD_E.Tag = "4"
        Me.CMD_E.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CMD_E.UseVisualStyleBackColor = False
        '
        'CMD_F
        '
        Me.CMD_F.BackColor = System.Drawing.Color.White
        Me.CMD_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.CMD_F.Location = New System.Drawing.Point(84, 0)
        Me.CMD_F.Name = "CMD_F"
        Me.CMD_F.Size = New System.Drawing.Size(28, 133)
        Me.CMD_F.TabIndex = 3
        Me.CMD_F.TabStop = False
        Me.CMD_F.Tag = "5"
        Me.CMD_F.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CMD_F.UseVisualStyleBackColor = False
        '
        'CMD_G
        '
        Me.CMD_G.BackColor = System.Drawing.Color.White
        Me.CMD_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.CMD_G.Location = New System.Drawing.Point(112, 0)
        Me.CMD_G.Name = "CMD_G"
        Me.CMD_G.Size = New System.Drawing.Size(28, 133)
        Me.CMD_G.TabIndex = 4
        Me.CMD_G.TabStop = False
        Me.CMD_G.Tag = "7"
        Me.CMD_G.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CMD_G.UseVisualStyleBackColor = False
        '
        'CMD_A
        '
        Me.CMD_A.BackColor = System.Drawing.Color.White
        Me.CMD_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.CMD_A.Location = New System.Drawing.Point(140, 0)
        Me.CMD_A.Name = "CMD_A"
        Me.CMD_A.Size = New System.Drawing.Size(28, 133)
        Me.CMD_A.TabIndex = 5
        Me.CMD_A.TabStop = False
        Me.CMD_A.Tag = "9"
        Me.CMD_A.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CMD_A.UseVisualStyleBackColor = False
        '
        'CMD_B
        '
        Me.CMD_B.BackColor = System.Drawing.Color.White
        Me.CMD_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.CMD_B.Location = New System.Drawing.Point(168, 0)
        Me.CMD_B.Name = "CMD_B"
        Me.CMD_B.Size = New System.Drawing.Size(28, 133)
        Me.CMD_B.TabIndex = 6
        Me.CMD_B.TabStop = False
        Me.CMD_B.Tag = "11"
        Me.CMD_B.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CMD_B.UseVisualStyleBackColor = False
        '
        'CMD_CC
        '
        Me.CMD_CC.BackColor = System.Drawing.Color.Black
        Me.CMD_CC.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CMD_CC.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.CMD_CC.ForeColor = System.Drawing.Color.White
        Me.CMD_CC.Location = New System.Drawing.Point(14, 0)
        Me.CMD_CC.Name = "CMD_CC"
        Me.CMD_CC.Size = New System.Drawing.Size(21, 83)
        Me.CMD_CC.TabIndex = 7
        Me.CMD_CC.TabStop = False
        Me.CMD_CC.Tag = "1"
        Me.CMD_CC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_CC.UseVisualStyleBackColor = False
        '
        'CMD_DD
        '
        Me.CMD_DD.BackColor = System.Drawing.Color.Black
        Me.CMD_DD.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.CMD_DD.ForeColor = System.Drawing.Color.White
        Me.CMD_DD.Location = New System.Drawing.Point(49, 0)
        Me.CMD_DD.Name = "CMD_DD"
        Me.CMD_DD.Size = New System.Drawing.Size(21, 83)
        Me.CMD_DD.TabIndex = 8
        Me.CMD_DD.TabStop = False
        Me.CMD_DD.Tag = "3"
        Me.CMD_DD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_DD.UseVisualStyleBackColor = False
        '
        'CMD_FF
        '
        Me.CMD_FF.BackColor = System.Drawing.Color.Black
        Me.CMD_FF.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.CMD_FF.ForeColor = System.Drawing.Color.White
        Me.CMD_FF.Location = New System.Drawing.Point(98, 0)
        Me.CMD_FF.Name = "CMD_FF"
        Me.CMD_FF.Size = New System.Drawing.Size(21, 83)
        Me.CMD_FF.TabIndex = 9
        Me.CMD_FF.TabStop = False
        Me.CMD_FF.Tag = "6"
        Me.CMD_FF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_FF.UseVisualStyleBackColor = False
        '
        'CMD_GG
        '
        Me.CMD_GG.BackColor = System.Drawing.Color.Black
        Me.CMD_GG.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.CMD_GG.ForeColor = System.Drawing.Color.White
        Me.CMD_GG.Location = New System.Drawing.Point(130, 0)
        Me.CMD_GG.Name = "CMD_GG"
        Me.CMD_GG.Size = New System.Drawing.Size(21, 83)
        Me.CMD_GG.TabIndex = 10
        Me.CMD_GG.TabStop = False
        Me.CMD_GG.Tag = "8"
        Me.CMD_GG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_GG.UseVisualStyleBackColor = False
        '
        'CMD_AA
        '
        Me.CMD_AA.BackColor = System.Drawing.Color.Black
        Me.CMD_AA.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.CMD_AA.ForeColor = System.Drawing.Color.White
        Me.CMD_AA.Location = New System.Drawing.Point(161, 0)
        Me.CMD_AA.Name = "CMD_AA"
        Me.CMD_AA.Size = New System.Drawing.Size(21, 83)
        Me.CMD_AA.TabIndex = 11
        Me.CMD_AA.TabStop = False
        Me.CMD_AA.Tag = "10"
        Me.CMD_AA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_AA.UseVisualStyleBackColor = False
        '
        'CTL_Octave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CMD_AA)
        Me.Controls.Add(Me.CMD_GG)
        Me.Controls.Add(Me.CMD_FF)
        Me.Controls.Add(Me.CMD_DD)
        Me.Controls.Add(Me.CMD_CC)
        Me.Controls.Add(Me.CMD_B)
        Me.Controls.Add(Me.CMD_A)
        Me.Controls.Add(Me.CMD_G)
        Me.Controls.Add(Me.CMD_F)
        Me.Controls.Add(Me.CMD_E)
        Me.Controls.Add(Me.CMD_D)
        Me.Controls.Add(Me.CMD_C)
        Me.Name = "CTL_Octave"
        Me.Size = New System.Drawing.Size(196, 133)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMD_C As System.Windows.Forms.Button
    Friend WithEvents CMD_D As System.Windows.Forms.Button
    Friend WithEvents CMD_E As System.Windows.Forms.Button
    Friend WithEvents CMD_F As System.Windows.Forms.Button
    Friend WithEvents CMD_G As System.Windows.Forms.Button
    Friend WithEvents CMD_A As System.Windows.Forms.Button
    Friend WithEvents CMD_B As System.Windows.Forms.Button
    Friend WithEvents CMD_CC As System.Windows.Forms.Button
    Friend WithEvents CMD_DD As System.Windows.Forms.Button
    Friend WithEvents CMD_FF As System.Windows.Forms.Button
    Friend WithEvents CMD_GG As System.Windows.Forms.Button
    Friend WithEvents CMD_AA As System.Windows.Forms.Button

End Class
