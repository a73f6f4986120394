Option Strict On
Option Explicit On


Partial Public Class UFDMENU
    Inherits System.Web.UI.Page

    '''<summary>
    '''SEL10407 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10407 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10507 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10507 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10607 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10607 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10707 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10707 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10807 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10807 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10907 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10907 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11007 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL11007 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11107 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL11107 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20107 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20107 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20207 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20207 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20307 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20307 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20407 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20407 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20507 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20507 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20607 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20607 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20707 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20707 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20807 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20807 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20907 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20907 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21007 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL21007 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21107 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL21107 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0107 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HCD0107 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0207 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HCD0207 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0307 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HCD0307 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0407 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HCD0407 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0507 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HCD0507 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0607 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HCD0607 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0707 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HCD0707 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0807 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HCD0807 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0907 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HCD0907 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1007 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HCD1007 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1107 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HCD1107 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0107 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HNM0107 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0207 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HNM0207 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0307 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HNM0307 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0407 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HNM0407 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0507 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HNM0507 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0607 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HNM0607 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0707 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HNM0707 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0807 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HNM0807 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0907 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HNM0907 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1007 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HNM1007 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1107 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents HNM1107 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10108 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10108 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10208 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10208 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10308 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10308 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10408 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10408 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10508 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10508 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10608 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10608 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10708 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10708 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10808 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10808 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10908 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL10908 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11008 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL11008 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11108 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL11108 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20108 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20108 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20208 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20208 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20308 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20308 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20408 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20408 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20508 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20508 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20608 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20608 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20708 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20708 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20808 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20808 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20908 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告的位置既可。
    '''</remarks>
    Protected WithEvents SEL20908 As Global.System.Web.UI.WebControls.TextBox

End Class
