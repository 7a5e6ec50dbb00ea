''' <summary>
''' What CLS_MIDI_Master sends, read from the MIDI stand-in's standard output.
''' </summary>
Public Class MidiTests

    <Fact>
    Public Sub BendItSendsTheWheelAroundItsCentre()
        ' InitOutput must succeed on the first listed output device before BendIt sends anything.
        Dim Master As New CLS_MIDI_Master With {.OutputDevice = MIDIWrapper.Instrument.OutDeviceNames()(0)}
        Assert.True(Master.InitOutput())
        Dim Sent As String = Capture(Sub()
                                         For Each Bend As Single In {-1, -0.5, 0, 0.5, 0.999}
                                             Master.BendIt(Bend)
                                         Next
                                     End Sub)
        ' The bend maps linearly onto the 14-bit wheel around 8192: -1 gives 0, 0.5 gives 8192 +
        ' 4096 = 12288, and 0.999 gives 8192 + 8183.8, which is 16376 once rounded.
        Assert.Equal({"0", "4096", "8192", "12288", "16376"}, Sent.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(L) L.Split(" "c).Last))
        Assert.Equal(0.999F, Master.BendValue)
    End Sub
End Class
