' Serves as the application's launcher menu. On load it appends the application version to the
' title bar and initialises MIDI through MIDIMaster before any button can be clicked, so that
' setup comes before every exercise form opened here. Each button opens another form through its
' Visual Basic default instance. Some use ShowDialog, which blocks this menu until that form
' closes. Others set Visible, which leaves the menu usable alongside them.
Partial Public Class FRM_Main
#Region ""
#Region "Main"
    ''' <summary>
    ''' The application that closes.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CMD_X_Click( _
         ByVal sender As System.Object, _
         ByVal e As System.EventArgs) _
         Handles CMD_X.Click


        ' Application serra fermi
        End
    End Sub

#End Region
#End Region
#Region "Perfect Pitch"
    Private Sub FRM_Main_Load( _
     ByVal sender As System.Object, _
     ByVal e As System.EventArgs) _
     Handles Me.Load

        ' The four-part version string is appended straight after the designer title with no
        ' separator.
        Me.Text &= My.Application.Info.Version.ToString

        ' la dll midiWrapper
        MIDIMaster.InitMIDI()

    End Sub

    ''' <summary>
    ''' Setting Visible shows the form modelessly, and because the default instance is reused,
    ''' repeated clicks bring back the same form rather than opening a second one.
    ''' </summary>
    Private Sub CMD_PerfectPitch_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles CMD_PerfectPitch.Click

        ' Options
        FRM_PerfectPitch_Monophony.Visible = True

    End Sub

    ''' <summary>
    ''' ShowDialog blocks this menu until the tuning form is closed.
    ''' </summary>
    Private Sub CMD_TuneIt_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
      Handles CMD_TuneIt.Click

        ' Options
        FRM_TuneIt.ShowDialog()


    End Sub
#End Region

#Region "MIDI / Options"
    ''' <summary>
    ''' Any result other than Abort, such as OK or Cancel, returns to the menu and keeps the
    ''' application running.
    ''' </summary>
    Private Sub CMD_MIDI_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles CMD_MIDI.Click

        ' Options; Abort when a new language is to take effect at once (FRM_Settings).
        If FRM_Settings.ShowDialog() = DialogResult.Abort Then Application.Exit()

    End Sub
#End Region

#Region "Théorie/Quizz"
    Private Sub CMD_Theorie_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles CMD_Theorie.Click

        ' Options
        FRM_Theorie.ShowDialog()
    End Sub
#End Region


#Region "Crédits"
    Private Sub CMD_Credits_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles CMD_Credits.Click

        ' Modal, so the menu waits until the credits dialog closes itself.
        FRM_Credits.ShowDialog()

    End Sub

#End Region

#Region "TEMPORAIRE / TESTS"
    Private Sub Button1_Click( _
     ByVal sender As System.Object, _
     ByVal e As System.EventArgs) _
     Handles Button1.Click


        ' Shown modelessly through its default instance, like the Perfect Pitch forms.
        Form1.Visible = True
    End Sub
#End Region

#Region "Perfect Chords"
    Private Sub CMD_PerfectChords_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
      Handles CMD_PerfectChords.Click

        'Options
        FRM_PerfectChords.ShowDialog()
    End Sub
#End Region

#Region "MISE A JOUR"
    Private Sub CMD_Update_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles CMD_Update.Click


    End Sub
#End Region
#Region "Perfect Pitch (Poly)"
    ''' <summary>
    ''' Modeless like the monophonic form, so both variants can stay open together.
    ''' </summary>
    Private Sub CMD_PPitch_Poly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_PPitch_Poly.Click
        ' Options
        FRM_PerfectPitch_Polyphony.Visible = True
    End Sub
#End Region
#Region "Perfect Pitch (Poly, 2nd)"
    Private Sub CMD_PerfectPitch_Distinction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_PerfectPitch_Distinction.Click
        'options
        FRM_PerfectPitch_Distinction.Visible = True
    End Sub

#End Region
#Region "a Unique form"
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Modeless, and the same default instance is shown again on each click.
        FRM_A_Unique_form.Visible = True
    End Sub
#End Region

End Class
