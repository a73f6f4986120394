''' <summary>
''' エラー画面
''' </summary>
Public Class ComErr
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' 画面のロード処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs on every load, postbacks included, so these two labels always show this fixed text
        ' and no error detail.
        lblMess1.Text = "システムエラーが発生しました。"
        lblMess2.Text = "管理者に連絡して下さい。"
    End Sub

    ''' <summary>
    ''' 戻るボタンが押された場合の処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    Protected Sub 戻るボタン_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 戻るボタン.Click
        'ログイン画面へリダイレクト
        Response.Redirect("../KLKYO/login.aspx?mode=error")
    End Sub

End Class
