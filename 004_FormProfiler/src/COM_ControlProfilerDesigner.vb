' Design-time companion of COM_ControlProfiler. Initialize binds it to the profiler instance and
' publishes two designer verbs: one saves the current control layout into the profile, and one
' shows usage text. DoDefaultAction applies the stored profile to the form. Initialize must run
' before any verb or default action, since they all use the instance it stores.
Option Strict On

Public Class COM_ControlProfilerDesigner
    Implements System.ComponentModel.Design.IDesigner

    Private _Component As System.ComponentModel.IComponent
    Public ReadOnly Property Component() As System.ComponentModel.IComponent Implements System.ComponentModel.Design.IDesigner.Component
        Get
            Return _Component
        End Get
    End Property

    Private _COM_ControlProfiler As COM_ControlProfiler
    ''' <summary>
    ''' The designer's default action, which the usage text ties to double-clicking the component,
    ''' so the layout on the design surface changes at once to the saved profile.
    ''' </summary>
    Public Sub DoDefaultAction() Implements System.ComponentModel.Design.IDesigner.DoDefaultAction
        _COM_ControlProfiler.ApplyProfile()
    End Sub

    Public Sub Initialize(ByVal component As System.ComponentModel.IComponent) Implements System.ComponentModel.Design.IDesigner.Initialize
        _Component = component
        ' CType throws if the designer is attached to anything other than a COM_ControlProfiler,
        ' so the designer works only with that component.
        _COM_ControlProfiler = CType(component, COM_ControlProfiler)

        ' Each verb is added to myVerbs, which the Verbs property hands to the design environment
        ' as a command on the component.
        SaveProfileVerb = New System.ComponentModel.Design.DesignerVerb("Save profile", AddressOf Me.SaveProfileVerbClicked)
        myVerbs.Add(SaveProfileVerb)
        HelpVerb = New System.ComponentModel.Design.DesignerVerb("How to use ControlProfiler", AddressOf Me.HelpVerbClicked)
        myVerbs.Add(HelpVerb)
    End Sub

    ''' <summary>
    ''' Created along with the designer, so the collection exists before Initialize fills it.
    ''' </summary>
    Private myVerbs As New System.ComponentModel.Design.DesignerVerbCollection
    Public ReadOnly Property Verbs() As System.ComponentModel.Design.DesignerVerbCollection Implements System.ComponentModel.Design.IDesigner.Verbs
        Get
            Return myVerbs
        End Get
    End Property
    Private SaveProfileVerb As System.ComponentModel.Design.DesignerVerb
    Public Sub SaveProfileVerbClicked(ByVal sender As Object, ByVal e As EventArgs)
        _COM_ControlProfiler.SaveProfile()
    End Sub

    Private HelpVerb As System.ComponentModel.Design.DesignerVerb
    Public Sub HelpVerbClicked(ByVal sender As Object, ByVal e As EventArgs)
        ' Usage text built one line at a time and shown in an informational message box.
        Dim MB As String = ""
        MB &= "ControlProfiler (c)2010 Contoso Tools" & vbNewLine
        MB &= "------------------------------" & vbNewLine
        MB &= " * Saves and restore the controls' positions on a form." & vbNewLine
        MB &= " * Use many instances of FormProfiler to switch from one layout to another. (in design-time and run-time)" & vbNewLine
        MB &= " * In design-time:" & vbNewLine
        MB &= " * Double-click the component to apply the profile to the form." & vbNewLine
        MB &= " * A property named ProfileData is added to the parent form" & vbNewLine
        MB &= " * In run-time:" & vbNewLine
        MB &= " * Use ControlProfiler.ApplyProfile" & vbNewLine

        MsgBox(MB, MsgBoxStyle.Information, "ControlProfiler (c) 2010 Contoso Tools")

    End Sub

    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' The flag is set on the first call, and later calls find it already set.
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Do not change or add Overridable overrides for the below code.  
    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' Finalization is suppressed because disposal has already run.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
