''' <summary>
''' Holds chords as lists of semitone offsets from the root, and picks one at random from those
''' switched on. A Chord is built from raw offsets or from a degree string such as "1,b3,5", which
''' the second constructor turns into semitones. ChordGenerator is an ArrayList loaded with ten
''' chords when it is created. Callers look chords up by name, ignoring case, and enable them
''' through ChordEnable before calling GenerateChord, since every chord starts inactive.
''' </summary>
Public Class Chord
    Public Nom As String
    Public Ecarts As New ArrayList
    Public Inversion As Byte
    Public Active As Boolean = False
    Public Sub New(ByVal Name As String, ByVal ParamArray EcartArr() As Byte)
        Nom = Name
        Ecarts.AddRange(EcartArr)
    End Sub
    Public Sub New(ByVal Name As String, ByVal StringEcarts As String)
        Nom = Name
        For Each Sp As String In StringEcarts.Split(","c)
            ' Each token is a degree from 1 to 7 with an optional modifier character before it;
            ' empty tokens, such as those from a trailing comma, are skipped.
            If Not String.IsNullOrEmpty(Sp) Then
                Dim Value As Integer
                Dim RightValue As Integer
                Dim ModificateurString As String
                If Sp.Length = 1 Then
                    Value = CInt(Val(Sp))
                    ModificateurString = ""
                Else
                    ' With two or more characters, the first is the modifier and only the second
                    ' is read as the degree.
                    Value = CInt(Val(Sp.Substring(1, 1)))
                    ModificateurString = Sp.Substring(0, 1)
                End If
                ' Degrees map to major-scale semitones; a degree outside 1 to 7 leaves RightValue
                ' at 0.
                Select Case Value
                    Case 1
                        RightValue = 0
                    Case 2
                        RightValue = 2
                    Case 3
                        RightValue = 4
                    Case 4
                        RightValue = 5
                    Case 5
                        RightValue = 7
                    Case 6
                        RightValue = 9
                    Case 7
                        RightValue = 11
                End Select
                ' A flat lowers the offset by one and a sharp raises it by one: "b3" gives 4 - 1 =
                ' 3, and "#5" gives 7 + 1 = 8.
                If ModificateurString.ToLower = "b" Then
                    RightValue -= 1
                End If
                If ModificateurString = "#" Then
                    RightValue += 1
                End If
                Ecarts.Add(RightValue)
            End If

        Next
    End Sub
    ''' <summary>
    ''' The chord's span in semitones: its largest offset.
    ''' </summary>
    Public ReadOnly Property Width() As Byte
        Get
            ' Offsets are boxed Byte or Integer depending on the constructor, so each is converted
            ' to Integer first; "1,3,5,7" gives 11.
            Return CByte(Ecarts.Cast(Of Object).Max(Function(Ecart) CInt(Ecart)))
        End Get
    End Property
End Class
Public Class ChordGenerator
    Inherits ArrayList
    Public Shadows Property Item(ByVal Index As Integer) As Chord
        Get
            Return CType(MyBase.Item(Index), Chord)
        End Get
        Set(ByVal value As Chord)
            MyBase.Item(Index) = value
        End Set
    End Property
    Public Shadows ReadOnly Property Item(ByVal ChordName As String) As Chord

        Get
            For X As Integer = 0 To MyBase.Count - 1
                ' Case is ignored, so "M7" finds "m7"; the first match wins.
                If MyBase.Item(X).Nom.ToLower = ChordName.ToLower Then
                    Return CType(MyBase.Item(X), Chord)
                End If
            Next
            Return Nothing
        End Get
    End Property
    Public Function GetIndex(ByVal ChordName As String) As Integer

        For X As Integer = 0 To MyBase.Count - 1
            If MyBase.Item(X).Nom.ToLower = ChordName.ToLower Then
                Return X
            End If
        Next
        Return -1
    End Function
    Public Property ChordEnable(ByVal ChordName As String) As Boolean
        Get
            Dim Index As Integer = GetIndex(ChordName)
            If Index <> -1 Then
                Dim Item As Chord = CType(MyBase.Item(Index), Chord)
                Return Item.Active
            End If
            ' An unknown name reads as False, because Nothing converts to the Boolean default.
            Return Nothing
        End Get
        Set(ByVal value As Boolean)
            ' Setting an unknown name does nothing.
            Dim Index As Integer = GetIndex(ChordName)
            If Index <> -1 Then
                Dim Item As Chord = CType(MyBase.Item(Index), Chord)
                Item.Active = value
            End If
        End Set
    End Property
    Public Function GenerateChord() As Chord
        Dim RND As New Random
        Dim ActiveChord As New ArrayList
        For Each Chord As Chord In Me
            If Chord.Active Then
                ActiveChord.Add(Chord)
            End If
        Next
        ' At least one chord must be active: with none, Next(0, 0) returns 0 and indexing the
        ' empty list throws.
        Return CType(ActiveChord(RND.Next(0, ActiveChord.Count)), Chord)
    End Function
    Public Sub New()

        InitChords()

    End Sub
    Private Sub InitChords()
        MyBase.Add(New Chord("MAJ", "1,3,5"))
        MyBase.Add(New Chord("MIN", "1,b3,5"))
        MyBase.Add(New Chord("AUG", "1,3,#5"))
        MyBase.Add(New Chord("DIM", "1,b3,b5"))
        MyBase.Add(New Chord("SUS2", "1,2,5"))
        MyBase.Add(New Chord("SUS4", "1,4,5"))
        MyBase.Add(New Chord("MAJ7", "1,3,5,7"))
        MyBase.Add(New Chord("7", "1,3,5,b7"))
        MyBase.Add(New Chord("m7", "1,b3,5,b7"))
        MyBase.Add(New Chord("m(Maj7)", "1,b3,5,7"))
    End Sub
End Class
