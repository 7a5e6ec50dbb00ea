<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_A_Unique_form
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_A_Unique_form))
        Me.CMD_X = New System.Windows.Forms.Button()
        Me.LBL_Titre = New System.Windows.Forms.Label()
        Me.PNL_Options = New System.Windows.Forms.Panel()
        Me.CMD_Reponse = New System.Windows.Forms.Button()
        Me.CMD_Reset = New System.Windows.Forms.Button()
        Me.CMD_MIDI = New System.Windows.Forms.Button()
        Me.PNL_Confusions = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.LST_Confusions = New System.Windows.Forms.ListBox()
        Me.CMD_No = New System.Windows.Forms.Button()
        Me.CMD_Yes = New System.Windows.Forms.Button()
        Me.PNL_Theorie_Info = New System.Windows.Forms.Panel()
        Me.LBL_Intervalle = New System.Windows.Forms.Label()
        Me.LBL_Tonique = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.UC_Tuner = New BEE.UC_Tuner()
        Me.UC_NotesToUse = New BEE.UC_NotesToUse()
        Me.UC_Tuning_Stats = New BEE.UC_Tuning_Stats()
        Me.UC_Question1 = New BEE.UC_Question()
        Me.UC_Piano = New BEE.UC_Piano()
        Me.UC_IntervalsToUse = New BEE.UC_IntervalsToUse()
        Me.UC_Menu = New BEE.UC_Menu()
        Me.UC_Bravo = New BEE.UC_Bravo()
        Me.UC_ScoreByNotePanel = New BEE.UC_ScoreByNotePanel()
        Me.UC_AnswerTimePanel = New BEE.UC_AnswerTimePanel()
        Me.UC_GO_Button = New BEE.UC_GO_Button()
        Me.FP_PPMono = New FormProfiler.COM_ControlProfiler(Me.components)
        Me.FP_PPDistinction = New FormProfiler.COM_ControlProfiler(Me.components)
        Me.FP_PPTuneIt = New FormProfiler.COM_ControlProfiler(Me.components)
        Me.FP_Theory_Intervals = New FormProfiler.COM_ControlProfiler(Me.components)
        Me.PNL_Options.SuspendLayout()
        Me.PNL_Confusions.SuspendLayout()
        Me.PNL_Theorie_Info.SuspendLayout()
        Me.SuspendLayout()
        '
        'CMD_X
        '
        Me.CMD_X.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CMD_X.BackColor = System.Drawing.Color.Black
        Me.CMD_X.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_X.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_X.Location = New System.Drawing.Point(786, 12)
        Me.CMD_X.Name = "CMD_X"
        Me.FP_PPTuneIt.SetProfilable(Me.CMD_X, False)
        Me.FP_PPMono.SetProfilable(Me.CMD_X, False)
        Me.FP_Theory_Intervals.SetProfilable(Me.CMD_X, False)
        Me.FP_PPDistinction.SetProfilable(Me.CMD_X, False)
        Me.FP_PPDistinction.SetProfileData(Me.CMD_X, Nothing)
        Me.FP_Theory_Intervals.SetProfileData(Me.CMD_X, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CMD_X, Nothing)
        Me.FP_PPTuneIt.SetProfileData(Me.CMD_X, Nothing)
        Me.FP_PPMono.SetSignature(Me.CMD_X, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.CMD_X, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.CMD_X, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.CMD_X, "Height;Width;Top;Left")
        Me.CMD_X.Size = New System.Drawing.Size(30, 28)
        Me.CMD_X.TabIndex = 112
        Me.CMD_X.Text = "X"
        Me.CMD_X.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CMD_X.UseVisualStyleBackColor = False
        Me.FP_PPDistinction.SetVisible(Me.CMD_X, True)
        Me.FP_PPMono.SetVisible(Me.CMD_X, True)
        Me.FP_PPTuneIt.SetVisible(Me.CMD_X, True)
        Me.FP_Theory_Intervals.SetVisible(Me.CMD_X, True)
        '
        'LBL_Titre
        '
        Me.LBL_Titre.Dock = System.Windows.Forms.DockStyle.Top
        Me.LBL_Titre.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!)
        Me.LBL_Titre.ForeColor = System.Drawing.Color.Black
        Me.LBL_Titre.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LBL_Titre.Location = New System.Drawing.Point(0, 0)
        Me.LBL_Titre.Name = "LBL_Titre"
        Me.FP_PPMono.SetProfilable(Me.LBL_Titre, False)
        Me.FP_PPTuneIt.SetProfilable(Me.LBL_Titre, False)
        Me.FP_Theory_Intervals.SetProfilable(Me.LBL_Titre, False)
        Me.FP_PPDistinction.SetProfilable(Me.LBL_Titre, False)
        Me.FP_PPDistinction.SetProfileData(Me.LBL_Titre, Nothing)
        Me.FP_PPMono.SetProfileData(Me.LBL_Titre, Nothing)
        Me.FP_Theory_Intervals.SetProfileData(Me.LBL_Titre, Nothing)
        Me.FP_PPTuneIt.SetProfileData(Me.LBL_Titre, Nothing)
        Me.FP_Theory_Intervals.SetSignature(Me.LBL_Titre, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.LBL_Titre, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.LBL_Titre, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.LBL_Titre, "Height;Width;Top;Left")
        Me.LBL_Titre.Size = New System.Drawing.Size(828, 62)
        Me.LBL_Titre.TabIndex = 150
        Me.LBL_Titre.Text = "BE²"
        Me.LBL_Titre.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FP_PPMono.SetVisible(Me.LBL_Titre, True)
        Me.FP_PPTuneIt.SetVisible(Me.LBL_Titre, True)
        Me.FP_PPDistinction.SetVisible(Me.LBL_Titre, True)
        Me.FP_Theory_Intervals.SetVisible(Me.LBL_Titre, True)
        '
        'PNL_Options
        '
        Me.PNL_Options.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PNL_Options.Controls.Add(Me.CMD_Reponse)
        Me.PNL_Options.Controls.Add(Me.CMD_Reset)
        Me.PNL_Options.Controls.Add(Me.CMD_MIDI)
        Me.PNL_Options.Location = New System.Drawing.Point(413, 345)
        Me.PNL_Options.Name = "PNL_Options"
        Me.FP_PPDistinction.SetProfilable(Me.PNL_Options, True)
        Me.FP_PPMono.SetProfilable(Me.PNL_Options, True)
        Me.FP_Theory_Intervals.SetProfilable(Me.PNL_Options, True)
        Me.FP_PPTuneIt.SetProfilable(Me.PNL_Options, True)
        Me.FP_Theory_Intervals.SetProfileData(Me.PNL_Options, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_Options Height=""0"" Width=""0"" Top=""345"" Left=""41" & _
                "3"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.PNL_Options, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_Options Height=""0"" Width=""0"" Top=""345"" Left=""41" & _
                "3"" />")
        Me.FP_PPMono.SetProfileData(Me.PNL_Options, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_Options Height=""140"" Width=""400"" Top=""345"" Left=""41" & _
                "3"" />")
        Me.FP_PPDistinction.SetProfileData(Me.PNL_Options, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_Options Height=""140"" Width=""400"" Top=""345"" Left=""41" & _
                "3"" />")
        Me.FP_PPDistinction.SetSignature(Me.PNL_Options, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.PNL_Options, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.PNL_Options, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.PNL_Options, "Height;Width;Top;Left")
        Me.PNL_Options.Size = New System.Drawing.Size(0, 0)
        Me.PNL_Options.TabIndex = 156
        Me.FP_PPDistinction.SetVisible(Me.PNL_Options, True)
        Me.FP_PPMono.SetVisible(Me.PNL_Options, True)
        Me.FP_PPTuneIt.SetVisible(Me.PNL_Options, False)
        Me.FP_Theory_Intervals.SetVisible(Me.PNL_Options, False)
        '
        'CMD_Reponse
        '
        Me.CMD_Reponse.BackColor = System.Drawing.Color.Black
        Me.CMD_Reponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CMD_Reponse.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Reponse.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CMD_Reponse.Location = New System.Drawing.Point(12, 26)
        Me.CMD_Reponse.Name = "CMD_Reponse"
        Me.FP_PPTuneIt.SetProfilable(Me.CMD_Reponse, False)
        Me.FP_PPMono.SetProfilable(Me.CMD_Reponse, False)
        Me.FP_Theory_Intervals.SetProfilable(Me.CMD_Reponse, False)
        Me.FP_PPDistinction.SetProfilable(Me.CMD_Reponse, False)
        Me.FP_PPDistinction.SetProfileData(Me.CMD_Reponse, Nothing)
        Me.FP_Theory_Intervals.SetProfileData(Me.CMD_Reponse, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CMD_Reponse, Nothing)
        Me.FP_PPTuneIt.SetProfileData(Me.CMD_Reponse, Nothing)
        Me.FP_PPMono.SetSignature(Me.CMD_Reponse, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.CMD_Reponse, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.CMD_Reponse, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.CMD_Reponse, "Height;Width;Top;Left")
        Me.CMD_Reponse.Size = New System.Drawing.Size(176, 30)
        Me.CMD_Reponse.TabIndex = 134
        Me.CMD_Reponse.Text = "AFFICHER LA REPONSE"
        Me.CMD_Reponse.UseVisualStyleBackColor = False
        Me.FP_PPDistinction.SetVisible(Me.CMD_Reponse, True)
        Me.FP_PPMono.SetVisible(Me.CMD_Reponse, True)
        Me.FP_PPTuneIt.SetVisible(Me.CMD_Reponse, True)
        Me.FP_Theory_Intervals.SetVisible(Me.CMD_Reponse, True)
        '
        'CMD_Reset
        '
        Me.CMD_Reset.BackColor = System.Drawing.Color.Black
        Me.CMD_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CMD_Reset.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Reset.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CMD_Reset.Location = New System.Drawing.Point(12, 78)
        Me.CMD_Reset.Name = "CMD_Reset"
        Me.FP_PPTuneIt.SetProfilable(Me.CMD_Reset, False)
        Me.FP_PPMono.SetProfilable(Me.CMD_Reset, False)
        Me.FP_Theory_Intervals.SetProfilable(Me.CMD_Reset, False)
        Me.FP_PPDistinction.SetProfilable(Me.CMD_Reset, False)
        Me.FP_PPDistinction.SetProfileData(Me.CMD_Reset, Nothing)
        Me.FP_Theory_Intervals.SetProfileData(Me.CMD_Reset, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CMD_Reset, Nothing)
        Me.FP_PPTuneIt.SetProfileData(Me.CMD_Reset, Nothing)
        Me.FP_PPMono.SetSignature(Me.CMD_Reset, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.CMD_Reset, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.CMD_Reset, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.CMD_Reset, "Height;Width;Top;Left")
        Me.CMD_Reset.Size = New System.Drawing.Size(176, 30)
        Me.CMD_Reset.TabIndex = 104
        Me.CMD_Reset.Text = "STATISTIQUES A ZERO"
        Me.CMD_Reset.UseVisualStyleBackColor = False
        Me.FP_PPDistinction.SetVisible(Me.CMD_Reset, True)
        Me.FP_PPMono.SetVisible(Me.CMD_Reset, True)
        Me.FP_PPTuneIt.SetVisible(Me.CMD_Reset, True)
        Me.FP_Theory_Intervals.SetVisible(Me.CMD_Reset, True)
        '
        'CMD_MIDI
        '
        Me.CMD_MIDI.BackColor = System.Drawing.Color.Black
        Me.CMD_MIDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CMD_MIDI.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_MIDI.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CMD_MIDI.Location = New System.Drawing.Point(205, 26)
        Me.CMD_MIDI.Name = "CMD_MIDI"
        Me.FP_PPTuneIt.SetProfilable(Me.CMD_MIDI, False)
        Me.FP_PPMono.SetProfilable(Me.CMD_MIDI, False)
        Me.FP_Theory_Intervals.SetProfilable(Me.CMD_MIDI, False)
        Me.FP_PPDistinction.SetProfilable(Me.CMD_MIDI, False)
        Me.FP_PPDistinction.SetProfileData(Me.CMD_MIDI, Nothing)
        Me.FP_Theory_Intervals.SetProfileData(Me.CMD_MIDI, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CMD_MIDI, Nothing)
        Me.FP_PPTuneIt.SetProfileData(Me.CMD_MIDI, Nothing)
        Me.FP_PPMono.SetSignature(Me.CMD_MIDI, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.CMD_MIDI, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.CMD_MIDI, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.CMD_MIDI, "Height;Width;Top;Left")
        Me.CMD_MIDI.Size = New System.Drawing.Size(176, 30)
        Me.CMD_MIDI.TabIndex = 117
        Me.CMD_MIDI.Text = "CONFIGURATION MIDI"
        Me.CMD_MIDI.UseVisualStyleBackColor = False
        Me.FP_PPDistinction.SetVisible(Me.CMD_MIDI, True)
        Me.FP_PPMono.SetVisible(Me.CMD_MIDI, True)
        Me.FP_PPTuneIt.SetVisible(Me.CMD_MIDI, True)
        Me.FP_Theory_Intervals.SetVisible(Me.CMD_MIDI, True)
        '
        'PNL_Confusions
        '
        Me.PNL_Confusions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PNL_Confusions.Controls.Add(Me.Label66)
        Me.PNL_Confusions.Controls.Add(Me.LST_Confusions)
        Me.PNL_Confusions.Location = New System.Drawing.Point(413, 205)
        Me.PNL_Confusions.Name = "PNL_Confusions"
        Me.FP_PPDistinction.SetProfilable(Me.PNL_Confusions, True)
        Me.FP_PPMono.SetProfilable(Me.PNL_Confusions, True)
        Me.FP_Theory_Intervals.SetProfilable(Me.PNL_Confusions, True)
        Me.FP_PPTuneIt.SetProfilable(Me.PNL_Confusions, True)
        Me.FP_Theory_Intervals.SetProfileData(Me.PNL_Confusions, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_Confusions Height=""0"" Width=""0"" Top=""205"" " & _
                "Left=""413"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.PNL_Confusions, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_Confusions Height=""0"" Width=""0"" Top=""205"" " & _
                "Left=""413"" />")
        Me.FP_PPMono.SetProfileData(Me.PNL_Confusions, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_Confusions Height=""140"" Width=""400"" Top=""205"" " & _
                "Left=""413"" />")
        Me.FP_PPDistinction.SetProfileData(Me.PNL_Confusions, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_Confusions Height=""0"" Width=""0"" Top=""205"" " & _
                "Left=""413"" />")
        Me.FP_PPDistinction.SetSignature(Me.PNL_Confusions, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.PNL_Confusions, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.PNL_Confusions, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.PNL_Confusions, "Height;Width;Top;Left")
        Me.PNL_Confusions.Size = New System.Drawing.Size(0, 0)
        Me.PNL_Confusions.TabIndex = 155
        Me.FP_PPDistinction.SetVisible(Me.PNL_Confusions, False)
        Me.FP_PPMono.SetVisible(Me.PNL_Confusions, True)
        Me.FP_PPTuneIt.SetVisible(Me.PNL_Confusions, False)
        Me.FP_Theory_Intervals.SetVisible(Me.PNL_Confusions, False)
        '
        'Label66
        '
        Me.Label66.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(0, 0)
        Me.Label66.Name = "Label66"
        Me.FP_PPMono.SetProfilable(Me.Label66, False)
        Me.FP_PPTuneIt.SetProfilable(Me.Label66, False)
        Me.FP_PPDistinction.SetProfilable(Me.Label66, False)
        Me.FP_Theory_Intervals.SetProfilable(Me.Label66, False)
        Me.FP_PPTuneIt.SetProfileData(Me.Label66, Nothing)
        Me.FP_PPDistinction.SetProfileData(Me.Label66, Nothing)
        Me.FP_Theory_Intervals.SetProfileData(Me.Label66, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label66, Nothing)
        Me.FP_PPDistinction.SetSignature(Me.Label66, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.Label66, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.Label66, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.Label66, "Height;Width;Top;Left")
        Me.Label66.Size = New System.Drawing.Size(0, 23)
        Me.Label66.TabIndex = 13
        Me.Label66.Text = "Confusions"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FP_PPTuneIt.SetVisible(Me.Label66, True)
        Me.FP_PPDistinction.SetVisible(Me.Label66, True)
        Me.FP_PPMono.SetVisible(Me.Label66, True)
        Me.FP_Theory_Intervals.SetVisible(Me.Label66, True)
        '
        'LST_Confusions
        '
        Me.LST_Confusions.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.LST_Confusions.BackColor = System.Drawing.Color.DodgerBlue
        Me.LST_Confusions.FormattingEnabled = True
        Me.LST_Confusions.Location = New System.Drawing.Point(-194, -110)
        Me.LST_Confusions.Name = "LST_Confusions"
        Me.FP_PPDistinction.SetProfilable(Me.LST_Confusions, False)
        Me.FP_PPMono.SetProfilable(Me.LST_Confusions, False)
        Me.FP_PPTuneIt.SetProfilable(Me.LST_Confusions, False)
        Me.FP_Theory_Intervals.SetProfilable(Me.LST_Confusions, False)
        Me.FP_PPTuneIt.SetProfileData(Me.LST_Confusions, Nothing)
        Me.FP_Theory_Intervals.SetProfileData(Me.LST_Confusions, Nothing)
        Me.FP_PPMono.SetProfileData(Me.LST_Confusions, Nothing)
        Me.FP_PPDistinction.SetProfileData(Me.LST_Confusions, Nothing)
        Me.FP_PPDistinction.SetSignature(Me.LST_Confusions, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.LST_Confusions, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.LST_Confusions, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.LST_Confusions, "Height;Width;Top;Left")
        Me.LST_Confusions.Size = New System.Drawing.Size(401, 108)
        Me.LST_Confusions.TabIndex = 14
        Me.FP_Theory_Intervals.SetVisible(Me.LST_Confusions, True)
        Me.FP_PPDistinction.SetVisible(Me.LST_Confusions, True)
        Me.FP_PPTuneIt.SetVisible(Me.LST_Confusions, True)
        Me.FP_PPMono.SetVisible(Me.LST_Confusions, True)
        '
        'CMD_No
        '
        Me.CMD_No.BackColor = System.Drawing.Color.Black
        Me.CMD_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.CMD_No.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_No.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CMD_No.Location = New System.Drawing.Point(215, 402)
        Me.CMD_No.Name = "CMD_No"
        Me.FP_PPTuneIt.SetProfilable(Me.CMD_No, True)
        Me.FP_PPMono.SetProfilable(Me.CMD_No, True)
        Me.FP_Theory_Intervals.SetProfilable(Me.CMD_No, True)
        Me.FP_PPDistinction.SetProfilable(Me.CMD_No, True)
        Me.FP_PPDistinction.SetProfileData(Me.CMD_No, "<?xml version=""1.0"" encoding=""utf-16""?><CMD_No Height=""52"" Width=""165"" Top=""402"" Left=""2" & _
                "15"" />")
        Me.FP_Theory_Intervals.SetProfileData(Me.CMD_No, "<?xml version=""1.0"" encoding=""utf-16""?><CMD_No Height=""0"" Width=""0"" Top=""402"" Left=""2" & _
                "15"" />")
        Me.FP_PPMono.SetProfileData(Me.CMD_No, "<?xml version=""1.0"" encoding=""utf-16""?><CMD_No Height=""0"" Width=""0"" Top=""402"" Left=""2" & _
                "15"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.CMD_No, "<?xml version=""1.0"" encoding=""utf-16""?><CMD_No Height=""0"" Width=""0"" Top=""402"" Left=""2" & _
                "15"" />")
        Me.FP_PPMono.SetSignature(Me.CMD_No, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.CMD_No, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.CMD_No, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.CMD_No, "Height;Width;Top;Left")
        Me.CMD_No.Size = New System.Drawing.Size(0, 0)
        Me.CMD_No.TabIndex = 165
        Me.CMD_No.Text = "NON"
        Me.CMD_No.UseVisualStyleBackColor = False
        Me.FP_PPDistinction.SetVisible(Me.CMD_No, True)
        Me.FP_PPMono.SetVisible(Me.CMD_No, False)
        Me.FP_PPTuneIt.SetVisible(Me.CMD_No, False)
        Me.FP_Theory_Intervals.SetVisible(Me.CMD_No, False)
        '
        'CMD_Yes
        '
        Me.CMD_Yes.BackColor = System.Drawing.Color.Black
        Me.CMD_Yes.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.CMD_Yes.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Yes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CMD_Yes.Location = New System.Drawing.Point(37, 402)
        Me.CMD_Yes.Name = "CMD_Yes"
        Me.FP_PPTuneIt.SetProfilable(Me.CMD_Yes, True)
        Me.FP_PPMono.SetProfilable(Me.CMD_Yes, True)
        Me.FP_Theory_Intervals.SetProfilable(Me.CMD_Yes, True)
        Me.FP_PPDistinction.SetProfilable(Me.CMD_Yes, True)
        Me.FP_PPDistinction.SetProfileData(Me.CMD_Yes, "<?xml version=""1.0"" encoding=""utf-16""?><CMD_Yes Height=""52"" Width=""165"" Top=""402"" Left=""3" & _
                "7"" />")
        Me.FP_Theory_Intervals.SetProfileData(Me.CMD_Yes, "<?xml version=""1.0"" encoding=""utf-16""?><CMD_Yes Height=""0"" Width=""0"" Top=""402"" Left=""3" & _
                "7"" />")
        Me.FP_PPMono.SetProfileData(Me.CMD_Yes, "<?xml version=""1.0"" encoding=""utf-16""?><CMD_Yes Height=""0"" Width=""0"" Top=""402"" Left=""3" & _
                "7"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.CMD_Yes, "<?xml version=""1.0"" encoding=""utf-16""?><CMD_Yes Height=""0"" Width=""0"" Top=""402"" Left=""3" & _
                "7"" />")
        Me.FP_PPMono.SetSignature(Me.CMD_Yes, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.CMD_Yes, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.CMD_Yes, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.CMD_Yes, "Height;Width;Top;Left")
        Me.CMD_Yes.Size = New System.Drawing.Size(0, 0)
        Me.CMD_Yes.TabIndex = 164
        Me.CMD_Yes.Text = "OUI"
        Me.CMD_Yes.UseVisualStyleBackColor = False
        Me.FP_PPDistinction.SetVisible(Me.CMD_Yes, True)
        Me.FP_PPMono.SetVisible(Me.CMD_Yes, False)
        Me.FP_PPTuneIt.SetVisible(Me.CMD_Yes, False)
        Me.FP_Theory_Intervals.SetVisible(Me.CMD_Yes, False)
        '
        'PNL_Theorie_Info
        '
        Me.PNL_Theorie_Info.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PNL_Theorie_Info.Controls.Add(Me.LBL_Intervalle)
        Me.PNL_Theorie_Info.Controls.Add(Me.LBL_Tonique)
        Me.PNL_Theorie_Info.Controls.Add(Me.Label44)
        Me.PNL_Theorie_Info.Controls.Add(Me.Label45)
        Me.PNL_Theorie_Info.Location = New System.Drawing.Point(13, 381)
        Me.PNL_Theorie_Info.Name = "PNL_Theorie_Info"
        Me.FP_PPDistinction.SetProfilable(Me.PNL_Theorie_Info, True)
        Me.FP_PPMono.SetProfilable(Me.PNL_Theorie_Info, True)
        Me.FP_Theory_Intervals.SetProfilable(Me.PNL_Theorie_Info, True)
        Me.FP_PPTuneIt.SetProfilable(Me.PNL_Theorie_Info, True)
        Me.FP_Theory_Intervals.SetProfileData(Me.PNL_Theorie_Info, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_Theorie_Info Height=""0"" Width=""0"" Top=""381" & _
                """ Left=""13"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.PNL_Theorie_Info, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_Theorie_Info Height=""0"" Width=""0"" Top=""381" & _
                """ Left=""13"" />")
        Me.FP_PPMono.SetProfileData(Me.PNL_Theorie_Info, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_Theorie_Info Height=""0"" Width=""0"" Top=""381" & _
                """ Left=""13"" />")
        Me.FP_PPDistinction.SetProfileData(Me.PNL_Theorie_Info, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_Theorie_Info Height=""0"" Width=""0"" Top=""381" & _
                """ Left=""13"" />")
        Me.FP_PPDistinction.SetSignature(Me.PNL_Theorie_Info, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.PNL_Theorie_Info, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.PNL_Theorie_Info, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.PNL_Theorie_Info, "Height;Width;Top;Left")
        Me.PNL_Theorie_Info.Size = New System.Drawing.Size(0, 0)
        Me.PNL_Theorie_Info.TabIndex = 169
        Me.FP_PPDistinction.SetVisible(Me.PNL_Theorie_Info, False)
        Me.FP_PPMono.SetVisible(Me.PNL_Theorie_Info, False)
        Me.FP_PPTuneIt.SetVisible(Me.PNL_Theorie_Info, False)
        Me.FP_Theory_Intervals.SetVisible(Me.PNL_Theorie_Info, True)
        '
        'LBL_Intervalle
        '
        Me.LBL_Intervalle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Intervalle.Location = New System.Drawing.Point(504, 10)
        Me.LBL_Intervalle.Name = "LBL_Intervalle"
        Me.FP_PPMono.SetProfilable(Me.LBL_Intervalle, False)
        Me.FP_Theory_Intervals.SetProfilable(Me.LBL_Intervalle, False)
        Me.FP_PPTuneIt.SetProfilable(Me.LBL_Intervalle, False)
        Me.FP_PPDistinction.SetProfilable(Me.LBL_Intervalle, False)
        Me.FP_PPDistinction.SetProfileData(Me.LBL_Intervalle, Nothing)
        Me.FP_Theory_Intervals.SetProfileData(Me.LBL_Intervalle, Nothing)
        Me.FP_PPTuneIt.SetProfileData(Me.LBL_Intervalle, Nothing)
        Me.FP_PPMono.SetProfileData(Me.LBL_Intervalle, Nothing)
        Me.FP_Theory_Intervals.SetSignature(Me.LBL_Intervalle, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.LBL_Intervalle, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.LBL_Intervalle, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.LBL_Intervalle, "Height;Width;Top;Left")
        Me.LBL_Intervalle.Size = New System.Drawing.Size(264, 31)
        Me.LBL_Intervalle.TabIndex = 3
        Me.LBL_Intervalle.Text = "(Intervalle)"
        Me.FP_PPTuneIt.SetVisible(Me.LBL_Intervalle, True)
        Me.FP_Theory_Intervals.SetVisible(Me.LBL_Intervalle, True)
        Me.FP_PPMono.SetVisible(Me.LBL_Intervalle, True)
        Me.FP_PPDistinction.SetVisible(Me.LBL_Intervalle, True)
        '
        'LBL_Tonique
        '
        Me.LBL_Tonique.AutoSize = True
        Me.LBL_Tonique.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Tonique.Location = New System.Drawing.Point(72, 10)
        Me.LBL_Tonique.Name = "LBL_Tonique"
        Me.FP_PPMono.SetProfilable(Me.LBL_Tonique, False)
        Me.FP_PPTuneIt.SetProfilable(Me.LBL_Tonique, False)
        Me.FP_PPDistinction.SetProfilable(Me.LBL_Tonique, False)
        Me.FP_Theory_Intervals.SetProfilable(Me.LBL_Tonique, False)
        Me.FP_PPTuneIt.SetProfileData(Me.LBL_Tonique, Nothing)
        Me.FP_PPDistinction.SetProfileData(Me.LBL_Tonique, Nothing)
        Me.FP_Theory_Intervals.SetProfileData(Me.LBL_Tonique, Nothing)
        Me.FP_PPMono.SetProfileData(Me.LBL_Tonique, Nothing)
        Me.FP_PPDistinction.SetSignature(Me.LBL_Tonique, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.LBL_Tonique, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.LBL_Tonique, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.LBL_Tonique, "Height;Width;Top;Left")
        Me.LBL_Tonique.Size = New System.Drawing.Size(85, 24)
        Me.LBL_Tonique.TabIndex = 2
        Me.LBL_Tonique.Text = "(tonique)"
        Me.FP_PPTuneIt.SetVisible(Me.LBL_Tonique, True)
        Me.FP_PPDistinction.SetVisible(Me.LBL_Tonique, True)
        Me.FP_PPMono.SetVisible(Me.LBL_Tonique, True)
        Me.FP_Theory_Intervals.SetVisible(Me.LBL_Tonique, True)
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(398, 18)
        Me.Label44.Name = "Label44"
        Me.FP_PPMono.SetProfilable(Me.Label44, False)
        Me.FP_PPTuneIt.SetProfilable(Me.Label44, False)
        Me.FP_PPDistinction.SetProfilable(Me.Label44, False)
        Me.FP_Theory_Intervals.SetProfilable(Me.Label44, False)
        Me.FP_PPTuneIt.SetProfileData(Me.Label44, Nothing)
        Me.FP_PPDistinction.SetProfileData(Me.Label44, Nothing)
        Me.FP_Theory_Intervals.SetProfileData(Me.Label44, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label44, Nothing)
        Me.FP_PPDistinction.SetSignature(Me.Label44, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.Label44, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.Label44, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.Label44, "Height;Width;Top;Left")
        Me.Label44.Size = New System.Drawing.Size(100, 13)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "Intervalle demandé:"
        Me.FP_PPTuneIt.SetVisible(Me.Label44, True)
        Me.FP_PPDistinction.SetVisible(Me.Label44, True)
        Me.FP_PPMono.SetVisible(Me.Label44, True)
        Me.FP_Theory_Intervals.SetVisible(Me.Label44, True)
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(17, 18)
        Me.Label45.Name = "Label45"
        Me.FP_PPMono.SetProfilable(Me.Label45, False)
        Me.FP_PPTuneIt.SetProfilable(Me.Label45, False)
        Me.FP_PPDistinction.SetProfilable(Me.Label45, False)
        Me.FP_Theory_Intervals.SetProfilable(Me.Label45, False)
        Me.FP_Theory_Intervals.SetProfileData(Me.Label45, Nothing)
        Me.FP_PPTuneIt.SetProfileData(Me.Label45, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label45, Nothing)
        Me.FP_PPDistinction.SetProfileData(Me.Label45, Nothing)
        Me.FP_PPDistinction.SetSignature(Me.Label45, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.Label45, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.Label45, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.Label45, "Height;Width;Top;Left")
        Me.Label45.Size = New System.Drawing.Size(49, 13)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Tonique:"
        Me.FP_PPTuneIt.SetVisible(Me.Label45, True)
        Me.FP_PPMono.SetVisible(Me.Label45, True)
        Me.FP_Theory_Intervals.SetVisible(Me.Label45, True)
        Me.FP_PPDistinction.SetVisible(Me.Label45, True)
        '
        'UC_Tuner
        '
        Me.UC_Tuner.BackColor = System.Drawing.Color.DodgerBlue
        Me.UC_Tuner.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_Tuner.Location = New System.Drawing.Point(13, 345)
        Me.UC_Tuner.MinWindowSize = 0.5!
        Me.UC_Tuner.Name = "UC_Tuner"
        Me.FP_PPTuneIt.SetProfilable(Me.UC_Tuner, True)
        Me.FP_Theory_Intervals.SetProfilable(Me.UC_Tuner, True)
        Me.FP_PPMono.SetProfilable(Me.UC_Tuner, True)
        Me.FP_PPDistinction.SetProfilable(Me.UC_Tuner, True)
        Me.FP_PPMono.SetProfileData(Me.UC_Tuner, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Tuner Height=""0"" Width=""0"" Top=""345"" Left=""13"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.UC_Tuner, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Tuner Height=""140"" Width=""800"" Top=""345"" Left=""13"" />" & _
                "")
        Me.FP_PPDistinction.SetProfileData(Me.UC_Tuner, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Tuner Height=""0"" Width=""0"" Top=""345"" Left=""13"" />")
        Me.FP_Theory_Intervals.SetProfileData(Me.UC_Tuner, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Tuner Height=""0"" Width=""0"" Top=""345"" Left=""13"" />")
        Me.FP_PPTuneIt.SetSignature(Me.UC_Tuner, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.UC_Tuner, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.UC_Tuner, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.UC_Tuner, "Height;Width;Top;Left")
        Me.UC_Tuner.Size = New System.Drawing.Size(0, 0)
        Me.UC_Tuner.TabIndex = 175
        Me.UC_Tuner.Value = 0.0!
        Me.FP_PPMono.SetVisible(Me.UC_Tuner, False)
        Me.FP_Theory_Intervals.SetVisible(Me.UC_Tuner, False)
        Me.FP_PPTuneIt.SetVisible(Me.UC_Tuner, True)
        Me.FP_PPDistinction.SetVisible(Me.UC_Tuner, False)
        '
        'UC_NotesToUse
        '
        Me.UC_NotesToUse.BackColor = System.Drawing.Color.DodgerBlue
        Me.UC_NotesToUse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_NotesToUse.Location = New System.Drawing.Point(13, 206)
        Me.UC_NotesToUse.Name = "UC_NotesToUse"
        Me.FP_PPTuneIt.SetProfilable(Me.UC_NotesToUse, True)
        Me.FP_PPDistinction.SetProfilable(Me.UC_NotesToUse, True)
        Me.FP_Theory_Intervals.SetProfilable(Me.UC_NotesToUse, True)
        Me.FP_PPMono.SetProfilable(Me.UC_NotesToUse, True)
        Me.UC_NotesToUse.Profile = BEE.UC_NotesToUse.eProfiles.Tuning
        Me.FP_PPMono.SetProfileData(Me.UC_NotesToUse, "<?xml version=""1.0"" encoding=""utf-16""?><UC_NotesToUse Height=""140"" Width=""400"" Top=""345"" Left" & _
                "=""12"" Profile=""0"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.UC_NotesToUse, "<?xml version=""1.0"" encoding=""utf-16""?><UC_NotesToUse Height=""140"" Width=""400"" Top=""206"" Left" & _
                "=""13"" Profile=""2"" />")
        Me.FP_Theory_Intervals.SetProfileData(Me.UC_NotesToUse, "<?xml version=""1.0"" encoding=""utf-16""?><UC_NotesToUse Height=""0"" Width=""0"" Top=""206"" Left" & _
                "=""13"" Profile=""2"" />")
        Me.FP_PPDistinction.SetProfileData(Me.UC_NotesToUse, "<?xml version=""1.0"" encoding=""utf-16""?><UC_NotesToUse Height=""140"" Width=""400"" Top=""205"" Left" & _
                "=""13"" Profile=""1"" />")
        Me.FP_PPDistinction.SetSignature(Me.UC_NotesToUse, "Height;Width;Top;Left;Profile")
        Me.FP_Theory_Intervals.SetSignature(Me.UC_NotesToUse, "Height;Width;Top;Left;Profile")
        Me.FP_PPMono.SetSignature(Me.UC_NotesToUse, "Height;Width;Top;Left;Profile")
        Me.FP_PPTuneIt.SetSignature(Me.UC_NotesToUse, "Height;Width;Top;Left;Profile")
        Me.UC_NotesToUse.Size = New System.Drawing.Size(0, 0)
        Me.UC_NotesToUse.TabIndex = 174
        Me.FP_Theory_Intervals.SetVisible(Me.UC_NotesToUse, False)
        Me.FP_PPMono.SetVisible(Me.UC_NotesToUse, True)
        Me.FP_PPTuneIt.SetVisible(Me.UC_NotesToUse, True)
        Me.FP_PPDistinction.SetVisible(Me.UC_NotesToUse, True)
        '
        'UC_Tuning_Stats
        '
        Me.UC_Tuning_Stats.BackColor = System.Drawing.Color.DodgerBlue
        Me.UC_Tuning_Stats.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_Tuning_Stats.Location = New System.Drawing.Point(13, 65)
        Me.UC_Tuning_Stats.Name = "UC_Tuning_Stats"
        Me.FP_Theory_Intervals.SetProfilable(Me.UC_Tuning_Stats, True)
        Me.FP_PPTuneIt.SetProfilable(Me.UC_Tuning_Stats, True)
        Me.FP_PPDistinction.SetProfilable(Me.UC_Tuning_Stats, True)
        Me.FP_PPMono.SetProfilable(Me.UC_Tuning_Stats, True)
        Me.FP_Theory_Intervals.SetProfileData(Me.UC_Tuning_Stats, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Tuning_Stats Height=""0"" Width=""0"" Top=""65"" Le" & _
                "ft=""13"" />")
        Me.FP_PPDistinction.SetProfileData(Me.UC_Tuning_Stats, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Tuning_Stats Height=""0"" Width=""0"" Top=""65"" Le" & _
                "ft=""13"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.UC_Tuning_Stats, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Tuning_Stats Height=""140"" Width=""800"" Top=""65"" Le" & _
                "ft=""13"" />")
        Me.FP_PPMono.SetProfileData(Me.UC_Tuning_Stats, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Tuning_Stats Height=""0"" Width=""0"" Top=""65"" Le" & _
                "ft=""13"" />")
        Me.FP_PPMono.SetSignature(Me.UC_Tuning_Stats, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.UC_Tuning_Stats, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.UC_Tuning_Stats, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.UC_Tuning_Stats, "Height;Width;Top;Left")
        Me.UC_Tuning_Stats.Size = New System.Drawing.Size(0, 0)
        Me.UC_Tuning_Stats.TabIndex = 173
        Me.FP_PPTuneIt.SetVisible(Me.UC_Tuning_Stats, True)
        Me.FP_PPDistinction.SetVisible(Me.UC_Tuning_Stats, False)
        Me.FP_PPMono.SetVisible(Me.UC_Tuning_Stats, False)
        Me.FP_Theory_Intervals.SetVisible(Me.UC_Tuning_Stats, False)
        '
        'UC_Question1
        '
        Me.UC_Question1.BackColor = System.Drawing.Color.DodgerBlue
        Me.UC_Question1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_Question1.Location = New System.Drawing.Point(13, 426)
        Me.UC_Question1.Name = "UC_Question1"
        Me.FP_Theory_Intervals.SetProfilable(Me.UC_Question1, True)
        Me.FP_PPTuneIt.SetProfilable(Me.UC_Question1, True)
        Me.FP_PPDistinction.SetProfilable(Me.UC_Question1, True)
        Me.FP_PPMono.SetProfilable(Me.UC_Question1, True)
        Me.FP_Theory_Intervals.SetProfileData(Me.UC_Question1, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Question Height=""50"" Width=""800"" Top=""426"" L" & _
                "eft=""13"" />")
        Me.FP_PPDistinction.SetProfileData(Me.UC_Question1, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Question Height=""0"" Width=""0"" Top=""426"" Le" & _
                "ft=""13"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.UC_Question1, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Question Height=""0"" Width=""0"" Top=""426"" Le" & _
                "ft=""13"" />")
        Me.FP_PPMono.SetProfileData(Me.UC_Question1, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Question Height=""0"" Width=""0"" Top=""426"" Le" & _
                "ft=""13"" />")
        Me.FP_PPMono.SetSignature(Me.UC_Question1, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.UC_Question1, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.UC_Question1, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.UC_Question1, "Height;Width;Top;Left")
        Me.UC_Question1.Size = New System.Drawing.Size(800, 50)
        Me.UC_Question1.TabIndex = 172
        Me.FP_PPTuneIt.SetVisible(Me.UC_Question1, False)
        Me.FP_PPDistinction.SetVisible(Me.UC_Question1, False)
        Me.FP_PPMono.SetVisible(Me.UC_Question1, False)
        Me.FP_Theory_Intervals.SetVisible(Me.UC_Question1, True)
        '
        'UC_Piano
        '
        Me.UC_Piano.BackColor = System.Drawing.Color.Black
        Me.UC_Piano.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_Piano.Location = New System.Drawing.Point(13, 491)
        Me.UC_Piano.Name = "UC_Piano"
        Me.FP_PPTuneIt.SetProfilable(Me.UC_Piano, True)
        Me.FP_PPMono.SetProfilable(Me.UC_Piano, True)
        Me.FP_Theory_Intervals.SetProfilable(Me.UC_Piano, True)
        Me.FP_PPDistinction.SetProfilable(Me.UC_Piano, True)
        Me.UC_Piano.Profile = BEE.UC_Piano.eProfiles.Octave
        Me.FP_PPDistinction.SetProfileData(Me.UC_Piano, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Piano Height=""140"" Width=""800"" Top=""491"" Left" & _
                "=""13"" Profile=""0"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.UC_Piano, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Piano Height=""140"" Width=""800"" Top=""491"" Left" & _
                "=""13"" Profile=""0"" />")
        Me.FP_Theory_Intervals.SetProfileData(Me.UC_Piano, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Piano Height=""140"" Width=""800"" Top=""491"" Left" & _
                "=""13"" Profile=""1"" />")
        Me.FP_PPMono.SetProfileData(Me.UC_Piano, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Piano Height=""140"" Width=""800"" Top=""491"" Left" & _
                "=""13"" Profile=""0"" />")
        Me.FP_Theory_Intervals.SetSignature(Me.UC_Piano, "Height;Width;Top;Left;Profile")
        Me.FP_PPMono.SetSignature(Me.UC_Piano, "Height;Width;Top;Left;Profile")
        Me.FP_PPTuneIt.SetSignature(Me.UC_Piano, "Height;Width;Top;Left;Profile")
        Me.FP_PPDistinction.SetSignature(Me.UC_Piano, "Height;Width;Top;Left;Profile")
        Me.UC_Piano.Size = New System.Drawing.Size(800, 140)
        Me.UC_Piano.TabIndex = 171
        Me.FP_Theory_Intervals.SetVisible(Me.UC_Piano, True)
        Me.FP_PPDistinction.SetVisible(Me.UC_Piano, True)
        Me.FP_PPMono.SetVisible(Me.UC_Piano, True)
        Me.FP_PPTuneIt.SetVisible(Me.UC_Piano, True)
        '
        'UC_IntervalsToUse
        '
        Me.UC_IntervalsToUse.BackColor = System.Drawing.Color.DodgerBlue
        Me.UC_IntervalsToUse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_IntervalsToUse.Location = New System.Drawing.Point(13, 71)
        Me.UC_IntervalsToUse.Name = "UC_IntervalsToUse"
        Me.FP_Theory_Intervals.SetProfilable(Me.UC_IntervalsToUse, True)
        Me.FP_PPTuneIt.SetProfilable(Me.UC_IntervalsToUse, True)
        Me.FP_PPDistinction.SetProfilable(Me.UC_IntervalsToUse, True)
        Me.FP_PPMono.SetProfilable(Me.UC_IntervalsToUse, True)
        Me.FP_Theory_Intervals.SetProfileData(Me.UC_IntervalsToUse, "<?xml version=""1.0"" encoding=""utf-16""?><UC_IntervalsToUse Height=""140"" Width=""800"" To" & _
                "p=""71"" Left=""13"" />")
        Me.FP_PPDistinction.SetProfileData(Me.UC_IntervalsToUse, "<?xml version=""1.0"" encoding=""utf-16""?><UC_IntervalsToUse Height=""0"" Width=""0"" Top=""7" & _
                "1"" Left=""13"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.UC_IntervalsToUse, "<?xml version=""1.0"" encoding=""utf-16""?><UC_IntervalsToUse Height=""0"" Width=""0"" Top=""7" & _
                "1"" Left=""13"" />")
        Me.FP_PPMono.SetProfileData(Me.UC_IntervalsToUse, "<?xml version=""1.0"" encoding=""utf-16""?><UC_IntervalsToUse Height=""0"" Width=""0"" Top=""7" & _
                "1"" Left=""13"" />")
        Me.FP_PPMono.SetSignature(Me.UC_IntervalsToUse, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.UC_IntervalsToUse, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.UC_IntervalsToUse, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.UC_IntervalsToUse, "Height;Width;Top;Left")
        Me.UC_IntervalsToUse.Size = New System.Drawing.Size(800, 140)
        Me.UC_IntervalsToUse.TabIndex = 170
        Me.FP_PPTuneIt.SetVisible(Me.UC_IntervalsToUse, False)
        Me.FP_PPDistinction.SetVisible(Me.UC_IntervalsToUse, False)
        Me.FP_PPMono.SetVisible(Me.UC_IntervalsToUse, False)
        Me.FP_Theory_Intervals.SetVisible(Me.UC_IntervalsToUse, True)
        '
        'UC_Menu
        '
        Me.UC_Menu.BackColor = System.Drawing.Color.DodgerBlue
        Me.UC_Menu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_Menu.Location = New System.Drawing.Point(13, 33)
        Me.UC_Menu.Name = "UC_Menu"
        Me.FP_Theory_Intervals.SetProfilable(Me.UC_Menu, False)
        Me.FP_PPTuneIt.SetProfilable(Me.UC_Menu, False)
        Me.FP_PPDistinction.SetProfilable(Me.UC_Menu, False)
        Me.FP_PPMono.SetProfilable(Me.UC_Menu, False)
        Me.FP_PPTuneIt.SetProfileData(Me.UC_Menu, Nothing)
        Me.FP_PPMono.SetProfileData(Me.UC_Menu, Nothing)
        Me.FP_Theory_Intervals.SetProfileData(Me.UC_Menu, Nothing)
        Me.FP_PPDistinction.SetProfileData(Me.UC_Menu, Nothing)
        Me.FP_Theory_Intervals.SetSignature(Me.UC_Menu, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.UC_Menu, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.UC_Menu, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.UC_Menu, "Height;Width;Top;Left")
        Me.UC_Menu.Size = New System.Drawing.Size(800, 29)
        Me.UC_Menu.TabIndex = 167
        Me.FP_PPMono.SetVisible(Me.UC_Menu, True)
        Me.FP_Theory_Intervals.SetVisible(Me.UC_Menu, True)
        Me.FP_PPTuneIt.SetVisible(Me.UC_Menu, True)
        Me.FP_PPDistinction.SetVisible(Me.UC_Menu, True)
        '
        'UC_Bravo
        '
        Me.UC_Bravo.BackColor = System.Drawing.Color.DodgerBlue
        Me.UC_Bravo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_Bravo.Location = New System.Drawing.Point(13, 65)
        Me.UC_Bravo.Name = "UC_Bravo"
        Me.FP_Theory_Intervals.SetProfilable(Me.UC_Bravo, True)
        Me.FP_PPTuneIt.SetProfilable(Me.UC_Bravo, True)
        Me.FP_PPDistinction.SetProfilable(Me.UC_Bravo, True)
        Me.FP_PPMono.SetProfilable(Me.UC_Bravo, True)
        Me.FP_PPTuneIt.SetProfileData(Me.UC_Bravo, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Bravo Height=""0"" Width=""0"" Top=""65"" Left=""13"" />")
        Me.FP_PPMono.SetProfileData(Me.UC_Bravo, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Bravo Height=""140"" Width=""400"" Top=""65"" Left=""13"" />")
        Me.FP_Theory_Intervals.SetProfileData(Me.UC_Bravo, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Bravo Height=""0"" Width=""0"" Top=""65"" Left=""13"" />")
        Me.FP_PPDistinction.SetProfileData(Me.UC_Bravo, "<?xml version=""1.0"" encoding=""utf-16""?><UC_Bravo Height=""140"" Width=""400"" Top=""65"" Left=""13"" />")
        Me.FP_PPMono.SetSignature(Me.UC_Bravo, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.UC_Bravo, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.UC_Bravo, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.UC_Bravo, "Height;Width;Top;Left")
        Me.UC_Bravo.Size = New System.Drawing.Size(0, 0)
        Me.UC_Bravo.TabIndex = 159
        Me.FP_PPTuneIt.SetVisible(Me.UC_Bravo, False)
        Me.FP_PPMono.SetVisible(Me.UC_Bravo, True)
        Me.FP_Theory_Intervals.SetVisible(Me.UC_Bravo, False)
        Me.FP_PPDistinction.SetVisible(Me.UC_Bravo, True)
        '
        'UC_ScoreByNotePanel
        '
        Me.UC_ScoreByNotePanel.BackColor = System.Drawing.Color.DodgerBlue
        Me.UC_ScoreByNotePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_ScoreByNotePanel.Location = New System.Drawing.Point(413, 65)
        Me.UC_ScoreByNotePanel.Name = "UC_ScoreByNotePanel"
        Me.FP_Theory_Intervals.SetProfilable(Me.UC_ScoreByNotePanel, True)
        Me.FP_PPTuneIt.SetProfilable(Me.UC_ScoreByNotePanel, True)
        Me.FP_PPDistinction.SetProfilable(Me.UC_ScoreByNotePanel, True)
        Me.FP_PPMono.SetProfilable(Me.UC_ScoreByNotePanel, True)
        Me.FP_Theory_Intervals.SetProfileData(Me.UC_ScoreByNotePanel, "<?xml version=""1.0"" encoding=""utf-16""?><UC_ScoreByNotePanel Height=""0"" Width=""0"" To" & _
                "p=""65"" Left=""413"" />")
        Me.FP_PPDistinction.SetProfileData(Me.UC_ScoreByNotePanel, "<?xml version=""1.0"" encoding=""utf-16""?><UC_ScoreByNotePanel Height=""140"" Width=""400" & _
                """ Top=""65"" Left=""413"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.UC_ScoreByNotePanel, "<?xml version=""1.0"" encoding=""utf-16""?><UC_ScoreByNotePanel Height=""0"" Width=""0"" To" & _
                "p=""65"" Left=""413"" />")
        Me.FP_PPMono.SetProfileData(Me.UC_ScoreByNotePanel, "<?xml version=""1.0"" encoding=""utf-16""?><UC_ScoreByNotePanel Height=""140"" Width=""400" & _
                """ Top=""65"" Left=""413"" />")
        Me.FP_PPMono.SetSignature(Me.UC_ScoreByNotePanel, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.UC_ScoreByNotePanel, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.UC_ScoreByNotePanel, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.UC_ScoreByNotePanel, "Height;Width;Top;Left")
        Me.UC_ScoreByNotePanel.Size = New System.Drawing.Size(0, 0)
        Me.UC_ScoreByNotePanel.TabIndex = 158
        Me.FP_PPTuneIt.SetVisible(Me.UC_ScoreByNotePanel, False)
        Me.FP_PPDistinction.SetVisible(Me.UC_ScoreByNotePanel, True)
        Me.FP_PPMono.SetVisible(Me.UC_ScoreByNotePanel, True)
        Me.FP_Theory_Intervals.SetVisible(Me.UC_ScoreByNotePanel, False)
        '
        'UC_AnswerTimePanel
        '
        Me.UC_AnswerTimePanel.BackColor = System.Drawing.Color.DodgerBlue
        Me.UC_AnswerTimePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UC_AnswerTimePanel.Location = New System.Drawing.Point(413, 205)
        Me.UC_AnswerTimePanel.Name = "UC_AnswerTimePanel"
        Me.FP_Theory_Intervals.SetProfilable(Me.UC_AnswerTimePanel, True)
        Me.FP_PPTuneIt.SetProfilable(Me.UC_AnswerTimePanel, True)
        Me.FP_PPDistinction.SetProfilable(Me.UC_AnswerTimePanel, True)
        Me.FP_PPMono.SetProfilable(Me.UC_AnswerTimePanel, True)
        Me.FP_Theory_Intervals.SetProfileData(Me.UC_AnswerTimePanel, "<?xml version=""1.0"" encoding=""utf-16""?><UC_AnswerTimePanel Height=""0"" Width=""0"" Top=" & _
                """205"" Left=""413"" />")
        Me.FP_PPDistinction.SetProfileData(Me.UC_AnswerTimePanel, "<?xml version=""1.0"" encoding=""utf-16""?><UC_AnswerTimePanel Height=""140"" Width=""400"" To" & _
                "p=""205"" Left=""413"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.UC_AnswerTimePanel, "<?xml version=""1.0"" encoding=""utf-16""?><UC_AnswerTimePanel Height=""0"" Width=""0"" Top=" & _
                """205"" Left=""413"" />")
        Me.FP_PPMono.SetProfileData(Me.UC_AnswerTimePanel, "<?xml version=""1.0"" encoding=""utf-16""?><UC_AnswerTimePanel Height=""140"" Width=""400"" To" & _
                "p=""205"" Left=""13"" />")
        Me.FP_PPMono.SetSignature(Me.UC_AnswerTimePanel, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me.UC_AnswerTimePanel, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me.UC_AnswerTimePanel, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me.UC_AnswerTimePanel, "Height;Width;Top;Left")
        Me.UC_AnswerTimePanel.Size = New System.Drawing.Size(0, 0)
        Me.UC_AnswerTimePanel.TabIndex = 157
        Me.FP_PPTuneIt.SetVisible(Me.UC_AnswerTimePanel, False)
        Me.FP_PPDistinction.SetVisible(Me.UC_AnswerTimePanel, True)
        Me.FP_PPMono.SetVisible(Me.UC_AnswerTimePanel, True)
        Me.FP_Theory_Intervals.SetVisible(Me.UC_AnswerTimePanel, False)
        '
        'UC_GO_Button
        '
        Me.UC_GO_Button.AutoGO = False
        Me.UC_GO_Button.AutoRepeatDelay = 5
        Me.UC_GO_Button.AutoRepeatEnabled = False
        Me.UC_GO_Button.Location = New System.Drawing.Point(326, 645)
        Me.UC_GO_Button.Name = "UC_GO_Button"
        Me.FP_PPMono.SetProfilable(Me.UC_GO_Button, True)
        Me.FP_PPTuneIt.SetProfilable(Me.UC_GO_Button, True)
        Me.FP_PPDistinction.SetProfilable(Me.UC_GO_Button, True)
        Me.FP_Theory_Intervals.SetProfilable(Me.UC_GO_Button, True)
        Me.FP_PPMono.SetProfileData(Me.UC_GO_Button, "<?xml version=""1.0"" encoding=""utf-16""?><UC_GO_Button AutoRepeatEnabled=""True"" />")
        Me.FP_PPDistinction.SetProfileData(Me.UC_GO_Button, "<?xml version=""1.0"" encoding=""utf-16""?><UC_GO_Button AutoRepeatEnabled=""True"" />")
        Me.FP_Theory_Intervals.SetProfileData(Me.UC_GO_Button, "<?xml version=""1.0"" encoding=""utf-16""?><UC_GO_Button AutoRepeatEnabled=""False"" />")
        Me.FP_PPTuneIt.SetProfileData(Me.UC_GO_Button, "<?xml version=""1.0"" encoding=""utf-16""?><UC_GO_Button AutoRepeatEnabled=""False"" />")
        Me.FP_PPMono.SetSignature(Me.UC_GO_Button, "AutoRepeatEnabled")
        Me.FP_Theory_Intervals.SetSignature(Me.UC_GO_Button, "AutoRepeatEnabled")
        Me.FP_PPDistinction.SetSignature(Me.UC_GO_Button, "AutoRepeatEnabled")
        Me.FP_PPTuneIt.SetSignature(Me.UC_GO_Button, "AutoRepeatEnabled")
        Me.UC_GO_Button.Size = New System.Drawing.Size(176, 52)
        Me.UC_GO_Button.State = BEE.UC_GO_Button.eState.Go
        Me.UC_GO_Button.TabIndex = 153
        Me.FP_PPMono.SetVisible(Me.UC_GO_Button, True)
        Me.FP_Theory_Intervals.SetVisible(Me.UC_GO_Button, True)
        Me.FP_PPTuneIt.SetVisible(Me.UC_GO_Button, True)
        Me.FP_PPDistinction.SetVisible(Me.UC_GO_Button, True)
        '
        'FRM_A_Unique_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.ClientSize = New System.Drawing.Size(828, 723)
        Me.ControlBox = False
        Me.Controls.Add(Me.UC_Tuner)
        Me.Controls.Add(Me.UC_NotesToUse)
        Me.Controls.Add(Me.UC_Tuning_Stats)
        Me.Controls.Add(Me.UC_Question1)
        Me.Controls.Add(Me.UC_Piano)
        Me.Controls.Add(Me.UC_IntervalsToUse)
        Me.Controls.Add(Me.PNL_Theorie_Info)
        Me.Controls.Add(Me.UC_Menu)
        Me.Controls.Add(Me.CMD_No)
        Me.Controls.Add(Me.CMD_Yes)
        Me.Controls.Add(Me.UC_Bravo)
        Me.Controls.Add(Me.UC_ScoreByNotePanel)
        Me.Controls.Add(Me.UC_AnswerTimePanel)
        Me.Controls.Add(Me.PNL_Options)
        Me.Controls.Add(Me.PNL_Confusions)
        Me.Controls.Add(Me.UC_GO_Button)
        Me.Controls.Add(Me.CMD_X)
        Me.Controls.Add(Me.LBL_Titre)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_A_Unique_form"
        Me.FP_PPMono.SetProfilable(Me, False)
        Me.FP_PPDistinction.SetProfilable(Me, False)
        Me.FP_Theory_Intervals.SetProfilable(Me, False)
        Me.FP_PPTuneIt.SetProfilable(Me, False)
        Me.FP_PPTuneIt.SetProfileData(Me, Nothing)
        Me.FP_PPMono.SetProfileData(Me, Nothing)
        Me.FP_Theory_Intervals.SetProfileData(Me, Nothing)
        Me.FP_PPDistinction.SetProfileData(Me, Nothing)
        Me.FP_PPMono.SetSignature(Me, "Height;Width;Top;Left")
        Me.FP_Theory_Intervals.SetSignature(Me, "Height;Width;Top;Left")
        Me.FP_PPDistinction.SetSignature(Me, "Height;Width;Top;Left")
        Me.FP_PPTuneIt.SetSignature(Me, "Height;Width;Top;Left")
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "FRM_Template"
        Me.FP_PPMono.SetVisible(Me, True)
        Me.FP_PPTuneIt.SetVisible(Me, True)
        Me.FP_PPDistinction.SetVisible(Me, True)
        Me.FP_Theory_Intervals.SetVisible(Me, True)
        Me.PNL_Options.ResumeLayout(False)
        Me.PNL_Confusions.ResumeLayout(False)
        Me.PNL_Theorie_Info.ResumeLayout(False)
        Me.PNL_Theorie_Info.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMD_X As System.Windows.Forms.Button
    Friend WithEvents LBL_Titre As System.Windows.Forms.Label
    Friend WithEvents UC_GO_Button As BEE.UC_GO_Button
    Private WithEvents FP_PPDistinction As FormProfiler.COM_ControlProfiler
    Private WithEvents FP_PPMono As FormProfiler.COM_ControlProfiler
    Friend WithEvents UC_Bravo As BEE.UC_Bravo
    Friend WithEvents UC_ScoreByNotePanel As BEE.UC_ScoreByNotePanel
    Friend WithEvents UC_AnswerTimePanel As BEE.UC_AnswerTimePanel
    Friend WithEvents PNL_Options As System.Windows.Forms.Panel
    Friend WithEvents CMD_Reponse As System.Windows.Forms.Button
    Friend WithEvents CMD_Reset As System.Windows.Forms.Button
    Friend WithEvents CMD_MIDI As System.Windows.Forms.Button
    Friend WithEvents PNL_Confusions As System.Windows.Forms.Panel
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents LST_Confusions As System.Windows.Forms.ListBox
    Private WithEvents FP_PPTuneIt As FormProfiler.COM_ControlProfiler
    Private WithEvents FP_Theory_Intervals As FormProfiler.COM_ControlProfiler
    Friend WithEvents CMD_No As System.Windows.Forms.Button
    Friend WithEvents CMD_Yes As System.Windows.Forms.Button
    Friend WithEvents UC_Menu As BEE.UC_Menu
    Friend WithEvents PNL_Theorie_Info As System.Windows.Forms.Panel
    Friend WithEvents LBL_Intervalle As System.Windows.Forms.Label
    Friend WithEvents LBL_Tonique As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents UC_IntervalsToUse As BEE.UC_IntervalsToUse
    Friend WithEvents UC_Piano As BEE.UC_Piano
    Friend WithEvents UC_Question1 As BEE.UC_Question
    Friend WithEvents UC_Tuning_Stats As BEE.UC_Tuning_Stats
    Friend WithEvents UC_NotesToUse As BEE.UC_NotesToUse
    Friend WithEvents UC_Tuner As BEE.UC_Tuner

End Class
