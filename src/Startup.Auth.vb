' Configures OWIN authentication: Configuration calls ConfigureAuth, which first registers
' per-context factories for the database context, user manager and sign-in manager, then adds
' cookie middleware. The application cookie sends unauthenticated requests to /Account/Login.
' Through the security stamp validator, it rechecks the stamp every 30 minutes and regenerates the
' identity using the user manager registered above. Further cookies hold external logins,
' two-factor sign-in state for 5 minutes, and the remember-browser flag.
Imports Microsoft.AspNet.Identity
Imports Microsoft.AspNet.Identity.Owin
Imports Microsoft.Owin
Imports Microsoft.Owin.Security.Cookies
Imports Owin
Imports System.Web.Optimization
Imports System.Web.Routing

Public Class Startup

#Region "OWINミドルウェアを使用した単一サインオンの構成"
    ' 詳細については、http://go.microsoft.com/fwlink/?LinkId=301864 を参照してください

    Public Sub ConfigureAuth(ByVal app As IAppBuilder)
        ' データベース、ユーザーマネージャー、サインインマネージャーをインスタンスあたり 1 つのコンテキストで使用するように設定
        app.CreatePerOwinContext(AddressOf ApplicationDbContext.Create)
        ' Registered before the cookie middleware because the stamp validator resolves
        ' ApplicationUserManager from the OWIN context on each request.
        app.CreatePerOwinContext(Of ApplicationUserManager)(AddressOf ApplicationUserManager.Create)
        app.CreatePerOwinContext(Of ApplicationSignInManager)(AddressOf ApplicationSignInManager.Create)

        ' アプリケーションがユーザーのサインイン時に Cookie ベースの認証を使用するように設定する
        ' 以下を構成します。
        app.UseCookieAuthentication(New CookieAuthenticationOptions() With {
            .AuthenticationType = "ApplicationCookie",
            .LoginPath = New PathString("/Account/Login"),
            .Provider = New CookieAuthenticationProvider() With { ' Cookie を検証するためのセキュリティ スタンプの検証を有効にする: 
                .OnValidateIdentity = SecurityStampValidator.OnValidateIdentity(Of ApplicationUserManager, ApplicationUser)(
                                        validateInterval:=TimeSpan.FromMinutes(30),
                                        regenerateIdentity:=Function(manager, user) user.GenerateUserIdentityAsync(manager))}
            })

        ' 外部ベアラ トークンを使用してサインインする一時的な Cookie をアプリケーションから保存および取得できるようにします
        app.UseExternalSignInCookie(DefaultAuthenticationTypes.ExternalCookie)

        ' サインイン処理中に二段階認証コードを検証できるようにする
        app.UseTwoFactorSignInCookie(DefaultAuthenticationTypes.TwoFactorCookie, TimeSpan.FromMinutes(5))

        ' サインイン処理中にリモート ログインをリンクできるようにする
        app.UseTwoFactorRememberBrowserCookie(DefaultAuthenticationTypes.TwoFactorRememberBrowserCookie)

    End Sub
#End Region

    Public Sub Configuration(ByVal app As IAppBuilder)
        ConfigureAuth(app)
    End Sub
End Class
