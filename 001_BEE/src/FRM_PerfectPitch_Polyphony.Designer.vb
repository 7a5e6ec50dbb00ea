<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_PerfectPitch_Polyphony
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
        Me.LBL_Titre = New System.Windows.Forms.Label
        Me.CtL_Piano = New Piano.CTL_Piano
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.CMD_Reponse = New System.Windows.Forms.Button
        Me.CMD_Reset = New System.Windows.Forms.Button
        Me.CMD_MIDI = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.CMB_Polyphony = New System.Windows.Forms.ComboBox
        Me.UC_GO_Button = New BEE.UC_GO_Button
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'CMD_X
        '
        Me.CMD_X.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CMD_X.BackColor = System.Drawing.Color.Black
        Me.CMD_X.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_X.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_X.Location = New System.Drawing.Point(800, 12)
        Me.CMD_X.Name = "CMD_X"
        Me.CMD_X.Size = New System.Drawing.Size(30, 28)
        Me.CMD_X.TabIndex = 112
        Me.CMD_X.Text = "X"
        Me.CMD_X.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CMD_X.UseVisualStyleBackColor = False
        '
        'LBL_Titre
        '
        Me.LBL_Titre.Dock = System.Windows.Forms.DockStyle.Top
        Me.LBL_Titre.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Titre.ForeColor = System.Drawing.Color.Black
        Me.LBL_Titre.Location = New System.Drawing.Point(0, 0)
        Me.LBL_Titre.Name = "LBL_Titre"
        Me.LBL_Titre.Size = New System.Drawing.Size(842, 76)
        Me.LBL_Titre.TabIndex = 113
        Me.LBL_Titre.Text = "SOLRAZO PitchMaster"
        Me.LBL_Titre.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CtL_Piano
        '
        Me.CtL_Piano.BaseOctave = CType(2, Byte)
        Me.CtL_Piano.Location = New System.Drawing.Point(29, 409)
        Me.CtL_Piano.Name = "CtL_Piano"
        Me.CtL_Piano.Size = New System.Drawing.Size(784, 133)
        Me.CtL_Piano.TabIndex = 114
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.CMD_Reponse)
        Me.Panel3.Controls.Add(Me.CMD_Reset)
        Me.Panel3.Controls.Add(Me.CMD_MIDI)
        Me.Panel3.Location = New System.Drawing.Point(423, 217)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(400, 140)
        Me.Panel3.TabIndex = 138
        '
        'CMD_Reponse
        '
        Me.CMD_Reponse.BackColor = System.Drawing.Color.Black
        Me.CMD_Reponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Reponse.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Reponse.Location = New System.Drawing.Point(12, 26)
        Me.CMD_Reponse.Name = "CMD_Reponse"
        Me.CMD_Reponse.Size = New System.Drawing.Size(176, 30)
        Me.CMD_Reponse.TabIndex = 134
        Me.CMD_Reponse.Text = "AFFICHER LA REPONSE"
        Me.CMD_Reponse.UseVisualStyleBackColor = False
        '
        'CMD_Reset
        '
        Me.CMD_Reset.BackColor = System.Drawing.Color.Black
        Me.CMD_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Reset.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Reset.Location = New System.Drawing.Point(12, 78)
        Me.CMD_Reset.Name = "CMD_Reset"
        Me.CMD_Reset.Size = New System.Drawing.Size(176, 30)
        Me.CMD_Reset.TabIndex = 104
        Me.CMD_Reset.Text = "STATISTIQUES A ZERO"
        Me.CMD_Reset.UseVisualStyleBackColor = False
        '
        'CMD_MIDI
        '
        Me.CMD_MIDI.BackColor = System.Drawing.Color.Black
        Me.CMD_MIDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_MIDI.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_MIDI.Location = New System.Drawing.Point(205, 26)
        Me.CMD_MIDI.Name = "CMD_MIDI"
        Me.CMD_MIDI.Size = New System.Drawing.Size(176, 30)
        Me.CMD_MIDI.TabIndex = 117
        Me.CMD_MIDI.Text = "CONFIGURATION MIDI"
        Me.CMD_MIDI.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.CMB_Polyphony)
        Me.Panel4.Location = New System.Drawing.Point(23, 217)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(400, 140)
        Me.Panel4.TabIndex = 140
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(52, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Polyphonie:"
        '
        'CMB_Polyphony
        '
        Me.CMB_Polyphony.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Polyphony.FormattingEnabled = True
        Me.CMB_Polyphony.Items.AddRange(New Object() {"2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.CMB_Polyphony.Location = New System.Drawing.Point(120, 45)
        Me.CMB_Polyphony.Name = "CMB_Polyphony"
        Me.CMB_Polyphony.Size = New System.Drawing.Size(92, 21)
        Me.CMB_Polyphony.TabIndex = 0
        '
        'UC_GO_Button
        '
        Me.UC_GO_Button.AutoGO = False
        Me.UC_GO_Button.AutoRepeatDelay = 5
        Me.UC_GO_Button.Location = New System.Drawing.Point(334, 548)
        Me.UC_GO_Button.Name = "UC_GO_Button"
        Me.UC_GO_Button.Size = New System.Drawing.Size(175, 52)
        Me.UC_GO_Button.State = BEE.UC_GO_Button.eState.Go
        Me.UC_GO_Button.TabIndex = 141
        '
        'FRM_PerfectPitch_Polyphony
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.ClientSize = New System.Drawing.Size(842, 612)
        Me.ControlBox = False
        Me.Controls.Add(Me.UC_GO_Button)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.CtL_Piano)
        Me.Controls.Add(Me.CMD_X)
        Me.Controls.Add(Me.LBL_Titre)
        Me.Name = "FRM_PerfectPitch_Polyphony"
        Me.Text = "SOLRAZO PitchMaster v"
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMD_X As System.Windows.Forms.Button
    Friend WithEvents LBL_Titre As System.Windows.Forms.Label
    Friend WithEvents CtL_Piano As Piano.CTL_Piano
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CMD_Reponse As System.Windows.Forms.Button
    Friend WithEvents CMD_Reset As System.Windows.Forms.Button
    Friend WithEvents CMD_MIDI As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CMB_Polyphony As System.Windows.Forms.ComboBox
    Friend WithEvents UC_GO_Button As UC_GO_Button
End Class
