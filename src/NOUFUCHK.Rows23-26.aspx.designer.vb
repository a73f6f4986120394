Partial Public Class NOUFUCHK画
    Inherits System.Web.UI.Page

    '''<summary>
    '''GA_12623 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12623 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12723 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12723 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12823 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12823 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_11323 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11323 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17423 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17423 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17623 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17623 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17223 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17223 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_09223 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09223 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_50923 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50923 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_46123 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46123 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_48523 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48523 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_00423 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00423 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01223 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01223 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01623 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01623 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_08223 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08223 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_10223 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10223 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HCD824 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD824 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HNM24 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM24 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''UMU24 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU24 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_TUKI24 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI24 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_TUKI24 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI24 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_TUKI24 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI24 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_TUKI24 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI24 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_00824 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00824 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_03624 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03624 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12624 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12624 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12724 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12724 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12824 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12824 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_11324 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11324 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17424 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17424 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17624 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17624 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17224 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17224 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_09224 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09224 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_50924 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50924 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_46124 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46124 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_48524 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48524 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_00424 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00424 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01224 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01224 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01624 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01624 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_08224 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08224 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_10224 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10224 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HCD825 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD825 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HNM25 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM25 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''UMU25 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU25 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_TUKI25 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI25 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_TUKI25 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI25 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_TUKI25 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI25 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_TUKI25 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI25 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_00825 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00825 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_03625 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03625 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12625 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12625 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12725 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12725 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_12825 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12825 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_11325 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11325 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17425 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17425 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17625 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17625 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_17225 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17225 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_09225 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09225 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_50925 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50925 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_46125 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46125 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_48525 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48525 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_00425 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00425 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01225 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01225 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_01625 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01625 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_08225 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08225 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_10225 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10225 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HCD826 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD826 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''HNM26 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM26 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''UMU26 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU26 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_TUKI26 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI26 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GC_TUKI26 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI26 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GE_TUKI26 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI26 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GF_TUKI26 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI26 As Global.System.Web.UI.WebControls.TextBox
    
    '''<summary>
    '''GA_00826 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00826 As Global.System.Web.UI.WebControls.TextBox
End Class
