''' <summary>
''' A small dialog whose OK handler closes it; the main form opens it modally through its default
''' instance.
''' </summary>
Public Class FRM_Credits

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

#Region "Mise à jour"
    Private Sub CMD_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Update.Click
    End Sub
#End Region

End Class
