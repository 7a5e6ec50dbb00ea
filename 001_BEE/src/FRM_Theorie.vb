Public Class FRM_Theorie

    Dim Progress As New Progress_Theory_Interval

    Private Sub CMD_GO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_GO.Click
        Dim p As PatternInterval

        ' Clicks are ignored until the current question has been answered.
        If Progress.DoneGuessing Then
            p = Progress.GeneratePattern()

            CtL_Octave.ResetColors()
            CtL_Octave.Color(p.Tonique.NoteID) = Color.Red

            LBL_Tonique.Text = p.Tonique.ToString()
            LBL_Intervalle.Text = p.Interval.ToString()

            MIDIMaster.PlayPattern(Progress.CurPattern)

        End If

    End Sub

    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        MIDIMaster.AutoNotesOFFDelayms = 2000

        ' Only the intervals whose box is checked are asked, from the start.
        For Each Interval As Interval In CType(Progress, Progress_BASE.IF_HasIntervalGenerator).IntervalGenerator
            Interval.Active = False
        Next
        For Each CHK As CheckBox In PNL_IntervalsActivator.Controls
            CType(Progress, Progress_BASE.IF_HasIntervalGenerator).IntervalGenerator(CHK.Tag).Active = CHK.Checked
        Next


    End Sub

    ''' <summary>
    ''' Each interval box carries its interval's size (an eIntervals value) in Tag.
    ''' </summary>
    Private Sub CHK_Interval_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_Seconde.CheckedChanged, CHK_Tiercemineure.CheckedChanged, CHK_Tiercemajeure.CheckedChanged, CHK_Quarte.CheckedChanged, CHK_Quinte.CheckedChanged, CHK_Sixte.CheckedChanged, CHK_Septieme.CheckedChanged
        Dim IntervalGenerator As IntervalGenerator = CType(Progress, Progress_BASE.IF_HasIntervalGenerator).IntervalGenerator
        If sender.Checked = False Then
            ' Active is not yet cleared here, so a count of one means this box was the last active
            ' interval. Re-checking re-enters this handler, which stores Active = True.
            If IntervalGenerator.CountActive <= 1 Then
                MsgBox(Messages("[FR]Vous devez activer au moins un intervalle[EN]You have to activate at least one interval", Nothing), vbInformation)
                sender.Checked = True
            End If
        End If
        IntervalGenerator(sender.Tag).Active = sender.Checked
    End Sub

    Private Sub CMD_X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_X.Click
        Me.Close()
    End Sub

    Private Sub CtL_Octave_NoteDown(ByRef sender As Piano.CTL_Octave, ByVal Note As Byte) Handles CtL_Octave.NoteDown
        ' Offsets the key index from MIDI middle C (60), e.g. Note 7 plays 67.
        MIDIMaster.PlayNote(60 + Note, 0)


        ' Once answered, clicks only play the note.
        If Not Progress.DoneGuessing Then
            Progress.Digest(New Pattern(New Byte() {Note}))
            If (Progress.CurGuessQuality And Progress_Theory_Interval.ebmpGuessQuality.Good) = Progress_Theory_Interval.ebmpGuessQuality.Good Then
                CtL_Octave.Color(Note) = Color.Green
                ' DoEvents repaints the green key before Sleep blocks the UI thread for one
                ' second; without it the colour would not show until after the pause.
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1000)

                If CHK_Auto.Checked Then
                    CMD_GO_Click(Nothing, Nothing)
                End If
            Else
                ' Mauvaise réponse
                CtL_Octave.Color(Note) = Color.Red
            End If
        End If


    End Sub

    Private Sub FRM_Theorie_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        MIDIMaster.ShutUp()
        Progress.QuitExercise()
    End Sub
End Class
