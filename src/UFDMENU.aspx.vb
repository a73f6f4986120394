' Declares the per-request state fields and the server controls of an ASP.NET Web Forms page.
' ASP.NET creates a new page instance for every request, so the g-prefixed fields begin at their
' initial values on each postback and hold values only within one request. The control fields are
' bound by ID to the page markup, and WithEvents lets handlers attach through Handles clauses. The
' controls are SAN checkboxes paired by number with 年度 labels, three buttons, SEL checkboxes with
' a hidden SEL_CNT field, and UpdatePanels with ScriptManager1 for partial-page postbacks.
Imports System.Net.Mail
Imports System.Web
Imports System.Web.Services
Imports System.Web.Script.Serialization
Imports System.Data.Entity
Imports System.Data.Entity.Validation
Imports System
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Public Class UFDMENU
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' The body is empty, but Visual Basic runs every field initializer below as part of this
    ''' constructor, so each page instance gets its own ClsCommon, Param_Struct and cls共有 objects
    ''' and reset g-fields.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Empty strings and zeros are what any code sees if it reads these fields before assigning
    ''' them in the current request.
    ''' </summary>
    Dim guserid As String = ""
    Dim gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ As Integer = 0 'Integer
    Dim gﾎｹﾝｼｬﾊﾞﾝｺﾞｳ As Integer = 0
    ''' <summary>
    ''' New DateTime yields DateTime.MinValue, so both date fields hold that minimum until they are
    ''' assigned.
    ''' </summary>
    Dim gﾈﾝｹﾞﾂ As DateTime = New DateTime
    Dim gﾈﾝﾄﾞ As DateTime = New DateTime
    Dim gｽｳﾁ1 As Integer = 0
    Dim gｽｳﾁ16 As Integer = 0
    Dim gｽｳﾁ21 As Integer = 0
    Dim gdiv As Integer = 0
    Dim gmenu As String = ""
    Dim gikbn1 As Integer = 0
    Dim gikbn2 As Integer = 0
    Dim gikbn3 As Integer = 0
    Dim gskbn1 As String = ""
    Dim gskbn2 As String = ""
    Dim gskbn3 As String = ""
    Dim gchkkey As String = ""
    ''' <summary>
    ''' The bound is 8, so the array has nine slots, indexed 0 to 8, and each holds Nothing rather
    ''' than an empty string until filled.
    ''' </summary>
    Dim gupdchk(8) As String
    Dim gklpara As String = ""
    Dim gken As String = ""
    Dim ggap As String = ""
    Dim gopt1 As String = ""
    ''' <summary>
    ''' These helpers are instance fields, so each request works with its own objects.
    ''' </summary>
    Dim cm As New ClsCommon()
    Dim pm As ClsCommon.Param_Struct = New ClsCommon.Param_Struct
    Dim KU As New cls共有

    ''' <summary>
    ''' Each field needs the same name and a compatible type as its control ID in the markup, or the
    ''' field stays unbound.
    ''' </summary>
    Protected WithEvents bodyid As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents HELP As Global.System.Web.UI.WebControls.Button
    Protected WithEvents 年度 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents TCD As Global.System.Web.UI.WebControls.Label
    Protected WithEvents TNAME As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label8 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label9 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents SAN1 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents Label11 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents 年度01 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents SAN2 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents 年度02 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents SAN3 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents 年度03 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents SAN4 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents 年度04 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents MSG As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' An UpdatePanel works only with a ScriptManager on the page, so ScriptManager1 is required
    ''' while UpdatePanel1, UpdatePanel2 and UpdatePanel4 exist.
    ''' </summary>
    Protected WithEvents ScriptManager1 As Global.System.Web.UI.ScriptManager
    Protected WithEvents UpdatePanel4 As Global.System.Web.UI.UpdatePanel
    Protected WithEvents 全選択 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents 全解除 As Global.System.Web.UI.WebControls.Button
    Protected WithEvents 全選択旧市区町村は除く As Global.System.Web.UI.WebControls.Button
    Protected WithEvents Label24 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UpdatePanel2 As Global.System.Web.UI.UpdatePanel
    Protected WithEvents KEN As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label25 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents PNL1 As Global.System.Web.UI.WebControls.Panel
    Protected WithEvents Label26 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label27 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label28 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label29 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label30 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label31 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label32 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label33 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label34 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label35 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label36 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label37 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label38 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label39 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label40 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label41 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label42 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label43 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label44 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label45 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label46 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label47 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UpdatePanel1 As Global.System.Web.UI.UpdatePanel
    ''' <summary>
    ''' A HiddenField's Value travels with the form on each postback, so it keeps a value between
    ''' requests, unlike the g-fields.
    ''' </summary>
    Protected WithEvents SEL_CNT As Global.System.Web.UI.WebControls.HiddenField
    ''' <summary>
    ''' Each ID has three digits from 101 to 111 followed by 01, eleven checkboxes in all; for
    ''' example, 110 and 01 give SEL11001.
    ''' </summary>
    Protected WithEvents SEL10101 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SEL10201 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SEL10301 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SEL10401 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SEL10501 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SEL10601 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SEL10701 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SEL10801 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SEL10901 As Global.System.Web.UI.WebControls.CheckBox
    Protected WithEvents SEL11001 As Global.System.Web.UI.WebControls.CheckBox
    ''' <summary>
    ''' SEL11101 is the last field in the series; a checkbox added to the markup also needs a field
    ''' here before server code can refer to it by name.
    ''' </summary>
    Protected WithEvents SEL11101 As Global.System.Web.UI.WebControls.CheckBox
End Class
