<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Theorie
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
        Me.LBL_Titre = New System.Windows.Forms.Label()
        Me.CMD_X = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CtL_Octave = New Piano.CTL_Octave()
        Me.PNL_IntervalsActivator = New System.Windows.Forms.Panel()
        Me.CHK_Septieme = New System.Windows.Forms.CheckBox()
        Me.CHK_Sixte = New System.Windows.Forms.CheckBox()
        Me.CHK_Quinte = New System.Windows.Forms.CheckBox()
        Me.CHK_Quarte = New System.Windows.Forms.CheckBox()
        Me.CHK_Tiercemajeure = New System.Windows.Forms.CheckBox()
        Me.CHK_Tiercemineure = New System.Windows.Forms.CheckBox()
        Me.CHK_Seconde = New System.Windows.Forms.CheckBox()
        Me.PNL_Theorie_Info = New System.Windows.Forms.Panel()
        Me.LBL_Intervalle = New System.Windows.Forms.Label()
        Me.LBL_Tonique = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CHK_Auto = New System.Windows.Forms.CheckBox()
        Me.CMD_GO = New System.Windows.Forms.Button()
        Me.Panel2.SuspendLayout()
        Me.PNL_IntervalsActivator.SuspendLayout()
        Me.PNL_Theorie_Info.SuspendLayout()
        Me.SuspendLayout()
        '
        'LBL_Titre
        '
        Me.LBL_Titre.Dock = System.Windows.Forms.DockStyle.Top
        Me.LBL_Titre.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Titre.ForeColor = System.Drawing.Color.Black
        Me.LBL_Titre.Location = New System.Drawing.Point(0, 0)
        Me.LBL_Titre.Name = "LBL_Titre"
        Me.LBL_Titre.Size = New System.Drawing.Size(845, 74)
        Me.LBL_Titre.TabIndex = 111
        Me.LBL_Titre.Text = "Theorie"
        Me.LBL_Titre.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CMD_X
        '
        Me.CMD_X.BackColor = System.Drawing.Color.Black
        Me.CMD_X.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_X.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_X.Location = New System.Drawing.Point(793, 12)
        Me.CMD_X.Name = "CMD_X"
        Me.CMD_X.Size = New System.Drawing.Size(30, 28)
        Me.CMD_X.TabIndex = 115
        Me.CMD_X.Text = "X"
        Me.CMD_X.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CMD_X.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.CtL_Octave)
        Me.Panel2.Location = New System.Drawing.Point(23, 453)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(800, 140)
        Me.Panel2.TabIndex = 115
        '
        'CtL_Octave
        '
        Me.CtL_Octave.Location = New System.Drawing.Point(302, 3)
        Me.CtL_Octave.Name = "CtL_Octave"
        Me.CtL_Octave.Size = New System.Drawing.Size(196, 133)
        Me.CtL_Octave.TabIndex = 0
        '
        'PNL_IntervalsActivator
        '
        Me.PNL_IntervalsActivator.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PNL_IntervalsActivator.Controls.Add(Me.CHK_Septieme)
        Me.PNL_IntervalsActivator.Controls.Add(Me.CHK_Sixte)
        Me.PNL_IntervalsActivator.Controls.Add(Me.CHK_Quinte)
        Me.PNL_IntervalsActivator.Controls.Add(Me.CHK_Quarte)
        Me.PNL_IntervalsActivator.Controls.Add(Me.CHK_Tiercemajeure)
        Me.PNL_IntervalsActivator.Controls.Add(Me.CHK_Tiercemineure)
        Me.PNL_IntervalsActivator.Controls.Add(Me.CHK_Seconde)
        Me.PNL_IntervalsActivator.Location = New System.Drawing.Point(23, 93)
        Me.PNL_IntervalsActivator.Name = "PNL_IntervalsActivator"
        Me.PNL_IntervalsActivator.Size = New System.Drawing.Size(800, 140)
        Me.PNL_IntervalsActivator.TabIndex = 116
        '
        'CHK_Septieme
        '
        Me.CHK_Septieme.AutoSize = True
        Me.CHK_Septieme.Location = New System.Drawing.Point(473, 36)
        Me.CHK_Septieme.Name = "CHK_Septieme"
        Me.CHK_Septieme.Size = New System.Drawing.Size(70, 17)
        Me.CHK_Septieme.TabIndex = 6
        Me.CHK_Septieme.Tag = "11"
        Me.CHK_Septieme.Text = "Septième"
        Me.CHK_Septieme.UseVisualStyleBackColor = True
        '
        'CHK_Sixte
        '
        Me.CHK_Sixte.AutoSize = True
        Me.CHK_Sixte.Location = New System.Drawing.Point(334, 85)
        Me.CHK_Sixte.Name = "CHK_Sixte"
        Me.CHK_Sixte.Size = New System.Drawing.Size(49, 17)
        Me.CHK_Sixte.TabIndex = 5
        Me.CHK_Sixte.Tag = "9"
        Me.CHK_Sixte.Text = "Sixte"
        Me.CHK_Sixte.UseVisualStyleBackColor = True
        '
        'CHK_Quinte
        '
        Me.CHK_Quinte.AutoSize = True
        Me.CHK_Quinte.Checked = True
        Me.CHK_Quinte.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_Quinte.Location = New System.Drawing.Point(334, 36)
        Me.CHK_Quinte.Name = "CHK_Quinte"
        Me.CHK_Quinte.Size = New System.Drawing.Size(57, 17)
        Me.CHK_Quinte.TabIndex = 4
        Me.CHK_Quinte.Tag = "7"
        Me.CHK_Quinte.Text = "Quinte"
        Me.CHK_Quinte.UseVisualStyleBackColor = True
        '
        'CHK_Quarte
        '
        Me.CHK_Quarte.AutoSize = True
        Me.CHK_Quarte.Location = New System.Drawing.Point(168, 85)
        Me.CHK_Quarte.Name = "CHK_Quarte"
        Me.CHK_Quarte.Size = New System.Drawing.Size(58, 17)
        Me.CHK_Quarte.TabIndex = 3
        Me.CHK_Quarte.Tag = "5"
        Me.CHK_Quarte.Text = "Quarte"
        Me.CHK_Quarte.UseVisualStyleBackColor = True
        '
        'CHK_Tiercemajeure
        '
        Me.CHK_Tiercemajeure.AutoSize = True
        Me.CHK_Tiercemajeure.Checked = True
        Me.CHK_Tiercemajeure.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_Tiercemajeure.Location = New System.Drawing.Point(168, 36)
        Me.CHK_Tiercemajeure.Name = "CHK_Tiercemajeure"
        Me.CHK_Tiercemajeure.Size = New System.Drawing.Size(96, 17)
        Me.CHK_Tiercemajeure.TabIndex = 2
        Me.CHK_Tiercemajeure.Tag = "4"
        Me.CHK_Tiercemajeure.Text = "Tierce majeure"
        Me.CHK_Tiercemajeure.UseVisualStyleBackColor = True
        '
        'CHK_Tiercemineure
        '
        Me.CHK_Tiercemineure.AutoSize = True
        Me.CHK_Tiercemineure.Checked = True
        Me.CHK_Tiercemineure.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_Tiercemineure.Location = New System.Drawing.Point(20, 85)
        Me.CHK_Tiercemineure.Name = "CHK_Tiercemineure"
        Me.CHK_Tiercemineure.Size = New System.Drawing.Size(96, 17)
        Me.CHK_Tiercemineure.TabIndex = 1
        Me.CHK_Tiercemineure.Tag = "3"
        Me.CHK_Tiercemineure.Text = "Tierce mineure"
        Me.CHK_Tiercemineure.UseVisualStyleBackColor = True
        '
        'CHK_Seconde
        '
        Me.CHK_Seconde.AutoSize = True
        Me.CHK_Seconde.Location = New System.Drawing.Point(20, 36)
        Me.CHK_Seconde.Name = "CHK_Seconde"
        Me.CHK_Seconde.Size = New System.Drawing.Size(69, 17)
        Me.CHK_Seconde.TabIndex = 0
        Me.CHK_Seconde.Tag = "2"
        Me.CHK_Seconde.Text = "Seconde"
        Me.CHK_Seconde.UseVisualStyleBackColor = True
        '
        'PNL_Theorie_Info
        '
        Me.PNL_Theorie_Info.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PNL_Theorie_Info.Controls.Add(Me.LBL_Intervalle)
        Me.PNL_Theorie_Info.Controls.Add(Me.LBL_Tonique)
        Me.PNL_Theorie_Info.Controls.Add(Me.Label2)
        Me.PNL_Theorie_Info.Controls.Add(Me.Label1)
        Me.PNL_Theorie_Info.Location = New System.Drawing.Point(23, 382)
        Me.PNL_Theorie_Info.Name = "PNL_Theorie_Info"
        Me.PNL_Theorie_Info.Size = New System.Drawing.Size(800, 50)
        Me.PNL_Theorie_Info.TabIndex = 117
        '
        'LBL_Intervalle
        '
        Me.LBL_Intervalle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Intervalle.Location = New System.Drawing.Point(504, 10)
        Me.LBL_Intervalle.Name = "LBL_Intervalle"
        Me.LBL_Intervalle.Size = New System.Drawing.Size(264, 31)
        Me.LBL_Intervalle.TabIndex = 3
        Me.LBL_Intervalle.Text = "(Intervalle)"
        '
        'LBL_Tonique
        '
        Me.LBL_Tonique.AutoSize = True
        Me.LBL_Tonique.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Tonique.Location = New System.Drawing.Point(72, 10)
        Me.LBL_Tonique.Name = "LBL_Tonique"
        Me.LBL_Tonique.Size = New System.Drawing.Size(85, 24)
        Me.LBL_Tonique.TabIndex = 2
        Me.LBL_Tonique.Text = "(tonique)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(398, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Intervalle demandé:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tonique:"
        '
        'CHK_Auto
        '
        Me.CHK_Auto.AutoSize = True
        Me.CHK_Auto.BackColor = System.Drawing.Color.Black
        Me.CHK_Auto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CHK_Auto.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CHK_Auto.Location = New System.Drawing.Point(396, 340)
        Me.CHK_Auto.Name = "CHK_Auto"
        Me.CHK_Auto.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Auto.TabIndex = 108
        Me.CHK_Auto.Text = "AUTO"
        Me.CHK_Auto.UseVisualStyleBackColor = False
        '
        'CMD_GO
        '
        Me.CMD_GO.BackColor = System.Drawing.Color.Black
        Me.CMD_GO.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_GO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_GO.Location = New System.Drawing.Point(359, 291)
        Me.CMD_GO.Name = "CMD_GO"
        Me.CMD_GO.Size = New System.Drawing.Size(126, 70)
        Me.CMD_GO.TabIndex = 107
        Me.CMD_GO.Text = "GO"
        Me.CMD_GO.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CMD_GO.UseVisualStyleBackColor = False
        '
        'FRM_Theorie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.ClientSize = New System.Drawing.Size(845, 605)
        Me.ControlBox = False
        Me.Controls.Add(Me.PNL_Theorie_Info)
        Me.Controls.Add(Me.CHK_Auto)
        Me.Controls.Add(Me.PNL_IntervalsActivator)
        Me.Controls.Add(Me.CMD_GO)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.CMD_X)
        Me.Controls.Add(Me.LBL_Titre)
        Me.Name = "FRM_Theorie"
        Me.Text = "Théorie"
        Me.Panel2.ResumeLayout(False)
        Me.PNL_IntervalsActivator.ResumeLayout(False)
        Me.PNL_IntervalsActivator.PerformLayout()
        Me.PNL_Theorie_Info.ResumeLayout(False)
        Me.PNL_Theorie_Info.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LBL_Titre As System.Windows.Forms.Label
    Friend WithEvents CMD_X As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PNL_IntervalsActivator As System.Windows.Forms.Panel
    Friend WithEvents CHK_Seconde As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Septieme As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Sixte As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Quinte As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Quarte As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Tiercemajeure As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Tiercemineure As System.Windows.Forms.CheckBox
    Friend WithEvents PNL_Theorie_Info As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LBL_Intervalle As System.Windows.Forms.Label
    Friend WithEvents LBL_Tonique As System.Windows.Forms.Label
    Friend WithEvents CtL_Octave As Piano.CTL_Octave
    Friend WithEvents CHK_Auto As System.Windows.Forms.CheckBox
    Friend WithEvents CMD_GO As System.Windows.Forms.Button
End Class
