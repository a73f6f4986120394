''' <summary>
''' ユーザーマネージャー（要求ごとに Startup.Auth が作る）
''' </summary>
Public Class ApplicationUserManager
    Inherits UserManager(Of ApplicationUser)

    Public Sub New(ByVal store As IUserStore(Of ApplicationUser))
        MyBase.New(store)
    End Sub

    Public Shared Function Create(ByVal options As IdentityFactoryOptions(Of ApplicationUserManager), ByVal context As IOwinContext) As ApplicationUserManager
        ' The store uses the ApplicationDbContext kept in the OWIN context, so that context must
        ' be registered before this factory runs.
        Return New ApplicationUserManager(New UserStore(Of ApplicationUser)(context.Get(Of ApplicationDbContext)()))
    End Function
End Class

''' <summary>
''' サインインマネージャー（要求ごとに Startup.Auth が作る）
''' </summary>
Public Class ApplicationSignInManager
    Inherits SignInManager(Of ApplicationUser, String)

    Public Sub New(ByVal userManager As ApplicationUserManager, ByVal authenticationManager As Microsoft.Owin.Security.IAuthenticationManager)
        MyBase.New(userManager, authenticationManager)
    End Sub

    Public Shared Function Create(ByVal options As IdentityFactoryOptions(Of ApplicationSignInManager), ByVal context As IOwinContext) As ApplicationSignInManager
        ' The user manager is taken from the OWIN context, so ApplicationUserManager must be
        ' registered earlier. Cookies are issued through context.Authentication.
        Return New ApplicationSignInManager(context.GetUserManager(Of ApplicationUserManager)(), context.Authentication)
    End Function
End Class
