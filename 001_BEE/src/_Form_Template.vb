''' <summary>
''' An empty class with no members or behaviour of its own.
''' </summary>
Public Class _Form_Template
End Class
