''' <summary>
''' Draws random notes among the active notes (NoteID 0 to 11) of the active octaves, from
''' MinOctave to MaxOctave; everything starts active.
''' </summary>
Public Class PatternGenerator
    Private _MinOctave As Byte
    Private _Octaves() As Boolean
    Private _Notes(11) As Boolean

    Public Sub New(ByVal MinOctave As Byte, ByVal MaxOctave As Byte)
        _MinOctave = MinOctave
        ReDim _Octaves(MaxOctave - MinOctave)
        For Idx As Integer = 0 To _Octaves.Length - 1
            _Octaves(Idx) = True
        Next
        For NoteID As Integer = 0 To 11
            _Notes(NoteID) = True
        Next
    End Sub

    Public Sub ActivateNote(ByVal NoteID As Byte, ByVal Active As Boolean)
        _Notes(NoteID) = Active
    End Sub

    Public Sub ActivateOctave(ByVal Octave As Byte, ByVal Active As Boolean)
        _Octaves(Octave - _MinOctave) = Active
    End Sub

    Public Sub ActivateOctaves(ByVal Active As Boolean, ByVal ParamArray Octaves() As Byte)
        For Each Octave As Byte In Octaves
            ActivateOctave(Octave, Active)
        Next
    End Sub

    Public Function IsActivatedMIDInote(ByVal MIDI As Byte) As Boolean
        Dim N As New Note(MIDI)
        Dim OctaveIdx As Integer = N.Octave - _MinOctave
        If OctaveIdx < 0 OrElse OctaveIdx >= _Octaves.Length Then Return False
        Return _Octaves(OctaveIdx) And _Notes(N.NoteID)
    End Function

    ''' <summary>
    ''' The number of active NoteIDs, whatever the octaves.
    ''' </summary>
    Public Function CountActiveNotes() As Integer
        Return _Notes.Count(Function(A) A)
    End Function

    Public Function Generate(ByVal Count As Integer) As Pattern
        Return Generate(Count, New Pattern)
    End Function

    ''' <summary>
    ''' Count different random active notes, none of Excluded's; all of them where fewer remain.
    ''' </summary>
    Public Function Generate(ByVal Count As Integer, ByVal Excluded As Pattern) As Pattern
        Dim Candidates As New List(Of Note)
        For OctaveIdx As Integer = 0 To _Octaves.Length - 1
            For NoteID As Byte = 0 To 11
                Dim N As New Note(CByte(_MinOctave + OctaveIdx), NoteID)
                If IsActivatedMIDInote(N.MIDI) And Not Excluded.ContainsMIDInote(N.MIDI) Then Candidates.Add(N)
            Next
        Next

        Dim RND As New Random
        Dim Result As New Pattern
        While Result.Count < Count And Candidates.Count > 0
            Dim Idx As Integer = RND.Next(0, Candidates.Count)
            Result.AddNote(Candidates(Idx))
            Candidates.RemoveAt(Idx)
        End While
        Return Result
    End Function

    ''' <summary>
    ''' A random active interval on a random active tonic.
    ''' </summary>
    Public Function Generate(ByVal IntervalGenerator As IntervalGenerator) As PatternInterval
        Return New PatternInterval(Generate(1)(0), IntervalGenerator.GenerateInterval())
    End Function
End Class
