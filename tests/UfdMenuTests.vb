''' <summary>
''' Drives the entry menu the way the portal and a user would. OpenMenu sets the klparam cookie and
''' opens the page, and the other tests, including NoufuChkTests, build on the Browser it returns.
''' The tests cover the year labels, the insurer grid, ticking and counting, and the run question
''' with its Yes and No. They also check the return to the portal and the help PDF.
''' </summary>
Public Class UfdMenuTests

    ''' <summary>
    ''' The tests read the prefecture 13 and the dates from this value: 2024/04/01 gives 令和6年度, and
    ''' 2024/01/01 is the first field of the linkage file.
    ''' </summary>
    Public Const Klparam As String = "user1,13,0,2024/04/01,2024/01/01,1,K,G,1"

    ''' <summary>What the portal does: sets the klparam cookie and opens UFDMENU.</summary>
    Public Shared Function OpenMenu(Optional klparam As String = Klparam) As Browser
        Dim b As New Browser()
        ' The cookie is set before Open so that the first request carries it; its default path of
        ' / sends it to every page.
        b.SetCookie("klparam", klparam)
        Return b.Open("/BELVETRO/UFDMENU.aspx")
    End Function

    <Fact>
    Public Sub OpenShowsTheYearsThePrefectureAndItsInsurersDownTheColumns()
        Dim b = OpenMenu()
        Assert.Equal("令和6年度", b.Text("年度"))
        ' The earlier-year labels count back one year each, so 年度04 is four years back, 令和2年度.
        Assert.Equal("(令和5年度)", b.Text("年度01"))
        Assert.Equal("(令和2年度)", b.Text("年度04"))
        Assert.Equal("13", b.Text("TCD"))
        Assert.Equal("東京都", b.Text("TNAME"))
        ' Insurers fill the first column down to 18 rows and continue in the second, so 19 is
        ' HCD0201, 32 is HCD0214, and HCD0215 is empty.
        Assert.Equal("1", b.Field("HCD0101"))
        Assert.Equal("18", b.Field("HCD0118"))
        Assert.Equal("19", b.Field("HCD0201"))
        Assert.Equal("保険者32", b.Field("HNM0214"))
        Assert.Equal("", b.Field("HCD0215"))
        ' every filled cell is ticked except the old municipalities (5 and 31)
        Assert.True(b.Checked("SEL10101"))
        ' SEL2 mirrors SEL1: it holds 選択 where the box is ticked and is empty where it is not.
        Assert.Equal("選択", b.Field("SEL20101"))
        Assert.False(b.Checked("SEL10105"))
        Assert.Equal("", b.Field("SEL20105"))
        Assert.False(b.Checked("SEL10213"))
        ' KEN counts the ticked boxes: 32 insurers less the two old ones gives 30.
        Assert.Equal("30", b.Text("KEN"))
    End Sub

    <Fact>
    Public Sub The2019YearIsNamedFromJuneAndEarlierYearsFromTheirEra()
        ' A 2019 year is named 令和元年度 and the year before it 平成30年度; from 2020, the previous year
        ' 2019 is also named 令和元年度.
        Dim b = OpenMenu("user1,13,0,2019/04/01,2019/01/01,1,K,G,1")
        Assert.Equal("令和元年度", b.Text("年度"))
        Assert.Equal("(平成30年度)", b.Text("年度01"))
        Dim c = OpenMenu("user1,13,0,2020/04/01,2020/01/01,1,K,G,1")
        Assert.Equal("(令和元年度)", c.Text("年度01"))
    End Sub

    <Fact>
    Public Sub WithoutCookieOrSessionItSendsTheUserToTheLogin()
        ' With no klparam cookie and no session, the page redirects to the login with
        ' mode=timeout.
        Dim b = New Browser().Open("/BELVETRO/UFDMENU.aspx")
        Assert.Equal({"/KLKYO/login.aspx?mode=timeout"}, b.Redirects)
    End Sub

    <Fact>
    Public Sub TickingOneBoxMarksItAndCountsIt()
        ' Tick posts with __EVENTTARGET set to the box. Unticking 001 takes KEN from 30 to 29, and
        ' ticking old municipality 5 brings it back to 30.
        Dim b = OpenMenu().Tick("SEL10101", False)
        Assert.False(b.Checked("SEL10101"))
        Assert.Equal("", b.Field("SEL20101"))
        Assert.Equal("29", b.Text("KEN"))
        b.Tick("SEL10105", True)
        Assert.Equal("選択", b.Field("SEL20105"))
        Assert.Equal("30", b.Text("KEN"))
    End Sub

    <Fact>
    Public Sub SelectAllClearAllAndAllButOldMunicipalities()
        ' 全選択 also ticks the old municipalities, so KEN reaches all 32.
        Dim b = OpenMenu().Post("全選択")
        Assert.True(b.Checked("SEL10105"))
        Assert.Equal("選択", b.Field("SEL20213"))
        Assert.Equal("32", b.Text("KEN"))
        b.Post("全解除")
        Assert.False(b.Checked("SEL10101"))
        Assert.Equal("", b.Field("SEL20101"))
        Assert.Equal("0", b.Text("KEN"))
        ' This button restores the opening selection of 30.
        b.Post("全選択旧市区町村は除く")
        Assert.True(b.Checked("SEL10101"))
        Assert.False(b.Checked("SEL10105"))
        Assert.Equal("30", b.Text("KEN"))
    End Sub

    <Fact>
    Public Sub RunWithNothingTickedAsksForASelection()
        Dim b = OpenMenu().Post("全解除").Post("指定された条件で実行します")
        Assert.Equal("1", b.Field("MSG_KBN"))
        Assert.Equal("出力する保険者を選択して下さい。", b.Field("MSG_STR"))
        ' The Yes/No panel stays hidden, because the popup extender renders display:none unless
        ' Show was called for this response.
        Assert.Matches("id=""pnl確認YesNo"" style=""[^""]*display:none;""", b.Html)
    End Sub

    <Fact>
    Public Sub RunAsksThenYesBuildsTheReviewAndOpensTheCheckScreen()
        Dim b = OpenMenu().Post("指定された条件で実行します")
        Assert.Equal("　　　　　　連携データを作成します。", b.Text("確認MES1"))
        ' Show was called here, so the panel renders display:block.
        Assert.Matches("id=""pnl確認YesNo"" style=""[^""]*display:block;""", b.Html)
        ' Yes: Button2, then the page script posts Button3 while 処理 is set
        b.Post("Button2")
        Assert.Equal("確認作成", b.Field("処理"))
        ' RunSteps posts Button3 until 処理 is empty or the button is gone, which ends on the check
        ' screen.
        b.RunSteps()
        Assert.Contains("NOUFUCHK画.aspx", b.Html)
        Assert.Equal("001", b.Field("HCD801"))
    End Sub

    <Fact>
    Public Sub NoAfterTheFirstQuestionStaysOnTheMenu()
        ' Button4 is No: 処理 stays empty, the panel is hidden, and the ticks and count are
        ' unchanged.
        Dim b = OpenMenu().Post("指定された条件で実行します").Post("Button4")
        Assert.Equal("", b.Field("処理"))
        Assert.Matches("id=""pnl確認YesNo"" style=""[^""]*display:none;""", b.Html)
        Assert.Equal("30", b.Text("KEN"))
    End Sub

    <Fact>
    Public Sub EndReturnsToThePortalWithTheCookieItCameWith()
        ' 終了 redirects to the portal menu, and the klparam cookie must still hold the value that
        ' OpenMenu set.
        Dim b = OpenMenu().Post("終了")
        Assert.Equal({"/KLKYO/KLMENU.aspx"}, b.Redirects)
        Assert.Equal(Klparam, b.CookieValue("klparam"))
    End Sub

    <Fact>
    Public Sub HelpOpensThePdfInANewWindow()
        ' HELP answers with a script that opens the PDF in a new window rather than redirecting,
        ' so the PDF is then fetched directly and checked for its %PDF start.
        Dim b = OpenMenu().Post("HELP")
        Assert.Contains("window.open('PDF/HELP_KU.pdf'", b.Html)
        b.Open("/BELVETRO/PDF/HELP_KU.pdf")
        Assert.StartsWith("%PDF", b.Html)
    End Sub

End Class
