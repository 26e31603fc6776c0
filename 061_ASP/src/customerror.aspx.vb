' Code-behind for the error page. On the first, non-postback load it stamps the session activity
' time and reloads colour and menu settings from the SystemSettings table into session. It then
' builds a per-session CSS block into litHead and shows the error message and stack trace that
' were placed in session, HTML-encoded. QuerySystemSettings and ReturnCSSStyling are shared and
' work through HttpContext.Current.Session, which exists here because the class implements
' IRequiresSessionState. Settings are loaded before the CSS is built so its colour placeholders
' use current values.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.SessionState
Imports System.Web.Security
Imports System.Web.Profile
Imports System.Web.UI.HtmlControls
Imports System.Reflection
Imports System.Web.UI.Page
Imports System.Data.OleDb
Imports System.Configuration
Imports System.Security.Cryptography


Partial Public Class selfdestruct_customerror
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected ReadOnly Property Profile() As DefaultProfile
        Get
            ' Casts the context profile to DefaultProfile; the cast fails if the profile is of
            ' another type.
            Return CType(Context.Profile, DefaultProfile)
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As HttpApplication
        Get
            Return Context.ApplicationInstance
        End Get
    End Property


#Region " Page Load "

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Runs only on the initial request; a postback keeps the label text carried in view state.
        If Page.IsPostBack = False Then

            ' Stores the server's local time as the latest session activity.
            Session.Item("LastActiveSessionTime") = Now
            QuerySystemSettings()

            ' The leading newline starts the style block on its own line after the preceding head
            ' markup.
            litHead.Text = Environment.NewLine + ReturnCSSStyling()

            ' Only ErrorCode is tested; a missing stacktrace entry is converted by CStr to an
            ' empty string, so the stack trace label is left blank.
            If Session.Item("ErrorCode") IsNot Nothing Then
                ErrorContent.Text = Server.HtmlEncode(CStr(Session.Item("ErrorCode")))
                StackTraceContent.Text = Server.HtmlEncode(CStr(Session.Item("stacktrace")))
                ' Removing both entries after display means a reload of the page falls through to
                ' the fallback text.
                Session.Remove("ErrorCode")
                Session.Remove("stacktrace")
                ' Clears the last exception recorded on the current request context.
                Server.ClearError()
            Else
                ErrorContent.Text = "Error information not available."
            End If

        End If

    End Sub

#End Region


#Region " Subroutines & Functions "

    Public Shared Sub QuerySystemSettings()

        Dim strSQL As String, strConnection As String = ""

        Try

            ' Prepends the OLE DB provider to the configured connection string; a missing
            ' configuration entry throws here and lands in the Catch below.
            Dim connection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            connection.Open()

            strSQL = "SELECT BaseColor, BackgroundColor, NavigationMenuType, SiteURL " & _
                     "FROM [SystemSettings]"

            Dim command As New OleDbCommand(strSQL, connection)
            Dim reader As OleDbDataReader = command.ExecuteReader()

            ' Each row overwrites the same four session keys, so with several rows the last one
            ' wins; with no rows the session keeps its earlier values.
            If reader.HasRows Then
                Do While reader.Read()
                    HttpContext.Current.Session.Item("BaseColor") = reader("BaseColor")
                    HttpContext.Current.Session.Item("BackgroundColor") = reader("BackgroundColor")
                    HttpContext.Current.Session.Item("NavigationMenuType") = reader("NavigationMenuType")
                    HttpContext.Current.Session.Item("SiteURL") = reader("SiteURL")
                Loop
            End If

            reader.Dispose()
            command.Dispose()
            connection.Dispose()

        Catch ex As Exception
            ' Any failure redirects to the error page with the message and stack trace URL-encoded
            ' in the query string; passing True ends the current response immediately.
            HttpContext.Current.Response.Redirect("/error/customerror.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace), True)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a style block with [BaseColor] and [BackgroundColor] placeholders, adds menu rules by
    ''' menu type, then fills the placeholders from session colours.
    ''' </summary>
    Public Shared Function ReturnCSSStyling() As String

        Dim s As String = ""
        s += "<style type=""text/css"">"
        s += "body { background-color: [BackgroundColor] !important; }"
        s += ".BaseColor { background-color: [BaseColor] !important; }"
        s += ".popupmessage { background: [BaseColor] !important; }"
        s += "a.stLink { color: [BaseColor] !important; }"
        s += "a.stLink:hover { background-color: [BaseColor] !important; }"
        s += "a.GridHyperlink { text-decoration: none; color: [BaseColor] !important; }"
        s += "a.stLink2:hover { border-color: [BaseColor]; background-color: [BaseColor]; }"
        s += ".RadTreeView_Metro .rtSelected .rtIn { border-color: [BaseColor] !important; background-color: [BaseColor] !important; }"
        s += ".RadSplitter_Metro .rspResizeBarOver { background-color: [BaseColor] !important; }"
        s += ".RadTabStrip_Metro .rtsLevel1 .rtsUL { background-color: [BaseColor] !important; }"
        s += ".RadTabStrip_Metro .rtsLevel1 .rtsLink { color: #fff; border-left: 1px solid [BaseColor] !important; border-top: 1px solid [BaseColor] !important; border-right: 1px solid [BaseColor] !important; }"
        s += ".RadTabStripTop_Metro .rtsLevel1 { background-color: [BaseColor] !important; }"
        s += ".RadComboBox_Metro .rcbFocused .rcbReadOnly .rcbInputCell { border-color: [BaseColor] !important; background-color: [BaseColor] !important; }"
        s += ".RadComboBox_Metro .rcbFocused .rcbInputCell { border-color: [BaseColor] !important; background-color: white; }"
        s += ".RadComboBox_Metro .rcbFocused .rcbArrowCell { border-color: [BaseColor] !important; background-color: [BaseColor] !important; }"
        s += ".RadWindow_Metro .rwTopLeft, .RadWindow_Metro .rwTopRight, .RadWindow_Metro .rwTitlebar, .RadWindow_Metro .rwTopResize { background: [BaseColor] !important; }"
        s += ".RadRibbonBar_Metro { background-color: [BaseColor] !important; }"
        s += ".RadRibbonBar_Metro .rrbTabs { background: [BaseColor] !important; }"
        s += ".Metro .reTool.reSplitButton:hover { background: [BaseColor] !important; }"
        s += ".RadRibbonBar_Metro .rrbButtonClicked, .RadRibbonBar_Metro .rrbButtonClicked .rrbButtonMid, .RadRibbonBar_Metro div.rrbButtonGroup .rrbToggled, .RadRibbonBar_Metro div.rrbButtonGroup .rrbToggled .rrbButtonMid, .RadRibbonBar_Metro a.rrbExpanded, .RadRibbonBar_Metro a.rrbExpanded .rrbButtonMid, .RadRibbonBar_Metro a.rrbButtonClicked:hover, .RadRibbonBar_Metro a.rrbButtonClicked:hover .rrbButtonMid, .RadRibbonBar_Metro a.rrbButtonClicked:hover .rrbButtonOut { border-color: [BaseColor] !important; background-color: [BaseColor] !important; }"
        s += ".RadWindow_Metro .rwControlButtons a { background-color: [BaseColor] !important; border: 1px solid [BaseColor] !important; }"
        s += ".RadCalendar_Metro .rcRow th { color: [BaseColor] !important; }"
        s += ".RadCalendarMonthView_Metro .rcSelected a { border-color: [BaseColor] !important; background: [BaseColor] !important; }"
        s += ".RadCalendar_Metro .rcSelected { background: [BaseColor] !important; }"
        s += ".RadCalendarTimeView_Metro .rcSelected { background: [BaseColor] !important; }"
        s += ".RadCalendarTimeView_Metro .rcSelected a { border-color: [BaseColor] !important; background: [BaseColor] !important; }"
        s += ".RadGrid_Metro .rgPager .rgPagerButton { border-color: [BaseColor] !important; background: [BaseColor] !important; }"
        s += ".RadListBox_Metro .rlbList .rlbSelected { background-color: [BaseColor] !important; }"
        s += ".RadSlider_Metro .rslHorizontal .rslSelectedregion { background: [BaseColor] !important; }"
        s += ".RadSlider_Metro .rslHorizontal .rslSelectedregion { background: [BaseColor] !important; }"
        s += "div.RadGrid_Metro .rgFilterActive, div.RadPicker_Metro a.rcCalPopup:hover, div.RadPicker_Metro a.rcCalPopup:focus, div.RadPicker_Metro a.rcCalPopup:active, div.RadPicker_Metro a.rcTimePopup:hover, div.RadPicker_Metro a.rcTimePopup:focus, div.RadPicker_Metro a.rcTimePopup:active { background-color: [BaseColor] !important; }"
        s += "span.RadButton_Metro.rbSkinnedButton:active, span.RadButton_Metro.rbVerticalButton:active, span.RadButton_Metro.rbSkinnedButton:active .rbDecorated, span.RadButton_Metro.rbVerticalButton:active .rbDecorated, span.RadButton_Metro.rbPressedButton.rbSkinnedButton, span.RadButton_Metro.rbPressedButton .rbDecorated { background-color: [BaseColor] !important; border: 1px solid [BaseColor] !important; }"
        s += ".Metro.RadEditor .reEditorModes a.reMode_selected { background-color: [BaseColor] !important; }"
        s += ".RadScheduler_Metro .rsHeader { border: 1px solid [BaseColor] !important; background-color: [BaseColor] !important; }"
        s += ".RadDock_Metro .rdTop .rdLeft, .RadDock_Metro .rdTitleBar, .RadDock_Metro .rdTop .rdRight { background: [BaseColor] !important; }"

        ' Menu rules are added when the user's own type is "V", or when the user has not chosen
        ' "H" and the system type is "V"; a user type of "H" adds none.
        If HttpContext.Current.Session.Item("UserNavigationMenuType") = "V" Then
            s += ".vMenuBackground:hover { background-color: [BaseColor] !important; color: white; cursor: pointer; }"
            s += ".RadMenu_MetroTouch .rmGroup { border: none; background: [BaseColor]; }"
        ElseIf HttpContext.Current.Session.Item("UserNavigationMenuType") <> "H" And HttpContext.Current.Session.Item("NavigationMenuType") = "V" Then
            s += ".vMenuBackground:hover { background-color: [BaseColor] !important; color: white; cursor: pointer; }"
            s += ".RadMenu_MetroTouch .rmGroup { border: none; background: [BaseColor]; }"
        End If
        s += "</style>"

        ' Under VB's late-bound comparison a missing (Nothing) session value equals "", so an
        ' unset BaseColor also gets the defaults, and BackgroundColor is reset with it.
        If HttpContext.Current.Session.Item("BaseColor") = "" Then
            HttpContext.Current.Session.Item("BaseColor") = "#0080af"
            HttpContext.Current.Session.Item("BackgroundColor") = "#FFFFFF"
        End If

        ' User colours take priority whenever UserBaseColor is set, and then both placeholders
        ' come from the User keys. Example: with no user colours and an empty BaseColor,
        ' ".BaseColor { background-color: [BaseColor] !important; }" becomes ".BaseColor {
        ' background-color: #0080af !important; }" and the body background becomes #FFFFFF.
        If HttpContext.Current.Session.Item("UserBaseColor") = "" Then
            s = s.Replace("[BaseColor]", HttpContext.Current.Session.Item("BaseColor"))
            s = s.Replace("[BackgroundColor]", HttpContext.Current.Session.Item("BackgroundColor"))
        Else
            s = s.Replace("[BaseColor]", HttpContext.Current.Session.Item("UserBaseColor"))
            s = s.Replace("[BackgroundColor]", HttpContext.Current.Session.Item("UserBackgroundColor"))
        End If

        Return s

    End Function

#End Region

End Class
