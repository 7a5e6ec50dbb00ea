' Runs a pitch-bend ear-training form: a MIDI note with a bend is drawn, played through the shared
' MIDI master, and the user estimates the bend on a horizontal scrollbar. In Exercice mode the GO
' button toggles between drawing a note and scoring the slider's answer, and the twelve statistics
' gauges are redrawn. In Écoute mode each GO plays a new note, and five preset buttons set fixed
' bends. The nested wrapper holds the slider value as a bend scaled by 10000 and forwards every
' change to MIDIMaster.BendIt. The note comes either from the progress class at random or from the
' last piano key pressed.
Imports VuMeter

Public Class FRM_TuneIt

    Public Enum eNoteSource
        Piano
        Progress
    End Enum
#Region "  Fields In  "
    ''' <summary>
    ''' Shared master taken from MOD_Global, so ShutUp and BendIt here act on the same MIDI output
    ''' as the rest of the program.
    ''' </summary>
    Private WithEvents MIDIMaster As CLS_MIDI_Master = MOD_Global.MIDIMaster

    Private WithEvents Progress As New CLS_ProgressTuning()

    ''' <summary>
    ''' Note and bend last drawn; PlayLastNote replays it and CMD_GO_Click resets the slider to its
    ''' bend.
    ''' </summary>
    Private _LastNote As CLS_ProgressTuning.tMIDINote
    ''' <summary>
    ''' MIDI note 60 is middle C; used until a piano key is pressed.
    ''' </summary>
    Private _LastPianoNote As Byte = 60
    ''' <summary>
    ''' Slots 0 to 11, filled in Form_Load from each gauge's Tag; RefreshDisplay and the mode
    ''' handler read all twelve.
    ''' </summary>
    Private _VuMeters(11) As CTL_VuMeter

    Private _Tuner As CLS_TunerWrapper
    ''' <summary>
    ''' Load switches this to Piano by selecting index 1 of CMB_Note.
    ''' </summary>
    Private _NoteSource As eNoteSource = eNoteSource.Progress

#End Region

    Private Sub FRM_TuneIt_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'On s'assure que ShutUp soit fait avant que le piano ne se décharge de sa structure MIDI
        MIDIMaster.ShutUp()
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Progress.OctaveDisableAll()
        'Par défaut on active les octaves 2 à 5
        Progress.OctaveEnable(2) = True
        Progress.OctaveEnable(3) = True
        Progress.OctaveEnable(4) = True
        Progress.OctaveEnable(5) = True

        MIDIMaster.AutoNotesOFFDelayms = 0

        For I As Integer = 0 To MIDIWrapper.Instrument.GMInstrumentNames.Length - 1
            CMB_Instruments.Items.Add(MIDIWrapper.Instrument.GMInstrumentNames(I))
        Next
        CMB_Instruments.Text = "Flute"

        'Creation des classes contrôlées
        _Tuner = New CLS_TunerWrapper(MIDIMaster, CTL_Tuner)

        'Init du vumeter de réponse
        VU_Answer.NewNeedle(1000, Color.Red)

        'init du VUMeter des statistiques
        For Each thisControl As Object In PNL_VuMeters.Controls
            If thisControl.GetType() Is GetType(CTL_VuMeter) Then
                Dim VU As CTL_VuMeter = DirectCast(thisControl, CTL_VuMeter)
                ' Tag is used as the array index, so every gauge in the panel needs a Tag from 0
                ' to 11, each slot set once.
                _VuMeters(VU.Tag) = VU
            End If
        Next
        ' Run after the gauges are collected: selecting the mode fires the mode handler, which may
        ' clear every gauge in _VuMeters.
        CMB_Mode.SelectedIndex = 0
        CMB_Note.SelectedIndex = 1
    End Sub

    Private Sub RefreshDisplay()
        If Progress.Mode = CLS_ProgressTuning.eModes.Exercice Then
            'Dessine les statistiques sur le VuMeter
            For I As Byte = 0 To 11
                Dim VU As CTL_VuMeter = _VuMeters(I)
                Dim Stats() As Single = Progress.Stats(I)
                ' A Nothing statistics array leaves that gauge unchanged.
                If Not Stats Is Nothing Then
                    For J As Integer = 0 To Stats.Length - 1
                        If J <= VU.NeedleCount - 1 Then
                            'Met à jour le Vu-Meter
                            VU.NeedleValue(J) = Stats(J) * 1000 + 1000
                            ' The highest-index needle is drawn white and all earlier needles
                            ' tomato.
                            If J = VU.NeedleCount - 1 Then
                                VU.NeedleColor(J) = Color.White
                            Else
                                VU.NeedleColor(J) = Color.Tomato
                            End If
                        Else
                            'On ajoute une aiguille
                            If VU.NeedleCount > 0 Then VU.NeedleColor(VU.NeedleCount - 1) = Color.Tomato
                            VU.NewNeedle(Stats(J) * 1000 + 1000, Color.White)
                        End If
                    Next
                End If
            Next
        End If
        If Progress.Mode = CLS_ProgressTuning.eModes.Ecoute Then
            LBL_Reponse.Text = CStr(_Tuner.Value)
            ' Same mapping as the statistics needles: a bend of 0.5 puts the answer needle at
            ' 1500.
            VU_Answer.NeedleValue(0) = _Tuner.Value * 1000 + 1000
        End If

    End Sub

    Private Sub CMD_X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_X.Click
        MIDIMaster.ShutUp()
        Me.Close()
    End Sub

    Private Sub CMD_GO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_GO.Click
        If Progress.Mode = CLS_ProgressTuning.eModes.Exercice Then
            ' Guessing set means a drawn note is waiting for an answer, so this click scores it
            ' instead of drawing another.
            If Progress.Guessing Then
                'Commande l'autoverification
                MIDIMaster.ShutUp()
                ' The slider's current bend is the user's answer.
                Progress.NoteDigestion(_Tuner.Value)
                CTL_Tuner.Enabled = False
                CMB_Note.Enabled = True
                CMB_Mode.Enabled = True
                CMD_GO.Text = "GO"
            Else
                'Choisi une note au hasard
                If _NoteSource = eNoteSource.Piano Then
                    ' The piano source replays the last pressed key with a new bend, instead of
                    ' picking a random note.
                    _LastNote = Progress.GenerateThisNote(_LastPianoNote)
                ElseIf _NoteSource = eNoteSource.Progress Then
                    _LastNote = Progress.GenerateNote()
                End If
                CMB_Note.Enabled = False
                CMB_Mode.Enabled = False
                CMD_GO.Text = "J'ACCEPTE"
                PlayLastNote()
            End If
        End If
        If Progress.Mode = CLS_ProgressTuning.eModes.Ecoute Then
            If _NoteSource = eNoteSource.Piano Then
                _LastNote = Progress.GenerateThisNote(_LastPianoNote)
            ElseIf _NoteSource = eNoteSource.Progress Then
                _LastNote = Progress.GenerateNote()
            End If

            PlayLastNote()
        End If
        ' A note drawn in either mode turns the slider on; once an exercise answer is scored it
        ' stays off, as set above.
        If Progress.Guessing Then CTL_Tuner.Enabled = True
        ' Restores the slider range to the progress bend range and moves it to the drawn note's
        ' bend. Through the Value setter this also sends that bend to MIDIMaster.
        _Tuner.Init(Progress.BendRange.Bottom, _LastNote.Bend, Progress.BendRange.Top)
        Me.Text = _Tuner.Value.ToString

        'Met à jour l'affichage
        RefreshDisplay()
    End Sub

    Private Sub PlayLastNote()
        CtL_Piano.ResetColors()
        ' Highlights the played key on the on-screen piano.
        CtL_Piano.Color(_LastNote.Note) = Color.LightGreen
        MIDIMaster.PlayNote(_LastNote.Note, _LastNote.Bend)
    End Sub

    Private Sub CMB_Instruments_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMB_Instruments.SelectedIndexChanged
        MIDIMaster.Instrument = CMB_Instruments.Text
    End Sub

    Private Sub CMD_Reponse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Reponse.Click
        ' Shows the slider's bend on the answer gauge on demand, with the same 0-to-1000 mapping
        ' as RefreshDisplay.
        VU_Answer.NeedleValue(0) = _Tuner.Value * 1000 + 1000
        LBL_Reponse.Text = CStr(_Tuner.Value)
    End Sub

    Private Sub CMD_MIDI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_MIDI.Click
        FRM_Settings.ShowDialog()
    End Sub


    Private Sub CMB_Mode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMB_Mode.SelectedIndexChanged
        Select Case CMB_Mode.Text
            Case "Exercice"
                Progress.Mode = CLS_ProgressTuning.eModes.Exercice
            Case "Écoute"
                Progress.Mode = CLS_ProgressTuning.eModes.Ecoute
        End Select
    End Sub

    Private Sub Progress_ModeChanged(ByVal NewMode As CLS_ProgressTuning.eModes) Handles Progress.ModeChanged
        Select Case NewMode
            Case CLS_ProgressTuning.eModes.Ecoute
                ' Listening mode shows the five preset-bend buttons; the exercise hides them.
                CMD_Moins50.Visible = True
                CMD_Moins25.Visible = True
                CMD_Centre.Visible = True
                CMD_Plus25.Visible = True
                CMD_Plus50.Visible = True
                ' Entering listening mode clears the exercise statistics and their gauges.
                Progress.ResetStats()
                For Each VU As CTL_VuMeter In _VuMeters
                    VU.RemoveNeedles()
                Next

            Case CLS_ProgressTuning.eModes.Exercice
                CMD_Moins50.Visible = False
                CMD_Moins25.Visible = False
                CMD_Centre.Visible = False
                CMD_Plus25.Visible = False
                CMD_Plus50.Visible = False
        End Select

    End Sub

    Private Sub CMD_Centre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Centre.Click
        _Tuner.Value = 0
        MIDIMaster.BendIt(_Tuner.Value)
        'Met à jour l'affichage
        RefreshDisplay()
    End Sub

    Private Sub CMD_Plus25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Plus25.Click
        _Tuner.Value = 0.25
        ' The Value setter has already sent this bend to MIDIMaster; BendIt sends it once more.
        MIDIMaster.BendIt(_Tuner.Value)
        'Met à jour l'affichage
        RefreshDisplay()
    End Sub

    Private Sub CMD_Plus50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Plus50.Click
        _Tuner.Value = 0.5
        MIDIMaster.BendIt(_Tuner.Value)
        'Met à jour l'affichage
        RefreshDisplay()
    End Sub

    Private Sub CMD_Moins25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Moins25.Click
        _Tuner.Value = -0.25
        MIDIMaster.BendIt(_Tuner.Value)
        'Met à jour l'affichage
        RefreshDisplay()
    End Sub

    Private Sub CMD_Moins50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Moins50.Click
        _Tuner.Value = -0.5
        MIDIMaster.BendIt(_Tuner.Value)
        'Met à jour l'affichage
        RefreshDisplay()
    End Sub

    Private Sub CtL_Piano_NoteDown(ByVal NoteID As Byte) Handles CtL_Piano.NoteDown
        ' In Exercice mode with a note awaiting an answer, a key press takes the scoring path of
        ' CMD_GO_Click rather than drawing a new note.
        If _NoteSource = eNoteSource.Piano Then
            _LastPianoNote = NoteID
            CMD_GO_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub CMD_ShutUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMD_ShutUp.Click
        MIDIMaster.ShutUp()
    End Sub

    Private Sub CMB_Note_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_Note.SelectedIndexChanged
        ' Index 0 picks random notes from the progress class; any other index uses the piano keys.
        If CMB_Note.SelectedIndex = 0 Then
            _NoteSource = eNoteSource.Progress
        Else
            _NoteSource = eNoteSource.Piano
        End If
    End Sub

    ''' <summary>
    ''' Uses SetValue rather than Value so that dragging does not push the value back into the
    ''' scrollbar. The scrollbar takes e.NewValue only after this event.
    ''' </summary>
    Private Sub CTL_Tuner_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles CTL_Tuner.Scroll
        ' Scrollbar units are bend times 10000; for example NewValue 2500 becomes a bend of 0.25.
        _Tuner.SetValue(e.NewValue)
        If Progress.Mode = CLS_ProgressTuning.eModes.Ecoute Then
            'Met à jour l'affichage
            RefreshDisplay()
        End If
        ' Shows in the title bar the same bend value that was just sent.
        Me.Text = (e.NewValue / 10000).ToString

    End Sub


    ' ''Modulable, gest la scrollbar entre les min/max en enclanchant les events CHANGE
    Private Class CLS_TunerWrapper

        ''' <summary>
        ''' The scrollbar this wrapper drives; its integer positions hold the bend multiplied by
        ''' cFactor.
        ''' </summary>
        Private _hTuner As HScrollBar

        Private _MIDIMaster As CLS_MIDI_Master

        ''' <summary>
        ''' Scale between the bend and integer scrollbar positions, giving four decimal places; the
        ''' default range -1..1 becomes -10000..10000.
        ''' </summary>
        Const cFactor As Single = 10000.0!
        ''' <summary>
        ''' Defaults apply only until Init sets the range of the current note.
        ''' </summary>
        Private _Min As Single = -1
        Private _Max As Single = 1
        Private _Value As Single

        Public Sub New(ByRef MIDIMaster As CLS_MIDI_Master, ByRef hTuner As HScrollBar)
            _hTuner = hTuner
            _MIDIMaster = MIDIMaster
        End Sub

        Public Sub Init(ByVal Min As Single, ByVal Value As Single, ByVal Max As Single)
            _Min = Min
            _Max = Max
            ' Min and Max are stored first, so UpdateControl sets the scrollbar bounds before its
            ' position. Value should lie between Min and Max, because a ScrollBar rejects a
            ' position outside its bounds.
            Me.Value = Value
        End Sub

        Public Property Value() As Single
            Get
                Return _Value
            End Get
            Set(ByVal value As Single)
                _Value = value
                ' Writes the new value back into the scrollbar and then plays it. SetValue skips
                ' this step, so a drag is not overwritten.
                UpdateControl()
                _MIDIMaster.BendIt(_Value)
            End Set
        End Property

        ' ''permet de définir la valeur sans faire revenir la control à la bonne ValueGest la scrollbar entre les min max en enclanchant les events CHANGE
        Public Sub SetValue(ByVal ControlValue As Single)
            ' Takes the raw scrollbar position without clamping; 0 gives 0, and -10000 gives -1.
            _Value = ControlValue / cFactor
            _MIDIMaster.BendIt(_Value)
        End Sub

        Private Sub UpdateControl()
            _hTuner.Minimum = _Min * cFactor
            _hTuner.Maximum = _Max * cFactor
            ' Single times cFactor is converted implicitly to the Integer position, so fractions
            ' of a unit are rounded away.
            _hTuner.Value = Value * cFactor
        End Sub
    End Class

End Class
