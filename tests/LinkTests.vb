''' <summary>
''' Clicks each of the seven menu links in turn and checks xdg-open.log for the addresses they pass;
''' outside Windows the root-namespace Process stub sends each address to xdg-open, found first on
''' PATH.
''' </summary>
Public Class LinkTests

    Public Sub New()
        Scratch()
    End Sub

    <Fact>
    Public Sub EachMenuLink_HandsItsAddressToTheBrowserOrMailClientOnce()
        Run(Sub(form)
                Dim links = {form.OnlineHelpToolStripMenuItem, form.DonateViaPayPalToolStripMenuItem, form.GoToObroNoWebsiteToDonateToolStripMenuItem,
                             form.ReportABugToolStripMenuItem, form.ComplimentToolStripMenuItem, form.MeVersionToolStripMenuItem, form.NtVersionToolStripMenuItem}
                For i = 0 To links.Length - 1
                    ' Copied per pass, so each wait ends only when exactly this click's line is
                    ' logged, keeping the log in click order.
                    Dim calls = i + 1
                    links(i).PerformClick()
                    Pump(5000, Function() Logged("xdg-open").Length = calls)
                Next
                ' An extra half second lets any second call from a click show up as an eighth
                ' line.
                Pump(500)
                Dim mail = "mailto:feedback@timer-app.example"
                Assert.Equal({"http://www.timer-app.example",
                              "https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=feedback%40timer-app%2eexample&item_name=Timer%20App&amount=3%2e00&no_shipping=0&no_note=1&tax=0&currency_code=AUD&lc=AU&bn=PP%2dDonationsBF&charset=UTF%2d8",
                              "http://www.timer-app.example", mail, mail, mail, mail}, Logged("xdg-open"))
            End Sub)
    End Sub
End Class
