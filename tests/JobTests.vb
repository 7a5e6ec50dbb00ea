Imports System.Reflection

''' <summary>
''' The jobs of BEE, one test each, through the windows as the main menu opens them.
''' </summary>
Public Class JobTests
    Implements IDisposable

    Public Sub New()
        StartBee()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList
            F.Close()
        Next
    End Sub

    Private Shared Function GO(ByVal Button As UC_GO_Button) As List(Of Integer)
        Return NotesOn(Capture(Sub() Button.CMD_GO.PerformClick()))
    End Function

    ''' <summary>
    ''' A note of the 4-octave piano that is not one of these.
    ''' </summary>
    Private Shared Function Other(ByVal Notes As IEnumerable(Of Integer)) As Integer
        Return Enumerable.Range(36, 48).First(Function(M) Not Notes.Contains(M))
    End Function

    <Fact>
    Public Sub MainMenuOpensAndSetsMidiUp()
        Settings.Reset()
        Dim F As New FRM_Main
        Dim Sent As String = Capture(Sub() F.Show())
        Assert.Equal("Best Ear Exerciser v" & Global.BEE.My.Application.Info.Version.ToString, F.Text)
        Assert.Contains("MIDI out: patch 0 Acoustic Grand Piano", Sent)
        Assert.Equal(MIDIWrapper.Instrument.OutDeviceNames()(0), Settings.MIDI_Out)
        Assert.Equal(MIDIWrapper.Instrument.InDeviceNames()(0), Settings.MIDI_In)
    End Sub

    <Fact>
    Public Sub PerfectPitchOneNote()
        Dim F As New FRM_PerfectPitch_Monophony
        F.Show()
        Dim Asked As Integer = GO(F.UC_GO_Button).Single
        PressKey(F.CtL_Piano, Other(Enumerable.Range(0, 128).Where(Function(M) M Mod 12 = Asked Mod 12)))
        Assert.Equal("OOPS", F.UC_Bravo.LBL_Message.Text)
        ' A key's note-off and a controller message are no answers.
        Receive(128, CByte(Asked), 64)
        Receive(176, 40, 100)
        Assert.Equal("0 / 1 = 0%", F.UC_Bravo.LBL_Score.Text)

        ' A MIDI key in another octave is right, octave faults being off.
        Receive(144, CByte(If(Asked < 72, Asked + 12, Asked - 12)), 100)
        Assert.Equal("BRAVO", F.UC_Bravo.LBL_Message.Text)
        Assert.Equal("1 / 2 = 50%", F.UC_Bravo.LBL_Score.Text)
        Assert.Equal("1", F.UC_Bravo.LBL_WinStripeLength.Text)
        Assert.Equal("001" & vbCrLf & "002", F.UC_ScoreByNotePanel.Controls.Cast(Of Control).Single(Function(C) C.Name.StartsWith("LBL_PTS_") And CInt(C.Tag) = Asked Mod 12).Text)
        Assert.EndsWith("s", F.UC_AnswerTimePanel.Controls("LBL_TempsReponseMoyen").Text)
        Assert.Contains(" et répondu ", Assert.Single(F.LST_Confusions.Items).ToString)

        F.CMD_Reponse.PerformClick()
        Assert.Equal(Color.Yellow, F.CtL_Piano.Color(CByte(Asked)))
        ' The pedal is GO.
        Assert.Single(NotesOn(Capture(Sub() Receive(176, 64, 127))))
        F.CMD_Reset.PerformClick()
        Assert.Equal("0 / 0 = 0%", F.UC_Bravo.LBL_Score.Text)

        ' With AUTO, the button shows GO again once the note is found.
        F.UC_GO_Button.AutoGO = True
        Receive(144, F.Progress.CurPattern(0).MIDI, 100)
        Assert.Equal("GO", F.UC_GO_Button.CMD_GO.Text)
    End Sub

    <Fact>
    Public Sub NotesPanelIsSavedAndRestored()
        ' Notes never saved before.
        Settings.NotesActives = Nothing
        Dim F As New FRM_PerfectPitch_Monophony
        F.Show()
        F.UC_old_NotesToUse.CHK_DO.Checked = False
        Assert.False(F.CtL_Piano.Enable(48))
        F.CMD_X.PerformClick()
        Assert.DoesNotContain("DO", Settings.NotesActives.Cast(Of String))
        ' The closed window no longer hears the pedal.
        Assert.Empty(NotesOn(Capture(Sub() Receive(176, 64, 127))))

        Dim Reopened As New FRM_PerfectPitch_Monophony
        Reopened.Show()
        Assert.False(Reopened.UC_old_NotesToUse.CHK_DO.Checked)
        Assert.True(Reopened.UC_old_NotesToUse.CHK_RE.Checked)
        Assert.False(Reopened.Progress.PatternGenerator.IsActivatedMIDInote(60))
        Assert.False(Reopened.CtL_Piano.Enable(60))
    End Sub

    <Fact>
    Public Sub MessagesFollowTheLanguage()
        Settings.Langue = "EN"
        Dim F As New FRM_PerfectPitch_Monophony
        F.Show()
        PressKey(F.CtL_Piano, GO(F.UC_GO_Button).Single)
        Assert.Equal("GOOD", F.UC_Bravo.LBL_Message.Text)
    End Sub

    <Fact>
    Public Sub PerfectPitchDistinction()
        Dim F As New FRM_PerfectPitch_Distinction
        F.Show()
        Dim Played As List(Of Integer) = GO(F.UC_GO_Button)
        Dim Target As Integer = F.Progress.CurPattern(0).MIDI
        ' Réponse shows the notes played and the right button.
        F.CMD_Reponse.PerformClick()
        Assert.All(Played, Sub(N) Assert.Equal(Color.Yellow, F.CtL_Piano.Color(CByte(N))))
        Dim Present As Boolean = Played.Contains(Target)
        Dim RightButton As Button = If(Present, F.CMD_Yes, F.CMD_No)
        Assert.Equal(Color.LightGreen, RightButton.ForeColor)
        RightButton.PerformClick()
        Assert.Equal("BRAVO", F.UC_Bravo.LBL_Message.Text)

        ' Without random notes, the key pressed is the target.
        F.UC_old_NotesToUse.CHK_RandomNote.Checked = False
        PressKey(F.CtL_Piano, 62)
        Played = GO(F.UC_GO_Button)
        Assert.Equal(62, F.Progress.CurPattern(0).MIDI)
        Call If(Played.Contains(62), F.CMD_No, F.CMD_Yes).PerformClick()
        Assert.Equal("OOPS", F.UC_Bravo.LBL_Message.Text)
        Assert.Equal("1 / 2 = 50%", F.UC_Bravo.LBL_Score.Text)

        ' The closed window no longer hears the pedal.
        F.Close()
        Assert.Empty(NotesOn(Capture(Sub() Receive(176, 64, 127))))
    End Sub

    <Fact>
    Public Sub PerfectPitchPolyphony()
        Dim F As New FRM_PerfectPitch_Polyphony
        F.Show()
        F.CMB_Polyphony.SelectedIndex = 1
        Dim Asked As List(Of Integer) = GO(F.UC_GO_Button)
        Assert.Equal(3, Asked.Distinct.Count)
        Dim Wrong As Integer = Other(Asked)
        PressKey(F.CtL_Piano, Wrong)
        Assert.Equal(Color.Red, F.CtL_Piano.Color(CByte(Wrong)))
        ' Until all are found, GO plays the same notes again.
        Assert.Equal(Asked, GO(F.UC_GO_Button))
        For Each N As Integer In Asked
            PressKey(F.CtL_Piano, N)
            Assert.Equal(Color.LightGreen, F.CtL_Piano.Color(CByte(N)))
        Next

        ' Then GO draws anew, on a clean piano.
        Dim Drawn As List(Of Integer) = GO(F.UC_GO_Button)
        Assert.Equal(3, Drawn.Count)
        Assert.Contains(F.CtL_Piano.Color(CByte(Wrong)), {Color.White, Color.Black})
        F.CMD_Reponse.PerformClick()
        Assert.All(Drawn, Sub(N) Assert.Equal(Color.Yellow, F.CtL_Piano.Color(CByte(N))))
        F.CMD_Reset.PerformClick()
        Assert.Equal(0, Stats_Master.CalcTotalGuesses)
    End Sub

    <Fact>
    Public Sub TuneIt()
        Dim F As New FRM_TuneIt
        F.Show()
        F.CMB_Note.SelectedIndex = 0
        Dim Sent As String = Capture(Sub() F.CMD_GO.PerformClick())
        Assert.Contains("MIDI out: patch 73 Flute", Sent)
        Dim Asked As Integer = NotesOn(Sent).Single
        Assert.Equal("J'ACCEPTE", F.CMD_GO.Text)

        ' The slider bends the note; J'ACCEPTE records the guess on the note's meter.
        F.CTL_Tuner.Value = 2000
        Assert.Contains("MIDI out: pitch wheel 9830", Capture(Sub() Raise(F.CTL_Tuner, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbTrack, 2000))))
        F.CMD_GO.PerformClick()
        Assert.Equal("GO", F.CMD_GO.Text)
        Dim Meter As VuMeter.CTL_VuMeter = F.PNL_VuMeters.Controls.OfType(Of VuMeter.CTL_VuMeter).Single(Function(V) CInt(V.Tag) = Asked Mod 12)
        Assert.Equal(1, Meter.NeedleCount)
        Assert.Equal(1200, Meter.NeedleValue(0))

        ' Écoute: a piano key plays its note, the buttons bend it by steps. The statistics and
        ' their meters are cleared.
        F.CMB_Mode.SelectedIndex = 1
        Assert.Equal(0, Meter.NeedleCount)
        F.CMB_Note.SelectedIndex = 1
        Assert.Contains(64, NotesOn(Capture(Sub() PressKey(F.CtL_Piano, 64))))
        Assert.True(F.CMD_Plus25.Visible)
        Assert.Contains("MIDI out: pitch wheel 10240", Capture(Sub() F.CMD_Plus25.PerformClick()))
        F.CMD_Reponse.PerformClick()
        Assert.Equal("0.25", F.LBL_Reponse.Text)
        Assert.Contains("MIDI out: all notes off", Capture(Sub() F.CMD_ShutUp.PerformClick()))
    End Sub

    <Fact>
    Public Sub TheoryIntervals()
        Dim F As New FRM_Theorie
        F.Show()
        Dim Progress As Progress_BASE.IF_HasIntervalGenerator = CType(GetType(FRM_Theorie).GetField("Progress", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(F), Progress_BASE.IF_HasIntervalGenerator)
        Dim Asked = Function() Progress.IntervalGenerator.Cast(Of Interval).Where(Function(I) I.Active).Select(Function(I) CInt(I.IntervalInSemiTons))
        Assert.Equal({3, 4, 7}, Asked())
        F.CHK_Quinte.Checked = False
        F.CHK_Seconde.Checked = True
        Assert.Equal({2, 3, 4}, Asked())
        ' The last box checked stays checked, with a message.
        F.CHK_Seconde.Checked = False
        F.CHK_Tiercemineure.Checked = False
        Assert.Contains("au moins un intervalle", AnswerMessage(Sub() F.CHK_Tiercemajeure.Checked = False))
        Assert.True(F.CHK_Tiercemajeure.Checked)
        Assert.Equal({4}, Asked())

        ' GO shows the tonic in red and the interval's name, and plays both.
        Dim Played As List(Of Integer) = NotesOn(Capture(Sub() F.CMD_GO.PerformClick()))
        Assert.Equal(2, Played.Count)
        Dim Tonic As New Note(CByte(Played(0)))
        Assert.Equal(Tonic.ToString, F.LBL_Tonique.Text)
        Assert.Equal("Tierce majeure", F.LBL_Intervalle.Text)
        Assert.Equal(Color.Red, F.CtL_Octave.Color(Tonic.NoteID))

        ' A wrong key turns red, the right one green.
        Dim Right As Integer = Played(1) Mod 12
        Dim Wrong As Integer = Enumerable.Range(0, 12).First(Function(N) N <> Right And N <> Tonic.NoteID)
        Click(Key(F.CtL_Octave, Wrong))
        Assert.Equal(Color.Red, F.CtL_Octave.Color(CByte(Wrong)))
        Click(Key(F.CtL_Octave, Right))
        Assert.Equal(Color.Green, F.CtL_Octave.Color(CByte(Right)))

        ' With AUTO, a right answer brings the next question.
        F.CMD_GO.PerformClick()
        F.CHK_Auto.Checked = True
        Dim Current As Progress_BASE = CType(Progress, Progress_BASE)
        Assert.Equal(3, NotesOn(Capture(Sub() Click(Key(F.CtL_Octave, Current.CurPattern(1).NoteID)))).Count)
    End Sub

    <Fact>
    Public Sub SettingsSaveOnOkAndCancelOnX()
        ' The tuning window leaves the auto note-off delay at zero.
        Dim Tune As New FRM_TuneIt
        Tune.Show()
        Dim Setup As New FRM_Settings
        Setup.Show()
        Assert.Equal(MIDIWrapper.Instrument.OutDeviceNames()(0), Setup.CMB_OutputDevices.Text)
        Assert.Equal(MIDIWrapper.Instrument.InDeviceNames()(0), Setup.CMB_InputDevices.Text)
        Setup.CMB_Instruments.Text = "Cello"
        Setup.CHK_InputEcho.Checked = True
        Assert.Contains("MIDI out: patch 42 Cello", Capture(Sub() Setup.CMD_OK.PerformClick()))
        Assert.Equal("Cello", Settings.MIDI_Inst)
        Assert.True(Settings.MIDI_Echo)

        Dim Cancelled As New FRM_Settings
        Cancelled.Show()
        Assert.Equal("Cello", Cancelled.CMB_Instruments.Text)
        Cancelled.CMB_Instruments.Text = "Violin"
        Cancelled.CMD_X.PerformClick()
        Assert.Equal("Cello", Settings.MIDI_Inst)

        ' A new language asks to restart, in that language.
        Dim Language As New FRM_Settings
        Language.Show()
        Assert.Contains("restart", AnswerMessage(Sub() Language.RAD_Lang_EN.Checked = True, DialogResult.No))
        Assert.Equal("EN", Settings.Langue)
    End Sub

    <Fact>
    Public Sub Credits()
        Dim F As New FRM_Credits
        F.Show()
        Assert.StartsWith("Best Ear Exerciser", F.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub PerfectChords()
        Dim Main As New FRM_Main
        Main.Show()
        Dim F As FRM_PerfectChords = Global.BEE.My.MyProject.Forms.FRM_PerfectChords
        Dim Box = Function(Name As String) F.PNL_Chords.Controls.Cast(Of CheckBox).Single(Function(C) C.Text = Name)
        Dim Answer = Function(Name As String) F.PNL_Answers.Controls.Cast(Of Button).Single(Function(C) C.Text = Name)
        OpenDialog(Main.CMD_PerfectChords, F,
                   Sub()
                       Assert.True(Box("MAJ").Checked And Box("MIN").Checked)
                       Box("MAJ").Checked = False
                       Box("7").Checked = True

                       ' A minor or seventh chord on a tonic that keeps it on the piano; GO again replays it.
                       Dim Played As List(Of Integer) = GO(F.UC_GO_Button)
                       Dim Shape As String = String.Join(",", Played.Select(Function(N) N - Played(0)))
                       Assert.Contains(Shape, {"0,3,7", "0,4,7,10"})
                       Assert.InRange(Played.Max, 36, 83)
                       Assert.Equal(Played, GO(F.UC_GO_Button))

                       Call Answer(If(Shape = "0,3,7", "7", "MIN")).PerformClick()
                       Assert.Equal("OOPS", F.UC_Bravo.LBL_Message.Text)
                       Call Answer(If(Shape = "0,3,7", "MIN", "7")).PerformClick()
                       Assert.Equal("BRAVO", F.UC_Bravo.LBL_Message.Text)
                       Assert.Equal("1 / 2 = 50%", F.UC_Bravo.LBL_Score.Text)

                       F.CMD_Reponse.PerformClick()
                       Assert.Equal(Color.LightBlue, F.CtL_Piano.Color(CByte(Played(0))))
                       Assert.All(Played.Skip(1), Sub(N) Assert.Equal(Color.LightGreen, F.CtL_Piano.Color(CByte(N))))
                   End Sub)

        ' Opened again: one box and one answer per chord, the boxes as they were left.
        OpenDialog(Main.CMD_PerfectChords, F,
                   Sub()
                       Assert.Equal("Accords parfaits v" & ApplicationVersion(), F.Text)
                       Assert.False(Box("MAJ").Checked)
                       Assert.True(Box("7").Checked)
                       Assert.Equal(F.PNL_Chords.Controls.Count, F.PNL_Answers.Controls.Count)

                       ' An augmented chord: a major third and a raised fifth.
                       Box("AUG").Checked = True
                       Box("MIN").Checked = False
                       Box("7").Checked = False
                       Dim Played As List(Of Integer) = GO(F.UC_GO_Button)
                       Assert.Equal({0, 4, 8}, Played.Select(Function(N) N - Played(0)))
                       Call Answer("AUG").PerformClick()
                       Assert.Equal("BRAVO", F.UC_Bravo.LBL_Message.Text)
                       Assert.Equal("1 / 1 = 100%", F.UC_Bravo.LBL_Score.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub OneWindowForAll()
        ' Before any menu choice, GO and a key do nothing wrong and X closes the window, saving
        ' notes never saved before.
        Settings.NotesActives = Nothing
        Dim First As FRM_A_Unique_form = Global.BEE.My.MyProject.Forms.FRM_A_Unique_form
        First.Visible = True
        First.UC_GO_Button.CMD_GO.PerformClick()
        PressKey(First.UC_Piano.CtL_Piano, 60)
        First.CMD_X.PerformClick()
        Assert.True(First.IsDisposed)

        Dim F As FRM_A_Unique_form = Global.BEE.My.MyProject.Forms.FRM_A_Unique_form
        F.Visible = True

        ' The notes panel drives the exercise it is handed.
        F.UC_Menu.MonophonyToolStripMenuItem.PerformClick()
        Dim Mono As Progress_PerfectPitch_Monophony = CType(F.Progress, Progress_PerfectPitch_Monophony)
        F.UC_NotesToUse.CHK_DO.Checked = False
        Assert.False(Mono.PatternGenerator.IsActivatedMIDInote(60))
        Assert.True(Mono.PatternGenerator.IsActivatedMIDInote(61))
        F.UC_NotesToUse.CHK_Octave.Checked = True
        Assert.True(Mono.FautesOctave)
        F.UC_NotesToUse.CHK_DO.Checked = True

        ' Intervals, on a one-octave piano.
        F.UC_Menu.IntervalsToolStripMenuItem1.PerformClick()
        Assert.Equal(1, F.UC_Piano.CtL_Piano.OctaveCount)
        Assert.Equal(2, GO(F.UC_GO_Button).Count)
        Dim Asked As PatternInterval = CType(F.Progress.CurPattern, PatternInterval)
        Assert.Equal(Asked.Tonique.ToString, F.UC_Question1.LBL_Tonique.Text)
        PressKey(F.UC_Piano.CtL_Piano, Asked(1).MIDI)
        Assert.Equal(Color.LightGreen, F.UC_Piano.CtL_Piano.Color(Asked(1).MIDI))
        Assert.True(F.Progress.DoneGuessing)

        ' An exercise with a single interval keeps it alone, with no message.
        Dim One As New Progress_Theory_Interval
        Dim Intervals As IntervalGenerator = CType(One, Progress_BASE.IF_HasIntervalGenerator).IntervalGenerator
        For Idx As Integer = 0 To 12
            Intervals(Idx).Active = (Idx = eIntervals.Quinte)
        Next
        Assert.Null(AnswerMessage(Sub() F.Progress = One))
        Assert.Equal(1, Intervals.CountActive)

        ' Tuning: the accepted guess goes to the note's meter.
        F.UC_Menu.TuningToolStripMenuItem.PerformClick()
        Assert.Contains("pitch wheel", Capture(Sub() F.UC_GO_Button.CMD_GO.PerformClick()))
        Dim Tonic As Integer = F.Progress.CurPattern(0).NoteID
        F.UC_Tuner.CMD_Accept.PerformClick()
        Assert.Equal(2, F.UC_Tuning_Stats.Controls.OfType(Of VuMeter.CTL_VuMeter).Single(Function(V) CInt(V.Tag) = Tonic).NeedleCount)
        ' Practice brings a bent note back to the centre.
        F.UC_Tuner.Value = 0.5
        Assert.Contains("MIDI out: pitch wheel 8192", Capture(Sub() F.UC_Tuner.CMB_Mode.SelectedIndex = 1))
        ' The octave combo clears octave faults, set in the one-note layout, here too.
        F.UC_NotesToUse.CMB_Octaves.SelectedIndex = 1
        Assert.False(F.UC_NotesToUse.CHK_Octave.Checked)

        ' The instrument menu.
        Dim Violin As ToolStripItem = F.UC_Menu.InstrumentToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem).Single(Function(I) I.Text = "Violin")
        Assert.Contains("MIDI out: patch 40 Violin", Capture(Sub() Violin.PerformClick()))
    End Sub

    <Fact>
    Public Sub TestWindowShowsTheKeysMidiNumber()
        Dim F As New Form1
        F.Show()
        ' One octave from octave 1: its DO# is (0 + 1 + 1) * 12 + 1.
        Assert.Equal("25", AnswerMessage(Sub() Click(Key(F.CtL_Piano1.Controls(0), 1))))
    End Sub

    <Fact>
    Public Sub RandomInstrumentFollowsTheConfiguredList()
        Settings.MIDI_Inst_List = New Specialized.StringCollection From {"Oboe"}
        Dim Setup As New FRM_Settings
        Setup.Show()
        Setup.CHK_Instrument_RND.Checked = True
        Setup.CMD_OK.PerformClick()

        Dim F As New FRM_PerfectPitch_Monophony
        F.Show()
        Assert.Contains("MIDI out: patch 68 Oboe", Capture(Sub() F.UC_GO_Button.CMD_GO.PerformClick()))
    End Sub
End Class
