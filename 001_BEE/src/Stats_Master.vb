''' <summary>
''' Keeps one shared, process-wide list of answered rounds. Each exercise adds one record per
''' answer, and the Calc and List functions read it. Those functions treat bit 1 of bmpGuessQuality
''' as a right answer, and every exercise's right-answer flag uses that value.
''' </summary>
Public Class Stats_Master

    Public Shared ReadOnly Property Stats() As New List(Of tStat)

    Public Structure tStat
        Public TimeStamp As Date
        Public Patt2Guess As Pattern
        Public PattGuessed As Pattern
        Public bmpGuessQuality As Byte
        Public TimeSpan As TimeSpan
    End Structure

    ''' <summary>
    ''' The bits of bmpGuessQuality that every exercise shares.
    ''' </summary>
    Public Enum ebmpGuessQuality
        Guess_Result = 1
    End Enum

    Public Shared Sub Add(ByVal Question As Pattern, ByVal Response As Pattern, ByVal bmpGuessQuality As Byte, ByVal AnswerTime As TimeSpan, Optional ByVal TimeStamp As Date = Nothing)
        ' An omitted Date is Nothing, which equals Date.MinValue, so the record gets the current
        ' time.
        If TimeStamp = Date.MinValue Then TimeStamp = Now()

        Dim st As New tStat

        st.Patt2Guess = Question
        st.PattGuessed = Response
        st.bmpGuessQuality = bmpGuessQuality
        st.TimeStamp = TimeStamp
        st.TimeSpan = AnswerTime
        Stats.Add(st)
    End Sub

    Public Shared Sub Clear()
        Stats.Clear()
    End Sub

    Public Shared Function CalcTotalGuesses() As Integer
        Return Stats.Count
    End Function

    Public Shared Function CalcWinStripLen() As Integer
        Dim Cnt As Integer
        ' Walks back from the newest entry and stops at the first one without Guess_Result. For
        ' example, flags 1,0,1,3 give a streak of 2.
        For n As Integer = Stats.Count - 1 To 0 Step -1
            Dim st As tStat = Stats(n)
            If st.bmpGuessQuality And ebmpGuessQuality.Guess_Result Then
                Cnt += 1
            Else
                Exit For
            End If
        Next
        Return Cnt
    End Function

    Public Shared Function CalcAvgAnsTime() As TimeSpan
        Dim AvgAns As New TimeSpan()
        For Each st As tStat In Stats
            AvgAns += st.TimeSpan
        Next
        ' An empty list returns zero rather than dividing by zero.
        If Stats.Count = 0 Then Return New TimeSpan()
        ' Ticks / Count is a floating-point division rounded back to whole ticks; for example, 10
        ' ticks over 3 answers gives 3.
        Return New TimeSpan(AvgAns.Ticks / Stats.Count)
    End Function

    ''' <summary>
    ''' You provide the note directly 
    ''' </summary>
    ''' <param name="NoteID">Note ID</param>
    ''' <returns></returns>
    Public Shared Function CalcAvgAnsTimeByNote(ByVal NoteID As Byte) As TimeSpan
        ' Assume a note on an octave = same as across all octave
        Dim TotalNbRes As Integer
        Dim AvgAns As New TimeSpan()
        For Each st As tStat In Stats
            ' Only the first note of each question is checked, by NoteID, so all octaves are
            ' pooled and stats from every exercise are included.
            If st.Patt2Guess(0).NoteID = NoteID Then
                AvgAns += st.TimeSpan
                TotalNbRes += 1
            End If
        Next
        If TotalNbRes = 0 Then Return New TimeSpan()
        Return New TimeSpan(AvgAns.Ticks / TotalNbRes)
    End Function

    Public Shared Function LastStat() As tStat
        Dim CntStats As Integer = Stats.Count
        ' An empty list falls through and returns a default tStat, whose patterns are Nothing and
        ' whose time is zero.
        If CntStats > 0 Then Return Stats(CntStats - 1)

    End Function

    Public Shared Function ListGoodAnswers() As List(Of tStat)
        ' Both queries return a new list, so adding to or removing from it does not touch Stats.
        Return (From st As tStat In Stats _
                Where (st.bmpGuessQuality And ebmpGuessQuality.Guess_Result) = ebmpGuessQuality.Guess_Result _
            ).ToList
    End Function
    Public Shared Function ListBadAnswers() As List(Of tStat)
        Return (From st As tStat In Stats _
                Where (st.bmpGuessQuality And ebmpGuessQuality.Guess_Result) = 0 _
            ).ToList
    End Function

End Class
