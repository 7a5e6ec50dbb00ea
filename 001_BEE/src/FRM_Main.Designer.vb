<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Main
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Main))
        Me.LBL_Titre = New System.Windows.Forms.Label
        Me.CMD_X = New System.Windows.Forms.Button
        Me.CMD_Credits = New System.Windows.Forms.Button
        Me.CMD_PerfectPitch = New System.Windows.Forms.Button
        Me.CMD_TuneIt = New System.Windows.Forms.Button
        Me.CMD_MIDI = New System.Windows.Forms.Button
        Me.CMD_Theorie = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.CMD_PerfectChords = New System.Windows.Forms.Button
        Me.CMD_Update = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.CMD_PPitch_Poly = New System.Windows.Forms.Button
        Me.CMD_PerfectPitch_Distinction = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button4 = New System.Windows.Forms.Button
        Me.SuspendLayout()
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
        'CMD_Credits
        '
        Me.CMD_Credits.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_Credits, "CMD_Credits")
        Me.CMD_Credits.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Credits.Name = "CMD_Credits"
        Me.CMD_Credits.UseVisualStyleBackColor = False
        '
        'CMD_PerfectPitch
        '
        Me.CMD_PerfectPitch.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_PerfectPitch, "CMD_PerfectPitch")
        Me.CMD_PerfectPitch.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_PerfectPitch.Name = "CMD_PerfectPitch"
        Me.CMD_PerfectPitch.UseVisualStyleBackColor = False
        '
        'CMD_TuneIt
        '
        Me.CMD_TuneIt.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_TuneIt, "CMD_TuneIt")
        Me.CMD_TuneIt.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_TuneIt.Name = "CMD_TuneIt"
        Me.ToolTip.SetToolTip(Me.CMD_TuneIt, resources.GetString("CMD_TuneIt.ToolTip"))
        Me.CMD_TuneIt.UseVisualStyleBackColor = False
        '
        'CMD_MIDI
        '
        Me.CMD_MIDI.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_MIDI, "CMD_MIDI")
        Me.CMD_MIDI.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_MIDI.Name = "CMD_MIDI"
        Me.ToolTip.SetToolTip(Me.CMD_MIDI, resources.GetString("CMD_MIDI.ToolTip"))
        Me.CMD_MIDI.UseVisualStyleBackColor = False
        '
        'CMD_Theorie
        '
        Me.CMD_Theorie.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_Theorie, "CMD_Theorie")
        Me.CMD_Theorie.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Theorie.Name = "CMD_Theorie"
        Me.ToolTip.SetToolTip(Me.CMD_Theorie, resources.GetString("CMD_Theorie.ToolTip"))
        Me.CMD_Theorie.UseVisualStyleBackColor = False
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CMD_PerfectChords
        '
        Me.CMD_PerfectChords.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_PerfectChords, "CMD_PerfectChords")
        Me.CMD_PerfectChords.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_PerfectChords.Name = "CMD_PerfectChords"
        Me.ToolTip.SetToolTip(Me.CMD_PerfectChords, resources.GetString("CMD_PerfectChords.ToolTip"))
        Me.CMD_PerfectChords.UseVisualStyleBackColor = False
        '
        'CMD_Update
        '
        Me.CMD_Update.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_Update, "CMD_Update")
        Me.CMD_Update.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Update.Name = "CMD_Update"
        Me.ToolTip.SetToolTip(Me.CMD_Update, resources.GetString("CMD_Update.ToolTip"))
        Me.CMD_Update.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Button2.Name = "Button2"
        Me.ToolTip.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = False
        '
        'CMD_PPitch_Poly
        '
        Me.CMD_PPitch_Poly.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_PPitch_Poly, "CMD_PPitch_Poly")
        Me.CMD_PPitch_Poly.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_PPitch_Poly.Name = "CMD_PPitch_Poly"
        Me.ToolTip.SetToolTip(Me.CMD_PPitch_Poly, resources.GetString("CMD_PPitch_Poly.ToolTip"))
        Me.CMD_PPitch_Poly.UseVisualStyleBackColor = False
        '
        'CMD_PerfectPitch_Distinction
        '
        Me.CMD_PerfectPitch_Distinction.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_PerfectPitch_Distinction, "CMD_PerfectPitch_Distinction")
        Me.CMD_PerfectPitch_Distinction.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_PerfectPitch_Distinction.Name = "CMD_PerfectPitch_Distinction"
        Me.CMD_PerfectPitch_Distinction.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Button3.Name = "Button3"
        Me.ToolTip.SetToolTip(Me.Button3, resources.GetString("Button3.ToolTip"))
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ToolTip
        '
        Me.ToolTip.IsBalloon = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'FRM_Main
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.ControlBox = False
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.CMD_PerfectPitch_Distinction)
        Me.Controls.Add(Me.CMD_PPitch_Poly)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CMD_Update)
        Me.Controls.Add(Me.CMD_PerfectChords)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CMD_Theorie)
        Me.Controls.Add(Me.CMD_MIDI)
        Me.Controls.Add(Me.CMD_TuneIt)
        Me.Controls.Add(Me.CMD_PerfectPitch)
        Me.Controls.Add(Me.CMD_Credits)
        Me.Controls.Add(Me.CMD_X)
        Me.Controls.Add(Me.LBL_Titre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FRM_Main"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LBL_Titre As System.Windows.Forms.Label
    Friend WithEvents CMD_X As System.Windows.Forms.Button
    Friend WithEvents CMD_Credits As System.Windows.Forms.Button
    Friend WithEvents CMD_PerfectPitch As System.Windows.Forms.Button
    Friend WithEvents CMD_TuneIt As System.Windows.Forms.Button
    Friend WithEvents CMD_MIDI As System.Windows.Forms.Button
    Friend WithEvents CMD_Theorie As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CMD_PerfectChords As System.Windows.Forms.Button
    Friend WithEvents CMD_Update As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CMD_PPitch_Poly As System.Windows.Forms.Button
    Friend WithEvents CMD_PerfectPitch_Distinction As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Button4 As System.Windows.Forms.Button

End Class
