Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Partial Public Class _default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Each pop-out RadMenu is declared next to a PopOutMenu_ container: RadMenu2 with Passwords, 3
    ''' with Tools, 4 with Resets, 5 with Reports, 6 with Preferences, 7 with Administration and 8
    ''' with Help. RadMenu1 sits with HorizontalMenu instead.
    ''' </summary>
    Protected WithEvents RadMenu6 As Telerik.Web.UI.RadMenu
    Protected WithEvents PopOutMenu_Preferences As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadMenu7 As Telerik.Web.UI.RadMenu
    Protected WithEvents PopOutMenu_Administration As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadMenu8 As Telerik.Web.UI.RadMenu
    Protected WithEvents PopOutMenu_Help As System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' litHead receives the CSS styling only in Page_Load on the first request. Postbacks never set
    ''' it again, so it keeps its text only through view state.
    ''' </summary>
    Protected WithEvents litHead As System.Web.UI.WebControls.Literal
    Protected WithEvents TrackCodeUsage1 As RadCodeBlock
    Protected WithEvents RadCodeBlock3 As RadCodeBlock
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents TrackCodeUsage2 As RadCodeBlock
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents PopupWindow As RadWindowManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents PasswordstateLogo As System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents BuildLabel As System.Web.UI.WebControls.Label
    Protected WithEvents BuildDiv As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PassiveNodeMessage As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NewBuildLabel As System.Web.UI.WebControls.Label
    Protected WithEvents NewBuildDiv As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents A5 As System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents ResetPasswordButton As System.Web.UI.WebControls.ImageButton
    Protected WithEvents AD_UI1 As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents LogoutButton As System.Web.UI.WebControls.ImageButton
    Protected WithEvents GreyHeaderBar As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents header As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadMenu2 As Telerik.Web.UI.RadMenu
    Protected WithEvents PopOutMenu_Passwords As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents MaintenanceModeDiv As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NoEmails As System.Web.UI.WebControls.Label
    Protected WithEvents QueuedEmailsDiv As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents AnnualMaintenanceLabel As System.Web.UI.WebControls.Label
    Protected WithEvents maintenancehref As System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents AnnualMaintenanceDiv As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents PendingAccessRequestsLabel As System.Web.UI.WebControls.Label
    Protected WithEvents A1 As System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents PendingAccessRequestsDiv As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents TrialDaysLeft As System.Web.UI.WebControls.Label
    Protected WithEvents A3 As System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents TrialDaysLeftDiv As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents FormsPasswordRestIn As System.Web.UI.WebControls.Label
    Protected WithEvents A4 As System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents FormsPasswordResetReminder As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ClearClipboardButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents ActiveUsersLabel As System.Web.UI.WebControls.Label
    Protected WithEvents A2 As System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents ActiveUsersDiv As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents ActiveUsersTD As System.Web.UI.HtmlControls.HtmlTableCell
    Protected WithEvents ShowHideMenuImage As System.Web.UI.WebControls.Image
    Protected WithEvents ShowHideMenuLink As System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents PinnedImage As System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents PinMenuLink As System.Web.UI.HtmlControls.HtmlAnchor
    Protected WithEvents ExpandCollapseDiv As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents SearchButton As System.Web.UI.WebControls.ImageButton
    Protected WithEvents RandomPassword As System.Web.UI.WebControls.TextBox
    Protected WithEvents GeneratePasswordButton As System.Web.UI.WebControls.ImageButton
    Protected WithEvents EraseButton As System.Web.UI.WebControls.ImageButton
    Protected WithEvents SpellButton As System.Web.UI.WebControls.ImageButton
    Protected WithEvents PasswordGeneratorComboBox As Telerik.Web.UI.RadComboBox
    Protected WithEvents ImpersonatingUserDIV As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents UserName As System.Web.UI.WebControls.Label
    Protected WithEvents RadMenu1 As RadMenu
    Protected WithEvents HorizontalMenu As HtmlGenericControl
    Protected WithEvents footer As HtmlGenericControl
    Protected WithEvents RadCodeBlock2 As RadCodeBlock
    Protected WithEvents PasswordGeneratorEnabled As TextBox
    Protected WithEvents AuditingEnabled As TextBox
    Protected WithEvents HostsEnabled As TextBox
    Protected WithEvents AdministrationEnabled As TextBox
    Protected WithEvents PasswordstateBrowserExtensionURL As TextBox
    Protected WithEvents ReturnRSLScreen As TextBox
    ''' <summary>
    ''' An HtmlInputHidden renders as a hidden input whose Value is posted back with the form, so
    ''' script in the page can change it and the server sees the new value.
    ''' </summary>
    Protected WithEvents AdminScreenVisible As HtmlInputHidden
    Protected WithEvents PopUpMessage As HtmlGenericControl
    Protected WithEvents form1 As HtmlForm
    Protected WithEvents TrackCodeUsage3 As RadCodeBlock
    Protected WithEvents RadMenu3 As Telerik.Web.UI.RadMenu
    Protected WithEvents PopOutMenu_Tools As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadMenu4 As Telerik.Web.UI.RadMenu
    Protected WithEvents PopOutMenu_Resets As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadMenu5 As Telerik.Web.UI.RadMenu
    Protected WithEvents PopOutMenu_Reports As System.Web.UI.HtmlControls.HtmlGenericControl

    ''' <summary>
    ''' Handles Me.Load runs this on every request, but all its work sits inside the IsPostBack
    ''' test, so only the first request does it. Postbacks depend on view state to keep litHead and
    ''' UserName filled.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            ' The path passed leaves out the host and query string, so a request for
            ' /default.aspx?x=1 passes /default.aspx.
            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' The leading newline starts the returned styling on its own line in the rendered head
            ' instead of running it on from the markup before the literal.
            litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()

            ' Session values come back as Object, and & turns a missing one into an empty string.
            ' FirstName Ann and Surname Lee give Ann Lee, while a missing FirstName gives a
            ' leading space before Lee.
            UserName.Text = Session("FirstName") & " " & Session("Surname")

        End If

    End Sub

    ''' <summary>The number of handshake requests outstanding on passwords in the signed-in user's password lists (written into the shell's script).</summary>
    Protected Function QueryHandshakeRequests() As Integer
        ' The join keeps requests whose password is in a list the user reaches, either through a
        ' direct ACL row or through any security group the user belongs to. @p0 appears twice, and
        ' the call passes the single value Session UserID. The list test is an IN membership check
        ' rather than a join, so a list granted both directly and through a group still counts
        ' each request once.
        Dim table As System.Data.DataTable = Passwordstate.Database.Query("SELECT COUNT(*) FROM [HandshakeRequests] INNER JOIN [Passwords] ON Passwords.PasswordID = HandshakeRequests.PasswordID " &
            "WHERE Passwords.PasswordListID IN (SELECT PasswordListID FROM [PasswordListsACL] WHERE UserID = @p0 OR SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = @p0))", Session("UserID"))
        ' COUNT(*) without GROUP BY always yields exactly one row, so Rows(0)(0) exists and holds
        ' 0 when nothing matches. CInt then turns that value into an Integer.
        Return CInt(table.Rows(0)(0))
    End Function

End Class
