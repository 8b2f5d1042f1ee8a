Public Class About

    'Close the window if you click on the box
    Private Sub iconBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles clickToCloseLabel.Click, Me.Click, iconBox.Click, versionLabel.Click, aboutInfo.Click
        ' The form has no border or close box, so these clicks dismiss it. Clicking the links or
        ' the group box frame does not close it.
        Me.Close()
    End Sub

    'Open the DexCalc site link on click
    Private Sub dexCalcSiteLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles dexCalcSiteLink.LinkClicked
        System.Diagnostics.Process.Start("http://dexcalc.author-site.example")
    End Sub

    'Open my site link on click
    Private Sub mySiteLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles mySiteLink.LinkClicked
        System.Diagnostics.Process.Start("http://www.author-site.example/")
    End Sub
End Class
