' Sets up the passwords home or folder page from session state. On first load it forces the home
' view when the search toolbar asks for it, builds the set of lists to search and applies screen,
' dock and column settings. It then titles the page, stores the last folder viewed for the user
' and sets a shared sort on three grids. A PasswordListID of "0" means the home view, which drives
' the title, hidden buttons and stored value. Postbacks only refresh the activity time and the
' search list set.
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports Passwordstate

Partial Public Class passwords_shared_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    '''<summary>
    '''Profile property.
    '''</summary>
    Protected Shadows ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    Protected Shadows ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property

#Region "Page Load"

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            ' This runs before the list set is built and the title is chosen, so a toolbar search
            ' always shows the home view.
            If Request.QueryString("SearchToolbar") = "true" Then Session("PasswordListID") = "0"

            PasswordListsToSearch = PasswordList.DetermineAllPasswordListIDValues()

            ' This session variable is here just to stop errors on other pages when generatings lists of folders to move records to ...
            Session("PasswordFolderID") = Session("PasswordListID") ' Setting this to blank will cause an issue with the Password security data security column on the popup window ... 

            ApplyScreenCustomisations()
            QueryPasswordStrengthPolicy("1")
            DisplayDocks()
            QueryHomePageColumns()

            ' With stickiness off, both the combo text and the stored term are cleared, so no
            ' earlier search carries over.
            If Session("EnableSearchStickiness") = False Then
                RadComboBox1.Text = ""
                Session("RadFilter_SearchTerm") = ""
            End If

            If Session("Statistics_Visible") = True Then
                ' This is a startup script, so displayChart runs in the browser after the page
                ' loads.
                Dim script As String = "displayChart();"
                ScriptManager.RegisterStartupScript(Page, Page.GetType, "JavaScript", script.ToString(), True)
            End If

            If Session("PasswordListID") = "0" Then
                TitleLabel.Text = "Passwords Home"
            Else
                ' The folder name comes from session data, so it is HTML-encoded before it goes
                ' into the label.
                TitleLabel.Text = "Folder - " & HttpUtility.HtmlEncode(Session("PasswordList"))
            End If

            ' Nothing is stored on a passive node or while impersonating. Arriving from
            ' administration leaves the stored folder unchanged.
            If Session("PassiveNode") = False Then
                If Session("RememberLastPasswordList") = True And (Session("ImpersonatingUser") Is Nothing Or Session("ImpersonatingUser") = "") Then
                    If Session("NavigatedFromAdministration") = "True" Then
                    ElseIf Session("PasswordListID") = "0" Then
                        Passwordstate.User.UpdateHPPasswordListID(0)
                    Else
                        Passwordstate.User.UpdateHPPasswordListID(Session("PasswordListID"))
                    End If
                ElseIf Session("ImpersonatingUser") Is Nothing Or Session("ImpersonatingUser") = "" Then
                    Passwordstate.User.UpdateReturnRSLScreen(False)
                End If
            End If

            If Session("PasswordListID") = "0" Then
                ' Folder options and the guide apply to one folder, so they are hidden on the home
                ' view.
                FolderOptionsButton.Visible = False
                GuideButton.Visible = False
            End If

            If Session("SortHomeFolderGrids") <> "" Then
                ' One ascending expression, named by the session value, is added to all three
                ' grids, so they sort alike.
                Dim sortExpr As GridSortExpression = New GridSortExpression()
                sortExpr.FieldName = Session("SortHomeFolderGrids")
                sortExpr.SortOrder = GridSortOrder.Ascending
                SearchPasswordsGrid.MasterTableView.SortExpressions.AddSortExpression(sortExpr)
                FavoritePasswordsGrid.MasterTableView.SortExpressions.AddSortExpression(sortExpr)
                RecentPasswordsGrid.MasterTableView.SortExpressions.AddSortExpression(sortExpr)
            End If

        Else
            ' This is used for determining whether the Javascript re-direct timer should be invoked or not
            Session("LastActiveSessionTime") = DateTime.Now

            If Request.QueryString("SearchToolbar") = "true" Then Session("PasswordListID") = "0"
            ' The toggle and list set are redone on each postback, so a toolbar search still
            ' resets to the home view.
            PasswordListsToSearch = PasswordList.DetermineAllPasswordListIDValues()

        End If

    End Sub

#End Region

End Class
