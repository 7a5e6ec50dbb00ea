''' <summary>
''' Every window and user control of BEE opens with its view.
''' </summary>
Public Class ViewTests

    ''' <summary>
    ''' Yields one test case per non-abstract ContainerControl type (forms and user controls alike)
    ''' in the assembly that holds FRM_Main.
    ''' </summary>
    Public Shared Iterator Function Views() As IEnumerable(Of Object())
        For Each T As Type In GetType(FRM_Main).Assembly.GetTypes()
            If GetType(ContainerControl).IsAssignableFrom(T) AndAlso Not T.IsAbstract Then Yield New Object() {T.Name}
        Next
    End Function

    <Theory>
    <MemberData(NameOf(Views))>
    Public Sub Opens(ByVal Name As String)
        ' Requires the type to be in the BEE namespace and to have a parameterless constructor.
        Dim View As Control = CType(Activator.CreateInstance(GetType(FRM_Main).Assembly.GetType("BEE." & Name)), Control)
        Dim Host As Form = TryCast(View, Form)
        ' A user control cannot be shown alone, so it is placed on a new form.
        If Host Is Nothing Then
            Host = New Form
            Host.Controls.Add(View)
        End If
        Host.Show()
        ' Runs pending messages so that loading and layout finish before the size is checked.
        Application.DoEvents()
        Assert.True(View.Width > 0 And View.Height > 0)
        Host.Close()
    End Sub
End Class
