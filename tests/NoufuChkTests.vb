''' <summary>
''' Drives the check screen that the menu opens after a Yes, through the shared Browser and the
''' menu's OpenCheckScreen chain. The tests check the rows shown for the ticked insurers and paging
''' by 28 rows. Going on must give a Shift_JIS CSV download built from the reviewed year and the
''' ticked earlier years, and an earlier year that cannot be made must give a failure message and no
''' file. No must drop the review data. Every test starts from a fresh Browser with the menu's
''' klparam cookie, and tests run one at a time against one database.
''' </summary>
Public Class NoufuChkTests

    Shared Sub New()
        ' Shift_JIS is not built into .NET Core, so Encoding.GetEncoding("shift_jis") in the file
        ' test needs this provider registered first.
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
    End Sub

    ''' <summary>Menu, 実行 (with changes to the menu's fields), Yes: the check screen for the 30 insurers ticked at open.</summary>
    Private Shared Function OpenCheckScreen(Optional changes As Dictionary(Of String, String) = Nothing) As Browser
        ' Each Post reads the form of the page before it, so the order matters: the menu's run
        ' button asks the question, Button2 answers Yes, and RunSteps posts Button3 until the
        ' review build ends on the check screen.
        Return UfdMenuTests.OpenMenu().Post("指定された条件で実行します", changes).Post("Button2").RunSteps()
    End Function

    <Fact>
    Public Sub ShowsOneRowPerTickedInsurerWithTheFiguresOfTheGaMonth()
        ' Amounts are shown with thousands separators and a trailing space, and the month fields
        ' hold the last month that has data.
        Dim b = OpenCheckScreen()
        Assert.Equal("令和6年度", b.Text("年度1"))
        Assert.Equal("令和5年度", b.Text("年度2"))
        Assert.Equal("001", b.Field("HCD801"))
        Assert.Equal("保険者01", b.Field("HNM01"))
        Assert.Equal("○", b.Field("UMU01"))
        Assert.Equal("×", b.Field("UMU04"))
        Assert.Equal("006", b.Field("HCD805"))
        ' insurer 1: GA items up to May, GC up to June, GE January, GF March
        Assert.Equal({"5", "6", "1", "3"}, {b.Field("GA_TUKI01"), b.Field("GC_TUKI01"), b.Field("GE_TUKI01"), b.Field("GF_TUKI01")})
        Assert.Equal("2,000 ", b.Field("GA_03601"))
        Assert.Equal("300 ", b.Field("GA_12601"))
        Assert.Equal("4,500 ", b.Field("GA_00801"))
        Assert.Equal("50 ", b.Field("GC_09201"))
        Assert.Equal("0 ", b.Field("GA_12701"))
        Assert.Equal("1,234,567 ", b.Field("GA_03602"))
        ' insurer 2: GC items of December and January; January is later in the fiscal year
        Assert.Equal("1", b.Field("GC_TUKI02"))
        ' no data: no month, every amount 0
        Assert.Equal("0", b.Field("GA_TUKI03"))
        Assert.Equal("0 ", b.Field("GA_03603"))
    End Sub

    <Fact>
    Public Sub PagesMoveByTwentyEightRowsAndStopAtTheEnds()
        ' 前頁 on the first page stays there, so row 1 is still 001.
        Dim b = OpenCheckScreen().Post("前頁")
        Assert.Equal("001", b.Field("HCD801"))
        ' 次頁 skips 28 rows. The ticked insurers are 1 to 4 and 6 to 30 (29 of them) plus 32, so
        ' the second page starts at 030, holds 030 and 032, and leaves the rest blank.
        b.Post("次頁")
        Assert.Equal("030", b.Field("HCD801"))
        Assert.Equal("032", b.Field("HCD802"))
        Assert.Equal("1", b.Field("GA_TUKI02"))
        Assert.Equal("3,232 ", b.Field("GA_03602"))
        Assert.Equal("", b.Field("HCD803"))
        Assert.Equal("", b.Field("HNM28"))
        ' 次頁 on the last page stays on it.
        b.Post("次頁")
        Assert.Equal("030", b.Field("HCD801"))
        b.Post("前頁")
        Assert.Equal("001", b.Field("HCD801"))
        Assert.Equal("保険者03", b.Field("HNM03"))
    End Sub

    <Fact>
    Public Sub GoOnWritesAndSendsTheLinkageFileWithTheTickedEarlierYears()
        ' SAN2 is unticked and SAN3 ticked on the menu before running; 終了 on the check screen then
        ' asks the go-on question, numbered 10.
        Dim b = OpenCheckScreen(New Dictionary(Of String, String) From {{"SAN2", ""}, {"SAN3", "on"}}).Post("終了").RunSteps()
        Assert.Equal("　　　　連携データの作成を続けますか？", b.Text("確認MES1"))
        Assert.Equal("10", b.Field("確認番号"))
        b.Post("Button2").RunSteps()

        Dim name = b.ContentHeaders.GetValues("Content-Disposition").Single()
        Assert.Matches("attachment; filename=JSB04Y00101_SB04I001_JS_\d{14}\.CSV", name)
        Dim text = Encoding.GetEncoding("shift_jis").GetString(b.Body)
        ' The body is decoded from Shift_JIS, split on CRLF with empty lines dropped, and each
        ' line is split on commas.
        Dim lines = text.Split(vbCrLf).Where(Function(l) l <> "").Select(Function(l) l.Split(","c)).ToArray()
        ' the reviewed block and the SAN3 block (two years back), 30 insurers each
        Assert.Equal(60, lines.Length)
        Assert.All(lines, Sub(f) Assert.Equal(195 + 234, f.Length))
        ' The first line starts with the klparam date 2024/01/01 and prefecture 13, then insurer
        ' 001 and month 5, matching GA_TUKI01 on the screen.
        Assert.Equal({"2024/01/01", "13", "1", "001", "5"}, lines(0).Take(5))
        ' The file drops the separator and trailing space shown on screen, so "2,000 " is written
        ' as 2000.
        Assert.Equal("2000", lines(0)(6))
        Assert.Equal("4500", lines(0)(195 + 17 + 2 - 4))
        Assert.Equal("4", lines(0)(195 + 82 - 4))
        Assert.Equal("11", lines(0)(195 + 82 + 1 - 4))
        Assert.Equal("99", lines(0)(195 + 225 + 11 - 4))
        ' Index 30 starts the second block, dated two years earlier, with month 4 and 500 for
        ' insurer 001.
        Assert.Equal({"2022/01/01", "13", "1", "001", "4", "500"}, lines(30).Take(6))
        Assert.Equal("", lines(30)(6))
    End Sub

    <Fact>
    Public Sub AnEarlierYearThatCannotBeMadeStopsTheOutputWithNoFile()
        ' SAN4 (2021) reads the 2020 data, whose row for insurer 1 has no month
        Dim b = OpenCheckScreen(New Dictionary(Of String, String) From {{"SAN4", "on"}}).Post("終了").RunSteps()
        ' Yes fails here, so the response is the page with the failure message and no
        ' Content-Disposition header.
        b.Post("Button2").RunSteps()
        Assert.False(b.ContentHeaders.Contains("Content-Disposition"))
        Assert.StartsWith("出力失敗 納付金データ作成 ", b.Field("MSG_STR"))
    End Sub

    <Fact>
    Public Sub NoDropsTheReviewData()
        Dim b = OpenCheckScreen().Post("終了").RunSteps()
        ' Button4 answers No with YES処理 set to 確認画面; reopening the check screen then finds no
        ' data, shows the fetch error and leaves the rows blank.
        b.Post("Button4", New Dictionary(Of String, String) From {{"YES処理", "確認画面"}})
        b.Open("/BELVETRO/NOUFUCHK画.aspx")
        Assert.Equal("表示データ取得エラー", b.Field("MSG_STR"))
        Assert.Equal("", b.Field("HCD801"))
    End Sub

    <Fact>
    Public Sub CheckDisplayAnswersWithASessionAndReturnsToTheMenu()
        ' The page is reached with the session that OpenMenu created; the same page opened by a
        ' new Browser is sent to the login.
        Dim b = UfdMenuTests.OpenMenu().Open("/BELVETRO/チェック表示.aspx")
        Assert.Equal("チェック表示", b.Text("Label1"))
        b.Post("終了")
        Assert.Equal("東京都", b.Text("TNAME"))
        ' A new Browser has no cookies and therefore no session, so it is redirected to the login
        ' with mode=timeout.
        Dim c = New Browser().Open("/BELVETRO/チェック表示.aspx")
        Assert.Equal({"/KLKYO/login.aspx?mode=timeout"}, c.Redirects)
    End Sub

End Class
