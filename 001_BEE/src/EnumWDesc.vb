''' <summary>
''' An attribute that carries a description for enum members. GetDescs maps every value of an enum
''' type to the description on its member, or to an empty string when the member has none.
''' </summary>
Public Class EnumWDesc
    Inherits Attribute
    Public Description As String

    Public Sub New(ByVal Desc As String)

        Description = Desc

    End Sub
    Public Shared Function GetDescs(ByRef Enumeration As Type) As Dictionary(Of Object, Object)
        Dim R As New Dictionary(Of Object, Object)
        Dim Enums As Array = System.Enum.GetValues(Enumeration)
        For X As Integer = 0 To Enums.Length - 1
            ' Each value's own field, found by its name, holds its description.
            Dim Descs() As EnumWDesc = CType(Enumeration.GetField(System.Enum.GetName(Enumeration, Enums(X))).GetCustomAttributes(GetType(EnumWDesc), False), EnumWDesc())
            If Descs.Length = 0 Then
                R.Add(Enums(X), "")
            Else
                ' Only the first attached description is used.
                R.Add(Enums(X), Descs(0).Description)
            End If
        Next
        Return R
    End Function

End Class
