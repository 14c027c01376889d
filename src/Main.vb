''' <summary>
''' Five menu items each send the embedded browser to a fixed web address, and a sixth closes the
''' form; the handlers share no state and can run in any order, because each one is bound to its own
''' menu item by its Handles clause.
''' </summary>
Public Class Main

    Private Sub PRListHomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRListHomeToolStripMenuItem.Click
        ' Navigate returns before the page arrives, because the browser loads it in the background
        ' and then replaces whatever page was showing.
        WebBrowser1.Navigate("http://expireddomains.vendor.example/members/")
    End Sub

    Private Sub ContactToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactToolStripMenuItem.Click
        ' This address differs from the support item's only in the value of the query string.
        WebBrowser1.Navigate("http://expireddomains.vendor.example/?v=contact")
    End Sub

    Private Sub SupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportToolStripMenuItem.Click
        WebBrowser1.Navigate("http://expireddomains.vendor.example/?v=support")
    End Sub

    Private Sub FreeLinkExchangeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreeLinkExchangeToolStripMenuItem.Click
        ' This address has no path, so the browser loads the site's root page.
        WebBrowser1.Navigate("http://www.vendor.example")
    End Sub

    Private Sub MovieTicketsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MovieTicketsToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.cinema.example")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing this form ends the program, because the application shuts down once the main
        ' form closes.
        Me.Close()
    End Sub
End Class
