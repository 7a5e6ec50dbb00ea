' Lets a form's controls switch between stored layouts. As an extender provider it attaches
' Profilable, Signature, ProfileData and Visible properties to every control. Each get or set goes
' through the AControls registry, which creates one AControl record per control name on first use.
' SaveProfile walks every record and, for profilable controls, stores the properties named in its
' Signature as a ProfileData string. ApplyProfile walks the records again and either restores that
' string or hides the control.
Imports System.ComponentModel

<ProvideProperty("Profilable", GetType(Windows.Forms.Control))> _
<ProvideProperty("Signature", GetType(Windows.Forms.Control))> _
<Designer(GetType(COM_ControlProfilerDesigner))> _
<ProvideProperty("ProfileData", GetType(Windows.Forms.Control))> _
<ProvideProperty("Visible", GetType(Windows.Forms.Control))> _
Public Class COM_ControlProfiler
    Inherits System.ComponentModel.Component
    Implements IExtenderProvider

    ''' <summary>
    ''' Registry of per-control records shared by all the extender getters and setters, with one
    ''' entry per distinct control name.
    ''' </summary>
    Public Class AControls
        Public Controls As New Dictionary(Of String, AControl)

        ''' <summary>
        ''' Returns the record for the control's name, creating and adding it on first request, so
        ''' reading any extended property is enough to register a control. Two controls with the
        ''' same Name share one record, and that record keeps the control it was created with.
        ''' Returns Nothing for a null control.
        ''' </summary>
        Public Function FindOrCreate(ByVal ThisCtl As Windows.Forms.Control) As AControl
            If ThisCtl Is Nothing Then Return Nothing

            Dim Fullname As String = AControl.GetFullName(ThisCtl)
            If Controls.ContainsKey(Fullname) Then
                Return Controls(Fullname)
            Else
                Dim NewC As New AControl(ThisCtl)
                Controls.Add(Fullname, NewC)
                Return NewC
            End If
        End Function

        ''' <summary>
        ''' Each record decides for itself whether to act, so controls that are not profilable are
        ''' skipped here without any filtering.
        ''' </summary>
        Public Sub SerializeThemAll()
            Dim Tmp As AControl
            For Each Tmp In Controls.Values
                Tmp.Serialize()
            Next
        End Sub
        Public Sub DeSerializeThemAll()
            Dim Tmp As AControl
            For Each Tmp In Controls.Values
                Tmp.DeSerialize()
            Next
        End Sub
    End Class
    ''' <summary>
    ''' Holds one control's extended property values together with its stored profile string.
    ''' </summary>
    Public Class AControl

        '/////////////////////////////////////////////////////////////////////////////////////////
#Region " Public Vars "
        Public Control As Windows.Forms.Control

#End Region
        Public Property Signature() As String
            Get
                Return _Signature
            End Get
            Set(ByVal value As String)
                _Signature = value
            End Set
        End Property

        Public ReadOnly Property FullName() As String
            Get
                Return _FullName
            End Get
        End Property

        Public Property Profilable() As Boolean
            Get
                Return _Profilable
            End Get
            Set(ByVal value As Boolean)
                _Profilable = value
            End Set
        End Property


        Public Property Visible() As Boolean
            Get
                Return _Visible
            End Get
            Set(ByVal Value As Boolean)
                _Visible = Value
            End Set
        End Property
        '/////////////////////////////////////////////////////////////////////////////////////////
#Region " Private Vars "
        ''' <summary>
        ''' Semicolon-separated property names passed to the serializer; by default the control's
        ''' size and position.
        ''' </summary>
        Private _Signature As String = "Height;Width;Top;Left"
        Private _FullName As String
        Private _Profilable As Boolean
        ''' <summary>
        ''' A new record starts visible, so ApplyProfile restores it rather than hiding it.
        ''' </summary>
        Private _Visible As Boolean = True
#End Region

        '/////////////////////////////////////////////////////////////////////////////////////////

        Public Sub New(ByRef Ctl As Windows.Forms.Control)
            Control = Ctl
            ' The name is captured once, so renaming the control later changes neither this
            ' record's key nor the name passed to SaveState.
            _FullName = AControl.GetFullName(Ctl)
        End Sub


        Public Sub Serialize()
            ' Nothing is captured for a control that is not marked profilable, and any earlier
            ' ProfileData is left as it was.
            If _Profilable = False Then Exit Sub
            _ProfileData = PartialObjectSerializer.SaveState(_FullName, Control, _Signature)

        End Sub
        Public Sub DeSerialize()
            If _Profilable = False Then Exit Sub
            ' A visible record restores the stored properties and then forces the control to be
            ' shown, which undoes an earlier hide by a profile whose Visible is False.
            If _Visible Then
                PartialObjectSerializer.LoadState(_ProfileData, Control)
                Control.Visible = True
            Else
                ' When no profile has been stored yet, the current state is captured before
                ' hiding, so the values from before shrinking are kept; e.g. a 120x30 control is
                ' recorded as 120x30, then hidden and sized 0x0.
                If String.IsNullOrEmpty(_ProfileData) Then Serialize()
                Control.Visible = False
                Control.Size = New Drawing.Size(0, 0)

            End If
        End Sub

        ''' <summary>
        ''' Key used both for the registry and for the serializer. It is only the control's Name, so
        ''' it tells controls apart only as far as their names differ.
        ''' </summary>
        Public Shared Function GetFullName(ByVal OfThisControl As System.Windows.Forms.Control) As String
            Return OfThisControl.Name
        End Function

        Private _ProfileData As String
        Public Property ProfileData() As String
            Get
                Return _ProfileData
            End Get
            Set(ByVal value As String)
                _ProfileData = value
            End Set
        End Property
    End Class

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' Runs the parameterless constructor first, so the registry and the components container
        ' exist before this component joins the container.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub
    ''' <summary>
    ''' Record registry, initialized before any constructor body runs, so extender calls always find
    ''' it.
    ''' </summary>
    Private Controls As New AControls
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub


    ''' <summary>
    ''' Every Windows Forms control, including the form itself, receives the four extended
    ''' properties.
    ''' </summary>
    Public Function CanExtend(ByVal extendee As Object) As Boolean Implements System.ComponentModel.IExtenderProvider.CanExtend
        Return TypeOf extendee Is Windows.Forms.Control
    End Function

    Public Function GetVisible(ByVal ThisCtl As Windows.Forms.Control) As Boolean
        ' A null control reports True, which matches the default of a new record.
        If ThisCtl Is Nothing Then Return True
        Return Controls.FindOrCreate(ThisCtl).Visible
    End Function
    Public Sub SetVisible(ByVal ThisCtl As Windows.Forms.Control, ByVal Value As Boolean)
        If ThisCtl Is Nothing Then Exit Sub
        Controls.FindOrCreate(ThisCtl).Visible = Value
    End Sub


    Public Function GetProfilable(ByVal ThisCtl As Windows.Forms.Control) As Boolean
        If ThisCtl Is Nothing Then Return True
        Return Controls.FindOrCreate(ThisCtl).Profilable
    End Function
    Public Sub SetProfilable(ByVal ThisCtl As Windows.Forms.Control, ByVal Value As Boolean)
        If ThisCtl Is Nothing Then Exit Sub
        Controls.FindOrCreate(ThisCtl).Profilable = Value
    End Sub



    Public Function GetProfileData(ByVal ThisCtl As Windows.Forms.Control) As String
        If ThisCtl Is Nothing Then Return True
        Return Controls.FindOrCreate(ThisCtl).ProfileData
    End Function
    Public Sub SetProfileData(ByVal ThisCtl As Windows.Forms.Control, ByVal Value As String)
        If ThisCtl Is Nothing Then Exit Sub
        Controls.FindOrCreate(ThisCtl).ProfileData = Value
    End Sub

    Public Function GetSignature(ByVal ThisCtl As Windows.Forms.Control) As String
        If ThisCtl Is Nothing Then Return True
        Return Controls.FindOrCreate(ThisCtl).Signature
    End Function
    Public Sub SetSignature(ByVal ThisCtl As Windows.Forms.Control, ByVal Value As String)
        If ThisCtl Is Nothing Then Exit Sub
        Controls.FindOrCreate(ThisCtl).Signature = Value
    End Sub


    ''' <summary>
    ''' Captures the current layout of every profilable control into its ProfileData.
    ''' </summary>
    Public Sub SaveProfile()
        Controls.SerializeThemAll()
    End Sub

    ''' <summary>
    ''' Restores or hides each profilable control according to its ProfileData and Visible setting.
    ''' Controls that never got a record are left untouched.
    ''' </summary>
    Public Sub ApplyProfile()
        Controls.DeSerializeThemAll()
    End Sub
End Class
