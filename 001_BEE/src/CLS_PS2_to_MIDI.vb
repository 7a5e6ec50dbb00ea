''' <summary>
''' Maps keyboard scan codes to MIDI note numbers through a fixed table of eight pairs built in the
''' constructor. GetMidi scans that table in order.
''' </summary>
Public Class CLS_PS2_to_MIDI

    Private Ref As New Collection
    Public Structure eCrossRef
        Dim ScanCode As Integer
        Dim MidiCode As Integer
    End Structure

    Public Sub New()
        AddRef(81, 48)
        AddRef(50, 49)
        AddRef(87, 50)
        AddRef(51, 51)
        AddRef(69, 52)
        AddRef(52, 53)
        AddRef(82, 54)
        AddRef(53, 55)
    End Sub

    Private Overloads Sub AddRef(ByRef ScanCode As Integer, ByRef MidiCode As Integer)
        Dim RefItem As eCrossRef
        RefItem.ScanCode = ScanCode
        RefItem.MidiCode = MidiCode
        Ref.Add(RefItem)
    End Sub

    ''' <summary>
    ''' Returns the first matching entry's note. An unknown scan code falls through and yields 0,
    ''' the Integer default.
    ''' </summary>
    Public Function GetMidi(ByRef ScanCode As Integer) As Integer
        For Each CrossRef As eCrossRef In Ref
            If CrossRef.ScanCode = ScanCode Then
                Return CrossRef.MidiCode
            End If
        Next

    End Function
End Class
