Public Module MOD_Global

    ''' <summary>
    ''' The one MIDI output and input that every window shares.
    ''' </summary>
    Public MIDIMaster As New CLS_MIDI_Master

    ''' <summary>
    ''' The part of a "[FR]...[EN]..." text for Lang, or for the language setting where Lang is
    ''' Nothing. A text without that language's part is returned whole.
    ''' </summary>
    Public Function Messages(ByVal Text As String, Optional ByVal Lang As String = Nothing) As String
        If Lang Is Nothing Then Lang = My.Settings.Langue
        Dim Start As Integer = Text.IndexOf("[" & Lang & "]")
        If Start < 0 Then Return Text
        Start += Lang.Length + 2
        Dim Finish As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(Text.Substring(Start), "\[[A-Z]{2}\]")
        If Finish.Success Then Return Text.Substring(Start, Finish.Index)
        Return Text.Substring(Start)
    End Function

    Public Function ApplicationVersion() As String
        Return My.Application.Info.Version.ToString
    End Function
End Module
