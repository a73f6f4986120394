' Works out through the FriendlyUrls resolver whether the current request is served as the mobile
' or the desktop view. It then prepares the opposite view's name and a link that switches to that
' view and returns to the current address. The values are set on each load through private setters
' and exposed to the control's markup as protected properties.
Imports System.Web
Imports Microsoft.AspNet.FriendlyUrls
Imports Microsoft.AspNet.FriendlyUrls.Resolvers

Public Class ViewSwitcher
    Inherits System.Web.UI.UserControl

    Private m_CurrentView As String
    Private m_AlternateView As String
    Private m_SwitchUrl As String

    Protected Property CurrentView As String
        Get
            Return m_CurrentView
        End Get
        Private Set(value As String)
            m_CurrentView = value
        End Set
    End Property

    Protected Property AlternateView As String
        Get
            Return m_AlternateView
        End Get
        Private Set(value As String)
            m_AlternateView = value
        End Set
    End Property

    Protected Property SwitchUrl As String
        Get
            Return m_SwitchUrl
        End Get
        Private Set(value As String)
            m_SwitchUrl = value
        End Set
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' Determine the current view.
        Dim isMobile = WebFormsFriendlyUrlResolver.IsMobileView(New HttpContextWrapper(Me.Context))

        Me.CurrentView = If(isMobile, "Mobile", "Desktop")
        Me.AlternateView = If(isMobile, "Desktop", "Mobile")
        ' Resolves the FriendlyUrls switch-view route, passing the alternate view as its View
        ' value.
        Dim url As String = GetRouteUrl("AspNet.FriendlyUrls.SwitchView", New With {.View = Me.AlternateView})
        ' RawUrl is encoded so that its own path and query string survive as a single ReturnUrl
        ' value.
        url = url & "?ReturnUrl=" & HttpUtility.UrlEncode(Request.RawUrl)
        ' Create a link to the switch view route, keeping track of the original URL through the query string.
        Me.SwitchUrl = url
    End Sub

End Class
