' Shows, for each of twelve notes, how many recorded guesses were good out of how many were made,
' as a label and a percentage bar. UpdateData regroups the shared Stats collection on every call
' and rewrites all controls; the other interface members do nothing.
Option Explicit On
Imports BEE.Stats_Master

Public Class UC_ScoreByNotePanel
    Implements IF_UserControl, IF_UserControl_UserFeedback

    Public ReadOnly Property bmpUC_Type() As ebmpUC_Type Implements IF_UserControl.bmpUC_Type
        Get
            Return ebmpUC_Type.UserFeedback
        End Get
    End Property

    Public Sub SetDynamicObjects(ByRef Progress As Progress_BASE) Implements IF_UserControl.SetDynamicObjects
    End Sub

    Public Sub Shutdown() Implements IF_UserControl.Shutdown
    End Sub

    Public Sub ShowAnswer() Implements IF_UserControl_UserFeedback.ShowAnswer
    End Sub

    Public Sub UpdateData() Implements IF_UserControl_UserFeedback.UpdateData
        Dim iCount As Integer
        Dim iGoodAnswers As Integer
        ' Groups guesses by the NoteID of the first pattern element, counting entries and those
        ' whose quality flags include Guess_Result.
        Dim Qry As Object = From zStat In Stats _
                  Group By Note = zStat.Patt2Guess(0).NoteID Into ByNoteStats = Group, _
                      Count(), _
                      GoodAnswers = Count(zStat.bmpGuessQuality And ebmpGuessQuality.Guess_Result)
        ' Sorting by numeric Tag makes array index match note number, so each Tag must parse as a
        ' byte.
        Dim lblArray() As Label = Me.Controls.OfType(Of Label)().Where(Function(ctl) ctl.Name.StartsWith("LBL_PTS_")).OrderBy(Function(ctl) CByte(ctl.Tag)).ToArray
        Dim ProgArray() As ProgressBar.CTL_ProgressBar = Me.Controls.OfType(Of ProgressBar.CTL_ProgressBar)().Where(Function(ctl) ctl.Name.StartsWith("PROG_")).OrderBy(Function(ctl) CByte(ctl.Tag)).ToArray
        'init progress bar, clear label
        For i As Integer = 0 To 11
            lblArray(i).Text = "000" & vbCrLf & "000"
            ProgArray(i).Value = 0
        Next
        Dim row
        For Each row In Qry
            iCount = row.count
            iGoodAnswers = row.goodanswers
            ' Note indexes directly, so it must be 0 to 11; 7 good of 12 shows "007" over "012".
            lblArray(row.Note).Text = iGoodAnswers.ToString("000") & vbCrLf & iCount.ToString("000")
            If iCount = 0 Then
                ProgArray(row.Note).Value = 0
            Else
                ' For example, 3 good of 4 gives 75.
                ProgArray(row.Note).Value = CByte(iGoodAnswers / iCount * 100)
            End If
        Next
    End Sub
End Class
