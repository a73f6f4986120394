' Stand-in for Microsoft.AspNet.FriendlyUrls (not served here): the switch route that records the
' chosen view (Mobile or Desktop) and returns to the page, and the resolver that reads that view.
Imports System.Runtime.CompilerServices
Imports System.Web
Imports System.Web.Routing

Namespace Microsoft.AspNet.FriendlyUrls

    Public Module FriendlyUrlExtensions

        Friend Const ViewCookie As String = "__FriendlyUrls_View"

        ''' <summary>
        ''' Registers the route AspNet.FriendlyUrls.SwitchView: it records {view} in a cookie and
        ''' redirects to ReturnUrl.
        ''' </summary>
        <Extension()>
        Public Sub EnableFriendlyUrls(ByVal routes As RouteCollection)
            routes.Add("AspNet.FriendlyUrls.SwitchView", New Route("__FriendlyUrls_SwitchView/{view}", New SwitchViewHandler()))
        End Sub

        Private Class SwitchViewHandler
            Implements IRouteHandler

            Public Function GetHttpHandler(ByVal requestContext As RequestContext) As IHttpHandler Implements IRouteHandler.GetHttpHandler
                Return New SwitchView(CStr(requestContext.RouteData.Values("view")))
            End Function
        End Class

        Private Class SwitchView
            Implements IHttpHandler

            Private ReadOnly View As String

            Public Sub New(ByVal view As String)
                Me.View = view
            End Sub

            Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
                Get
                    Return False
                End Get
            End Property

            Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
                context.Response.Cookies.Add(New HttpCookie(ViewCookie, View))
                context.Response.Redirect(context.Request.QueryString("ReturnUrl"), False)
            End Sub
        End Class

    End Module

End Namespace

Namespace Microsoft.AspNet.FriendlyUrls.Resolvers

    Public Class WebFormsFriendlyUrlResolver

        ''' <summary>
        ''' The view that the switch route recorded, else whether the browser is a mobile device.
        ''' </summary>
        Public Shared Function IsMobileView(ByVal httpContext As HttpContextBase) As Boolean
            Dim cookie As HttpCookie = httpContext.Request.Cookies(FriendlyUrlExtensions.ViewCookie)
            If cookie IsNot Nothing Then
                Return String.Equals(cookie.Value, "Mobile", StringComparison.OrdinalIgnoreCase)
            End If
            Return httpContext.Request.Browser.IsMobileDevice
        End Function

    End Class

End Namespace
