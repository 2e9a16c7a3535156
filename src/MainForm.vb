''' <summary>
''' Hands the history box's text to UrlForm.ShowUrls and opens the about box through
''' AboutForm.ShowAbout.
''' </summary>
Public Class MainForm
    Private Sub btnUrls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUrls.Click
        UrlForm.ShowUrls(txtHistory.Text)
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        AboutForm.ShowAbout()
    End Sub
End Class
