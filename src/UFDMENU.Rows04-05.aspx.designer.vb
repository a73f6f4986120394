Partial Public Class UFDMENU
    Inherits System.Web.UI.Page

    '''<summary>
    '''SEL10804 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10804 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10904 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10904 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11004 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL11004 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL11104 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20104 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20204 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20204 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20304 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20304 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20404 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20404 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20504 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20504 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20604 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20604 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20704 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20704 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20804 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20804 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20904 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20904 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21004 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL21004 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL21104 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0104 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0204 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0204 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0304 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0304 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0404 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0404 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0504 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0504 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0604 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0604 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0704 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0704 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0804 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0804 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0904 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0904 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1004 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD1004 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD1104 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0104 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0204 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0204 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0304 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0304 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0404 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0404 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0504 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0504 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0604 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0604 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0704 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0704 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0804 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0804 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0904 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0904 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1004 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM1004 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM1104 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10105 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10205 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10305 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10305 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10405 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10405 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10505 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10505 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10605 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10605 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10705 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10705 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10805 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10805 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10905 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10905 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11005 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL11005 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL11105 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20105 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20205 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20305 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20305 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20405 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20405 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20505 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20505 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20605 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20605 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20705 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20705 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20805 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20805 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20905 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20905 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21005 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL21005 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL21105 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0105 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0205 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0305 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0305 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0405 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0405 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0505 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0505 As Global.System.Web.UI.WebControls.TextBox

End Class
