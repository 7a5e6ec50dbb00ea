''' <summary>
''' Runs a single-note perfect-pitch exercise: GO makes and plays a pattern held by Progress, and
''' notes from the on-screen piano or a MIDI keyboard go through TryANote into Progress, then
''' RefreshDisplay shows the result. Progress.DoneGuessing is the shared state that decides whether
''' GO starts a new round or replays the current pattern, and whether presses are scored.
''' Stats_Master supplies the last guess quality for the feedback message. The pattern generator's
''' active notes decide which piano keys are enabled.
''' </summary>
Public Class FRM_PerfectPitch_Monophony

#Region "Dim'z"
    ''' <summary>
    ''' Stays False until Form_Load ends, so RefreshDisplayActiveNotes does nothing before the form
    ''' and Progress are set up.
    ''' </summary>
    Private FormLoaded As Boolean
    Public Progress As New Progress_PerfectPitch_Monophony
    Private CHKs As New List(Of CheckBox)

    ''' <summary>
    ''' Declared WithEvents on the shared MIDI master so its MIDIevt events reach
    ''' LocalMIDIMaster_MIDIevt while this form is open.
    ''' </summary>
    Private WithEvents LocalMIDIMaster As CLS_MIDI_Master = MIDIMaster
#End Region

#Region "Form Subz"
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text &= ApplicationVersion()
        MIDIMaster.AutoNotesOFFDelayms = 2000
        Stats_Master.Clear()
        FormLoaded = True

        ' Progress is handed to the note-selection control before the piano keys are enabled from
        ' the generator's active notes.
        UC_old_NotesToUse.SetDynamicObjects(Progress)

        RefreshDisplayActiveNotes()
    End Sub
    Private Sub FRM_PerfectPitch_Monophony_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The button is stopped, sound is silenced and then the exercise is ended, so nothing
        ' keeps playing after the form is gone.
        UC_GO_Button.Shutdown()
        MIDIMaster.ShutUp()
        Progress.QuitExercise()
        ' A closed window stops listening to the MIDI keyboard.
        LocalMIDIMaster = Nothing
    End Sub
#End Region

#Region "Realtime Config"
    ''' <summary>
    ''' Each change recounts every box in CHKs and pushes each box's state to the generator, with
    ''' Val of the Tag as the note. For example, one checked box gives a tally of 1, which disables
    ''' GO and shows the message.
    ''' </summary>
    Private Sub CHK_CheckBoxeS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tally As Byte
        For Each chk As CheckBox In CHKs
            If chk.Checked Then tally += 1
            With Progress.PatternGenerator
                .ActivateNote(Val(chk.Tag), chk.Checked)
            End With
        Next

        If tally < 2 Then
            UC_GO_Button.Enabled = False
            MsgBox(Messages("[FR]Vous devez activer au moins deux notes.[EN]You must activate at least two notes."), MsgBoxStyle.Information)
        Else
            UC_GO_Button.Enabled = True
        End If

        RefreshDisplayActiveNotes()
    End Sub
    Private Sub CMD_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Reset.Click
        Stats_Master.Clear()
        RefreshDisplay()
    End Sub
#End Region

#Region "Piano & MIDI-In"

    ''' <summary>
    ''' A mouse press sounds the note and is then scored as a guess, like a MIDI key.
    ''' </summary>
    Private Sub CtL_Piano_NoteDown(ByVal NoteID As Byte) Handles CtL_Piano.NoteDown
        PlayPattern(New Pattern(New Note(NoteID)), True)
        TryANote(NoteID)
    End Sub
    Private Sub CtL_Piano_NoteUp(ByVal NoteID As Byte) Handles CtL_Piano.NoteUp
        MIDIMaster.StopNote(NoteID)
    End Sub
    Private Sub LocalMIDIMaster_MIDIevt(ByVal Channel As Byte, ByVal Status As Byte, ByVal Data1 As Byte, ByVal Data2 As Byte, ByVal Data3 As Byte, ByVal BakedMIDI As CLS_MIDI_Master.tBakedMIDI) Handles LocalMIDIMaster.MIDIevt
        ' A pedal press acts as the GO button, and the event is not handled as a note.
        If BakedMIDI.Pedal Then
            GO() : Return
        End If
        ' Only note-off and note-on messages (status &H80 to &H9F) for MIDI notes 36 to 83 are
        ' handled, the 48 keys of the 4-octave piano starting at octave 2. Anything else is ignored.
        If (Status And &HE0) = &H80 And Data1 >= 36 And Data1 < 84 Then
            Dim NoteID As Byte = Data1
            ' A note-off, or a Data2 of 0, is taken as a key release, as in MIDI where a note-on
            ' with velocity 0 means note-off.
            If (Status And &HF0) = &H80 Or Data2 = 0 Then
                CtL_Piano.ResetColor(NoteID)
            Else
                CtL_Piano.Color(NoteID) = Color.LightGreen
                ' Silent is the negation of MIDI_Echo, so the note is sounded again only when echo
                ' is on.
                PlayPattern(New Pattern(New Note(NoteID)), True, Not My.Settings.MIDI_Echo)
                TryANote(NoteID)
            End If
        End If
    End Sub

#End Region

#Region "Play Pattern"
    Public Sub AudioFeedback()
    End Sub
    Public Sub PlayPattern(ByRef Pattern As Pattern, Optional ByVal WasUserInput As Boolean = False, Optional ByVal Silent As Boolean = False)
        If Not Silent Then
            MIDIMaster.PlayPattern(Pattern)
        End If
        ' DoEvents lets the form repaint and handle pending input before the 100 ms pause blocks
        ' the UI thread.
        Application.DoEvents()
        System.Threading.Thread.Sleep(100)
    End Sub
#End Region

#Region "Analyze"

    Private Sub TryANote(ByVal Touche As Byte)
        Dim CurGuess As New Pattern({Touche})
        ' Once the round is over, presses still sound but are not scored.
        If Progress.DoneGuessing Then Exit Sub
        Progress.Digest(CurGuess)
        ' The quality is a bit-flag value, so the piano shows the answer whenever the BonneRéponse
        ' bit is set.
        If Progress.CurGuessQuality And Progress_PerfectPitch_Monophony.ebmpGuess.BonneRéponse Then
            CTL_Piano_Helper_AI_Colors.Colorize(CtL_Piano, Progress.CurPattern)
        End If
        RefreshDisplay()
        AudioFeedback()
    End Sub

#End Region

#Region "GO & RE-GO Button Subz"

    Private Sub UC_GO_Button_GO() Handles UC_GO_Button.GO
        GO()
    End Sub
    Private Sub UC_GO_Button_REGO() Handles UC_GO_Button.REGO
        GO()
    End Sub


#End Region

#Region "Do it"
    ''' <summary>
    ''' When the round is over, this clears the key colours, picks a random instrument or the
    ''' configured one, and makes and plays a new pattern. Otherwise it silences the output and
    ''' replays the current pattern.
    ''' </summary>
    Public Sub GO()
        If Progress.DoneGuessing Then
            CtL_Piano.ResetColors()

            If My.Settings.MIDI_Inst_RND Then
                MIDIMaster.Instrument = MIDIMaster.GetRandomInstrument()
            Else
                MIDIMaster.Instrument = My.Settings.MIDI_Inst
            End If

            Progress.GeneratePattern()
            PlayPattern(Progress.CurPattern)
        Else
            MIDIMaster.ShutUp()
            PlayPattern(Progress.CurPattern)
        End If
        RefreshDisplay()
    End Sub
#End Region

#Region "Display"
    ''' <summary>
    ''' The message is chosen from the last stat: the BonneRéponse bit gives GOOD, a quality exactly
    ''' equal to Note gives Wrong octave, and anything else gives OOPS.
    ''' </summary>
    Public Sub RefreshDisplay()
        Dim Line As String
        Dim Quality As Progress_PerfectPitch_Monophony.ebmpGuess

        UC_Bravo.UpdateData()

        If Stats_Master.Stats.Count = 0 Then
            UC_Bravo.UpdateMessage("", True)
        Else
            Quality = Stats_Master.LastStat.bmpGuessQuality
            If Quality And Progress_PerfectPitch_Monophony.ebmpGuess.BonneRéponse Then
                UC_Bravo.UpdateMessage(Messages("[FR]BRAVO[EN]GOOD"), True)
            Else
                If Quality = Progress_PerfectPitch_Monophony.ebmpGuess.Note Then
                    UC_Bravo.UpdateMessage(Messages("[FR]Mauvais octave[EN]Wrong octave"), False)
                Else
                    If (Quality And Progress_PerfectPitch_Monophony.ebmpGuess.BonneRéponse) = 0 Then
                        UC_Bravo.UpdateMessage("OOPS", False)
                    End If
                End If
            End If
        End If

        ' While a pattern is still being guessed, the button shows Rego, so a press replays it.
        If Progress.DoneGuessing Then
            UC_GO_Button.State = UC_GO_Button.eState.Go
        Else
            UC_GO_Button.State = UC_GO_Button.eState.Rego
        End If

        ' The answer-time panel, the score panel and the confusion list are rebuilt only after a
        ' round ends.
        If Progress.DoneGuessing Then
            UC_AnswerTimePanel.UpdateData()
            UC_ScoreByNotePanel.UpdateData()
            LST_Confusions.Items.Clear()

            For Each cf As Confusion In Progress.ListByConfusion
                ' A count of 1 gets the singular "time".
                If cf.Count = 1 Then
                    Line = cf.Count.ToString & Messages("[FR] fois vous avez entendu un [EN] time you've heard a ")
                Else
                    Line = cf.Count.ToString & Messages("[FR] fois vous avez entendu un [EN] times you've heard a ")
                End If
                ' When Truth equals ConfusedWith, the same note name was answered in another
                ' octave.
                If cf.Truth = cf.ConfusedWith Then
                    Line &= cf.Truth & Messages("[FR] et confondu l'octave[EN] and got the wrong octave")
                Else
                    Line &= cf.Truth & Messages("[FR] et répondu [EN] and answered ") & cf.ConfusedWith
                End If

                LST_Confusions.Items.Add(Line)
            Next
        End If
    End Sub

    Public Sub RefreshDisplayActiveNotes()
        If Not FormLoaded Then Exit Sub
        ' This is the same range of notes, 36 to 83, that the MIDI handler accepts, and each key
        ' is enabled only if the generator has that note active.
        For I As Byte = 36 To 83
            CtL_Piano.Enable(I) = Progress.PatternGenerator.IsActivatedMIDInote(I)
        Next
    End Sub

#End Region

#Region "Bottom Buttonz"
    Private Sub CMD_X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_X.Click
        UC_old_NotesToUse.Shutdown()
        FRM_Main.Show()
        ' Closing runs the FormClosing cleanup, which stops the MIDI listening.
        Me.Close()
    End Sub
    Private Sub CMD_Reponse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Reponse.Click
        ' Before the first GO there is no pattern, so there is no answer to show.
        If Progress.CurPattern Is Nothing Then Exit Sub
        CTL_Piano_Helper_AI_Colors.ColorizeAnswer(CtL_Piano, Progress.CurPattern)
    End Sub
    Private Sub CMD_MIDI_Click(sender As System.Object, e As System.EventArgs) Handles CMD_MIDI.Click
        FRM_Settings.ShowDialog()
    End Sub
#End Region

End Class
