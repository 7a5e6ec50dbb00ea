<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_PerfectPitch_Monophony
        Inherits System.Windows.Forms.Form

        'Form overrides dispose to clean up the component list.
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Required by the Windows Form Designer
        Private components As System.ComponentModel.IContainer

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_PerfectPitch_Monophony))
            Me.CMD_Reponse = New System.Windows.Forms.Button()
            Me.CMD_Reset = New System.Windows.Forms.Button()
            Me.LBL_Titre = New System.Windows.Forms.Label()
            Me.CMD_X = New System.Windows.Forms.Button()
            Me.PNL_Clavier = New System.Windows.Forms.Panel()
            Me.CtL_Piano = New Piano.CTL_Piano()
            Me.CMD_MIDI = New System.Windows.Forms.Button()
            Me.Panel2 = New System.Windows.Forms.Panel()
            Me.Label66 = New System.Windows.Forms.Label()
            Me.LST_Confusions = New System.Windows.Forms.ListBox()
            Me.Panel3 = New System.Windows.Forms.Panel()
            Me.UC_Bravo = New BEE.UC_Bravo()
            Me.UC_ScoreByNotePanel = New BEE.UC_ScoreByNotePanel()
            Me.UC_AnswerTimePanel = New BEE.UC_AnswerTimePanel()
            Me.UC_GO_Button = New BEE.UC_GO_Button()
            Me.UC_old_NotesToUse = New BEE.UC_old_NotesToUse()
            Me.PNL_Clavier.SuspendLayout()
            Me.Panel2.SuspendLayout()
            Me.Panel3.SuspendLayout()
            Me.SuspendLayout()
            '
            'CMD_Reponse
            '
            Me.CMD_Reponse.BackColor = System.Drawing.Color.Black
            resources.ApplyResources(Me.CMD_Reponse, "CMD_Reponse")
            Me.CMD_Reponse.ForeColor = System.Drawing.Color.DodgerBlue
            Me.CMD_Reponse.Name = "CMD_Reponse"
            Me.CMD_Reponse.UseVisualStyleBackColor = False
            '
            'CMD_Reset
            '
            Me.CMD_Reset.BackColor = System.Drawing.Color.Black
            resources.ApplyResources(Me.CMD_Reset, "CMD_Reset")
            Me.CMD_Reset.ForeColor = System.Drawing.Color.DodgerBlue
            Me.CMD_Reset.Name = "CMD_Reset"
            Me.CMD_Reset.UseVisualStyleBackColor = False
            '
            'LBL_Titre
            '
            resources.ApplyResources(Me.LBL_Titre, "LBL_Titre")
            Me.LBL_Titre.ForeColor = System.Drawing.Color.Black
            Me.LBL_Titre.Name = "LBL_Titre"
            '
            'CMD_X
            '
            Me.CMD_X.BackColor = System.Drawing.Color.Black
            resources.ApplyResources(Me.CMD_X, "CMD_X")
            Me.CMD_X.ForeColor = System.Drawing.Color.DodgerBlue
            Me.CMD_X.Name = "CMD_X"
            Me.CMD_X.UseVisualStyleBackColor = False
            '
            'PNL_Clavier
            '
            Me.PNL_Clavier.BackColor = System.Drawing.Color.Black
            Me.PNL_Clavier.Controls.Add(Me.CtL_Piano)
            resources.ApplyResources(Me.PNL_Clavier, "PNL_Clavier")
            Me.PNL_Clavier.Name = "PNL_Clavier"
            '
            'CtL_Piano
            '
            Me.CtL_Piano.BaseOctave = CType(2, Byte)
            resources.ApplyResources(Me.CtL_Piano, "CtL_Piano")
            Me.CtL_Piano.Name = "CtL_Piano"
            Me.CtL_Piano.OctaveCount = CType(4, Byte)
            '
            'CMD_MIDI
            '
            Me.CMD_MIDI.BackColor = System.Drawing.Color.Black
            resources.ApplyResources(Me.CMD_MIDI, "CMD_MIDI")
            Me.CMD_MIDI.ForeColor = System.Drawing.Color.DodgerBlue
            Me.CMD_MIDI.Name = "CMD_MIDI"
            Me.CMD_MIDI.UseVisualStyleBackColor = False
            '
            'Panel2
            '
            Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel2.Controls.Add(Me.Label66)
            Me.Panel2.Controls.Add(Me.LST_Confusions)
            resources.ApplyResources(Me.Panel2, "Panel2")
            Me.Panel2.Name = "Panel2"
            '
            'Label66
            '
            resources.ApplyResources(Me.Label66, "Label66")
            Me.Label66.Name = "Label66"
            '
            'LST_Confusions
            '
            resources.ApplyResources(Me.LST_Confusions, "LST_Confusions")
            Me.LST_Confusions.BackColor = System.Drawing.Color.DodgerBlue
            Me.LST_Confusions.FormattingEnabled = True
            Me.LST_Confusions.Name = "LST_Confusions"
            '
            'Panel3
            '
            Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Panel3.Controls.Add(Me.CMD_Reponse)
            Me.Panel3.Controls.Add(Me.CMD_Reset)
            Me.Panel3.Controls.Add(Me.CMD_MIDI)
            resources.ApplyResources(Me.Panel3, "Panel3")
            Me.Panel3.Name = "Panel3"
            '
            'UC_Bravo
            '
            Me.UC_Bravo.BackColor = System.Drawing.Color.DodgerBlue
            Me.UC_Bravo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            resources.ApplyResources(Me.UC_Bravo, "UC_Bravo")
            Me.UC_Bravo.Name = "UC_Bravo"
            '
            'UC_ScoreByNotePanel
            '
            Me.UC_ScoreByNotePanel.BackColor = System.Drawing.Color.DodgerBlue
            Me.UC_ScoreByNotePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            resources.ApplyResources(Me.UC_ScoreByNotePanel, "UC_ScoreByNotePanel")
            Me.UC_ScoreByNotePanel.Name = "UC_ScoreByNotePanel"
            '
            'UC_AnswerTimePanel
            '
            Me.UC_AnswerTimePanel.BackColor = System.Drawing.Color.DodgerBlue
            Me.UC_AnswerTimePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            resources.ApplyResources(Me.UC_AnswerTimePanel, "UC_AnswerTimePanel")
            Me.UC_AnswerTimePanel.Name = "UC_AnswerTimePanel"
            '
            'UC_GO_Button
            '
            Me.UC_GO_Button.AutoGO = False
            Me.UC_GO_Button.AutoRepeatDelay = 5
            resources.ApplyResources(Me.UC_GO_Button, "UC_GO_Button")
            Me.UC_GO_Button.Name = "UC_GO_Button"
            Me.UC_GO_Button.State = BEE.UC_GO_Button.eState.Go
            '
            'UC_old_NotesToUse
            '
            Me.UC_old_NotesToUse.BackColor = System.Drawing.Color.DodgerBlue
            Me.UC_old_NotesToUse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            resources.ApplyResources(Me.UC_old_NotesToUse, "UC_old_NotesToUse")
            Me.UC_old_NotesToUse.Name = "UC_old_NotesToUse"
            Me.UC_old_NotesToUse.Profile = BEE.UC_old_NotesToUse.eProfiles.Monophony
            '
            'FRM_PerfectPitch_Monophony
            '
            resources.ApplyResources(Me, "$this")
            Me.BackColor = System.Drawing.Color.DodgerBlue
            Me.ControlBox = False
            Me.Controls.Add(Me.UC_old_NotesToUse)
            Me.Controls.Add(Me.UC_Bravo)
            Me.Controls.Add(Me.UC_ScoreByNotePanel)
            Me.Controls.Add(Me.UC_AnswerTimePanel)
            Me.Controls.Add(Me.UC_GO_Button)
            Me.Controls.Add(Me.Panel3)
            Me.Controls.Add(Me.Panel2)
            Me.Controls.Add(Me.CMD_X)
            Me.Controls.Add(Me.LBL_Titre)
            Me.Controls.Add(Me.PNL_Clavier)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.KeyPreview = True
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.Name = "FRM_PerfectPitch_Monophony"
            Me.PNL_Clavier.ResumeLayout(False)
            Me.Panel2.ResumeLayout(False)
            Me.Panel3.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub
    Friend WithEvents CMD_Reponse As System.Windows.Forms.Button
    Friend WithEvents CMD_Reset As System.Windows.Forms.Button
    Friend WithEvents LBL_Titre As System.Windows.Forms.Label
    Friend WithEvents CMD_X As System.Windows.Forms.Button
    Friend WithEvents PNL_Clavier As System.Windows.Forms.Panel
        Friend WithEvents CMD_MIDI As System.Windows.Forms.Button
        Friend WithEvents Panel2 As System.Windows.Forms.Panel
        Friend WithEvents LST_Confusions As System.Windows.Forms.ListBox
        Friend WithEvents Label66 As System.Windows.Forms.Label
        Friend WithEvents Panel3 As System.Windows.Forms.Panel
        Friend WithEvents CtL_Piano As Piano.CTL_Piano
    Friend WithEvents UC_AnswerTimePanel As UC_AnswerTimePanel
    Friend WithEvents UC_ScoreByNotePanel As UC_ScoreByNotePanel
    Friend WithEvents UC_Bravo As UC_Bravo
    Friend WithEvents UC_old_NotesToUse As UC_old_NotesToUse
    Public WithEvents UC_GO_Button As UC_GO_Button
End Class
