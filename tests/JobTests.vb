Imports System.Reflection

''' <summary>
''' The jobs of BEE, each through its window as the main menu opens it.
''' </summary>
Public Class JobTests
    Implements IDisposable

    Public Sub New()
        StartBee()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList
            F.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub RandomInstrumentFollowsTheConfiguredList()
        Try
            Settings.MIDI_Inst_List = New Specialized.StringCollection From {"Oboe"}
            Dim Setup As New FRM_Settings
            Setup.Show()
            Setup.CHK_Instrument_RND.Checked = True
            Setup.CMD_OK.PerformClick()

            Dim F As New FRM_PerfectPitch_Monophony
            F.Show()
            Assert.Contains("MIDI out: patch 68 Oboe", Capture(Sub() F.UC_GO_Button.CMD_GO.PerformClick()))
        Finally
            Settings.MIDI_Inst_RND = False
        End Try
    End Sub

    <Fact>
    Public Sub UniqueFormsNotesPanelDrivesItsExercise()
        Dim F As FRM_A_Unique_form = Global.BEE.My.MyProject.Forms.FRM_A_Unique_form
        F.Visible = True
        F.UC_Menu.MonophonyToolStripMenuItem.PerformClick()
        Dim P As Progress_PerfectPitch_Monophony = CType(F.Progress, Progress_PerfectPitch_Monophony)

        F.UC_NotesToUse.CHK_DO.Checked = False
        Assert.False(P.PatternGenerator.IsActivatedMIDInote(60))
        Assert.True(P.PatternGenerator.IsActivatedMIDInote(61))
        F.UC_NotesToUse.CHK_Octave.Checked = True
        Assert.True(P.FautesOctave)
        F.UC_NotesToUse.CHK_DO.Checked = True
    End Sub

    <Fact>
    Public Sub TheoryAsksTheCheckedIntervals()
        Dim F As New FRM_Theorie
        F.Show()
        Dim Progress As Progress_BASE.IF_HasIntervalGenerator = CType(GetType(FRM_Theorie).GetField("Progress", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(F), Progress_BASE.IF_HasIntervalGenerator)
        Dim Asked = Function() Progress.IntervalGenerator.Cast(Of Interval).Where(Function(I) I.Active).Select(Function(I) CInt(I.IntervalInSemiTons))
        Assert.Equal({3, 4, 7}, Asked())

        F.CHK_Quinte.Checked = False
        F.CHK_Seconde.Checked = True
        Assert.Equal({2, 3, 4}, Asked())
        Dim Sent As String = Capture(Sub() F.CMD_GO.PerformClick())
        Assert.Contains(F.LBL_Intervalle.Text, {"Seconde", "Tierce mineure", "Tierce majeure"})
        Assert.Equal(2, NotesOn(Sent).Count)
    End Sub
End Class
