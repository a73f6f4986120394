''' <summary>
''' Checks the About page's view switcher: the desktop page links to the switch route, which records
''' Mobile and redirects back to the same page, now in mobile view.
''' </summary>
Public Class AboutTests

    <Fact>
    Public Sub TheViewSwitcherLinksToTheOtherViewAndComesBack()
        Dim b = New Browser().Open("/BELVETRO/About.aspx")
        Assert.Contains("納付金算定の連携データを作成します。", b.Html)
        Dim link = Regex.Match(b.Html, "Desktop view \| <a href=""([^""]*)"">Switch to Mobile</a>")
        Assert.True(link.Success)

        ' The href comes HTML-encoded, so it is decoded before it is opened.
        b.Open(WebUtility.HtmlDecode(link.Groups(1).Value))
        Assert.Equal({"/BELVETRO/About.aspx"}, b.Redirects)
        Assert.Matches("Mobile view \| <a href=""[^""]*/Desktop\?ReturnUrl=%2fBELVETRO%2fAbout.aspx"">Switch to Desktop</a>", b.Html)
    End Sub

End Class
