''' <summary>
''' Runs a yes/no listening round: one target note is chosen, a random set of other notes is built,
''' and the target is put into that set in about half the rounds. GeneratePattern must come before
''' Digest, because it resets CurGuessQuality, fills CurPattern and PlayedPattern and starts the
''' timer. Digest stops the timer, adds the right-answer bit when the user's answer matches whether
''' the note was put in, and stores one stat.
''' </summary>
Public Class Progress_PerfectPitch_Distinction
    Inherits Progress_BASE
    Enum ebmpGuess
        Neant = 0
        BonneRéponse = 1
        NotePresente = 2

    End Enum
    Public PlayedPattern As Pattern
    Public CurGuessQuality As ebmpGuess = ebmpGuess.Neant

    Public Sub New()
        PatternGenerator = New PatternGenerator(3, 6)
    End Sub

    Public Function GeneratePattern(ByVal Cnt As Byte, ByVal ExpertMode As Boolean, Optional ByVal NoteToGuess As Note = Nothing) As Pattern
        Dim rnd As New Random()

        CurGuessQuality = ebmpGuess.Neant
        ' rnd.Next(0, 2) returns 0 or 1, so the NotePresente bit is set in about half of the
        ' rounds.
        If rnd.Next(0, 2) = 1 Then CurGuessQuality = CurGuessQuality Or ebmpGuess.NotePresente 'Put the note in or not
        If NoteToGuess Is Nothing Then
            CurPattern = PatternGenerator.Generate(1)
        Else
            CurPattern = New Pattern(NoteToGuess)
        End If

        Dim Excluded As New Pattern

        If ExpertMode = True Then
            Excluded.AddPattern(CurPattern)
        Else
            PatternGenerator.ActivateNote(CurPattern(0).NoteID, False)
        End If

        PlayedPattern = PatternGenerator.Generate(Cnt, Excluded)

        If CurGuessQuality And ebmpGuess.NotePresente Then PlayedPattern.AddPattern(CurPattern)

        If ExpertMode = False Then PatternGenerator.ActivateNote(CurPattern(0).NoteID, True)

        _DoneGuessing = False
        ChronoStart()
        Return CurPattern
    End Function

    Public Function Digest(ByRef YesNo As Boolean) As ebmpGuess
        ChronoStop()
        ' Xor gives False when the flag and the answer agree, so present with Yes, or absent with
        ' No, counts as right.
        If (((CurGuessQuality And ebmpGuess.NotePresente) = ebmpGuess.NotePresente) Xor YesNo) = False Then
            CurGuessQuality = CurGuessQuality Or ebmpGuess.BonneRéponse
        End If

        Stats_Master.Add(CurPattern, PlayedPattern, CurGuessQuality, Chrono)
        _DoneGuessing = True

        Return CurGuessQuality
    End Function
End Class
