Option Strict On
Option Explicit On


Partial Public Class UFDMENU
    Inherits System.Web.UI.Page

    '''<summary>
    '''SEL11014 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL11014 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11114 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL11114 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20114 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20114 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20214 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20214 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20314 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20314 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20414 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20414 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20514 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20514 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20614 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20614 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20714 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20714 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20814 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20814 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20914 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20914 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21014 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL21014 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21114 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL21114 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0114 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0114 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0214 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0214 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0314 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0314 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0414 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0414 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0514 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0514 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0614 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0614 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0714 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0714 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0814 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0814 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0914 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0914 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1014 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD1014 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1114 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD1114 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0114 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0114 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0214 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0214 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0314 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0314 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0414 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0414 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0514 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0514 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0614 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0614 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0714 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0714 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0814 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0814 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0914 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM0914 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1014 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM1014 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1114 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HNM1114 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10115 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10115 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10215 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10215 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10315 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10315 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10415 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10415 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10515 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10515 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10615 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10615 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10715 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10715 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10815 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10815 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10915 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL10915 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11015 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL11015 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11115 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL11115 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20115 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20115 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20215 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20215 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20315 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20315 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20415 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20415 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20515 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20515 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20615 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20615 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20715 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20715 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20815 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20815 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20915 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL20915 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21015 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL21015 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21115 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents SEL21115 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0115 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0115 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0215 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0215 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0315 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0315 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0415 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0415 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0515 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0515 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0615 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0615 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0715 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0715 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0815 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''若要進行修改，請將欄位宣告從設計工具檔案移到程式碼後置檔案。
    '''</remarks>
    Protected WithEvents HCD0815 As Global.System.Web.UI.WebControls.TextBox

End Class
