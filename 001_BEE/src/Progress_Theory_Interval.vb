''' <summary>
''' Asks for the note an interval leads to. Both notes of the generated interval are placed in
''' octave 5. The answer must be a single note whose note name matches the tonic moved up by the
''' interval's semitones, in any octave. The class exposes its generator through the interface
''' property.
''' </summary>
Public Class Progress_Theory_Interval
    Inherits Progress_BASE
    Implements Progress_BASE.IF_HasIntervalGenerator


    Enum ebmpGuessQuality
        Bad = 0
        Good = 1
    End Enum

    Private IntervalGenerator As IntervalGenerator

    Public CurGuessQuality As ebmpGuessQuality

    Public Sub New()
        PatternGenerator = New PatternGenerator(2, 6)
        IntervalGenerator = New IntervalGenerator()
        Stats_Master.Clear()
    End Sub


    Public Function GeneratePattern() As PatternInterval
        Dim Patt As PatternInterval = PatternGenerator.Generate(IntervalGenerator)
        Patt.Tonique.Octave = 5
        Patt(1).Octave = 5
        CurPattern = Patt
        ChronoStart()
        _DoneGuessing = False

        Return CurPattern
    End Function

    Public Sub Digest(ByRef Pattern As Pattern)
        ChronoStop()
        Dim Question As PatternInterval = CurPattern
        Dim Expected As Note
        CurGuessQuality = ebmpGuessQuality.Bad
        ' Any answer with more or fewer than one note stays Bad.
        If Pattern.Count = 1 Then
            ' For example, a tonic at MIDI 60 with a 7-semitone interval expects the note name of
            ' 67, and only NoteID is compared.
            Expected = New Note(Question.Tonique.MIDI + Question.Interval.IntervalInSemiTons)
            If Pattern(0).NoteID = Expected.NoteID Then
                CurGuessQuality = ebmpGuessQuality.Good
            End If
        End If

        Stats_Master.Add(CurPattern, Pattern, CurGuessQuality, Chrono)
        ' A wrong answer leaves _DoneGuessing False even though the timer has already been
        ' stopped.
        _DoneGuessing = (CurGuessQuality And ebmpGuessQuality.Good) = ebmpGuessQuality.Good
    End Sub

    Private ReadOnly Property HasIntervalGenerator_IntervalGenerator() As IntervalGenerator Implements Progress_BASE.IF_HasIntervalGenerator.IntervalGenerator
        Get
            Return Me.IntervalGenerator
        End Get
    End Property
End Class
