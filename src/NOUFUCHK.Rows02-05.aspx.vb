' Declares the server-side TextBox fields for a block of form rows, so that page code can read and
' write each cell through a typed field. The fields sit in one partial class with the page's other
' declarations. When ASP.NET builds the control tree, it assigns each field the control whose ID
' matches its name, so every field is Nothing before that step. Each name ends in a two-digit row
' number, and rows 03 and 04 repeat one column pattern, so the same column in another row differs
' only in that suffix.
Imports System.Data.Entity
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Public Class NOUFUCHK画
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Row 02's fields begin partway through the column order, at the GC_ group. From there they
    ''' follow the same GC_, GE_ and GF_ sequence that closes rows 03 and 04. Declaring them
    ''' WithEvents lets methods elsewhere in the class attach to their events with Handles clauses.
    ''' </summary>
    Protected WithEvents GC_09202 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_50902 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_46102 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_48502 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GE_00402 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GE_01202 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GE_01602 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GF_08202 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GF_10202 As System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' Row 03 carries the full sequence: the HCD8, HNM and UMU fields, then four _TUKI fields, then
    ''' the numbered GA_, GC_, GE_ and GF_ columns.
    ''' </summary>
    Protected WithEvents HCD803 As System.Web.UI.WebControls.TextBox

    Protected WithEvents HNM03 As System.Web.UI.WebControls.TextBox

    Protected WithEvents UMU03 As System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' The four _TUKI fields use the same letter prefixes (GA, GC, GE, GF) as the numbered column
    ''' groups that follow them in the row.
    ''' </summary>
    Protected WithEvents GA_TUKI03 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_TUKI03 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GE_TUKI03 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GF_TUKI03 As System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' The numbered GA_ columns are not in ascending order. For example, GA_11303 follows GA_12803,
    ''' and GA_17203 comes last. Any code that walks these fields should use this declared order
    ''' rather than sort them by number.
    ''' </summary>
    Protected WithEvents GA_00803 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_03603 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_12603 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_12703 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_12803 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_11303 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_17403 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_17603 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_17203 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_09203 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_50903 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_46103 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_48503 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GE_00403 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GE_01203 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GE_01603 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GF_08203 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GF_10203 As System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' Row 04 repeats row 03 field for field. A column added to one row has to be declared again
    ''' with each row's suffix and given a matching control ID in the markup, or that field stays
    ''' Nothing.
    ''' </summary>
    Protected WithEvents HCD804 As System.Web.UI.WebControls.TextBox

    Protected WithEvents HNM04 As System.Web.UI.WebControls.TextBox

    Protected WithEvents UMU04 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_TUKI04 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_TUKI04 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GE_TUKI04 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GF_TUKI04 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_00804 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_03604 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_12604 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_12704 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_12804 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_11304 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_17404 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_17604 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_17204 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_09204 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_50904 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_46104 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_48504 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GE_00404 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GE_01204 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GE_01604 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GF_08204 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GF_10204 As System.Web.UI.WebControls.TextBox

    ''' <summary>
    ''' Row 05 follows the same order and runs through GA_17605, the last field declared in the
    ''' class.
    ''' </summary>
    Protected WithEvents HCD805 As System.Web.UI.WebControls.TextBox

    Protected WithEvents HNM05 As System.Web.UI.WebControls.TextBox

    Protected WithEvents UMU05 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_TUKI05 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GC_TUKI05 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GE_TUKI05 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GF_TUKI05 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_00805 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_03605 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_12605 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_12705 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_12805 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_11305 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_17405 As System.Web.UI.WebControls.TextBox

    Protected WithEvents GA_17605 As System.Web.UI.WebControls.TextBox
End Class
