''' <summary>
''' The four libraries, called as BEE calls them.
''' </summary>
Public Class LibraryTests

    ''' <summary>
    ''' A single click on a key raises NoteDown and then NoteUp once each, both carrying the key's
    ''' MIDI number, and the piano's Color property, indexed by MIDI number, reads and writes the
    ''' BackColor of that key's button.
    ''' </summary>
    <Fact>
    Public Sub PianoKeysRaiseTheirMidiNumbersAndTakeTheirColours()
        ' BaseOctave 2 puts the first octave control at MIDI 36, so index 1 of Controls is the
        ' octave starting at 48.
        Dim CtlPiano As New Piano.CTL_Piano With {.BaseOctave = 2}
        Dim Downs As New List(Of Byte), Ups As New List(Of Byte)
        ' The lists record every event argument in order, so the single-element arrays below also
        ' prove that each event fires exactly once per click.
        AddHandler CtlPiano.NoteDown, Sub(N) Downs.Add(N)
        AddHandler CtlPiano.NoteUp, Sub(N) Ups.Add(N)

        ' Octave 1, F#: (1 + 2 + 1) * 12 + 6.
        Dim FSharp As Control = CtlPiano.Controls(1).Controls("CMD_FF")
        Click(FSharp)
        Assert.Equal(New Byte() {54}, Downs)
        Assert.Equal(New Byte() {54}, Ups)

        CtlPiano.Color(54) = Color.Red
        Assert.Equal(Color.Red, FSharp.BackColor)
        Assert.Equal(Color.Red, CtlPiano.Color(54))
        ' ResetColor gives the key back its natural colour, which is black for a sharp key such as
        ' F#.
        CtlPiano.ResetColor(54)
        Assert.Equal(Color.Black, FSharp.BackColor)

        ' Four octaves from octave 2 hold MIDI 36 to 83.
        Assert.Throws(Of Exception)(Sub() CtlPiano.Color(35) = Color.Red)
        ' xUnit's Assert.Throws matches the exact type, so both out-of-range calls must throw a
        ' plain Exception.
        Assert.Throws(Of Exception)(Sub() CtlPiano.ResetColor(84))
    End Sub

    ''' <summary>
    ''' Renders the meter off-screen by handing OnPaint, with a Graphics over a bitmap of the
    ''' meter's size, to the Raise helper, so pixels can be read without showing a window.
    ''' </summary>
    Private Shared Function Paint(ByVal Meter As VuMeter.CTL_VuMeter) As Bitmap
        Dim Bmp As New Bitmap(Meter.Width, Meter.Height)
        Using G As Graphics = Graphics.FromImage(Bmp)
            Raise(Meter, "OnPaint", New PaintEventArgs(G, New Rectangle(Point.Empty, Bmp.Size)))
        End Using
        ' The Graphics is disposed before returning, and the bitmap keeps what was drawn.
        Return Bmp
    End Function

    ''' <summary>
    ''' True where the needle's colour crosses the dial's vertical middle line at mid-height.
    ''' </summary>
    Private Shared Function NeedleUpright(ByVal Bmp As Bitmap, ByVal NeedleColor As Color) As Boolean
        ' Five columns on the middle row, from two left to two right of the centre, tolerate a
        ' thin or slightly shifted needle; for the 200 by 100 meter that is x 98 to 102 at y 50.
        For X As Integer = Bmp.Width \ 2 - 2 To Bmp.Width \ 2 + 2
            ' Compares ARGB integers because Color equality also compares names, so a pixel read
            ' back never equals Color.Red itself.
            If Bmp.GetPixel(X, Bmp.Height \ 2).ToArgb = NeedleColor.ToArgb Then Return True
        Next
        Return False
    End Function

    <Fact>
    Public Sub VuMeterNeedlesFollowTheirValuesAndTheRange()
        Dim Meter As New VuMeter.CTL_VuMeter With {.Size = New Size(200, 100)}
        Meter.NewNeedle(50, Color.Red)
        Meter.NewNeedle(0, Color.Blue)
        Assert.Equal(2, Meter.NeedleCount)
        Assert.True(NeedleUpright(Paint(Meter), Color.Red))

        ' A needle at Max lies flat; widening Max reaches the needles already there.
        Meter.NeedleValue(0) = 100
        Assert.False(NeedleUpright(Paint(Meter), Color.Red))
        ' With the range widened to 200, the needle already set to 100 sits at mid-scale, so it
        ' stands upright again without being re-added.
        Meter.MaxValue = 200
        Assert.True(NeedleUpright(Paint(Meter), Color.Red))

        Meter.NeedleColor(0) = Color.Lime
        Assert.Equal(Color.Lime, Meter.NeedleColor(0))
        Assert.True(NeedleUpright(Paint(Meter), Color.Lime))

        ' A minimum above the maximum is held at the maximum (300 becomes 200), and a maximum
        ' below the minimum is held at the minimum (50 becomes 200).
        Meter.MinValue = 300
        Assert.Equal(200, Meter.MinValue)
        Meter.MaxValue = 50
        Assert.Equal(200, Meter.MaxValue)

        Meter.RemoveNeedles()
        Assert.Equal(0, Meter.NeedleCount)
        Assert.False(NeedleUpright(Paint(Meter), Color.Lime))
    End Sub

    <Fact>
    Public Sub ProgressBarHeightFollowsTheValue()
        ' The bar's ForeColor is passed on to its first child, the fill.
        Dim Bar As New ProgressBar.CTL_ProgressBar With {.ForeColor = Color.Green}
        Dim Fill As Control = Bar.Controls(0)
        Assert.Equal(Color.Green, Fill.BackColor)

        Bar.Value = 50
        Assert.Equal(CInt(Bar.Height * 0.5), Fill.Height)
        ' Values above 100 are held at 100, and the fill then takes the bar's full height.
        Bar.Value = 200
        Assert.Equal(100, Bar.Value)
        Assert.Equal(Bar.Height, Fill.Height)
    End Sub

    ''' <summary>
    ''' Inside LibraryTests this nested class shadows any other Settings, giving the serializer a
    ''' plain mix of fields, a read-only auto-property, a read-write property and an enum field.
    ''' </summary>
    Public Class Settings
        Public Name As String
        ''' <summary>
        ''' Its initializer means every new instance already holds this value, whatever the loader
        ''' does.
        ''' </summary>
        Public ReadOnly Property Kind As String = "Settings"
        Public Property Count As Integer
        Public Enabled As Boolean
        Public Align As ContentAlignment
    End Class

    <Fact>
    Public Sub ProfilerSavesAppliesAndHides()
        Dim Profiler As New FormProfiler.COM_ControlProfiler
        Dim Btn As New Button With {.Name = "CMD", .Left = 10, .Top = 20, .Width = 30, .Height = 40}
        ' SaveProfile takes a snapshot of the registered control's bounds, and ApplyProfile writes
        ' that snapshot back.
        Profiler.SetProfilable(Btn, True)
        Profiler.SaveProfile()
        Btn.Left = 99 : Btn.Width = 1
        Profiler.ApplyProfile()
        Assert.Equal(New Rectangle(10, 20, 30, 40), Btn.Bounds)

        ' This profiler never calls SaveProfile; the SetVisible False mark alone makes
        ' ApplyProfile hide the button and shrink it to an empty size.
        Dim Hider As New FormProfiler.COM_ControlProfiler
        Hider.SetProfilable(Btn, True)
        Hider.SetVisible(Btn, False)
        Hider.ApplyProfile()
        Assert.False(Btn.Visible)
        Assert.Equal(Size.Empty, Btn.Size)

        ' The first profile brings it back.
        Profiler.ApplyProfile()
        Assert.True(Btn.Visible)
        Assert.Equal(New Size(30, 40), Btn.Size)
    End Sub

    <Fact>
    Public Sub SerializerRoundTripsListedMembers()
        Dim Source As New Settings With {.Name = "abc", .Count = 7, .Enabled = True, .Align = ContentAlignment.BottomRight}
        ' Members to save are named in one semicolon-separated string, and LoadState writes the
        ' XML back into an existing instance.
        Dim Xml As String = FormProfiler.PartialObjectSerializer.SaveState("S", Source, "Name;Count;Enabled;Align")
        Dim Target As Object = New Settings
        FormProfiler.PartialObjectSerializer.LoadState(Xml, Target)
        Dim Result As Settings = CType(Target, Settings)
        Assert.Equal("abc", Result.Name)
        Assert.Equal(7, Result.Count)
        Assert.True(Result.Enabled)
        Assert.Equal(ContentAlignment.BottomRight, Result.Align)

        ' Saved by type, the read-only property is listed too and the others still load.
        Dim ByType As Object = New Settings
        ' The overload taking a Type lists the members from the type instead of from a string.
        FormProfiler.PartialObjectSerializer.LoadState(FormProfiler.PartialObjectSerializer.SaveState("S", Source, GetType(Settings)), ByType)
        Assert.Equal(7, CType(ByType, Settings).Count)
    End Sub
End Class
