''' <summary>
''' Shows the about dialog modally through one shared instance, filling in the version on load and
''' opening each link label's text when it is clicked.
''' </summary>
Public Class AboutForm
    Private Shared gAboutForm As AboutForm

    Public Shared Sub ShowAbout()
        ' The shared field is set only while the dialog is open, so a repeat call during that time
        ' activates the open window instead.
        If gAboutForm Is Nothing Then
            gAboutForm = New AboutForm
            gAboutForm.ShowDialog()
            gAboutForm.Dispose()
            gAboutForm = Nothing
        Else
            gAboutForm.Activate()
        End If
    End Sub

    Private Sub AboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lblVersion.Text = Util.Version
    End Sub

    Private Sub LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkProjectSite.LinkClicked, lnkProjectPage.LinkClicked, lnkOSL.LinkClicked
        ' Each label's visible text is what gets started, so it must hold the full target.
        System.Diagnostics.Process.Start(CType(sender, LinkLabel).Text)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
