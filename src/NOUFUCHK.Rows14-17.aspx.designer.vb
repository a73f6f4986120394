Option Strict On
Option Explicit On


Partial Public Class NOUFUCHK画
    Inherits System.Web.UI.Page
    
    '''<summary>
    '''GA_11314 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11314 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17414 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17414 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17614 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17614 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17214 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17214 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_09214 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09214 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_50914 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50914 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_46114 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46114 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_48514 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48514 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_00414 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00414 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01214 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01214 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01614 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01614 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_08214 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08214 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_10214 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10214 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HCD815 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD815 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HNM15 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM15 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''UMU15 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU15 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_TUKI15 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI15 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_TUKI15 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI15 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_TUKI15 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI15 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_TUKI15 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI15 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_00815 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00815 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_03615 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03615 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12615 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12615 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12715 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12715 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12815 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12815 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_11315 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11315 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17415 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17415 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17615 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17615 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17215 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17215 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_09215 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09215 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_50915 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50915 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_46115 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46115 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_48515 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48515 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_00415 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00415 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01215 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01215 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01615 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01615 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_08215 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08215 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_10215 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10215 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HCD816 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD816 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HNM16 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM16 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''UMU16 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU16 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_TUKI16 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI16 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_TUKI16 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI16 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_TUKI16 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI16 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_TUKI16 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI16 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_00816 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00816 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_03616 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03616 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12616 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12616 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12716 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12716 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12816 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12816 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_11316 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11316 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17416 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17416 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17616 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17616 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17216 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17216 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_09216 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09216 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_50916 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50916 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_46116 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46116 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_48516 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48516 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_00416 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00416 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01216 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01216 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01616 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01616 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_08216 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08216 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_10216 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10216 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HCD817 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD817 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HNM17 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM17 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''UMU17 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU17 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_TUKI17 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI17 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_TUKI17 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI17 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_TUKI17 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI17 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_TUKI17 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI17 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_00817 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00817 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_03617 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03617 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12617 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12617 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12717 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をコード ファイルからデザイナー ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12717 As Global.System.Web.UI.WebControls.TextBox
    
End Class
