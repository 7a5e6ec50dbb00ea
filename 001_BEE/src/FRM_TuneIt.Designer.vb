<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_TuneIt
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LBL_Titre = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CMB_Note = New System.Windows.Forms.ComboBox()
        Me.CMD_MIDI = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CMB_Mode = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.CMB_Instruments = New System.Windows.Forms.ComboBox()
        Me.PNL_Tuning = New System.Windows.Forms.Panel()
        Me.CMD_ShutUp = New System.Windows.Forms.Button()
        Me.CMD_Plus50 = New System.Windows.Forms.Button()
        Me.CMD_Moins50 = New System.Windows.Forms.Button()
        Me.CMD_Plus25 = New System.Windows.Forms.Button()
        Me.CMD_Centre = New System.Windows.Forms.Button()
        Me.CMD_Moins25 = New System.Windows.Forms.Button()
        Me.LBL_BR_High = New System.Windows.Forms.Label()
        Me.LBL_BR_Low = New System.Windows.Forms.Label()
        Me.CMD_GO = New System.Windows.Forms.Button()
        Me.CTL_Tuner = New System.Windows.Forms.HScrollBar()
        Me.LBL_Reponse = New System.Windows.Forms.Label()
        Me.CMD_Reponse = New System.Windows.Forms.Button()
        Me.CMD_X = New System.Windows.Forms.Button()
        Me.PNL_VuMeters = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CtL_VuMeter12 = New VuMeter.CTL_VuMeter()
        Me.CtL_VuMeter11 = New VuMeter.CTL_VuMeter()
        Me.CtL_VuMeter10 = New VuMeter.CTL_VuMeter()
        Me.CtL_VuMeter9 = New VuMeter.CTL_VuMeter()
        Me.CtL_VuMeter8 = New VuMeter.CTL_VuMeter()
        Me.CtL_VuMeter7 = New VuMeter.CTL_VuMeter()
        Me.CtL_VuMeter6 = New VuMeter.CTL_VuMeter()
        Me.CtL_VuMeter5 = New VuMeter.CTL_VuMeter()
        Me.CtL_VuMeter4 = New VuMeter.CTL_VuMeter()
        Me.VU_RE = New VuMeter.CTL_VuMeter()
        Me.CtL_VuMeter2 = New VuMeter.CTL_VuMeter()
        Me.VU_DO = New VuMeter.CTL_VuMeter()
        Me.VU_Answer = New VuMeter.CTL_VuMeter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PNL_Piano = New System.Windows.Forms.Panel()
        Me.CtL_Piano = New Piano.CTL_Piano()
        Me.Panel3.SuspendLayout()
        Me.PNL_Tuning.SuspendLayout()
        Me.PNL_VuMeters.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PNL_Piano.SuspendLayout()
        Me.SuspendLayout()
        '
        'LBL_Titre
        '
        Me.LBL_Titre.Font = New System.Drawing.Font("Whimsy TT", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Titre.ForeColor = System.Drawing.Color.Black
        Me.LBL_Titre.Location = New System.Drawing.Point(-2, -15)
        Me.LBL_Titre.Name = "LBL_Titre"
        Me.LBL_Titre.Size = New System.Drawing.Size(846, 74)
        Me.LBL_Titre.TabIndex = 111
        Me.LBL_Titre.Text = "Tune IT"
        Me.LBL_Titre.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.CMB_Note)
        Me.Panel3.Controls.Add(Me.CMD_MIDI)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.CMB_Mode)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.CMB_Instruments)
        Me.Panel3.Location = New System.Drawing.Point(423, 201)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(400, 140)
        Me.Panel3.TabIndex = 113
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 143
        Me.Label1.Text = "Note à utiliser:"
        '
        'CMB_Note
        '
        Me.CMB_Note.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Note.FormattingEnabled = True
        Me.CMB_Note.Items.AddRange(New Object() {"Note au hasard", "Se servir du piano"})
        Me.CMB_Note.Location = New System.Drawing.Point(92, 86)
        Me.CMB_Note.Name = "CMB_Note"
        Me.CMB_Note.Size = New System.Drawing.Size(156, 21)
        Me.CMB_Note.TabIndex = 142
        '
        'CMD_MIDI
        '
        Me.CMD_MIDI.BackColor = System.Drawing.Color.Black
        Me.CMD_MIDI.Font = New System.Drawing.Font("Whimsy TT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_MIDI.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_MIDI.Location = New System.Drawing.Point(318, 86)
        Me.CMD_MIDI.Name = "CMD_MIDI"
        Me.CMD_MIDI.Size = New System.Drawing.Size(48, 30)
        Me.CMD_MIDI.TabIndex = 118
        Me.CMD_MIDI.Text = "MIDI"
        Me.CMD_MIDI.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(43, 35)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 13)
        Me.Label14.TabIndex = 113
        Me.Label14.Text = "Mode:"
        '
        'CMB_Mode
        '
        Me.CMB_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Mode.FormattingEnabled = True
        Me.CMB_Mode.Items.AddRange(New Object() {"Exercice", "Écoute"})
        Me.CMB_Mode.Location = New System.Drawing.Point(92, 32)
        Me.CMB_Mode.Name = "CMB_Mode"
        Me.CMB_Mode.Size = New System.Drawing.Size(78, 21)
        Me.CMB_Mode.TabIndex = 112
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(27, 62)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(59, 13)
        Me.Label34.TabIndex = 111
        Me.Label34.Text = "Instrument:"
        '
        'CMB_Instruments
        '
        Me.CMB_Instruments.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Instruments.FormattingEnabled = True
        Me.CMB_Instruments.Location = New System.Drawing.Point(92, 59)
        Me.CMB_Instruments.Name = "CMB_Instruments"
        Me.CMB_Instruments.Size = New System.Drawing.Size(274, 21)
        Me.CMB_Instruments.TabIndex = 110
        '
        'PNL_Tuning
        '
        Me.PNL_Tuning.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PNL_Tuning.Controls.Add(Me.CMD_ShutUp)
        Me.PNL_Tuning.Controls.Add(Me.CMD_Plus50)
        Me.PNL_Tuning.Controls.Add(Me.CMD_Moins50)
        Me.PNL_Tuning.Controls.Add(Me.CMD_Plus25)
        Me.PNL_Tuning.Controls.Add(Me.CMD_Centre)
        Me.PNL_Tuning.Controls.Add(Me.CMD_Moins25)
        Me.PNL_Tuning.Controls.Add(Me.LBL_BR_High)
        Me.PNL_Tuning.Controls.Add(Me.LBL_BR_Low)
        Me.PNL_Tuning.Controls.Add(Me.CMD_GO)
        Me.PNL_Tuning.Controls.Add(Me.CTL_Tuner)
        Me.PNL_Tuning.Location = New System.Drawing.Point(24, 347)
        Me.PNL_Tuning.Name = "PNL_Tuning"
        Me.PNL_Tuning.Size = New System.Drawing.Size(800, 140)
        Me.PNL_Tuning.TabIndex = 114
        '
        'CMD_ShutUp
        '
        Me.CMD_ShutUp.BackColor = System.Drawing.Color.Black
        Me.CMD_ShutUp.Font = New System.Drawing.Font("Whimsy TT", 9.75!)
        Me.CMD_ShutUp.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_ShutUp.Location = New System.Drawing.Point(674, 95)
        Me.CMD_ShutUp.Name = "CMD_ShutUp"
        Me.CMD_ShutUp.Size = New System.Drawing.Size(104, 26)
        Me.CMD_ShutUp.TabIndex = 126
        Me.CMD_ShutUp.Text = "S H H H H !"
        Me.CMD_ShutUp.UseVisualStyleBackColor = False
        '
        'CMD_Plus50
        '
        Me.CMD_Plus50.BackColor = System.Drawing.Color.Black
        Me.CMD_Plus50.Font = New System.Drawing.Font("Whimsy TT", 9.75!)
        Me.CMD_Plus50.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Plus50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_Plus50.Location = New System.Drawing.Point(553, 11)
        Me.CMD_Plus50.Name = "CMD_Plus50"
        Me.CMD_Plus50.Size = New System.Drawing.Size(33, 33)
        Me.CMD_Plus50.TabIndex = 125
        Me.CMD_Plus50.Text = "50"
        Me.CMD_Plus50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_Plus50.UseVisualStyleBackColor = False
        '
        'CMD_Moins50
        '
        Me.CMD_Moins50.BackColor = System.Drawing.Color.Black
        Me.CMD_Moins50.Font = New System.Drawing.Font("Whimsy TT", 9.75!)
        Me.CMD_Moins50.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Moins50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_Moins50.Location = New System.Drawing.Point(209, 11)
        Me.CMD_Moins50.Name = "CMD_Moins50"
        Me.CMD_Moins50.Size = New System.Drawing.Size(33, 33)
        Me.CMD_Moins50.TabIndex = 124
        Me.CMD_Moins50.Text = "50"
        Me.CMD_Moins50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_Moins50.UseVisualStyleBackColor = False
        '
        'CMD_Plus25
        '
        Me.CMD_Plus25.BackColor = System.Drawing.Color.Black
        Me.CMD_Plus25.Font = New System.Drawing.Font("Whimsy TT", 9.75!)
        Me.CMD_Plus25.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Plus25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_Plus25.Location = New System.Drawing.Point(467, 11)
        Me.CMD_Plus25.Name = "CMD_Plus25"
        Me.CMD_Plus25.Size = New System.Drawing.Size(33, 33)
        Me.CMD_Plus25.TabIndex = 123
        Me.CMD_Plus25.Text = "25"
        Me.CMD_Plus25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_Plus25.UseVisualStyleBackColor = False
        '
        'CMD_Centre
        '
        Me.CMD_Centre.BackColor = System.Drawing.Color.Black
        Me.CMD_Centre.Font = New System.Drawing.Font("Whimsy TT", 9.75!)
        Me.CMD_Centre.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Centre.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_Centre.Location = New System.Drawing.Point(381, 11)
        Me.CMD_Centre.Name = "CMD_Centre"
        Me.CMD_Centre.Size = New System.Drawing.Size(33, 33)
        Me.CMD_Centre.TabIndex = 122
        Me.CMD_Centre.Text = "0"
        Me.CMD_Centre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_Centre.UseVisualStyleBackColor = False
        '
        'CMD_Moins25
        '
        Me.CMD_Moins25.BackColor = System.Drawing.Color.Black
        Me.CMD_Moins25.Font = New System.Drawing.Font("Whimsy TT", 9.75!)
        Me.CMD_Moins25.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Moins25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_Moins25.Location = New System.Drawing.Point(295, 11)
        Me.CMD_Moins25.Name = "CMD_Moins25"
        Me.CMD_Moins25.Size = New System.Drawing.Size(33, 33)
        Me.CMD_Moins25.TabIndex = 121
        Me.CMD_Moins25.Text = "25"
        Me.CMD_Moins25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CMD_Moins25.UseVisualStyleBackColor = False
        '
        'LBL_BR_High
        '
        Me.LBL_BR_High.AutoSize = True
        Me.LBL_BR_High.Location = New System.Drawing.Point(744, 33)
        Me.LBL_BR_High.Name = "LBL_BR_High"
        Me.LBL_BR_High.Size = New System.Drawing.Size(34, 13)
        Me.LBL_BR_High.TabIndex = 119
        Me.LBL_BR_High.Text = "0.000"
        Me.LBL_BR_High.Visible = False
        '
        'LBL_BR_Low
        '
        Me.LBL_BR_Low.AutoSize = True
        Me.LBL_BR_Low.Location = New System.Drawing.Point(17, 33)
        Me.LBL_BR_Low.Name = "LBL_BR_Low"
        Me.LBL_BR_Low.Size = New System.Drawing.Size(34, 13)
        Me.LBL_BR_Low.TabIndex = 118
        Me.LBL_BR_Low.Text = "0.000"
        Me.LBL_BR_Low.Visible = False
        '
        'CMD_GO
        '
        Me.CMD_GO.BackColor = System.Drawing.Color.Black
        Me.CMD_GO.Font = New System.Drawing.Font("Whimsy TT", 9.75!)
        Me.CMD_GO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_GO.Location = New System.Drawing.Point(340, 95)
        Me.CMD_GO.Name = "CMD_GO"
        Me.CMD_GO.Size = New System.Drawing.Size(118, 26)
        Me.CMD_GO.TabIndex = 112
        Me.CMD_GO.Text = "GO"
        Me.CMD_GO.UseVisualStyleBackColor = False
        '
        'CTL_Tuner
        '
        Me.CTL_Tuner.Enabled = False
        Me.CTL_Tuner.LargeChange = 1000
        Me.CTL_Tuner.Location = New System.Drawing.Point(20, 56)
        Me.CTL_Tuner.Maximum = 10000
        Me.CTL_Tuner.Minimum = -10000
        Me.CTL_Tuner.Name = "CTL_Tuner"
        Me.CTL_Tuner.Size = New System.Drawing.Size(758, 22)
        Me.CTL_Tuner.SmallChange = 100
        Me.CTL_Tuner.TabIndex = 113
        '
        'LBL_Reponse
        '
        Me.LBL_Reponse.AutoSize = True
        Me.LBL_Reponse.Location = New System.Drawing.Point(195, 50)
        Me.LBL_Reponse.Name = "LBL_Reponse"
        Me.LBL_Reponse.Size = New System.Drawing.Size(13, 13)
        Me.LBL_Reponse.TabIndex = 120
        Me.LBL_Reponse.Text = "0"
        Me.LBL_Reponse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CMD_Reponse
        '
        Me.CMD_Reponse.BackColor = System.Drawing.Color.Black
        Me.CMD_Reponse.Font = New System.Drawing.Font("Whimsy TT", 9.75!)
        Me.CMD_Reponse.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Reponse.Location = New System.Drawing.Point(131, 89)
        Me.CMD_Reponse.Name = "CMD_Reponse"
        Me.CMD_Reponse.Size = New System.Drawing.Size(137, 30)
        Me.CMD_Reponse.TabIndex = 117
        Me.CMD_Reponse.Text = "REPONSE"
        Me.CMD_Reponse.UseVisualStyleBackColor = False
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
        'PNL_VuMeters
        '
        Me.PNL_VuMeters.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PNL_VuMeters.Controls.Add(Me.Label13)
        Me.PNL_VuMeters.Controls.Add(Me.Label12)
        Me.PNL_VuMeters.Controls.Add(Me.Label11)
        Me.PNL_VuMeters.Controls.Add(Me.Label10)
        Me.PNL_VuMeters.Controls.Add(Me.Label9)
        Me.PNL_VuMeters.Controls.Add(Me.Label8)
        Me.PNL_VuMeters.Controls.Add(Me.Label7)
        Me.PNL_VuMeters.Controls.Add(Me.Label6)
        Me.PNL_VuMeters.Controls.Add(Me.Label5)
        Me.PNL_VuMeters.Controls.Add(Me.Label4)
        Me.PNL_VuMeters.Controls.Add(Me.Label3)
        Me.PNL_VuMeters.Controls.Add(Me.Label2)
        Me.PNL_VuMeters.Controls.Add(Me.CtL_VuMeter12)
        Me.PNL_VuMeters.Controls.Add(Me.CtL_VuMeter11)
        Me.PNL_VuMeters.Controls.Add(Me.CtL_VuMeter10)
        Me.PNL_VuMeters.Controls.Add(Me.CtL_VuMeter9)
        Me.PNL_VuMeters.Controls.Add(Me.CtL_VuMeter8)
        Me.PNL_VuMeters.Controls.Add(Me.CtL_VuMeter7)
        Me.PNL_VuMeters.Controls.Add(Me.CtL_VuMeter6)
        Me.PNL_VuMeters.Controls.Add(Me.CtL_VuMeter5)
        Me.PNL_VuMeters.Controls.Add(Me.CtL_VuMeter4)
        Me.PNL_VuMeters.Controls.Add(Me.VU_RE)
        Me.PNL_VuMeters.Controls.Add(Me.CtL_VuMeter2)
        Me.PNL_VuMeters.Controls.Add(Me.VU_DO)
        Me.PNL_VuMeters.Location = New System.Drawing.Point(23, 60)
        Me.PNL_VuMeters.Name = "PNL_VuMeters"
        Me.PNL_VuMeters.Size = New System.Drawing.Size(800, 140)
        Me.PNL_VuMeters.TabIndex = 115
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(582, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 20)
        Me.Label13.TabIndex = 140
        Me.Label13.Text = "LA#"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(492, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 20)
        Me.Label12.TabIndex = 139
        Me.Label12.Text = "SOL#"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(402, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 20)
        Me.Label11.TabIndex = 138
        Me.Label11.Text = "FA#"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(224, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 20)
        Me.Label10.TabIndex = 137
        Me.Label10.Text = "RE#"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(134, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 20)
        Me.Label9.TabIndex = 136
        Me.Label9.Text = "DO#"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(628, 116)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.TabIndex = 135
        Me.Label8.Text = "SI"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(538, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 20)
        Me.Label7.TabIndex = 134
        Me.Label7.Text = "LA"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(448, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.TabIndex = 133
        Me.Label6.Text = "SOL"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(358, 116)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.TabIndex = 132
        Me.Label5.Text = "FA"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(268, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.TabIndex = 131
        Me.Label4.Text = "MI"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(178, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 130
        Me.Label3.Text = "RE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(88, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.TabIndex = 129
        Me.Label2.Text = "DO"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CtL_VuMeter12
        '
        Me.CtL_VuMeter12.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter12.Location = New System.Drawing.Point(582, 3)
        Me.CtL_VuMeter12.MaxValue = 2000
        Me.CtL_VuMeter12.MinValue = 0
        Me.CtL_VuMeter12.Name = "CtL_VuMeter12"
        Me.CtL_VuMeter12.Size = New System.Drawing.Size(90, 45)
        Me.CtL_VuMeter12.TabIndex = 128
        Me.CtL_VuMeter12.Tag = "10"
        '
        'CtL_VuMeter11
        '
        Me.CtL_VuMeter11.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter11.Location = New System.Drawing.Point(492, 3)
        Me.CtL_VuMeter11.MaxValue = 2000
        Me.CtL_VuMeter11.MinValue = 0
        Me.CtL_VuMeter11.Name = "CtL_VuMeter11"
        Me.CtL_VuMeter11.Size = New System.Drawing.Size(90, 45)
        Me.CtL_VuMeter11.TabIndex = 127
        Me.CtL_VuMeter11.Tag = "8"
        '
        'CtL_VuMeter10
        '
        Me.CtL_VuMeter10.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter10.Location = New System.Drawing.Point(402, 3)
        Me.CtL_VuMeter10.MaxValue = 2000
        Me.CtL_VuMeter10.MinValue = 0
        Me.CtL_VuMeter10.Name = "CtL_VuMeter10"
        Me.CtL_VuMeter10.Size = New System.Drawing.Size(90, 45)
        Me.CtL_VuMeter10.TabIndex = 126
        Me.CtL_VuMeter10.Tag = "6"
        '
        'CtL_VuMeter9
        '
        Me.CtL_VuMeter9.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter9.Location = New System.Drawing.Point(224, 3)
        Me.CtL_VuMeter9.MaxValue = 2000
        Me.CtL_VuMeter9.MinValue = 0
        Me.CtL_VuMeter9.Name = "CtL_VuMeter9"
        Me.CtL_VuMeter9.Size = New System.Drawing.Size(90, 45)
        Me.CtL_VuMeter9.TabIndex = 125
        Me.CtL_VuMeter9.Tag = "3"
        '
        'CtL_VuMeter8
        '
        Me.CtL_VuMeter8.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter8.Location = New System.Drawing.Point(628, 71)
        Me.CtL_VuMeter8.MaxValue = 2000
        Me.CtL_VuMeter8.MinValue = 0
        Me.CtL_VuMeter8.Name = "CtL_VuMeter8"
        Me.CtL_VuMeter8.Size = New System.Drawing.Size(90, 45)
        Me.CtL_VuMeter8.TabIndex = 124
        Me.CtL_VuMeter8.Tag = "11"
        '
        'CtL_VuMeter7
        '
        Me.CtL_VuMeter7.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter7.Location = New System.Drawing.Point(538, 71)
        Me.CtL_VuMeter7.MaxValue = 2000
        Me.CtL_VuMeter7.MinValue = 0
        Me.CtL_VuMeter7.Name = "CtL_VuMeter7"
        Me.CtL_VuMeter7.Size = New System.Drawing.Size(90, 45)
        Me.CtL_VuMeter7.TabIndex = 123
        Me.CtL_VuMeter7.Tag = "9"
        '
        'CtL_VuMeter6
        '
        Me.CtL_VuMeter6.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter6.Location = New System.Drawing.Point(448, 71)
        Me.CtL_VuMeter6.MaxValue = 2000
        Me.CtL_VuMeter6.MinValue = 0
        Me.CtL_VuMeter6.Name = "CtL_VuMeter6"
        Me.CtL_VuMeter6.Size = New System.Drawing.Size(90, 45)
        Me.CtL_VuMeter6.TabIndex = 122
        Me.CtL_VuMeter6.Tag = "7"
        '
        'CtL_VuMeter5
        '
        Me.CtL_VuMeter5.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter5.Location = New System.Drawing.Point(358, 71)
        Me.CtL_VuMeter5.MaxValue = 2000
        Me.CtL_VuMeter5.MinValue = 0
        Me.CtL_VuMeter5.Name = "CtL_VuMeter5"
        Me.CtL_VuMeter5.Size = New System.Drawing.Size(90, 45)
        Me.CtL_VuMeter5.TabIndex = 121
        Me.CtL_VuMeter5.Tag = "5"
        '
        'CtL_VuMeter4
        '
        Me.CtL_VuMeter4.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter4.Location = New System.Drawing.Point(268, 71)
        Me.CtL_VuMeter4.MaxValue = 2000
        Me.CtL_VuMeter4.MinValue = 0
        Me.CtL_VuMeter4.Name = "CtL_VuMeter4"
        Me.CtL_VuMeter4.Size = New System.Drawing.Size(90, 45)
        Me.CtL_VuMeter4.TabIndex = 120
        Me.CtL_VuMeter4.Tag = "4"
        '
        'VU_RE
        '
        Me.VU_RE.CadranColor = System.Drawing.Color.Black
        Me.VU_RE.Location = New System.Drawing.Point(178, 71)
        Me.VU_RE.MaxValue = 2000
        Me.VU_RE.MinValue = 0
        Me.VU_RE.Name = "VU_RE"
        Me.VU_RE.Size = New System.Drawing.Size(90, 45)
        Me.VU_RE.TabIndex = 119
        Me.VU_RE.Tag = "2"
        '
        'CtL_VuMeter2
        '
        Me.CtL_VuMeter2.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter2.Location = New System.Drawing.Point(134, 3)
        Me.CtL_VuMeter2.MaxValue = 2000
        Me.CtL_VuMeter2.MinValue = 0
        Me.CtL_VuMeter2.Name = "CtL_VuMeter2"
        Me.CtL_VuMeter2.Size = New System.Drawing.Size(90, 45)
        Me.CtL_VuMeter2.TabIndex = 118
        Me.CtL_VuMeter2.Tag = "1"
        '
        'VU_DO
        '
        Me.VU_DO.CadranColor = System.Drawing.Color.Black
        Me.VU_DO.Location = New System.Drawing.Point(88, 71)
        Me.VU_DO.MaxValue = 2000
        Me.VU_DO.MinValue = 0
        Me.VU_DO.Name = "VU_DO"
        Me.VU_DO.Size = New System.Drawing.Size(90, 45)
        Me.VU_DO.TabIndex = 117
        Me.VU_DO.Tag = "0"
        '
        'VU_Answer
        '
        Me.VU_Answer.CadranColor = System.Drawing.Color.Black
        Me.VU_Answer.Location = New System.Drawing.Point(131, 14)
        Me.VU_Answer.MaxValue = 2000
        Me.VU_Answer.MinValue = 0
        Me.VU_Answer.Name = "VU_Answer"
        Me.VU_Answer.Size = New System.Drawing.Size(139, 69)
        Me.VU_Answer.TabIndex = 116
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.LBL_Reponse)
        Me.Panel1.Controls.Add(Me.VU_Answer)
        Me.Panel1.Controls.Add(Me.CMD_Reponse)
        Me.Panel1.Location = New System.Drawing.Point(23, 201)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(400, 140)
        Me.Panel1.TabIndex = 114
        '
        'PNL_Piano
        '
        Me.PNL_Piano.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PNL_Piano.Controls.Add(Me.CtL_Piano)
        Me.PNL_Piano.Location = New System.Drawing.Point(23, 486)
        Me.PNL_Piano.Name = "PNL_Piano"
        Me.PNL_Piano.Size = New System.Drawing.Size(800, 140)
        Me.PNL_Piano.TabIndex = 116
        '
        'CtL_Piano
        '
        Me.CtL_Piano.BaseOctave = CType(2, Byte)
        Me.CtL_Piano.Location = New System.Drawing.Point(6, 1)
        Me.CtL_Piano.Name = "CtL_Piano"
        Me.CtL_Piano.Size = New System.Drawing.Size(784, 133)
        Me.CtL_Piano.TabIndex = 0
        '
        'FRM_TuneIt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.ClientSize = New System.Drawing.Size(845, 638)
        Me.ControlBox = False
        Me.Controls.Add(Me.PNL_Piano)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PNL_VuMeters)
        Me.Controls.Add(Me.CMD_X)
        Me.Controls.Add(Me.PNL_Tuning)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.LBL_Titre)
        Me.Name = "FRM_TuneIt"
        Me.Text = "Tune-It"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.PNL_Tuning.ResumeLayout(False)
        Me.PNL_Tuning.PerformLayout()
        Me.PNL_VuMeters.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PNL_Piano.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LBL_Titre As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents CMB_Instruments As System.Windows.Forms.ComboBox
    Friend WithEvents PNL_Tuning As System.Windows.Forms.Panel
    Friend WithEvents CTL_Tuner As System.Windows.Forms.HScrollBar
    Friend WithEvents CMD_X As System.Windows.Forms.Button
    Friend WithEvents PNL_VuMeters As System.Windows.Forms.Panel
    Friend WithEvents CMD_Reponse As System.Windows.Forms.Button
    Friend WithEvents VU_Answer As VuMeter.CTL_VuMeter
    Friend WithEvents CMD_GO As System.Windows.Forms.Button
    Friend WithEvents LBL_BR_High As System.Windows.Forms.Label
    Friend WithEvents LBL_BR_Low As System.Windows.Forms.Label
    Friend WithEvents LBL_Reponse As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents VU_DO As VuMeter.CTL_VuMeter
    Friend WithEvents CtL_VuMeter12 As VuMeter.CTL_VuMeter
    Friend WithEvents CtL_VuMeter11 As VuMeter.CTL_VuMeter
    Friend WithEvents CtL_VuMeter10 As VuMeter.CTL_VuMeter
    Friend WithEvents CtL_VuMeter9 As VuMeter.CTL_VuMeter
    Friend WithEvents CtL_VuMeter8 As VuMeter.CTL_VuMeter
    Friend WithEvents CtL_VuMeter7 As VuMeter.CTL_VuMeter
    Friend WithEvents CtL_VuMeter6 As VuMeter.CTL_VuMeter
    Friend WithEvents CtL_VuMeter5 As VuMeter.CTL_VuMeter
    Friend WithEvents CtL_VuMeter4 As VuMeter.CTL_VuMeter
    Friend WithEvents VU_RE As VuMeter.CTL_VuMeter
    Friend WithEvents CtL_VuMeter2 As VuMeter.CTL_VuMeter
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CMB_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents CMD_MIDI As System.Windows.Forms.Button
    Friend WithEvents CMB_Note As System.Windows.Forms.ComboBox
    Friend WithEvents CMD_Plus50 As System.Windows.Forms.Button
    Friend WithEvents CMD_Moins50 As System.Windows.Forms.Button
    Friend WithEvents CMD_Plus25 As System.Windows.Forms.Button
    Friend WithEvents CMD_Centre As System.Windows.Forms.Button
    Friend WithEvents CMD_Moins25 As System.Windows.Forms.Button
    Friend WithEvents PNL_Piano As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CtL_Piano As Piano.CTL_Piano
    Friend WithEvents CMD_ShutUp As System.Windows.Forms.Button
End Class
