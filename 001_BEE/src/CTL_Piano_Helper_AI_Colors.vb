''' <summary>
''' Cette classe sert à la coloration du piano dans Ear Trainner
''' </summary>
''' <remarks></remarks>
<Obsolete("Remplacer par UC_Piano")> _
Public Class CTL_Piano_Helper_AI_Colors

    Private Shared ReadOnly cTonique As Color = Color.LightBlue
    Private Shared ReadOnly cNote As Color = Color.LightGreen
    Private Shared ReadOnly cReponse As Color = Color.Yellow
    Private Shared ReadOnly cMauvais As Color = Color.Red

    ''' <summary>
    ''' These methods only set key colours. Nothing here clears keys that an earlier call coloured.
    ''' </summary>
    Public Shared Sub ColorizeAnswer(ByRef PianoControl As Piano.CTL_Piano, ByRef Pattern As Pattern)
        ' Only this method accepts a Nothing pattern; the other colorizers iterate the pattern
        ' directly.
        If Pattern Is Nothing Then Exit Sub
        For Each ThisNote As Note In Pattern
            PianoControl.Color(ThisNote.MIDI) = cReponse
        Next
    End Sub

    Public Shared Sub ColorizeBad(ByRef PianoControl As Piano.CTL_Piano, ByRef Pattern As Pattern)
        For Each ThisNote As Note In Pattern
            PianoControl.Color(ThisNote.MIDI) = cMauvais
        Next
    End Sub

    ''' <summary>
    ''' Hilite the differents notes of the pattern on the piano ctrl
    ''' </summary>
    ''' <param name="PianoControl">Piano control</param>
    ''' <param name="Pattern">The pattern to be hilited (no interpretation is made of the pattern)</param>
    ''' <remarks></remarks>
    Public Shared Sub Colorize(ByRef PianoControl As Piano.CTL_Piano, ByRef Pattern As Pattern)
        For Each ThisNote As Note In Pattern
            PianoControl.Color(ThisNote.MIDI) = cNote
        Next
    End Sub

    ''' <summary>
    ''' Hilite the differents interval of the pattern on the piano ctrl 
    ''' </summary>
    ''' <param name="PianoControl">Piano control</param>
    ''' <param name="Pattern">The pattern to be hilited</param>
    ''' <remarks>Use for PT_Interval</remarks>
    Public Shared Sub Colorize(ByRef PianoControl As Piano.CTL_Piano, ByRef Pattern As PatternInterval)
        PianoControl.Color(Pattern.Tonique.MIDI) = cTonique
        ' The second key is an offset from the tonic: tonic 60 with an interval of 7 semitones
        ' colours key 67.
        PianoControl.Color(Pattern.Tonique.MIDI + Pattern.Interval.IntervalInSemiTons) = cNote
    End Sub

    ''' <summary>
    ''' Hilite all the notes of Pattern. Also hilite de tonique, who is supposed not to be the lowest.
    ''' </summary>
    ''' <param name="PianoControl">Piano control</param>
    ''' <param name="Pattern">The pattern to be hilited (no interpretation is made of the pattern)</param>
    ''' <remarks></remarks>
    Public Shared Sub Colorize(ByRef PianoControl As Piano.CTL_Piano, ByRef Pattern As PatternChord)
        For Each ThisNote As Note In Pattern
            ' Only the exact tonic MIDI number gets the tonic colour. A tonic doubled an octave up
            ' counts as a plain note, so with tonic 60 in 60-64-67-72, key 72 is green.
            If ThisNote.MIDI = Pattern.Tonique.MIDI Then
                PianoControl.Color(ThisNote.MIDI) = cTonique
            Else
                PianoControl.Color(ThisNote.MIDI) = cNote
            End If
        Next
    End Sub

End Class
