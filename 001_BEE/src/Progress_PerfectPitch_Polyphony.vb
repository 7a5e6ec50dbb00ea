Public Class Progress_PerfectPitch_Polyphony
    Inherits Progress_BASE

    Public PatternGenerator As PatternGenerator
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
        ' This Static local hides the field and holds the notes answered so far across calls.
        ' Me.CurPattern is the question.
        Static CurPattern As New Pattern()
        ChronoStop()
        Dim Patt2Guess As New Pattern
        Dim NoteReGuess As Boolean = False
        Dim AlreadyGuessed As Boolean = CurPattern.ContainsMIDInote(ThisNote.MIDI)
        Dim PartOfQuestion As Boolean = Me.CurPattern.ContainsMIDInote(ThisNote.MIDI)

        ' A repeated note is neither recorded nor counted again.
        If AlreadyGuessed Then Return PartOfQuestion

        CurPattern.AddNote(ThisNote)
        NoteReGuess = PartOfQuestion

        'Now CurPattern is the pattern got so far and Patt2Guess will be the quality of progress
        CurGuessQuality = 0
        ' Counts the question notes already found among the answers.
        For Each n As Note In Me.CurPattern
            If CurPattern.ContainsMIDInote(n.MIDI) Then
                CurGuessQuality += 1 'NumberOfNoteGot
                Patt2Guess.AddNote(n)
            End If
        Next

        ' Once every question note is found, one stat is stored as a right answer and the
        ' accumulator is emptied for the next question. Wrong notes stay in the stored answer.
        If CurGuessQuality = Me.CurPattern.Count Then
            _DoneGuessing = True
            Stats_Master.Add(Me.CurPattern, CurPattern, Stats_Master.ebmpGuessQuality.Guess_Result, Chrono)
            CurPattern = New Pattern() 'Reinitialize
        End If

        Return NoteReGuess
    End Function
End Class
