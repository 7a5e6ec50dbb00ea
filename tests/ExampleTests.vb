''' <summary>
''' The libraries' calls that BEE does not make, as the example makes them.
''' </summary>
Public Class ExampleTests

    <Fact>
    Public Sub ExampleShowsEachCallsResult()
        ' Capture swaps Console.Out for a StringWriter while Main runs. Line picks the single
        ' output line that starts with a prefix and returns the rest of that line, trimmed. Single
        ' throws if no line matches or more than one does.
        Dim Lines() As String = Capture(AddressOf LibraryExample.Program.Main).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Dim Line = Function(Start As String) Lines.Single(Function(L) L.StartsWith(Start)).Substring(Start.Length).Trim

        ' Each key shows its frequency; an octave up doubles it.
        Dim Octave0() As String = Line("CTL_Piano.ShowFreq(2), octave 0:").Split(" "c)
        ' Indexes 0, 9 and 11 are DO, LA and SI in KeyTexts' order. Octave 1's LA, at 880.00, is
        ' twice octave 0's 440.00.
        Assert.Equal({"261.63", "440.00", "493.88"}, {Octave0(0), Octave0(9), Octave0(11)})
        Assert.Equal("880.00", Line("CTL_Piano.ShowFreq(2), octave 1:").Split(" "c)(9))
        ' This octave's DO, at 130.81, is half of the keyboard's first DO at 261.63.
        Assert.Equal("130.81 138.59 146.83 155.56 164.81 174.61 185.00 196.00 207.65 220.00 233.08 246.94", Line("CTL_Octave.ShowFreq(1):"))

        Assert.Contains("LoadState(DataGridView): Note Width=150 DisplayIndex=0 Visible=True", Lines)
        Assert.Contains("LoadState(DataGridView): Score Width=100 DisplayIndex=1 Visible=False", Lines)
        Assert.Equal("Text=Saved title Width=320 Height=240", Line("LoadState(Form):"))

        ' The order matters because Main invokes Verbs(0) and expects it to be "Save profile".
        Assert.Equal({"Save profile", "How to use ControlProfiler"}, Lines.Where(Function(L) L.StartsWith("Verb: ")).Select(Function(L) L.Substring(6)))
        Assert.Contains("Top=""20"" Left=""10""", Line("After ""Save profile"":"))
        Assert.Equal("Left=10 Top=20", Line("After DoDefaultAction:"))
    End Sub

    <Fact>
    Public Sub DesignerHelpVerbExplainsTheProfiler()
        Dim Designer As New FormProfiler.COM_ControlProfilerDesigner
        Designer.Initialize(New FormProfiler.COM_ControlProfiler)
        ' AnswerMessage closes the box shown by the help verb and returns its text. The test
        ' requires that text to mention ApplyProfile.
        Assert.Contains("ApplyProfile", AnswerMessage(Sub() Designer.Verbs(1).Invoke()))
    End Sub
End Class
