''' <summary>
''' Drives one MIDI output and one MIDI input through the MIDIWrapper instruments. InitMIDI picks
''' working devices (the saved setting first), sets the patch and fills the random-instrument list,
''' and must run before any play because it creates the auto note-off timer. PlayPattern silences
''' the output, re-applies the stored instrument, sets the pitch wheel from the pattern's tuning,
''' starts all its notes at once, then arms the timer that later calls ShutUp. Incoming messages go
''' from the wrapper's Receive event through CrossThreadSub, which flags sustain-pedal presses and
''' re-raises everything as MIDIevt.
''' </summary>
Public Class CLS_MIDI_Master
    Private WithEvents _MIDI_OutInst As New MIDIWrapper.Instrument
    Private WithEvents _MIDI_InInst As New MIDIWrapper.Instrument
    ''' <summary>
    ''' Holds the names GetRandomInstrument draws from; only SetRandomizableInstruments fills it.
    ''' </summary>
    Private _RNDInstLst As New Specialized.StringCollection
    ''' <summary>
    ''' Stays Nothing until InitMIDI creates it, so playing before InitMIDI fails when
    ''' StartAutoOFFTimer touches it.
    ''' </summary>
    Private WithEvents TMR_AutoNotesOFF As System.Timers.Timer
    ''' <summary>
    ''' Read on each play. Zero or less turns auto note-off off.
    ''' </summary>
    Public AutoNotesOFFDelayms As Integer = 2000

    Public Sub InitMIDI()

        ' ----- Init MIDI Out 
        Dim Lst As Specialized.StringCollection = GetMIDIOutDevices()

        ' The saved device is tried first. If it also appears in the system list, it is simply
        ' tried twice, and the first name that opens wins.
        If Not String.IsNullOrEmpty(My.Settings.MIDI_Out) Then
            Lst.Insert(0, My.Settings.MIDI_Out)
        End If

        ' An empty list only shows a warning: the loop below then does nothing and the output
        ' stays closed.
        If Lst.Count = 0 Then
            MessageBox.Show(Messages("[FR] Il n'y a aucune sortie MIDI de disponible. Cette application nécéssite une sortie MIDI." &
            "[EN] There is no MIDI output available. This application needs an output device.", Nothing), "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        For Each Dev As String In Lst
            OutputDevice = Dev
            ' Only a device that opens is written back to the setting. If none opens, the setting
            ' keeps its old value and OutputDevice holds the last name tried.
            If InitOutput() Then
                If My.Settings.MIDI_Out = Dev Then Exit For
                My.Settings.MIDI_Out = Dev
                Exit For
            End If
        Next

        TMR_AutoNotesOFF = New System.Timers.Timer()

        ' ----- Init MIDI In
        Lst = GetMIDIInDevices()

        If Not String.IsNullOrEmpty(My.Settings.MIDI_In) Then
            Lst.Insert(0, My.Settings.MIDI_In)
        End If

        If Lst.Count = 0 Then
            MessageBox.Show(Messages("[FR] Il n'y a aucune entrée MIDI de disponible. Cette application nécéssite une entrée MIDI." &
            "[EN] There is no MIDI Input available. This application needs an Input device.", Nothing), "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        For Each Dev As String In Lst
            InputDevice = Dev
            If InitInput() Then
                If My.Settings.MIDI_In = Dev Then Exit For
                My.Settings.MIDI_In = Dev
                Exit For
            End If
        Next

        ' This changes the patch on the output directly, not through Instrument, so _Instrument is
        ' left as it was. A setting that makes ChangePatchGM throw falls back to the grand piano.
        Try
            _MIDI_OutInst.ChangePatchGM(My.Settings.MIDI_Inst)
        Catch ex As Exception
            _MIDI_OutInst.ChangePatchGM(MIDIWrapper.GMInstruments.AcousticGrandPiano)
        End Try


        ' The random instrument is drawn from the configured list, as it stands now.
        SetRandomizableInstruments(My.Settings.MIDI_Inst_List)

        ' Persists any device names the loops above replaced.
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Closes and reopens the output with the current OutputDevice. The result is whether the
    ''' wrapper reports the device engaged, which is what InitMIDI's loop tests.
    ''' </summary>
    Public Function InitOutput() As Boolean

        With _MIDI_OutInst
            .Close()
            .OutputDeviceName = _OutputDevice
            .ChangePatchGM(_Instrument)
            .OutputChannel = 0
            .PatchNumber = 0
            .Volume = 127

            .Open()
        End With

        Return _MIDI_OutInst.Engaged

    End Function

    ''' <summary>
    ''' Works like InitOutput for the input, but an exception while opening only shows a message and
    ''' still returns Engaged. InitMIDI's loop then moves on to the next name.
    ''' </summary>
    Public Function InitInput() As Boolean

        Try
            With _MIDI_InInst
                .Close()
                .InputDeviceName = _InputDevice
                .InputChannel = 0
                .PatchNumber = 0

                .Open()
            End With
        Catch ex As Exception
            MsgBox(Messages("[FR]Impossible d'activer l'entrée MIDI" & _
                             "[EN]Unable to activate MIDI input", Nothing), MsgBoxStyle.Information)
        End Try

        Return _MIDI_InInst.Engaged

    End Function

    Private _InputDevice As String
    Public Property InputDevice() As String
        Get
            Return _InputDevice
        End Get
        Set(ByVal value As String)
            _InputDevice = value
        End Set
    End Property

    Private _OutputDevice As String
    Public Property OutputDevice() As String
        Get
            Return _OutputDevice
        End Get
        Set(ByVal value As String)
            _OutputDevice = value
        End Set
    End Property

    Private _Instrument As String
    Public Property Instrument() As String
        Get
            Return _Instrument
        End Get
        Set(ByVal value As String)
            ' A name the wrapper rejects is replaced by the GM name of the patch actually
            ' selected, so _Instrument reads back a name matching the output's patch.
            If _MIDI_OutInst.ChangePatchGM(value) Then
                _Instrument = value
            Else
                _Instrument = MIDIWrapper.Instrument.GMInstrumentNames(_MIDI_OutInst.PatchNumber)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Replaces the contents of _RNDInstLst with each item's ToString text. Later edits to the
    ''' source therefore do not change what GetRandomInstrument draws from.
    ''' </summary>
    Public Sub SetRandomizableInstruments(ByRef Enumerable As IEnumerable)
        _RNDInstLst.Clear()
        For Each Item In Enumerable
            _RNDInstLst.Add(Item.ToString())
        Next
    End Sub

    ''' <summary>
    ''' Picks one stored name at random. The list must hold at least one name: with none, Next(0, 0)
    ''' gives 0 and indexing the empty collection throws.
    ''' </summary>
    Public Function GetRandomInstrument() As String

        Dim RND As New Random
        Dim MaxIdx As Integer = _RNDInstLst.Count

        Return _RNDInstLst(RND.Next(0, MaxIdx))

    End Function

    ''' <summary>
    ''' Returns a new collection, empty when the wrapper gives Nothing, so InitMIDI can insert the
    ''' saved name into it.
    ''' </summary>
    Public Function GetMIDIInDevices() As Specialized.StringCollection
        Dim RetVals As New Specialized.StringCollection
        Dim Lst() As String = MIDIWrapper.Instrument.InDeviceNames()
        If Lst IsNot Nothing Then
            RetVals.AddRange(Lst)
        End If
        Return RetVals
    End Function

    Public Function GetMIDIOutDevices() As Specialized.StringCollection
        Dim RetVals As New Specialized.StringCollection
        Dim Lst() As String = MIDIWrapper.Instrument.OutDeviceNames()
        If Lst IsNot Nothing Then
            RetVals.AddRange(Lst)
        End If
        Return RetVals
    End Function

    <Obsolete("Use PlayPatter. It even supports tuning thru PatternTuning")>
    Public Sub PlayNote(ByVal MIDI As Byte, Optional ByVal Bending As Single = 0)
        If Not _MIDI_OutInst.Engaged Then
            MsgBox(Messages("[FR]Sortie MIDI non activée" &
            "[EN]MIDI output is not activated", Nothing), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        _MIDI_OutInst.AllNotesOff()
        _MIDI_OutInst.ChangePatchGM(_Instrument)
        BendIt(Bending)
        ' Like PlayPattern, this sends the note one number above the value given, at velocity 120.
        _MIDI_OutInst.PlayNote(MIDI + 1, 120)
        StartAutoOFFTimer()

        ' DoEvents lets pending UI messages run, and then the caller is blocked for about 100 ms.
        Application.DoEvents()
        Threading.Thread.Sleep(100)
    End Sub

    Public Sub StopNote(ByVal Note As Byte)
        _MIDI_OutInst.StopNote(Note, 64)
    End Sub

    ''' <summary>
    ''' Starts the notes together as a chord, not one after another. None is stopped here; that is
    ''' left to the timer, ShutUp or the next play's AllNotesOff.
    ''' </summary>
    Public Sub PlayPattern(ByRef Patt As Pattern)

        If Not _MIDI_OutInst.Engaged Then
            MsgBox(Messages("[FR]Sortie MIDI non activée" & _
             "[EN]MIDI output is not activated", Nothing), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        _MIDI_OutInst.AllNotesOff()
        _MIDI_OutInst.ChangePatchGM(_Instrument)

        Dim BendCent As Single = 0
        ' IsAssignableFrom also accepts subclasses of PatternTuning. Any other pattern gets a bend
        ' of 0, which recentres a wheel left bent by an earlier tuned pattern.
        If GetType(PatternTuning).IsAssignableFrom(Patt.GetType()) Then
            BendCent = CType(Patt, PatternTuning).Tuning
        End If

        BendIt(BendCent)
        For IdxNote As Integer = 0 To Patt.Count - 1
            _MIDI_OutInst.PlayNote(Patt(IdxNote).MIDI + 1, 120)
        Next
        StartAutoOFFTimer()
    End Sub

    Private _BendCent As Single
    Public Sub BendIt(ByVal BendCent As Single)
        _BendCent = BendCent
        Dim MSB, LSB As Byte
        Dim TotalBend As Integer

        ' BendCent is a fraction of the wheel range around the centre 8192: 0 gives 8192, -0.5
        ' gives 4096, and 0.5 gives 12288. The value goes out in two 7-bit data bytes, low first,
        ' so the wheel's top is 16383, which a bend of 1 gives.
        TotalBend = Math.Min(CInt(BendCent * 8192 + 8192), 16383)
        ' Example: BendCent 0.1 gives 9011, so MSB is 70 and LSB is 9011 - 8960 = 51.
        MSB = Int(TotalBend / 128)
        LSB = (TotalBend Mod 128)
        _MIDI_OutInst.SendMessage(MIDIWrapper.MIDIStatusMessages.PitchWheelChange, LSB, MSB, 0)

    End Sub

    Public ReadOnly Property BendValue() As Single
        Get
            Return _BendCent
        End Get
    End Property

    Private Sub StartAutoOFFTimer()
        ' Stopping first restarts the countdown. The notes of a new play then get the full delay
        ' instead of being cut off by an earlier play's timer.
        TMR_AutoNotesOFF.Stop()
        If AutoNotesOFFDelayms <= 0 Then Exit Sub

        TMR_AutoNotesOFF.Interval = AutoNotesOFFDelayms
        ' The timer fires once per play.
        TMR_AutoNotesOFF.AutoReset = False
        TMR_AutoNotesOFF.Start()

    End Sub

    ''' <summary>
    ''' With no synchronizing object set, System.Timers.Timer raises Elapsed on a thread-pool
    ''' thread, so ShutUp runs off the UI thread here.
    ''' </summary>
    Private Sub TMR_AutoNotesOFF_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles TMR_AutoNotesOFF.Elapsed
        ShutUp()
        TMR_AutoNotesOFF.Stop()
    End Sub

    Public Sub ShutUp()
        _MIDI_OutInst.AllNotesOff()
    End Sub

    ''' <summary>
    ''' Copies the ByRef arguments into a value. Invoke then calls CrossThreadSub synchronously on
    ''' the thread that raised Receive, so MIDIevt handlers also run on that thread.
    ''' </summary>
    Private Sub _MIDI_InInst_Receive(ByRef Channel As Byte, ByRef [Status] As Byte, ByRef Data1 As Byte, ByRef Data2 As Byte, ByRef Data3 As Byte) Handles _MIDI_InInst.Receive

        Dim RawMIDI As tRawMIDI

        RawMIDI.Channel = Channel
        RawMIDI.Status = [Status]
        RawMIDI.Data1 = Data1
        RawMIDI.Data2 = Data2
        RawMIDI.Data3 = Data3

        delCrossThread.Invoke(RawMIDI)

    End Sub

    Public Event MIDIevt(ByVal Channel As Byte, ByVal [Status] As Byte, ByVal Data1 As Byte, ByVal Data2 As Byte, ByVal Data3 As Byte, ByVal BakedMIDI As tBakedMIDI)

    ''' <summary>
    ''' Carries flags derived from the raw bytes; Pedal is its only one.
    ''' </summary>
    Public Structure tBakedMIDI
        Public Pedal As Boolean
    End Structure

    Public Structure tRawMIDI
        Public Channel As Byte
        Public [Status] As Byte
        Public Data1 As Byte
        Public Data2 As Byte
        Public Data3 As Byte
    End Structure

    Public Delegate Sub delCrossThreadTrick(ByVal RawMIDI As tRawMIDI)
    Private delCrossThread As delCrossThreadTrick = AddressOf CrossThreadSub
    Private Sub CrossThreadSub(ByVal RawMIDI As tRawMIDI)
        Dim BakedMIDI As New tBakedMIDI
        ' Masking Status with &HF0 drops the channel nibble, so a pedal press on any channel is
        ' flagged.
        With RawMIDI

            'suppress pedal noise
            If (.Status And &HF0) = &HB0 And .Data1 = 64 And .Data2 = 127 Then BakedMIDI.Pedal = True

            ' Every message is raised, pedal ones included. Pedal marks only a control change 64
            ' with Data2 127.
            RaiseEvent MIDIevt(.Channel, .Status, .Data1, .Data2, .Data3, BakedMIDI)
        End With
    End Sub

End Class
