<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_ScoreByNotePanel
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_ScoreByNotePanel))
        Me.LBL_PTS_SI = New System.Windows.Forms.Label
        Me.LBL_PTS_LASI = New System.Windows.Forms.Label
        Me.LBL_PTS_LA = New System.Windows.Forms.Label
        Me.LBL_PTS_SOLLA = New System.Windows.Forms.Label
        Me.LBL_PTS_SOL = New System.Windows.Forms.Label
        Me.LBL_PTS_FASOL = New System.Windows.Forms.Label
        Me.LBL_PTS_FA = New System.Windows.Forms.Label
        Me.LBL_PTS_MI = New System.Windows.Forms.Label
        Me.LBL_PTS_REMI = New System.Windows.Forms.Label
        Me.LBL_PTS_RE = New System.Windows.Forms.Label
        Me.LBL_PTS_DORE = New System.Windows.Forms.Label
        Me.LBL_PTS_DO = New System.Windows.Forms.Label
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
        Me.PROG_SI = New ProgressBar.CTL_ProgressBar
        Me.PROG_LASI = New ProgressBar.CTL_ProgressBar
        Me.PROG_LA = New ProgressBar.CTL_ProgressBar
        Me.PROG_SOLLA = New ProgressBar.CTL_ProgressBar
        Me.PROG_SOL = New ProgressBar.CTL_ProgressBar
        Me.PROG_FASOL = New ProgressBar.CTL_ProgressBar
        Me.PROG_FA = New ProgressBar.CTL_ProgressBar
        Me.PROG_DO = New ProgressBar.CTL_ProgressBar
        Me.PROG_DORE = New ProgressBar.CTL_ProgressBar
        Me.PROG_MI = New ProgressBar.CTL_ProgressBar
        Me.PROG_RE = New ProgressBar.CTL_ProgressBar
        Me.PROG_REMI = New ProgressBar.CTL_ProgressBar
        Me.SuspendLayout()
        '
        'LBL_PTS_SI
        '
        Me.LBL_PTS_SI.AccessibleDescription = Nothing
        Me.LBL_PTS_SI.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_PTS_SI, "LBL_PTS_SI")
        Me.LBL_PTS_SI.Name = "LBL_PTS_SI"
        Me.LBL_PTS_SI.Tag = "11"
        '
        'LBL_PTS_LASI
        '
        Me.LBL_PTS_LASI.AccessibleDescription = Nothing
        Me.LBL_PTS_LASI.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_PTS_LASI, "LBL_PTS_LASI")
        Me.LBL_PTS_LASI.Name = "LBL_PTS_LASI"
        Me.LBL_PTS_LASI.Tag = "10"
        '
        'LBL_PTS_LA
        '
        Me.LBL_PTS_LA.AccessibleDescription = Nothing
        Me.LBL_PTS_LA.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_PTS_LA, "LBL_PTS_LA")
        Me.LBL_PTS_LA.Name = "LBL_PTS_LA"
        Me.LBL_PTS_LA.Tag = "9"
        '
        'LBL_PTS_SOLLA
        '
        Me.LBL_PTS_SOLLA.AccessibleDescription = Nothing
        Me.LBL_PTS_SOLLA.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_PTS_SOLLA, "LBL_PTS_SOLLA")
        Me.LBL_PTS_SOLLA.Name = "LBL_PTS_SOLLA"
        Me.LBL_PTS_SOLLA.Tag = "8"
        '
        'LBL_PTS_SOL
        '
        Me.LBL_PTS_SOL.AccessibleDescription = Nothing
        Me.LBL_PTS_SOL.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_PTS_SOL, "LBL_PTS_SOL")
        Me.LBL_PTS_SOL.Name = "LBL_PTS_SOL"
        Me.LBL_PTS_SOL.Tag = "7"
        '
        'LBL_PTS_FASOL
        '
        Me.LBL_PTS_FASOL.AccessibleDescription = Nothing
        Me.LBL_PTS_FASOL.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_PTS_FASOL, "LBL_PTS_FASOL")
        Me.LBL_PTS_FASOL.Name = "LBL_PTS_FASOL"
        Me.LBL_PTS_FASOL.Tag = "6"
        '
        'LBL_PTS_FA
        '
        Me.LBL_PTS_FA.AccessibleDescription = Nothing
        Me.LBL_PTS_FA.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_PTS_FA, "LBL_PTS_FA")
        Me.LBL_PTS_FA.Name = "LBL_PTS_FA"
        Me.LBL_PTS_FA.Tag = "5"
        '
        'LBL_PTS_MI
        '
        Me.LBL_PTS_MI.AccessibleDescription = Nothing
        Me.LBL_PTS_MI.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_PTS_MI, "LBL_PTS_MI")
        Me.LBL_PTS_MI.Name = "LBL_PTS_MI"
        Me.LBL_PTS_MI.Tag = "4"
        '
        'LBL_PTS_REMI
        '
        Me.LBL_PTS_REMI.AccessibleDescription = Nothing
        Me.LBL_PTS_REMI.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_PTS_REMI, "LBL_PTS_REMI")
        Me.LBL_PTS_REMI.Name = "LBL_PTS_REMI"
        Me.LBL_PTS_REMI.Tag = "3"
        '
        'LBL_PTS_RE
        '
        Me.LBL_PTS_RE.AccessibleDescription = Nothing
        Me.LBL_PTS_RE.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_PTS_RE, "LBL_PTS_RE")
        Me.LBL_PTS_RE.Name = "LBL_PTS_RE"
        Me.LBL_PTS_RE.Tag = "2"
        '
        'LBL_PTS_DORE
        '
        Me.LBL_PTS_DORE.AccessibleDescription = Nothing
        Me.LBL_PTS_DORE.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_PTS_DORE, "LBL_PTS_DORE")
        Me.LBL_PTS_DORE.Name = "LBL_PTS_DORE"
        Me.LBL_PTS_DORE.Tag = "1"
        '
        'LBL_PTS_DO
        '
        Me.LBL_PTS_DO.AccessibleDescription = Nothing
        Me.LBL_PTS_DO.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_PTS_DO, "LBL_PTS_DO")
        Me.LBL_PTS_DO.Name = "LBL_PTS_DO"
        Me.LBL_PTS_DO.Tag = "0"
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = Nothing
        Me.Label15.AccessibleName = Nothing
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = Nothing
        Me.Label14.AccessibleName = Nothing
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        Me.Label14.UseMnemonic = False
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = Nothing
        Me.Label13.AccessibleName = Nothing
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = Nothing
        Me.Label11.AccessibleName = Nothing
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'PROG_SI
        '
        Me.PROG_SI.AccessibleDescription = Nothing
        Me.PROG_SI.AccessibleName = Nothing
        resources.ApplyResources(Me.PROG_SI, "PROG_SI")
        Me.PROG_SI.BackColor = System.Drawing.Color.White
        Me.PROG_SI.BackgroundImage = Nothing
        Me.PROG_SI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PROG_SI.Font = Nothing
        Me.PROG_SI.Name = "PROG_SI"
        Me.PROG_SI.Tag = "11"
        Me.PROG_SI.Value = CType(0, Byte)
        '
        'PROG_LASI
        '
        Me.PROG_LASI.AccessibleDescription = Nothing
        Me.PROG_LASI.AccessibleName = Nothing
        resources.ApplyResources(Me.PROG_LASI, "PROG_LASI")
        Me.PROG_LASI.BackColor = System.Drawing.Color.White
        Me.PROG_LASI.BackgroundImage = Nothing
        Me.PROG_LASI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PROG_LASI.Font = Nothing
        Me.PROG_LASI.Name = "PROG_LASI"
        Me.PROG_LASI.Tag = "10"
        Me.PROG_LASI.Value = CType(0, Byte)
        '
        'PROG_LA
        '
        Me.PROG_LA.AccessibleDescription = Nothing
        Me.PROG_LA.AccessibleName = Nothing
        resources.ApplyResources(Me.PROG_LA, "PROG_LA")
        Me.PROG_LA.BackColor = System.Drawing.Color.White
        Me.PROG_LA.BackgroundImage = Nothing
        Me.PROG_LA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PROG_LA.Font = Nothing
        Me.PROG_LA.Name = "PROG_LA"
        Me.PROG_LA.Tag = "9"
        Me.PROG_LA.Value = CType(0, Byte)
        '
        'PROG_SOLLA
        '
        Me.PROG_SOLLA.AccessibleDescription = Nothing
        Me.PROG_SOLLA.AccessibleName = Nothing
        resources.ApplyResources(Me.PROG_SOLLA, "PROG_SOLLA")
        Me.PROG_SOLLA.BackColor = System.Drawing.Color.White
        Me.PROG_SOLLA.BackgroundImage = Nothing
        Me.PROG_SOLLA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PROG_SOLLA.Font = Nothing
        Me.PROG_SOLLA.Name = "PROG_SOLLA"
        Me.PROG_SOLLA.Tag = "8"
        Me.PROG_SOLLA.Value = CType(0, Byte)
        '
        'PROG_SOL
        '
        Me.PROG_SOL.AccessibleDescription = Nothing
        Me.PROG_SOL.AccessibleName = Nothing
        resources.ApplyResources(Me.PROG_SOL, "PROG_SOL")
        Me.PROG_SOL.BackColor = System.Drawing.Color.White
        Me.PROG_SOL.BackgroundImage = Nothing
        Me.PROG_SOL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PROG_SOL.Font = Nothing
        Me.PROG_SOL.Name = "PROG_SOL"
        Me.PROG_SOL.Tag = "7"
        Me.PROG_SOL.Value = CType(0, Byte)
        '
        'PROG_FASOL
        '
        Me.PROG_FASOL.AccessibleDescription = Nothing
        Me.PROG_FASOL.AccessibleName = Nothing
        resources.ApplyResources(Me.PROG_FASOL, "PROG_FASOL")
        Me.PROG_FASOL.BackColor = System.Drawing.Color.White
        Me.PROG_FASOL.BackgroundImage = Nothing
        Me.PROG_FASOL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PROG_FASOL.Font = Nothing
        Me.PROG_FASOL.Name = "PROG_FASOL"
        Me.PROG_FASOL.Tag = "6"
        Me.PROG_FASOL.Value = CType(0, Byte)
        '
        'PROG_FA
        '
        Me.PROG_FA.AccessibleDescription = Nothing
        Me.PROG_FA.AccessibleName = Nothing
        resources.ApplyResources(Me.PROG_FA, "PROG_FA")
        Me.PROG_FA.BackColor = System.Drawing.Color.White
        Me.PROG_FA.BackgroundImage = Nothing
        Me.PROG_FA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PROG_FA.Font = Nothing
        Me.PROG_FA.Name = "PROG_FA"
        Me.PROG_FA.Tag = "5"
        Me.PROG_FA.Value = CType(0, Byte)
        '
        'PROG_DO
        '
        Me.PROG_DO.AccessibleDescription = Nothing
        Me.PROG_DO.AccessibleName = Nothing
        resources.ApplyResources(Me.PROG_DO, "PROG_DO")
        Me.PROG_DO.BackColor = System.Drawing.Color.White
        Me.PROG_DO.BackgroundImage = Nothing
        Me.PROG_DO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PROG_DO.Font = Nothing
        Me.PROG_DO.Name = "PROG_DO"
        Me.PROG_DO.Tag = "0"
        Me.PROG_DO.Value = CType(0, Byte)
        '
        'PROG_DORE
        '
        Me.PROG_DORE.AccessibleDescription = Nothing
        Me.PROG_DORE.AccessibleName = Nothing
        resources.ApplyResources(Me.PROG_DORE, "PROG_DORE")
        Me.PROG_DORE.BackColor = System.Drawing.Color.White
        Me.PROG_DORE.BackgroundImage = Nothing
        Me.PROG_DORE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PROG_DORE.Font = Nothing
        Me.PROG_DORE.Name = "PROG_DORE"
        Me.PROG_DORE.Tag = "1"
        Me.PROG_DORE.Value = CType(0, Byte)
        '
        'PROG_MI
        '
        Me.PROG_MI.AccessibleDescription = Nothing
        Me.PROG_MI.AccessibleName = Nothing
        resources.ApplyResources(Me.PROG_MI, "PROG_MI")
        Me.PROG_MI.BackColor = System.Drawing.Color.White
        Me.PROG_MI.BackgroundImage = Nothing
        Me.PROG_MI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PROG_MI.Font = Nothing
        Me.PROG_MI.Name = "PROG_MI"
        Me.PROG_MI.Tag = "4"
        Me.PROG_MI.Value = CType(0, Byte)
        '
        'PROG_RE
        '
        Me.PROG_RE.AccessibleDescription = Nothing
        Me.PROG_RE.AccessibleName = Nothing
        resources.ApplyResources(Me.PROG_RE, "PROG_RE")
        Me.PROG_RE.BackColor = System.Drawing.Color.White
        Me.PROG_RE.BackgroundImage = Nothing
        Me.PROG_RE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PROG_RE.Font = Nothing
        Me.PROG_RE.Name = "PROG_RE"
        Me.PROG_RE.Tag = "2"
        Me.PROG_RE.Value = CType(0, Byte)
        '
        'PROG_REMI
        '
        Me.PROG_REMI.AccessibleDescription = Nothing
        Me.PROG_REMI.AccessibleName = Nothing
        resources.ApplyResources(Me.PROG_REMI, "PROG_REMI")
        Me.PROG_REMI.BackColor = System.Drawing.Color.White
        Me.PROG_REMI.BackgroundImage = Nothing
        Me.PROG_REMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PROG_REMI.Font = Nothing
        Me.PROG_REMI.Name = "PROG_REMI"
        Me.PROG_REMI.Tag = "3"
        Me.PROG_REMI.Value = CType(0, Byte)
        '
        'UC_ScoreByNotePanel
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.BackgroundImage = Nothing
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.LBL_PTS_SI)
        Me.Controls.Add(Me.LBL_PTS_LASI)
        Me.Controls.Add(Me.LBL_PTS_LA)
        Me.Controls.Add(Me.LBL_PTS_SOLLA)
        Me.Controls.Add(Me.LBL_PTS_SOL)
        Me.Controls.Add(Me.LBL_PTS_FASOL)
        Me.Controls.Add(Me.LBL_PTS_FA)
        Me.Controls.Add(Me.LBL_PTS_MI)
        Me.Controls.Add(Me.LBL_PTS_REMI)
        Me.Controls.Add(Me.LBL_PTS_RE)
        Me.Controls.Add(Me.LBL_PTS_DORE)
        Me.Controls.Add(Me.LBL_PTS_DO)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PROG_SI)
        Me.Controls.Add(Me.PROG_LASI)
        Me.Controls.Add(Me.PROG_LA)
        Me.Controls.Add(Me.PROG_SOLLA)
        Me.Controls.Add(Me.PROG_SOL)
        Me.Controls.Add(Me.PROG_FASOL)
        Me.Controls.Add(Me.PROG_FA)
        Me.Controls.Add(Me.PROG_DO)
        Me.Controls.Add(Me.PROG_DORE)
        Me.Controls.Add(Me.PROG_MI)
        Me.Controls.Add(Me.PROG_RE)
        Me.Controls.Add(Me.PROG_REMI)
        Me.Font = Nothing
        Me.Name = "UC_ScoreByNotePanel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LBL_PTS_SI As System.Windows.Forms.Label
    Friend WithEvents LBL_PTS_LASI As System.Windows.Forms.Label
    Friend WithEvents LBL_PTS_LA As System.Windows.Forms.Label
    Friend WithEvents LBL_PTS_SOLLA As System.Windows.Forms.Label
    Friend WithEvents LBL_PTS_SOL As System.Windows.Forms.Label
    Friend WithEvents LBL_PTS_FASOL As System.Windows.Forms.Label
    Friend WithEvents LBL_PTS_FA As System.Windows.Forms.Label
    Friend WithEvents LBL_PTS_MI As System.Windows.Forms.Label
    Friend WithEvents LBL_PTS_REMI As System.Windows.Forms.Label
    Friend WithEvents LBL_PTS_RE As System.Windows.Forms.Label
    Friend WithEvents LBL_PTS_DORE As System.Windows.Forms.Label
    Friend WithEvents LBL_PTS_DO As System.Windows.Forms.Label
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
    Friend WithEvents PROG_SI As ProgressBar.CTL_ProgressBar
    Friend WithEvents PROG_LASI As ProgressBar.CTL_ProgressBar
    Friend WithEvents PROG_LA As ProgressBar.CTL_ProgressBar
    Friend WithEvents PROG_SOLLA As ProgressBar.CTL_ProgressBar
    Friend WithEvents PROG_SOL As ProgressBar.CTL_ProgressBar
    Friend WithEvents PROG_FASOL As ProgressBar.CTL_ProgressBar
    Friend WithEvents PROG_FA As ProgressBar.CTL_ProgressBar
    Friend WithEvents PROG_DO As ProgressBar.CTL_ProgressBar
    Friend WithEvents PROG_DORE As ProgressBar.CTL_ProgressBar
    Friend WithEvents PROG_MI As ProgressBar.CTL_ProgressBar
    Friend WithEvents PROG_RE As ProgressBar.CTL_ProgressBar
    Friend WithEvents PROG_REMI As ProgressBar.CTL_ProgressBar

End Class
