<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_Tuning_Stats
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
    '''Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    '''Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_Tuning_Stats))
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.CtL_VuMeter12 = New VuMeter.CTL_VuMeter
        Me.CtL_VuMeter11 = New VuMeter.CTL_VuMeter
        Me.CtL_VuMeter10 = New VuMeter.CTL_VuMeter
        Me.CtL_VuMeter9 = New VuMeter.CTL_VuMeter
        Me.CtL_VuMeter8 = New VuMeter.CTL_VuMeter
        Me.CtL_VuMeter7 = New VuMeter.CTL_VuMeter
        Me.CtL_VuMeter6 = New VuMeter.CTL_VuMeter
        Me.CtL_VuMeter5 = New VuMeter.CTL_VuMeter
        Me.CtL_VuMeter4 = New VuMeter.CTL_VuMeter
        Me.VU_RE = New VuMeter.CTL_VuMeter
        Me.CtL_VuMeter2 = New VuMeter.CTL_VuMeter
        Me.VU_DO = New VuMeter.CTL_VuMeter
        Me.SuspendLayout()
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
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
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
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'CtL_VuMeter12
        '
        Me.CtL_VuMeter12.AccessibleDescription = Nothing
        Me.CtL_VuMeter12.AccessibleName = Nothing
        resources.ApplyResources(Me.CtL_VuMeter12, "CtL_VuMeter12")
        Me.CtL_VuMeter12.BackgroundImage = Nothing
        Me.CtL_VuMeter12.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter12.Font = Nothing
        Me.CtL_VuMeter12.MaxValue = 2000
        Me.CtL_VuMeter12.MinValue = 0
        Me.CtL_VuMeter12.Name = "CtL_VuMeter12"
        Me.CtL_VuMeter12.Tag = "10"
        '
        'CtL_VuMeter11
        '
        Me.CtL_VuMeter11.AccessibleDescription = Nothing
        Me.CtL_VuMeter11.AccessibleName = Nothing
        resources.ApplyResources(Me.CtL_VuMeter11, "CtL_VuMeter11")
        Me.CtL_VuMeter11.BackgroundImage = Nothing
        Me.CtL_VuMeter11.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter11.Font = Nothing
        Me.CtL_VuMeter11.MaxValue = 2000
        Me.CtL_VuMeter11.MinValue = 0
        Me.CtL_VuMeter11.Name = "CtL_VuMeter11"
        Me.CtL_VuMeter11.Tag = "8"
        '
        'CtL_VuMeter10
        '
        Me.CtL_VuMeter10.AccessibleDescription = Nothing
        Me.CtL_VuMeter10.AccessibleName = Nothing
        resources.ApplyResources(Me.CtL_VuMeter10, "CtL_VuMeter10")
        Me.CtL_VuMeter10.BackgroundImage = Nothing
        Me.CtL_VuMeter10.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter10.Font = Nothing
        Me.CtL_VuMeter10.MaxValue = 2000
        Me.CtL_VuMeter10.MinValue = 0
        Me.CtL_VuMeter10.Name = "CtL_VuMeter10"
        Me.CtL_VuMeter10.Tag = "6"
        '
        'CtL_VuMeter9
        '
        Me.CtL_VuMeter9.AccessibleDescription = Nothing
        Me.CtL_VuMeter9.AccessibleName = Nothing
        resources.ApplyResources(Me.CtL_VuMeter9, "CtL_VuMeter9")
        Me.CtL_VuMeter9.BackgroundImage = Nothing
        Me.CtL_VuMeter9.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter9.Font = Nothing
        Me.CtL_VuMeter9.MaxValue = 2000
        Me.CtL_VuMeter9.MinValue = 0
        Me.CtL_VuMeter9.Name = "CtL_VuMeter9"
        Me.CtL_VuMeter9.Tag = "3"
        '
        'CtL_VuMeter8
        '
        Me.CtL_VuMeter8.AccessibleDescription = Nothing
        Me.CtL_VuMeter8.AccessibleName = Nothing
        resources.ApplyResources(Me.CtL_VuMeter8, "CtL_VuMeter8")
        Me.CtL_VuMeter8.BackgroundImage = Nothing
        Me.CtL_VuMeter8.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter8.Font = Nothing
        Me.CtL_VuMeter8.MaxValue = 2000
        Me.CtL_VuMeter8.MinValue = 0
        Me.CtL_VuMeter8.Name = "CtL_VuMeter8"
        Me.CtL_VuMeter8.Tag = "11"
        '
        'CtL_VuMeter7
        '
        Me.CtL_VuMeter7.AccessibleDescription = Nothing
        Me.CtL_VuMeter7.AccessibleName = Nothing
        resources.ApplyResources(Me.CtL_VuMeter7, "CtL_VuMeter7")
        Me.CtL_VuMeter7.BackgroundImage = Nothing
        Me.CtL_VuMeter7.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter7.Font = Nothing
        Me.CtL_VuMeter7.MaxValue = 2000
        Me.CtL_VuMeter7.MinValue = 0
        Me.CtL_VuMeter7.Name = "CtL_VuMeter7"
        Me.CtL_VuMeter7.Tag = "9"
        '
        'CtL_VuMeter6
        '
        Me.CtL_VuMeter6.AccessibleDescription = Nothing
        Me.CtL_VuMeter6.AccessibleName = Nothing
        resources.ApplyResources(Me.CtL_VuMeter6, "CtL_VuMeter6")
        Me.CtL_VuMeter6.BackgroundImage = Nothing
        Me.CtL_VuMeter6.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter6.Font = Nothing
        Me.CtL_VuMeter6.MaxValue = 2000
        Me.CtL_VuMeter6.MinValue = 0
        Me.CtL_VuMeter6.Name = "CtL_VuMeter6"
        Me.CtL_VuMeter6.Tag = "7"
        '
        'CtL_VuMeter5
        '
        Me.CtL_VuMeter5.AccessibleDescription = Nothing
        Me.CtL_VuMeter5.AccessibleName = Nothing
        resources.ApplyResources(Me.CtL_VuMeter5, "CtL_VuMeter5")
        Me.CtL_VuMeter5.BackgroundImage = Nothing
        Me.CtL_VuMeter5.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter5.Font = Nothing
        Me.CtL_VuMeter5.MaxValue = 2000
        Me.CtL_VuMeter5.MinValue = 0
        Me.CtL_VuMeter5.Name = "CtL_VuMeter5"
        Me.CtL_VuMeter5.Tag = "5"
        '
        'CtL_VuMeter4
        '
        Me.CtL_VuMeter4.AccessibleDescription = Nothing
        Me.CtL_VuMeter4.AccessibleName = Nothing
        resources.ApplyResources(Me.CtL_VuMeter4, "CtL_VuMeter4")
        Me.CtL_VuMeter4.BackgroundImage = Nothing
        Me.CtL_VuMeter4.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter4.Font = Nothing
        Me.CtL_VuMeter4.MaxValue = 2000
        Me.CtL_VuMeter4.MinValue = 0
        Me.CtL_VuMeter4.Name = "CtL_VuMeter4"
        Me.CtL_VuMeter4.Tag = "4"
        '
        'VU_RE
        '
        Me.VU_RE.AccessibleDescription = Nothing
        Me.VU_RE.AccessibleName = Nothing
        resources.ApplyResources(Me.VU_RE, "VU_RE")
        Me.VU_RE.BackgroundImage = Nothing
        Me.VU_RE.CadranColor = System.Drawing.Color.Black
        Me.VU_RE.Font = Nothing
        Me.VU_RE.MaxValue = 2000
        Me.VU_RE.MinValue = 0
        Me.VU_RE.Name = "VU_RE"
        Me.VU_RE.Tag = "2"
        '
        'CtL_VuMeter2
        '
        Me.CtL_VuMeter2.AccessibleDescription = Nothing
        Me.CtL_VuMeter2.AccessibleName = Nothing
        resources.ApplyResources(Me.CtL_VuMeter2, "CtL_VuMeter2")
        Me.CtL_VuMeter2.BackgroundImage = Nothing
        Me.CtL_VuMeter2.CadranColor = System.Drawing.Color.Black
        Me.CtL_VuMeter2.Font = Nothing
        Me.CtL_VuMeter2.MaxValue = 2000
        Me.CtL_VuMeter2.MinValue = 0
        Me.CtL_VuMeter2.Name = "CtL_VuMeter2"
        Me.CtL_VuMeter2.Tag = "1"
        '
        'VU_DO
        '
        Me.VU_DO.AccessibleDescription = Nothing
        Me.VU_DO.AccessibleName = Nothing
        resources.ApplyResources(Me.VU_DO, "VU_DO")
        Me.VU_DO.BackgroundImage = Nothing
        Me.VU_DO.CadranColor = System.Drawing.Color.Black
        Me.VU_DO.Font = Nothing
        Me.VU_DO.MaxValue = 2000
        Me.VU_DO.MinValue = 0
        Me.VU_DO.Name = "VU_DO"
        Me.VU_DO.Tag = "0"
        '
        'UC_Tuning_Stats
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.BackgroundImage = Nothing
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CtL_VuMeter12)
        Me.Controls.Add(Me.CtL_VuMeter11)
        Me.Controls.Add(Me.CtL_VuMeter10)
        Me.Controls.Add(Me.CtL_VuMeter9)
        Me.Controls.Add(Me.CtL_VuMeter8)
        Me.Controls.Add(Me.CtL_VuMeter7)
        Me.Controls.Add(Me.CtL_VuMeter6)
        Me.Controls.Add(Me.CtL_VuMeter5)
        Me.Controls.Add(Me.CtL_VuMeter4)
        Me.Controls.Add(Me.VU_RE)
        Me.Controls.Add(Me.CtL_VuMeter2)
        Me.Controls.Add(Me.VU_DO)
        Me.Font = Nothing
        Me.Name = "UC_Tuning_Stats"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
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
    Friend WithEvents VU_DO As VuMeter.CTL_VuMeter

End Class
