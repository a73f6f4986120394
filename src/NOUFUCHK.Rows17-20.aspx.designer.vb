Option Strict On
Option Explicit On


Partial Public Class NOUFUCHK画
    Inherits Global.System.Web.UI.Page

    '''<summary>
    '''GA_12817 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12817 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_11317 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11317 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17417 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17417 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17617 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17617 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17217 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17217 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_09217 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09217 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_50917 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50917 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_46117 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46117 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_48517 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48517 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_00417 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00417 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01217 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01217 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01617 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01617 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_08217 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08217 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_10217 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10217 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD818 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD818 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM18 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM18 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UMU18 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU18 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_TUKI18 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI18 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_TUKI18 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI18 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_TUKI18 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI18 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_TUKI18 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI18 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_00818 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00818 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_03618 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03618 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12618 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12618 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12718 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12718 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12818 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12818 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_11318 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11318 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17418 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17418 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17618 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17618 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17218 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17218 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_09218 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09218 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_50918 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50918 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_46118 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46118 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_48518 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48518 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_00418 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00418 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01218 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01218 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01618 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01618 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_08218 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08218 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_10218 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10218 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD819 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD819 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM19 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM19 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UMU19 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU19 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_TUKI19 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI19 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_TUKI19 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI19 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_TUKI19 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI19 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_TUKI19 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI19 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_00819 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00819 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_03619 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03619 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12619 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12619 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12719 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12719 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12819 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12819 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_11319 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11319 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17419 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17419 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17619 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17619 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17219 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17219 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_09219 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09219 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_50919 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50919 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_46119 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46119 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_48519 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48519 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_00419 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00419 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01219 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01219 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01619 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01619 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_08219 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08219 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_10219 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10219 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD820 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD820 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM20 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM20 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UMU20 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU20 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_TUKI20 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI20 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_TUKI20 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI20 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_TUKI20 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI20 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_TUKI20 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI20 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_00820 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00820 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_03620 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03620 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12620 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12620 As Global.System.Web.UI.WebControls.TextBox

End Class
