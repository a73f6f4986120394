Option Strict On
Option Explicit On


Partial Public Class UFDMENU
    Inherits Global.System.Web.UI.Page

    '''<summary>
    '''SEL10617 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10617 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10717 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10717 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10817 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10817 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10917 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10917 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11017 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL11017 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11117 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL11117 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20117 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20117 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20217 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20217 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20317 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20317 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20417 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20417 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20517 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20517 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20617 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20617 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20717 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20717 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20817 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20817 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20917 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20917 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21017 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL21017 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21117 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL21117 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0117 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0117 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0217 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0217 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0317 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0317 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0417 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0417 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0517 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0517 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0617 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0617 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0717 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0717 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0817 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0817 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0917 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0917 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1017 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD1017 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1117 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD1117 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0117 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0117 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0217 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0217 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0317 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0317 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0417 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0417 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0517 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0517 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0617 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0617 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0717 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0717 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0817 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0817 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0917 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0917 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1017 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM1017 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1117 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM1117 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10118 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10118 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10218 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10218 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10318 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10318 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10418 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10418 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10518 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10518 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10618 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10618 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10718 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10718 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10818 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10818 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10918 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10918 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11018 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL11018 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11118 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL11118 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20118 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20118 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20218 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20218 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20318 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20318 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20418 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20418 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20518 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20518 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20618 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20618 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20718 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20718 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20818 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20818 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20918 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20918 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21018 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL21018 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21118 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL21118 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0118 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改位置: 從設計工具移動欄位宣告至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0118 As Global.System.Web.UI.WebControls.TextBox

End Class
