''' <summary>
''' Builds a tuning question by pairing a note with a random bend from TuningGenerator. The note is
''' either drawn from the generator or built from a given MIDI number. Digest stores the user's bend
''' as a PatternTuning on the same note, so the stat keeps both bends side by side.
''' </summary>
Public Class Progress_PerfectPitch_Tuning
    Inherits Progress_BASE

    Public Enum ebmpGuess
        Neant = 0
        BonneRéponse = 1
    End Enum

    Public Enum eModes
        Exercice = 0 '(Set the tuning -> Exercice -> Crescendo)
        Pratique = 1 '(Basic Pratice Mode -> Default Tuned Piano)
    End Enum

    Public CurGuessQuality As ebmpGuess = ebmpGuess.Neant

    Public TuningGenerator As TuningGenerator

    Private _Mode As eModes = eModes.Exercice
    Public Property Mode() As eModes
        Get
            Return _Mode
        End Get
        Set(ByVal value As eModes)
            _Mode = value
        End Set
    End Property

    Public Sub New()
        PatternGenerator = New PatternGenerator(3, 6)
        TuningGenerator = New TuningGenerator()
    End Sub

    Public Function GeneratePattern(Optional ByVal MIDINote As Byte = 0) As PatternTuning

        Dim Fix As Note

        ' Zero means "pick at random", so MIDI note 0 itself cannot be asked for.
        If MIDINote = 0 Then
            Fix = PatternGenerator.Generate(1)(0)
        Else
            Fix = New Note(MIDINote)
        End If

        Dim Tuning As Single = TuningGenerator.GenerateTuning
        CurGuessQuality = ebmpGuess.Neant
        CurPattern = New PatternTuning(Fix, Tuning)
        ChronoStart()
        _DoneGuessing = False
        Return CurPattern
    End Function

    Public Sub Digest(ByVal Answer As Single)
        ChronoStop()
        _DoneGuessing = True

        ' Every answer is marked BonneRéponse whatever its value, and how close it was can only be
        ' read by comparing the two stored bends.
        CurGuessQuality = ebmpGuess.BonneRéponse
        Dim Response As New PatternTuning(CurPattern(0), Answer)

        Stats_Master.Add(CurPattern, Response, CurGuessQuality, Chrono)

    End Sub

End Class
