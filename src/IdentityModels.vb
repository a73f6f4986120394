''' <summary>
''' サインインするユーザー（Startup.Auth のスタンプ検証が ID を作り直す）
''' </summary>
Public Class ApplicationUser
    Inherits IdentityUser

    Public Async Function GenerateUserIdentityAsync(ByVal manager As UserManager(Of ApplicationUser)) As Task(Of ClaimsIdentity)
        ' The identity uses the application-cookie authentication type, so it matches the cookie
        ' that signs the user in.
        Return Await manager.CreateIdentityAsync(Me, DefaultAuthenticationTypes.ApplicationCookie)
    End Function
End Class

''' <summary>
''' ユーザー情報の保存先（要求ごとに Startup.Auth が作る）
''' </summary>
Public Class ApplicationDbContext
    Inherits IdentityDbContext(Of ApplicationUser)

    Public Sub New()
        ' This uses the DefaultConnection connection string. Passing throwIfV1Schema False skips
        ' the check for the old Identity schema.
        MyBase.New("DefaultConnection", throwIfV1Schema:=False)
    End Sub

    Public Shared Function Create() As ApplicationDbContext
        Return New ApplicationDbContext()
    End Function
End Class
