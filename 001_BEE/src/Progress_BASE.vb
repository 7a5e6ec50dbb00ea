''' <summary>
''' What every exercise has: the current question, its note generator, whether it is answered and
''' how long the answer took.
''' </summary>
Public MustInherit Class Progress_BASE

    Public Interface IF_HasIntervalGenerator
        ReadOnly Property IntervalGenerator() As IntervalGenerator
    End Interface

    Public CurPattern As Pattern
    Public PatternGenerator As PatternGenerator

    ''' <summary>
    ''' True until a pattern is drawn, so the first GO draws one.
    ''' </summary>
    Protected _DoneGuessing As Boolean = True
    Public ReadOnly Property DoneGuessing() As Boolean
        Get
            Return _DoneGuessing
        End Get
    End Property

    Private _Chrono As New Stopwatch
    Public Sub ChronoStart()
        _Chrono.Restart()
    End Sub
    Public Sub ChronoStop()
        _Chrono.Stop()
    End Sub
    ''' <summary>
    ''' The answer time, running until ChronoStop.
    ''' </summary>
    Public ReadOnly Property Chrono() As TimeSpan
        Get
            Return _Chrono.Elapsed
        End Get
    End Property

    ''' <summary>
    ''' Called when the exercise's window closes: the question ends and the clock stops.
    ''' </summary>
    Public Sub QuitExercise()
        ChronoStop()
        _DoneGuessing = True
    End Sub
End Class
