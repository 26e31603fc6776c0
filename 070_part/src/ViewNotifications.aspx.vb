' Lets an administrator see the notifications in one email notification group and switch them on
' or off, with the group taken from the EmailNotificationGroupID query string on every request. On
' first load the page applies styling, restores the saved grid layout and shows the group's name.
' The grid gets its rows only through NeedDataSource. Each action therefore changes the stored
' status first and then calls Rebind to fetch the rows again. On a passive node the bulk buttons
' and the layout combo are disabled.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Web.Security.AntiXss
Imports Telerik.Web.UI

Partial Public Class admin_emailtemplates_viewnotifications
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
        ' The role check runs on postbacks too. Only holders of the email-template role or the
        ' emergency access account may stay, and a Redirect with True ends the request at once.
        If Session("Role_EmailTemplates") = False And System.Web.HttpContext.Current.Session("UserID") <> "Passwordstate\EmergencyAccess" Then
            Response.Redirect("/error/nonsecurityadmin.aspx", True)
        End If

        If Not Page.IsPostBack Then
            litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()

            Passwordstate.GridSetting.LoadGridSettings("GroupNotifications", Session("ScreenResolution"), RadGrid1)

            PopulateFields()

            If Session("PassiveNode") = True Then
                EnableAllNotificationsButton.Enabled = False
                EnableAllNotificationsButton.OnClientClick = Nothing
                EnableAllNotificationsButton.CssClass = "stLink_Disabled"

                DisableAllNotificationsButton.Enabled = False
                DisableAllNotificationsButton.OnClientClick = Nothing
                DisableAllNotificationsButton.CssClass = "stLink_Disabled"

                GridActionsComboBox.Enabled = False
            End If
        End If
    End Sub

    Sub PopulateFields()
        Dim strError As String = ""
        Dim dt2 As New DataTable

        Dim strValues As String() = {Request.QueryString("EmailNotificationGroupID")}
        dt2 = Passwordstate.EmailTemplate.QueryEmailNotificationGroups(strValues)

        If dt2.Rows.Count = 0 Then
            ' Before the redirect, the page path and this method's name are stored in the session
            ' under FunctionCall.
            System.Web.HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString()
            ' Passing False does not end the response, so execution goes on to the Dispose below.
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' If several rows come back, the label ends up showing the last row's group name.
            For Each dr As DataRow In dt2.Rows
                NotificationGroup.Text = dr("NotificationGroup").ToString

            Next
        End If

        dt2.Dispose()
    End Sub

    Protected Sub GridActionsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged
        Dim Pagesize As String = GridActionsComboBox.SelectedValue

        ' "0" turns paging off, "Save" keeps the current page size and only saves it, and any
        ' other value is read as a number. For example, "50" sets PageSize to 50 and saves "50".
        If Pagesize = "0" Then
            RadGrid1.AllowPaging = False
        ElseIf Pagesize = "Save" Then
            Pagesize = RadGrid1.PageSize
        Else
            RadGrid1.AllowPaging = True
            RadGrid1.PageSize = CInt(Pagesize)
        End If

        Passwordstate.GridSetting.SaveGridSettings("GroupNotifications", Session("ScreenResolution"), RadGrid1, Pagesize)
        ' Going back to the first page keeps the index inside the range after the page size
        ' changes.
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()

        ' The combo returns to its prompt entry, so choosing the same action again still raises
        ' the event.
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

        Dim fileNameJavaScript As String = ("displayPopupMessage('Grid Settings Successfully Saved.');")
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "runJavaScript", fileNameJavaScript.ToString, True)
    End Sub

    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)
        ' The item's value holds fields separated by "¿", and the second field is passed to the
        ' toggle call.
        Dim str() As String = e.Item.Value.ToString.Split("¿"c)

        Select Case e.Item.Text
            Case "Toggle status - Enabled or Disabled"
                Passwordstate.EmailTemplate.ToggleGroupNotificationStatus(str(1), Request.QueryString("EmailNotificationGroupID"))
                RadGrid1.Rebind()
        End Select
    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        ' Runs whenever Rebind is called, so every action above shows fresh data without any other
        ' binding code.
        RadGrid1.DataSource = Passwordstate.EmailTemplate.QueryGroupNotifications(Request.QueryString("EmailNotificationGroupID"))
    End Sub

    Protected Sub EnableAllNotificationsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableAllNotificationsButton.Click
        Passwordstate.EmailTemplate.EnabledAllGroupNotifications(Request.QueryString("EmailNotificationGroupID"))
        RadGrid1.Rebind()
    End Sub

    Protected Sub DisableAllNotificationsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DisableAllNotificationsButton.Click
        Passwordstate.EmailTemplate.DisableAllGroupNotifications(Request.QueryString("EmailNotificationGroupID"))
        RadGrid1.Rebind()
    End Sub

    Protected Sub ReturnButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReturnButton.Click
        Response.Redirect("notificationgroups.aspx")
    End Sub

End Class
