Option Strict On
Option Explicit On


Partial Public Class NOUFUCHK画
    Inherits Global.System.Web.UI.Page
    
    '''<summary>
    '''GA_17608 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_17608 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17208 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_17208 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_09208 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_09208 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_50908 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_50908 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_46108 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_46108 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_48508 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_48508 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_00408 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GE_00408 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01208 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GE_01208 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01608 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GE_01608 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_08208 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GF_08208 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_10208 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GF_10208 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HCD809 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents HCD809 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HNM09 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents HNM09 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''UMU09 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents UMU09 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_TUKI09 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI09 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_TUKI09 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI09 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_TUKI09 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI09 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_TUKI09 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI09 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_00809 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_00809 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_03609 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_03609 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12609 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_12609 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12709 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_12709 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12809 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_12809 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_11309 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_11309 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17409 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_17409 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17609 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_17609 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17209 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_17209 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_09209 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_09209 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_50909 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_50909 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_46109 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_46109 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_48509 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_48509 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_00409 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GE_00409 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01209 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GE_01209 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01609 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GE_01609 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_08209 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GF_08209 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_10209 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GF_10209 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HCD810 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents HCD810 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HNM10 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents HNM10 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''UMU10 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents UMU10 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_TUKI10 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI10 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_TUKI10 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI10 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_TUKI10 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI10 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_TUKI10 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI10 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_00810 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_00810 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_03610 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_03610 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12610 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_12610 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12710 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_12710 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12810 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_12810 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_11310 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_11310 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17410 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_17410 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17610 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_17610 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17210 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_17210 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_09210 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_09210 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_50910 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_50910 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_46110 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_46110 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_48510 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_48510 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_00410 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GE_00410 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01210 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GE_01210 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01610 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GE_01610 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_08210 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GF_08210 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_10210 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GF_10210 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HCD811 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents HCD811 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HNM11 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents HNM11 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''UMU11 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents UMU11 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_TUKI11 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI11 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_TUKI11 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI11 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_TUKI11 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI11 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_TUKI11 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI11 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_00811 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_00811 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_03611 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_03611 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12611 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_12611 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12711 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_12711 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12811 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_12811 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_11311 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ファイルの定義に移動します。
    '''</remarks>
    Protected WithEvents GA_11311 As Global.System.Web.UI.WebControls.TextBox
    
End Class
