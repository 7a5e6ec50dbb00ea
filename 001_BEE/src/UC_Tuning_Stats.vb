' Draws tuning guesses from the collected stats as needles on VU meters, each meter picked by the
' guessed tonic's NoteID. Load collects the meters whose Tag is numeric, ordered by that Tag.
' UpdateData clears twelve meters, adds a tomato needle for each PatternTuning guess in Stats,
' then a white needle for the last one.
Imports VuMeter

Public Class UC_Tuning_Stats
    Implements IF_UserControl
    Implements IF_UserControl_UserFeedback

    
    Private VUs As New List(Of CTL_VuMeter)

    Private Sub UC_Tuning_Stats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' List position follows Tag order and untagged meters are skipped, so UpdateData expects
        ' twelve tagged meters indexed 0 to 11.
        VUs = (From Z As CTL_VuMeter In Me.Controls.OfType(Of CTL_VuMeter)() Where IsNumeric(Z.Tag) Order By CByte(Z.Tag)).ToList
    End Sub

    Public ReadOnly Property bmpUC_Type() As ebmpUC_Type Implements IF_UserControl.bmpUC_Type
        Get
            Return ebmpUC_Type.UserFeedback
        End Get
    End Property

    Public Sub SetDynamicObjects(ByRef Progress As Progress_BASE) Implements IF_UserControl.SetDynamicObjects
        Select Case Progress.GetType.FullName
            Case GetType(Progress_PerfectPitch_Tuning).FullName

            Case Else

        End Select
    End Sub

    Public Sub Shutdown() Implements IF_UserControl.Shutdown

    End Sub

    Public Sub UpdateData() Implements IF_UserControl_UserFeedback.UpdateData
        For i As Integer = 0 To 11
            VUs(i).RemoveNeedles()
        Next

        Dim tTune As PatternTuning
        For Each S As Stats_Master.tStat In Stats_Master.Stats

            If GetType(PatternTuning).IsAssignableFrom(S.PattGuessed.GetType) Then
                tTune = S.PattGuessed
                ' Tuning is scaled and offset to a needle value: Tuning 0.25 gives 1250 and -0.5
                ' gives 500, with CInt rounding.
                VUs(tTune.Tonique.NoteID).NewNeedle(CInt(tTune.Tuning * 1000 + 1000), Color.Tomato)
            End If
        Next

        ' Without a last guess there is no white needle to draw.
        If Stats_Master.LastStat.PattGuessed Is Nothing Then Exit Sub
        If GetType(PatternTuning).IsAssignableFrom(Stats_Master.LastStat.PattGuessed.GetType) Then
            tTune = Stats_Master.LastStat.PattGuessed
            VUs(tTune.Tonique.NoteID).NewNeedle(CInt(tTune.Tuning * 1000 + 1000), Color.White)
        End If
    End Sub

    Public Sub ShowAnswer() Implements IF_UserControl_UserFeedback.ShowAnswer

    End Sub
End Class
