Public Class Info

    'Close form
    Private Sub okButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okButton.Click
        ' Disposing closes the dialog, so each showing needs a new Info instance.
        Me.Dispose()
    End Sub
End Class
