<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_AnswerTimePanel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_AnswerTimePanel))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LBL_SPD_SI = New System.Windows.Forms.Label()
        Me.LBL_SPD_LASI = New System.Windows.Forms.Label()
        Me.LBL_SPD_LA = New System.Windows.Forms.Label()
        Me.LBL_SPD_SOLLA = New System.Windows.Forms.Label()
        Me.LBL_SPD_SOL = New System.Windows.Forms.Label()
        Me.LBL_SPD_FASOL = New System.Windows.Forms.Label()
        Me.LBL_SPD_FA = New System.Windows.Forms.Label()
        Me.LBL_SPD_MI = New System.Windows.Forms.Label()
        Me.LBL_SPD_REMI = New System.Windows.Forms.Label()
        Me.LBL_SPD_RE = New System.Windows.Forms.Label()
        Me.LBL_SPD_DORE = New System.Windows.Forms.Label()
        Me.LBL_SPD_DO = New System.Windows.Forms.Label()
        Me.LBL_Caption11 = New System.Windows.Forms.Label()
        Me.LBL_Caption10 = New System.Windows.Forms.Label()
        Me.LBL_Caption9 = New System.Windows.Forms.Label()
        Me.LBL_Caption8 = New System.Windows.Forms.Label()
        Me.LBL_Caption7 = New System.Windows.Forms.Label()
        Me.LBL_Caption6 = New System.Windows.Forms.Label()
        Me.LBL_Caption5 = New System.Windows.Forms.Label()
        Me.LBL_Caption4 = New System.Windows.Forms.Label()
        Me.LBL_Caption3 = New System.Windows.Forms.Label()
        Me.LBL_Caption2 = New System.Windows.Forms.Label()
        Me.LBL_Caption1 = New System.Windows.Forms.Label()
        Me.LBL_Caption0 = New System.Windows.Forms.Label()
        Me.LBL_TempsReponseMoyen = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'LBL_SPD_SI
        '
        Me.LBL_SPD_SI.AccessibleDescription = Nothing
        Me.LBL_SPD_SI.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_SPD_SI, "LBL_SPD_SI")
        Me.LBL_SPD_SI.Name = "LBL_SPD_SI"
        Me.LBL_SPD_SI.Tag = "11"
        '
        'LBL_SPD_LASI
        '
        Me.LBL_SPD_LASI.AccessibleDescription = Nothing
        Me.LBL_SPD_LASI.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_SPD_LASI, "LBL_SPD_LASI")
        Me.LBL_SPD_LASI.Name = "LBL_SPD_LASI"
        Me.LBL_SPD_LASI.Tag = "10"
        '
        'LBL_SPD_LA
        '
        Me.LBL_SPD_LA.AccessibleDescription = Nothing
        Me.LBL_SPD_LA.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_SPD_LA, "LBL_SPD_LA")
        Me.LBL_SPD_LA.Name = "LBL_SPD_LA"
        Me.LBL_SPD_LA.Tag = "9"
        '
        'LBL_SPD_SOLLA
        '
        Me.LBL_SPD_SOLLA.AccessibleDescription = Nothing
        Me.LBL_SPD_SOLLA.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_SPD_SOLLA, "LBL_SPD_SOLLA")
        Me.LBL_SPD_SOLLA.Name = "LBL_SPD_SOLLA"
        Me.LBL_SPD_SOLLA.Tag = "8"
        '
        'LBL_SPD_SOL
        '
        Me.LBL_SPD_SOL.AccessibleDescription = Nothing
        Me.LBL_SPD_SOL.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_SPD_SOL, "LBL_SPD_SOL")
        Me.LBL_SPD_SOL.Name = "LBL_SPD_SOL"
        Me.LBL_SPD_SOL.Tag = "7"
        '
        'LBL_SPD_FASOL
        '
        Me.LBL_SPD_FASOL.AccessibleDescription = Nothing
        Me.LBL_SPD_FASOL.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_SPD_FASOL, "LBL_SPD_FASOL")
        Me.LBL_SPD_FASOL.Name = "LBL_SPD_FASOL"
        Me.LBL_SPD_FASOL.Tag = "6"
        '
        'LBL_SPD_FA
        '
        Me.LBL_SPD_FA.AccessibleDescription = Nothing
        Me.LBL_SPD_FA.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_SPD_FA, "LBL_SPD_FA")
        Me.LBL_SPD_FA.Name = "LBL_SPD_FA"
        Me.LBL_SPD_FA.Tag = "5"
        '
        'LBL_SPD_MI
        '
        Me.LBL_SPD_MI.AccessibleDescription = Nothing
        Me.LBL_SPD_MI.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_SPD_MI, "LBL_SPD_MI")
        Me.LBL_SPD_MI.Name = "LBL_SPD_MI"
        Me.LBL_SPD_MI.Tag = "4"
        '
        'LBL_SPD_REMI
        '
        Me.LBL_SPD_REMI.AccessibleDescription = Nothing
        Me.LBL_SPD_REMI.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_SPD_REMI, "LBL_SPD_REMI")
        Me.LBL_SPD_REMI.Name = "LBL_SPD_REMI"
        Me.LBL_SPD_REMI.Tag = "3"
        '
        'LBL_SPD_RE
        '
        Me.LBL_SPD_RE.AccessibleDescription = Nothing
        Me.LBL_SPD_RE.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_SPD_RE, "LBL_SPD_RE")
        Me.LBL_SPD_RE.Name = "LBL_SPD_RE"
        Me.LBL_SPD_RE.Tag = "2"
        '
        'LBL_SPD_DORE
        '
        Me.LBL_SPD_DORE.AccessibleDescription = Nothing
        Me.LBL_SPD_DORE.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_SPD_DORE, "LBL_SPD_DORE")
        Me.LBL_SPD_DORE.Name = "LBL_SPD_DORE"
        Me.LBL_SPD_DORE.Tag = "1"
        '
        'LBL_SPD_DO
        '
        Me.LBL_SPD_DO.AccessibleDescription = Nothing
        Me.LBL_SPD_DO.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_SPD_DO, "LBL_SPD_DO")
        Me.LBL_SPD_DO.Name = "LBL_SPD_DO"
        Me.LBL_SPD_DO.Tag = "0"
        '
        'LBL_Caption11
        '
        Me.LBL_Caption11.AccessibleDescription = Nothing
        Me.LBL_Caption11.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Caption11, "LBL_Caption11")
        Me.LBL_Caption11.Name = "LBL_Caption11"
        '
        'LBL_Caption10
        '
        Me.LBL_Caption10.AccessibleDescription = Nothing
        Me.LBL_Caption10.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Caption10, "LBL_Caption10")
        Me.LBL_Caption10.Name = "LBL_Caption10"
        '
        'LBL_Caption9
        '
        Me.LBL_Caption9.AccessibleDescription = Nothing
        Me.LBL_Caption9.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Caption9, "LBL_Caption9")
        Me.LBL_Caption9.Name = "LBL_Caption9"
        '
        'LBL_Caption8
        '
        Me.LBL_Caption8.AccessibleDescription = Nothing
        Me.LBL_Caption8.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Caption8, "LBL_Caption8")
        Me.LBL_Caption8.Name = "LBL_Caption8"
        '
        'LBL_Caption7
        '
        Me.LBL_Caption7.AccessibleDescription = Nothing
        Me.LBL_Caption7.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Caption7, "LBL_Caption7")
        Me.LBL_Caption7.Name = "LBL_Caption7"
        '
        'LBL_Caption6
        '
        Me.LBL_Caption6.AccessibleDescription = Nothing
        Me.LBL_Caption6.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Caption6, "LBL_Caption6")
        Me.LBL_Caption6.Name = "LBL_Caption6"
        '
        'LBL_Caption5
        '
        Me.LBL_Caption5.AccessibleDescription = Nothing
        Me.LBL_Caption5.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Caption5, "LBL_Caption5")
        Me.LBL_Caption5.Name = "LBL_Caption5"
        '
        'LBL_Caption4
        '
        Me.LBL_Caption4.AccessibleDescription = Nothing
        Me.LBL_Caption4.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Caption4, "LBL_Caption4")
        Me.LBL_Caption4.Name = "LBL_Caption4"
        '
        'LBL_Caption3
        '
        Me.LBL_Caption3.AccessibleDescription = Nothing
        Me.LBL_Caption3.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Caption3, "LBL_Caption3")
        Me.LBL_Caption3.Name = "LBL_Caption3"
        '
        'LBL_Caption2
        '
        Me.LBL_Caption2.AccessibleDescription = Nothing
        Me.LBL_Caption2.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Caption2, "LBL_Caption2")
        Me.LBL_Caption2.Name = "LBL_Caption2"
        '
        'LBL_Caption1
        '
        Me.LBL_Caption1.AccessibleDescription = Nothing
        Me.LBL_Caption1.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Caption1, "LBL_Caption1")
        Me.LBL_Caption1.Name = "LBL_Caption1"
        '
        'LBL_Caption0
        '
        Me.LBL_Caption0.AccessibleDescription = Nothing
        Me.LBL_Caption0.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Caption0, "LBL_Caption0")
        Me.LBL_Caption0.Name = "LBL_Caption0"
        '
        'LBL_TempsReponseMoyen
        '
        Me.LBL_TempsReponseMoyen.AccessibleDescription = Nothing
        Me.LBL_TempsReponseMoyen.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_TempsReponseMoyen, "LBL_TempsReponseMoyen")
        Me.LBL_TempsReponseMoyen.Name = "LBL_TempsReponseMoyen"
        '
        'UC_AnswerTimePanel
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.BackgroundImage = Nothing
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LBL_SPD_SI)
        Me.Controls.Add(Me.LBL_SPD_LASI)
        Me.Controls.Add(Me.LBL_SPD_LA)
        Me.Controls.Add(Me.LBL_SPD_SOLLA)
        Me.Controls.Add(Me.LBL_SPD_SOL)
        Me.Controls.Add(Me.LBL_SPD_FASOL)
        Me.Controls.Add(Me.LBL_SPD_FA)
        Me.Controls.Add(Me.LBL_SPD_MI)
        Me.Controls.Add(Me.LBL_SPD_REMI)
        Me.Controls.Add(Me.LBL_SPD_RE)
        Me.Controls.Add(Me.LBL_SPD_DORE)
        Me.Controls.Add(Me.LBL_SPD_DO)
        Me.Controls.Add(Me.LBL_Caption11)
        Me.Controls.Add(Me.LBL_Caption10)
        Me.Controls.Add(Me.LBL_Caption9)
        Me.Controls.Add(Me.LBL_Caption8)
        Me.Controls.Add(Me.LBL_Caption7)
        Me.Controls.Add(Me.LBL_Caption6)
        Me.Controls.Add(Me.LBL_Caption5)
        Me.Controls.Add(Me.LBL_Caption4)
        Me.Controls.Add(Me.LBL_Caption3)
        Me.Controls.Add(Me.LBL_Caption2)
        Me.Controls.Add(Me.LBL_Caption1)
        Me.Controls.Add(Me.LBL_Caption0)
        Me.Controls.Add(Me.LBL_TempsReponseMoyen)
        Me.Font = Nothing
        Me.Name = "UC_AnswerTimePanel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents LBL_SPD_SI As System.Windows.Forms.Label
    Private WithEvents LBL_SPD_LASI As System.Windows.Forms.Label
    Private WithEvents LBL_SPD_LA As System.Windows.Forms.Label
    Private WithEvents LBL_SPD_SOLLA As System.Windows.Forms.Label
    Private WithEvents LBL_SPD_SOL As System.Windows.Forms.Label
    Private WithEvents LBL_SPD_FASOL As System.Windows.Forms.Label
    Private WithEvents LBL_SPD_FA As System.Windows.Forms.Label
    Private WithEvents LBL_SPD_MI As System.Windows.Forms.Label
    Private WithEvents LBL_SPD_REMI As System.Windows.Forms.Label
    Private WithEvents LBL_SPD_RE As System.Windows.Forms.Label
    Private WithEvents LBL_SPD_DORE As System.Windows.Forms.Label
    Private WithEvents LBL_SPD_DO As System.Windows.Forms.Label
    Private WithEvents LBL_Caption11 As System.Windows.Forms.Label
    Private WithEvents LBL_Caption10 As System.Windows.Forms.Label
    Private WithEvents LBL_Caption9 As System.Windows.Forms.Label
    Private WithEvents LBL_Caption8 As System.Windows.Forms.Label
    Private WithEvents LBL_Caption7 As System.Windows.Forms.Label
    Private WithEvents LBL_Caption6 As System.Windows.Forms.Label
    Private WithEvents LBL_Caption5 As System.Windows.Forms.Label
    Private WithEvents LBL_Caption4 As System.Windows.Forms.Label
    Private WithEvents LBL_Caption3 As System.Windows.Forms.Label
    Private WithEvents LBL_Caption2 As System.Windows.Forms.Label
    Private WithEvents LBL_Caption1 As System.Windows.Forms.Label
    Private WithEvents LBL_Caption0 As System.Windows.Forms.Label
    Private WithEvents LBL_TempsReponseMoyen As System.Windows.Forms.Label

End Class
