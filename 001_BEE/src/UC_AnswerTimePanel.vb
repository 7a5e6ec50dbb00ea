''' <summary>
''' Shows answer-time statistics from Stats_Master as a user-feedback control. UpdateData fills the
''' overall average label and every directly contained label whose name starts with LBL_SPD_; the
''' other interface members do nothing, so the labels change only when UpdateData is called.
''' </summary>
Public Class UC_AnswerTimePanel
    Implements IF_UserControl
    Implements IF_UserControl_UserFeedback

#Region "IF_UserControl"
    Public ReadOnly Property bmpUC_Type() As ebmpUC_Type Implements IF_UserControl.bmpUC_Type
        Get
            Return ebmpUC_Type.UserFeedback
        End Get
    End Property

    Public Sub SetDynamicObjects(ByRef Progress As Progress_BASE) Implements IF_UserControl.SetDynamicObjects

    End Sub

    Public Sub Shutdown() Implements IF_UserControl.Shutdown

    End Sub
#End Region
#Region "IF_UserControl_UserFeedback"
    Public Sub ShowAnswer() Implements IF_UserControl_UserFeedback.ShowAnswer

    End Sub

    Public Sub UpdateData() Implements IF_UserControl_UserFeedback.UpdateData
        Me.LBL_TempsReponseMoyen.Text = Stats_Master.CalcAvgAnsTime.TotalSeconds.ToString("0.0") & "s"

        For Each lbl In Me.Controls.OfType(Of Label)()
            If lbl.Name.StartsWith("LBL_SPD_") Then
                ' The label's Tag selects which note's average it shows. CByte throws if the Tag
                ' isn't a number from 0 to 255. A 2.36-second average displays as "2.4s".
                lbl.Text = Stats_Master.CalcAvgAnsTimeByNote(CByte(lbl.Tag)).TotalSeconds.ToString("0.0") & "s"
            End If
        Next lbl
    End Sub


#End Region

End Class
