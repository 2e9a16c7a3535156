''' <summary>
''' Finds http and https addresses in text and opens them through the shell; when there are several,
''' a non-modal form lists them as links and closes after one is clicked.
''' </summary>
Public Class UrlForm
  Public Shared Sub ShowUrls(ByVal aHistory As String)
    ' A match runs to the next white space or line end, so the text after an address stays out of it.
    Dim matches = System.Text.RegularExpressions.Regex.Matches( _
                  aHistory, "https?://[^\s]+", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
    Select Case matches.Count
      Case 0
        MessageBox.Show( _
            "No URL found in this window.", _
            "No URL", _
            MessageBoxButtons.OK, _
            MessageBoxIcon.Exclamation)
      Case 1
        System.Diagnostics.Process.Start(matches(0).Value)
      Case Else
        Dim dlg As New UrlForm()

        For Each m As System.Text.RegularExpressions.Match In matches
          Dim lnk As New LinkLabel()
          lnk.AutoSize = True
          lnk.Text = m.Value
          ' The handler belongs to this new form, so a click closes this dialog and no other.
          AddHandler lnk.Click, AddressOf dlg.lnk_Click
          dlg.FlowLayoutPanel1.Controls.Add(lnk)
        Next

        ' Show returns at once, so the form stays open after this shared method ends.
        dlg.Show()
    End Select
  End Sub

  Private Sub lnk_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    System.Diagnostics.Process.Start(DirectCast(sender, LinkLabel).Text)
    Close()
  End Sub
End Class
