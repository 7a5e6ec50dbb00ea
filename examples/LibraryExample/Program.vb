''' <summary>
''' The library calls BEE does not make, each with what it gives back: the keys' frequencies of
''' CTL_Piano and CTL_Octave, PartialObjectSerializer on a DataGridView's columns and on a form,
''' and COM_ControlProfilerDesigner as a designer host uses it.
''' </summary>
Public Module Program

    ''' <summary>
    ''' The text ShowFreq writes on each key of an octave, from DO to SI.
    ''' </summary>
    Private Function KeyTexts(ByVal Octave As Control) As String
        ' Keys are ordered by their Tag read as an integer, which is the key's NoteID (the same
        ' convention Helpers.Key uses), and line breaks are removed from each key's text. Each key
        ' then becomes one space-separated token, so the tests can split the line and index it by
        ' NoteID.
        Return String.Join(" ", Octave.Controls.Cast(Of Control).OrderBy(Function(K) CInt(K.Tag)).Select(Function(K) K.Text.Replace(vbCrLf, "")))
    End Function

    Public Sub Main()
        Dim Keyboard As New Piano.CTL_Piano With {.OctaveCount = 2}
        Keyboard.ShowFreq(2)
        ' Each child control of the keyboard is passed to KeyTexts as one octave. With OctaveCount
        ' = 2 this prints the lines for octaves 0 and 1.
        For I As Integer = 0 To Keyboard.Controls.Count - 1
            Console.WriteLine("CTL_Piano.ShowFreq(2), octave " & I & ": " & KeyTexts(Keyboard.Controls(I)))
        Next
        Dim Octave As New Piano.CTL_Octave
        Octave.ShowFreq(1)
        Console.WriteLine("CTL_Octave.ShowFreq(1): " & KeyTexts(Octave))

        Dim Grid As New DataGridView
        Grid.Columns.Add("Note", "Note")
        Grid.Columns.Add("Score", "Score")
        Grid.Columns("Note").Width = 150
        Grid.Columns("Score").Visible = False
        ' Before saving, Note's width is set to 150 and Score is hidden. Score's width is never
        ' changed.
        Dim Columns As String = FormProfiler.PartialObjectSerializer.SaveState(Grid)
        Console.WriteLine("SaveState(DataGridView): " & Columns)
        Dim Restored As New DataGridView
        Restored.Columns.Add("Note", "Note")
        Restored.Columns.Add("Score", "Score")
        ' The restored grid gets columns with the same names before LoadState. The test expects
        ' Note to come back at width 150, Score to come back hidden, and Score to keep width 100.
        FormProfiler.PartialObjectSerializer.LoadState(Columns, Restored)
        For Each Col As DataGridViewColumn In Restored.Columns
            Console.WriteLine("LoadState(DataGridView): " & Col.Name & " Width=" & Col.Width & " DisplayIndex=" & Col.DisplayIndex & " Visible=" & Col.Visible)
        Next

        Dim Window As New Form With {.Name = "Sample", .Text = "Saved title", .Width = 320, .Height = 240}
        ' Only the three named properties are saved. Other shares only the Name "Sample", and the
        ' test expects all three values to reach it.
        Dim State As String = FormProfiler.PartialObjectSerializer.SaveState(Window, "Text", "Width", "Height")
        Console.WriteLine("SaveState(Form): " & State)
        Dim Other As New Form With {.Name = "Sample"}
        FormProfiler.PartialObjectSerializer.LoadState(State, Other)
        Console.WriteLine("LoadState(Form): Text=" & Other.Text & " Width=" & Other.Width & " Height=" & Other.Height)

        Dim Profiler As New FormProfiler.COM_ControlProfiler
        Dim Button As New Button With {.Name = "CMD_Sample", .Left = 10, .Top = 20}
        Profiler.SetProfilable(Button, True)
        Dim Designer As New FormProfiler.COM_ControlProfilerDesigner
        Designer.Initialize(Profiler)
        For Each Verb As System.ComponentModel.Design.DesignerVerb In Designer.Verbs
            Console.WriteLine("Verb: " & Verb.Text)
        Next
        ' Verbs(0) is "Save profile", as the test checks. After it, the profile data of the
        ' profilable button holds its Left of 10 and its Top of 20.
        Designer.Verbs(0).Invoke()
        Console.WriteLine("After ""Save profile"": " & Profiler.GetProfileData(Button))
        Button.Left = 99
        ' Left was moved to 99 after the save. The test expects Left=10 afterwards, so the default
        ' action puts the saved profile back.
        Designer.DoDefaultAction()
        Console.WriteLine("After DoDefaultAction: Left=" & Button.Left & " Top=" & Button.Top)
    End Sub
End Module
