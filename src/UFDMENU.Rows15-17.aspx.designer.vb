Option Strict On
Option Explicit On


Partial Public Class UFDMENU
    Inherits Global.System.Web.UI.Page

    '''<summary>
    '''Control HCD0915.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD0915 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HCD1015.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD1015 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HCD1115.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD1115 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0115.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0115 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0215.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0215 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0315.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0315 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0415.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0415 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0515.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0515 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0615.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0615 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0715.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0715 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0815.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0815 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0915.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0915 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM1015.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM1015 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM1115.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM1115 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control SEL10116.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10116 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL10216.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10216 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL10316.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10316 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL10416.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10416 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL10516.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10516 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL10616.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10616 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL10716.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10716 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL10816.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10816 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL10916.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10916 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL11016.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL11016 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL11116.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL11116 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL20116.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL20116 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control SEL20216.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL20216 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control SEL20316.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL20316 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control SEL20416.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL20416 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control SEL20516.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL20516 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control SEL20616.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL20616 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control SEL20716.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL20716 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control SEL20816.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL20816 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control SEL20916.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL20916 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control SEL21016.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL21016 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control SEL21116.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL21116 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HCD0116.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD0116 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HCD0216.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD0216 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HCD0316.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD0316 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HCD0416.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD0416 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HCD0516.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD0516 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HCD0616.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD0616 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HCD0716.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD0716 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HCD0816.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD0816 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HCD0916.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD0916 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HCD1016.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD1016 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HCD1116.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HCD1116 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0116.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0116 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0216.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0216 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0316.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0316 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0416.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0416 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0516.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0516 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0616.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0616 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0716.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0716 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0816.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0816 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM0916.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM0916 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM1016.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM1016 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control HNM1116.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents HNM1116 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''Control SEL10117.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10117 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL10217.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10217 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL10317.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10317 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL10417.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10417 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''Control SEL10517.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected WithEvents SEL10517 As Global.System.Web.UI.WebControls.CheckBox
End Class
