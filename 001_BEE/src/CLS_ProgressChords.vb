''' <summary>
''' Holds the settings of a chord or interval exercise: a mode and a pattern type, each raising a
''' change event when set, plus per-item enable flags that read and write the ChordGenerator and
''' IntervalGenerator it owns. Two default properties, one keyed by name and one by index, both
''' reach the chord generator.
''' </summary>
<Obsolete("Replace with Progress_PerfectChord")> _
Public Class CLS_ProgressChords

    Private Chords As New ChordGenerator
    Private Intervals As New IntervalGenerator
    Private _Reponse As String


    Public PolyCnt As Byte
    Public Enum eModes
        Exercice
        Ecoute
    End Enum
    Public Event ModeChanged(ByVal NewMode As eModes)
    Private _Mode As eModes = eModes.Exercice
    Public Property Mode() As eModes
        Get
            Return _Mode
        End Get
        Set(ByVal value As eModes)
            ' Raises ModeChanged on every assignment, even when the value is unchanged.
            _Mode = value
            RaiseEvent ModeChanged(_Mode)
        End Set
    End Property

    Public Enum ePatternType
        Ecart
        Accord
        Polyphonie
    End Enum
    Public Event PatternTypeChanged(ByVal NewType As ePatternType)
    Private _PatternType As ePatternType = ePatternType.Accord
    Public Property ChordType() As ePatternType
        Get
            Return _PatternType
        End Get
        Set(ByVal value As ePatternType)
            _PatternType = value
            RaiseEvent PatternTypeChanged(value)
        End Set
    End Property

    ''' <summary>
    ''' The name overload goes through the generator's own ChordEnable. The index overload below
    ''' sets Active on the indexed chord instead.
    ''' </summary>
    Default Public Property ChordEnable(ByVal ChordName As String) As Boolean
        Get
            Return Chords.ChordEnable(ChordName)
        End Get
        Set(ByVal value As Boolean)
            Chords.ChordEnable(ChordName) = value
        End Set
    End Property

    Default Public Property ChordEnable(ByVal Id As Integer) As Boolean
        Get
            Return Chords(Id).Active
        End Get
        Set(ByVal value As Boolean)
            Chords(Id).Active = value
        End Set
    End Property

    ''' <summary>
    ''' Hands out the owned generator itself, so changes made through it alter this object's chord
    ''' flags.
    ''' </summary>
    Public ReadOnly Property GetChords() As ChordGenerator
        Get
            Return Chords
        End Get
    End Property

    Public Property IntervalEnable(ByVal Id As Integer) As Boolean
        Get
            Return Intervals(Id).Active
        End Get
        Set(ByVal value As Boolean)
            Intervals(Id).Active = value
        End Set
    End Property

    Public ReadOnly Property GetIntervals() As IntervalGenerator
        Get
            Return Intervals
        End Get
    End Property

    Public ReadOnly Property Reponse() As String
        Get
            Return _Reponse
        End Get
    End Property


End Class
