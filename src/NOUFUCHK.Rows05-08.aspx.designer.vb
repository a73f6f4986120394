Option Strict On
Option Explicit On


Partial Public Class NOUFUCHK画
    Inherits Global.System.Web.UI.Page

    '''<summary>
    '''GA_17205 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17205 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_09205 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09205 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_50905 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50905 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_46105 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46105 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_48505 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48505 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_00405 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00405 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01205 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01205 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01605 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01605 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_08205 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08205 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_10205 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10205 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD806 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD806 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM06 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UMU06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU06 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_TUKI06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI06 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_TUKI06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI06 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_TUKI06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI06 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_TUKI06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI06 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_00806 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00806 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_03606 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03606 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12606 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12606 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12706 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12706 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12806 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12806 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_11306 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11306 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17406 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17406 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17606 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17606 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17206 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17206 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_09206 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09206 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_50906 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50906 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_46106 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46106 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_48506 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48506 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_00406 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00406 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01206 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01206 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01606 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01606 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_08206 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08206 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_10206 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10206 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD807 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD807 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM07 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM07 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UMU07 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU07 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_TUKI07 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI07 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_TUKI07 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI07 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_TUKI07 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI07 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_TUKI07 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI07 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_00807 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00807 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_03607 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03607 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12607 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12607 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12707 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12707 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12807 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12807 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_11307 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11307 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17407 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17407 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17607 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17607 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17207 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17207 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_09207 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09207 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_50907 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50907 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_46107 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46107 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_48507 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48507 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_00407 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00407 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01207 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01207 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01607 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01607 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_08207 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08207 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_10207 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10207 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD808 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD808 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM08 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM08 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UMU08 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU08 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_TUKI08 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI08 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_TUKI08 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI08 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_TUKI08 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI08 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_TUKI08 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI08 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_00808 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00808 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_03608 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03608 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12608 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12608 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12708 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12708 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12808 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12808 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_11308 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11308 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17408 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17408 As Global.System.Web.UI.WebControls.TextBox

End Class
