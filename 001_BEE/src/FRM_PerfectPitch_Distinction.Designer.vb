<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_PerfectPitch_Distinction
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_PerfectPitch_Distinction))
        Me.CMD_X = New System.Windows.Forms.Button()
        Me.LBL_Titre = New System.Windows.Forms.Label()
        Me.CMD_Yes = New System.Windows.Forms.Button()
        Me.CMD_No = New System.Windows.Forms.Button()
        Me.PNL_Clavier = New System.Windows.Forms.Panel()
        Me.CtL_Piano = New Piano.CTL_Piano()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.CMD_Reponse = New System.Windows.Forms.Button()
        Me.CMD_Reset = New System.Windows.Forms.Button()
        Me.CMD_MIDI = New System.Windows.Forms.Button()
        Me.UC_old_NotesToUse = New BEE.UC_old_NotesToUse()
        Me.UC_Bravo = New BEE.UC_Bravo()
        Me.UC_ScoreByNotePanel = New BEE.UC_ScoreByNotePanel()
        Me.UC_AnswerTimePanel = New BEE.UC_AnswerTimePanel()
        Me.UC_GO_Button = New BEE.UC_GO_Button()
        Me.PNL_Clavier.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'CMD_X
        '
        Me.CMD_X.AccessibleDescription = Nothing
        Me.CMD_X.AccessibleName = Nothing
        resources.ApplyResources(Me.CMD_X, "CMD_X")
        Me.CMD_X.BackColor = System.Drawing.Color.Black
        Me.CMD_X.BackgroundImage = Nothing
        Me.CMD_X.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_X.Name = "CMD_X"
        Me.CMD_X.UseVisualStyleBackColor = False
        '
        'LBL_Titre
        '
        Me.LBL_Titre.AccessibleDescription = Nothing
        Me.LBL_Titre.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Titre, "LBL_Titre")
        Me.LBL_Titre.ForeColor = System.Drawing.Color.Black
        Me.LBL_Titre.Name = "LBL_Titre"
        '
        'CMD_Yes
        '
        Me.CMD_Yes.AccessibleDescription = Nothing
        Me.CMD_Yes.AccessibleName = Nothing
        resources.ApplyResources(Me.CMD_Yes, "CMD_Yes")
        Me.CMD_Yes.BackColor = System.Drawing.Color.Black
        Me.CMD_Yes.BackgroundImage = Nothing
        Me.CMD_Yes.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Yes.Name = "CMD_Yes"
        Me.CMD_Yes.UseVisualStyleBackColor = False
        '
        'CMD_No
        '
        Me.CMD_No.AccessibleDescription = Nothing
        Me.CMD_No.AccessibleName = Nothing
        resources.ApplyResources(Me.CMD_No, "CMD_No")
        Me.CMD_No.BackColor = System.Drawing.Color.Black
        Me.CMD_No.BackgroundImage = Nothing
        Me.CMD_No.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_No.Name = "CMD_No"
        Me.CMD_No.UseVisualStyleBackColor = False
        '
        'PNL_Clavier
        '
        Me.PNL_Clavier.AccessibleDescription = Nothing
        Me.PNL_Clavier.AccessibleName = Nothing
        resources.ApplyResources(Me.PNL_Clavier, "PNL_Clavier")
        Me.PNL_Clavier.BackColor = System.Drawing.Color.Black
        Me.PNL_Clavier.BackgroundImage = Nothing
        Me.PNL_Clavier.Controls.Add(Me.CtL_Piano)
        Me.PNL_Clavier.Font = Nothing
        Me.PNL_Clavier.Name = "PNL_Clavier"
        '
        'CtL_Piano
        '
        Me.CtL_Piano.AccessibleDescription = Nothing
        Me.CtL_Piano.AccessibleName = Nothing
        resources.ApplyResources(Me.CtL_Piano, "CtL_Piano")
        Me.CtL_Piano.BackgroundImage = Nothing
        Me.CtL_Piano.BaseOctave = CType(2, Byte)
        Me.CtL_Piano.Font = Nothing
        Me.CtL_Piano.Name = "CtL_Piano"
        Me.CtL_Piano.OctaveCount = CType(4, Byte)
        '
        'Panel3
        '
        Me.Panel3.AccessibleDescription = Nothing
        Me.Panel3.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.BackgroundImage = Nothing
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.CMD_Reponse)
        Me.Panel3.Controls.Add(Me.CMD_Reset)
        Me.Panel3.Controls.Add(Me.CMD_MIDI)
        Me.Panel3.Font = Nothing
        Me.Panel3.Name = "Panel3"
        '
        'CMD_Reponse
        '
        Me.CMD_Reponse.AccessibleDescription = Nothing
        Me.CMD_Reponse.AccessibleName = Nothing
        resources.ApplyResources(Me.CMD_Reponse, "CMD_Reponse")
        Me.CMD_Reponse.BackColor = System.Drawing.Color.Black
        Me.CMD_Reponse.BackgroundImage = Nothing
        Me.CMD_Reponse.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Reponse.Name = "CMD_Reponse"
        Me.CMD_Reponse.UseVisualStyleBackColor = False
        '
        'CMD_Reset
        '
        Me.CMD_Reset.AccessibleDescription = Nothing
        Me.CMD_Reset.AccessibleName = Nothing
        resources.ApplyResources(Me.CMD_Reset, "CMD_Reset")
        Me.CMD_Reset.BackColor = System.Drawing.Color.Black
        Me.CMD_Reset.BackgroundImage = Nothing
        Me.CMD_Reset.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Reset.Name = "CMD_Reset"
        Me.CMD_Reset.UseVisualStyleBackColor = False
        '
        'CMD_MIDI
        '
        Me.CMD_MIDI.AccessibleDescription = Nothing
        Me.CMD_MIDI.AccessibleName = Nothing
        resources.ApplyResources(Me.CMD_MIDI, "CMD_MIDI")
        Me.CMD_MIDI.BackColor = System.Drawing.Color.Black
        Me.CMD_MIDI.BackgroundImage = Nothing
        Me.CMD_MIDI.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_MIDI.Name = "CMD_MIDI"
        Me.CMD_MIDI.UseVisualStyleBackColor = False
        '
        'UC_old_NotesToUse
        '
        Me.UC_old_NotesToUse.AccessibleDescription = Nothing
        Me.UC_old_NotesToUse.AccessibleName = Nothing
        resources.ApplyResources(Me.UC_old_NotesToUse, "UC_old_NotesToUse")
        Me.UC_old_NotesToUse.BackColor = System.Drawing.Color.DodgerBlue
        Me.UC_old_NotesToUse.BackgroundImage = Nothing
        Me.UC_old_NotesToUse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_old_NotesToUse.Font = Nothing
        Me.UC_old_NotesToUse.Name = "UC_old_NotesToUse"
        Me.UC_old_NotesToUse.Profile = BEE.UC_old_NotesToUse.eProfiles.Monophony
        '
        'UC_Bravo
        '
        Me.UC_Bravo.AccessibleDescription = Nothing
        Me.UC_Bravo.AccessibleName = Nothing
        resources.ApplyResources(Me.UC_Bravo, "UC_Bravo")
        Me.UC_Bravo.BackColor = System.Drawing.Color.DodgerBlue
        Me.UC_Bravo.BackgroundImage = Nothing
        Me.UC_Bravo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_Bravo.Font = Nothing
        Me.UC_Bravo.Name = "UC_Bravo"
        '
        'UC_ScoreByNotePanel
        '
        Me.UC_ScoreByNotePanel.AccessibleDescription = Nothing
        Me.UC_ScoreByNotePanel.AccessibleName = Nothing
        resources.ApplyResources(Me.UC_ScoreByNotePanel, "UC_ScoreByNotePanel")
        Me.UC_ScoreByNotePanel.BackColor = System.Drawing.Color.DodgerBlue
        Me.UC_ScoreByNotePanel.BackgroundImage = Nothing
        Me.UC_ScoreByNotePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_ScoreByNotePanel.Font = Nothing
        Me.UC_ScoreByNotePanel.Name = "UC_ScoreByNotePanel"
        '
        'UC_AnswerTimePanel
        '
        Me.UC_AnswerTimePanel.AccessibleDescription = Nothing
        Me.UC_AnswerTimePanel.AccessibleName = Nothing
        resources.ApplyResources(Me.UC_AnswerTimePanel, "UC_AnswerTimePanel")
        Me.UC_AnswerTimePanel.BackColor = System.Drawing.Color.DodgerBlue
        Me.UC_AnswerTimePanel.BackgroundImage = Nothing
        Me.UC_AnswerTimePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_AnswerTimePanel.Font = Nothing
        Me.UC_AnswerTimePanel.Name = "UC_AnswerTimePanel"
        '
        'UC_GO_Button
        '
        Me.UC_GO_Button.AccessibleDescription = Nothing
        Me.UC_GO_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.UC_GO_Button, "UC_GO_Button")
        Me.UC_GO_Button.AutoGO = False
        Me.UC_GO_Button.AutoRepeatDelay = 5
        Me.UC_GO_Button.BackgroundImage = Nothing
        Me.UC_GO_Button.Font = Nothing
        Me.UC_GO_Button.Name = "UC_GO_Button"
        Me.UC_GO_Button.State = BEE.UC_GO_Button.eState.Go
        '
        'FRM_PerfectPitch_Distinction
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.BackgroundImage = Nothing
        Me.ControlBox = False
        Me.Controls.Add(Me.UC_old_NotesToUse)
        Me.Controls.Add(Me.UC_Bravo)
        Me.Controls.Add(Me.UC_ScoreByNotePanel)
        Me.Controls.Add(Me.UC_AnswerTimePanel)
        Me.Controls.Add(Me.UC_GO_Button)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PNL_Clavier)
        Me.Controls.Add(Me.CMD_No)
        Me.Controls.Add(Me.CMD_Yes)
        Me.Controls.Add(Me.CMD_X)
        Me.Controls.Add(Me.LBL_Titre)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Nothing
        Me.Name = "FRM_PerfectPitch_Distinction"
        Me.PNL_Clavier.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMD_X As System.Windows.Forms.Button
    Friend WithEvents LBL_Titre As System.Windows.Forms.Label
    Friend WithEvents CMD_Yes As System.Windows.Forms.Button
    Friend WithEvents CMD_No As System.Windows.Forms.Button
    Friend WithEvents PNL_Clavier As System.Windows.Forms.Panel
    Friend WithEvents CtL_Piano As Piano.CTL_Piano
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CMD_Reponse As System.Windows.Forms.Button
    Friend WithEvents CMD_Reset As System.Windows.Forms.Button
    Friend WithEvents CMD_MIDI As System.Windows.Forms.Button
    Public WithEvents UC_GO_Button As BEE.UC_GO_Button
    Friend WithEvents UC_AnswerTimePanel As BEE.UC_AnswerTimePanel
    Friend WithEvents UC_ScoreByNotePanel As BEE.UC_ScoreByNotePanel
    Friend WithEvents UC_Bravo As BEE.UC_Bravo
    Friend WithEvents UC_old_NotesToUse As BEE.UC_old_NotesToUse
End Class
