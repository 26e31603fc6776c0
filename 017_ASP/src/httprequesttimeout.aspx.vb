Imports Passwordstate

''' <summary>
''' Reads and saves the proxy settings and the build-check interval. The WithEvents fields are
''' filled when the derived page builds its controls. Because auto-wiring is off there, Handles
''' clauses connect the events.
''' </summary>
Public Class error_httprequesttimeout
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents ProxyServer As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ProxyUserName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents ProxyPassword As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents CheckForNewUpdates As Global.Telerik.Web.UI.RadComboBox
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

#Region "Page Events"
    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' The fields are filled only on the first request, so values the user posts back are not
        ' overwritten before SaveButton_Click reads them.
        If Not Page.IsPostBack Then
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            CheckForNewUpdates.SelectedValue = Session("CheckForNewUpdates")
            ' The session must hold ProxyServer, ProxyUserName and ProxyPassword. Calling ToString
            ' on a missing entry throws a NullReferenceException.
            ProxyServer.Text = Session("ProxyServer").ToString
            ProxyUserName.Text = Session("ProxyUserName").ToString
            ProxyPassword.Attributes.Add("value", Session("ProxyPassword").ToString)
        End If
    End Sub
#End Region

    Protected Sub SaveButton_Click(sender As Object, e As System.EventArgs) Handles SaveButton.Click
        ' SelectedValue is the day-count string "0", "7", "14" or "30". ProxyPassword.Text is the
        ' password the browser posted, which is the value prefilled on load unless the user
        ' changed it.
        SystemSetting.UpdateProxyBuildCheckingDetails(CheckForNewUpdates.SelectedValue, ProxyServer.Text, ProxyUserName.Text, ProxyPassword.Text)
        Response.Redirect("/")
    End Sub

End Class
