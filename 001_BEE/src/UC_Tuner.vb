''' <summary>
''' Lets the user tune a pitch bend between -1 and 1 with a scroll bar that covers only a random
''' part of that range, then submit the result. Setup stores the pattern, picks a window holding
''' both 0 and the pattern's tuning, and positions the bar. Scrolling or a preset button sets Value,
''' which clamps it, sends the bend to MIDIMaster and shows the number on the accept button. Accept
''' raises UserInput with a PatternTuning built from Setup's tonic and the current Value, so Setup
''' must run first. The mode combo switches the attached progress object between Exercice and
''' Pratique, and Pratique shows preset buttons and resets.
''' </summary>
Public Class UC_Tuner
    Implements IF_UserControl
    Implements IF_UserControl_UserInput
    Implements IF_UserControl_Setup
    Implements IF_UserControl_UserFeedback

    ''' <summary>
    ''' A part of -1..1 given as Start plus Width, which the scroll bar spans. Each setter clamps
    ''' only its own value, so Start+Width is not held to 1.
    ''' </summary>
    Private Class Window
        Private _Start As Single = -1
        Private _Width As Single = 2

        Public Property Start() As Single
            Get
                Return _Start
            End Get
            Set(ByVal value As Single)
                If value < -1 Then value = -1
                If value > 1 Then value = 1
                _Start = value
            End Set
        End Property

        Public Property Width() As Single
            Get
                Return _Width
            End Get
            Set(ByVal value As Single)
                If value < 0 Then value = 0
                If value > 2 Then value = 2
                _Width = value
            End Set
        End Property

        Public Sub New()

        End Sub

        ''' <summary>
        ''' Accepts the two ends in either order: Window(0.3, -0.2) gives Width 0.5 and Start -0.2.
        ''' </summary>
        Public Sub New(ByVal Point1 As Single, ByVal Point2 As Single)
            Width = Math.Abs(Point1 - Point2)
            Dim Min As Single = Point1
            If Point2 < Min Then Min = Point2
            Start = Min
        End Sub
    End Class

    Public Event UserInput As IF_UserControl_UserInput.UserInputEventHandler Implements IF_UserControl_UserInput.UserInput
    Public Event SetupChanged As IF_UserControl_Setup.SetupChangedEventHandler Implements IF_UserControl_Setup.SetupChanged

    Private _PatternTuning As PatternTuning
    ''' <summary>
    ''' The range the scroll bar currently covers, starting as the full -1..1.
    ''' </summary>
    Private _Window As New Window(-1, 1)
    Private Progress As Progress_PerfectPitch_Tuning = Nothing
    Private _Value As Single = 0
    Private _MinWindowSize As Single = 0.5!

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub Reset()
        _Window = New Window(-1, 1)
        ' Through the setter, so the sound is bent back to the centre too.
        Value = 0
    End Sub

    Public Sub Setup(ByVal PatternTuning As PatternTuning)
        _PatternTuning = PatternTuning

        Dim Random As New Random()

        ' The width is at least MinWindowSize and at least the distance from 0 to the tuning, and
        ' at most 2, so the window can hold both points.
        Dim TotalMinWindowSize As Single = _MinWindowSize
        Dim ReferenceMinWindowSize As Single = Math.Abs(PatternTuning.Tuning)
        If ReferenceMinWindowSize > TotalMinWindowSize Then
            TotalMinWindowSize = ReferenceMinWindowSize
        End If

        _Window.Width = CSng(Random.NextDouble()) * (2 - TotalMinWindowSize) + TotalMinWindowSize

        Dim ReferenceWindow As New Window(0, PatternTuning.Tuning)

        ' Shift the window left of the reference start by a random offset between Min and RandMax,
        ' so its right end stays at or past the reference end and not past 1. Example: tuning 0.3
        ' and width 1 give Min 0 and RandMax 0.7, and an offset of 0.2 yields the window
        ' -0.2..0.8.
        Dim Max As Single
        Dim Min As Single
        Max = ReferenceWindow.Start
        Min = 0
        If Max + _Window.Width > 1 Then
            Min = Max + _Window.Width - 1
        End If
        Dim RandMax As Single = Max + _Window.Width - (ReferenceWindow.Start + ReferenceWindow.Width)
        Dim Value As Single = CSng(Random.NextDouble()) * (RandMax - Min) + Min

        _Window.Start = Max - Value

        ' Set on the field rather than the property, so no bend is sent and the accept caption is
        ' not updated here.
        _Value = PatternTuning.Tuning

        ApplyValueToTunerControl()

    End Sub

    Public Property Value() As Single
        Get
            Return Me._Value
        End Get
        Set(ByVal value As Single)
            ' The equality check runs before clamping, so an unchanged value skips the MIDI call.
            If value = Me._Value Then Return
            If value < -1 Then value = -1
            If value > 1 Then value = 1
            Me._Value = value
            ' Apply SoundOutput
            MOD_Global.MIDIMaster.BendIt(Me._Value)
            CMD_Accept.Text = Me._Value.ToString()
        End Set
    End Property

    Public Property MinWindowSize() As Single
        Get
            Return Me._MinWindowSize
        End Get
        Set(ByVal value As Single)
            If value < 0 Then value = 0
            If value > 2 Then value = 2
            Me._MinWindowSize = value
        End Set
    End Property

    Private Sub ApplyValueToTunerControl()
        ' Scales the value's place in the window to 0..1000. With window -0.2..0.8, value 0.3
        ' gives (0.3+0.2)/1*1000 = 500.
        HScrollBar.Value = CInt((Me._Value - _Window.Start) / _Window.Width * 1000)
    End Sub

    Private Sub HScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar.Scroll
        ' The scroll bar takes e.NewValue only after this event.
        Me.Value = CSng(e.NewValue / 1000 * _Window.Width + _Window.Start)
        ' Raised after the property has clamped and applied the value, so listeners get the value
        ' actually sent.
        RaiseEvent UserInput(IF_UserControl_UserInput.eInputType.Tuning, Me.Value)
    End Sub

    Private Sub CMB_Mode_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMB_Mode.SelectedValueChanged
        If Progress Is Nothing Then Return
        ' Index 0 selects Exercice, and any other index selects Pratique.
        If CMB_Mode.SelectedIndex = 0 Then
            Progress.Mode = Progress_PerfectPitch_Tuning.eModes.Exercice
        Else
            Progress.Mode = Progress_PerfectPitch_Tuning.eModes.Pratique
        End If

        Select Case Progress.Mode
            Case Progress_PerfectPitch_Tuning.eModes.Exercice
                CMD_Centre.Visible = False
                CMD_Moins25.Visible = False
                CMD_Moins50.Visible = False
                CMD_Plus25.Visible = False
                CMD_Plus50.Visible = False
            Case Progress_PerfectPitch_Tuning.eModes.Pratique
                CMD_Centre.Visible = True
                CMD_Moins25.Visible = True
                CMD_Moins50.Visible = True
                CMD_Plus25.Visible = True
                CMD_Plus50.Visible = True
                ' Restores the full window and value 0, and the ApplyValueToTunerControl call
                ' below then moves the bar to 500.
                Reset()
        End Select

        RaiseEvent SetupChanged()
        ApplyValueToTunerControl()
    End Sub

    Private Sub CMD_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Accept.Click
        ' Keeps the tonic from the pattern given to Setup, so this fails if Setup has not run.
        Dim Digest As New PatternTuning(_PatternTuning.Tonique, Me.Value)
        RaiseEvent UserInput(IF_UserControl_UserInput.eInputType.Digest, Digest)
    End Sub

    Private Sub CMD_SpeedTuning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Plus50.Click, CMD_Plus25.Click, CMD_Moins50.Click, CMD_Moins25.Click, CMD_Centre.Click
        ' Val reads the number at the start of the caption, so a caption of -50 gives -0.5.
        Me.Value = CSng(Val(sender.text) / 100)
        ApplyValueToTunerControl()
    End Sub

    Public ReadOnly Property bmpUC_Type() As ebmpUC_Type Implements IF_UserControl.bmpUC_Type
        Get
            Return ebmpUC_Type.UserInput
        End Get
    End Property

    Public Sub SetDynamicObjects(ByRef Progress As Progress_BASE) Implements IF_UserControl.SetDynamicObjects
        If GetType(Progress_PerfectPitch_Tuning).IsAssignableFrom(Progress.GetType()) Then
            ' Progress is stored before the combo index changes, so the mode handler, when raised
            ' by that change, does not return early.
            Me.Progress = CType(Progress, Progress_PerfectPitch_Tuning)
            CMB_Mode.SelectedIndex = Me.Progress.Mode
        Else
            Me.Progress = Nothing
        End If
    End Sub

    Public Sub Shutdown() Implements IF_UserControl.Shutdown
        'nothing
    End Sub

    Public Sub ShowAnswer() Implements IF_UserControl_UserInput.ShowAnswer, IF_UserControl_UserFeedback.ShowAnswer
        'nothing
    End Sub

    Public Sub UpdateData() Implements IF_UserControl_UserFeedback.UpdateData
        If Progress Is Nothing Then Return
        ' The mode combo is shown only once the progress object reports that guessing is done.
        CMB_Mode.Visible = Progress.DoneGuessing
    End Sub

End Class
