<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Settings))
        Me.CMD_X = New System.Windows.Forms.Button()
        Me.CMD_OK = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CHK_Instrument_RND = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.CMB_Instruments = New System.Windows.Forms.ComboBox()
        Me.CHK_InputEcho = New System.Windows.Forms.CheckBox()
        Me.CMB_OutputDevices = New System.Windows.Forms.ComboBox()
        Me.CMB_InputDevices = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GRP_Langue = New System.Windows.Forms.GroupBox()
        Me.RAD_Lang_EN = New System.Windows.Forms.RadioButton()
        Me.IL_Flags = New System.Windows.Forms.ImageList(Me.components)
        Me.RAD_Lang_FR = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.GRP_Langue.SuspendLayout()
        Me.SuspendLayout()
        '
        'CMD_X
        '
        resources.ApplyResources(Me.CMD_X, "CMD_X")
        Me.CMD_X.BackColor = System.Drawing.Color.Black
        Me.CMD_X.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_X.Name = "CMD_X"
        Me.CMD_X.UseVisualStyleBackColor = False
        '
        'CMD_OK
        '
        resources.ApplyResources(Me.CMD_OK, "CMD_OK")
        Me.CMD_OK.BackColor = System.Drawing.Color.Black
        Me.CMD_OK.ForeColor = System.Drawing.Color.DodgerBlue
        Me.CMD_OK.Name = "CMD_OK"
        Me.CMD_OK.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CHK_Instrument_RND)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.CMB_Instruments)
        Me.GroupBox1.Controls.Add(Me.CHK_InputEcho)
        Me.GroupBox1.Controls.Add(Me.CMB_OutputDevices)
        Me.GroupBox1.Controls.Add(Me.CMB_InputDevices)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'CHK_Instrument_RND
        '
        resources.ApplyResources(Me.CHK_Instrument_RND, "CHK_Instrument_RND")
        Me.CHK_Instrument_RND.Name = "CHK_Instrument_RND"
        Me.CHK_Instrument_RND.UseVisualStyleBackColor = True
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'CMB_Instruments
        '
        Me.CMB_Instruments.FormattingEnabled = True
        resources.ApplyResources(Me.CMB_Instruments, "CMB_Instruments")
        Me.CMB_Instruments.Name = "CMB_Instruments"
        '
        'CHK_InputEcho
        '
        resources.ApplyResources(Me.CHK_InputEcho, "CHK_InputEcho")
        Me.CHK_InputEcho.Name = "CHK_InputEcho"
        '
        'CMB_OutputDevices
        '
        Me.CMB_OutputDevices.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_OutputDevices.FormattingEnabled = True
        resources.ApplyResources(Me.CMB_OutputDevices, "CMB_OutputDevices")
        Me.CMB_OutputDevices.Name = "CMB_OutputDevices"
        '
        'CMB_InputDevices
        '
        Me.CMB_InputDevices.FormattingEnabled = True
        resources.ApplyResources(Me.CMB_InputDevices, "CMB_InputDevices")
        Me.CMB_InputDevices.Name = "CMB_InputDevices"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'GRP_Langue
        '
        Me.GRP_Langue.Controls.Add(Me.RAD_Lang_EN)
        Me.GRP_Langue.Controls.Add(Me.RAD_Lang_FR)
        resources.ApplyResources(Me.GRP_Langue, "GRP_Langue")
        Me.GRP_Langue.Name = "GRP_Langue"
        Me.GRP_Langue.TabStop = False
        '
        'RAD_Lang_EN
        '
        resources.ApplyResources(Me.RAD_Lang_EN, "RAD_Lang_EN")
        Me.RAD_Lang_EN.ImageList = Me.IL_Flags
        Me.RAD_Lang_EN.Name = "RAD_Lang_EN"
        Me.RAD_Lang_EN.TabStop = True
        Me.RAD_Lang_EN.Tag = "EN"
        Me.RAD_Lang_EN.UseVisualStyleBackColor = True
        '
        'IL_Flags
        '
        Me.IL_Flags.ImageStream = CType(resources.GetObject("IL_Flags.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IL_Flags.TransparentColor = System.Drawing.Color.Transparent
        Me.IL_Flags.Images.SetKeyName(0, "Flag Quebec.gif")
        Me.IL_Flags.Images.SetKeyName(1, "Flag USA.gif")
        '
        'RAD_Lang_FR
        '
        resources.ApplyResources(Me.RAD_Lang_FR, "RAD_Lang_FR")
        Me.RAD_Lang_FR.ImageList = Me.IL_Flags
        Me.RAD_Lang_FR.Name = "RAD_Lang_FR"
        Me.RAD_Lang_FR.TabStop = True
        Me.RAD_Lang_FR.Tag = "FR"
        Me.RAD_Lang_FR.UseVisualStyleBackColor = True
        '
        'FRM_Settings
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.ControlBox = False
        Me.Controls.Add(Me.GRP_Langue)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CMD_OK)
        Me.Controls.Add(Me.CMD_X)
        Me.Name = "FRM_Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GRP_Langue.ResumeLayout(False)
        Me.GRP_Langue.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMD_X As System.Windows.Forms.Button
    Friend WithEvents CMD_OK As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CHK_Instrument_RND As System.Windows.Forms.CheckBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents CMB_Instruments As System.Windows.Forms.ComboBox
    Friend WithEvents CHK_InputEcho As System.Windows.Forms.CheckBox
    Friend WithEvents CMB_OutputDevices As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_InputDevices As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GRP_Langue As System.Windows.Forms.GroupBox
    Friend WithEvents RAD_Lang_EN As System.Windows.Forms.RadioButton
    Friend WithEvents RAD_Lang_FR As System.Windows.Forms.RadioButton
    Friend WithEvents IL_Flags As System.Windows.Forms.ImageList
End Class
