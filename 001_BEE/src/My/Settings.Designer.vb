Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MIDI_In() As String
            Get
                Return CType(Me("MIDI_In"),String)
            End Get
            Set
                Me("MIDI_In") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MIDI_Out() As String
            Get
                Return CType(Me("MIDI_Out"),String)
            End Get
            Set
                Me("MIDI_Out") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Acoustic Grand Piano")>  _
        Public Property MIDI_Inst() As String
            Get
                Return CType(Me("MIDI_Inst"),String)
            End Get
            Set
                Me("MIDI_Inst") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("FR")>  _
        Public Property Langue() As String
            Get
                Return CType(Me("Langue"),String)
            End Get
            Set
                Me("Langue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MIDI_Echo() As Boolean
            Get
                Return CType(Me("MIDI_Echo"),Boolean)
            End Get
            Set
                Me("MIDI_Echo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MIDI_Inst_RND() As Boolean
            Get
                Return CType(Me("MIDI_Inst_RND"),Boolean)
            End Get
            Set
                Me("MIDI_Inst_RND") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>Acoustic Grand Piano</string><string>Bright Acoustic Piano</string><string>Electric Piano 1</string><string>Harpsichord</string><string>Celesta</string><string>Vibraphone</string><string>Marimba</string><string>Church Organ</string><string>Acoustic Guitar (nylon)</string><string>Violin</string><string>Cello</string><string>String Ensemble 1</string><string>Choir Aahs</string><string>Trumpet</string><string>French Horn</string><string>Alto Sax</string><string>Oboe</string><string>Clarinet</string><string>Flute</string><string>Pan Flute</string></ArrayOfString>")>  _
        Public Property MIDI_Inst_List() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("MIDI_Inst_List"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("MIDI_Inst_List") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?><ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""></ArrayOfString>")>  _
        Public Property NotesActives() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("NotesActives"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("NotesActives") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.BEE.My.MySettings
            Get
                Return Global.BEE.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
