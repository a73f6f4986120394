' Lets the user pick insurers from an 11-row by 18-column grid of check boxes for a fiscal year
' and prefecture held in globals, computes payment data through FPDCLASSu, and returns the result
' as a downloaded file. The work moves in stages. The run button opens a confirm dialog, its Yes
' handler writes the next step name into the hidden field 処理, and Button3_Click acts on that name:
' it either computes with 算定区分 0 and transfers to NOUFUCHK画.aspx, or writes the output file and
' then streams it. Two session entries carry state between requests: UFDMENU1 holds the saved form
' settings, and NOUFU holds the computed arrays from the check stage until 出力処理 consumes them.
' Grid controls are found by composed IDs (prefix, two-digit row, two-digit column), and the loops
' walk rows, then columns.
Option Strict Off

Imports System
Imports System.Data.Odbc
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.IO
Imports System.Text
Imports System.Web
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Collections.Generic

Partial Public Class UFDMENU
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Sets up the form: copies the global user, menu, year and prefecture into hidden fields,
    ''' builds the year labels, locks the grid text boxes, fills the insurer grid and applies
    ''' default options. A missing control or a failing lookup jumps to the Catch, which puts the
    ''' message in MSG_STR with MSG_KBN 1 and leaves the remaining setup undone.
    ''' </summary>
    Private Sub MIENAI_SET_FIRST()
        Try

            bodyid.Style("background-color") = "#F0F8F1"

            ' Later handlers read these hidden fields, above all 年度_SV and TCD_SV, rather than the
            ' globals, so the values travel with each posted form.
            userid.Value = guserid
            menu.Value = gmenu
            年度_SV.Value = gﾈﾝﾄﾞ.ToString("yyyy/MM/dd")
            TCD_SV.Value = gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ

            '[年度]
            If gﾈﾝﾄﾞ = "2019/01/01" Then
                年度.Text = cm.GetWareki(DateAdd("M", 5, gﾈﾝﾄﾞ).ToString("yyyyMMdd")) & "年度"
            Else
                年度.Text = cm.GetWareki(pm.gﾈﾝﾄﾞ.ToString("yyyyMMdd")) & "年度"
            End If

            '[都道府県]
            TCD.Text = gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ.ToString("00")
            ' TNAME is looked up in 都道府県ﾏｽﾀ on the numeric value of TCD, so a code shown as 07 is
            ' matched as 7. The four labels after it show the years one to four before 年度_SV,
            ' taken through 日付和. As with 年度 above, a date equal to 2019/01/01 is first moved
            ' forward five months, to 2019/06/01, before GetWareki formats it; Option Strict Off
            ' lets the Date be compared with the string.
            TNAME.Text = cm.Refer("都道府県ﾏｽﾀ", "TNM", "TCD = " & Val(TCD.Text), "")

            '[年度１]
            If Date.Parse(日付和(年度_SV.Value, -1, "Y")) = "2019/01/01" Then
                年度01.Text = "(" & cm.GetWareki(DateAdd("M", 5, Date.Parse(日付和(年度_SV.Value, -1, "Y"))).ToString("yyyyMMdd")) & "年度)"
            Else
                年度01.Text = "(" & cm.GetWareki(Date.Parse(日付和(年度_SV.Value, -1, "Y")).ToString("yyyyMMdd")) & "年度)"
            End If
            '[年度２]
            If Date.Parse(日付和(年度_SV.Value, -2, "Y")) = "2019/01/01" Then
                年度02.Text = "(" & cm.GetWareki(DateAdd("M", 5, Date.Parse(日付和(年度_SV.Value, -2, "Y"))).ToString("yyyyMMdd")) & "年度)"
            Else
                年度02.Text = "(" & cm.GetWareki(Date.Parse(日付和(年度_SV.Value, -2, "Y")).ToString("yyyyMMdd")) & "年度)"
            End If
            '[年度３]
            If Date.Parse(日付和(年度_SV.Value, -3, "Y")) = "2019/01/01" Then
                年度03.Text = "(" & cm.GetWareki(DateAdd("M", 5, Date.Parse(日付和(年度_SV.Value, -3, "Y"))).ToString("yyyyMMdd")) & "年度)"
            Else
                年度03.Text = "(" & cm.GetWareki(Date.Parse(日付和(年度_SV.Value, -3, "Y")).ToString("yyyyMMdd")) & "年度)"
            End If
            '[年度４]
            If Date.Parse(日付和(年度_SV.Value, -4, "Y")) = "2019/01/01" Then
                年度04.Text = "(" & cm.GetWareki(DateAdd("M", 5, Date.Parse(日付和(年度_SV.Value, -4, "Y"))).ToString("yyyyMMdd")) & "年度)"
            Else
                年度04.Text = "(" & cm.GetWareki(Date.Parse(日付和(年度_SV.Value, -4, "Y")).ToString("yyyyMMdd")) & "年度)"
            End If


            ' Makes 594 grid text boxes read-only: for each of the 18 columns, rows 01 to 11 of
            ' the SEL2, HCD and HNM boxes. DirectCast of a missing control yields Nothing, so any
            ' absent ID throws here and the Catch ends the setup.
            For i As Integer = 1 To 18
                DirectCast(Page.FindControl("SEL201" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("SEL202" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("SEL203" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("SEL204" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("SEL205" & i.ToString("00")), TextBox).ReadOnly = True

                DirectCast(Page.FindControl("SEL206" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("SEL207" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("SEL208" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("SEL209" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("SEL210" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("SEL211" & i.ToString("00")), TextBox).ReadOnly = True

                DirectCast(Page.FindControl("HCD01" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HCD02" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HCD03" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HCD04" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HCD05" & i.ToString("00")), TextBox).ReadOnly = True

                DirectCast(Page.FindControl("HCD06" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HCD07" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HCD08" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HCD09" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HCD10" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HCD11" & i.ToString("00")), TextBox).ReadOnly = True


                DirectCast(Page.FindControl("HNM01" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HNM02" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HNM03" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HNM04" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HNM05" & i.ToString("00")), TextBox).ReadOnly = True

                DirectCast(Page.FindControl("HNM06" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HNM07" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HNM08" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HNM09" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HNM10" & i.ToString("00")), TextBox).ReadOnly = True
                DirectCast(Page.FindControl("HNM11" & i.ToString("00")), TextBox).ReadOnly = True

            Next
            MSG.Text = "指定された条件でデータを作成します。"

            保険者表示()

            ' The selection count starts at zero; MIENAI_LOAD overwrites it and KEN when saved
            ' settings exist.
            SEL_CNT.Value = 0
            KEN.Text = "0"

            ' Default options: SAN1 and SAN2 ticked, SAN3 and SAN4 not, and SAN1 is disabled so
            ' the user cannot change it.
            SAN1.Checked = True
            SAN2.Checked = True
            SAN3.Checked = False
            SAN4.Checked = False

            SAN1.Enabled = False

            旧市区町村は除く()

            ' Restoring runs last, so settings saved by an earlier request replace the defaults
            ' set above.
            If Not (Session("UFDMENU1") Is Nothing) Then
                MIENAI_LOAD()
            End If

        Catch ex As Exception
            MSG_STR.Value = ex.Message
            MSG_KBN.Value = "1"
        End Try
    End Sub
    ''' <summary>
    ''' Copies the labels, hidden fields, option boxes, selection count and grid check states into a
    ''' Param_Struct and stores it as session entry UFDMENU1, replacing any earlier one. Check
    ''' states go into pSEL from index 1 upward, in row-then-column order, one slot per check box
    ''' found. A full grid uses slots 1 to 198 of the 0 to 200 array, and slot 0 stays unused.
    ''' </summary>
    Private Sub MIENAI_SAVE()
        Dim P1 As Param_Struct = New Param_Struct
        Dim S_CNT As Integer = 0

        P1.p年度 = 年度.Text
        P1.pTCD = TCD.Text
        P1.pTNAME = TNAME.Text

        P1.p年度_SV = 年度_SV.Value
        P1.pTCD_SV = TCD_SV.Value

        P1.pCHK1 = SAN1.Checked
        P1.pCHK2 = SAN2.Checked
        P1.pCHK3 = SAN3.Checked
        P1.pCHK4 = SAN4.Checked

        ' Val turns an empty or non-numeric count into 0.
        P1.pSEL_CNT = Val(SEL_CNT.Value)

        ReDim P1.pSEL(200)

        For i1 As Integer = 1 To 11
            For i2 As Integer = 1 To 18
                Dim chk As CheckBox = DirectCast(Page.FindControl("SEL1" & i1.ToString("00") & i2.ToString("00")), CheckBox)
                If chk IsNot Nothing Then
                    S_CNT = S_CNT + 1
                    P1.pSEL(S_CNT) = chk.Checked
                End If
            Next
        Next

        If Not (Session("UFDMENU1") Is Nothing) Then
            Session.Remove("UFDMENU1")
        End If
        Session.Add("UFDMENU1", P1)

    End Sub
    ''' <summary>
    ''' Reverses MIENAI_SAVE by reading UFDMENU1 back into the labels, hidden fields, options and
    ''' grid, with KEN showing the saved count. It walks the grid in the same order as the save, so
    ''' each check box takes the next pSEL slot. The SEL2 text box at the same position is set to 選択
    ''' only when that slot is True, and a False slot leaves its text as it was.
    ''' </summary>
    Private Sub MIENAI_LOAD()
        Dim P1 As Param_Struct = New Param_Struct
        Dim S_CNT As Integer = 0

        If Session("UFDMENU1") Is Nothing Then
            MIENAI_LOAD()
        End If

        ' CType expects the Param_Struct stored by MIENAI_SAVE; a session value of another type
        ' throws here.
        P1 = CType(Session("UFDMENU1"), Param_Struct)

        年度.Text = P1.p年度
        TCD.Text = P1.pTCD
        TNAME.Text = P1.pTNAME

        年度_SV.Value = P1.p年度_SV
        TCD_SV.Value = P1.pTCD_SV

        SAN1.Checked = P1.pCHK1
        SAN2.Checked = P1.pCHK2
        SAN3.Checked = P1.pCHK3
        SAN4.Checked = P1.pCHK4

        SEL_CNT.Value = P1.pSEL_CNT
        KEN.Text = P1.pSEL_CNT

        For i1 As Integer = 1 To 11
            For i2 As Integer = 1 To 18
                Dim chk As CheckBox = DirectCast(Page.FindControl("SEL1" & i1.ToString("00") & i2.ToString("00")), CheckBox)
                If chk IsNot Nothing Then
                    S_CNT = S_CNT + 1
                    chk.Checked = P1.pSEL(S_CNT)
                End If
                Dim tx As TextBox = DirectCast(Page.FindControl("SEL2" & i1.ToString("00") & i2.ToString("00")), TextBox)
                If tx IsNot Nothing Then
                    If P1.pSEL(S_CNT) = True Then
                        tx.Text = "選択"
                    End If
                End If


            Next
        Next
    End Sub

    ''' <summary>
    ''' Requires a year in 年度_SV and at least one ticked insurer, then opens 確認YesNo with 確認番号 2, so
    ''' that its Yes button leads to the check stage. Either failure sets MSG_STR with MSG_KBN 1 and
    ''' opens no dialog.
    ''' </summary>
    Protected Sub 指定された条件で実行します_Click(sender As Object, e As EventArgs) Handles 指定された条件で実行します.Click

        If 年度_SV.Value = "" Then
            MSG_STR.Value = "指定年度エラー" & vbCrLf & vbCrLf & "処理する年度を指定して下さい。"
            MSG_KBN.Value = "1"
            Exit Sub
        End If

        Dim S_CNT As Integer = 0

        For i1 As Integer = 1 To 11
            For i2 As Integer = 1 To 18
                Dim chk As CheckBox = DirectCast(Page.FindControl("SEL1" & i1.ToString("00") & i2.ToString("00")), CheckBox)
                If chk IsNot Nothing Then
                    If chk.Checked = True Then
                        S_CNT = S_CNT + 1
                    End If
                End If
            Next
        Next

        If S_CNT = 0 Then
            MSG_STR.Value = "出力する保険者を選択して下さい。"
            MSG_KBN.Value = "1"
            Exit Sub
        End If

        確認MES1.Text = "　　　　　　連携データを作成します。"
        確認MES2.Text = ""
        確認番号.Value = 2
        確認YesNo.Show()

    End Sub
    ''' <summary>
    ''' Yes handler of the confirm dialog, where 確認番号 tells which question was asked. Value 2 saves
    ''' the form to session and queues 確認作成; value 10 queues 出力処理. Button3_Click then acts on the
    ''' queued name. Under Option Strict Off, the hidden field text is converted for the numeric
    ''' comparison, so "2" matches 2.
    ''' </summary>
    Private Sub 確認処理(sender As Object, e As EventArgs) Handles Button2.Click
        If 確認番号.Value = 2 Then

            ' Saving before the check stage lets MIENAI_SET_FIRST restore the same ticks and
            ' options through MIENAI_LOAD later.
            MIENAI_SAVE()

            処理.Value = "確認作成"
        End If
        If 確認番号.Value = 10 Then
            処理.Value = "出力処理"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Clears the pending YES処理 step. When that step was 確認画面, it also drops session entry NOUFU,
    ''' so a later 出力処理 finds no data and stops with error (1).
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        If YES処理.Value = "確認画面" Then
            If Not (Session("NOUFU") Is Nothing) Then
                Session.Remove("NOUFU")
            End If
        End If

        YES処理.Value = ""

    End Sub
    ''' <summary>
    ''' Returns to the menu page and passes gklpara in the klparam cookie for one day. Redirect with
    ''' False lets the request run to its end rather than stopping at once, and exceptions here
    ''' produce no message.
    ''' </summary>
    Protected Sub 終了_Click(sender As Object, e As EventArgs) Handles 終了.Click

        Try

            Response.Cookies("klparam").Value = gklpara
            Response.Cookies("klparam").Expires = DateTime.Now.AddDays(1)
            Response.Redirect("../KLKYO/KLMENU.aspx", False)
            Exit Sub
        Catch ex As System.Threading.ThreadAbortException

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Step runner keyed on the hidden field 処理, which the earlier handlers set. ダウンロード streams the
    ''' file written by 出力処理, and 確認作成 builds the check data and transfers to NOUFUCHK画.aspx. 確認処理
    ''' asks the confirm question numbered 10, and 出力処理 writes the output and queues ダウンロード for the
    ''' next postback. Each branch clears 処理 so a later postback does not repeat the step; 確認作成 is
    ''' cleared only when it fails and reaches the last line.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If 処理.Value = "ダウンロード" Then
            処理.Value = ""
            ' Both fields are read and blanked before any check, so each path written by 出力処理 can
            ' be sent at most once.
            Dim dwn As String = DWNAME.Value
            Dim dwp As String = DWPATH.Value
            Try

                DWNAME.Value = ""
                DWPATH.Value = ""

                ' A path outside WorkPath ends the step without sending anything or setting a
                ' message.
                If Not IsInWorkPath(dwp) Then
                    Exit Try
                End If

                Response.Clear()
                Response.Buffer = True
                Response.ContentType = "application/octet-stream"

                ' The Shift_JIS setting covers response text; TransmitFile sends the file bytes as
                ' stored.
                Response.ContentEncoding = Encoding.GetEncoding("shift_jis")

                ' The name is URL-encoded for the header, so characters outside ASCII arrive
                ' percent-encoded.
                Response.AddHeader("content-disposition", "attachment; filename=" & HttpUtility.UrlEncode(dwn))

                Response.TransmitFile(dwp)

                ' Flush sends the file, and SuppressContent keeps the page markup from being
                ' appended to the download.
                Response.Flush()
                Response.SuppressContent = True

            Catch ex As System.Threading.ThreadAbortException

            Catch ex As Exception
                ' On failure the headers and encoding are reset, so the error comes back as a
                ' normal page showing MSG_STR.
                Response.ClearHeaders()
                Response.ContentEncoding = Encoding.UTF8
                MSG_STR.Value = ex.Message
                MSG_KBN.Value = "1"
            End Try
        End If

        If 処理.Value = "確認作成" Then
            ' On success Server.Transfer does not return here, so the checks below run only when
            ' the check build fails.
            If 確認作成処理() = True Then
                実行中.Hide()
                Server.Transfer("NOUFUCHK画.aspx")
            End If

        End If
        ' Asks the second question; the Yes answer then reaches 確認処理 with 確認番号 10 and queues 出力処理.
        If 処理.Value = "確認処理" Then
            処理.Value = ""
            確認MES1.Text = "　　　　連携データの作成を続けますか？"
            確認MES2.Text = ""
            確認番号.Value = 10
            確認YesNo.Show()
            Exit Sub
        End If

        If 処理.Value = "出力処理" Then
            処理.Value = ""
            ' A successful output queues the download for the next Button3 postback rather than
            ' sending it in this response.
            If 出力処理() = True Then 処理.Value = "ダウンロード"
            実行中.Hide()
            Exit Sub
        End If
        処理.Value = ""
    End Sub
    ''' <summary>
    ''' Accepts a path only when, after GetFullPath resolves relative parts such as .., it lies
    ''' strictly inside the WorkPath folder, ignoring case. With WorkPath C:\work the base becomes
    ''' C:\work\, so C:\work\OUT_NOUFU_07 passes and C:\work\..\x resolves to C:\x and fails.
    ''' C:\workx\y fails on the trailing backslash, and C:\work\ itself fails the length test. An
    ''' empty or malformed path makes GetFullPath throw, and Button3_Click's Catch reports it.
    ''' </summary>
    Private Function IsInWorkPath(ByVal filePath As String) As Boolean
        Dim basePath As String = Path.GetFullPath(System.Configuration.ConfigurationManager.AppSettings("WorkPath") & "\")
        Dim fullPath As String = Path.GetFullPath(filePath)
        Return fullPath.Length > basePath.Length AndAlso fullPath.StartsWith(basePath, StringComparison.OrdinalIgnoreCase)
    End Function
    ''' <summary>
    ''' Output stage: takes the arrays the check stage left in session entry NOUFU and, on a fresh
    ''' FD, runs 納付作成 once for each ticked option among SAN2 to SAN4. It then writes one file under
    ''' WorkPath through NOUFU出2. The session entry is removed as soon as it is read, so each check
    ''' result feeds at most one output. On success it sets DWPATH and DWNAME and returns True.
    ''' Failures inside the Try are logged, while the three early checks only set MSG_STR.
    ''' </summary>
    Private Function 出力処理() As Boolean
        出力処理 = False
        Dim bOPEN As Boolean = False
        Dim FD As New FPDCLASSu
        Dim NENDO As String = 年度_SV.Value
        ' Inside this function TCD names this local string, not the TCD text box; Val and the
        ' two-digit format turn 7 or "07" into "07".
        Dim TCD As String = Val(TCD_SV.Value).ToString("00")
        Dim OutPath As String = System.Configuration.ConfigurationManager.AppSettings("WorkPath")

        If Session("NOUFU") Is Nothing Then
            MSG_STR.Value = "表示データ取得エラー(1)"
            MSG_KBN.Value = "1"
            Exit Function
        End If

        KU.NOUFUD.Initialize()
        ' The session value must be the cls共有.tag_NOUFU stored by 確認作成処理.
        KU.NOUFUD = CType(Session("NOUFU"), cls共有.tag_NOUFU)

        Session.Remove("NOUFU")

        If KU.NOUFUD.NOUFU Is Nothing Then
            MSG_STR.Value = "表示データ取得エラー(2)"
            MSG_KBN.Value = "1"
            Exit Function
        End If
        ' GetLength(1) is the size of the second dimension of NOUFU, so an empty second dimension
        ' counts as no data.
        If KU.NOUFUD.NOUFU.GetLength(1) < 1 Then
            MSG_STR.Value = "表示データ取得エラー(3)"
            MSG_KBN.Value = "1"
            Exit Function
        End If
        Try

            ' Connect sits inside the Try, and bOPEN is set only after it succeeds, so Finally
            ' disconnects only a connection that actually opened.
            FD.DBC.Connect("kokuho", ConfigurationManager.AppSettings("DbUser"), ConfigurationManager.AppSettings("DbPassword"), -1)
            bOPEN = True

            ' Keep this order: clear both arrays, call WORK_SET, then assign the arrays from
            ' session, so the 納付作成 runs below start from the check-stage results.
            FD.NOUFU = Nothing
            FD.NOUFU2 = Nothing
            FD.WORK_SET()

            FD.NOUFU = KU.NOUFUD.NOUFU
            FD.NOUFU2 = KU.NOUFUD.NOUFU2


            ' SAN2 to SAN4 map to 算定区分 -1, -2 and -3. Each ticked one runs the full 納付作成 chain
            ' again on the same FD before the single file is written, and a failed one stops the
            ' output with no file. SAN1 is not read here.
            If SAN2.Checked = True Then
                ' The Throw carries the message 納付作成 left in MSG_STR to the Catch, which prefixes
                ' it with 出力失敗.
                If 納付作成(FD, NENDO, -1) = False Then Throw New Exception(MSG_STR.Value)
            End If
            If SAN3.Checked = True Then
                If 納付作成(FD, NENDO, -2) = False Then Throw New Exception(MSG_STR.Value)
            End If
            If SAN4.Checked = True Then
                If 納付作成(FD, NENDO, -3) = False Then Throw New Exception(MSG_STR.Value)
            End If


            ' The server file name is OUT_NOUFU_, the two-digit prefecture, the date, and the time
            ' with milliseconds, as in OUT_NOUFU_07_yyyyMMdd_HHmmssfff, with no extension; each
            ' part reads DateTime.Now separately.
            Dim outfilename As String = "OUT_NOUFU_" & TCD & "_" & DateTime.Now.ToString("yyyyMMdd") & "_" & DateTime.Now.ToString("HHmmss") & DateTime.Now.Millisecond.ToString("000")

            ' DWPATH is set only after NOUFU出2 returns, so a failed write leaves no download
            ' queued.
            FD.NOUFU出2(OutPath & "\" & outfilename)

            DWPATH.Value = OutPath & "\" & outfilename

            ' The name the browser sees differs from the server file: a fixed prefix, the date and
            ' time to the second, and a .CSV extension.
            DWNAME.Value = "JSB04Y00101_SB04I001_JS_" & DateTime.Now.ToString("yyyyMMdd") & DateTime.Now.ToString("HHmmss") & ".CSV"

            cm.Log_Put(userid.Value, NENDO, NENDO, TNAME.Text, "納付金算定", "連携データ出力処理（正常終了）", "")
            出力処理 = True

        Catch ex As Exception
            cm.Log_Put(userid.Value, NENDO, NENDO, TNAME.Text, "納付金算定", "連携データ出力処理（失敗）", "")
            MSG_STR.Value = "出力失敗 " & ex.Message
            MSG_KBN.Value = "1"
        Finally
            If bOPEN = True Then
                FD.DBC.Disconnect()
            End If
        End Try

    End Function
    ''' <summary>
    ''' Check stage: writes each grid tick to SEL2 in 保険者マスタ, then runs 納付作成 with 算定区分 0 on a fresh
    ''' FD. It stores the resulting NOUFU and NOUFU2 arrays in session entry NOUFU for the check
    ''' page and for 出力処理. It returns True only when the calculation succeeds; on a failure MSG_STR
    ''' is set and the session entry is left as it was.
    ''' </summary>
    Private Function 確認作成処理() As Boolean
        Dim FD As New FPDCLASSu
        Dim bOPEN As Boolean = False
        Dim NENDO As String = ""
        Dim TCD As String = ""
        Dim CHK As CheckBox
        Dim hCD As TextBox
        Dim SQL As String = ""

        確認作成処理 = False

        NENDO = 年度_SV.Value
        TCD = Val(TCD_SV.Value).ToString("00")

        Try

            FD.DBC.Connect("kokuho", ConfigurationManager.AppSettings("DbUser"), ConfigurationManager.AppSettings("DbPassword"), -1)
            bOPEN = True

            For i1 As Integer = 1 To 11
                For i2 As Integer = 1 To 18
                    hCD = DirectCast(Page.FindControl("HCD" & i1.ToString("00") & i2.ToString("00")), TextBox)
                    ' Exit For leaves only the inner loop, so the first missing or empty HCD box
                    ' ends that row and the next row starts again at column 1.
                    If hCD Is Nothing OrElse hCD.Text = "" Then
                        Exit For
                    End If
                    CHK = DirectCast(Page.FindControl("SEL1" & i1.ToString("00") & i2.ToString("00")), CheckBox)
                    If CHK IsNot Nothing Then
                        SQL = ""
                        SQL = SQL & "UPDATE 保険者マスタ"
                        If CHK.Checked = True Then
                            SQL = SQL & " SET SEL2 = 1"
                        Else
                            SQL = SQL & " SET SEL2 = 0"
                        End If
                        ' Val makes the code numeric in the SQL, so 0123 is sent as 123 and
                        ' non-numeric text as 0.
                        SQL = SQL & " WHERE HCD = " & Val(hCD.Text)
                        ' One UPDATE runs per shown insurer, and all of them run before 納付作成, so
                        ' the ticks are written even when the calculation then fails.
                        FD.DBC.ExecuteSql5(SQL, -1)
                    End If
                Next
            Next

            FD.WORK_SET()


            If 納付作成(FD, NENDO, 0) = True Then
                KU.NOUFUD.Initialize()
                KU.NOUFUD.NOUFU = FD.NOUFU
                KU.NOUFUD.NOUFU2 = FD.NOUFU2
                If Not (Session("NOUFU") Is Nothing) Then
                    Session.Remove("NOUFU")
                End If
                Session.Add("NOUFU", KU.NOUFUD)
                確認作成処理 = True
            End If

        Catch ex As Exception
            MSG_STR.Value = ex.Message
            MSG_KBN.Value = "1"
        Finally
            If bOPEN = True Then
                FD.DBC.Disconnect()
            End If
        End Try

    End Function
    ''' <summary>
    ''' Runs the fixed chain of FD steps for one year and one 算定区分, in the order shown. The check
    ''' stage passes 0 and 出力処理 passes -1 to -3. The first step that throws stops the chain, sets
    ''' MSG_STR with the 納付金データ作成 prefix and returns False; steps already run keep their effect on
    ''' FD.
    ''' </summary>
    Private Function 納付作成(ByRef FD As FPDCLASSu, ByVal NENDO As String, ByVal 算定区分 As Integer) As Boolean
        納付作成 = False

        Try

            FD.NOUFU前(NENDO, 算定区分)
            FD.NOUFU前2(NENDO, 算定区分)
            FD.NOUFU更GA(NENDO, 算定区分)

            FD.NOUFU更GC3(NENDO, 算定区分)
            FD.NOUFU更GE(NENDO, 算定区分)
            FD.NOUFU更GF2(NENDO, 算定区分)

            FD.NOUFU更NB1(NENDO, 算定区分)
            FD.NOUFU更NC1(NENDO, 算定区分)
            FD.NOUFU更NC2(NENDO, 算定区分)
            FD.NOUFU更NF1(NENDO, 算定区分)
            FD.NOUFU更NF2(NENDO, 算定区分)

            FD.NOUFU更JY91(NENDO, 算定区分)
            FD.NOUFU更JY92(NENDO, 算定区分)
            FD.NOUFU更JT1(NENDO, 算定区分)

            FD.NOUFU更KYAP1(NENDO, 算定区分)
            FD.NOUFU更KYAP2(NENDO, 算定区分)
            FD.NOUFU更KYAP3(NENDO, 算定区分)

            FD.NOUFU更KYZ(NENDO, 算定区分)

            納付作成 = True

        Catch ex As Exception
            MSG_STR.Value = "納付金データ作成 " & ex.Message
            MSG_KBN.Value = "1"
        Finally

        End Try

    End Function

    ''' <summary>
    ''' Fills the grid with the prefecture's insurers whose HCD is 1 to 299, in HCD order, 18 per
    ''' row. Every check box is disabled first, and only those given a record are enabled again, so
    ''' empty positions cannot be ticked. Record n goes to row (n-1)\18+1 and column (n-1) Mod 18+1,
    ''' so the 20th record lands in row 02, column 02. Past 198 records the IDs name row 12, no
    ''' control is found, and those records are skipped.
    ''' </summary>
    Private Function 保険者表示() As Boolean
        Dim db1 As New OdbcDbIf
        Dim bOPEN1 As Boolean = False
        Dim SQL1 As String = ""
        Dim Rs1 As System.Data.Odbc.OdbcDataReader = Nothing
        Dim chkREC As CheckBox
        Dim xREC As TextBox
        Dim ys As Integer = 0
        Dim xs As Integer = 0

        保険者表示 = False

        For i1 As Integer = 1 To 11
            For i2 As Integer = 1 To 18
                chkREC = DirectCast(Page.FindControl("SEL1" & i1.ToString("00") & i2.ToString("00")), CheckBox)
                If chkREC IsNot Nothing Then
                    chkREC.Enabled = False
                End If
            Next
        Next

        Try

            db1.Connect("kokuho", ConfigurationManager.AppSettings("DbUser"), ConfigurationManager.AppSettings("DbPassword"), -1)
            bOPEN1 = True

            SQL1 = ""
            SQL1 &= "SELECT HCD,HNM,SEL2"
            SQL1 &= "  FROM 保険者マスタ"
            SQL1 &= " WHERE TCD =" & Val(TCD.Text)
            SQL1 &= "   AND HCD>=1 AND HCD<=299"
            SQL1 &= " ORDER BY HCD ASC"

            Rs1 = db1.ExecuteSql2(SQL1, -1)
            If Rs1.HasRows = True Then

                While Rs1.Read

                    ' Each control lookup is guarded by IsNot Nothing, so records beyond the grid
                    ' change nothing.
                    chkREC = DirectCast(Page.FindControl("SEL1" & (ys + 1).ToString("00") & (xs + 1).ToString("00")), CheckBox)
                    If chkREC IsNot Nothing Then
                        chkREC.Enabled = True
                    End If
                    xREC = DirectCast(Page.FindControl("HCD" & (ys + 1).ToString("00") & (xs + 1).ToString("00")), TextBox)
                    If xREC IsNot Nothing Then
                        xREC.Text = Rs1("hcd")
                    End If
                    xREC = DirectCast(Page.FindControl("HNM" & (ys + 1).ToString("00") & (xs + 1).ToString("00")), TextBox)
                    If xREC IsNot Nothing Then
                        xREC.Text = Rs1("HNM")
                    End If

                    xs += 1
                    ' After column 18 the position wraps to column 1 of the next row.
                    If xs >= 18 Then
                        xs = 0
                        ys += 1
                    End If

                End While

            End If

        Catch ex As Exception
            MSG_STR.Value = ex.Message
            MSG_KBN.Value = "1"
        Finally
            If bOPEN1 = True Then
                db1.Disconnect()
            End If
        End Try

    End Function


    ''' <summary>
    ''' Each of the eleven handlers covers the 18 check boxes of one grid row and passes the clicked
    ''' box's ID to CHK_SET; they differ only in their Handles lists.
    ''' </summary>
    Protected Sub SEL01_CheckedChanged(sender As Object, e As EventArgs) Handles SEL10101.CheckedChanged,
        SEL10102.CheckedChanged, SEL10103.CheckedChanged, SEL10104.CheckedChanged,
        SEL10105.CheckedChanged, SEL10106.CheckedChanged, SEL10107.CheckedChanged,
        SEL10108.CheckedChanged, SEL10109.CheckedChanged, SEL10110.CheckedChanged,
        SEL10111.CheckedChanged, SEL10112.CheckedChanged, SEL10113.CheckedChanged,
        SEL10114.CheckedChanged, SEL10115.CheckedChanged, SEL10116.CheckedChanged,
        SEL10117.CheckedChanged, SEL10118.CheckedChanged

        Dim c1 As CheckBox = DirectCast(sender, CheckBox)
        CHK_SET(c1.ID)

    End Sub
    Protected Sub SEL02_CheckedChanged(sender As Object, e As EventArgs) Handles SEL10201.CheckedChanged,
        SEL10202.CheckedChanged, SEL10203.CheckedChanged, SEL10204.CheckedChanged,
        SEL10205.CheckedChanged, SEL10206.CheckedChanged, SEL10207.CheckedChanged,
        SEL10208.CheckedChanged, SEL10209.CheckedChanged, SEL10210.CheckedChanged,
        SEL10211.CheckedChanged, SEL10212.CheckedChanged, SEL10213.CheckedChanged,
        SEL10214.CheckedChanged, SEL10215.CheckedChanged, SEL10216.CheckedChanged,
        SEL10217.CheckedChanged, SEL10218.CheckedChanged

        Dim c1 As CheckBox = DirectCast(sender, CheckBox)
        CHK_SET(c1.ID)

    End Sub
    Protected Sub SEL03_CheckedChanged(sender As Object, e As EventArgs) Handles SEL10301.CheckedChanged,
        SEL10302.CheckedChanged, SEL10303.CheckedChanged, SEL10304.CheckedChanged,
        SEL10305.CheckedChanged, SEL10306.CheckedChanged, SEL10307.CheckedChanged,
        SEL10308.CheckedChanged, SEL10309.CheckedChanged, SEL10310.CheckedChanged,
        SEL10311.CheckedChanged, SEL10312.CheckedChanged, SEL10313.CheckedChanged,
        SEL10314.CheckedChanged, SEL10315.CheckedChanged, SEL10316.CheckedChanged,
        SEL10317.CheckedChanged, SEL10318.CheckedChanged

        Dim c1 As CheckBox = DirectCast(sender, CheckBox)
        CHK_SET(c1.ID)

    End Sub
    Protected Sub SEL04_CheckedChanged(sender As Object, e As EventArgs) Handles SEL10401.CheckedChanged,
        SEL10402.CheckedChanged, SEL10403.CheckedChanged, SEL10404.CheckedChanged,
        SEL10405.CheckedChanged, SEL10406.CheckedChanged, SEL10407.CheckedChanged,
        SEL10408.CheckedChanged, SEL10409.CheckedChanged, SEL10410.CheckedChanged,
        SEL10411.CheckedChanged, SEL10412.CheckedChanged, SEL10413.CheckedChanged,
        SEL10414.CheckedChanged, SEL10415.CheckedChanged, SEL10416.CheckedChanged,
        SEL10417.CheckedChanged, SEL10418.CheckedChanged

        Dim c1 As CheckBox = DirectCast(sender, CheckBox)
        CHK_SET(c1.ID)

    End Sub
    Protected Sub SEL05_CheckedChanged(sender As Object, e As EventArgs) Handles SEL10501.CheckedChanged,
        SEL10502.CheckedChanged, SEL10503.CheckedChanged, SEL10504.CheckedChanged,
        SEL10505.CheckedChanged, SEL10506.CheckedChanged, SEL10507.CheckedChanged,
        SEL10508.CheckedChanged, SEL10509.CheckedChanged, SEL10510.CheckedChanged,
        SEL10511.CheckedChanged, SEL10512.CheckedChanged, SEL10513.CheckedChanged,
        SEL10514.CheckedChanged, SEL10515.CheckedChanged, SEL10516.CheckedChanged,
        SEL10517.CheckedChanged, SEL10518.CheckedChanged

        Dim c1 As CheckBox = DirectCast(sender, CheckBox)
        CHK_SET(c1.ID)

    End Sub
    Protected Sub SEL06_CheckedChanged(sender As Object, e As EventArgs) Handles SEL10601.CheckedChanged,
        SEL10602.CheckedChanged, SEL10603.CheckedChanged, SEL10604.CheckedChanged,
        SEL10605.CheckedChanged, SEL10606.CheckedChanged, SEL10607.CheckedChanged,
        SEL10608.CheckedChanged, SEL10609.CheckedChanged, SEL10610.CheckedChanged,
        SEL10611.CheckedChanged, SEL10612.CheckedChanged, SEL10613.CheckedChanged,
        SEL10614.CheckedChanged, SEL10615.CheckedChanged, SEL10616.CheckedChanged,
        SEL10617.CheckedChanged, SEL10618.CheckedChanged

        Dim c1 As CheckBox = DirectCast(sender, CheckBox)
        CHK_SET(c1.ID)

    End Sub
    Protected Sub SEL07_CheckedChanged(sender As Object, e As EventArgs) Handles SEL10701.CheckedChanged,
        SEL10702.CheckedChanged, SEL10703.CheckedChanged, SEL10704.CheckedChanged,
        SEL10705.CheckedChanged, SEL10706.CheckedChanged, SEL10707.CheckedChanged,
        SEL10708.CheckedChanged, SEL10709.CheckedChanged, SEL10710.CheckedChanged,
        SEL10711.CheckedChanged, SEL10712.CheckedChanged, SEL10713.CheckedChanged,
        SEL10714.CheckedChanged, SEL10715.CheckedChanged, SEL10716.CheckedChanged,
        SEL10717.CheckedChanged, SEL10718.CheckedChanged

        Dim c1 As CheckBox = DirectCast(sender, CheckBox)
        CHK_SET(c1.ID)

    End Sub
    Protected Sub SEL08_CheckedChanged(sender As Object, e As EventArgs) Handles SEL10801.CheckedChanged,
        SEL10802.CheckedChanged, SEL10803.CheckedChanged, SEL10804.CheckedChanged,
        SEL10805.CheckedChanged, SEL10806.CheckedChanged, SEL10807.CheckedChanged,
        SEL10808.CheckedChanged, SEL10809.CheckedChanged, SEL10810.CheckedChanged,
        SEL10811.CheckedChanged, SEL10812.CheckedChanged, SEL10813.CheckedChanged,
        SEL10814.CheckedChanged, SEL10815.CheckedChanged, SEL10816.CheckedChanged,
        SEL10817.CheckedChanged, SEL10818.CheckedChanged

        Dim c1 As CheckBox = DirectCast(sender, CheckBox)
        CHK_SET(c1.ID)

    End Sub
    Protected Sub SEL09_CheckedChanged(sender As Object, e As EventArgs) Handles SEL10901.CheckedChanged,
        SEL10902.CheckedChanged, SEL10903.CheckedChanged, SEL10904.CheckedChanged,
        SEL10905.CheckedChanged, SEL10906.CheckedChanged, SEL10907.CheckedChanged,
        SEL10908.CheckedChanged, SEL10909.CheckedChanged, SEL10910.CheckedChanged,
        SEL10911.CheckedChanged, SEL10912.CheckedChanged, SEL10913.CheckedChanged,
        SEL10914.CheckedChanged, SEL10915.CheckedChanged, SEL10916.CheckedChanged,
        SEL10917.CheckedChanged, SEL10918.CheckedChanged

        Dim c1 As CheckBox = DirectCast(sender, CheckBox)
        CHK_SET(c1.ID)

    End Sub
    Protected Sub SEL10_CheckedChanged(sender As Object, e As EventArgs) Handles SEL11001.CheckedChanged,
        SEL11002.CheckedChanged, SEL11003.CheckedChanged, SEL11004.CheckedChanged,
        SEL11005.CheckedChanged, SEL11006.CheckedChanged, SEL11007.CheckedChanged,
        SEL11008.CheckedChanged, SEL11009.CheckedChanged, SEL11010.CheckedChanged,
        SEL11011.CheckedChanged, SEL11012.CheckedChanged, SEL11013.CheckedChanged,
        SEL11014.CheckedChanged, SEL11015.CheckedChanged, SEL11016.CheckedChanged,
        SEL11017.CheckedChanged, SEL11018.CheckedChanged

        Dim c1 As CheckBox = DirectCast(sender, CheckBox)
        CHK_SET(c1.ID)

    End Sub
    ''' <summary>
    ''' Row 11 is the last grid row, matching the 1 To 11 loops used throughout the page.
    ''' </summary>
    Protected Sub SEL11_CheckedChanged(sender As Object, e As EventArgs) Handles SEL11101.CheckedChanged,
        SEL11102.CheckedChanged, SEL11103.CheckedChanged, SEL11104.CheckedChanged,
        SEL11105.CheckedChanged, SEL11106.CheckedChanged, SEL11107.CheckedChanged,
        SEL11108.CheckedChanged, SEL11109.CheckedChanged, SEL11110.CheckedChanged,
        SEL11111.CheckedChanged, SEL11112.CheckedChanged, SEL11113.CheckedChanged,
        SEL11114.CheckedChanged, SEL11115.CheckedChanged, SEL11116.CheckedChanged,
        SEL11117.CheckedChanged, SEL11118.CheckedChanged

        Dim c1 As CheckBox = DirectCast(sender, CheckBox)
        CHK_SET(c1.ID)

    End Sub


End Class
