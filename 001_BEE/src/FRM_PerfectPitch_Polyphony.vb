''' <summary>
''' A polyphonic ear-training exercise: GO builds a pattern sized by the number in CMB_Polyphony and
''' plays it, or replays the current pattern while guessing is unfinished. Each piano key press
''' sounds the note and is judged by Progress_Poly.Digest. Right notes are colored and counted,
''' wrong ones colored as bad, and the button returns to Go once guessing is done.
''' </summary>
Public Class FRM_PerfectPitch_Polyphony

    Private Progress_Poly As New Progress_PerfectPitch_Polyphony
    ''' <summary>
    ''' Stats_TryCnt counts every key press judged during guessing, Stats_GoodCnt only accepted
    ''' ones; only CMD_Reset zeroes them.
    ''' </summary>
    Dim Stats_TryCnt As Integer
    Dim Stats_GoodCnt As Integer

    Private Sub FRM_PerfectPitch_Polyphony_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        UC_GO_Button.Shutdown()
        MIDIMaster.ShutUp()
        Progress_Poly.QuitExercise()
    End Sub

    Private Sub FRM_PerfectPitch_Polyphony_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MIDIMaster.AutoNotesOFFDelayms = 2000

        ' Gives CMB_Polyphony.Text a value before GO converts it with CByte.
        CMB_Polyphony.SelectedIndex = 0
    End Sub

    Private Sub UC_GO_Button_GO() Handles UC_GO_Button.GO
        GO()
    End Sub

    Private Sub UC_GO_Button_REGO() Handles UC_GO_Button.REGO
        GO()
    End Sub

    Sub GO()
        ' A new pattern is drawn only after the last one is fully guessed; otherwise the same
        ' pattern is silenced and replayed.
        If Progress_Poly.DoneGuessing = True Then
            CtL_Piano.ResetColors()
            Progress_Poly.GeneratePattern(CByte(CMB_Polyphony.Text))
            MIDIMaster.PlayPattern(Progress_Poly.CurPattern)
            UC_GO_Button.State = UC_GO_Button.eState.REGO
        Else
            MIDIMaster.ShutUp()
            MIDIMaster.PlayPattern(Progress_Poly.CurPattern)
        End If

        RefreshDisplay()
    End Sub

    Sub TryANote(ByVal MIDInote As Byte)
        If Progress_Poly.DoneGuessing = False Then
            Dim bRight As Boolean
            Dim N1 As Note

            N1 = New Note(MIDInote)
            bRight = Progress_Poly.Digest(N1)

            If bRight = True Then
                CTL_Piano_Helper_AI_Colors.Colorize(CtL_Piano, New Pattern(N1))
                Stats_GoodCnt += 1
                ' The button flips back to Go only once Digest reports the pattern finished.
                If Progress_Poly.DoneGuessing Then UC_GO_Button.State = UC_GO_Button.eState.Go
            Else
                CTL_Piano_Helper_AI_Colors.ColorizeBad(CtL_Piano, New Pattern(N1))
            End If

            Stats_TryCnt += 1
        End If

        RefreshDisplay()
    End Sub

    Sub RefreshDisplay()

    End Sub

    Private Sub CtL_Piano_NoteDown(ByVal NoteID As Byte) Handles CtL_Piano.NoteDown
        ' The key always sounds, even when TryANote ignores it after guessing is done.
        MIDIMaster.PlayNote(NoteID, 0.0F)
        TryANote(NoteID)
    End Sub

    Private Sub CtL_Piano_NoteUp(ByVal NoteID As Byte) Handles CtL_Piano.NoteUp
        MIDIMaster.StopNote(NoteID)
    End Sub

    Sub AudioFeedback()
    End Sub

    Private Sub CMD_X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_X.Click
        Me.Close()
    End Sub

    Private Sub CMD_Reponse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Reponse.Click
        CTL_Piano_Helper_AI_Colors.ColorizeAnswer(CtL_Piano, Progress_Poly.CurPattern)
    End Sub

    Private Sub CMD_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Reset.Click
        ' Clears Stats_Master as well as this form's counters.
        Stats_Master.Clear()

        Stats_TryCnt = 0
        Stats_GoodCnt = 0

        RefreshDisplay()
    End Sub

End Class
