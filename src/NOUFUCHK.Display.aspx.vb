' Shows a read-only grid of up to 28 rows per page, built from the two-dimensional string arrays
' that arrive in Session("NOUFU"), with the current page number kept in the hidden field PCNT. On
' the first request, Page_Load copies values from Session("Param") into page fields and then calls
' MIENAI_SET_FIRST, which fills the header fields and year labels, sets PCNT to 1, shows the first
' page and makes every grid box read-only. 保険者表示 reloads the session data, opens an ODBC
' connection, moves PCNT for next or previous, and passes the page to 明細表示. 明細表示 fills each row
' from array columns, a name lookup and an existence check, then blanks the rows past the data.
' Errors are not thrown to the page: they land in MSG_STR with "1" in MSG_KBN.
Imports BELVETRO.ClsCommon

Partial Public Class NOUFUCHK画
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Receives gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ as text in MIENAI_SET_FIRST; no other code in this class reads it
    ''' back.
    ''' </summary>
    Protected WithEvents TCD_SV As System.Web.UI.WebControls.HiddenField
    ''' <summary>
    ''' Current 1-based page number, kept in the page across postbacks because page fields are
    ''' rebuilt on each request. 保険者表示 reads it with Val, so an empty or non-numeric value counts as
    ''' page 0.
    ''' </summary>
    Protected WithEvents PCNT As System.Web.UI.WebControls.HiddenField
    ''' <summary>
    ''' Error text for the client page; every Catch in this class that does not rethrow writes the
    ''' exception message here.
    ''' </summary>
    Protected WithEvents MSG_STR As System.Web.UI.WebControls.HiddenField
    ''' <summary>
    ''' Set to "1" alongside MSG_STR whenever an error message is stored.
    ''' </summary>
    Protected WithEvents MSG_KBN As System.Web.UI.WebControls.HiddenField

    ''' <summary>
    ''' These fields are filled only on the first request, from Session("Param"). A postback creates
    ''' a new page instance, so during button events they hold defaults, and the paging code relies
    ''' on PCNT and the session instead.
    ''' </summary>
    Dim guserid As String
    Dim gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ As Integer
    Dim gﾎｹﾝｼｬﾊﾞﾝｺﾞｳ As Integer
    Dim gﾈﾝｹﾞﾂ As DateTime
    Dim gﾈﾝﾄﾞ As DateTime
    Dim gdiv As Integer
    Dim gmenu As String
    Dim gikbn1 As Integer
    Dim gikbn2 As Integer
    Dim gikbn3 As Integer
    Dim gskbn1 As String
    Dim gskbn2 As String
    Dim gskbn3 As String

    ''' <summary>
    ''' Does work only on the first request; paging and exit are driven by the button handlers
    ''' below.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            If IsPostBack = False Then
                If Session("Param") Is Nothing Then
                    ' With no Param in the session, the browser is sent to the login page with
                    ' mode=timeout instead of reading any values.
                    Response.Redirect("../KLKYO/login.aspx?mode=timeout")
                Else
                    pm = CType(Session("Param"), Param_Struct)
                End If
                ' Copies each value from the session structure into a page field. This must finish
                ' before MIENAI_SET_FIRST runs, because that method reads these fields.
                guserid = pm.guserid
                gﾈﾝﾄﾞ = pm.gﾈﾝﾄﾞ
                gﾈﾝｹﾞﾂ = pm.gﾈﾝｹﾞﾂ
                gdiv = pm.gdiv
                gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ = pm.gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ
                gﾎｹﾝｼｬﾊﾞﾝｺﾞｳ = pm.gﾎｹﾝｼｬﾊﾞﾝｺﾞｳ
                gmenu = pm.gmenu
                gikbn1 = pm.gikbn1
                gikbn2 = pm.gikbn2
                gikbn3 = pm.gikbn3
                gskbn1 = pm.gskbn1
                gskbn2 = pm.gskbn2
                gskbn3 = pm.gskbn3

                ' Fills the header, shows page 1 and locks the grid. It runs only on the first
                ' request, so the labels set here persist from then on through view state.
                Call MIENAI_SET_FIRST()
            End If
            ' Empty on postback: 次頁_Click and 前頁_Click do the paging.
            If IsPostBack Then
            End If

        Catch ex As System.Exception
            ' Any failure while loading is shown on the client through the message fields rather
            ' than as an error page.
            MSG_STR.Value = ex.Message
            MSG_KBN.Value = "1"
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the first display in a fixed order: header values, then the two year labels, then
    ''' PCNT = 1 and the first page, then read-only mode for all 28 rows of boxes.
    ''' </summary>
    Private Sub MIENAI_SET_FIRST()
        Dim TXT As System.Web.UI.WebControls.TextBox
        Dim i As Integer

        Try
            ' Sets the page body's background colour on the server side.
            bodyid.Style.Item("background-color") = "#F0F8F1"
            ' Stores the user id and menu value in page fields so they reach the client page.
            userid.Value = guserid
            menu.Value = gmenu
            年度_SV.Value = gﾈﾝﾄﾞ.ToString("yyyy/MM/dd")
            ' The integer becomes text through implicit conversion.
            TCD_SV.Value = gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ
            ' The string is converted to a date for this comparison. For that one date, the label
            ' is built from the date five months later: 2019/01/01 becomes 2019/06/01 and is
            ' passed to cm.GetWareki as "20190601". Any other date is passed as is, in yyyyMMdd
            ' form.
            If gﾈﾝﾄﾞ = "2019/01/01" Then
                年度1.Text = cm.GetWareki(DateAdd("M", 5, pm.gﾈﾝﾄﾞ).ToString("yyyyMMdd")) & "年度"
            Else
                年度1.Text = cm.GetWareki(pm.gﾈﾝﾄﾞ.ToString("yyyyMMdd")) & "年度"
            End If

            ' The second label starts from 年度_SV, which holds gﾈﾝﾄﾞ as yyyy/MM/dd, passes it
            ' through 日付和 with -1 and "Y", and parses the result back into a date. The same
            ' 2019/01/01 five-month rule then applies as for the first label.
            If Date.Parse(日付和(年度_SV.Value, -1, "Y")) = "2019/01/01" Then
                年度2.Text = cm.GetWareki(DateAdd("M", 5, Date.Parse(日付和(年度_SV.Value, -1, "Y"))).ToString("yyyyMMdd")) & "年度"
            Else
                年度2.Text = cm.GetWareki(Date.Parse(日付和(年度_SV.Value, -1, "Y")).ToString("yyyyMMdd")) & "年度"
            End If

            ' PCNT must be 1 before the call, because 保険者表示 reads the page number from PCNT rather
            ' than taking it as an argument.
            PCNT.Value = 1
            ' KBN 0 shows the page already held in PCNT without moving it.
            Call 保険者表示(0)

            '' テキストのROモード
            For i = 1 To 28

                ' Control IDs are a prefix plus the two-digit row number; for example, row 3 looks
                ' up "HCD803" and "GA_00803". The nested FindControl results are null-checked, so
                ' a prefix with no control for some row is skipped instead of failing.
                TXT = DirectCast(Me.Page.FindControl("HCD8" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    ' ReadOnly stops the user from editing the box in the browser, while the
                    ' server can still set its Text on later pages.
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("HNM" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("UMU" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_TUKI" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GC_TUKI" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GE_TUKI" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GF_TUKI" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_008" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_036" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_126" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_127" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_128" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_113" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_174" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_176" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_172" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GC_092" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GC_509" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GC_461" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GC_485" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GE_004" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GE_012" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GE_016" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GF_082" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
                TXT = DirectCast(Me.Page.FindControl("GF_102" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.ReadOnly = True ''ROにセット
                End If
            Next
        Catch ex As System.Exception
            MSG_STR.Value = ex.Message
            MSG_KBN.Value = "1"
        End Try
    End Sub

    ''' <summary>
    ''' KBN 0 shows the page in PCNT, 1 moves one page forward, and 2 moves one page back. Any other
    ''' value opens and closes the connection without touching the grid. Callers ignore the Boolean
    ''' result.
    ''' </summary>
    Private Function 保険者表示(ByVal KBN As Integer) As Boolean
        Dim DB As New OdbcDbIf
        Dim OPEN_F As Boolean = False
        保険者表示 = False
        Dim wPcnt As Integer
        ' Work copy of the page number. It is written back to PCNT only when the page actually
        ' changes.
        wPcnt = Val(PCNT.Value)
        Try
            ' Without the session data nothing can be shown, so an error message is set and no
            ' connection is opened.
            If Session("NOUFU") Is Nothing Then
                MSG_STR.Value = "表示データ取得エラー"
                MSG_KBN.Value = "1"
                Return False
            End If
            ' KU.NOUFUD is reset and then replaced with the session value on each call. As a
            ' result, every page change reads the session's current data.
            KU.NOUFUD.Initialize()
            KU.NOUFUD = CType(Session("NOUFU"), cls共有.tag_NOUFU)

            ' An absent array, or one with no rows in its second dimension, returns before
            ' connecting. The grid then keeps whatever it showed before.
            If KU.NOUFUD.NOUFU Is Nothing Then
                Return False
            End If
            If KU.NOUFUD.NOUFU.GetLength(1) < 1 Then
                Return False
            End If
            ' Connects to the "kokuho" data source using the user and password from the
            ' application settings. The same connection serves every query made for the page.
            DB.Connect("kokuho", ConfigurationManager.AppSettings("DbUser"), ConfigurationManager.AppSettings("DbPassword"), -1)
            ' The flag is set only after Connect succeeds, so Finally calls Disconnect only on a
            ' connection that actually opened.
            OPEN_F = True
            '表示選択有
            If KBN = 0 Then '初期
                '表示
                Call 明細表示(DB, KU, wPcnt)
            End If
            If KBN = 1 Then '次頁
                'データ有りのページかどうかチェック
                Dim wmax As Integer
                ' Page count is the row count divided by 28, rounded up. For example, 57 rows
                ' gives Fix(2.03) = 2, and since 57 Mod 28 = 1 it becomes 3 pages. 56 rows stays
                ' at 2.
                wmax = Fix(KU.NOUFUD.NOUFU.GetLength(1) / 28)
                If KU.NOUFUD.NOUFU.GetLength(1) Mod 28 > 0 Then
                    wmax = wmax + 1
                End If
                ' On the last page, next does nothing: PCNT is unchanged and the grid is not
                ' refilled.
                If wPcnt < wmax Then '次のデータ有り
                    wPcnt = wPcnt + 1
                    PCNT.Value = wPcnt
                    Call 明細表示(DB, KU, wPcnt)
                End If
            End If
            If KBN = 2 Then '前頁
                ' On page 1, or when PCNT read as 0, previous returns at once. Finally still
                ' disconnects, because the connection is already open.
                If wPcnt <= 1 Then
                    Return False
                End If
                wPcnt = wPcnt - 1
                PCNT.Value = wPcnt
                Call 明細表示(DB, KU, wPcnt)
            End If
        Catch ex As System.Exception
            ' This also catches the wrapped exception rethrown by 明細表示, so the client sees its
            ' "明細表示 " prefix.
            MSG_STR.Value = ex.Message
            MSG_KBN.Value = "1"
        Finally
            If OPEN_F = True Then
                DB.Disconnect()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Fills the grid for page P. Array rows are the second dimension and columns the first, with
    ''' NOUFU and NOUFU2 sharing row indexes. The first loop writes data rows until the data runs
    ''' out; the second blanks every row position the first could not fill.
    ''' </summary>
    Private Function 明細表示(DB As OdbcDbIf, KU As cls共有, P As Integer) As Boolean
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim TXT As System.Web.UI.WebControls.TextBox
        Dim NOUFU(,) As String = Nothing
        Dim SQL As String = ""
        Dim dr As System.Data.Odbc.OdbcDataReader = Nothing
        Dim Nouhin As String
        Dim GA_TUKI As String
        Dim GC_TUKI As Integer
        Dim GE_TUKI As Integer
        Dim GF_TUKI As Integer
        Dim GA_TUKI_idx As Integer
        NOUFU = KU.NOUFUD.NOUFU
        Dim NOUFU2(,) As String = KU.NOUFUD.NOUFU2
        明細表示 = False
        Try
            For i = 1 To 28 ''行数　
                ' This turns the page number and row into an array row. For example, page 2, row 1
                ' gives j = (2-1)*28 + 1 - 1 = 28, the 29th record.
                j = (P - 1) * 28 + i - 1 '明細配列の読込行をアップデート
                ' Stops at the end of the array, so a partial last page fills only its remaining
                ' rows.
                If j > NOUFU.GetLength(1) - 1 Then
                    Exit For
                End If
                ' A blank or missing column 0 ends the page as well; the rows from there on are
                ' left to the clearing loop below.
                If NOUFU(0, j) Is Nothing OrElse NOUFU(0, j) = "" Then
                    Exit For
                End If
                ' Column 0 is normalised to yyyy/MM/dd for the condition built below. A value
                ' Date.Parse cannot read throws and ends the whole page through the Catch.
                Nouhin = Date.Parse(NOUFU(0, j)).ToString("yyyy/MM/dd")
                ' Val reads leading digits and gives 0 for text without any. Formatting with "#0"
                ' turns "07" into "7". The three month values below are converted back to Integer
                ' when assigned.
                GA_TUKI = Val(NOUFU(4, j)).ToString("#0")
                GC_TUKI = (Val(NOUFU(53, j)).ToString("#0"))
                GE_TUKI = (Val(NOUFU(143, j)).ToString("#0"))
                GF_TUKI = (Val(NOUFU(156, j)).ToString("#0"))
                GA_TUKI_idx = 0
                ' The month in GA_TUKI is mapped to a fiscal-month position, with April as 1. For
                ' example, 4 becomes 1, 12 becomes 9, 1 becomes 10 and 3 becomes 12. Any other
                ' value, including 0 from an empty column, leaves the position at 0 and every
                ' amount shows "0 ".
                If GA_TUKI >= 4 And GA_TUKI <= 12 Then
                    ' The expression converts GA_TUKI implicitly from its string.
                    GA_TUKI_idx = GA_TUKI - 3
                ElseIf GA_TUKI >= 1 And GA_TUKI <= 3 Then
                    GA_TUKI_idx = GA_TUKI + 9
                End If
                ' The code box shows column 3 as it stands, while the name lookup and the
                ' existence check use columns 1 and 2.
                TXT = DirectCast(Me.Page.FindControl("HCD8" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.Text = NOUFU(3, j)
                End If
                ' Built per row. Val turns column 2 into a number, so "0012" becomes 12, and the
                ' value is placed in the SQL without quotes.
                SQL = ""
                SQL = SQL & "SELECT HNM FROM 保険者マスタ"
                SQL = SQL & " WHERE HCD = " & Val(NOUFU(2, j).Trim)
                ' A reader is opened on the shared connection for each row. It is closed below
                ' before the next query runs.
                dr = DB.ExecuteSql2(SQL, -1)

                ' When no master row matches, the name box is cleared.
                TXT = DirectCast(Me.Page.FindControl("HNM" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                ' Only the first matching row supplies the name.
                If dr.HasRows Then
                    dr.Read()
                    If Not TXT Is Nothing Then
                        TXT.Text = dr("HNM")
                    End If
                ElseIf Not TXT Is Nothing Then
                    TXT.Text = ""
                End If
                ' Closing here frees the connection for the Exist call and the next row's query.
                dr.Close()

                ' Shows ○ when Exist returns True for the condition built from NENDO (from 日付和 of
                ' Nouhin), TCD (column 1) and HCD (column 2), and × otherwise. Decimal.Parse
                ' throws if column 2 is not a number.
                TXT = DirectCast(Me.Page.FindControl("UMU" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If Exist(DB, 1, Decimal.Parse(NOUFU(2, j)), "JCY0102", "HCD", "NENDO='" & 日付和(Nouhin, -1, "Y") & "' AND TCD=" & Val(NOUFU(1, j)) & " AND HCD=" & Val(NOUFU(2, j))) = True Then
                        TXT.Text = "○"
                    Else
                        TXT.Text = "×"
                    End If
                End If
                ' The four month boxes show the values read from columns 4, 53, 143 and 156.
                TXT = DirectCast(Me.Page.FindControl("GA_TUKI" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.Text = GA_TUKI
                End If
                TXT = DirectCast(Me.Page.FindControl("GC_TUKI" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.Text = GC_TUKI
                End If
                TXT = DirectCast(Me.Page.FindControl("GE_TUKI" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.Text = GE_TUKI
                End If
                TXT = DirectCast(Me.Page.FindControl("GF_TUKI" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    TXT.Text = GF_TUKI
                End If

                ' Each amount box reads one column at a fixed offset plus the fiscal position from
                ' GA_TUKI, even in the GC, GE and GF groups. For example, GA_TUKI 4 gives position
                ' 1, so this box reads NOUFU2 column 18. Amounts are formatted with thousands
                ' separators and a trailing space: 1234567 shows as "1,234,567 ".
                TXT = DirectCast(Me.Page.FindControl("GA_008" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU2(17 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                ' Offset 4 is the GA_TUKI column, so positions 1 to 12 read the twelve columns
                ' after it. GA_TUKI 3 gives position 12, and the box reads NOUFU column 16.
                TXT = DirectCast(Me.Page.FindControl("GA_036" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU(4 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_126" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU(16 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_127" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU(28 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_128" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU(40 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                ' This box and those for GA_174, GA_176, GA_172 and GE_004 read NOUFU2, at offsets
                ' 4, 43, 56, 69 and 30.
                TXT = DirectCast(Me.Page.FindControl("GA_113" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU2(4 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_174" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU2(43 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_176" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU2(56 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                TXT = DirectCast(Me.Page.FindControl("GA_172" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU2(69 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                ' Offset 53 is the GC_TUKI column. The twelve columns after it are still indexed
                ' by GA_TUKI's position, not by GC_TUKI.
                TXT = DirectCast(Me.Page.FindControl("GC_092" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU(53 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                TXT = DirectCast(Me.Page.FindControl("GC_509" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU(65 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                TXT = DirectCast(Me.Page.FindControl("GC_461" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU(77 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                TXT = DirectCast(Me.Page.FindControl("GC_485" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU(89 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                TXT = DirectCast(Me.Page.FindControl("GE_004" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU2(30 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                ' Offset 143 is the GE_TUKI column, and GF_082 below uses 156, the GF_TUKI column,
                ' with the same GA_TUKI-based position.
                TXT = DirectCast(Me.Page.FindControl("GE_012" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU(143 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                TXT = DirectCast(Me.Page.FindControl("GE_016" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU(169 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
                TXT = DirectCast(Me.Page.FindControl("GF_082" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU(156 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If

                TXT = DirectCast(Me.Page.FindControl("GF_102" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                If Not TXT Is Nothing Then
                    If GA_TUKI_idx <> 0 Then
                        TXT.Text = Val(NOUFU(182 + GA_TUKI_idx, j)).ToString("#,0") & " "
                    Else
                        TXT.Text = "0 "
                    End If
                End If
            Next

            ' TextBoxes keep their text from the previous request. Without this pass, moving from
            ' a full page to a last page with one row would leave rows 2 to 28 showing the old
            ' page's values.
            For i = 1 To 28 ''行数　
                j = (P - 1) * 28 + i - 1 '明細配列の読込行をアップデート
                ' OrElse matters here: the bounds test must succeed before NOUFU(0, j) is read, or
                ' rows past the array end would throw.
                If j > NOUFU.GetLength(1) - 1 OrElse NOUFU(0, j) Is Nothing OrElse NOUFU(0, j) = "" Then
                    TXT = DirectCast(Me.Page.FindControl("HCD8" & i.ToString("00")), System.Web.UI.WebControls.TextBox) '最終発生行をクリア
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("HNM" & i.ToString("00")), System.Web.UI.WebControls.TextBox) '最終発生行をクリア
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("UMU" & i.ToString("00")), System.Web.UI.WebControls.TextBox) '最終発生行をクリア
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GA_TUKI" & i.ToString("00")), System.Web.UI.WebControls.TextBox) '最終発生行をクリア
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GC_TUKI" & i.ToString("00")), System.Web.UI.WebControls.TextBox) '最終発生行をクリア
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GE_TUKI" & i.ToString("00")), System.Web.UI.WebControls.TextBox) '最終発生行をクリア
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GF_TUKI" & i.ToString("00")), System.Web.UI.WebControls.TextBox) '最終発生行をクリア
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    ' The amount boxes are cleared as well, so an empty row shows no "0 "
                    ' placeholders.
                    TXT = DirectCast(Me.Page.FindControl("GA_008" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GA_036" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GA_126" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GA_127" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GA_128" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GA_113" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GA_174" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GA_176" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GA_172" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GC_092" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GC_509" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GC_461" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GC_485" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GE_004" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GE_012" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GE_016" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GF_082" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                    TXT = DirectCast(Me.Page.FindControl("GF_102" & i.ToString("00")), System.Web.UI.WebControls.TextBox)
                    If Not TXT Is Nothing Then
                        TXT.Text = ""
                    End If
                End If
            Next
        Catch ex As System.Exception
            ' The exception is rethrown with a "明細表示 " prefix, and the inner exception is kept.
            ' 保険者表示's Catch turns it into the client message, and its Finally still closes the
            ' connection.
            Throw New Exception("明細表示 " & ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Moves one page forward, if one exists, using PCNT and the session data.
    ''' </summary>
    Protected Sub 次頁_Click(sender As Object, e As EventArgs) Handles 次頁.Click
        Call 保険者表示(1)

    End Sub

    ''' <summary>
    ''' Moves one page back unless the grid is already on page 1.
    ''' </summary>
    Protected Sub 前頁_Click(sender As Object, e As EventArgs) Handles 前頁.Click
        Call 保険者表示(2)
    End Sub

    ''' <summary>
    ''' Leaves the grid for UFDMENU.aspx without changing the session values.
    ''' </summary>
    Protected Sub 終了_Click(sender As Object, e As EventArgs) Handles 終了.Click
        Response.Redirect("UFDMENU.aspx")
    End Sub
End Class
