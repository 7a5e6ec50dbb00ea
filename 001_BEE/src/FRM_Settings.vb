Public Class FRM_Settings
    Private Sub CMD_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_OK.Click
        'Saving configuration (because binding snippets...)
        My.Settings.MIDI_In = CMB_InputDevices.Text
        My.Settings.MIDI_Out = CMB_OutputDevices.Text
        My.Settings.MIDI_Inst = CMB_Instruments.Text
        My.Settings.MIDI_Echo = CHK_InputEcho.Checked
        My.Settings.MIDI_Inst_RND = CHK_Instrument_RND.Checked

        ' Runs after every setting is written, so My.Settings already holds the new choices.
        MIDIMaster.InitMIDI()
        Me.Close()
    End Sub

    Private Sub FRM_Settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Initialiser les valeurs à leur valeur de configuration
        'On commence par les listes déroulantes.

        Dim strMIDI_Out As System.Collections.Specialized.StringCollection
        Dim strMIDI_In As System.Collections.Specialized.StringCollection
        Dim i As Integer
        Dim strRef As String
        Dim strDev As String
        Dim strDev2 As String
        Dim Rad As RadioButton

        ' Keeps the language handler from acting while the form fills itself, since checking
        ' RAD_Lang_FR below raises CheckedChanged and would otherwise save a language and offer a
        ' restart.
        FormLoaded = False
        'Tout d'abord je charge les sorties MIDI
        strMIDI_Out = MIDIMaster.GetMIDIOutDevices
        strMIDI_In = MIDIMaster.GetMIDIInDevices

        CMB_OutputDevices.Items.Clear()
        For Each strDev In strMIDI_Out
            CMB_OutputDevices.Items.Add(strDev)
        Next strDev
        If CMB_OutputDevices.Items.Count > 0 Then
            CMB_OutputDevices.Text = strMIDI_Out(0)
        End If

        CMB_InputDevices.Items.Clear()
        For Each strDev2 In strMIDI_In
            CMB_InputDevices.Items.Add(strDev2)
        Next strDev2
        If CMB_InputDevices.Items.Count > 0 Then
            CMB_InputDevices.Text = strMIDI_In(0)
        End If

        CMB_Instruments.Items.Clear()
        For i = 0 To My.Settings.MIDI_Inst_List.Count - 1
            CMB_Instruments.Items.Add(My.Settings.MIDI_Inst_List(i))
        Next i

        ' The saved names are applied after the lists are filled, so they replace the first-device
        ' default set above.
        CMB_Instruments.Text = My.Settings.MIDI_Inst
        CMB_OutputDevices.Text = My.Settings.MIDI_Out
        CMB_InputDevices.Text = My.Settings.MIDI_In
        CHK_InputEcho.Checked = My.Settings.MIDI_Echo
        CHK_Instrument_RND.Checked = My.Settings.MIDI_Inst_RND

        'Je traite la langue maintenant.

        strRef = My.Settings.Langue

        'default:
        RAD_Lang_FR.Checked = True

        ' Every control in GRP_Langue is cast to RadioButton, so adding any other kind of control
        ' to that group throws here. If no Tag matches the saved language, French stays checked.
        For Each Rad In GRP_Langue.Controls
            If (Rad.Tag = strRef) Then
                Rad.Checked = True
                Exit For
            End If
        Next

        FormLoaded = True
    End Sub

    Private Sub CMB_Instruments_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'Choix ou modification d'un instrument
        MIDIMaster.Instrument = CMB_Instruments.Text

    End Sub

    Private Sub CMD_X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_X.Click
        Me.Close()
    End Sub

    Private Sub RAD_Lang_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAD_Lang_FR.CheckedChanged, RAD_Lang_EN.CheckedChanged
        'Ici, traitement du changement de langue
        Dim New_Lang As String
        Dim Rad As RadioButton


        If (FormLoaded) Then
            Rad = sender

            New_Lang = Rad.Tag

            ' CheckedChanged fires for both the button being unchecked and the one being checked;
            ' only the checked one saves and prompts.
            If (Rad.Checked) Then
                My.Settings.Langue = New_Lang
                If (MsgBox(Messages("[FR]Vous devez redémarrer l'application pour que les changements prennent effet. Redémarrer maintenant ?[EN]You have restart the application for changes to take effect. Restart now?", New_Lang), MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
                    ' Under Mono, Restart called from this dialog leaves BEE running with no window, and the
                    ' new BEE hands itself over to it as the single instance and ends. Abort has the main menu
                    ' end BEE, which saves the settings; BEE starts again once it has ended.
                    AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Application.Restart()
                    Me.DialogResult = DialogResult.Abort
                End If
            End If

        End If
    End Sub
    Dim FormLoaded As Boolean = False
End Class
