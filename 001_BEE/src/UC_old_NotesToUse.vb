' A setup panel for the perfect-pitch exercise forms: it chooses which notes and octaves the
' parent form's pattern generator may use, along with a few option switches. On load it gathers
' the note checkboxes, restores the saved note selection from the application settings, and then
' wires each checkbox to push its state into ParentFormTemp.Progress.PatternGenerator and refresh
' the parent display. The octave combo reconfigures the generator's octaves in the same way. Every
' call into the parent is late-bound and guarded by ValidParentForm. Shutdown writes the checked
' notes back to the settings.
Option Explicit On
Option Infer Off

Public Class UC_old_NotesToUse
    Implements IF_UserControl
    Implements IF_UserControl_Setup

    Public Event SetupChanged As IF_UserControl_Setup.SetupChangedEventHandler Implements IF_UserControl_Setup.SetupChanged

    '    Cette variable est créée a la vlenr de refefer les deux utilisations du changement de status de check de leur notes. chk puis chk radom 
    Private ParentFormTemp As Object

    ''' <summary>
    ''' Kept in Tag order, so position i holds the note whose Tag is i when tags run 0 to 11;
    ''' NotesActivesLoad and NotesActivesSave index into it by that position.
    ''' </summary>
    Private CHKs As New List(Of CheckBox)

    Private Sub UC_NotesToUse_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ParentFormTemp = Me.ParentForm

        ' Only checkboxes with a numeric Tag are kept; CByte throws if a tag is outside 0 to 255.
        CHKs = (From Z As CheckBox In PNL_CHK_Notes.Controls.OfType(Of CheckBox)() Where IsNumeric(Z.Tag) Order By CByte(Z.Tag)).ToList

        ' Changing the index raises CMB_Octaves_SelectedIndexChanged, which does nothing unless
        ' the parent is one of the accepted form types.
        CMB_Polyphony.SelectedIndex = 0
        CMB_Octaves.SelectedIndex = 0

        ' Set before the saved notes are loaded, since its handler checks every note.
        CHK_RandomNote.Checked = True

        NotesActivesLoad()

        ' On attache chk au changement de status: à la fois pour redéfinir les notes a jouer dans pattern generator et dans l 'instance du formulaire 

        For Each c As CheckBox In CHKs
            ' The handler is attached only after the restore, so restoring does not push each
            ' change into the generator; the direct call then syncs every note once with its final
            ' state.
            AddHandler c.CheckedChanged, AddressOf CHK_NOTES_CheckedChanged
            CHK_NOTES_CheckedChanged(c, Nothing)
        Next

        CMB_Octaves.SelectedIndex = 0
        CMB_Polyphony.SelectedIndex = 0

    End Sub

    Private Sub CHK_NOTES_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ValidParentForm() = False Then Exit Sub

        Dim PG As PatternGenerator = ParentFormTemp.progress.patterngenerator
        ' The note being unchecked is still counted by the generator, so with 3 active notes the
        ' uncheck goes through, while with 2 it is refused. Re-checking raises this handler again,
        ' which reactivates the note, and the outer call then activates it a second time.
        If sender.checked = False AndAlso PG.CountActiveNotes <= 2 Then
            MsgBox(Messages("[FR]Vous devez activer au moins deux notes.[EN]You must activate at least two notes.", Nothing), MsgBoxStyle.Information)
            sender.checked = True
        End If

        PG.ActivateNote(CByte(sender.tag), sender.checked)

        ParentFormTemp.RefreshDisplayActiveNotes()
    End Sub


    Private Sub CHK_RandomNote_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_RandomNote.CheckedChanged
        If ValidParentForm() = False Then Exit Sub

        ' Every note box is forced checked, and boxes stay editable only in random mode. Once
        ' handlers are attached, each box that changes also runs CHK_NOTES_CheckedChanged.
        For Each C As CheckBox In PNL_CHK_Notes.Controls.OfType(Of CheckBox)()
            C.Checked = True
            C.Enabled = CHK_RandomNote.Checked
        Next

        ParentFormTemp.RefreshDisplay()
    End Sub


    Private Sub CHK_Octave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_Octave.CheckedChanged
        ' ajouter la modification de faulte  dans progress 
        ParentFormTemp.Progress.FautesOctave = CHK_Octave.Checked
    End Sub

    Private Sub CMB_Octaves_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMB_Octaves.SelectedIndexChanged
        If ValidParentForm() = False Then Exit Sub

        ' All four octaves are cleared first so only the chosen ones stay active. A listed number
        ' maps to the generator octave one above it: "2" gives 3 and "5" gives 6. Any other text
        ' leaves no octave active. Choosing a single octave unchecks the octave-fault box, which
        ' raises CHK_Octave_CheckedChanged.
        ParentFormTemp.Progress.PatternGenerator.ActivateOctaves(False, 3, 4, 5, 6)

        Select Case CMB_Octaves.Text

            Case "TOUS", "ALL"
                ParentFormTemp.Progress.PatternGenerator.ActivateOctaves(True, 3, 4, 5, 6)
                CHK_Octave.Enabled = True


            Case "2"
                ParentFormTemp.Progress.PatternGenerator.ActivateOctave(3, True)
                CHK_Octave.Checked = False
                CHK_Octave.Enabled = False

            Case "3"
                ParentFormTemp.Progress.PatternGenerator.ActivateOctave(4, True)
                CHK_Octave.Checked = False
                CHK_Octave.Enabled = False

            Case "4"
                ParentFormTemp.Progress.PatternGenerator.ActivateOctave(5, True)
                CHK_Octave.Checked = False
                CHK_Octave.Enabled = False

            Case "5"
                ParentFormTemp.Progress.PatternGenerator.ActivateOctave(6, True)
                CHK_Octave.Checked = False
                CHK_Octave.Enabled = False

        End Select

        ParentFormTemp.RefreshDisplayActiveNotes()

    End Sub

#Region "Properties"
    Public ReadOnly Property RandomNote() As Boolean
        Get
            Return CHK_RandomNote.Checked
        End Get
    End Property
    Public ReadOnly Property Polyphony() As String
        Get
            Return CMB_Polyphony.Text
        End Get
    End Property
    Public ReadOnly Property ExpertMode() As Boolean
        Get
            Return CHK_Expert.Checked
        End Get
    End Property
    Public ReadOnly Property OctaveFaults() As Boolean
        Get
            Return CHK_Octave.Checked
        End Get
    End Property

#End Region

#Region "Sauvegarde état des notes au close/open"
    Private Sub NotesActivesLoad()
        Dim ch As CheckBox
        Dim n As New Note
        ' Saved entries are note names, mapped back to positions in CHKs through
        ' Note.GetDegreeFromName.
        If My.Settings.NotesActives Is Nothing = False Then
            ' Only the saved notes stay checked; with none saved, all do.
            If My.Settings.NotesActives.Count > 0 Then
                For Each ch In CHKs
                    ch.Checked = False
                Next
            End If
            For i As Integer = 0 To My.Settings.NotesActives.Count - 1
                ch = CHKs(n.GetDegreeFromName(My.Settings.NotesActives(i)))
                ch.Checked = True
            Next
        End If
    End Sub

    Private Sub NotesActivesSave()
        ' The setting may still be Nothing, as NotesActivesLoad allows.
        If My.Settings.NotesActives Is Nothing Then My.Settings.NotesActives = New Specialized.StringCollection
        My.Settings.NotesActives.Clear()
        Dim ch As CheckBox
        Dim n As New Note
        ' The fixed 0 to 11 loop assumes CHKs holds at least twelve boxes. Box i is saved under
        ' the name of NoteID i.
        For i As Integer = 0 To 11
            ch = CHKs(i)
            n.NoteID = CByte(i)
            If ch.Checked = True Then My.Settings.NotesActives.Add(n.ToString)
        Next
        My.Settings.Save()
    End Sub
#End Region

    Private Function ValidParentForm() As Boolean

        If ParentFormTemp Is Nothing Then Return False
        ' Any other parent type falls through to the end and returns the default False.
        If TypeOf ParentFormTemp Is FRM_PerfectPitch_Distinction Then Return True
        If TypeOf ParentFormTemp Is FRM_PerfectPitch_Monophony Then Return True
        If TypeOf ParentFormTemp Is FRM_A_Unique_form And False Then Return True

    End Function

#Region "_Implements IF_UserControl"

    ReadOnly Property bmpUC_Type() As ebmpUC_Type Implements IF_UserControl.bmpUC_Type
        Get
            Return ebmpUC_Type.Setup
        End Get
    End Property

    Public Sub SetDynamicObjects(ByRef Progress As Progress_BASE) Implements IF_UserControl.SetDynamicObjects
    End Sub

#End Region
    Public Sub Shutdown() Implements IF_UserControl.Shutdown
        ' This is the only call that saves the note selection, so closing without Shutdown loses
        ' the changes.
        NotesActivesSave()
    End Sub

#Region "Profiles"
    Enum eProfiles
        Monophony
        Distinction
    End Enum

    Public Property Profile As eProfiles
        Get
            Return _Profile
        End Get
        Set(value As eProfiles)
            _Profile = value
            ' Only the setter applies a profile. The initial Monophony value is stored without
            ' calling ApplyProfile.
            Select Case _Profile
                Case eProfiles.Monophony : FP_PPMono.ApplyProfile()
                Case eProfiles.Distinction : FP_PP_Distinction.ApplyProfile()
            End Select

        End Set
    End Property
    Private _Profile As eProfiles = eProfiles.Monophony

#End Region

End Class
