''' <summary>
''' A setup control that lets the user switch intervals of a progress object's interval generator on
''' and off through checkboxes. SetDynamicObjects keeps the progress only when it implements
''' IF_HasIntervalGenerator, then syncs each checkbox's text and state from the interval whose index
''' is in its Tag. Checkbox changes write Active back and raise SetupChanged. Syncing only fills
''' checkboxes already collected by the Load handler.
''' </summary>
Public Class UC_IntervalsToUse
    Inherits System.Windows.Forms.UserControl
    Implements IF_UserControl, IF_UserControl_Setup

    Public Event SetupChanged() Implements IF_UserControl_Setup.SetupChanged

    ''' <summary>
    ''' Nothing when the current progress has no interval generator; checkbox changes are then
    ''' ignored.
    ''' </summary>
    Private ProgressWithIG As Progress_BASE.IF_HasIntervalGenerator
    Private CHKs As New List(Of CheckBox)

#Region "Form"
    Private Sub UC_IntervalsToUse_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only direct child checkboxes are collected; each Tag is read as an interval index.
        CHKs = Me.Controls.OfType(Of CheckBox).ToList()
    End Sub

    Private Sub CHK_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHK_1.CheckedChanged, CHK_2.CheckedChanged, CHK_3.CheckedChanged, CHK_4.CheckedChanged, CHK_5.CheckedChanged, CHK_6.CheckedChanged, CHK_7.CheckedChanged, CHK_8.CheckedChanged, CHK_9.CheckedChanged, CHK_10.CheckedChanged, CHK_11.CheckedChanged
        If ProgressWithIG Is Nothing Then Exit Sub
        If sender.checked = False Then
            ' Active is not yet cleared here, so a count of one, with this box's interval active,
            ' means this box was the last active interval.
            If ProgressWithIG.IntervalGenerator(sender.Tag).Active And ProgressWithIG.IntervalGenerator.CountActive <= 1 Then
                MsgBox(Messages("[FR]Vous devez activer au moins un intervalle[EN]You have to activate at least one interval", Nothing), vbInformation)
                ' Setting Checked back re-enters this handler with True, so the interval stays
                ' active and the outer call stores True again.
                sender.checked = True
            End If
        End If
        ProgressWithIG.IntervalGenerator(sender.Tag).Active = sender.Checked
        ' Also fires when SyncWithIntervalGenerator sets Checked.
        RaiseEvent SetupChanged()
    End Sub
#End Region

#Region "UserControl"
    Public ReadOnly Property bmpUC_Type() As ebmpUC_Type Implements IF_UserControl.bmpUC_Type
        Get
            Return ebmpUC_Type.Setup
        End Get
    End Property

    Public Sub SetDynamicObjects(ByRef Progress As Progress_BASE) Implements IF_UserControl.SetDynamicObjects
        If (TypeOf Progress Is Progress_BASE.IF_HasIntervalGenerator) = False Then
            ProgressWithIG = Nothing
            Exit Sub
        Else
            ProgressWithIG = Progress
            SyncWithIntervalGenerator()
        End If
    End Sub

    Public Sub Shutdown() Implements IF_UserControl.Shutdown
    End Sub

    Private Sub SyncWithIntervalGenerator()
        Dim intervalnumber As Int32
        Dim ig As IntervalGenerator = ProgressWithIG.IntervalGenerator

        ' Intervals 0 and 12 are forced inactive whatever the checkboxes show.
        ig(0).Active = False
        ig(12).Active = False

        For i As Int32 = 0 To CHKs.Count - 1
            intervalnumber = CHKs(i).Tag
            CHKs(i).Text = ig(intervalnumber).ToString
            ' Setting Checked fires CHK_CheckedChanged, which writes the same value back to Active
            ' and raises SetupChanged.
            CHKs(i).Checked = ig(intervalnumber).Active
        Next
    End Sub
#End Region

End Class
