''' <summary>
''' xUnit tests that show the Main form, click its menu items with PerformClick, and check the
''' window title, the browser's address, and that Exit disposes the form.
''' </summary>
Public Class MainTests

    <Fact>
    Public Sub WindowOpensOnTheLoginPage()
        Using form As New Main()
            form.Show()
            Assert.Equal("DomainsWithValue 1.0 - Expired Domains", form.Text)
            Assert.Equal(New Uri("http://expireddomains.vendor.example/members/login.php?version=1"), form.WebBrowser1.Url)
        End Using
    End Sub

    <Theory>
    <InlineData("PR List (Home)", "http://expireddomains.vendor.example/members/")>
    <InlineData("Contact", "http://expireddomains.vendor.example/?v=contact")>
    <InlineData("Support", "http://expireddomains.vendor.example/?v=support")>
    <InlineData("Free Link Exchange", "http://www.vendor.example")>
    <InlineData("Movie Tickets", "http://www.cinema.example")>
    Public Sub NavigationItemOpensItsPage(item As String, page As String)
        Using form As New Main()
            form.Show()
            ' Single throws unless exactly one item under the File menu has this text, so each
            ' InlineData text must match one menu item exactly.
            form.FileToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)().Single(Function(i) i.Text = item).PerformClick()
            Assert.Equal(New Uri(page), form.WebBrowser1.Url)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' No Using block here, since the assertion expects clicking Exit to have disposed the form
        ' already.
        Dim form As New Main()
        form.Show()
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
