''' <summary>
''' Asks for a single note. Digest grades the note the user gives against it and stores every
''' attempt. Only a right answer marks the round done and stops the timer, so one GeneratePattern
''' can be followed by several Digest calls. ListByConfusion turns the stored wrong answers into
''' sorted pairs of asked and given notes.
''' </summary>
Public Class Progress_PerfectPitch_Monophony
    Inherits Progress_BASE

    Public Enum ebmpGuess
        Neant = 0
        BonneRéponse = 1
        Note = 2 'Or'ed
        Octave = 4 'Or'ed
    End Enum

    Public CurGuessQuality As ebmpGuess = ebmpGuess.Neant
    Public Sub New()
        PatternGenerator = New PatternGenerator(3, 6)
        Stats_Master.Clear()
    End Sub
    Public FautesOctave As Boolean = False
    Public IntegrationDieses As Boolean = False

    Public Function GeneratePattern() As Pattern
        CurGuessQuality = ebmpGuess.Neant
        CurPattern = PatternGenerator.Generate(1)
        ChronoStart()
        _DoneGuessing = False

        Return CurPattern
    End Function

    Public Sub Digest(ByRef Pattern As Pattern)
        ' A right answer sets BonneRéponse, Note and Octave together. When FautesOctave is False,
        ' the right note name in any octave counts as fully correct.
        If Pattern(0).MIDI = CurPattern(0).MIDI Or (Pattern(0).NoteID = CurPattern(0).NoteID And FautesOctave = False) Then
            CurGuessQuality = ebmpGuess.BonneRéponse Or ebmpGuess.Note Or ebmpGuess.Octave
        ElseIf Pattern(0).NoteID = CurPattern(0).NoteID Then
            CurGuessQuality = ebmpGuess.Note
        Else
            CurGuessQuality = ebmpGuess.Neant
        End If

        Stats_Master.Add(CurPattern, Pattern, CurGuessQuality, Chrono)
        ' A wrong answer leaves the round open and the timer running, so the user can try again.
        _DoneGuessing = (CurGuessQuality And ebmpGuess.BonneRéponse) = ebmpGuess.BonneRéponse
        If _DoneGuessing Then ChronoStop()

    End Sub

    Public ReadOnly Property ListByConfusion() As List(Of Confusion)
        Get
            Dim Aggregator As New ConfusionAggregator()
            Dim Confusions As New List(Of Confusion)
            ' This takes every stat in the shared list whose bit 1 is clear, whichever exercise
            ' stored it.
            Dim List As List(Of Stats_Master.tStat) = Stats_Master.ListBadAnswers()
            For Each st As Stats_Master.tStat In List
                ' Each confusion is keyed by the text of the first note of the question and of the
                ' answer.
                Aggregator.Add(st.Patt2Guess(0).ToString(), st.PattGuessed(0).ToString())
            Next
            Return Aggregator.GetSortedConfusions()
        End Get
    End Property


End Class
