''' <summary>
''' アプリケーションの開始処理
''' </summary>
Public Class Global_asax
    Inherits HttpApplication

    ''' <summary>
    ''' This runs once at application start, and friendly URLs drop the .aspx extension.
    ''' </summary>
    Sub Application_Start(ByVal sender As Object, ByVal e As EventArgs)
        'モバイル／デスクトップ表示の切替ルート（ViewSwitcher が使う）
        RouteTable.Routes.EnableFriendlyUrls()
    End Sub
End Class
