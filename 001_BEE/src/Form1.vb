Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim C As New Chord("MAJ", "1,b3,b5")
        Dim P As New PatternChord(New Note(4, 0), C)

        For Each N As Note In P
        Next
    End Sub

    Private Sub CtL_Piano1_NoteDown(ByVal NoteID As Byte)
        ' The Byte is turned into the String for Text implicitly, so this compiles only while
        ' Option Strict is Off.
        Text = NoteID
    End Sub

    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

        
    End Sub

    Private Sub CtL_Piano1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtL_Piano1.Load

    End Sub

    Private Sub CtL_Piano1_NoteDown1(ByVal NoteID As System.Byte) Handles CtL_Piano1.NoteDown
        ' MsgBox is modal and holds the UI thread until it is dismissed.
        MsgBox(NoteID.ToString)
    End Sub
End Class
