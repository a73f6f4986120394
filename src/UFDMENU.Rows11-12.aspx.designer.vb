Option Strict On
Option Explicit On


Partial Public Class UFDMENU
    Inherits Global.System.Web.UI.Page

    '''<summary>
    '''SEL20411 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20411 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20511 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20511 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20611 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20611 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20711 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20711 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20811 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20811 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20911 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20911 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21011 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL21011 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21111 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL21111 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0111 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0111 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0211 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0211 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0311 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0311 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0411 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0411 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0511 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0511 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0611 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0611 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0711 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0711 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0811 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0811 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0911 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0911 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1011 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD1011 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1111 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD1111 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0111 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM0111 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0211 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM0211 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0311 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM0311 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0411 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM0411 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0511 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM0511 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0611 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM0611 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0711 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM0711 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0811 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM0811 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0911 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM0911 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1011 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM1011 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1111 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM1111 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10112 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL10112 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10212 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL10212 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10312 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL10312 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10412 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL10412 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10512 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL10512 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10612 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL10612 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10712 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL10712 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10812 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL10812 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10912 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL10912 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11012 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL11012 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11112 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL11112 As Global.System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20112 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20112 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20212 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20212 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20312 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20312 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20412 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20412 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20512 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20512 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20612 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20612 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20712 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20712 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20812 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20812 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20912 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL20912 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21012 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL21012 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21112 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents SEL21112 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0112 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0112 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0212 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0212 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0312 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0312 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0412 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0412 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0512 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0512 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0612 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0612 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0712 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0712 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0812 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0812 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0912 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD0912 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1012 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD1012 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1112 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HCD1112 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0112 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM0112 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0212 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM0212 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0312 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM0312 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0412 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告前後文，
    '''請將控制項宣告從設計師檔案移到程式後置程式碼檔案。
    '''</remarks>
    Protected WithEvents HNM0412 As Global.System.Web.UI.WebControls.TextBox

End Class
