''' <summary>
''' Shows the player's running score and win-streak length, both read from Stats_Master each time
''' UpdateData is called, plus a one-line feedback message whose colour is set by UpdateMessage. The
''' message label starts empty on load and keeps its last text until UpdateMessage is called again.
''' </summary>
Public Class UC_Bravo
    Implements IF_UserControl
    Implements IF_UserControl_UserFeedback


    Private Sub UC_Bravo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LBL_Message.Text = ""
    End Sub

    '-------------------------------------------------------------------------------
    'Purpose: Set all displayed data to the values contained in Stats_Master.
    '-------------------------------------------------------------------------------
    Public Sub UpdateData() Implements IF_UserControl_UserFeedback.UpdateData
        Dim Correct As Integer = Stats_Master.ListGoodAnswers.Count
        Dim Total As Integer
        Dim PercentBase As Single = 0

        Total = Stats_Master.CalcTotalGuesses
        ' With no guesses yet the percentage stays 0, so there is no division by zero. The /
        ' operator gives a floating result, so 3 correct of 4 total gives 75 and the label reads
        ' "3 / 4 = 75%".
        If Total > 0 Then PercentBase = ((Correct / Total) * 100)
        LBL_Score.Text = Correct.ToString + " / " + Total.ToString + " = " + PercentBase.ToString("0") + "%"

        LBL_WinStripeLength.Text = (Stats_Master.CalcWinStripLen).ToString
    End Sub
    Public Sub UpdateMessage(ByVal Message As String, ByVal GoodBad As Boolean)
        LBL_Message.Text = Message
        If GoodBad Then
            LBL_Message.ForeColor = Color.LimeGreen
        Else
            LBL_Message.ForeColor = Color.Red
        End If
    End Sub

#Region "Interface Implements"

    Public ReadOnly Property bmpUC_Type() As ebmpUC_Type Implements IF_UserControl.bmpUC_Type
        Get
            ' Reports this control as a user-feedback panel rather than a setup control.
            Return ebmpUC_Type.UserFeedback
        End Get
    End Property
    Public Sub SetDynamicObjects(ByRef Progress As Progress_BASE) Implements IF_UserControl.SetDynamicObjects
    End Sub
    Public Sub Shutdown() Implements IF_UserControl.Shutdown
    End Sub
    Sub ShowAnswer() Implements IF_UserControl_UserFeedback.ShowAnswer

    End Sub

#End Region
End Class
