Public Class Progress_PerfectPitch_Polyphony
    Inherits Progress_BASE

    Public CurGuessQuality As Integer = -1 'Number of good note put back

    Public Sub New()
        PatternGenerator = New PatternGenerator(3, 6)
    End Sub

    Public Function GeneratePattern(ByVal Cnt As Byte) As Pattern
        CurPattern = PatternGenerator.Generate(Cnt)
        _DoneGuessing = False
        ChronoStart()
        Return CurPattern
    End Function

    Public Function Digest(ByRef ThisNote As Note) As Boolean
        ' The notes answered so far, kept across calls; CurPattern is the question.
        Static Answered As New Pattern()
        ChronoStop()
        Dim AlreadyGuessed As Boolean = Answered.ContainsMIDInote(ThisNote.MIDI)
        Dim PartOfQuestion As Boolean = CurPattern.ContainsMIDInote(ThisNote.MIDI)

        ' A repeated note is neither recorded nor counted again.
        If AlreadyGuessed Then Return PartOfQuestion

        Answered.AddNote(ThisNote)

        CurGuessQuality = 0
        ' Counts the question notes already found among the answers.
        For Each n As Note In CurPattern
            If Answered.ContainsMIDInote(n.MIDI) Then
                CurGuessQuality += 1 'NumberOfNoteGot
            End If
        Next

        ' Once every question note is found, one stat is stored as a right answer and the
        ' accumulator is emptied for the next question. Wrong notes stay in the stored answer.
        If CurGuessQuality = CurPattern.Count Then
            _DoneGuessing = True
            Stats_Master.Add(CurPattern, Answered, Stats_Master.ebmpGuessQuality.Guess_Result, Chrono)
            Answered = New Pattern() 'Reinitialize
        End If

        Return PartOfQuestion
    End Function
End Class
