Imports System.IO
Imports System.Reflection

''' <summary>
''' What the tests share: BEE's settings, the MIDI stand-in's output, keys and MIDI messages.
''' </summary>
Friend Module Helpers

    Friend ReadOnly Property Settings() As Global.BEE.My.MySettings
        Get
            Return Global.BEE.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' BEE's settings at their defaults, then MIDI set up as FRM_Main does when it loads.
    ''' </summary>
    Public Sub StartBee()
        Settings.Reset()
        MIDIMaster.InitMIDI()
    End Sub

    Public Sub Raise(ByVal Target As Control, ByVal Method As String, ByVal Args As EventArgs)
        Target.GetType.GetMethod(Method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, New Object() {Args})
    End Sub

    ''' <summary>
    ''' A mouse click on a control, as CTL_Octave's keys take it.
    ''' </summary>
    Public Sub Click(ByVal Key As Control)
        Dim Args As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)
        Raise(Key, "OnMouseDown", Args)
        Raise(Key, "OnMouseUp", Args)
    End Sub

    ''' <summary>
    ''' The key of a one-octave control with this NoteID (its Tag).
    ''' </summary>
    Public Function Key(ByVal Octave As Control, ByVal NoteID As Integer) As Control
        Return Octave.Controls.Cast(Of Control).Single(Function(K) CInt(K.Tag) = NoteID)
    End Function

    Public Sub PressKey(ByVal CtlPiano As Piano.CTL_Piano, ByVal MIDI As Integer)
        Click(Key(CtlPiano.Controls(MIDI \ 12 - 1 - CtlPiano.BaseOctave), MIDI Mod 12))
    End Sub

    ''' <summary>
    ''' A message from the MIDI keyboard, as CLS_MIDI_Master receives it from its input.
    ''' </summary>
    Public Sub Receive(ByVal Status As Byte, ByVal Data1 As Byte, ByVal Data2 As Byte)
        GetType(CLS_MIDI_Master).GetMethod("_MIDI_InInst_Receive", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(MIDIMaster, New Object() {CByte(0), Status, Data1, Data2, CByte(0)})
    End Sub

    ''' <summary>
    ''' Runs Action, answers the message box it shows and returns the box's text.
    ''' </summary>
    Public Function AnswerMessage(ByVal Action As Action, Optional ByVal Answer As DialogResult = DialogResult.OK) As String
        Dim Text As String = Nothing
        Dim Watch As New Timer With {.Interval = 50}
        AddHandler Watch.Tick, Sub()
                                   For Each Box As Form In Application.OpenForms.Cast(Of Form).Where(Function(F) F.GetType.Name = "MessageBoxForm").ToList
                                       Text = CStr(Box.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Box))
                                       Box.DialogResult = Answer
                                   Next
                               End Sub
        Watch.Start()
        Try
            Action()
        Finally
            Watch.Stop()
        End Try
        Return Text
    End Function

    ''' <summary>
    ''' Clicks a button that opens Dialog with ShowDialog, runs Steps in the dialog, then closes it.
    ''' </summary>
    Public Sub OpenDialog(ByVal Button As Button, ByVal Dialog As Form, ByVal Steps As Action)
        Dim Failure As Exception = Nothing
        Dim Watch As New Timer With {.Interval = 10}
        AddHandler Watch.Tick, Sub()
                                   Watch.Stop()
                                   Try
                                       Steps()
                                   Catch ex As Exception
                                       Failure = ex
                                   End Try
                                   Dialog.Close()
                               End Sub
        Watch.Start()
        Button.PerformClick()
        If Failure IsNot Nothing Then Throw New Exception("In " & Dialog.Name, Failure)
    End Sub

    ''' <summary>
    ''' What the MIDI stand-in prints while Action runs.
    ''' </summary>
    Public Function Capture(ByVal Action As Action) As String
        Dim Previous As TextWriter = Console.Out
        Dim Writer As New StringWriter
        Console.SetOut(Writer)
        Try
            Action()
        Finally
            Console.SetOut(Previous)
        End Try
        Return Writer.ToString
    End Function

    ''' <summary>
    ''' The MIDI numbers of the notes played, as the stand-in prints them (one above the note).
    ''' </summary>
    Public Function NotesOn(ByVal Sent As String) As List(Of Integer)
        Return Sent.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(L) L.StartsWith("MIDI out: note on ")).Select(Function(L) CInt(L.Split(" "c)(4)) - 1).ToList
    End Function
End Module
