<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_Menu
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
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.AbsolutePitchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MonophonyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DistinctionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TuningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PolyphonyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BrainwashToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RelativePitchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IntervalsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TheoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IntervalsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.InstrumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AbsolutePitchToolStripMenuItem, Me.RelativePitchToolStripMenuItem, Me.TheoryToolStripMenuItem, Me.InstrumentToolStripMenuItem})
        Me.MenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(796, 24)
        Me.MenuStrip.TabIndex = 1
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'AbsolutePitchToolStripMenuItem
        '
        Me.AbsolutePitchToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MonophonyToolStripMenuItem, Me.DistinctionToolStripMenuItem, Me.TuningToolStripMenuItem, Me.PolyphonyToolStripMenuItem, Me.BrainwashToolStripMenuItem})
        Me.AbsolutePitchToolStripMenuItem.Name = "AbsolutePitchToolStripMenuItem"
        Me.AbsolutePitchToolStripMenuItem.Size = New System.Drawing.Size(87, 20)
        Me.AbsolutePitchToolStripMenuItem.Text = "Absolute pitch"
        '
        'MonophonyToolStripMenuItem
        '
        Me.MonophonyToolStripMenuItem.Name = "MonophonyToolStripMenuItem"
        Me.MonophonyToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.MonophonyToolStripMenuItem.Tag = "FP_PerfectPitch_Mono"
        Me.MonophonyToolStripMenuItem.Text = "Monophony"
        '
        'DistinctionToolStripMenuItem
        '
        Me.DistinctionToolStripMenuItem.Name = "DistinctionToolStripMenuItem"
        Me.DistinctionToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.DistinctionToolStripMenuItem.Text = "Distinction"
        '
        'TuningToolStripMenuItem
        '
        Me.TuningToolStripMenuItem.Name = "TuningToolStripMenuItem"
        Me.TuningToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.TuningToolStripMenuItem.Text = "Tuning"
        '
        'PolyphonyToolStripMenuItem
        '
        Me.PolyphonyToolStripMenuItem.Name = "PolyphonyToolStripMenuItem"
        Me.PolyphonyToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.PolyphonyToolStripMenuItem.Text = "Polyphony"
        '
        'BrainwashToolStripMenuItem
        '
        Me.BrainwashToolStripMenuItem.Name = "BrainwashToolStripMenuItem"
        Me.BrainwashToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.BrainwashToolStripMenuItem.Text = "Brainwash"
        '
        'RelativePitchToolStripMenuItem
        '
        Me.RelativePitchToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IntervalsToolStripMenuItem, Me.ChordsToolStripMenuItem})
        Me.RelativePitchToolStripMenuItem.Name = "RelativePitchToolStripMenuItem"
        Me.RelativePitchToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.RelativePitchToolStripMenuItem.Text = "Relative pitch"
        '
        'IntervalsToolStripMenuItem
        '
        Me.IntervalsToolStripMenuItem.Name = "IntervalsToolStripMenuItem"
        Me.IntervalsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.IntervalsToolStripMenuItem.Text = "Intervals"
        '
        'ChordsToolStripMenuItem
        '
        Me.ChordsToolStripMenuItem.Name = "ChordsToolStripMenuItem"
        Me.ChordsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ChordsToolStripMenuItem.Text = "Chords"
        '
        'TheoryToolStripMenuItem
        '
        Me.TheoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IntervalsToolStripMenuItem1})
        Me.TheoryToolStripMenuItem.Name = "TheoryToolStripMenuItem"
        Me.TheoryToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.TheoryToolStripMenuItem.Text = "Theory"
        '
        'IntervalsToolStripMenuItem1
        '
        Me.IntervalsToolStripMenuItem1.Name = "IntervalsToolStripMenuItem1"
        Me.IntervalsToolStripMenuItem1.Size = New System.Drawing.Size(128, 22)
        Me.IntervalsToolStripMenuItem1.Text = "Intervals"
        '
        'InstrumentToolStripMenuItem
        '
        Me.InstrumentToolStripMenuItem.Name = "InstrumentToolStripMenuItem"
        Me.InstrumentToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.InstrumentToolStripMenuItem.Text = "Instrument"
        '
        'UC_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.MenuStrip)
        Me.Name = "UC_Menu"
        Me.Size = New System.Drawing.Size(796, 66)
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents AbsolutePitchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonophonyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DistinctionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TuningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PolyphonyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelativePitchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntervalsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TheoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntervalsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrainwashToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstrumentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
