''' <summary>
''' Counts how often each pair of true answer and mistaken answer is added. Tuple keys compare by
''' their two strings, so a repeated pair finds its existing entry. Results come back sorted by
''' count, highest first, and by truth name on ties.
''' </summary>
Public Class ConfusionAggregator

    Private _Confusions As New Dictionary(Of Tuple(Of String, String), Confusion)()

    Public Sub Add(ByVal Truth As String, ByVal Confusion As String)
        Dim C As Confusion = Nothing
        If _Confusions.TryGetValue(Tuple.Create(Truth, Confusion), C) Then
            ' Confusion is a class, so incrementing C updates the entry stored in the dictionary.
            C.Count += 1
        Else
            C = New Confusion()
            C.Truth = Truth
            C.ConfusedWith = Confusion
            C.Count = 1
            _Confusions.Add(Tuple.Create(Truth, Confusion), C)
        End If
    End Sub

    Public Function GetSortedConfusions() As List(Of Confusion)
        Return (From C In _Confusions.Values Order By C.Count Descending, C.Truth Ascending).ToList()
    End Function

End Class

Public Class Confusion
    Public Count As Integer
    Public Truth As String
    Public ConfusedWith As String
End Class
