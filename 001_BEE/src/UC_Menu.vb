''' <summary>
''' Fills the Instrument submenu at load time with one item per name in the saved MIDI instrument
''' list, all sharing one click handler. Clicking a name stores it in MIDIMaster.Instrument and
''' updates the check marks. Opening the submenu updates them again, so a value set elsewhere shows
''' when the menu opens. The other items each pass a fixed profile to FRM_A_Unique_form.SetProfile.
''' </summary>
Public Class UC_Menu

    Private Sub UC_Menu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim tsmi As ToolStripMenuItem
        ' Items appear in settings order, and duplicate names produce duplicate items.
        For Each inst_name As String In My.Settings.MIDI_Inst_List
            tsmi = New ToolStripMenuItem(inst_name, Nothing, AddressOf Instrument_Click)
            Me.InstrumentToolStripMenuItem.DropDownItems.Add(tsmi)
        Next
    End Sub
    Private Sub Instrument_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim s As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        MIDIMaster.Instrument = s.Text
        InstrumentChecker()
    End Sub

    Private Sub InstrumentToolStripMenuItem_DropDownOpening(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstrumentToolStripMenuItem.DropDownOpening
        InstrumentChecker()
    End Sub

    Private Sub InstrumentChecker()
        ' When no instrument is set, existing check marks stay as they were instead of being
        ' cleared.
        If String.IsNullOrEmpty(MIDIMaster.Instrument) Then Exit Sub
        For Each tsmi As ToolStripMenuItem In InstrumentToolStripMenuItem.DropDownItems
            ' The match ignores case, so "Piano" checks an item named "piano", and duplicate items
            ' are all checked.
            If tsmi.Text.ToLower = MIDIMaster.Instrument.ToLower Then
                tsmi.Checked = True
            Else
                tsmi.Checked = False
            End If
        Next
    End Sub

    Private Sub MonophonyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonophonyToolStripMenuItem.Click
        FRM_A_Unique_form.SetProfile(FRM_A_Unique_form.eProfiles.PerfectPitch_Mono)
    End Sub

    Private Sub DistinctionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DistinctionToolStripMenuItem.Click
        FRM_A_Unique_form.SetProfile(FRM_A_Unique_form.eProfiles.PerfectPitch_Distinction)
    End Sub

    Private Sub TuningToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TuningToolStripMenuItem.Click
        FRM_A_Unique_form.SetProfile(FRM_A_Unique_form.eProfiles.PerfectPitch_TuneIt)
    End Sub

    Private Sub IntervalsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntervalsToolStripMenuItem1.Click
        FRM_A_Unique_form.SetProfile(FRM_A_Unique_form.eProfiles.Theory_Intervals)
    End Sub
End Class
