' Web page class whose Load handler is empty, adding no server-side behavior.
Imports System.Web.UI

Public Class About
    Inherits Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

    End Sub
End Class
