Partial Public Class UFDMENU

    '''<summary>
    '''SEL20101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20101 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20201 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20201 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20301 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20301 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20401 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20401 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20501 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20501 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20601 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20601 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20701 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20701 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20801 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20801 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20901 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL20901 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21001 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL21001 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SEL21101 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0101 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0101 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0201 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0201 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0301 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0301 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0401 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0401 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0501 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0501 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0601 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0601 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0701 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0701 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0801 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0801 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0901 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0901 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1001 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD1001 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1101 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD1101 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0101 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HNM0101 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0201 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HNM0201 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0301 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HNM0301 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0401 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HNM0401 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0501 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HNM0501 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0601 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HNM0601 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0701 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HNM0701 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0801 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HNM0801 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0901 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HNM0901 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1001 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HNM1001 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM1101 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HNM1101 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL10102 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL10102 As System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10202 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL10202 As System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10302 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL10302 As System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10402 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL10402 As System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10502 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL10502 As System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10602 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL10602 As System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10702 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL10702 As System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10802 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL10802 As System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL10902 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL10902 As System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11002 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL11002 As System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL11102 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL11102 As System.Web.UI.WebControls.CheckBox

    '''<summary>
    '''SEL20102 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL20102 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20202 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL20202 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20302 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL20302 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20402 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL20402 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20502 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL20502 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20602 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL20602 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20702 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL20702 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20802 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL20802 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL20902 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL20902 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21002 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL21002 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''SEL21102 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents SEL21102 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0102 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0102 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0202 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0202 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0302 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0302 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0402 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0402 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0502 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0502 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0602 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0602 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0702 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0702 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0802 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0802 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD0902 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD0902 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1002 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD1002 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD1102 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HCD1102 As System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM0102 控制項。
    '''</summary>
    '''<remarks>
    '''自動產生的欄位。
    '''修改欄位宣告向前移到設計工具檔中。
    '''</remarks>
    Protected WithEvents HNM0102 As System.Web.UI.WebControls.TextBox
End Class
