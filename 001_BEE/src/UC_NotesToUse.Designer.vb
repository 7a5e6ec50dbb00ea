<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_NotesToUse
    Inherits System.Windows.Forms.UserControl

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_NotesToUse))
        Me.PNL_CHK_Notes = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.CHK_DO = New System.Windows.Forms.CheckBox
        Me.CHK_DORE = New System.Windows.Forms.CheckBox
        Me.CHK_RE = New System.Windows.Forms.CheckBox
        Me.CHK_REMI = New System.Windows.Forms.CheckBox
        Me.CHK_MI = New System.Windows.Forms.CheckBox
        Me.CHK_FA = New System.Windows.Forms.CheckBox
        Me.CHK_FASOL = New System.Windows.Forms.CheckBox
        Me.CHK_SOL = New System.Windows.Forms.CheckBox
        Me.CHK_SOLLA = New System.Windows.Forms.CheckBox
        Me.CHK_LASI = New System.Windows.Forms.CheckBox
        Me.CHK_LA = New System.Windows.Forms.CheckBox
        Me.CHK_SI = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.CHK_RandomNote = New System.Windows.Forms.CheckBox
        Me.CHK_Expert = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CMB_Polyphony = New System.Windows.Forms.ComboBox
        Me.CMB_Octaves = New System.Windows.Forms.ComboBox
        Me.CHK_Octave = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.FP_PPMono = New FormProfiler.COM_ControlProfiler(Me.components)
        Me.FP_PP_Distinction = New FormProfiler.COM_ControlProfiler(Me.components)
        Me.FP_PPTuneit = New FormProfiler.COM_ControlProfiler(Me.components)
        Me.PNL_CHK_Notes.SuspendLayout()
        Me.SuspendLayout()
        '
        'PNL_CHK_Notes
        '
        Me.PNL_CHK_Notes.Controls.Add(Me.Label15)
        Me.PNL_CHK_Notes.Controls.Add(Me.Label14)
        Me.PNL_CHK_Notes.Controls.Add(Me.Label13)
        Me.PNL_CHK_Notes.Controls.Add(Me.Label12)
        Me.PNL_CHK_Notes.Controls.Add(Me.Label11)
        Me.PNL_CHK_Notes.Controls.Add(Me.Label10)
        Me.PNL_CHK_Notes.Controls.Add(Me.Label9)
        Me.PNL_CHK_Notes.Controls.Add(Me.Label8)
        Me.PNL_CHK_Notes.Controls.Add(Me.Label7)
        Me.PNL_CHK_Notes.Controls.Add(Me.Label5)
        Me.PNL_CHK_Notes.Controls.Add(Me.Label4)
        Me.PNL_CHK_Notes.Controls.Add(Me.Label3)
        Me.PNL_CHK_Notes.Controls.Add(Me.CHK_DO)
        Me.PNL_CHK_Notes.Controls.Add(Me.CHK_DORE)
        Me.PNL_CHK_Notes.Controls.Add(Me.CHK_RE)
        Me.PNL_CHK_Notes.Controls.Add(Me.CHK_REMI)
        Me.PNL_CHK_Notes.Controls.Add(Me.CHK_MI)
        Me.PNL_CHK_Notes.Controls.Add(Me.CHK_FA)
        Me.PNL_CHK_Notes.Controls.Add(Me.CHK_FASOL)
        Me.PNL_CHK_Notes.Controls.Add(Me.CHK_SOL)
        Me.PNL_CHK_Notes.Controls.Add(Me.CHK_SOLLA)
        Me.PNL_CHK_Notes.Controls.Add(Me.CHK_LASI)
        Me.PNL_CHK_Notes.Controls.Add(Me.CHK_LA)
        Me.PNL_CHK_Notes.Controls.Add(Me.CHK_SI)
        resources.ApplyResources(Me.PNL_CHK_Notes, "PNL_CHK_Notes")
        Me.PNL_CHK_Notes.Name = "PNL_CHK_Notes"
        Me.FP_PPTuneit.SetProfilable(Me.PNL_CHK_Notes, False)
        Me.FP_PP_Distinction.SetProfilable(Me.PNL_CHK_Notes, False)
        Me.FP_PPMono.SetProfilable(Me.PNL_CHK_Notes, False)
        Me.FP_PPTuneit.SetProfileData(Me.PNL_CHK_Notes, Nothing)
        Me.FP_PPMono.SetProfileData(Me.PNL_CHK_Notes, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_CHK_Notes Height=""68"" Width=""3" & _
                "12"" Top=""23"" Left=""42"" />")
        Me.FP_PP_Distinction.SetProfileData(Me.PNL_CHK_Notes, "<?xml version=""1.0"" encoding=""utf-16""?><PNL_CHK_Notes Height=""68"" Width=""3" & _
                "12"" Top=""23"" Left=""42"" />")
        Me.FP_PP_Distinction.SetSignature(Me.PNL_CHK_Notes, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.PNL_CHK_Notes, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.PNL_CHK_Notes, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.PNL_CHK_Notes, True)
        Me.FP_PPMono.SetVisible(Me.PNL_CHK_Notes, True)
        Me.FP_PP_Distinction.SetVisible(Me.PNL_CHK_Notes, True)
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        Me.FP_PPTuneit.SetProfilable(Me.Label15, False)
        Me.FP_PP_Distinction.SetProfilable(Me.Label15, False)
        Me.FP_PPMono.SetProfilable(Me.Label15, False)
        Me.FP_PP_Distinction.SetProfileData(Me.Label15, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label15, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.Label15, Nothing)
        Me.FP_PPMono.SetSignature(Me.Label15, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label15, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label15, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label15, True)
        Me.FP_PPMono.SetVisible(Me.Label15, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label15, True)
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        Me.FP_PPTuneit.SetProfilable(Me.Label14, False)
        Me.FP_PP_Distinction.SetProfilable(Me.Label14, False)
        Me.FP_PPMono.SetProfilable(Me.Label14, False)
        Me.FP_PP_Distinction.SetProfileData(Me.Label14, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label14, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.Label14, Nothing)
        Me.FP_PPMono.SetSignature(Me.Label14, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label14, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label14, "Height;Width;Top;Left")
        Me.Label14.UseMnemonic = False
        Me.FP_PPTuneit.SetVisible(Me.Label14, True)
        Me.FP_PPMono.SetVisible(Me.Label14, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label14, True)
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        Me.FP_PPTuneit.SetProfilable(Me.Label13, False)
        Me.FP_PP_Distinction.SetProfilable(Me.Label13, False)
        Me.FP_PPMono.SetProfilable(Me.Label13, False)
        Me.FP_PP_Distinction.SetProfileData(Me.Label13, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label13, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.Label13, Nothing)
        Me.FP_PPMono.SetSignature(Me.Label13, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label13, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label13, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label13, True)
        Me.FP_PPMono.SetVisible(Me.Label13, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label13, True)
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        Me.FP_PPTuneit.SetProfilable(Me.Label12, False)
        Me.FP_PP_Distinction.SetProfilable(Me.Label12, False)
        Me.FP_PPMono.SetProfilable(Me.Label12, False)
        Me.FP_PP_Distinction.SetProfileData(Me.Label12, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label12, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.Label12, Nothing)
        Me.FP_PPMono.SetSignature(Me.Label12, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label12, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label12, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label12, True)
        Me.FP_PPMono.SetVisible(Me.Label12, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label12, True)
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        Me.FP_PPTuneit.SetProfilable(Me.Label11, False)
        Me.FP_PP_Distinction.SetProfilable(Me.Label11, False)
        Me.FP_PPMono.SetProfilable(Me.Label11, False)
        Me.FP_PP_Distinction.SetProfileData(Me.Label11, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label11, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.Label11, Nothing)
        Me.FP_PPMono.SetSignature(Me.Label11, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label11, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label11, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label11, True)
        Me.FP_PPMono.SetVisible(Me.Label11, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label11, True)
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        Me.FP_PPMono.SetProfilable(Me.Label10, False)
        Me.FP_PP_Distinction.SetProfilable(Me.Label10, False)
        Me.FP_PPTuneit.SetProfilable(Me.Label10, False)
        Me.FP_PP_Distinction.SetProfileData(Me.Label10, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label10, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.Label10, Nothing)
        Me.FP_PP_Distinction.SetSignature(Me.Label10, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.Label10, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label10, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label10, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label10, True)
        Me.FP_PPMono.SetVisible(Me.Label10, True)
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        Me.FP_PPTuneit.SetProfilable(Me.Label9, False)
        Me.FP_PP_Distinction.SetProfilable(Me.Label9, False)
        Me.FP_PPMono.SetProfilable(Me.Label9, False)
        Me.FP_PP_Distinction.SetProfileData(Me.Label9, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label9, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.Label9, Nothing)
        Me.FP_PPMono.SetSignature(Me.Label9, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label9, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label9, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label9, True)
        Me.FP_PPMono.SetVisible(Me.Label9, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label9, True)
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        Me.FP_PPMono.SetProfilable(Me.Label8, False)
        Me.FP_PP_Distinction.SetProfilable(Me.Label8, False)
        Me.FP_PPTuneit.SetProfilable(Me.Label8, False)
        Me.FP_PPMono.SetProfileData(Me.Label8, Nothing)
        Me.FP_PP_Distinction.SetProfileData(Me.Label8, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.Label8, Nothing)
        Me.FP_PPMono.SetSignature(Me.Label8, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label8, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label8, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label8, True)
        Me.FP_PPMono.SetVisible(Me.Label8, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label8, True)
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        Me.FP_PPTuneit.SetProfilable(Me.Label7, False)
        Me.FP_PP_Distinction.SetProfilable(Me.Label7, False)
        Me.FP_PPMono.SetProfilable(Me.Label7, False)
        Me.FP_PP_Distinction.SetProfileData(Me.Label7, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label7, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.Label7, Nothing)
        Me.FP_PPMono.SetSignature(Me.Label7, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label7, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label7, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label7, True)
        Me.FP_PPMono.SetVisible(Me.Label7, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label7, True)
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.FP_PPTuneit.SetProfilable(Me.Label5, False)
        Me.FP_PP_Distinction.SetProfilable(Me.Label5, False)
        Me.FP_PPMono.SetProfilable(Me.Label5, False)
        Me.FP_PP_Distinction.SetProfileData(Me.Label5, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label5, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.Label5, Nothing)
        Me.FP_PPMono.SetSignature(Me.Label5, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label5, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label5, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label5, True)
        Me.FP_PPMono.SetVisible(Me.Label5, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label5, True)
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.FP_PPTuneit.SetProfilable(Me.Label4, False)
        Me.FP_PP_Distinction.SetProfilable(Me.Label4, False)
        Me.FP_PPMono.SetProfilable(Me.Label4, False)
        Me.FP_PP_Distinction.SetProfileData(Me.Label4, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label4, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.Label4, Nothing)
        Me.FP_PPMono.SetSignature(Me.Label4, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label4, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label4, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label4, True)
        Me.FP_PPMono.SetVisible(Me.Label4, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label4, True)
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.FP_PPTuneit.SetProfilable(Me.Label3, False)
        Me.FP_PP_Distinction.SetProfilable(Me.Label3, False)
        Me.FP_PPMono.SetProfilable(Me.Label3, False)
        Me.FP_PP_Distinction.SetProfileData(Me.Label3, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label3, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.Label3, Nothing)
        Me.FP_PPMono.SetSignature(Me.Label3, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label3, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label3, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label3, True)
        Me.FP_PPMono.SetVisible(Me.Label3, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label3, True)
        '
        'CHK_DO
        '
        resources.ApplyResources(Me.CHK_DO, "CHK_DO")
        Me.CHK_DO.Checked = True
        Me.CHK_DO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_DO.Name = "CHK_DO"
        Me.FP_PPMono.SetProfilable(Me.CHK_DO, False)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_DO, False)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_DO, False)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_DO, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CHK_DO, Nothing)
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_DO, Nothing)
        Me.FP_PPMono.SetSignature(Me.CHK_DO, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_DO, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_DO, "Height;Width;Top;Left")
        Me.CHK_DO.Tag = "0"
        Me.FP_PP_Distinction.SetVisible(Me.CHK_DO, True)
        Me.FP_PPTuneit.SetVisible(Me.CHK_DO, True)
        Me.FP_PPMono.SetVisible(Me.CHK_DO, True)
        '
        'CHK_DORE
        '
        resources.ApplyResources(Me.CHK_DORE, "CHK_DORE")
        Me.CHK_DORE.Checked = True
        Me.CHK_DORE.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_DORE.Name = "CHK_DORE"
        Me.FP_PPMono.SetProfilable(Me.CHK_DORE, False)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_DORE, False)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_DORE, False)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_DORE, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CHK_DORE, Nothing)
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_DORE, Nothing)
        Me.FP_PPMono.SetSignature(Me.CHK_DORE, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_DORE, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_DORE, "Height;Width;Top;Left")
        Me.CHK_DORE.Tag = "1"
        Me.FP_PP_Distinction.SetVisible(Me.CHK_DORE, True)
        Me.FP_PPTuneit.SetVisible(Me.CHK_DORE, True)
        Me.FP_PPMono.SetVisible(Me.CHK_DORE, True)
        '
        'CHK_RE
        '
        resources.ApplyResources(Me.CHK_RE, "CHK_RE")
        Me.CHK_RE.Checked = True
        Me.CHK_RE.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_RE.Name = "CHK_RE"
        Me.FP_PPMono.SetProfilable(Me.CHK_RE, False)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_RE, False)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_RE, False)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_RE, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CHK_RE, Nothing)
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_RE, Nothing)
        Me.FP_PPMono.SetSignature(Me.CHK_RE, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_RE, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_RE, "Height;Width;Top;Left")
        Me.CHK_RE.Tag = "2"
        Me.FP_PP_Distinction.SetVisible(Me.CHK_RE, True)
        Me.FP_PPTuneit.SetVisible(Me.CHK_RE, True)
        Me.FP_PPMono.SetVisible(Me.CHK_RE, True)
        '
        'CHK_REMI
        '
        resources.ApplyResources(Me.CHK_REMI, "CHK_REMI")
        Me.CHK_REMI.Checked = True
        Me.CHK_REMI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_REMI.Name = "CHK_REMI"
        Me.FP_PPMono.SetProfilable(Me.CHK_REMI, False)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_REMI, False)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_REMI, False)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_REMI, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CHK_REMI, Nothing)
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_REMI, Nothing)
        Me.FP_PPMono.SetSignature(Me.CHK_REMI, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_REMI, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_REMI, "Height;Width;Top;Left")
        Me.CHK_REMI.Tag = "3"
        Me.FP_PP_Distinction.SetVisible(Me.CHK_REMI, True)
        Me.FP_PPTuneit.SetVisible(Me.CHK_REMI, True)
        Me.FP_PPMono.SetVisible(Me.CHK_REMI, True)
        '
        'CHK_MI
        '
        resources.ApplyResources(Me.CHK_MI, "CHK_MI")
        Me.CHK_MI.Checked = True
        Me.CHK_MI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_MI.Name = "CHK_MI"
        Me.FP_PPMono.SetProfilable(Me.CHK_MI, False)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_MI, False)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_MI, False)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_MI, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CHK_MI, Nothing)
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_MI, Nothing)
        Me.FP_PPMono.SetSignature(Me.CHK_MI, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_MI, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_MI, "Height;Width;Top;Left")
        Me.CHK_MI.Tag = "4"
        Me.FP_PP_Distinction.SetVisible(Me.CHK_MI, True)
        Me.FP_PPTuneit.SetVisible(Me.CHK_MI, True)
        Me.FP_PPMono.SetVisible(Me.CHK_MI, True)
        '
        'CHK_FA
        '
        resources.ApplyResources(Me.CHK_FA, "CHK_FA")
        Me.CHK_FA.Checked = True
        Me.CHK_FA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_FA.Name = "CHK_FA"
        Me.FP_PPMono.SetProfilable(Me.CHK_FA, False)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_FA, False)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_FA, False)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_FA, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CHK_FA, Nothing)
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_FA, Nothing)
        Me.FP_PPMono.SetSignature(Me.CHK_FA, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_FA, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_FA, "Height;Width;Top;Left")
        Me.CHK_FA.Tag = "5"
        Me.FP_PP_Distinction.SetVisible(Me.CHK_FA, True)
        Me.FP_PPTuneit.SetVisible(Me.CHK_FA, True)
        Me.FP_PPMono.SetVisible(Me.CHK_FA, True)
        '
        'CHK_FASOL
        '
        resources.ApplyResources(Me.CHK_FASOL, "CHK_FASOL")
        Me.CHK_FASOL.Checked = True
        Me.CHK_FASOL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_FASOL.Name = "CHK_FASOL"
        Me.FP_PPMono.SetProfilable(Me.CHK_FASOL, False)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_FASOL, False)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_FASOL, False)
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_FASOL, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_FASOL, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CHK_FASOL, Nothing)
        Me.FP_PPMono.SetSignature(Me.CHK_FASOL, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_FASOL, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_FASOL, "Height;Width;Top;Left")
        Me.CHK_FASOL.Tag = "6"
        Me.FP_PPTuneit.SetVisible(Me.CHK_FASOL, True)
        Me.FP_PPMono.SetVisible(Me.CHK_FASOL, True)
        Me.FP_PP_Distinction.SetVisible(Me.CHK_FASOL, True)
        '
        'CHK_SOL
        '
        resources.ApplyResources(Me.CHK_SOL, "CHK_SOL")
        Me.CHK_SOL.Checked = True
        Me.CHK_SOL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_SOL.Name = "CHK_SOL"
        Me.FP_PPTuneit.SetProfilable(Me.CHK_SOL, False)
        Me.FP_PPMono.SetProfilable(Me.CHK_SOL, False)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_SOL, False)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_SOL, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CHK_SOL, Nothing)
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_SOL, Nothing)
        Me.FP_PPTuneit.SetSignature(Me.CHK_SOL, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_SOL, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.CHK_SOL, "Height;Width;Top;Left")
        Me.CHK_SOL.Tag = "7"
        Me.FP_PP_Distinction.SetVisible(Me.CHK_SOL, True)
        Me.FP_PPTuneit.SetVisible(Me.CHK_SOL, True)
        Me.FP_PPMono.SetVisible(Me.CHK_SOL, True)
        '
        'CHK_SOLLA
        '
        resources.ApplyResources(Me.CHK_SOLLA, "CHK_SOLLA")
        Me.CHK_SOLLA.Checked = True
        Me.CHK_SOLLA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_SOLLA.Name = "CHK_SOLLA"
        Me.FP_PPMono.SetProfilable(Me.CHK_SOLLA, False)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_SOLLA, False)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_SOLLA, False)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_SOLLA, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CHK_SOLLA, Nothing)
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_SOLLA, Nothing)
        Me.FP_PPMono.SetSignature(Me.CHK_SOLLA, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_SOLLA, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_SOLLA, "Height;Width;Top;Left")
        Me.CHK_SOLLA.Tag = "8"
        Me.FP_PP_Distinction.SetVisible(Me.CHK_SOLLA, True)
        Me.FP_PPTuneit.SetVisible(Me.CHK_SOLLA, True)
        Me.FP_PPMono.SetVisible(Me.CHK_SOLLA, True)
        '
        'CHK_LASI
        '
        resources.ApplyResources(Me.CHK_LASI, "CHK_LASI")
        Me.CHK_LASI.Checked = True
        Me.CHK_LASI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_LASI.Name = "CHK_LASI"
        Me.FP_PPMono.SetProfilable(Me.CHK_LASI, False)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_LASI, False)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_LASI, False)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_LASI, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CHK_LASI, Nothing)
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_LASI, Nothing)
        Me.FP_PPMono.SetSignature(Me.CHK_LASI, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_LASI, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_LASI, "Height;Width;Top;Left")
        Me.CHK_LASI.Tag = "10"
        Me.FP_PP_Distinction.SetVisible(Me.CHK_LASI, True)
        Me.FP_PPTuneit.SetVisible(Me.CHK_LASI, True)
        Me.FP_PPMono.SetVisible(Me.CHK_LASI, True)
        '
        'CHK_LA
        '
        resources.ApplyResources(Me.CHK_LA, "CHK_LA")
        Me.CHK_LA.Checked = True
        Me.CHK_LA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_LA.Name = "CHK_LA"
        Me.FP_PPMono.SetProfilable(Me.CHK_LA, False)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_LA, False)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_LA, False)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_LA, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CHK_LA, Nothing)
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_LA, Nothing)
        Me.FP_PPMono.SetSignature(Me.CHK_LA, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_LA, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_LA, "Height;Width;Top;Left")
        Me.CHK_LA.Tag = "9"
        Me.FP_PP_Distinction.SetVisible(Me.CHK_LA, True)
        Me.FP_PPTuneit.SetVisible(Me.CHK_LA, True)
        Me.FP_PPMono.SetVisible(Me.CHK_LA, True)
        '
        'CHK_SI
        '
        resources.ApplyResources(Me.CHK_SI, "CHK_SI")
        Me.CHK_SI.Checked = True
        Me.CHK_SI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_SI.Name = "CHK_SI"
        Me.FP_PPMono.SetProfilable(Me.CHK_SI, False)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_SI, False)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_SI, False)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_SI, Nothing)
        Me.FP_PPMono.SetProfileData(Me.CHK_SI, Nothing)
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_SI, Nothing)
        Me.FP_PPMono.SetSignature(Me.CHK_SI, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_SI, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_SI, "Height;Width;Top;Left")
        Me.CHK_SI.Tag = "11"
        Me.FP_PP_Distinction.SetVisible(Me.CHK_SI, True)
        Me.FP_PPTuneit.SetVisible(Me.CHK_SI, True)
        Me.FP_PPMono.SetVisible(Me.CHK_SI, True)
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        Me.FP_PPTuneit.SetProfilable(Me.Label19, False)
        Me.FP_PP_Distinction.SetProfilable(Me.Label19, False)
        Me.FP_PPMono.SetProfilable(Me.Label19, False)
        Me.FP_PP_Distinction.SetProfileData(Me.Label19, Nothing)
        Me.FP_PPMono.SetProfileData(Me.Label19, Nothing)
        Me.FP_PPTuneit.SetProfileData(Me.Label19, Nothing)
        Me.FP_PPMono.SetSignature(Me.Label19, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label19, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label19, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label19, True)
        Me.FP_PPMono.SetVisible(Me.Label19, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label19, True)
        '
        'CHK_RandomNote
        '
        resources.ApplyResources(Me.CHK_RandomNote, "CHK_RandomNote")
        Me.CHK_RandomNote.Name = "CHK_RandomNote"
        Me.FP_PPMono.SetProfilable(Me.CHK_RandomNote, True)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_RandomNote, True)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_RandomNote, True)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_RandomNote, "<?xml version=""1.0"" encoding=""utf-16""?><CHK_RandomNote Height=""19"" Width=""124" & _
                """ Top=""101"" Left=""240"" />")
        Me.FP_PPMono.SetProfileData(Me.CHK_RandomNote, "<?xml version=""1.0"" encoding=""utf-16""?><CHK_RandomNote Height=""19"" Width=""124" & _
                """ Top=""90"" Left=""11"" />")
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_RandomNote, "<?xml version=""1.0"" encoding=""utf-16""?><CHK_RandomNote Height=""19"" Width=""124" & _
                """ Top=""103"" Left=""4"" />")
        Me.FP_PPMono.SetSignature(Me.CHK_RandomNote, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_RandomNote, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_RandomNote, "Height;Width;Top;Left")
        Me.CHK_RandomNote.UseVisualStyleBackColor = True
        Me.FP_PP_Distinction.SetVisible(Me.CHK_RandomNote, True)
        Me.FP_PPTuneit.SetVisible(Me.CHK_RandomNote, True)
        Me.FP_PPMono.SetVisible(Me.CHK_RandomNote, False)
        '
        'CHK_Expert
        '
        resources.ApplyResources(Me.CHK_Expert, "CHK_Expert")
        Me.CHK_Expert.Name = "CHK_Expert"
        Me.FP_PPMono.SetProfilable(Me.CHK_Expert, True)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_Expert, True)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_Expert, True)
        Me.FP_PPMono.SetProfileData(Me.CHK_Expert, "<?xml version=""1.0"" encoding=""utf-16""?><CHK_Expert Height=""19"" Width=""106"" T" & _
                "op=""90"" Left=""124"" />")
        Me.FP_PPTuneit.SetProfileData(Me.CHK_Expert, "<?xml version=""1.0"" encoding=""utf-16""?><CHK_Expert Height=""19"" Width=""106"" T" & _
                "op=""103"" Left=""144"" />")
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_Expert, "<?xml version=""1.0"" encoding=""utf-16""?><CHK_Expert Height=""19"" Width=""106"" T" & _
                "op=""103"" Left=""144"" />")
        Me.FP_PPMono.SetSignature(Me.CHK_Expert, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_Expert, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_Expert, "Height;Width;Top;Left")
        Me.CHK_Expert.UseVisualStyleBackColor = True
        Me.FP_PP_Distinction.SetVisible(Me.CHK_Expert, True)
        Me.FP_PPTuneit.SetVisible(Me.CHK_Expert, False)
        Me.FP_PPMono.SetVisible(Me.CHK_Expert, False)
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.FP_PPTuneit.SetProfilable(Me.Label1, True)
        Me.FP_PP_Distinction.SetProfilable(Me.Label1, True)
        Me.FP_PPMono.SetProfilable(Me.Label1, True)
        Me.FP_PP_Distinction.SetProfileData(Me.Label1, "<?xml version=""1.0"" encoding=""utf-16""?><Label1 Height=""15"" Width=""78"" Top=""1" & _
                "04"" Left=""269"" />")
        Me.FP_PPMono.SetProfileData(Me.Label1, "<?xml version=""1.0"" encoding=""utf-16""?><Label1 Height=""15"" Width=""78"" Top=""9" & _
                "1"" Left=""226"" />")
        Me.FP_PPTuneit.SetProfileData(Me.Label1, "<?xml version=""1.0"" encoding=""utf-16""?><Label1 Height=""15"" Width=""78"" Top=""1" & _
                "04"" Left=""269"" />")
        Me.FP_PPMono.SetSignature(Me.Label1, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label1, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label1, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label1, False)
        Me.FP_PPMono.SetVisible(Me.Label1, False)
        Me.FP_PP_Distinction.SetVisible(Me.Label1, True)
        '
        'CMB_Polyphony
        '
        Me.CMB_Polyphony.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Polyphony.FormattingEnabled = True
        Me.CMB_Polyphony.Items.AddRange(New Object() {resources.GetString("CMB_Polyphony.Items"), resources.GetString("CMB_Polyphony.Items1"), resources.GetString("CMB_Polyphony.Items2"), resources.GetString("CMB_Polyphony.Items3"), resources.GetString("CMB_Polyphony.Items4"), resources.GetString("CMB_Polyphony.Items5"), resources.GetString("CMB_Polyphony.Items6"), resources.GetString("CMB_Polyphony.Items7"), resources.GetString("CMB_Polyphony.Items8"), resources.GetString("CMB_Polyphony.Items9"), resources.GetString("CMB_Polyphony.Items10")})
        resources.ApplyResources(Me.CMB_Polyphony, "CMB_Polyphony")
        Me.CMB_Polyphony.Name = "CMB_Polyphony"
        Me.FP_PPMono.SetProfilable(Me.CMB_Polyphony, True)
        Me.FP_PP_Distinction.SetProfilable(Me.CMB_Polyphony, True)
        Me.FP_PPTuneit.SetProfilable(Me.CMB_Polyphony, True)
        Me.FP_PP_Distinction.SetProfileData(Me.CMB_Polyphony, "<?xml version=""1.0"" encoding=""utf-16""?><CMB_Polyphony Height=""21"" Width=""38""" & _
                " Top=""101"" Left=""350"" />")
        Me.FP_PPTuneit.SetProfileData(Me.CMB_Polyphony, "<?xml version=""1.0"" encoding=""utf-16""?><CMB_Polyphony Height=""21"" Width=""0"" T" & _
                "op=""101"" Left=""350"" />")
        Me.FP_PPMono.SetProfileData(Me.CMB_Polyphony, "<?xml version=""1.0"" encoding=""utf-16""?><CMB_Polyphony Height=""21"" Width=""0"" T" & _
                "op=""88"" Left=""310"" />")
        Me.FP_PP_Distinction.SetSignature(Me.CMB_Polyphony, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.CMB_Polyphony, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CMB_Polyphony, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetVisible(Me.CMB_Polyphony, True)
        Me.FP_PPTuneit.SetVisible(Me.CMB_Polyphony, False)
        Me.FP_PPMono.SetVisible(Me.CMB_Polyphony, False)
        '
        'CMB_Octaves
        '
        Me.CMB_Octaves.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Octaves.FormattingEnabled = True
        Me.CMB_Octaves.Items.AddRange(New Object() {resources.GetString("CMB_Octaves.Items"), resources.GetString("CMB_Octaves.Items1"), resources.GetString("CMB_Octaves.Items2"), resources.GetString("CMB_Octaves.Items3"), resources.GetString("CMB_Octaves.Items4")})
        resources.ApplyResources(Me.CMB_Octaves, "CMB_Octaves")
        Me.CMB_Octaves.Name = "CMB_Octaves"
        Me.FP_PP_Distinction.SetProfilable(Me.CMB_Octaves, True)
        Me.FP_PPMono.SetProfilable(Me.CMB_Octaves, True)
        Me.FP_PPTuneit.SetProfilable(Me.CMB_Octaves, True)
        Me.FP_PPMono.SetProfileData(Me.CMB_Octaves, "<?xml version=""1.0"" encoding=""utf-16""?><CMB_Octaves Height=""21"" Width=""61"" Top" & _
                "=""102"" Left=""160"" />")
        Me.FP_PP_Distinction.SetProfileData(Me.CMB_Octaves, "<?xml version=""1.0"" encoding=""utf-16""?><CMB_Octaves Height=""21"" Width=""0"" To" & _
                "p=""102"" Left=""160"" />")
        Me.FP_PPTuneit.SetProfileData(Me.CMB_Octaves, "<?xml version=""1.0"" encoding=""utf-16""?><CMB_Octaves Height=""21"" Width=""61"" Top" & _
                "=""100"" Left=""166"" />")
        Me.FP_PP_Distinction.SetSignature(Me.CMB_Octaves, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me.CMB_Octaves, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CMB_Octaves, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetVisible(Me.CMB_Octaves, False)
        Me.FP_PPTuneit.SetVisible(Me.CMB_Octaves, True)
        Me.FP_PPMono.SetVisible(Me.CMB_Octaves, True)
        '
        'CHK_Octave
        '
        resources.ApplyResources(Me.CHK_Octave, "CHK_Octave")
        Me.CHK_Octave.Name = "CHK_Octave"
        Me.FP_PPMono.SetProfilable(Me.CHK_Octave, True)
        Me.FP_PPTuneit.SetProfilable(Me.CHK_Octave, True)
        Me.FP_PP_Distinction.SetProfilable(Me.CHK_Octave, True)
        Me.FP_PPTuneit.SetProfileData(Me.CHK_Octave, "<?xml version=""1.0"" encoding=""utf-16""?><CHK_Octave Height=""19"" Width=""126"" Top=" & _
                """102"" Left=""239"" />")
        Me.FP_PPMono.SetProfileData(Me.CHK_Octave, "<?xml version=""1.0"" encoding=""utf-16""?><CHK_Octave Height=""19"" Width=""126"" Top=" & _
                """102"" Left=""239"" />")
        Me.FP_PP_Distinction.SetProfileData(Me.CHK_Octave, "<?xml version=""1.0"" encoding=""utf-16""?><CHK_Octave Height=""19"" Width=""126"" Top=" & _
                """102"" Left=""239"" />")
        Me.FP_PPMono.SetSignature(Me.CHK_Octave, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.CHK_Octave, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.CHK_Octave, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetVisible(Me.CHK_Octave, False)
        Me.FP_PPTuneit.SetVisible(Me.CHK_Octave, False)
        Me.FP_PPMono.SetVisible(Me.CHK_Octave, True)
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        Me.FP_PPTuneit.SetProfilable(Me.Label16, True)
        Me.FP_PP_Distinction.SetProfilable(Me.Label16, True)
        Me.FP_PPMono.SetProfilable(Me.Label16, True)
        Me.FP_PP_Distinction.SetProfileData(Me.Label16, "<?xml version=""1.0"" encoding=""utf-16""?><Label16 Height=""15"" Width=""118"" Top=" & _
                """106"" Left=""32"" />")
        Me.FP_PPMono.SetProfileData(Me.Label16, "<?xml version=""1.0"" encoding=""utf-16""?><Label16 Height=""15"" Width=""118"" Top=" & _
                """106"" Left=""32"" />")
        Me.FP_PPTuneit.SetProfileData(Me.Label16, "<?xml version=""1.0"" encoding=""utf-16""?><Label16 Height=""15"" Width=""118"" Top=" & _
                """104"" Left=""38"" />")
        Me.FP_PPMono.SetSignature(Me.Label16, "Height;Width;Top;Left")
        Me.FP_PP_Distinction.SetSignature(Me.Label16, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me.Label16, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetVisible(Me.Label16, True)
        Me.FP_PPMono.SetVisible(Me.Label16, True)
        Me.FP_PP_Distinction.SetVisible(Me.Label16, False)
        '
        'UC_NotesToUse
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.CMB_Octaves)
        Me.Controls.Add(Me.CHK_Octave)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.CHK_RandomNote)
        Me.Controls.Add(Me.CHK_Expert)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CMB_Polyphony)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.PNL_CHK_Notes)
        Me.Name = "UC_NotesToUse"
        Me.FP_PPTuneit.SetProfilable(Me, False)
        Me.FP_PP_Distinction.SetProfilable(Me, False)
        Me.FP_PPMono.SetProfilable(Me, False)
        Me.FP_PPTuneit.SetProfileData(Me, Nothing)
        Me.FP_PP_Distinction.SetProfileData(Me, Nothing)
        Me.FP_PPMono.SetProfileData(Me, Nothing)
        Me.FP_PP_Distinction.SetSignature(Me, "Height;Width;Top;Left")
        Me.FP_PPMono.SetSignature(Me, "Height;Width;Top;Left")
        Me.FP_PPTuneit.SetSignature(Me, "Height;Width;Top;Left")
        resources.ApplyResources(Me, "$this")
        Me.FP_PPTuneit.SetVisible(Me, True)
        Me.FP_PP_Distinction.SetVisible(Me, True)
        Me.FP_PPMono.SetVisible(Me, True)
        Me.PNL_CHK_Notes.ResumeLayout(False)
        Me.PNL_CHK_Notes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PNL_CHK_Notes As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CHK_DO As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_DORE As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_RE As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_REMI As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_MI As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_FA As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_FASOL As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_SOL As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_SOLLA As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_LASI As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_LA As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_SI As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Private WithEvents FP_PP_Distinction As FormProfiler.COM_ControlProfiler
    Private WithEvents FP_PPMono As FormProfiler.COM_ControlProfiler
    Friend WithEvents CHK_RandomNote As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Expert As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CMB_Polyphony As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_Octaves As System.Windows.Forms.ComboBox
    Friend WithEvents CHK_Octave As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Private WithEvents FP_PPTuneit As FormProfiler.COM_ControlProfiler

End Class
