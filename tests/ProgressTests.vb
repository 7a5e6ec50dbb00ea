''' <summary>
''' The grading in each exercise's Digest.
''' </summary>
Public Class ProgressTests

    <Fact>
    Public Sub MonophonyGradesNoteAndOctave()
        ' DoneGuessing is true before any pattern, and becomes false once one is generated.
        Dim P As New Progress_PerfectPitch_Monophony
        Assert.True(P.DoneGuessing)
        Dim Asked As Note = P.GeneratePattern()(0)
        Assert.False(P.DoneGuessing)
        ' Octave 6 is the top, so the other octave steps down there; NoteID 11 steps down so the
        ' wrong note stays in the same octave.
        Dim OtherOctave As Byte = If(Asked.Octave = 6, Asked.MIDI - 12, Asked.MIDI + 12)
        Dim OtherNote As Byte = If(Asked.NoteID = 11, Asked.MIDI - 1, Asked.MIDI + 1)

        P.FautesOctave = True
        P.Digest(New Pattern(New Byte() {OtherNote}))
        Assert.Equal(Progress_PerfectPitch_Monophony.ebmpGuess.Neant, P.CurGuessQuality)
        P.Digest(New Pattern(New Byte() {OtherOctave}))
        Assert.Equal(Progress_PerfectPitch_Monophony.ebmpGuess.Note, P.CurGuessQuality)
        Assert.False(P.DoneGuessing)
        P.Digest(New Pattern(New Byte() {Asked.MIDI}))
        ' The exact note gives 7, more than the Note value given to the right name in the wrong
        ' octave.
        Assert.Equal(7, CInt(P.CurGuessQuality))
        Assert.True(P.DoneGuessing)

        ' Without octave faults the right name in any octave is right.
        Asked = P.GeneratePattern()(0)
        P.FautesOctave = False
        P.Digest(New Pattern(New Byte() {CByte(If(Asked.Octave = 6, Asked.MIDI - 12, Asked.MIDI + 12))}))
        Assert.True(P.DoneGuessing)
        ' These are the two misses before the exact answer; the one with the right name in the
        ' wrong octave is the only confusion of a note with itself.
        Assert.Equal(2, Stats_Master.ListBadAnswers.Count)
        Assert.Single(P.ListByConfusion.Where(Function(C) C.Truth = C.ConfusedWith))
    End Sub

    <Fact>
    Public Sub DistinctionGradesPresence()
        Dim P As New Progress_PerfectPitch_Distinction
        For Round As Integer = 1 To 20
            Dim Target As Note = P.GeneratePattern(4, False, New Note(62))(0)
            Dim Present As Boolean = (P.CurGuessQuality And Progress_PerfectPitch_Distinction.ebmpGuess.NotePresente) <> 0
            ' Outside expert mode no other octave of the target is played.
            Assert.Equal(If(Present, 1, 0), P.PlayedPattern.Where(Function(N) N.NoteID = Target.NoteID).Count)
            Assert.Equal(If(Present, 5, 4), P.PlayedPattern.Count)
            ' Odd rounds answer truthfully, since Present Xor False is Present, and even rounds
            ' give the opposite.
            Dim Result As Progress_PerfectPitch_Distinction.ebmpGuess = P.Digest(Present Xor (Round Mod 2 = 0))
            Assert.Equal(Round Mod 2 = 1, (Result And Progress_PerfectPitch_Distinction.ebmpGuess.BonneRéponse) <> 0)
            Assert.True(P.DoneGuessing)
        Next
        ' In expert mode only the target itself is kept out of the filler, which here takes every
        ' other note of the four octaves.
        P.GeneratePattern(100, True, New Note(62))
        ' Four octaves hold 48 keys, so 100 filler notes take all 47 besides 62, plus 62 when it
        ' is drawn present; NoteID 2 occurs four times, leaving 3 without 62.
        Dim Added As Integer = If((P.CurGuessQuality And Progress_PerfectPitch_Distinction.ebmpGuess.NotePresente) <> 0, 1, 0)
        Assert.Equal(47 + Added, P.PlayedPattern.Count)
        Assert.Equal(Added, P.PlayedPattern.Where(Function(N) N.MIDI = 62).Count)
        Assert.Equal(3 + Added, P.PlayedPattern.Where(Function(N) N.NoteID = 2).Count)
    End Sub

    <Fact>
    Public Sub PolyphonyCountsNotesFound()
        Dim P As New Progress_PerfectPitch_Polyphony
        Dim Asked As Pattern = P.GeneratePattern(3)
        Dim Wrong As Byte = Enumerable.Range(36, 48).Select(Function(M) CByte(M)).First(Function(M) Not Asked.ContainsMIDInote(M))
        Assert.False(P.Digest(New Note(Wrong)))
        Assert.True(P.Digest(Asked(0)))
        ' A note found again still returns True, but it is counted once, so the quality stays 1.
        Assert.True(P.Digest(Asked(0)))
        Assert.Equal(1, P.CurGuessQuality)
        Assert.True(P.Digest(Asked(1)))
        Assert.False(P.DoneGuessing)
        Assert.True(P.Digest(Asked(2)))
        Assert.Equal(3, P.CurGuessQuality)
        Assert.True(P.DoneGuessing)

        ' An even number of notes found is a right answer too.
        Stats_Master.Clear()
        Asked = P.GeneratePattern(2)
        P.Digest(Asked(0))
        P.Digest(Asked(1))
        Assert.Equal(1, Stats_Master.CalcWinStripLen)
    End Sub

    <Fact>
    Public Sub TuningRecordsTheAnsweredBend()
        Stats_Master.Clear()
        Dim P As New Progress_PerfectPitch_Tuning
        ' The given MIDI number becomes the tonic, and Digest stores the answered bend in a
        ' pattern with that same tonic.
        Dim Asked As PatternTuning = P.GeneratePattern(64)
        Assert.Equal(64, Asked.Tonique.MIDI)
        Assert.InRange(Asked.Tuning, -1.0F, 1.0F)
        P.Digest(0.25)
        Assert.True(P.DoneGuessing)
        Dim Answer As PatternTuning = CType(Stats_Master.LastStat.PattGuessed, PatternTuning)
        Assert.Equal(0.25F, Answer.Tuning)
        Assert.Equal(64, Answer.Tonique.MIDI)
    End Sub

    <Fact>
    Public Sub TheoryIntervalGradesTheNoteName()
        Dim P As New Progress_Theory_Interval
        Dim Asked As PatternInterval = P.GeneratePattern()
        Assert.Equal(5, Asked.Tonique.Octave)
        ' The answer is a bare name index: tonic NoteID plus the interval's semitones, wrapped at
        ' 12 (tonic 9 plus a fifth gives 4), and the wrong answer wraps 11 round to 0.
        Dim Right As Byte = (Asked.Tonique.NoteID + Asked.Interval.IntervalInSemiTons) Mod 12
        P.Digest(New Pattern(New Byte() {CByte((Right + 1) Mod 12)}))
        Assert.Equal(Progress_Theory_Interval.ebmpGuessQuality.Bad, P.CurGuessQuality)
        Assert.False(P.DoneGuessing)
        P.Digest(New Pattern(New Byte() {Right}))
        Assert.Equal(Progress_Theory_Interval.ebmpGuessQuality.Good, P.CurGuessQuality)
        Assert.True(P.DoneGuessing)
    End Sub
End Class
