''' <summary>
''' Draws a whole number of thousandths between the two bounds inclusive, for example -1000..1000,
''' then divides by 1000.
''' </summary>
Public Class TuningGenerator

    Public MinimumBend As Single = -1
    Public MaximumBend As Single = 1

    Public Function GenerateTuning() As Single
        Dim rnd As New Random()

        Dim Whole As Integer = rnd.Next(MinimumBend * 1000, MaximumBend * 1000 + 1)
        Return Whole / 1000
    End Function
End Class
