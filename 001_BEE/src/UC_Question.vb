' Shows the current question as text labels. SetDynamicObjects stores the progress object, and
' UpdateData later reads its current pattern to fill the labels. Interval exercises are the only
' kind that fill them.
Option Strict On

Public Class UC_Question
    Implements IF_UserControl
    Implements IF_UserControl_UserFeedback

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

#Region "IF_UserControl"
    Public ReadOnly Property bmpUC_Type() As ebmpUC_Type Implements IF_UserControl.bmpUC_Type
        Get
            Return ebmpUC_Type.UserFeedback
        End Get
    End Property

    Private Progress As Progress_BASE
    Public Sub SetDynamicObjects(ByRef Progress As Progress_BASE) Implements IF_UserControl.SetDynamicObjects
        Me.Progress = Progress
    End Sub

    Public Sub Shutdown() Implements IF_UserControl.Shutdown
    End Sub
#End Region

    Public Sub UpdateData() Implements IF_UserControl_UserFeedback.UpdateData
        If Progress Is Nothing Then Return
        If Progress.CurPattern Is Nothing Then Return

        ' Other progress types leave the labels unchanged. The CType throws InvalidCastException
        ' if an interval progress holds a pattern that is not a PatternInterval.
        If TypeOf Progress Is Progress_Theory_Interval Then
            Dim p As PatternInterval = CType(Progress.CurPattern, PatternInterval)
            LBL_Tonique.Text = p.Tonique.ToString
            LBL_Intervalle.Text = p.Interval.ToString
        End If
    End Sub

    Public Sub ShowAnswer() Implements IF_UserControl_UserFeedback.ShowAnswer

    End Sub
End Class
