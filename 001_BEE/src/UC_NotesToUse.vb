''' <summary>
''' Setup panel that chooses which note degrees and octaves the exercise's pattern generator may
''' draw from, and exposes the polyphony, expert and octave-fault choices. Load collects the note
''' checkboxes ordered by their numeric Tag, restores the saved note list and wires each box. Each
''' later change is pushed to the PatternGenerator of the Progress object and announced through
''' SetupChanged. Every generator-touching handler exits while Progress is Nothing, so
''' SetDynamicObjects must run first for changes to take effect. Shutdown writes the checked notes
''' back to the application settings.
''' </summary>
Public Class UC_NotesToUse
    Implements IF_UserControl
    Implements IF_UserControl_Setup


#Region "PRIVATE"

    Public Event SetupChanged() Implements IF_UserControl_Setup.SetupChanged

    Private CHKs As New List(Of CheckBox)

    Private Progress As Progress_BASE = Nothing

#End Region

#Region "PUBLIC"

    Private Sub UC_NotesToUse_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Boxes whose Tag is not numeric are left out. Sorting by Tag means that, with tags 0 to
        ' 11, CHKs(n) is the box tagged n, which both NotesActivesLoad and NotesActivesSave rely
        ' on.
        CHKs = PNL_CHK_Notes.Controls.OfType(Of CheckBox).Where(Function(Z) IsNumeric(Z.Tag)).OrderBy(Function(Z) CType(Z.Tag, Byte)).ToList()

        CMB_Polyphony.SelectedIndex = 0
        CMB_Octaves.SelectedIndex = 0

        ' Runs before the handlers are attached, so these Checked changes do not reach the
        ' generator one by one; the loop below pushes each box's final state instead.
        NotesActivesLoad()

        For Each CHK In CHKs
            AddHandler CHK.CheckedChanged, AddressOf CHK_NOTES_CheckedChanged
            ' A direct call with a Nothing event argument syncs the generator with the box as it
            ' stands.
            CHK_NOTES_CheckedChanged(CHK, Nothing)
        Next

        ' When Progress is already set, this raises the random-note handler, which re-checks every
        ' note box.
        CHK_RandomNote.Checked = True

        CMB_Octaves.SelectedIndex = 0
        CMB_Polyphony.SelectedIndex = 0

    End Sub 'LOAD

    Private Sub CHK_NOTES_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Progress Is Nothing Then Exit Sub

        Dim PG As PatternGenerator = Progress.PatternGenerator

        ' If the generator holds two or fewer active notes, unchecking is refused. Re-checking the
        ' box raises this handler again, so the note ends up reactivated.
        If sender.checked = False Then
            If PG.CountActiveNotes <= 2 Then
                MsgBox(Messages("[FR]Vous devez activer au moins deux notes.[EN]You must activate at least two notes.", Nothing), vbInformation)
                sender.checked = True
            End If
        End If

        PG.ActivateNote(sender.tag, sender.checked)

        RaiseEvent SetupChanged()

    End Sub

    ''' <summary>
    ''' active ou désactive toutes les notes
    ''' </summary>
    Private Sub CHK_RandomNote_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_RandomNote.CheckedChanged

        If Progress Is Nothing Then Exit Sub

        ' This loop covers every checkbox in the panel, not only those in CHKs. Turning random off
        ' leaves all notes checked but locked.
        For Each CHK As CheckBox In PNL_CHK_Notes.Controls.OfType(Of CheckBox)
            CHK.Checked = True
            CHK.Enabled = CHK_RandomNote.Checked
        Next

        RaiseEvent SetupChanged()

    End Sub

    Private Sub CHK_Octave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_Octave.CheckedChanged

        Dim P As Progress_PerfectPitch_Monophony

        ' Only the one-note exercise has octave faults; the octave combo also clears the box in
        ' the other exercises.
        P = TryCast(Progress, Progress_PerfectPitch_Monophony)
        If P Is Nothing Then Exit Sub
        P.FautesOctave = CHK_Octave.Checked

    End Sub

    Private Sub CMB_Octaves_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMB_Octaves.SelectedIndexChanged

        If Progress Is Nothing Then Exit Sub

        ' All octaves are cleared first, so only the chosen one remains. Any text not matched
        ' below leaves every octave off.
        Progress.PatternGenerator.ActivateOctaves(False, {3, 4, 5, 6}) 'désactiver toutes les notes

        Select Case CMB_Octaves.Text

            Case "TOUS", "ALL"

                Progress.PatternGenerator.ActivateOctaves(True, {3, 4, 5, 6})
                CHK_Octave.Enabled = True

            ' The displayed number is one below the generator's octave number. For example, "4"
            ' activates octave 5. With a single octave, the fault box is cleared, which sets
            ' FautesOctave to False in the one-note exercise.
            Case "2"

                Progress.PatternGenerator.ActivateOctave(3, True)
                CHK_Octave.Checked = False
                CHK_Octave.Enabled = False

            Case "3"

                Progress.PatternGenerator.ActivateOctave(4, True)
                CHK_Octave.Checked = False
                CHK_Octave.Enabled = False

            Case "4"

                Progress.PatternGenerator.ActivateOctave(5, True)
                CHK_Octave.Checked = False
                CHK_Octave.Enabled = False

            Case "5"

                Progress.PatternGenerator.ActivateOctave(6, True)
                CHK_Octave.Checked = False
                CHK_Octave.Enabled = False

        End Select

        RaiseEvent SetupChanged()

    End Sub

    Public ReadOnly Property RandomNote As Boolean
        Get
            Return CHK_RandomNote.Checked
        End Get
    End Property

    ''' <summary>
    ''' This is the raw combo text, not an index.
    ''' </summary>
    Public ReadOnly Property Polyphony As String
        Get
            Return CMB_Polyphony.Text
        End Get
    End Property

    Public ReadOnly Property ExpertMode As Boolean
        Get
            Return CHK_Expert.Checked
        End Get
    End Property

    Public ReadOnly Property OctaveFaults As Boolean
        Get
            Return CHK_Octave.Checked
        End Get
    End Property

    Private Sub NotesActivesLoad()

        Dim Note As New Note
        Dim Degre As Byte

        Dim chk As CheckBox

        ' With no saved list, the boxes keep their designer state.
        If My.Settings.NotesActives Is Nothing Then Exit Sub

        For i = 0 To My.Settings.NotesActives.Count - 1
            ' Saved boxes are only ever checked here, never unchecked, so unsaved ones keep their
            ' prior state.
            Degre = Note.GetDegreeFromName(My.Settings.NotesActives.Item(i))
            chk = CHKs(Degre)
            chk.Checked = True
        Next

    End Sub

    Private Sub NotesActivesSave()
        Dim chk As CheckBox
        ' Rebuilt from scratch, in ascending degree order, holding only the checked notes. The
        ' setting may still be Nothing, as NotesActivesLoad allows.
        If My.Settings.NotesActives Is Nothing Then My.Settings.NotesActives = New Specialized.StringCollection
        My.Settings.NotesActives.Clear()
        With New Note
            ' A single Note is reused for each degree. Its ToString gives the name that
            ' GetDegreeFromName turns back into the degree on load.
            For degre = 0 To 11
                chk = CHKs(degre)
                .NoteID = degre
                If chk.Checked Then
                    My.Settings.NotesActives.Add(.ToString)
                End If
            Next
        End With
        My.Settings.Save()
    End Sub

#Region "IF_CurrentExercice"

    Public ReadOnly Property bmpUC_Type() As ebmpUC_Type Implements IF_UserControl.bmpUC_Type
        Get
            Return ebmpUC_Type.Setup
        End Get
    End Property

    Public Sub SetDynamicObjects(ByRef Progress As Progress_BASE) Implements IF_UserControl.SetDynamicObjects
        ' The handlers do nothing until this reference is set.
        Me.Progress = Progress
    End Sub

#End Region

    Public Sub Shutdown() Implements IF_UserControl.Shutdown
        ' The note selection is persisted only here.
        NotesActivesSave()
    End Sub

    Public Enum eProfiles
        Monophony = 0
        Distinction = 1
        Tuning = 2
    End Enum

    Private _Profile As eProfiles = eProfiles.Monophony
    Public Property Profile() As eProfiles
        Get
            Return _Profile
        End Get
        Set(ByVal value As eProfiles)
            _Profile = value
            ' The setter stores the value, then calls ApplyProfile on the control matched to that
            ' profile.
            Select Case _Profile
                Case eProfiles.Monophony
                    FP_PPMono.ApplyProfile()
                Case eProfiles.Distinction
                    FP_PP_Distinction.ApplyProfile()
                Case eProfiles.Tuning
                    FP_PPTuneit.ApplyProfile()
            End Select
        End Set
    End Property

#End Region

End Class
