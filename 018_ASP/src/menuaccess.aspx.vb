' Serves an admin page that lists menus and features. Each list entry sends the admin to a
' permissions page for that one feature, and one radio list holds a global choice about menus a
' user has no access to. Every request first passes Page_Load, which ends the response with a
' redirect unless the session carries the system-settings role flag or a fixed emergency-access
' user id. On the first request only, Page_Load also fills the head styling and sets the radio
' list from the session. After that, each link handler only redirects with a hard-coded feature
' value in the query string, and the radio list's change handler writes the posted choice to
' stored settings.
Imports System.Web
Imports Passwordstate

Partial Class admin_systemsettings_menuaccess
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Filled once, on the first request, with a newline followed by the markup returned by
    ''' Common.ReturnCSSStyling; nothing else in the page writes to it.
    ''' </summary>
    Protected WithEvents litHead As System.Web.UI.WebControls.Literal
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As System.Web.UI.WebControls.Image
    ''' <summary>
    ''' The only control here whose input changes stored data. Its selected value goes unchanged, as
    ''' a string, to the settings update. On first load it is set from the session, so the session
    ''' value must equal one of its item values, since setting SelectedValue to a value absent from
    ''' the items raises ArgumentOutOfRangeException.
    ''' </summary>
    Protected WithEvents DisableMenusWithNoAccess As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents Image38 As System.Web.UI.WebControls.Image
    Protected WithEvents Image32 As System.Web.UI.WebControls.Image
    Protected WithEvents Image5 As System.Web.UI.WebControls.Image
    ''' <summary>
    ''' Each LinkButton field is declared next to an Image field, and the number in a button's name
    ''' does not follow the order of the features. To find which feature a button opens, follow its
    ''' Handles clause to the query value in its handler. The fields are WithEvents so those Handles
    ''' clauses can bind, and the page framework fills each one from the control with the same ID.
    ''' </summary>
    Protected WithEvents LinkButton1 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image6 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton2 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image7 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton3 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image8 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton4 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image9 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton5 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image10 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton6 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image11 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton7 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image12 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton8 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image13 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton9 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image33 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton26 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image1 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton10 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image3 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton11 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image17 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton12 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image34 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton25 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image4 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton13 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image21 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton14 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image18 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton22 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image41 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton38 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image22 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton15 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image16 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton21 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image35 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton27 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image23 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton16 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image24 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton17 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image25 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton18 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image36 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton28 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image26 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton30 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image19 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton23 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image20 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton24 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image37 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton29 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image39 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton36 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image28 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton32 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image29 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton33 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image30 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton34 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image40 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton37 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image14 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton19 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image27 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton31 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image15 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton20 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents Image31 As System.Web.UI.WebControls.Image
    Protected WithEvents LinkButton35 As System.Web.UI.WebControls.LinkButton
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' The role check runs on every request, postbacks included; the rest is limited to the first
    ''' request. On a postback the radio list keeps the posted choice. Setting it again here would
    ''' overwrite that choice, and SelectedIndexChanged, which runs after Load, would then save the
    ''' stored value instead of the new one.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Receives only the path part of the URL, without the query string, and runs only on the
        ' first request, so postbacks from the links and the radio list skip it.
        If Not Page.IsPostBack Then Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

        ' The two tests are joined with And, not AndAlso, so both session reads run every time,
        ' and the redirect happens only when both tests hold. Example: role flag False and user id
        ' equal to the emergency id gives True And False, so there is no redirect; role flag True
        ' lets any user through. Redirect with True ends the response, so a rejected request runs
        ' neither the rest of Page_Load nor any click or change handler.
        If Session("Role_SystemSettings") = False And HttpContext.Current.Session("UserID") <> "Passwordstate\EmergencyAccess" Then Response.Redirect("/error/nonsecurityadmin.aspx", True)

        If Not Page.IsPostBack Then

            ' The newline is placed ahead of the styling text. This assignment happens only on the
            ' first request; postbacks leave the literal untouched here.
            litHead.Text = Environment.NewLine + Common.ReturnCSSStyling()

            ' Reads the session copy of the setting, not the stored setting, and relies on the
            ' session Object converting implicitly to String. A session value that matches no item
            ' makes this assignment throw.
            DisableMenusWithNoAccess.SelectedValue = Session("DisableMenusWithNoAccess")

        End If

    End Sub

#Region "Menus"

    ''' <summary>
    ''' Every link handler below follows one pattern: a single Response.Redirect to the feature
    ''' permissions page with a fixed feature name. The one-argument Redirect also ends the
    ''' response. The name goes into the query string as written, spaces included, so its exact
    ''' spelling is what the target page receives in its feature parameter.
    ''' </summary>
    Protected Sub LinkButton1_Click(sender As Object, e As EventArgs) Handles LinkButton1.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Add Folder")
    End Sub

    Protected Sub LinkButton2_Click(sender As Object, e As EventArgs) Handles LinkButton2.Click
        ' The private and shared password list entries differ only in the word after Add; each is
        ' its own feature value.
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Add Private Password List")
    End Sub

    Protected Sub LinkButton3_Click(sender As Object, e As EventArgs) Handles LinkButton3.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Add Shared Password List")
    End Sub

    Protected Sub LinkButton4_Click(sender As Object, e As EventArgs) Handles LinkButton4.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Administer Bulk Permissions")
    End Sub

    Protected Sub LinkButton5_Click(sender As Object, e As EventArgs) Handles LinkButton5.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Expiring Passwords Calendar")
    End Sub

    Protected Sub LinkButton6_Click(sender As Object, e As EventArgs) Handles LinkButton6.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Password List Templates")
    End Sub

    Protected Sub LinkButton7_Click(sender As Object, e As EventArgs) Handles LinkButton7.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Request Access to Password Lists")
    End Sub

    Protected Sub LinkButton8_Click(sender As Object, e As EventArgs) Handles LinkButton8.Click
        ' Differs from the previous handler's value only by its last word, Passwords versus
        ' Password Lists, so the two buttons reach separate entries.
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Request Access to Passwords")
    End Sub

    Protected Sub LinkButton9_Click(sender As Object, e As EventArgs) Handles LinkButton9.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Toggle All Password Lists Visibility")
    End Sub

    Protected Sub LinkButton10_Click(sender As Object, e As EventArgs) Handles LinkButton10.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Password Generator")
    End Sub

    Protected Sub LinkButton11_Click(sender As Object, e As EventArgs) Handles LinkButton11.Click
        ' A separate value also exists for the launcher's help entry further down; the two buttons
        ' do not share one.
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Remote Session Launcher")
    End Sub

    Protected Sub LinkButton12_Click(sender As Object, e As EventArgs) Handles LinkButton12.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Self Destruct Message")
    End Sub

    Protected Sub LinkButton13_Click(sender As Object, e As EventArgs) Handles LinkButton13.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Hosts")
    End Sub

    Protected Sub LinkButton14_Click(sender As Object, e As EventArgs) Handles LinkButton14.Click
        ' Separate from the plain Hosts value two handlers above; the longer text is a different
        ' key, not a variant of it.
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Hosts and Account Discovery")
    End Sub

    Protected Sub LinkButton15_Click(sender As Object, e As EventArgs) Handles LinkButton15.Click
        ' Three handlers use the Scripts prefix with a dash and different suffixes, here, for
        ' validation and for account discovery. The whole string, dash and spaces included, is the
        ' value sent.
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Scripts - Password Reset")
    End Sub

    Protected Sub LinkButton16_Click(sender As Object, e As EventArgs) Handles LinkButton16.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Auditing")
    End Sub

    Protected Sub LinkButton17_Click(sender As Object, e As EventArgs) Handles LinkButton17.Click
        ' Adds Graphs to the Auditing value above, giving a distinct feature name.
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Auditing Graphs")
    End Sub

    Protected Sub LinkButton18_Click(sender As Object, e As EventArgs) Handles LinkButton18.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Scheduled Reports")
    End Sub

    Protected Sub LinkButton19_Click(sender As Object, e As EventArgs) Handles LinkButton19.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Security Administrators Manual")
    End Sub

    Protected Sub LinkButton20_Click(sender As Object, e As EventArgs) Handles LinkButton20.Click
        ' Like the manual entries further down, this documentation link gets its own permissions
        ' entry through its own feature value.
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Web API Documentation")
    End Sub

    Protected Sub LinkButton21_Click(sender As Object, e As EventArgs) Handles LinkButton21.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Scripts - Password Validation")
    End Sub

    Protected Sub LinkButton22_Click(sender As Object, e As EventArgs) Handles LinkButton22.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Queued Password Resets")
    End Sub

    Protected Sub LinkButton23_Click(sender As Object, e As EventArgs) Handles LinkButton23.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Email Notifications")
    End Sub

    Protected Sub LinkButton24_Click(sender As Object, e As EventArgs) Handles LinkButton24.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Remote Session Credentials")
    End Sub

#End Region


    ''' <summary>
    ''' Runs after Load on a postback, raised by the list when the posted selection differs from the
    ''' one it held before. It passes SelectedValue as a string to the settings update. This handler
    ''' writes only through that call; the session value that Page_Load reads on a first request is
    ''' not changed here.
    ''' </summary>
    Protected Sub DisableMenusWithNoAccess_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DisableMenusWithNoAccess.SelectedIndexChanged
        Passwordstate.SystemSetting.UpdateDisableMenusWithNoAccess(DisableMenusWithNoAccess.SelectedValue)
    End Sub

    ''' <summary>
    ''' The handlers from here on sit outside the Menus region but follow the same redirect pattern.
    ''' Values ending in Menu, such as this one, name whole menus, while the others name single
    ''' items.
    ''' </summary>
    Protected Sub LinkButton26_Click(sender As Object, e As EventArgs) Handles LinkButton26.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Tools Menu")
    End Sub

    ''' <summary>
    ''' LinkButton25 is declared between LinkButton12 and LinkButton13, so its handler's position
    ''' here does not reflect where the button sits among the fields.
    ''' </summary>
    Protected Sub LinkButton25_Click(sender As Object, e As EventArgs) Handles LinkButton25.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Resets Menu")
    End Sub

    Protected Sub LinkButton27_Click(sender As Object, e As EventArgs) Handles LinkButton27.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Reports Menu")
    End Sub

    Protected Sub LinkButton28_Click(sender As Object, e As EventArgs) Handles LinkButton28.Click
        ' Preferences Menu here and Preferences in the next handler are two distinct values, one
        ' for the menu and one for the item.
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Preferences Menu")
    End Sub

    Protected Sub LinkButton30_Click(sender As Object, e As EventArgs) Handles LinkButton30.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Preferences")
    End Sub

    Protected Sub LinkButton29_Click(sender As Object, e As EventArgs) Handles LinkButton29.Click
        ' Help Menu is the menu-level value; the manual, tour, online help and release-notes
        ' handlers that follow each send their own item value.
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Help Menu")
    End Sub

    Protected Sub LinkButton31_Click(sender As Object, e As EventArgs) Handles LinkButton31.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=User Manual")
    End Sub

    Protected Sub LinkButton32_Click(sender As Object, e As EventArgs) Handles LinkButton32.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Guided Tour")
    End Sub

    Protected Sub LinkButton33_Click(sender As Object, e As EventArgs) Handles LinkButton33.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Mobile Client Manual")
    End Sub

    Protected Sub LinkButton34_Click(sender As Object, e As EventArgs) Handles LinkButton34.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Online Help")
    End Sub

    Protected Sub LinkButton35_Click(sender As Object, e As EventArgs) Handles LinkButton35.Click
        ' Sent as Whats New without an apostrophe, so the query string carries no quote character.
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Whats New")
    End Sub

    Protected Sub LinkButton36_Click(sender As Object, e As EventArgs) Handles LinkButton36.Click
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Browser Extension Manual")
    End Sub

    Protected Sub LinkButton37_Click(sender As Object, e As EventArgs) Handles LinkButton37.Click
        ' Carries the Help suffix, so it stays distinct from the Remote Session Launcher value
        ' used by LinkButton11.
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Remote Session Launcher Help")
    End Sub

    Protected Sub LinkButton38_Click(sender As Object, e As EventArgs) Handles LinkButton38.Click
        ' The last of the three Scripts values. Its button, LinkButton38, is declared between
        ' LinkButton22 and LinkButton15, far from where this handler sits.
        Response.Redirect("/admin/systemsettings/featurepermissions.aspx?feature=Scripts - Account Discovery")
    End Sub


End Class
