''' <summary>
''' The notes of one question or one answer.
''' </summary>
Public Class Pattern
    Inherits List(Of Note)

    Public Sub New()
    End Sub

    Public Sub New(ByVal ParamArray Notes() As Note)
        AddRange(Notes)
    End Sub

    Public Sub New(ByVal MIDIs() As Byte)
        For Each MIDI As Byte In MIDIs
            Add(New Note(MIDI))
        Next
    End Sub

    Public Sub AddNote(ByVal Note As Note)
        Add(Note)
    End Sub

    Public Sub AddPattern(ByVal Pattern As Pattern)
        AddRange(Pattern)
    End Sub

    Public Function ContainsMIDInote(ByVal MIDI As Byte) As Boolean
        Return Exists(Function(N) N.MIDI = MIDI)
    End Function
End Class

''' <summary>
''' A tonic, then the tonic plus the interval.
''' </summary>
Public Class PatternInterval
    Inherits Pattern

    Public Tonique As Note
    Public Interval As Interval

    Public Sub New(ByVal Tonique As Note, ByVal Interval As Interval)
        MyBase.New(Tonique, New Note(CByte(Tonique.MIDI + Interval.IntervalInSemiTons)))
        Me.Tonique = Tonique
        Me.Interval = Interval
    End Sub
End Class

''' <summary>
''' One note played with a pitch bend, Tuning, from -1 to 1 as CLS_MIDI_Master.BendIt takes it.
''' </summary>
Public Class PatternTuning
    Inherits Pattern

    Public Tonique As Note
    Public Tuning As Single

    Public Sub New(ByVal Tonique As Note, ByVal Tuning As Single)
        MyBase.New(Tonique)
        Me.Tonique = Tonique
        Me.Tuning = Tuning
    End Sub
End Class

''' <summary>
''' The tonic plus each of the chord's offsets (Ecarts), the first of which is 0.
''' </summary>
Public Class PatternChord
    Inherits Pattern

    Public Tonique As Note
    Public Chord As Chord

    Public Sub New(ByVal Tonique As Note, ByVal Chord As Chord)
        MyBase.New()
        Me.Tonique = Tonique
        Me.Chord = Chord
        For Each Ecart As Integer In Chord.Ecarts
            Add(New Note(CByte(Tonique.MIDI + Ecart)))
        Next
    End Sub
End Class
