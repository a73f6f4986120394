' Stand-in for AjaxControlToolkit's ModalPopupExtender (the toolkit is not served here).
' The popup control is shown in a response only where Show() was called while making it;
' otherwise it is rendered hidden. No client-side behaviour of its own.
Namespace AjaxControlToolkit

    Public Class ModalPopupExtender
        Inherits System.Web.UI.Control

        Private 表示 As Boolean = False

        Public Property TargetControlID As String
        Public Property PopupControlID As String

        Public Sub Show()
            表示 = True
        End Sub

        Public Sub Hide()
            表示 = False
        End Sub

        Protected Overrides Sub OnPreRender(ByVal e As System.EventArgs)
            MyBase.OnPreRender(e)
            Dim popup = TryCast(NamingContainer.FindControl(PopupControlID), System.Web.UI.WebControls.WebControl)
            If popup IsNot Nothing Then
                popup.Style("display") = If(表示, "block", "none")
            End If
        End Sub

    End Class

End Namespace
