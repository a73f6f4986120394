Option Strict On
Option Explicit On

Partial Public Class UFDMENU
    Inherits System.Web.UI.Page

    '''<summary>
    '''SEL21008 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL21008 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21108 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL21108 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0108 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0108 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0208 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0208 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0308 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0308 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0408 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0408 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0508 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0508 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0608 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0608 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0708 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0708 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0808 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0808 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0908 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0908 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1008 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD1008 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1108 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD1108 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0108 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0108 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0208 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0208 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0308 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0308 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0408 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0408 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0508 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0508 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0608 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0608 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0708 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0708 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0808 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0808 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0908 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0908 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1008 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM1008 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1108 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM1108 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10109 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10109 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10209 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10209 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10309 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10309 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10409 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10409 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10509 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10509 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10609 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10609 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10709 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10709 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10809 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10809 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10909 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10909 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11009 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL11009 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11109 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL11109 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20109 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20109 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20209 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20209 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20309 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20309 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20409 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20409 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20509 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20509 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20609 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20609 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20709 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20709 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20809 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20809 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20909 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20909 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21009 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL21009 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21109 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL21109 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0109 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0109 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0209 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0209 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0309 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0309 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0409 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0409 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0509 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0509 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0609 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0609 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0709 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0709 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0809 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0809 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0909 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0909 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1009 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD1009 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1109 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD1109 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0109 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0109 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0209 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0209 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0309 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0309 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0409 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0409 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0509 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0509 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0609 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0609 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0709 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0709 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0809 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0809 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0909 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0909 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1009 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告，應該將檔案從 Designer 檔案搬到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM1009 As Global.System.Web.UI.WebControls.TextBox


End Class
