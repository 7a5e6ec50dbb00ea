<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
Me.components = New System.ComponentModel.Container
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
Me.Label1 = New System.Windows.Forms.Label
Me.CtL_Piano1 = New Piano.CTL_Piano
Me.CoM_ControlProfiler1 = New FormProfiler.COM_ControlProfiler(Me.components)
Me.CoM_ControlProfiler2 = New FormProfiler.COM_ControlProfiler(Me.components)
Me.SuspendLayout()
'
'Label1
'
resources.ApplyResources(Me.Label1, "Label1")
Me.Label1.Name = "Label1"
Me.CoM_ControlProfiler2.SetProfilable(Me.Label1, False)
Me.CoM_ControlProfiler1.SetProfilable(Me.Label1, False)
Me.CoM_ControlProfiler1.SetProfileData(Me.Label1, Nothing)
Me.CoM_ControlProfiler2.SetProfileData(Me.Label1, Nothing)
Me.CoM_ControlProfiler2.SetSignature(Me.Label1, "Height;Width;Top;Left")
Me.CoM_ControlProfiler1.SetSignature(Me.Label1, "Height;Width;Top;Left")
Me.CoM_ControlProfiler2.SetVisible(Me.Label1, True)
Me.CoM_ControlProfiler1.SetVisible(Me.Label1, True)
'
'CtL_Piano1
'
Me.CtL_Piano1.BaseOctave = CType(1, Byte)
resources.ApplyResources(Me.CtL_Piano1, "CtL_Piano1")
Me.CtL_Piano1.Name = "CtL_Piano1"
Me.CtL_Piano1.OctaveCount = CType(1, Byte)
Me.CoM_ControlProfiler1.SetProfilable(Me.CtL_Piano1, True)
Me.CoM_ControlProfiler2.SetProfilable(Me.CtL_Piano1, True)
Me.CoM_ControlProfiler1.SetProfileData(Me.CtL_Piano1, "<?xml version=""1.0"" encoding=""utf-16""?><CTL_Piano Height=""133"" Width=""196"" Top=""1" & _
        "26"" Left=""30"" />")
Me.CoM_ControlProfiler2.SetProfileData(Me.CtL_Piano1, "<?xml version=""1.0"" encoding=""utf-16""?><CTL_Piano Height=""133"" Width=""196"" Top=""1" & _
        "26"" Left=""30"" />")
Me.CoM_ControlProfiler2.SetSignature(Me.CtL_Piano1, "Height;Width;Top;Left")
Me.CoM_ControlProfiler1.SetSignature(Me.CtL_Piano1, "Height;Width;Top;Left")
Me.CoM_ControlProfiler2.SetVisible(Me.CtL_Piano1, False)
Me.CoM_ControlProfiler1.SetVisible(Me.CtL_Piano1, True)
'
'Form1
'
resources.ApplyResources(Me, "$this")
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.Controls.Add(Me.CtL_Piano1)
Me.Controls.Add(Me.Label1)
Me.Name = "Form1"
Me.CoM_ControlProfiler2.SetProfilable(Me, False)
Me.CoM_ControlProfiler1.SetProfilable(Me, False)
Me.CoM_ControlProfiler2.SetProfileData(Me, Nothing)
Me.CoM_ControlProfiler1.SetProfileData(Me, Nothing)
Me.CoM_ControlProfiler1.SetSignature(Me, "Height;Width;Top;Left")
Me.CoM_ControlProfiler2.SetSignature(Me, "Height;Width;Top;Left")
Me.CoM_ControlProfiler1.SetVisible(Me, True)
Me.CoM_ControlProfiler2.SetVisible(Me, True)
Me.ResumeLayout(False)

End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CtL_Piano1 As Piano.CTL_Piano
    Private WithEvents CoM_ControlProfiler1 As FormProfiler.COM_ControlProfiler
    Private WithEvents CoM_ControlProfiler2 As FormProfiler.COM_ControlProfiler

End Class
