''' <summary>
''' Lays out a row of CTL_Octave child controls side by side and re-raises their key events as MIDI
''' note numbers. OctaveCount is clamped to 1 to 10 and rebuilds the row. Each change then resizes
''' the control so its size matches the octaves exactly. In the other direction, a MIDI number
''' passes through CheckValidMIDI. Note2tNote then splits it into a note and an octave, and
''' Calc_OctaveID turns that octave into an index, offset by BaseOctave. Color, Enable and
''' ResetColor use this path to reach the right child.
''' </summary>
Public Class CTL_Piano
    Private Structure tNote
        Dim Note As Byte
        Dim Octave As Byte
    End Structure
    Public Event NoteUp(ByVal NoteID As Byte)
    Public Event NoteDown(ByVal NoteID As Byte)

    Dim _BaseOctave As Byte
    Dim CTLArr() As CTL_Octave

    Sub New()
        ' Setting OctaveCount here, before InitializeComponent, creates the octave children, so
        ' CTLArr is never empty afterwards.
        Me.OctaveCount = 4

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        Me.ResizeRedraw = True

    End Sub

    Dim _OctaveCount As Byte = 1
    Property OctaveCount() As Byte
        Get
            Return _OctaveCount
        End Get
        Set(ByVal Value As Byte)
            If Value < 1 Then Value = 1
            If Value > 10 Then Value = 10
            Dim i As Integer
            'Si nombre d'octaves < à l'existant
            If _OctaveCount > Value Then
                Dim Surplus As Byte = _OctaveCount - Value
                ' Removes the last Surplus children, for example going from 6 to 4 removes indices
                ' 5 and 4. ReDim Preserve below then drops those slots.
                For i = CTLArr.Length - 1 To (CTLArr.Length - Surplus) Step -1
                    RemoveHandler CTLArr(i).NoteUp, AddressOf Note_Up
                    RemoveHandler CTLArr(i).NoteDown, AddressOf Note_Down
                    Me.Controls.Remove(CTLArr(i))
                Next
            End If
            _OctaveCount = Value
            ReDim Preserve CTLArr(_OctaveCount - 1)
            For i = 0 To _OctaveCount - 1
                If CTLArr(i) Is Nothing Then
                    CTLArr(i) = New CTL_Octave
                    AddHandler CTLArr(i).NoteDown, AddressOf Note_Down
                    AddHandler CTLArr(i).NoteUp, AddressOf Note_Up
                    Me.Controls.Add(CTLArr(i))
                End If
                ' Places each octave at its own width times its index, so with 100 pixel octaves
                ' index 2 sits at Left 200.
                CTLArr(i).Left = CTLArr(i).Width * i
            Next

            ' The resize handler reads CTLArr(0), which exists because the count is at least 1.
            CTL_Piano_Resize(Nothing, Nothing)
        End Set
    End Property
    ''' <summary>
    ''' Forces the control to exactly one octave high and OctaveCount octaves wide, overriding any
    ''' size set from outside.
    ''' </summary>
    Private Sub CTL_Piano_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dim Octave As CTL_Octave = CTLArr(0)
        Me.Height = Octave.Height
        Me.Width = Octave.Width * _OctaveCount

    End Sub

    Property BaseOctave() As Byte
        Get
            Return _BaseOctave
        End Get
        Set(ByVal Value As Byte)
            ' Only shifts the MIDI mapping; the layout and children are left unchanged.
            _BaseOctave = Value
        End Set
    End Property

#Region " Color "
    Property Color(ByVal MIDInote As Byte) As System.Drawing.Color
        Get
            CheckValidMIDI(MIDInote)
            Dim tmpNote As tNote = Note2tNote(MIDInote)
            Return CTLArr(Calc_OctaveID(tmpNote)).Color(tmpNote.Note)
        End Get
        Set(ByVal Value As System.Drawing.Color)
            CheckValidMIDI(MIDInote)
            Dim tmpNote As tNote = Note2tNote(MIDInote)
            CTLArr(Calc_OctaveID(tmpNote)).Color(tmpNote.Note) = Value
        End Set
    End Property

    ''' <summary>
    ''' Enables or disables the key of a MIDI note; Enable also resets its colour.
    ''' </summary>
    Property Enable(ByVal MIDInote As Byte) As Boolean
        Get
            CheckValidMIDI(MIDInote)
            Dim tmpNote As tNote = Note2tNote(MIDInote)
            Return CTLArr(Calc_OctaveID(tmpNote)).Enable(tmpNote.Note)
        End Get
        Set(ByVal Value As Boolean)
            CheckValidMIDI(MIDInote)
            Dim tmpNote As tNote = Note2tNote(MIDInote)
            CTLArr(Calc_OctaveID(tmpNote)).Enable(tmpNote.Note) = Value
        End Set
    End Property

    Sub ResetColors()
        Dim i As Integer
        For i = 0 To CTLArr.Length - 1
            CTLArr(i).ResetColors()
        Next
    End Sub

    Sub ResetColor(ByVal MIDINote As Byte)
        CheckValidMIDI(MIDINote)
        Dim tmpNote As tNote = Note2tNote(MIDINote)
        CTLArr(Calc_OctaveID(tmpNote)).ResetColor(tmpNote.Note)
    End Sub
#End Region

    Private Function Note2tNote(ByVal MIDINote As Byte) As tNote
        With Note2tNote
            ' For example, MIDI 61 gives note 1, and Fix(61 / 12) - 1 gives octave 4.
            .Note = MIDINote Mod 12
            .Octave = Fix(MIDINote / 12) - 1
        End With
    End Function

    Private Function Calc_OctaveID(ByRef tNote As tNote) As Byte
        Try
            ' With BaseOctave 3, octave 4 maps to index 1. An octave below BaseOctave makes the
            ' Byte subtraction overflow, which is rethrown with the message below.
            Calc_OctaveID = tNote.Octave - _BaseOctave
        Catch ex As Exception
            Throw New Exception("L'octave MIDI#" & tNote.Octave.ToString & " n'existe pas sur ce piano", ex)

        End Try
    End Function

    Private Sub Note_Up(ByRef sender As CTL_Octave, ByVal Note As Byte)
        Dim i As Integer
        For i = 0 To CTLArr.Length - 1
            ' Inverse of Note2tNote plus Calc_OctaveID: index 1, BaseOctave 3 and note 1 give (1 +
            ' 3 + 1) * 12 + 1 = 61. The sender is matched by reference.
            If sender Is CTLArr(i) Then RaiseEvent NoteUp(((i + _BaseOctave + 1) * 12) + Note)
        Next
    End Sub
    Private Sub Note_Down(ByRef sender As CTL_Octave, ByVal Note As Byte)
        Dim i As Integer
        For i = 0 To CTLArr.Length - 1
            If sender Is CTLArr(i) Then RaiseEvent NoteDown(((i + _BaseOctave + 1) * 12) + Note)
        Next
    End Sub

    ReadOnly Property NoteCount() As Byte
        Get
            ' At most 10 octaves, so the result is at most 120 and fits a Byte.
            Return CTLArr.Length * 12
        End Get
    End Property

    Public Sub ShowFreq(ByVal StartOctave As Byte)
        Dim i As Integer
        For i = 0 To CTLArr.Length - 1
            ' The label octave depends only on StartOctave and the index, not on BaseOctave.
            CTLArr(i).ShowFreq(i + StartOctave)
        Next
    End Sub
    Private Sub CheckValidMIDI(ByVal MIDI As Byte)
        ' With BaseOctave 3 and four octaves, the valid range is 48 to 95.
        Dim min As Byte = (_BaseOctave + 1) * 12
        Dim max As Byte = min + (_OctaveCount * 12) - 1
        If Not (MIDI >= min And MIDI <= max) Then Throw New Exception("MIDI value out of range")
    End Sub


End Class
