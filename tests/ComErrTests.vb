''' <summary>
''' Checks the error screen's two messages and that its back button redirects to the login with
''' mode=error; an unknown page is redirected here too.
''' </summary>
Public Class ComErrTests

    <Fact>
    Public Sub ShowsTheErrorAndItsBackButtonReachesTheLogin()
        Dim b = New Browser().Open("/BELVETRO/ComErr.aspx")
        Assert.Equal("システムエラーが発生しました。", b.Text("lblMess1"))
        Assert.Equal("管理者に連絡して下さい。", b.Text("lblMess2"))

        b.Post("戻るボタン")
        Assert.Equal({"/KLKYO/login.aspx?mode=error"}, b.Redirects)
        Assert.Contains("mode=error", b.Html)
    End Sub

    <Fact>
    Public Sub AMissingPageLandsOnTheErrorScreen()
        Dim b = New Browser().Open("/BELVETRO/nothere.aspx")
        ' Single also requires exactly one redirect.
        Assert.StartsWith("/BELVETRO/ComErr.aspx", b.Redirects.Single())
        Assert.Equal("システムエラーが発生しました。", b.Text("lblMess1"))
    End Sub

End Class
