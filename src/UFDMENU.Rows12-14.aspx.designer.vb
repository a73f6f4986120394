Partial Public Class UFDMENU
    Inherits System.Web.UI.Page

    '''<summary>
    '''HNM0512 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0512 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0612 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0612 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0712 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0712 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0812 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0812 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0912 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0912 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1012 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM1012 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1112 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM1112 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10113 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10113 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10213 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10213 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10313 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10313 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10413 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10413 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10513 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10513 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10613 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10613 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10713 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10713 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10813 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10813 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10913 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10913 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11013 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL11013 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11113 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL11113 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20113 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20113 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20213 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20213 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20313 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20313 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20413 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20413 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20513 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20513 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20613 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20613 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20713 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20713 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20813 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20813 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20913 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL20913 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21013 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL21013 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21113 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL21113 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0113 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0113 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0213 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0213 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0313 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0313 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0413 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0413 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0513 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0513 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0613 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0613 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0713 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0713 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0813 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0813 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0913 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD0913 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1013 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD1013 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1113 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HCD1113 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0113 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0113 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0213 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0213 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0313 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0313 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0413 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0413 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0513 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0513 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0613 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0613 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0713 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0713 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0813 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0813 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0913 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM0913 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1013 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM1013 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1113 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents HNM1113 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10114 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10114 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10214 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10214 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10314 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10314 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10414 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10414 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10514 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10514 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10614 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10614 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10714 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10714 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10814 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10814 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10914 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改範圍從設計工具移至程式碼後置檔時，請將此宣告移至程式碼後置檔。
    '''</remarks>
    Protected WithEvents SEL10914 As Global.System.Web.UI.WebControls.CheckBox
End Class
