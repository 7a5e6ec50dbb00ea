Public Class Interval
    Public Active As Boolean = True
    ''' <summary>
    ''' The interval's size in semitones.
    ''' </summary>
    Public IntervalInSemiTons As eIntervals

    Public Sub New(ByVal IntervalInSemiTons As eIntervals)
        Me.IntervalInSemiTons = IntervalInSemiTons
    End Sub

    ''' <summary>
    ''' The interval's name in the user's language.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Messages(EnumWDesc.GetDescs(GetType(eIntervals))(IntervalInSemiTons))
    End Function
End Class
''' <summary>
''' The 13 intervals of eIntervals, indexed by their size; all start active.
''' </summary>
Public Class IntervalGenerator
    Inherits ArrayList
    Default Public Shadows Property Item(ByVal Index As Integer) As Interval
        Get
            Return CType(MyBase.Item(Index), Interval)
        End Get
        Set(ByVal value As Interval)
            MyBase.Item(Index) = value
        End Set
    End Property
    Public Function CountActive() As Integer
        Dim Cnt As Integer
        For Each Interval As Interval In Me
            If Interval.Active Then Cnt += 1
        Next
        Return Cnt
    End Function
    Public Function GenerateInterval() As Interval
        Dim RND As New Random
        Dim ActiveInterval As New ArrayList
        For Each Interval As Interval In Me
            If Interval.Active Then
                ActiveInterval.Add(Interval)
            End If
        Next
        ' At least one interval must be active, as with the chords.
        Return CType(ActiveInterval(RND.Next(0, ActiveInterval.Count)), Interval)
    End Function
    Public Sub New()
        For Each Value As eIntervals In System.Enum.GetValues(GetType(eIntervals))
            MyBase.Add(New Interval(Value))
        Next
    End Sub
End Class
