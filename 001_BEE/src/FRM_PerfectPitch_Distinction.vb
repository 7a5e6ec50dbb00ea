''' <summary>
''' Runs a drill in which a pattern is played and the user answers Yes or No, checked against
''' whether the target note was in it. GO comes from the button or a MIDI pedal; when a round is
''' done it picks an instrument, has Progress generate a pattern (around a random note, or around
''' the last key pressed in fixed mode) and plays it. Otherwise GO replays the same pattern. Answers
''' go through Progress.Digest until DoneGuessing. MIDI keyboard and on-screen piano input both pass
''' through UserInputMIDI, and RefreshDisplay shows the outcome of the last entry in Stats_Master.
''' </summary>
Public Class FRM_PerfectPitch_Distinction

    Private CHKs As New List(Of CheckBox)

    Private _Ready As Boolean
    ''' <summary>
    ''' Declared WithEvents so that Handles LocalMIDIMaster.MIDIevt binds to it; it starts out
    ''' referring to the shared MIDIMaster.
    ''' </summary>
    Private WithEvents LocalMIDIMaster As CLS_MIDI_Master = MIDIMaster

    'Exercice lui-meme
    Public Progress As New Progress_PerfectPitch_Distinction
    ''' <summary>
    ''' Starts at MIDI note 60, so RefreshDisplay has a target to colour before the first GO.
    ''' </summary>
    Dim _NoteToGuess As New Note(60)

    Private Sub FRM_PerfectPitch_Distinction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = "Best Ear Exerciser" & " v" & ApplicationVersion()
        MIDIMaster.AutoNotesOFFDelayms = 2000
        Stats_Master.Clear()
        ' Must come before RefreshDisplayActiveNotes, which does nothing while _Ready is False.
        _Ready = True
        RefreshDisplayActiveNotes()
        UC_old_NotesToUse.Profile = UC_old_NotesToUse.eProfiles.Distinction
    End Sub

    Private Sub FRM_PerfectPitch_Distinction_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        UC_GO_Button.Shutdown()
        MIDIMaster.ShutUp()
        Progress.QuitExercise()
        ' A closed window stops listening to the MIDI keyboard.
        LocalMIDIMaster = Nothing
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    'Yes / No
    Private Sub CMD_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Yes.Click
        TryAnAnswer(True)
    End Sub
    Private Sub CMD_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_No.Click
        TryAnAnswer(False)
    End Sub
    Private Sub TryAnAnswer(ByVal Answer As Boolean)
        ' Once the round is done, further answers are ignored until GO generates a new pattern.
        If Progress.DoneGuessing Then Exit Sub

        Progress.Digest(Answer)

        ' Checked again after Digest: if this answer ended the round, the button goes back to Go
        ' so the next press builds a new pattern instead of replaying.
        If Progress.DoneGuessing Then
            UC_GO_Button.State = UC_GO_Button.eState.Go
        End If

        RefreshDisplay()
    End Sub

#Region "USER INPUT"
    Private Sub LocalMIDIMaster_MIDIevt(ByVal Channel As Byte, ByVal Status As Byte, ByVal Data1 As Byte, ByVal Data2 As Byte, ByVal Data3 As Byte, ByVal BakedMIDI As CLS_MIDI_Master.tBakedMIDI) Handles LocalMIDIMaster.MIDIevt
        ' A pedal event starts or replays the exercise, whatever note data it carries.
        If BakedMIDI.Pedal Then
            GO()
            Exit Sub
        End If

        ' Only note-off and note-on messages (status &H80 to &H9F) for notes 36 to 83 are
        ' handled, the same 48 notes that RefreshDisplayActiveNotes enables; anything else is
        ' ignored.
        If (Status And &HE0) = &H80 And Data1 >= 36 And Data1 < 84 Then
            ' A note-off, or a note-on with velocity 0, counts as a release, so it stops the note
            ' and is passed on as a key up.
            Dim Release As Boolean = (Status And &HF0) = &H80 Or Data2 = 0
            If Release Then
                MIDIMaster.StopNote(Data1)
            Else
                ' MIDI keys are sounded only when echo is on, whereas on-screen piano keys are
                ' always sounded.
                If My.Settings.MIDI_Echo Then
                    MIDIMaster.PlayNote(Data1, 0)
                End If
            End If

            UserInputMIDI(Data1, Release)
        End If

    End Sub

    Private Sub CtL_Piano_NoteDown(ByVal NoteID As Byte) Handles CtL_Piano.NoteDown
        MIDIMaster.PlayNote(NoteID, 0)
        UserInputMIDI(NoteID, False)
    End Sub
    Private Sub CtL_Piano_NoteUp(ByVal NoteID As Byte) Handles CtL_Piano.NoteUp
        MIDIMaster.StopNote(NoteID)
        UserInputMIDI(NoteID, True)
    End Sub
    Private Sub UserInputMIDI(ByVal MIDInote As Byte, ByVal KeyUp As Boolean)
        If Not KeyUp Then
            CTL_Piano_Helper_AI_Colors.Colorize(CtL_Piano, New Pattern({New Note(MIDInote)}))
            ' In fixed-note mode, the last key pressed becomes the target for the next GO.
            If Not UC_old_NotesToUse.RandomNote Then _NoteToGuess = New Note(MIDInote)
        Else
            CtL_Piano.ResetColor(MIDInote)
        End If
        RefreshDisplay()
    End Sub

#End Region


    ''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' GO 
    Public Sub AudioFeedback()
    End Sub

    Private Sub UC_GO_Button_GO() Handles UC_GO_Button.GO
        GO()
    End Sub
    Private Sub UC_GO_Button_REGO() Handles UC_GO_Button.REGO
        GO()
    End Sub

    Private Sub GO()
        ' Only a finished round gets a new instrument and pattern; otherwise the current
        ' PlayedPattern is reused.
        If Progress.DoneGuessing Then
            CtL_Piano.ResetColors()

            If My.Settings.MIDI_Inst_RND Then
                MIDIMaster.Instrument = MIDIMaster.GetRandomInstrument()
            Else
                MIDIMaster.Instrument = My.Settings.MIDI_Inst
            End If

            If UC_old_NotesToUse.RandomNote Then
                'Génère le pattern à écouter
                Progress.GeneratePattern(UC_old_NotesToUse.Polyphony, UC_old_NotesToUse.ExpertMode, Nothing)
                ' In random mode, the target is the first note of the generated pattern.
                _NoteToGuess = Progress.CurPattern(0)
            Else
                Progress.GeneratePattern(UC_old_NotesToUse.Polyphony, UC_old_NotesToUse.ExpertMode, _NoteToGuess)
            End If

        End If

        ' Runs in both cases, so a GO during an unfinished round replays the same pattern.
        MIDIMaster.PlayPattern(Progress.PlayedPattern)
        UC_GO_Button.State = UC_GO_Button.eState.Rego
        RefreshDisplay()

    End Sub

    ' Ne redessine pas le clavier
    Public Sub RefreshDisplay()
        If _NoteToGuess IsNot Nothing Then
            ' Clears every key colour, including those set by UserInputMIDI, so only the target
            ' note stays coloured.
            CtL_Piano.ResetColors()
            CTL_Piano_Helper_AI_Colors.Colorize(CtL_Piano, New Pattern({_NoteToGuess}))
        End If

        'Reset display
        CMD_Yes.ForeColor = BackColor
        CMD_No.ForeColor = BackColor

        'Autres contrôles d'affichage
        UC_AnswerTimePanel.UpdateData()
        UC_ScoreByNotePanel.UpdateData()
        UC_Bravo.UpdateData()
        ' With no stats yet (on load or after Reset), the message is blanked.
        If Stats_Master.Stats.Count = 0 Then
            UC_Bravo.UpdateMessage("", True)
        Else
            Dim Result As Progress_PerfectPitch_Distinction.ebmpGuess = Stats_Master.LastStat.bmpGuessQuality

            ' BonneRéponse is a bit flag in the quality mask, so it is tested with And rather than
            ' equality.
            If (Result And Progress_PerfectPitch_Distinction.ebmpGuess.BonneRéponse) Then
                UC_Bravo.UpdateMessage(Messages("[FR]BRAVO[EN]GOOD", Nothing), True)
            Else
                UC_Bravo.UpdateMessage("OOPS", False)
            End If
        End If
    End Sub

    Public Sub RefreshDisplayActiveNotes()
        If Not _Ready Then Exit Sub

        ' Covers 36 to 83, the same 48 keys the MIDI handler accepts.
        For i As Byte = 36 To 83
            CtL_Piano.Enable(i) = Progress.PatternGenerator.IsActivatedMIDInote(i)
        Next
    End Sub

    Private Sub CMD_Reponse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Reponse.Click
        CtL_Piano.ResetColors()
        CTL_Piano_Helper_AI_Colors.ColorizeAnswer(CtL_Piano, Progress.PlayedPattern)

        'Coloriser le bouton YES/NO
        If Progress.CurGuessQuality And Progress_PerfectPitch_Distinction.ebmpGuess.NotePresente Then
            CMD_Yes.ForeColor = Color.LightGreen
        Else
            CMD_No.ForeColor = Color.LightGreen
        End If
    End Sub

    Private Sub CMD_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Reset.Click
        ' With the stats emptied, RefreshDisplay takes its empty branch and blanks the message.
        Stats_Master.Clear()
        RefreshDisplay()
    End Sub

    Private Sub CMD_X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_X.Click
        FRM_Main.Show()
        Me.Close()
    End Sub


    Private Sub CMD_MIDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_MIDI.Click
        FRM_Settings.ShowDialog()
    End Sub

End Class
