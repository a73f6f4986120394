Option Explicit On

Partial Public Class UFDMENU
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' These controls are declared WithEvents so that Handles clauses can bind to their events; the
    ''' HiddenField controls further down are posted back with the form, so values written to them
    ''' stay available on the next request.
    ''' </summary>
    Protected WithEvents HCD0218 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HCD0318 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HCD0418 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HCD0518 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HCD0618 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HCD0718 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HCD0818 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HCD0918 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HCD1018 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HCD1118 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HNM0118 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HNM0218 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HNM0318 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HNM0418 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HNM0518 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HNM0618 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HNM0718 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HNM0818 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HNM0918 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HNM1018 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HNM1118 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents 指定された条件で実行します As Global.System.Web.UI.WebControls.Button
    Protected WithEvents 終了 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents UpdatePanel3 As Global.System.Web.UI.UpdatePanel
    Protected WithEvents DummyButton As Global.System.Web.UI.WebControls.Button
    Protected WithEvents 確認YesNo As Global.AjaxControlToolkit.ModalPopupExtender
    Protected WithEvents 実行中 As Global.AjaxControlToolkit.ModalPopupExtender
    Protected WithEvents pnl確認YesNo As Global.System.Web.UI.WebControls.Panel
    Protected WithEvents Panel9 As Global.System.Web.UI.WebControls.Panel
    Protected WithEvents Panel5 As Global.System.Web.UI.WebControls.Panel
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Panel7 As Global.System.Web.UI.WebControls.Panel
    Protected WithEvents 確認MES1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents 確認MES2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents 確認YES As Global.System.Web.UI.WebControls.Button
    Protected WithEvents 確認NO As Global.System.Web.UI.WebControls.Button
    Protected WithEvents 実行中Dialog As Global.System.Web.UI.WebControls.Panel
    Protected WithEvents panel99 As Global.System.Web.UI.WebControls.Panel
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Button2 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Button3 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Button4 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents userid As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents menu As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents 年度_SV As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents TCD_SV As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents 処理 As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents YES処理 As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents NO処理 As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents 確認番号 As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents DWNAME As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents DWPATH As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents MSG_STR As Global.System.Web.UI.WebControls.HiddenField
    Protected WithEvents MSG_KBN As Global.System.Web.UI.WebControls.HiddenField

    ''' <summary>
    ''' These are plain page fields and a new page instance serves each request, so they start as
    ''' Nothing every time until Page_Load copies them from the session structure.
    ''' </summary>
    Dim gmenu1 As String
    Dim gmenu2 As String
    Dim gmenu3 As String

    ''' <summary>
    ''' Page_Load takes its parameters from the one-time "klparam" cookie if present, stores them in
    ''' Session("Param"), then reloads every working value from that structure, so later handlers
    ''' and postbacks read the session copy and not the cookie.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try         'DB名 追加
            ' The cookie holds comma-separated fields that are read by position: user id first,
            ' two integers, two dates, an integer, two strings, and the database number at index
            ' 8.
            If (Request.Cookies("klparam") IsNot Nothing) Then
                Dim value As String = Request.Cookies("klparam").Value
                Dim ar As String() = value.Split(","c)
                ' A cookie with 8 or fewer fields is ignored entirely: it is neither parsed nor
                ' cleared, and the session is left as it was.
                If ar.Length >= 9 Then
                    ' This conversion runs before the user-id check, so a non-numeric ninth field
                    ' throws even when the first field is empty. A throw from any CInt or CDate
                    ' skips the cookie clearing and the session write and goes to the generic
                    ' Catch.
                    Dim db As Integer = CInt(ar(8))
                    ' In VB, comparing a String with Nothing treats Nothing as an empty string, so
                    ' the fields are parsed only when the first field is non-empty. Otherwise the
                    ' code below still runs, using whatever the globals already hold.
                    If (ar(0) <> Nothing) Then
                        guserid = ar(0)
                        gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ = CInt(ar(1))
                        gﾎｹﾝｼｬﾊﾞﾝｺﾞｳ = CInt(ar(2))
                        gﾈﾝｹﾞﾂ = CDate(ar(3))
                        gﾈﾝﾄﾞ = CDate(ar(4))
                        gdiv = CInt(ar(5))
                        gken = ar(6)
                        ggap = ar(7)
                        db = CInt(ar(8))

                    End If
                    ' Setting an expiry in the past makes the browser drop the cookie, so the
                    ' parameters are consumed once and later loads depend on Session("Param").
                    Response.Cookies("klparam").Value = Nothing
                    Response.Cookies("klparam").Expires = DateTime.Now.AddSeconds(-60)
                    ' gmenu1 to gmenu3 are stored here before they are loaded from pm further
                    ' down, so on this path they are still Nothing when copied.
                    pm.gklpara = value
                    pm.guserid = guserid
                    pm.gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ = gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ
                    pm.gﾎｹﾝｼｬﾊﾞﾝｺﾞｳ = gﾎｹﾝｼｬﾊﾞﾝｺﾞｳ
                    pm.gﾈﾝｹﾞﾂ = gﾈﾝｹﾞﾂ
                    pm.gﾈﾝﾄﾞ = gﾈﾝﾄﾞ
                    pm.gdiv = gdiv
                    pm.gmenu = gmenu
                    pm.gmenu1 = gmenu1
                    pm.gmenu2 = gmenu2
                    pm.gmenu3 = gmenu3
                    pm.gken = gken
                    pm.ggap = ggap
                    ' The three integer and three string kbn slots are reset to 0 and "" each time
                    ' a new cookie is accepted.
                    pm.gikbn1 = 0
                    pm.gikbn2 = 0
                    pm.gikbn3 = 0
                    pm.gskbn1 = ""
                    pm.gskbn2 = ""
                    pm.gskbn3 = ""


                    Session("Param") = pm

                    ' The database number is padded to three digits, so a ninth field of 5 gives
                    ' "kl005".
                    Session("DSN") = "kl" & db.ToString("d3")
                End If
            End If


            ' If there is no session structure, the page treats the session as expired. The user
            ' shown in the log falls back from guserid to Session("USERID") when that is set.
            If (Session("Param") Is Nothing) Then

                Dim usip As String = System.Web.HttpContext.Current.Request.UserHostAddress
                Dim brw As String = Request.Browser.Browser & Request.Browser.Version
                Dim u As String = guserid
                If (Session("USERID") IsNot Nothing) Then u = CStr(Session("USERID"))
                Dim com As String = "USERIP=" & usip & " BROWSER=" & brw & " SSID=" & Session.SessionID & " USER=" & u
                cm.LogWrite(com & " UFDMENU_timeout")

                ' Response.Redirect ends the request by raising ThreadAbortException, so the code
                ' below it does not run, and the first Catch swallows the exception.
                Response.Redirect("../KLKYO/login.aspx?mode=timeout")

            Else
                pm = CType(Session("Param"), ClsCommon.Param_Struct)

            End If


            ' Every working global is refreshed from the session copy on each request, postbacks
            ' included.
            gklpara = pm.gklpara
            guserid = pm.guserid
            gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ = pm.gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ
            gﾎｹﾝｼｬﾊﾞﾝｺﾞｳ = pm.gﾎｹﾝｼｬﾊﾞﾝｺﾞｳ
            gﾈﾝｹﾞﾂ = pm.gﾈﾝｹﾞﾂ
            gﾈﾝﾄﾞ = pm.gﾈﾝﾄﾞ
            gdiv = pm.gdiv
            gken = pm.gken
            ggap = pm.ggap

            gmenu = pm.gmenu
            gmenu1 = pm.gmenu1
            gmenu2 = pm.gmenu2
            gmenu3 = pm.gmenu3

            gikbn1 = pm.gikbn1
            gikbn2 = pm.gikbn2
            gikbn3 = pm.gikbn3

            gskbn1 = pm.gskbn1
            gskbn2 = pm.gskbn2
            gskbn3 = pm.gskbn3


            ' The permission hiding and the confirmation check run only on the first GET, not on
            ' postbacks.
            If Not IsPostBack Then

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


                gikbn1 = pm.gikbn1

                '権限を見えなくする
                MIENAI_SET_FIRST()


                '確認の処理
                If (Session("UFDMENU1") IsNot Nothing) Then
                    ' The session flag is removed as soon as it is seen, so only one initial load
                    ' puts "確認処理" into the hidden field for the rendered page.
                    Session.Remove("UFDMENU1")
                    処理.Value = "確認処理"

                End If
            End If

        Catch ex As System.Threading.ThreadAbortException
            'スレッド終了
        Catch ex As Exception
            ' Any other failure, such as a malformed date or number in the cookie, is reported
            ' through the two hidden fields instead of an error page.
            MSG_STR.Value = ex.Message
            MSG_KBN.Value = "1"
            Exit Sub
        End Try
    End Sub

End Class
