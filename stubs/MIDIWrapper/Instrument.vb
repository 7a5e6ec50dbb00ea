''' STAND-IN for the outside MIDI device library (namespace MIDIWrapper), which drives real MIDI
''' devices that these machines lack. It holds only the members BEE calls. The output device
''' writes each message it is sent as a line on standard output; the input device reads lines of
''' three numbers "status data1 data2" from standard input and raises Receive with them, as a MIDI
''' keyboard would.

Public Enum GMInstruments
    AcousticGrandPiano = 0
End Enum

Public Enum MIDIStatusMessages
    PitchWheelChange = &HE0
End Enum

Public Class Instrument

    ''' <summary>
    ''' The 128 instruments of the General MIDI sound set, by patch number.
    ''' </summary>
    Public Shared ReadOnly GMInstrumentNames() As String = {
        "Acoustic Grand Piano", "Bright Acoustic Piano", "Electric Grand Piano", "Honky-tonk Piano",
        "Electric Piano 1", "Electric Piano 2", "Harpsichord", "Clavinet",
        "Celesta", "Glockenspiel", "Music Box", "Vibraphone", "Marimba", "Xylophone", "Tubular Bells", "Dulcimer",
        "Drawbar Organ", "Percussive Organ", "Rock Organ", "Church Organ", "Reed Organ", "Accordion", "Harmonica", "Tango Accordion",
        "Acoustic Guitar (nylon)", "Acoustic Guitar (steel)", "Electric Guitar (jazz)", "Electric Guitar (clean)",
        "Electric Guitar (muted)", "Overdriven Guitar", "Distortion Guitar", "Guitar Harmonics",
        "Acoustic Bass", "Electric Bass (finger)", "Electric Bass (pick)", "Fretless Bass",
        "Slap Bass 1", "Slap Bass 2", "Synth Bass 1", "Synth Bass 2",
        "Violin", "Viola", "Cello", "Contrabass", "Tremolo Strings", "Pizzicato Strings", "Orchestral Harp", "Timpani",
        "String Ensemble 1", "String Ensemble 2", "Synth Strings 1", "Synth Strings 2",
        "Choir Aahs", "Voice Oohs", "Synth Choir", "Orchestra Hit",
        "Trumpet", "Trombone", "Tuba", "Muted Trumpet", "French Horn", "Brass Section", "Synth Brass 1", "Synth Brass 2",
        "Soprano Sax", "Alto Sax", "Tenor Sax", "Baritone Sax", "Oboe", "English Horn", "Bassoon", "Clarinet",
        "Piccolo", "Flute", "Recorder", "Pan Flute", "Blown Bottle", "Shakuhachi", "Whistle", "Ocarina",
        "Lead 1 (square)", "Lead 2 (sawtooth)", "Lead 3 (calliope)", "Lead 4 (chiff)",
        "Lead 5 (charang)", "Lead 6 (voice)", "Lead 7 (fifths)", "Lead 8 (bass + lead)",
        "Pad 1 (new age)", "Pad 2 (warm)", "Pad 3 (polysynth)", "Pad 4 (choir)",
        "Pad 5 (bowed)", "Pad 6 (metallic)", "Pad 7 (halo)", "Pad 8 (sweep)",
        "FX 1 (rain)", "FX 2 (soundtrack)", "FX 3 (crystal)", "FX 4 (atmosphere)",
        "FX 5 (brightness)", "FX 6 (goblins)", "FX 7 (echoes)", "FX 8 (sci-fi)",
        "Sitar", "Banjo", "Shamisen", "Koto", "Kalimba", "Bagpipe", "Fiddle", "Shanai",
        "Tinkle Bell", "Agogo", "Steel Drums", "Woodblock", "Taiko Drum", "Melodic Tom", "Synth Drum", "Reverse Cymbal",
        "Guitar Fret Noise", "Breath Noise", "Seashore", "Bird Tweet", "Telephone Ring", "Helicopter", "Applause", "Gunshot"}

    Private Const OutDevice As String = "Console MIDI Out (standard output)"
    Private Const InDevice As String = "Console MIDI In (standard input)"

    Public Shared Function OutDeviceNames() As String()
        Return New String() {OutDevice}
    End Function

    Public Shared Function InDeviceNames() As String()
        Return New String() {InDevice}
    End Function

    Public Event Receive(ByRef Channel As Byte, ByRef Status As Byte, ByRef Data1 As Byte, ByRef Data2 As Byte, ByRef Data3 As Byte)

    Public Property OutputDeviceName As String
    Public Property InputDeviceName As String
    Public Property OutputChannel As Byte
    Public Property InputChannel As Byte
    Public Property PatchNumber As Byte
    Public Property Volume As Byte

    Private _OutputOpen As Boolean
    Private _InputOpen As Boolean
    Private _Context As Threading.SynchronizationContext

    ''' <summary>
    ''' True once Open found the named output or input device.
    ''' </summary>
    Public ReadOnly Property Engaged As Boolean
        Get
            Return _OutputOpen Or _InputOpen
        End Get
    End Property

    Public Sub Open()
        _OutputOpen = (OutputDeviceName = OutDevice)
        _InputOpen = (InputDeviceName = InDevice)
        If _InputOpen Then
            _Context = Threading.SynchronizationContext.Current
            Listen(Me)
        End If
    End Sub

    Public Sub Close()
        _OutputOpen = False
        _InputOpen = False
    End Sub

    Private Sub Send(ByVal Message As String)
        If _OutputOpen Then Console.WriteLine("MIDI out: " & Message)
    End Sub

    Public Function ChangePatchGM(ByVal Name As String) As Boolean
        Dim Patch As Integer = Array.FindIndex(GMInstrumentNames, Function(N) String.Equals(N, Name, StringComparison.OrdinalIgnoreCase))
        If Patch < 0 Then Return False
        PatchNumber = CByte(Patch)
        Send("patch " & Patch & " " & GMInstrumentNames(Patch))
        Return True
    End Function

    Public Function ChangePatchGM(ByVal Instrument As GMInstruments) As Boolean
        Return ChangePatchGM(GMInstrumentNames(Instrument))
    End Function

    Public Sub PlayNote(ByVal Note As Integer, ByVal Velocity As Integer)
        Send("note on " & Note & " velocity " & Velocity)
    End Sub

    Public Sub StopNote(ByVal Note As Integer, ByVal Velocity As Integer)
        Send("note off " & Note & " velocity " & Velocity)
    End Sub

    Public Sub AllNotesOff()
        Send("all notes off")
    End Sub

    ''' <summary>
    ''' A pitch wheel message carries its value in two 7-bit data bytes, as MIDI has it:
    ''' Data1 + Data2 * 128.
    ''' </summary>
    Public Sub SendMessage(ByVal Status As MIDIStatusMessages, ByVal Data1 As Integer, ByVal Data2 As Integer, ByVal Data3 As Integer)
        If Status = MIDIStatusMessages.PitchWheelChange Then
            Send("pitch wheel " & (Data1 + Data2 * 128))
        Else
            Send("message " & CInt(Status) & " " & Data1 & " " & Data2 & " " & Data3)
        End If
    End Sub

#Region "Input from standard input"
    Private Shared ReadOnly Listeners As New List(Of Instrument)
    Private Shared Reader As Threading.Thread

    ''' <summary>
    ''' One reader thread serves every open input; it ends with standard input.
    ''' </summary>
    Private Shared Sub Listen(ByVal Input As Instrument)
        SyncLock Listeners
            If Not Listeners.Contains(Input) Then Listeners.Add(Input)
            If Reader IsNot Nothing Then Exit Sub
            Reader = New Threading.Thread(AddressOf ReadStandardInput) With {.IsBackground = True}
            Reader.Start()
        End SyncLock
    End Sub

    Private Shared Sub ReadStandardInput()
        Dim Line As String = Console.In.ReadLine()
        While Line IsNot Nothing
            Dim Parts() As String = Line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            Dim Values(2) As Byte
            If Parts.Length = 3 AndAlso Byte.TryParse(Parts(0), Values(0)) AndAlso Byte.TryParse(Parts(1), Values(1)) AndAlso Byte.TryParse(Parts(2), Values(2)) Then
                SyncLock Listeners
                    For Each Input As Instrument In Listeners
                        If Input._InputOpen Then Input.Deliver(Values(0), Values(1), Values(2))
                    Next
                End SyncLock
            End If
            Line = Console.In.ReadLine()
        End While
    End Sub

    ''' <summary>
    ''' Raises Receive on the thread that opened the input, or on the reader's where it had none.
    ''' </summary>
    Private Sub Deliver(ByVal Status As Byte, ByVal Data1 As Byte, ByVal Data2 As Byte)
        Dim Raise As Threading.SendOrPostCallback =
            Sub(State)
                Dim Channel As Byte = Status And CByte(&HF), St As Byte = Status, D1 As Byte = Data1, D2 As Byte = Data2, D3 As Byte = 0
                RaiseEvent Receive(Channel, St, D1, D2, D3)
            End Sub
        If _Context Is Nothing Then
            Raise(Nothing)
        Else
            _Context.Post(Raise, Nothing)
        End If
    End Sub
#End Region

End Class
