''' <summary>
''' UI tests drive MainForm through its buttons and check the URL list, the no-URL warning and the
''' about box. A modal dialog blocks the button press that opens it, so OnModal's timer must be
''' started before Press. The timer's tick then runs inside that dialog's message loop and hands the
''' dialog to a callback, which reads it and closes it.
''' </summary>
Public Class JobTests
    ' A modal form blocks its caller: a timer, run by the modal loop, hands that form to aAction.
    Private Shared Function OnModal(ByVal aAction As Action(Of Form)) As Timer
        ' Polls every 100 ms, so an open dialog is found within about that delay.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim modal = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o.Modal)
                               ' Stopping first keeps later ticks from handing the same dialog
                               ' over again.
                               If modal IsNot Nothing Then t.Stop() : aAction(modal)
                           End Sub
        t.Start()
        Return t
    End Function

    Private Shared Sub Press(ByVal aForm As Form, ByVal aButton As String)
        ' Looks only among the form's direct child controls; an unknown name or a control that is
        ' not a Button throws.
        CType(aForm.Controls(aButton), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub UrlsListsEachAddressToItsEnd()
        Using f As New MainForm
            f.Show()
            ' Mixes CRLF and bare LF line ends and puts text around the first address, expecting
            ' each address to end at the next space or line end.
            f.Controls("txtHistory").Text = "see http://a.example/x for it" & vbCrLf & "https://b.example/y" & vbLf & "http://c.example/z"
            Press(f, "btnUrls")
            ' Single fails unless exactly one UrlForm is open, which also shows it stays open
            ' after the click returns.
            Using dlg = Application.OpenForms.OfType(Of UrlForm)().Single()
                Assert.Equal("URLs", dlg.Text)
                Assert.Equal({"http://a.example/x", "https://b.example/y", "http://c.example/z"},
                             dlg.Controls("FlowLayoutPanel1").Controls.Cast(Of LinkLabel)().Select(Function(l) l.Text))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub UrlsWithNoAddressWarns()
        Using f As New MainForm
            f.Show()
            Dim caption As String = Nothing
            ' Set up before the press, which returns only after the warning is closed.
            Using t = OnModal(Sub(aBox)
                                  caption = aBox.Text
                                  aBox.Close()
                              End Sub)
                Press(f, "btnUrls")
            End Using
            Assert.Equal("No URL", caption)
            Assert.Empty(Application.OpenForms.OfType(Of UrlForm)())
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsVersionAndCloses()
        Using f As New MainForm
            f.Show()
            Dim boxes As New List(Of Form)
            Dim versions As New List(Of String)
            ' Two rounds check that each press builds a new about box rather than reusing one.
            For i = 1 To 2
                Using t = OnModal(Sub(aBox)
                                      boxes.Add(aBox)
                                      versions.Add(aBox.Controls("lblVersion").Text)
                                      Press(aBox, "btnClose")
                                  End Sub)
                    Press(f, "btnAbout")
                End Using
            Next
            ' Expects three dotted numbers after a v, the shape Util.Version produces.
            Assert.Matches("^v[0-9]+\.[0-9]+\.[0-9]+$", versions(0))
            Assert.IsType(Of AboutForm)(boxes(1))
            Assert.NotSame(boxes(0), boxes(1))
        End Using
    End Sub
End Class
