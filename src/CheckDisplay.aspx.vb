' Reads the parameter structure kept in the session on the page's first request and copies its
' user, year, insurer, menu and category values into page-level fields. When that session entry is
' missing, the user is sent to the login screen with a timeout flag. The end button hands the
' request to the menu page on the server.
Imports CL_KISET
Imports System.Math
Imports System

Partial Public Class チェック表示
    Inherits System.Web.UI.Page

    Dim SKIP_FLG As Boolean = False

    Private Structure Param_Struct
        Public p内容1 As Boolean
        Public p内容2 As Boolean
        Public ﾈｯﾄﾜｰｸ対応_SV As Boolean
    End Structure

    Dim guserid As String = ""
    Dim gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ As Integer = 0       '道府県コード
    Dim gﾎｹﾝｼｬﾊﾞﾝｺﾞｳ As Integer = 0          '保険者コード
    Dim gﾈﾝｹﾞﾂ As Date = Nothing
    Dim gﾈﾝﾄﾞ As Date = Nothing
    Dim gｽｳﾁ1 As Integer = 0   '数値型１(保健事業)
    Dim gｽｳﾁ16 As Integer = 0   '数値型16(男女別)
    Dim gｽｳﾁ18 As Integer = 0   '数値型18(国藩と小票)
    Dim gdiv As Integer = 0     '国民・後期
    Dim gmenu As String = ""
    Dim gikbn1 As Integer = 0   '意識①
    Dim gikbn2 As Integer = 0
    Dim gikbn3 As Integer = 0
    Dim gskbn1 As String = ""      '種別コード1
    Dim gskbn2 As String = ""      '種別コード2
    Dim gskbn3 As String = ""      '種別コード3
    Dim gchkkey As String = ""
    ''' <summary>
    ''' Declared with upper bound 8, so it holds nine strings at indexes 0 through 8.
    ''' </summary>
    Dim gupdchk(8) As String

    Dim cm As ClsCommon = New ClsCommon()
    Dim pm As ClsCommon.Param_Struct = Nothing

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The copy runs only on the first load; a postback builds a new page instance, so these
        ' fields keep their declared defaults there.
        If Not Page.IsPostBack Then

            If Session("Param") Is Nothing Then
                ' Response.Redirect ends the request here by default, so the copy below runs only
                ' when the session entry exists.
                Response.Redirect("../KLKYO/login.aspx?mode=timeout")
            Else
                pm = CType(Session("Param"), ClsCommon.Param_Struct)

            End If

            guserid = pm.guserid                '受診者管理で取り込んだ時の履歴用
            gﾈﾝﾄﾞ = pm.gﾈﾝﾄﾞ                 '年度       旧:pm.nendo
            gﾈﾝｹﾞﾂ = pm.gﾈﾝｹﾞﾂ
            gdiv = pm.gdiv              '国民・後期
            gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ = pm.gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ
            gﾎｹﾝｼｬﾊﾞﾝｺﾞｳ = pm.gﾎｹﾝｼｬﾊﾞﾝｺﾞｳ
            gmenu = pm.gmenu             'メニュー名    旧:  pm.selmnu
            gikbn1 = pm.gikbn1
            gikbn2 = pm.gikbn2
            gikbn3 = pm.gikbn3
            gskbn1 = pm.gskbn1  '種別コード
            gskbn2 = pm.gskbn2
            gskbn3 = pm.gskbn3

        End If

    End Sub

    Protected Sub 終了_Click(sender As Object, e As EventArgs) Handles 終了.Click
        ' Server.Transfer runs the menu page within the same request, so the browser address stays
        ' on this page.
        Server.Transfer("UFDMENU.aspx")
    End Sub

End Class
