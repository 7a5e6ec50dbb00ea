<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_PerfectChords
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
        Me.LBL_Chords = New System.Windows.Forms.Label
        Me.PNL_Chords = New System.Windows.Forms.FlowLayoutPanel
        Me.LBL_Answers = New System.Windows.Forms.Label
        Me.PNL_Answers = New System.Windows.Forms.FlowLayoutPanel
        Me.UC_Bravo = New BEE.UC_Bravo
        Me.CMD_Reponse = New System.Windows.Forms.Button
        Me.UC_GO_Button = New BEE.UC_GO_Button
        Me.CtL_Piano = New Piano.CTL_Piano
        Me.SuspendLayout()
        '
        'CMD_X
        '
        Me.CMD_X.BackColor = System.Drawing.Color.Black
        Me.CMD_X.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_X.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_X.Location = New System.Drawing.Point(800, 12)
        Me.CMD_X.Name = "CMD_X"
        Me.CMD_X.Size = New System.Drawing.Size(30, 28)
        Me.CMD_X.TabIndex = 0
        Me.CMD_X.Text = "X"
        Me.CMD_X.UseVisualStyleBackColor = False
        '
        'LBL_Titre
        '
        Me.LBL_Titre.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Titre.Location = New System.Drawing.Point(50, 0)
        Me.LBL_Titre.Name = "LBL_Titre"
        Me.LBL_Titre.Size = New System.Drawing.Size(742, 64)
        Me.LBL_Titre.TabIndex = 1
        Me.LBL_Titre.Text = "Accords parfaits"
        Me.LBL_Titre.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LBL_Chords
        '
        Me.LBL_Chords.AutoSize = True
        Me.LBL_Chords.Location = New System.Drawing.Point(29, 76)
        Me.LBL_Chords.Name = "LBL_Chords"
        Me.LBL_Chords.TabIndex = 2
        Me.LBL_Chords.Text = "Accords demandés:"
        '
        'PNL_Chords
        '
        Me.PNL_Chords.Location = New System.Drawing.Point(29, 94)
        Me.PNL_Chords.Name = "PNL_Chords"
        Me.PNL_Chords.Size = New System.Drawing.Size(784, 30)
        Me.PNL_Chords.TabIndex = 3
        '
        'LBL_Answers
        '
        Me.LBL_Answers.AutoSize = True
        Me.LBL_Answers.Location = New System.Drawing.Point(29, 134)
        Me.LBL_Answers.Name = "LBL_Answers"
        Me.LBL_Answers.TabIndex = 4
        Me.LBL_Answers.Text = "Réponse:"
        '
        'PNL_Answers
        '
        Me.PNL_Answers.Location = New System.Drawing.Point(29, 152)
        Me.PNL_Answers.Name = "PNL_Answers"
        Me.PNL_Answers.Size = New System.Drawing.Size(784, 40)
        Me.PNL_Answers.TabIndex = 5
        '
        'UC_Bravo
        '
        Me.UC_Bravo.Location = New System.Drawing.Point(29, 204)
        Me.UC_Bravo.Name = "UC_Bravo"
        Me.UC_Bravo.Size = New System.Drawing.Size(400, 190)
        Me.UC_Bravo.TabIndex = 6
        '
        'CMD_Reponse
        '
        Me.CMD_Reponse.BackColor = System.Drawing.Color.Black
        Me.CMD_Reponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Reponse.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Reponse.Location = New System.Drawing.Point(540, 214)
        Me.CMD_Reponse.Name = "CMD_Reponse"
        Me.CMD_Reponse.Size = New System.Drawing.Size(176, 30)
        Me.CMD_Reponse.TabIndex = 7
        Me.CMD_Reponse.Text = "AFFICHER LA REPONSE"
        Me.CMD_Reponse.UseVisualStyleBackColor = False
        '
        'UC_GO_Button
        '
        Me.UC_GO_Button.AutoGO = False
        Me.UC_GO_Button.AutoRepeatDelay = 5
        Me.UC_GO_Button.Location = New System.Drawing.Point(540, 300)
        Me.UC_GO_Button.Name = "UC_GO_Button"
        Me.UC_GO_Button.Size = New System.Drawing.Size(175, 52)
        Me.UC_GO_Button.State = BEE.UC_GO_Button.eState.Go
        Me.UC_GO_Button.TabIndex = 8
        '
        'CtL_Piano
        '
        Me.CtL_Piano.BaseOctave = CType(2, Byte)
        Me.CtL_Piano.Location = New System.Drawing.Point(29, 410)
        Me.CtL_Piano.Name = "CtL_Piano"
        Me.CtL_Piano.Size = New System.Drawing.Size(784, 133)
        Me.CtL_Piano.TabIndex = 9
        '
        'FRM_PerfectChords
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.ClientSize = New System.Drawing.Size(842, 556)
        Me.ControlBox = False
        Me.Controls.Add(Me.CtL_Piano)
        Me.Controls.Add(Me.UC_GO_Button)
        Me.Controls.Add(Me.CMD_Reponse)
        Me.Controls.Add(Me.UC_Bravo)
        Me.Controls.Add(Me.PNL_Answers)
        Me.Controls.Add(Me.LBL_Answers)
        Me.Controls.Add(Me.PNL_Chords)
        Me.Controls.Add(Me.LBL_Chords)
        Me.Controls.Add(Me.LBL_Titre)
        Me.Controls.Add(Me.CMD_X)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FRM_PerfectChords"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Accords parfaits v"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CMD_X As System.Windows.Forms.Button
    Friend WithEvents LBL_Titre As System.Windows.Forms.Label
    Friend WithEvents LBL_Chords As System.Windows.Forms.Label
    Friend WithEvents PNL_Chords As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LBL_Answers As System.Windows.Forms.Label
    Friend WithEvents PNL_Answers As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents UC_Bravo As BEE.UC_Bravo
    Friend WithEvents CMD_Reponse As System.Windows.Forms.Button
    Friend WithEvents UC_GO_Button As BEE.UC_GO_Button
    Friend WithEvents CtL_Piano As Piano.CTL_Piano
End Class
