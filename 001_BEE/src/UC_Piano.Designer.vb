Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_Piano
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
        Me.components = New System.ComponentModel.Container
        Me.FP_Piano = New FormProfiler.COM_ControlProfiler(Me.components)
        Me.FP_Octave = New FormProfiler.COM_ControlProfiler(Me.components)
        Me.CtL_Piano = New Piano.CTL_Piano
        Me.SuspendLayout()
        '
        'CtL_Piano
        '
        Me.CtL_Piano.BaseOctave = CType(4, Byte)
        Me.CtL_Piano.Location = New System.Drawing.Point(300, 2)
        Me.CtL_Piano.Name = "CtL_Piano"
        Me.CtL_Piano.OctaveCount = CType(1, Byte)
        Me.FP_Piano.SetProfilable(Me.CtL_Piano, True)
        Me.FP_Octave.SetProfilable(Me.CtL_Piano, True)
        Me.FP_Piano.SetProfileData(Me.CtL_Piano, "<?xml version=""1.0"" encoding=""utf-16""?><CTL_Piano Height=""133"" Width=""784"" Top=""2"" Left=""6"" OctaveCount=""4"" BaseOctave=""2"" />")
        Me.FP_Octave.SetProfileData(Me.CtL_Piano, "<?xml version=""1.0"" encoding=""utf-16""?><CTL_Piano Height=""133"" Width=""196"" Top=""2"" Left=""300"" OctaveCount=""1"" BaseOctave=""4"" />")
        Me.FP_Octave.SetSignature(Me.CtL_Piano, "Height;Width;Top;Left;OctaveCount;BaseOctave")
        Me.FP_Piano.SetSignature(Me.CtL_Piano, "Height;Width;Top;Left;OctaveCount;BaseOctave")
        Me.CtL_Piano.Size = New System.Drawing.Size(196, 133)
        Me.CtL_Piano.TabIndex = 0
        Me.FP_Piano.SetVisible(Me.CtL_Piano, True)
        Me.FP_Octave.SetVisible(Me.CtL_Piano, True)
        '
        'UC_Piano
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.CtL_Piano)
        Me.Name = "UC_Piano"
        Me.FP_Piano.SetProfilable(Me, False)
        Me.FP_Octave.SetProfilable(Me, False)
        Me.FP_Octave.SetProfileData(Me, Nothing)
        Me.FP_Piano.SetProfileData(Me, Nothing)
        Me.FP_Octave.SetSignature(Me, "Height;Width;Top;Left")
        Me.FP_Piano.SetSignature(Me, "Height;Width;Top;Left")
        Me.Size = New System.Drawing.Size(796, 136)
        Me.FP_Piano.SetVisible(Me, True)
        Me.FP_Octave.SetVisible(Me, True)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents FP_Piano As FormProfiler.COM_ControlProfiler
    Private WithEvents FP_Octave As FormProfiler.COM_ControlProfiler
    Friend WithEvents CtL_Piano As Piano.CTL_Piano

End Class
