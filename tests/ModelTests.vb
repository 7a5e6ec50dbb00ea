' Windows, the shared MIDI master and Stats_Master are process-wide: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The music model and the rules the exercises rest on.
''' </summary>
Public Class ModelTests

    <Fact>
    Public Sub NotesNumberAndNameThemselves()
        ' MIDI 61 splits into octave 61 \ 12 = 5 and NoteID 61 Mod 12 = 1; New Note(5, 1) reverses
        ' this as 5 * 12 + 1.
        Dim N As New Note(61)
        Assert.Equal(5, N.Octave)
        Assert.Equal(1, N.NoteID)
        Assert.Equal("DO#", N.ToString)
        Assert.Equal(61, New Note(5, 1).MIDI)
        ' Changing Octave keeps the NoteID, so 3 * 12 + 1 = 37.
        N.Octave = 3
        Assert.Equal(37, N.MIDI)
        ' The name of MIDI 44 maps back to degree 44 Mod 12 = 8, and an unknown name gives -1.
        Assert.Equal(8, N.GetDegreeFromName(New Note(44).ToString))
        Assert.Equal(-1, N.GetDegreeFromName("H"))
    End Sub

    <Fact>
    Public Sub GeneratorDrawsDifferentActiveNotesOnly()
        ' Octaves 3 to 6 span 3 * 12 = 36 up to 6 * 12 + 11 = 83, so 84 is the first key outside.
        Dim PG As New PatternGenerator(3, 6)
        Assert.True(PG.IsActivatedMIDInote(36))
        Assert.True(PG.IsActivatedMIDInote(83))
        Assert.False(PG.IsActivatedMIDInote(84))

        ' This leaves octaves 4 and 5 and the names DO, DO# and RE, and CountActiveNotes counts
        ' names rather than keys.
        PG.ActivateOctaves(False, 3, 6)
        For NoteID As Byte = 3 To 11
            PG.ActivateNote(NoteID, False)
        Next
        Assert.Equal(3, PG.CountActiveNotes)
        Assert.False(PG.IsActivatedMIDInote(36))
        Assert.True(PG.IsActivatedMIDInote(48))

        ' Three notes in octaves 4 and 5: six in all, one of them excluded.
        Dim Patt As Pattern = PG.Generate(10, New Pattern(New Byte() {61}))
        Assert.Equal(5, Patt.Count)
        Assert.Equal(5, Patt.Select(Function(N) N.MIDI).Distinct.Count)
        Assert.All(Patt, Sub(N) Assert.True(PG.IsActivatedMIDInote(N.MIDI) And N.MIDI <> 61))
        Assert.Equal(2, PG.Generate(2).Count)
    End Sub

    <Fact>
    Public Sub IntervalPatternsUseActiveIntervals()
        Dim IG As New IntervalGenerator
        Assert.Equal(13, IG.Count)
        Assert.Equal(13, IG.CountActive)
        For Idx As Integer = 0 To 12
            ' Index and enum value coincide, since Idx is compared with eIntervals.Quinte to keep
            ' only the fifth.
            IG(Idx).Active = (Idx = eIntervals.Quinte)
        Next
        Assert.Equal(1, IG.CountActive)

        Dim Patt As PatternInterval = New PatternGenerator(4, 4).Generate(IG)
        Assert.Equal(eIntervals.Quinte, Patt.Interval.IntervalInSemiTons)
        ' Item 0 is the same object as Tonique, not a copy.
        Assert.Same(Patt.Tonique, Patt(0))
        Assert.Equal(Patt.Tonique.MIDI + 7, Patt(1).MIDI)
        ' The interval's name goes through Messages, so it follows the current language.
        Assert.Equal(Messages("[FR]Quinte[EN]Perfect fifth"), Patt.Interval.ToString)
    End Sub

    ''' <summary>
    ''' The members are declared out of value order, so GetDescs must key by value, not by position.
    ''' </summary>
    Private Enum Declared
        <EnumWDesc("two")> Two = 2
        <EnumWDesc("one")> One = 1
    End Enum

    <Fact>
    Public Sub EnumDescriptionsGoWithTheirValues()
        Dim Descs As Dictionary(Of Object, Object) = EnumWDesc.GetDescs(GetType(Declared))
        Assert.Equal("one", Descs(Declared.One))
        Assert.Equal("two", Descs(Declared.Two))
    End Sub

    <Fact>
    Public Sub MessagesPickTheLanguage()
        ' Each tag's text runs up to the next tag, trailing space included; text with no tag comes
        ' back whole.
        Const Text As String = "[FR]Bonjour [EN]Hello "
        Assert.Equal("Bonjour ", Messages(Text, "FR"))
        Assert.Equal("Hello ", Messages(Text, "EN"))
        Assert.Equal("OOPS", Messages("OOPS", "EN"))
    End Sub

    <Fact>
    Public Sub ChordsParseDegreesAndPatternsFollowThem()
        ' "1" gives 0, "b3" gives 3, "#5" gives 8 and "7" gives 11, and the trailing comma adds
        ' nothing.
        Dim C As New Chord("x", "1,b3,#5,7,")
        Assert.Equal(New Object() {0, 3, 8, 11}, C.Ecarts.ToArray)
        Dim Patt As New PatternChord(New Note(60), C)
        Assert.Equal(New Byte() {60, 63, 68, 71}, Patt.Select(Function(N) N.MIDI).ToArray)
        Assert.Equal(New Object() {0, 4, 7}, New ChordGenerator().Item("maj").Ecarts.ToArray)
    End Sub

    <Fact>
    Public Sub StatsCountStreaksAveragesAndLists()
        ' Stats_Master is shared, so it is cleared first.
        Stats_Master.Clear()
        ' The qualities 1, 0, 1, 3 give three good answers and one bad, with the streak of two
        ' being the last two; the times 1 to 4 s average 10 / 4 = 2.5 s.
        Dim Qualities() As Byte = {1, 0, 1, 3}
        For Idx As Integer = 0 To 3
            Stats_Master.Add(New Pattern(New Byte() {CByte(60 + Idx Mod 2)}), New Pattern, Qualities(Idx), TimeSpan.FromSeconds(Idx + 1))
        Next
        Assert.Equal(4, Stats_Master.CalcTotalGuesses)
        Assert.Equal(2, Stats_Master.CalcWinStripLen)
        Assert.Equal(TimeSpan.FromSeconds(2.5), Stats_Master.CalcAvgAnsTime)
        ' DO was asked first and third (1 s and 3 s), DO# second and fourth.
        Assert.Equal(TimeSpan.FromSeconds(2), Stats_Master.CalcAvgAnsTimeByNote(0))
        Assert.Equal(TimeSpan.FromSeconds(3), Stats_Master.CalcAvgAnsTimeByNote(1))
        Assert.Equal(3, Stats_Master.ListGoodAnswers.Count)
        Assert.Equal(1, Stats_Master.ListBadAnswers.Count)
        Assert.Equal(3, Stats_Master.LastStat.bmpGuessQuality)
    End Sub

    <Fact>
    Public Sub ConfusionsSortByCountThenTruth()
        ' RE confused with MI twice comes first; LA and SI, each seen once, then sort by truth
        ' alphabetically.
        Dim Agg As New ConfusionAggregator
        Agg.Add("SI", "DO")
        Agg.Add("RE", "MI")
        Agg.Add("LA", "SOL")
        Agg.Add("RE", "MI")
        Dim Sorted As List(Of Confusion) = Agg.GetSortedConfusions
        Assert.Equal({"RE", "LA", "SI"}, Sorted.Select(Function(C) C.Truth))
        Assert.Equal(2, Sorted(0).Count)
        Assert.Equal("MI", Sorted(0).ConfusedWith)
    End Sub
End Class
