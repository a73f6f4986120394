Option Strict On
Option Explicit On


Partial Public Class UFDMENU
    Inherits Global.System.Web.UI.Page

    '''<summary>
    '''HNM0202 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0202 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0302 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0302 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0402 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0402 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0502 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0502 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0602 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0602 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0702 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0702 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0802 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0802 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0902 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0902 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1002 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM1002 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1102 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM1102 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10103 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10103 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10203 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10203 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10303 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10303 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10403 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10403 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10503 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10503 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10603 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10603 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10703 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10703 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10803 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10803 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10903 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10903 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11003 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL11003 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11103 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL11103 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20103 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20103 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20203 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20203 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20303 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20303 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20403 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20403 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20503 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20503 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20603 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20603 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20703 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20703 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20803 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20803 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20903 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20903 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21003 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL21003 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21103 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL21103 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0103 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0103 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0203 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0203 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0303 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0303 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0403 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0403 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0503 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0503 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0603 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0603 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0703 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0703 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0803 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0803 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0903 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0903 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1003 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD1003 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1103 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD1103 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0103 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0103 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0203 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0203 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0303 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0303 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0403 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0403 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0503 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0503 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0603 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0603 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0703 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0703 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0803 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0803 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0903 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0903 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1003 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM1003 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1103 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM1103 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10104 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10104 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10204 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10204 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10304 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10304 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10404 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10404 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10504 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10504 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10604 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10604 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10704 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要修改，請將宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10704 As Global.System.Web.UI.WebControls.CheckBox

End Class
