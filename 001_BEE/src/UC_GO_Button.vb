Public Class UC_GO_Button
    Implements IF_UserControl
    Implements IF_UserControl_UserFeedback

#Region "Properties"

    '---------------------------------------------
    '           CMD_GO as Go or RegGo?
    '---------------------------------------------
    Public Enum eState
        Go
        Rego
    End Enum

    Private _Progress As Progress_BASE

    Private WithEvents TMR_AutoRepeat As New Timer
    Private _AutoRepeatEnabled As Boolean = True

    ''' <summary>
    ''' The delay is in whole seconds, while the timer holds milliseconds. 5000 ms reads as 5, and a
    ''' value of 255 gives 255000 ms.
    ''' </summary>
    Public Property AutoRepeatDelay() As Byte
        Get
            Return TMR_AutoRepeat.Interval / 1000
        End Get
        Set(ByVal Value As Byte)
            ' A Byte cannot be negative, so only zero is rejected, and it leaves the current
            ' interval unchanged.
            If Value <= 0 Then
                Exit Property
            End If
            TMR_AutoRepeat.Interval = CInt(Value * 1000)
        End Set
    End Property
    Public Property AutoRepeatEnabled() As Boolean
        Get
            Return _AutoRepeatEnabled
        End Get
        Set(ByVal Value As Boolean)
            _AutoRepeatEnabled = Value
        End Set
    End Property

    Private WithEvents TMR_AutoGODelay As New Timer
    Property AutoGO() As Boolean
        Get
            Return CHK_AutoGO.Checked
        End Get
        Set(ByVal Value As Boolean)
            CHK_AutoGO.Checked = Value
        End Set
    End Property

    Public Event GO()
    Public Event REGO()

    Private _State As eState
    Public Property State() As eState
        Get
            Return _State
        End Get
        Set(ByVal Value As eState)
            ' Setting the same state again does nothing, so it cannot schedule a second auto-go or
            ' restart the repeat timer.
            If Value = _State Then Exit Property
            _State = Value
            If (_State = eState.Go) Then
                ' In Go mode with AUTO checked, GO is clicked after a 750 ms delay instead of
                ' waiting for the user.
                If (AutoGO = True) Then           'Time out second then do auto go
                    DoAutoGO()
                End If
                CMD_GO.Text = "GO"
                TMR_AutoRepeat.Stop()
            End If
            If (_State = eState.Rego) Then
                If (AutoRepeatEnabled = True) Then            'Set Auto re-go if enabled
                    TMR_AutoRepeat.Start()
                End If
                CMD_GO.Text = "REGO"
            End If
        End Set
    End Property

#End Region

#Region "Public Methods"

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TMR_AutoRepeat.Interval = 5000
    End Sub

    '-------------------------------------------------------------------------------
    'Purpose: Do some common activities when GO button is click.
    '           Set GO text if GO mode
    '           Show scales if GO mode
    '           When state is changed then do following
    '           First-Does activity for GO mode or user hit GO
    '           Second-Does activity for REGO mode or user hit REGO
    '-------------------------------------------------------------------------------
    Private Sub CMD_GO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_GO.Click
        If (_State = eState.Go) Then
            RaiseEvent GO()
        ElseIf _State = eState.Rego Then
            RaiseEvent REGO()
        End If

        'Reset auto repeat timer to prevent autorepeat of REGO
        TMR_AutoRepeat.Stop()
        If (AutoRepeatEnabled = True) Then
            TMR_AutoRepeat.Start()
        End If
    End Sub

    Private Sub TMR_AutoRepeat_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_AutoRepeat.Tick
        ' This goes through the click path, which restarts the timer, so the round keeps replaying
        ' each interval until the timer is stopped.
        CMD_GO_Click(Nothing, Nothing)
    End Sub

#End Region

#Region "Interface Implements"

    Public ReadOnly Property bmpUC_Type() As ebmpUC_Type Implements IF_UserControl.bmpUC_Type
        Get
            Return ebmpUC_Type.Setup
        End Get
    End Property
    Public Sub SetDynamicObjects(ByRef Progress As Progress_BASE) Implements IF_UserControl.SetDynamicObjects
        _Progress = Progress
    End Sub
    Public Sub Shutdown() Implements IF_UserControl.Shutdown
        'Transition to quiz mode
        AutoGO = False          'No auto-go in quiz mode
        TMR_AutoRepeat.Stop()
        State = eState.Go      'Set for first round of quiz
    End Sub
    Public Sub UpdateData() Implements IF_UserControl_UserFeedback.UpdateData
        ' With no Progress set, the state stays as it is.
        If _Progress Is Nothing Then Exit Sub
        If (_Progress.DoneGuessing = True) Then
            State = eState.Go
        Else
            State = eState.Rego
        End If
    End Sub
    Sub ShowAnswer() Implements IF_UserControl_UserFeedback.ShowAnswer

    End Sub

#End Region

#Region "Private Methods"


    '-------------------------------------------------------------------------------
    'Purpose: Start a short delay, after which GO is clicked automatically.
    '-------------------------------------------------------------------------------
    Private Sub DoAutoGO()
        TMR_AutoGODelay.Interval = 750
        TMR_AutoGODelay.Start()
    End Sub
    Private Sub TMR_AutoGODelay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMR_AutoGODelay.Tick
        ' The timer is stopped first so one delay produces exactly one click.
        TMR_AutoGODelay.Stop()
        CMD_GO_Click(Nothing, Nothing)
    End Sub


#End Region

End Class
