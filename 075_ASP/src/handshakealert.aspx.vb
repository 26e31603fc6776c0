' On first load, checks session status for this path, injects the shared CSS into the head
' literal, and disables the view button on passive nodes.
Imports System.Web.Security.AntiXss
Imports System.Web.UI
Imports Passwordstate

Partial Class passwords_handshake_handshakealert
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            ' On a passive node the link is disabled and its client script removed, so clicking it
            ' neither opens the window nor posts back.
            If Session("PassiveNode") = True Then
                ViewRequestButton.Enabled = False
                ViewRequestButton.OnClientClick = Nothing
                ViewRequestButton.CssClass = "stLink2_Disabled"
            End If

        End If

    End Sub


End Class
