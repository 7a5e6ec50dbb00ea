''' <summary>
''' Perfect chords: GO plays an active chord on a random tonic, a button per chord name answers.
''' </summary>
Public Class FRM_PerfectChords

    Private Progress As New CLS_ProgressChords
    Private CurChord As PatternChord
    Private Answered As Boolean = True
    Private Chrono As New Stopwatch

    Public Sub New()
        InitializeComponent()

        ' Built once: FRM_Main shows the same window again, which runs Load again.
        Text &= ApplicationVersion()
        ' Chords start disabled; the two plainest are asked first.
        Progress("MAJ") = True
        Progress("MIN") = True
        For Each Chord As Chord In Progress.GetChords
            Dim CHK As New CheckBox With {.Text = Chord.Nom, .Checked = Chord.Active, .AutoSize = True}
            AddHandler CHK.CheckedChanged, AddressOf CHK_Chord_CheckedChanged
            PNL_Chords.Controls.Add(CHK)

            Dim CMD As New Button With {.Text = Chord.Nom, .BackColor = Color.Black, .ForeColor = Color.DodgerBlue, .Size = New Size(70, 30)}
            AddHandler CMD.Click, AddressOf CMD_Answer_Click
            PNL_Answers.Controls.Add(CMD)
        Next
    End Sub

    Private Sub FRM_PerfectChords_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MIDIMaster.AutoNotesOFFDelayms = 2000
        Stats_Master.Clear()
        UC_Bravo.UpdateData()
        UC_Bravo.UpdateMessage("", True)
    End Sub

    Private Sub FRM_PerfectChords_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        UC_GO_Button.Shutdown()
        MIDIMaster.ShutUp()
    End Sub

    Private Sub CHK_Chord_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim CHK As CheckBox = CType(sender, CheckBox)
        ' At least one chord stays asked; checking the box again re-enters this handler.
        If Not CHK.Checked AndAlso Progress.GetChords.Cast(Of Chord).Count(Function(C) C.Active) <= 1 Then
            MsgBox(Messages("[FR]Vous devez activer au moins un accord.[EN]You must activate at least one chord."), MsgBoxStyle.Information)
            CHK.Checked = True
            Exit Sub
        End If
        Progress(CHK.Text) = CHK.Checked
    End Sub

    Private Sub UC_GO_Button_GO() Handles UC_GO_Button.GO
        GO()
    End Sub
    Private Sub UC_GO_Button_REGO() Handles UC_GO_Button.REGO
        GO()
    End Sub

    Private Sub GO()
        ' A new chord is drawn only once the last one is answered; otherwise it is played again.
        If Answered Then
            CtL_Piano.ResetColors()

            If My.Settings.MIDI_Inst_RND Then
                MIDIMaster.Instrument = MIDIMaster.GetRandomInstrument()
            Else
                MIDIMaster.Instrument = My.Settings.MIDI_Inst
            End If

            Dim Chord As Chord = Progress.GetChords.GenerateChord()
            ' The tonic leaves room on the piano for the chord's highest note.
            Dim Lowest As Integer = (CtL_Piano.BaseOctave + 1) * 12
            Dim Highest As Integer = Lowest + CtL_Piano.NoteCount - 1 - Chord.Width
            CurChord = New PatternChord(New Note(CByte(New Random().Next(Lowest, Highest + 1))), Chord)
            Answered = False
            Chrono.Restart()
        Else
            MIDIMaster.ShutUp()
        End If

        MIDIMaster.PlayPattern(CurChord)
        UC_GO_Button.State = UC_GO_Button.eState.Rego
    End Sub

    Private Sub CMD_Answer_Click(ByVal sender As Object, ByVal e As EventArgs)
        If Answered Then Exit Sub

        Dim Chord As Chord = Progress.GetChords.Item(CType(sender, Button).Text)
        Answered = Chord Is CurChord.Chord
        Stats_Master.Add(CurChord, New PatternChord(CurChord.Tonique, Chord), If(Answered, Stats_Master.ebmpGuessQuality.Guess_Result, 0), Chrono.Elapsed)

        If Answered Then
            UC_Bravo.UpdateMessage(Messages("[FR]BRAVO[EN]GOOD"), True)
            UC_GO_Button.State = UC_GO_Button.eState.Go
        Else
            UC_Bravo.UpdateMessage("OOPS", False)
        End If
        UC_Bravo.UpdateData()
    End Sub

    Private Sub CMD_Reponse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Reponse.Click
        If CurChord Is Nothing Then Exit Sub
        CTL_Piano_Helper_AI_Colors.Colorize(CtL_Piano, CurChord)
    End Sub

    Private Sub CMD_X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_X.Click
        Me.Close()
    End Sub

End Class
