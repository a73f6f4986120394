Partial Public Class NOUFUCHK画
    Inherits System.Web.UI.Page

    '''<summary>
    '''GA_12720 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12720 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12820 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12820 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_11320 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11320 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17420 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17420 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17620 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17620 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17220 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17220 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_09220 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09220 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_50920 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50920 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_46120 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46120 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_48520 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48520 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_00420 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00420 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01220 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01220 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01620 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01620 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_08220 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08220 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_10220 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10220 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD821 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD821 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM21 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM21 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UMU21 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU21 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_TUKI21 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI21 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_TUKI21 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI21 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_TUKI21 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI21 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_TUKI21 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI21 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_00821 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00821 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_03621 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03621 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12621 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12621 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12721 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12721 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12821 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12821 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_11321 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11321 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17421 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17421 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17621 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17621 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17221 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17221 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_09221 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09221 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_50921 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50921 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_46121 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46121 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_48521 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48521 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_00421 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00421 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01221 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01221 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01621 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01621 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_08221 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08221 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_10221 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10221 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD822 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD822 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM22 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM22 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UMU22 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU22 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_TUKI22 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI22 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_TUKI22 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI22 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_TUKI22 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI22 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_TUKI22 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI22 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_00822 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00822 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_03622 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03622 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12622 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12622 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12722 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12722 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12822 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12822 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_11322 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11322 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17422 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17422 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17622 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17622 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17222 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17222 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_09222 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09222 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_50922 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50922 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_46122 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46122 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_48522 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48522 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_00422 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00422 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01222 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01222 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01622 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01622 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_08222 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08222 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_10222 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10222 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD823 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD823 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM23 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM23 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UMU23 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU23 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_TUKI23 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI23 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_TUKI23 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI23 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_TUKI23 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI23 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_TUKI23 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI23 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_00823 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00823 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_03623 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ビハインド ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03623 As Global.System.Web.UI.WebControls.TextBox

End Class
