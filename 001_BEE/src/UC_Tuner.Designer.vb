<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_Tuner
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_Tuner))
        Me.HScrollBar = New System.Windows.Forms.HScrollBar()
        Me.CMD_Plus50 = New System.Windows.Forms.Button()
        Me.CMD_Moins50 = New System.Windows.Forms.Button()
        Me.CMD_Plus25 = New System.Windows.Forms.Button()
        Me.CMD_Centre = New System.Windows.Forms.Button()
        Me.CMD_Moins25 = New System.Windows.Forms.Button()
        Me.CMD_Accept = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CMB_Mode = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'HScrollBar
        '
        Me.HScrollBar.LargeChange = 30
        resources.ApplyResources(Me.HScrollBar, "HScrollBar")
        Me.HScrollBar.Maximum = 1000
        Me.HScrollBar.Name = "HScrollBar"
        '
        'CMD_Plus50
        '
        Me.CMD_Plus50.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_Plus50, "CMD_Plus50")
        Me.CMD_Plus50.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Plus50.Name = "CMD_Plus50"
        Me.CMD_Plus50.UseVisualStyleBackColor = False
        '
        'CMD_Moins50
        '
        Me.CMD_Moins50.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_Moins50, "CMD_Moins50")
        Me.CMD_Moins50.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Moins50.Name = "CMD_Moins50"
        Me.CMD_Moins50.Tag = ""
        Me.CMD_Moins50.UseVisualStyleBackColor = False
        '
        'CMD_Plus25
        '
        Me.CMD_Plus25.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_Plus25, "CMD_Plus25")
        Me.CMD_Plus25.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Plus25.Name = "CMD_Plus25"
        Me.CMD_Plus25.UseVisualStyleBackColor = False
        '
        'CMD_Centre
        '
        Me.CMD_Centre.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_Centre, "CMD_Centre")
        Me.CMD_Centre.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Centre.Name = "CMD_Centre"
        Me.CMD_Centre.UseVisualStyleBackColor = False
        '
        'CMD_Moins25
        '
        Me.CMD_Moins25.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_Moins25, "CMD_Moins25")
        Me.CMD_Moins25.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Moins25.Name = "CMD_Moins25"
        Me.CMD_Moins25.UseVisualStyleBackColor = False
        '
        'CMD_Accept
        '
        Me.CMD_Accept.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.CMD_Accept, "CMD_Accept")
        Me.CMD_Accept.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_Accept.Name = "CMD_Accept"
        Me.CMD_Accept.UseVisualStyleBackColor = False
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'CMB_Mode
        '
        Me.CMB_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Mode.FormattingEnabled = True
        Me.CMB_Mode.Items.AddRange(New Object() {resources.GetString("CMB_Mode.Items"), resources.GetString("CMB_Mode.Items1")})
        resources.ApplyResources(Me.CMB_Mode, "CMB_Mode")
        Me.CMB_Mode.Name = "CMB_Mode"
        '
        'UC_Tuner
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.CMB_Mode)
        Me.Controls.Add(Me.CMD_Accept)
        Me.Controls.Add(Me.CMD_Plus50)
        Me.Controls.Add(Me.CMD_Moins50)
        Me.Controls.Add(Me.CMD_Plus25)
        Me.Controls.Add(Me.CMD_Centre)
        Me.Controls.Add(Me.CMD_Moins25)
        Me.Controls.Add(Me.HScrollBar)
        Me.Name = "UC_Tuner"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents CMD_Plus50 As System.Windows.Forms.Button
    Friend WithEvents CMD_Moins50 As System.Windows.Forms.Button
    Friend WithEvents CMD_Plus25 As System.Windows.Forms.Button
    Friend WithEvents CMD_Centre As System.Windows.Forms.Button
    Friend WithEvents CMD_Moins25 As System.Windows.Forms.Button
    Friend WithEvents CMD_Accept As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents CMB_Mode As System.Windows.Forms.ComboBox

End Class
