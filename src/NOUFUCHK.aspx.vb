' Declares the server controls and helper objects of an ASP.NET page class built on
' System.Web.UI.Page. Each control field is Protected and WithEvents, so the page parser can
' assign the control whose ID matches the field name, and handlers can attach to it through
' Handles clauses. The text boxes form two numbered rows, suffix 01 and suffix 02, with the same
' prefixes from HCD8 through GA_172. Row 01 also has GC_092, GC_509, GC_461, GC_485, GE_004,
' GE_012, GE_016, GF_082 and GF_102 boxes. Next to the controls, the class holds a nine-slot
' string array and three helper instances that are created again with every page object.
Partial Public Class NOUFUCHK画
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Filled from the element whose ID is bodyid and that carries runat server in the markup; if
    ''' no such element exists, the field stays Nothing and any use of it throws.
    ''' </summary>
    Protected WithEvents bodyid As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents 年度1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents 年度2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label4 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label6 As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' Panel container; setting its Visible to False stops every control placed inside it in the
    ''' markup from rendering.
    ''' </summary>
    Protected WithEvents PNL1 As Global.System.Web.UI.WebControls.Panel
    Protected WithEvents Label7 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label8 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label9 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label10 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label11 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label12 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label13 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label14 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label15 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label16 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label17 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label18 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label19 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label20 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label21 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label22 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label23 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label24 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label25 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label26 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label27 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label28 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label29 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label30 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label31 As Global.System.Web.UI.WebControls.Label
    ''' <summary>
    ''' First text box of row 01; only the two-digit suffix tells the rows apart, so any code that
    ''' builds a control name from a prefix plus 01 or 02 depends on this naming staying consistent.
    ''' </summary>
    Protected WithEvents HCD801 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HNM01 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents UMU01 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_TUKI01 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GC_TUKI01 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GE_TUKI01 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GF_TUKI01 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_00801 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_03601 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_12601 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_12701 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_12801 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_11301 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_17401 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_17601 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_17201 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GC_09201 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GC_50901 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GC_46101 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GC_48501 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GE_00401 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GE_01201 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GE_01601 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GF_08201 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GF_10201 As Global.System.Web.UI.WebControls.TextBox
    ''' <summary>
    ''' Row 02 starts here and repeats the row 01 prefixes in the same order, from HCD8 through
    ''' GA_172.
    ''' </summary>
    Protected WithEvents HCD802 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HNM02 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents UMU02 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_TUKI02 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GC_TUKI02 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GE_TUKI02 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GF_TUKI02 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_00802 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_03602 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_12602 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_12702 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_12802 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_11302 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_17402 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_17602 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents GA_17202 As Global.System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' Dim at class level is Private; an upper bound of 8 gives nine elements, indexes 0 through 8,
    ''' and each is Nothing until assigned. Because ASP.NET builds a new page object for each
    ''' request, the array starts empty on every postback unless its values are kept elsewhere, such
    ''' as in ViewState or Session.
    ''' </summary>
    Dim gupdchk(8) As String
    ''' <summary>
    ''' Created during construction, so each request gets its own ClsCommon instance and nothing
    ''' held in it carries over between requests.
    ''' </summary>
    Dim cm As New ClsCommon
    ''' <summary>
    ''' Instance of the type nested in ClsCommon, created per request in the same way as cm.
    ''' </summary>
    Dim pm As New ClsCommon.Param_Struct
    ''' <summary>
    ''' Initialized after cm and pm, in declaration order, before the body of New runs.
    ''' </summary>
    Dim KU As New cls共有

    ''' <summary>
    ''' Empty body: the field initializers above run inside this constructor, right after the base
    ''' Page constructor, so cm, pm and KU are ready before any page event fires.
    ''' </summary>
    Public Sub New()
    End Sub

End Class
