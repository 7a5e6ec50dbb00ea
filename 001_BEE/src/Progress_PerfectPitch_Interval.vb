''' <summary>
''' Draws an interval question from this class's IntervalGenerator and starts the timer. Digest
''' stores the response with CurGuessQuality as it stands, and leaves the timer and _DoneGuessing
''' unchanged.
''' </summary>
Public Class Progress_PerfectPitch_Interval
    Inherits Progress_BASE

    Public IntervalGenerator As New IntervalGenerator()

    Enum ebmpGuess
        Neant = 0
        BonneReponse = 1
        Tonique = 2
        Interval = 8
    End Enum

    Public CurGuessQuality As ebmpGuess

    Public Sub New()
        PatternGenerator = New PatternGenerator(3, 6)
        ' Creating this exercise empties the shared stats list.
        Stats_Master.Clear()
    End Sub

    Public Function GeneratePattern() As PatternInterval
        CurPattern = PatternGenerator.Generate(IntervalGenerator)
        ChronoStart()
        _DoneGuessing = False
        Return CurPattern
    End Function

    <Obsolete("Need a progressive pattern and a return of the good part")>
    Public Sub Digest(ByRef Pattern As Pattern)
        Dim Response As PatternInterval = Pattern
        Stats_Master.Add(CurPattern, Response, CurGuessQuality, Chrono)
    End Sub

End Class
