Public Class Info

    'Close form
    Private Sub okButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okButton.Click
        ' Closing a modal dialog only hides it, so the same Info instance opens again next time.
        Me.Close()
    End Sub
End Class
