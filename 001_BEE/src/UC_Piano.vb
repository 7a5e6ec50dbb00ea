' A user control that displays patterns by coloring the keys of CtL_Piano by MIDI number and
' forwards that control's key presses as UserInput events. SetDynamicObjects must run first: it
' picks a profile from the runtime type of the progress object and stores that object. ShowAnswer
' reads the stored object's current pattern. The Colorize methods only set key colors, and
' ResetColors is the way to clear them.
Option Strict On

Public Partial Class UC_Piano
    Implements IF_UserControl
    Implements IF_UserControl_UserInput

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.

    End Sub

#Region "Colors"
    ''' <summary>
    ''' Palette: light blue for tonics, light green for other pattern notes, yellow for answers, red
    ''' for wrong notes.
    ''' </summary>
    Private Shared ReadOnly cTonique As Color = Color.LightBlue
    Private Shared ReadOnly cNote As Color = Color.LightGreen
    Private Shared ReadOnly cReponse As Color = Color.Yellow
    Private Shared ReadOnly cMauvais As Color = Color.Red
#End Region

#Region "Profile"
    Public Enum eProfiles As Integer
        Piano
        Octave
    End Enum

    ''' <summary>
    ''' The setter does not run for this default, so no profile is applied until Profile is
    ''' assigned, which SetDynamicObjects does on each call.
    ''' </summary>
    Private _Profile As eProfiles = eProfiles.Piano
    Public Property Profile() As eProfiles
        Get
            Return _Profile
        End Get
        Set(ByVal value As eProfiles)
            _Profile = value
            ' The profile is reapplied on every assignment, even when the value has not changed.
            Select Case _Profile
                Case eProfiles.Piano
                    FP_Piano.ApplyProfile()
                Case eProfiles.Octave
                    FP_Octave.ApplyProfile()
            End Select
        End Set
    End Property
#End Region

    Public Sub ResetColors()
        CtL_Piano.ResetColors()
    End Sub

    ''' <summary>
    ''' Every note of the pattern gets the answer color; a repeated note just repaints the same key.
    ''' </summary>
    Public Sub ColorizeAnswer(ByRef Pattern As Pattern)
        If Pattern Is Nothing Then Return

        Dim Note As Note
        For Each Note In Pattern
            CtL_Piano.Color(Note.MIDI) = cReponse
        Next
    End Sub

    ''' <summary>
    ''' Same as ColorizeAnswer, but it marks the pattern's keys in red.
    ''' </summary>
    Public Sub ColorizeBad(ByRef Pattern As Pattern)
        If Pattern Is Nothing Then Return

        Dim Note As Note
        For Each Note In Pattern
            CtL_Piano.Color(Note.MIDI) = cMauvais
        Next
    End Sub

    Public Sub Colorize(ByRef Pattern As Pattern)
        If Pattern Is Nothing Then Return

        Dim Note As Note
        For Each Note In Pattern
            CtL_Piano.Color(Note.MIDI) = cNote
        Next
    End Sub

    ''' <summary>
    ''' Only two keys are painted. With a tonic at MIDI 60 and an interval of 7 semitones, key 60
    ''' turns light blue and key 67 light green.
    ''' </summary>
    Public Sub Colorize(ByRef Pattern As PatternInterval)
        If Pattern Is Nothing Then Return

        CtL_Piano.Color(Pattern.Tonique.MIDI) = cTonique
        ' The second key is the tonic's MIDI number plus the interval; CByte throws
        ' OverflowException if that sum falls outside 0 to 255.
        CtL_Piano.Color(CByte(Pattern.Tonique.MIDI + Pattern.Interval.IntervalInSemiTons)) = cNote
    End Sub

    Public Sub Colorize(ByRef Pattern As PatternChord)
        If Pattern Is Nothing Then Return

        Dim Note As Note
        For Each Note In Pattern
            ' Any note whose MIDI number equals the tonic's is painted as a tonic, including
            ' repeats of that pitch.
            If Note.MIDI = Pattern.Tonique.MIDI Then
                CtL_Piano.Color(Note.MIDI) = cTonique
            Else
                CtL_Piano.Color(Note.MIDI) = cNote
            End If
        Next
    End Sub

#Region "IF_UserControl"
    ReadOnly Property bmpUC_Type() As ebmpUC_Type Implements IF_UserControl.bmpUC_Type
        Get
            Return ebmpUC_Type.UserInput
        End Get
    End Property

    Private Progress As Progress_BASE
    Public Sub SetDynamicObjects(ByRef Progress As Progress_BASE) Implements IF_UserControl.SetDynamicObjects
        ' The match is on the exact type name, so a type derived from Progress_Theory_Interval
        ' gets the Piano profile. A Nothing argument throws here, before anything is stored.
        Select Case Progress.GetType.FullName
            Case GetType(Progress_Theory_Interval).FullName
                Profile = eProfiles.Octave
            Case Else
                Profile = eProfiles.Piano
        End Select

        Me.Progress = Progress
    End Sub

    Public Sub Shutdown() Implements IF_UserControl.Shutdown
    End Sub
#End Region

    Public Sub ShowAnswer() Implements IF_UserControl_UserInput.ShowAnswer
        If Progress Is Nothing Then Return
        ColorizeAnswer(Progress.CurPattern)
    End Sub

    Public Event UserInput As IF_UserControl_UserInput.UserInputEventHandler Implements IF_UserControl_UserInput.UserInput

    ''' <summary>
    ''' Key numbers from CtL_Piano are wrapped in new Note objects and raised as UserInput, tagged
    ''' NoteDown or NoteUp.
    ''' </summary>
    Private Sub CtL_Piano_Octave_NoteDown(ByVal NoteID As Byte) Handles CtL_Piano.NoteDown
        RaiseEvent UserInput(IF_UserControl_UserInput.eInputType.NoteDown, New Note(NoteID))
    End Sub

    Private Sub CtL_Piano_Octave_NoteUp(ByVal NoteID As Byte) Handles CtL_Piano.NoteUp
        RaiseEvent UserInput(IF_UserControl_UserInput.eInputType.NoteUp, New Note(NoteID))
    End Sub
End Class
