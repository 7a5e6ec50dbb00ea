''' <summary>
''' One note: its octave and its degree in the octave (NoteID, 0 = DO to 11 = SI). MIDI is
''' Octave * 12 + NoteID, so octave 5 holds MIDI 60 to 71.
''' </summary>
Public Class Note
    Private Shared ReadOnly Names() As String = {"DO", "DO#", "RE", "RE#", "MI", "FA", "FA#", "SOL", "SOL#", "LA", "LA#", "SI"}

    Private _Octave As Byte
    Private _NoteID As Byte

    Public Sub New()
    End Sub

    Public Sub New(ByVal MIDI As Byte)
        _Octave = MIDI \ 12
        _NoteID = MIDI Mod 12
    End Sub

    Public Sub New(ByVal Octave As Byte, ByVal NoteID As Byte)
        _Octave = Octave
        _NoteID = NoteID
    End Sub

    Public ReadOnly Property MIDI() As Byte
        Get
            Return _Octave * 12 + _NoteID
        End Get
    End Property

    Public Property Octave() As Byte
        Get
            Return _Octave
        End Get
        Set(ByVal value As Byte)
            _Octave = value
        End Set
    End Property

    Public Property NoteID() As Byte
        Get
            Return _NoteID
        End Get
        Set(ByVal value As Byte)
            _NoteID = value
        End Set
    End Property

    ''' <summary>
    ''' The note's name without its octave, e.g. "SOL#".
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Names(_NoteID)
    End Function

    ''' <summary>
    ''' The NoteID of a name written by ToString, or -1 for any other text.
    ''' </summary>
    Public Function GetDegreeFromName(ByVal Name As String) As Integer
        Return Array.IndexOf(Names, Name)
    End Function
End Class
