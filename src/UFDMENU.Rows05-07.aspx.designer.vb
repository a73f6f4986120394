Option Strict On
Option Explicit On


Partial Public Class UFDMENU
    Inherits System.Web.UI.Page

    '''<summary>
    '''HCD0605 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0605 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0705 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0705 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0805 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0805 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0905 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD0905 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1005 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD1005 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HCD1105 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0105 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0205 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0305 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0305 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0405 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0405 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0505 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0505 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0605 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0605 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0705 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0705 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0805 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0805 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0905 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM0905 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1005 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM1005 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents HNM1105 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10106 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10206 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10206 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10306 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10306 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10406 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10406 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10506 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10506 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10606 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10606 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10706 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10706 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10806 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10806 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10906 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL10906 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11006 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL11006 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL11106 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20106 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20206 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20206 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20306 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20306 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20406 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20406 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20506 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20506 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20606 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20606 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20706 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20706 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20806 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20806 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20906 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20906 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21006 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL21006 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL21106 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0106 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0106 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0206 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0206 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0306 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0306 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0406 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0406 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0506 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0506 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0606 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0606 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0706 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0706 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0806 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0806 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0906 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0906 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1006 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD1006 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1106 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD1106 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0106 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0106 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0206 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0206 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0306 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0306 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0406 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0406 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0506 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0506 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0606 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0606 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0706 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0706 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0806 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0806 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0906 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0906 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1006 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM1006 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1106 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM1106 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10107 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10107 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10207 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10207 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10307 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的資料欄位。
    '''若要修改，請將資料欄位宣告從設計師檔案移動到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10307 As Global.System.Web.UI.WebControls.CheckBox
End Class
