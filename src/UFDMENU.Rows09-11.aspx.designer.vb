Option Strict On
Option Explicit On


Partial Public Class UFDMENU

    '''<summary>
    '''HNM1109 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HNM1109 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10110 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10110 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10210 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10210 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10310 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10310 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10410 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10410 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10510 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10510 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10610 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10610 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10710 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10710 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10810 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10810 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10910 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10910 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11010 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL11010 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11110 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL11110 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20110 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL20110 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20210 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL20210 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20310 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL20310 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20410 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL20410 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20510 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL20510 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20610 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL20610 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20710 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL20710 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20810 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL20810 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20910 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL20910 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21010 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL21010 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21110 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL21110 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0110 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HCD0110 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0210 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HCD0210 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0310 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HCD0310 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0410 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HCD0410 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0510 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HCD0510 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0610 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HCD0610 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0710 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HCD0710 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0810 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HCD0810 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0910 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HCD0910 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1010 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HCD1010 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1110 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HCD1110 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0110 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HNM0110 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0210 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HNM0210 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0310 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HNM0310 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0410 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HNM0410 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0510 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HNM0510 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0610 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HNM0610 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0710 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HNM0710 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0810 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HNM0810 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0910 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HNM0910 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1010 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HNM1010 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1110 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents HNM1110 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10111 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10111 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10211 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10211 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10311 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10311 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10411 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10411 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10511 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10511 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10611 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10611 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10711 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10711 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10811 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10811 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10911 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL10911 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11011 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL11011 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11111 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL11111 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20111 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL20111 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20211 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL20211 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20311 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告位置，請將宣告從 Designer 檔案
    '''移到程式碼後方檔案。
    '''</remarks>
    Protected WithEvents SEL20311 As Global.System.Web.UI.WebControls.TextBox

End Class
