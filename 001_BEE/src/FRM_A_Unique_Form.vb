''' <summary>
''' Runs an ear-training exercise window whose behaviour is picked by a profile. SetProfile calls
''' ApplyProfile on the matching FP_ control, installs a matching Progress object and sets the MIDI
''' auto note-off delay. A nested broadcaster gathers the form's user controls by interface and
''' relays each call to all of them. The GO button asks Progress for a new pattern and plays it.
''' Piano and tuner input comes in through UC_UserInput, and Digest scores it according to the
''' current profile. The broadcaster must exist before Progress is assigned, because the Progress
''' setter passes the new object on to it.
''' </summary>
Public Class FRM_A_Unique_form
    ''' <summary>
    ''' Cleared at the start of Load and set only after the broadcaster and the first profile are in
    ''' place.
    ''' </summary>
    Private FormLoaded As Boolean = False
    ''' <summary>
    ''' Exercise state for the current profile, replaced on each SetProfile call. The GO and Digest
    ''' helpers cast it to a profile-specific subclass, so its type must match _CurProfile.
    ''' </summary>
    Private _Progress As Progress_BASE
    ''' <summary>
    ''' Defaults to Mono, which Load applies through SetProfile as the menu does.
    ''' </summary>
    Private _CurProfile As eProfiles = eProfiles.PerfectPitch_Mono
    Private UCBroadcaster As UserControlBroadcaster

#Region "Form"

    ''' <summary>
    ''' Order matters here: SetProfile assigns Progress, and the Progress setter calls
    ''' UCBroadcaster.SetDynamicObjects. The broadcaster therefore has to be built first.
    ''' </summary>
    Private Sub FRM_A_Unique_form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FormLoaded = False


        UCBroadcaster = New UserControlBroadcaster(Me)
        SetProfile(_CurProfile)


        FormLoaded = True
    End Sub

    ''' <summary>
    ''' Acts as a single user control by implementing the same interfaces and passing each call to
    ''' every matching control found at construction. The form then talks to one object instead of
    ''' to each control.
    ''' </summary>
    Private Class UserControlBroadcaster
        Implements IF_UserControl, IF_UserControl_UserFeedback, IF_UserControl_UserInput

        Private UserControls As New List(Of IF_UserControl)
        Private UserControls_Feedback As New List(Of IF_UserControl_UserFeedback)
        Private UserControls_Setup As New List(Of IF_UserControl_Setup)
        Private UserControls_UserInput As New List(Of IF_UserControl_UserInput)

        Sub New(ByVal ParentForm As System.Windows.Forms.Form)
            Dim TmpType As System.Type
            Dim TmpObject As Object

            For Each TmpObject In ParentForm.Controls ' Bug par rapport à Form.Controls.[Of T] : DOESNT SEEM TO PLAY WELL WITH SUBCONTROLS
                TmpType = TmpObject.GetType

                ' Each interface is tested separately, so a control that implements several
                ' interfaces lands in several lists.
                If GetType(IF_UserControl).IsAssignableFrom(TmpType) Then _
                    UserControls.Add(CType(TmpObject, IF_UserControl))

                If GetType(IF_UserControl_Setup).IsAssignableFrom(TmpType) Then _
                    UserControls_Setup.Add(CType(TmpObject, IF_UserControl_Setup))

                If GetType(IF_UserControl_UserFeedback).IsAssignableFrom(TmpType) Then _
                    UserControls_Feedback.Add(CType(TmpObject, IF_UserControl_UserFeedback))

                If GetType(IF_UserControl_UserInput).IsAssignableFrom(TmpType) Then _
                    UserControls_UserInput.Add(CType(TmpObject, IF_UserControl_UserInput))
            Next

        End Sub


        ''' <summary>
        ''' Reports Setup as the broadcaster's own type; this value is not relayed to the controls.
        ''' </summary>
        Public ReadOnly Property bmpUC_Type() As ebmpUC_Type Implements IF_UserControl.bmpUC_Type
            Get
                Return ebmpUC_Type.Setup
            End Get
        End Property


        Public Sub SetDynamicObjects(ByRef Progress As Progress_BASE) Implements IF_UserControl.SetDynamicObjects
            Dim TmpUserControl As IF_UserControl

            For Each TmpUserControl In UserControls
                TmpUserControl.SetDynamicObjects(Progress)
            Next
        End Sub

        Public Sub Shutdown() Implements IF_UserControl.Shutdown
            Dim TmpUserControl As IF_UserControl

            For Each TmpUserControl In UserControls
                TmpUserControl.Shutdown()
            Next
        End Sub

        Public Sub UpdateData() Implements IF_UserControl_UserFeedback.UpdateData
            Dim TmpUserControl As IF_UserControl_UserFeedback

            For Each TmpUserControl In UserControls_Feedback
                TmpUserControl.UpdateData()
            Next

        End Sub

        ''' <summary>
        ''' One method serves ShowAnswer for both interfaces. Feedback controls are called first,
        ''' then input controls, and a control that sits in both lists is called twice.
        ''' </summary>
        Public Sub ShowAnswer() Implements IF_UserControl_UserFeedback.ShowAnswer, IF_UserControl_UserInput.ShowAnswer
            Dim TmpUserControl As IF_UserControl_UserFeedback
            Dim TmpUserControl2 As IF_UserControl_UserInput

            For Each TmpUserControl In UserControls_Feedback
                TmpUserControl.ShowAnswer()
            Next

            For Each TmpUserControl2 In UserControls_UserInput
                TmpUserControl2.ShowAnswer()
            Next
        End Sub

        ''' <summary>
        ''' Declared to satisfy IF_UserControl_UserInput but not raised here; the form receives
        ''' input through the piano and tuner's own UserInput events.
        ''' </summary>
        Public Event UserInput(ByVal InputType As IF_UserControl_UserInput.eInputType, ByVal Data As Object) Implements IF_UserControl_UserInput.UserInput
    End Class

    ''' <summary>
    ''' Setting this also hands the new object to every IF_UserControl through the broadcaster, so
    ''' the controls share the form's Progress.
    ''' </summary>
    Public Property Progress() As Progress_BASE
        Get
            Return _Progress
        End Get
        Set(ByVal Value As Progress_BASE)
            _Progress = Value
            Me.UCBroadcaster.SetDynamicObjects(Value)
        End Set
    End Property

    Enum eProfiles
        PerfectPitch_Mono
        PerfectPitch_Distinction
        PerfectPitch_TuneIt
        Theory_Intervals

    End Enum
    ''' <summary>
    ''' Each branch keeps the profile, its FP_ control, its Progress subclass and the note-off delay
    ''' together. TuneIt sets the delay to 0, while the other profiles set it to 2000 ms. A value
    ''' with no Case still updates _CurProfile but leaves Progress as it was.
    ''' </summary>
    Public Sub SetProfile(ByVal Profile As eProfiles)
        _CurProfile = Profile


        Select Case Profile

            Case eProfiles.PerfectPitch_Mono
                FP_PPMono.ApplyProfile()
                Me.Progress = New Progress_PerfectPitch_Monophony
                MIDIMaster.AutoNotesOFFDelayms = 2000

            Case eProfiles.PerfectPitch_Distinction
                FP_PPDistinction.ApplyProfile()
                Me.Progress = New Progress_PerfectPitch_Distinction
                MIDIMaster.AutoNotesOFFDelayms = 2000

            Case eProfiles.PerfectPitch_TuneIt
                FP_PPTuneIt.ApplyProfile()
                Me.Progress = New Progress_PerfectPitch_Tuning
                MIDIMaster.AutoNotesOFFDelayms = 0

            Case eProfiles.Theory_Intervals
                FP_Theory_Intervals.ApplyProfile()
                Me.Progress = New Progress_Theory_Interval
                MIDIMaster.AutoNotesOFFDelayms = 2000

        End Select

        ' Refreshes the feedback controls so they show the newly installed Progress.
        UCBroadcaster.UpdateData()
    End Sub
#End Region


#Region "GO & ReGO"
    Private Sub UC_GO_Button_GO() Handles UC_GO_Button.GO
        GO()
    End Sub

    Private Sub UC_GO_Button_REGO() Handles UC_GO_Button.REGO
        ReGO()
    End Sub

    Private Sub GO()
        ' A new question starts only once the current one is finished. The Mono and Distinction
        ' profiles match no branch below, so for them GO only resets the piano colours and
        ' refreshes feedback.
        If Not Progress.DoneGuessing Then Exit Sub
        Me.UC_Piano.ResetColors()

        Select Case _CurProfile
            Case eProfiles.Theory_Intervals
                Theory_Intervals_GO()
            Case eProfiles.PerfectPitch_TuneIt
                Tuning_GO()
            Case Else
        End Select

        UCBroadcaster.UpdateData()
    End Sub

    Private Sub ReGO()
        ' Stops any sound before replaying. For TuneIt, the first note of the current pattern is
        ' rebuilt with the tuner's present value, so the user hears their own adjustment.
        MIDIMaster.ShutUp()

        Select Case _CurProfile
            Case eProfiles.PerfectPitch_TuneIt
                MIDIMaster.PlayPattern(New PatternTuning(Progress.CurPattern(0), Me.UC_Tuner.Value))
            Case Else
                MIDIMaster.PlayPattern(Progress.CurPattern)
        End Select
    End Sub

    Private Sub Digest(ByVal Pattern As Pattern)
        ' Input is ignored once guessing is done. Under TuneIt only PatternTuning input is scored,
        ' so plain piano notes still sound but are not digested.
        If Progress.DoneGuessing Then Exit Sub

        Select Case _CurProfile
            Case eProfiles.Theory_Intervals
                Theory_Intervals_Digest(Pattern)

            Case eProfiles.PerfectPitch_TuneIt
                If GetType(PatternTuning).IsAssignableFrom(Pattern.GetType) Then Tuning_Digest(CType(Pattern, PatternTuning))
            Case Else
        End Select

        UCBroadcaster.UpdateData()
    End Sub

    Private Sub UC_UserInput(ByVal InputType As IF_UserControl_UserInput.eInputType, ByVal Data As Object) Handles UC_Piano.UserInput, UC_Tuner.UserInput
        Select Case InputType
            Case IF_UserControl_UserInput.eInputType.NoteDown
                ' - Note ON
                Dim tmpNote As Note = CType(Data, Note)
                ' Wraps the single key in a one-note Pattern so it can be played and digested like
                ' any other answer.
                Dim tmpPattern As New Pattern(New Note() {tmpNote})
                MIDIMaster.PlayPattern(tmpPattern)

                ' -> Digest
                Digest(tmpPattern)


            Case IF_UserControl_UserInput.eInputType.NoteUp
                ' - Note OFF
                Dim tmpNote As Note = CType(Data, Note)
                ' Releasing a key only stops its sound; it is never digested.
                MIDIMaster.StopNote(tmpNote.MIDI)

            Case IF_UserControl_UserInput.eInputType.Digest
                ' - Digest
                Digest(CType(Data, Pattern))

        End Select
    End Sub
#End Region


    Private Sub Theory_Intervals_GO()
        ' The returned pattern is used only for its tonic, which is shown as the reference note.
        ' The sound comes from Progress.CurPattern.
        Dim TmpPattern As PatternInterval = CType(Progress, Progress_Theory_Interval).GeneratePattern

        ' - Update Colors
        Me.UC_Piano.ColorizeAnswer(New Pattern(New Note() {TmpPattern.Tonique}))

        ' - Sound
        MIDIMaster.PlayPattern(Progress.CurPattern)
    End Sub

    Private Sub Theory_Intervals_Digest(ByVal Pattern As Pattern)
        Dim myProgress As Progress_Theory_Interval = CType(Progress, Progress_Theory_Interval)

        myProgress.Digest(Pattern)

        ' CurGuessQuality is tested as a bit set. If the Good bit is set, the Colorize branch is
        ' taken even when other bits are also present.
        If (myProgress.CurGuessQuality And Progress_Theory_Interval.ebmpGuessQuality.Good) = Progress_Theory_Interval.ebmpGuessQuality.Good Then
            Me.UC_Piano.Colorize(Pattern)
        Else
            Me.UC_Piano.ColorizeBad(Pattern)
        End If
    End Sub


    Private Sub Tuning_GO()
        ' Generate Pattern, and update Tuner :

        Dim TmpPattern As PatternTuning

        ' The generated pattern is given to the tuner so it starts from this question. It is then
        ' shown on the piano, and Progress.CurPattern is played.
        TmpPattern = CType(Progress, Progress_PerfectPitch_Tuning).GeneratePattern(0)
        Me.UC_Tuner.Setup(TmpPattern)

        ' - Update Colors
        Me.UC_Piano.ColorizeAnswer(TmpPattern)


        ' - Sound
        MIDIMaster.PlayPattern(Progress.CurPattern)
    End Sub

    Private Sub Tuning_Digest(ByVal PatternTuning As PatternTuning)
        Dim myProgress As Progress_PerfectPitch_Tuning = CType(Progress, Progress_PerfectPitch_Tuning)

        ' Only the tuning value of the answer is scored, and playback stops as soon as it is
        ' digested.
        myProgress.Digest(PatternTuning.Tuning)
        MIDIMaster.ShutUp()
    End Sub

    ''' <summary>
    ''' Controls are shut down and sound is stopped before Progress is told the exercise has ended
    ''' and the form closes.
    ''' </summary>
    Private Sub CMD_X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_X.Click
        UCBroadcaster.Shutdown()
        MIDIMaster.ShutUp()
        Me.Progress.QuitExercise()
        Me.Close()
    End Sub
End Class
