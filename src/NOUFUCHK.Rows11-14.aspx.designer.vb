Option Strict On
Option Explicit On


Partial Public Class NOUFUCHK画
    Inherits Global.System.Web.UI.Page

    '''<summary>
    '''GA_17411 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17411 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17611 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17611 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17211 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17211 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_09211 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09211 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_50911 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50911 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_46111 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46111 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_48511 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48511 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_00411 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00411 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01211 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01211 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01611 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01611 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_08211 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08211 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_10211 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10211 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD812 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD812 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM12 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM12 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UMU12 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU12 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_TUKI12 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI12 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_TUKI12 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI12 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_TUKI12 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI12 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_TUKI12 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI12 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_00812 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00812 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_03612 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03612 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12612 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12612 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12712 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12712 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12812 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12812 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_11312 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11312 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17412 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17412 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17612 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17612 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17212 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17212 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_09212 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09212 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_50912 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50912 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_46112 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46112 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_48512 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48512 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_00412 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00412 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01212 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01212 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01612 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01612 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_08212 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08212 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_10212 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10212 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD813 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD813 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM13 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM13 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UMU13 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU13 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_TUKI13 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI13 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_TUKI13 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI13 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_TUKI13 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI13 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_TUKI13 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI13 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_00813 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00813 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_03613 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03613 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12613 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12613 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12713 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12713 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12813 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12813 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_11313 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_11313 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17413 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17413 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17613 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17613 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_17213 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_17213 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_09213 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_09213 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_50913 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_50913 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_46113 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_46113 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_48513 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_48513 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_00413 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_00413 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01213 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01213 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_01613 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_01613 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_08213 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_08213 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_10213 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_10213 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HCD814 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HCD814 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''HNM14 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents HNM14 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''UMU14 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents UMU14 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_TUKI14 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_TUKI14 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GC_TUKI14 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GC_TUKI14 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GE_TUKI14 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GE_TUKI14 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GF_TUKI14 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GF_TUKI14 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_00814 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_00814 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_03614 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_03614 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12614 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12614 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12714 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12714 As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''GA_12814 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルからコード ファイルに移動します。
    '''</remarks>
    Protected WithEvents GA_12814 As Global.System.Web.UI.WebControls.TextBox

End Class
