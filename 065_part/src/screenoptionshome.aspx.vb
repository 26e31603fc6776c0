' Builds and saves a user's home-page screen options: rows per page, pager style, statistics chart
' settings, the layout and visibility of six dashboard docks, and which search-result columns
' show. On first load, Page_Load fills the controls from session values and the stored column
' table. It then locks whatever the account policy string forbids. The dock layout travels as one
' session string of six "ZoneN:Title:Visible" entries. DisplayDocks reads that string only after
' DockSettingsValid accepts it, and SaveButton_Click writes it back in the same shape. Saving
' requires exactly one dock per zone, so the six docks fill the six zones one each.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web
Imports Telerik.Web.UI.Ajax
Imports Telerik.Web.UI.Calendar
Imports Telerik.Web.UI.GridExcelBuilder
Imports Telerik.Web.UI.Skins
Imports Telerik.Web.UI
Imports Telerik.Web.UI.Widgets

Partial Class preferences_screenoptionshome
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Everything runs only on the first request; on postbacks the controls keep the values the
        ' user edited, which SaveButton_Click then reads.
        If Page.IsPostBack = False Then

            ' The session check runs before any session value below is read.
            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = System.Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()

            ' The three fill steps must run before the policy checks, so that locked controls
            ' still show the user's current values rather than defaults.
            ApplyScreenCustomisations()
            DisplayDocks()
            QueryHomePageColumns()

            ' Check Account Policy
            Dim UserArray As String = HttpContext.Current.Session("UserAccountPolicyValues").ToString()
            ' Fields are separated by "¿" and read by fixed position. A string with fewer than 23
            ' fields makes the index reads below throw. A missing session value makes the ToString
            ' call throw.
            Dim arrUserControls() As String = UserArray.Split(New String() {"¿"}, StringSplitOptions.None)
            Dim UserPolicyCheck As Boolean = False

            ' A non-empty field means the policy sets this option. The control is disabled and an
            ' alert is shown next to it.
            If arrUserControls(14) <> "" Then ' PagerStyleRadioButton.Enabled
                PagerStyleRadioButton.Enabled = False
                PagerStyleAlert.Visible = True
                UserPolicyCheck = True
            End If

            ' One policy field covers all six docks. Dragging and the show/hide checkboxes are
            ' both turned off, so neither layout nor visibility can change.
            If arrUserControls(18) <> "" Then ' Dashboard Widgets 
                SearchPasswordsDock.EnableDrag = False
                SearchHostsDock.EnableDrag = False
                FavoritePasswordsDock.EnableDrag = False
                RecentHostsDock.EnableDrag = False
                RecentPasswordsDock.EnableDrag = False
                FavoritePasswordListsDock.EnableDrag = False

                ShowSearchPasswords.Enabled = False
                ShowSearchHosts.Enabled = False
                ShowFavoritePasswords.Enabled = False
                ShowRecentHosts.Enabled = False
                ShowRecentPasswords.Enabled = False
                ShowFavoritePasswordLists.Enabled = False
                DockSettingsAlert.Visible = True

                UserPolicyCheck = True
            End If
            If arrUserControls(19) <> "" Then ' CB_ShowStatisticsChart
                CB_ShowStatisticsChart.Enabled = False
                StatisticsVisibleAlert.Visible = True
                UserPolicyCheck = True
            End If
            If arrUserControls(20) <> "" Then ' StatisticsGraphType
                StatisticsGraphType.Enabled = False
                StatisticsGraphTypeAlert.Visible = True
                UserPolicyCheck = True
            End If
            If arrUserControls(21) <> "" Then ' StatisticsGraphStacked
                StatisticsGraphStacked.Enabled = False
                StatisticsGraphStackedAlert.Visible = True
                UserPolicyCheck = True
            End If
            If arrUserControls(22) <> "" Then ' StatisticsGraphTheme
                StatisticsGraphTheme.Enabled = False
                StatisticsGraphThemeAlert.Visible = True
                UserPolicyCheck = True
            End If
            ' The general policy label appears if at least one of the option checks above locked a
            ' control.
            If UserPolicyCheck = True Then
                UserAccountPolicyLabel.Visible = True
            End If

            ' On a passive node saving is blocked. Clearing OnClientClick also drops any
            ' client-side handler, so the button does nothing in the browser.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"
            End If

        End If

    End Sub

    ''' <summary>
    ''' Places each dock in its zone and sets its show checkbox from the "DockSettings" session
    ''' string, falling back to a fixed default layout.
    ''' </summary>
    Public Sub DisplayDocks()

        Dim DockSettings As String = Session("DockSettings")

        ' An empty setting, or a Nothing session value, since VB treats Nothing as equal to "",
        ' gets the default layout. Dock N goes in ZoneN, and only the first four docks are shown.
        If DockSettings = "" Then
            ShowSearchPasswords.Checked = True
            ShowSearchHosts.Checked = True
            ShowFavoritePasswords.Checked = True
            ShowRecentHosts.Checked = True
            ShowRecentPasswords.Checked = False
            ShowFavoritePasswordLists.Checked = False

            SearchPasswordsDock.DockZoneID = "Zone1"
            SearchHostsDock.DockZoneID = "Zone2"
            FavoritePasswordsDock.DockZoneID = "Zone3"
            RecentHostsDock.DockZoneID = "Zone4"
            RecentPasswordsDock.DockZoneID = "Zone5"
            FavoritePasswordListsDock.DockZoneID = "Zone6"
        Else

            ' Check DockSettings String for Tempering.....
            If DockSettingsValid() Then

                Dim Zone1Data As String() = Nothing
                Dim Zone2Data As String() = Nothing
                Dim Zone3Data As String() = Nothing
                Dim Zone4Data As String() = Nothing
                Dim Zone5Data As String() = Nothing
                Dim Zone6Data As String() = Nothing

                Dim SearchPasswordsZone As String = ""
                Dim SearchHostsZone As String = ""
                Dim FavoritePasswordsZone As String = ""
                Dim RecentHostsZone As String = ""
                Dim RecentPasswordsZone As String = ""
                Dim FavoritePasswordListsZone As String = ""

                Dim ShowSearchPasswordsValue As Boolean = False
                Dim ShowSearchHostsValue As Boolean = False
                Dim ShowFavoritePasswordsValue As Boolean = False
                Dim ShowRecentHostsValue As Boolean = False
                Dim ShowRecentPasswordsValue As Boolean = False
                Dim ShowFavoritePasswordListsValue As Boolean = False

                Dim arrDockControls() As String = DockSettings.Split(New String() {";"}, StringSplitOptions.None)

                ' Each entry splits into {zone, dock title, "True"/"False"}. For example,
                ' "Zone1:Recent Hosts:True" gives {"Zone1", "Recent Hosts", "True"}.
                Zone1Data = arrDockControls(0).Split(New String() {":"}, StringSplitOptions.None)
                Zone2Data = arrDockControls(1).Split(New String() {":"}, StringSplitOptions.None)
                Zone3Data = arrDockControls(2).Split(New String() {":"}, StringSplitOptions.None)
                Zone4Data = arrDockControls(3).Split(New String() {":"}, StringSplitOptions.None)
                Zone5Data = arrDockControls(4).Split(New String() {":"}, StringSplitOptions.None)
                Zone6Data = arrDockControls(5).Split(New String() {":"}, StringSplitOptions.None)

                ' Search Passwords
                SearchPasswordsZone = ExtractZoneName("Search Passwords", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                ' The visibility comes from the same entry that ExtractZoneName matched. With the
                ' example above, RecentHostsDock goes to "Zone1" and ShowRecentHosts is checked.
                ShowSearchPasswordsValue = ExtractZoneVisibility("Search Passwords", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)

                ' Search Hosts
                SearchHostsZone = ExtractZoneName("Search Hosts", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                ShowSearchHostsValue = ExtractZoneVisibility("Search Hosts", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)

                ' Favorite Passwords
                FavoritePasswordsZone = ExtractZoneName("Favorite Passwords", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                ShowFavoritePasswordsValue = ExtractZoneVisibility("Favorite Passwords", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)

                ' Recent Hosts
                RecentHostsZone = ExtractZoneName("Recent Hosts", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                ShowRecentHostsValue = ExtractZoneVisibility("Recent Hosts", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)

                ' Recent Passwords
                RecentPasswordsZone = ExtractZoneName("Recent Passwords", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                ShowRecentPasswordsValue = ExtractZoneVisibility("Recent Passwords", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)

                ' Favorite Password Lists
                FavoritePasswordListsZone = ExtractZoneName("Favorite Password Lists", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                ShowFavoritePasswordListsValue = ExtractZoneVisibility("Favorite Password Lists", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)

                ShowSearchPasswords.Checked = ShowSearchPasswordsValue
                ShowSearchHosts.Checked = ShowSearchHostsValue
                ShowFavoritePasswords.Checked = ShowFavoritePasswordsValue
                ShowRecentHosts.Checked = ShowRecentHostsValue
                ShowRecentPasswords.Checked = ShowRecentPasswordsValue
                ShowFavoritePasswordLists.Checked = ShowFavoritePasswordListsValue

                ' A title that appears in no entry yields an empty zone ID here and an unchecked
                ' box. The validator checks that each title is known, not that each appears
                ' exactly once.
                SearchPasswordsDock.DockZoneID = SearchPasswordsZone
                SearchHostsDock.DockZoneID = SearchHostsZone
                FavoritePasswordsDock.DockZoneID = FavoritePasswordsZone
                RecentHostsDock.DockZoneID = RecentHostsZone
                RecentPasswordsDock.DockZoneID = RecentPasswordsZone
                FavoritePasswordListsDock.DockZoneID = FavoritePasswordListsZone
            Else
                ' DockSettings tempered with.....set to Defaults
                ShowSearchPasswords.Checked = True
                ShowSearchHosts.Checked = True
                ShowFavoritePasswords.Checked = True
                ShowRecentHosts.Checked = True
                ShowRecentPasswords.Checked = False
                ShowFavoritePasswordLists.Checked = False

                SearchPasswordsDock.DockZoneID = "Zone1"
                SearchHostsDock.DockZoneID = "Zone2"
                FavoritePasswordsDock.DockZoneID = "Zone3"
                RecentHostsDock.DockZoneID = "Zone4"
                RecentPasswordsDock.DockZoneID = "Zone5"
                FavoritePasswordListsDock.DockZoneID = "Zone6"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the "DockSettings" string has exactly six ";"-separated entries. Each
    ''' entry must have exactly three ":"-separated fields, the first must be "ZoneN" matching its
    ''' position, the second one of the six dock titles, and the third "True" or "False". It expects
    ''' a non-empty setting: a Nothing value would make the Split call throw.
    ''' </summary>
    Public Function DockSettingsValid() As Boolean

        Dim DockSettingsValidData As Boolean = True
        Dim DockSettings As String = Session("DockSettings")

        Dim Zone1Data As String() = Nothing
        Dim Zone2Data As String() = Nothing
        Dim Zone3Data As String() = Nothing
        Dim Zone4Data As String() = Nothing
        Dim Zone5Data As String() = Nothing
        Dim Zone6Data As String() = Nothing

        Dim arrDockControls() As String = DockSettings.Split(New String() {";"}, StringSplitOptions.None)

        ' The length comparison with "6" works by numeric conversion. A trailing ";" would add a
        ' seventh, empty entry and fail the check.
        If arrDockControls.Length = "6" Then
            Zone1Data = arrDockControls(0).Split(New String() {":"}, StringSplitOptions.None)
            ' The field-count check comes first, so the Or/And test below, which evaluates every
            ' operand, never indexes past the array.
            If Zone1Data.Length <> "3" Then
                DockSettingsValidData = False
            Else
                ' Entry 1 must be labelled "Zone1", so entries cannot be reordered. For example,
                ' "Zone2:Search Hosts:True" in first place is rejected.
                If Zone1Data(0) <> "Zone1" Or (Zone1Data(1) <> "Search Passwords" And Zone1Data(1) <> "Search Hosts" And _
                    Zone1Data(1) <> "Favorite Passwords" And Zone1Data(1) <> "Recent Hosts" And Zone1Data(1) <> "Recent Passwords" And Zone1Data(1) <> "Favorite Password Lists") Or _
                    (Zone1Data(2) <> "True" And Zone1Data(2) <> "False") Then
                    DockSettingsValidData = False
                End If
            End If

            ' Entries 2 to 6 get the same check, each against its own zone label.
            Zone2Data = arrDockControls(1).Split(New String() {":"}, StringSplitOptions.None)
            If Zone2Data.Length <> "3" Then
                DockSettingsValidData = False
            Else
                If Zone2Data(0) <> "Zone2" Or (Zone2Data(1) <> "Search Passwords" And Zone2Data(1) <> "Search Hosts" And _
                    Zone2Data(1) <> "Favorite Passwords" And Zone2Data(1) <> "Recent Hosts" And Zone2Data(1) <> "Recent Passwords" And Zone2Data(1) <> "Favorite Password Lists") Or _
                    (Zone2Data(2) <> "True" And Zone2Data(2) <> "False") Then
                    DockSettingsValidData = False
                End If
            End If

            Zone3Data = arrDockControls(2).Split(New String() {":"}, StringSplitOptions.None)
            If Zone3Data.Length <> "3" Then
                DockSettingsValidData = False
            Else
                If Zone3Data(0) <> "Zone3" Or (Zone3Data(1) <> "Search Passwords" And Zone3Data(1) <> "Search Hosts" And _
                    Zone3Data(1) <> "Favorite Passwords" And Zone3Data(1) <> "Recent Hosts" And Zone3Data(1) <> "Recent Passwords" And Zone3Data(1) <> "Favorite Password Lists") Or _
                    (Zone3Data(2) <> "True" And Zone3Data(2) <> "False") Then
                    DockSettingsValidData = False
                End If
            End If

            Zone4Data = arrDockControls(3).Split(New String() {":"}, StringSplitOptions.None)
            If Zone4Data.Length <> "3" Then
                DockSettingsValidData = False
            Else
                If Zone4Data(0) <> "Zone4" Or (Zone4Data(1) <> "Search Passwords" And Zone4Data(1) <> "Search Hosts" And _
                    Zone4Data(1) <> "Favorite Passwords" And Zone4Data(1) <> "Recent Hosts" And Zone4Data(1) <> "Recent Passwords" And Zone4Data(1) <> "Favorite Password Lists") Or _
                    (Zone4Data(2) <> "True" And Zone4Data(2) <> "False") Then
                    DockSettingsValidData = False
                End If
            End If

            Zone5Data = arrDockControls(4).Split(New String() {":"}, StringSplitOptions.None)
            If Zone5Data.Length <> "3" Then
                DockSettingsValidData = False
            Else
                If Zone5Data(0) <> "Zone5" Or (Zone5Data(1) <> "Search Passwords" And Zone5Data(1) <> "Search Hosts" And _
                    Zone5Data(1) <> "Favorite Passwords" And Zone5Data(1) <> "Recent Hosts" And Zone5Data(1) <> "Recent Passwords" And Zone5Data(1) <> "Favorite Password Lists") Or _
                    (Zone5Data(2) <> "True" And Zone5Data(2) <> "False") Then
                    DockSettingsValidData = False
                End If
            End If

            Zone6Data = arrDockControls(5).Split(New String() {":"}, StringSplitOptions.None)
            If Zone6Data.Length <> "3" Then
                DockSettingsValidData = False
            Else
                If Zone6Data(0) <> "Zone6" Or (Zone6Data(1) <> "Search Passwords" And Zone6Data(1) <> "Search Hosts" And _
                    Zone6Data(1) <> "Favorite Passwords" And Zone6Data(1) <> "Recent Hosts" And Zone6Data(1) <> "Recent Passwords" And Zone6Data(1) <> "Favorite Password Lists") Or _
                    (Zone6Data(2) <> "True" And Zone6Data(2) <> "False") Then
                    DockSettingsValidData = False
                End If
            End If
        Else
            ' Any entry count other than six fails at once, without checking the entries.
            DockSettingsValidData = False
        End If

        Return DockSettingsValidData

    End Function

    ''' <summary>
    ''' Returns the zone label ("Zone1" to "Zone6") of the entry whose title equals Zone. All six
    ''' entries are checked, so if a title repeats, the highest-numbered zone wins. It returns ""
    ''' when no entry matches.
    ''' </summary>
    Public Function ExtractZoneName(ByVal Zone As String, ByVal Zone1Data As String(), ByVal Zone2Data As String(), ByVal Zone3Data As String(), ByVal Zone4Data As String(), ByVal Zone5Data As String(), ByVal Zone6Data As String()) As String

        Dim FunctionReturnValue As String = ""

        If Zone1Data(1) = Zone Then FunctionReturnValue = "Zone1"
        If Zone2Data(1) = Zone Then FunctionReturnValue = "Zone2"
        If Zone3Data(1) = Zone Then FunctionReturnValue = "Zone3"
        If Zone4Data(1) = Zone Then FunctionReturnValue = "Zone4"
        If Zone5Data(1) = Zone Then FunctionReturnValue = "Zone5"
        If Zone6Data(1) = Zone Then FunctionReturnValue = "Zone6"

        Return FunctionReturnValue

    End Function

    ''' <summary>
    ''' Returns the third field of the entry whose title matches, with the same last-match-wins
    ''' rule, and False when none match.
    ''' </summary>
    Public Function ExtractZoneVisibility(ByVal Zone As String, ByVal Zone1Data As String(), ByVal Zone2Data As String(), ByVal Zone3Data As String(), ByVal Zone4Data As String(), ByVal Zone5Data As String(), ByVal Zone6Data As String()) As Boolean

        Dim FunctionReturnValue As Boolean = False

        ' The "True"/"False" text is converted to Boolean on assignment. DockSettingsValid has
        ' already limited the field to those two values.
        If Zone1Data(1) = Zone Then FunctionReturnValue = Zone1Data(2)
        If Zone2Data(1) = Zone Then FunctionReturnValue = Zone2Data(2)
        If Zone3Data(1) = Zone Then FunctionReturnValue = Zone3Data(2)
        If Zone4Data(1) = Zone Then FunctionReturnValue = Zone4Data(2)
        If Zone5Data(1) = Zone Then FunctionReturnValue = Zone5Data(2)
        If Zone6Data(1) = Zone Then FunctionReturnValue = Zone6Data(2)

        Return FunctionReturnValue

    End Function

    ''' <summary>
    ''' Copies the home-page options held in session into their controls.
    ''' </summary>
    Public Sub ApplyScreenCustomisations()

        Dim EncryptionKey As String = ""
        Dim dt As New DataTable

        NumberOfRecords.Text = Session("HomePage_Records")

        ' Only 0, 1 and 2 are mapped, as the inverse of the save mapping. Any other value leaves
        ' the radio list's own selection unchanged.
        Select Case Session("PagerStyle")
            Case 0 ' NextPrev
                PagerStyleRadioButton.SelectedIndex = 0
            Case 1 ' Slider
                PagerStyleRadioButton.SelectedIndex = 1
            Case 2 ' Numeric Pages
                PagerStyleRadioButton.SelectedIndex = 2
        End Select

        ' These session values are assigned directly. Each must convert to the control's type, or
        ' match one of the list's values for the SelectedValue assignments.
        CB_ShowStatisticsChart.Checked = Session("Statistics_Visible")
        StatisticsGraphType.SelectedValue = Session("StatisticsGraphType")
        StatisticsGraphStacked.SelectedValue = Session("StatisticsGraphStacked")
        StatisticsGraphTheme.SelectedValue = Session("StatisticsGraphTheme")

    End Sub

    ''' <summary>
    ''' Loads the stored search-result column visibility, using the "S" table code that
    ''' UpdateHomePageColumns also uses, and ticks the matching items.
    ''' </summary>
    Public Sub QueryHomePageColumns()

        Dim dt As New DataTable
        dt = Passwordstate.PasswordList.QueryHomePageColumns("S")

        ' With no stored row, the items keep their default checked state from the page markup.
        If dt.Rows.Count = 0 Then
            ' do nothing
        Else

            ' Each row overwrites the same eight items, so if several rows come back, the last one
            ' decides. Every value named here must exist in SearchResultsColumns, or
            ' FindItemByValue yields nothing and setting Checked throws.
            For Each row As DataRow In dt.Rows
                SearchResultsColumns.FindItemByValue("UserName").Checked = row("UserName_Visible")
                SearchResultsColumns.FindItemByValue("Description").Checked = row("Description_Visible")
                SearchResultsColumns.FindItemByValue("AccountType").Checked = row("AccountType_Visible")
                SearchResultsColumns.FindItemByValue("URL").Checked = row("URL_Visible")
                SearchResultsColumns.FindItemByValue("Password").Checked = row("Password_Visible")
                SearchResultsColumns.FindItemByValue("PasswordStrength").Checked = row("PasswordStrength_Visible")
                SearchResultsColumns.FindItemByValue("ExpiryDate").Checked = row("ExpiryDate_Visible")
                SearchResultsColumns.FindItemByValue("TreePath").Checked = row("TreePath_Visible")
            Next

        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Saves the options to session and to the database, then runs the client-side SaveAndClose()
    ''' function. If any zone does not hold exactly one dock, nothing besides the record count is
    ''' saved.
    ''' </summary>
    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click

        ' The record count is stored before the dock check, so it reaches the session even when
        ' the save is refused.
        Session("HomePage_Records") = NumberOfRecords.Text

        ' The serialization below reads Docks.Item(0) from every zone. It needs each zone to hold
        ' exactly one dock.
        If OneDockPerZone() = True Then

            ' *****************
            ' Save Dock Settings
            ' *****************
            Dim DockSettingsString As String = ""
            Dim sb As String
            ' Each entry is written as "ZoneN:Title:Visible", and the Boolean concatenates as
            ' "True" or "False". This is the exact format DockSettingsValid accepts. A dock title
            ' outside the six known names would make the next load fall back to the default
            ' layout.
            DockSettingsString = "Zone1:" & Zone1.Docks.Item(0).Title & ":" & ExtractDockVisibility(Zone1.Docks.Item(0).Title) & ";"
            DockSettingsString = DockSettingsString & "Zone2:" & Zone2.Docks.Item(0).Title & ":" & ExtractDockVisibility(Zone2.Docks.Item(0).Title) & ";"
            DockSettingsString = DockSettingsString & "Zone3:" & Zone3.Docks.Item(0).Title & ":" & ExtractDockVisibility(Zone3.Docks.Item(0).Title) & ";"
            DockSettingsString = DockSettingsString & "Zone4:" & Zone4.Docks.Item(0).Title & ":" & ExtractDockVisibility(Zone4.Docks.Item(0).Title) & ";"
            DockSettingsString = DockSettingsString & "Zone5:" & Zone5.Docks.Item(0).Title & ":" & ExtractDockVisibility(Zone5.Docks.Item(0).Title) & ";"
            ' The last entry has no trailing ";", so the string splits into exactly six entries.
            DockSettingsString = DockSettingsString & "Zone6:" & Zone6.Docks.Item(0).Title & ":" & ExtractDockVisibility(Zone6.Docks.Item(0).Title)

            ' Save Pager Settings
            Select Case PagerStyleRadioButton.SelectedValue
                Case "NextPrev"
                    Session("PagerStyle") = 0
                Case "Slider"
                    Session("PagerStyle") = 1
                Case "Numeric Pages"
                    Session("PagerStyle") = 2
            End Select

            Session("Statistics_Visible") = CB_ShowStatisticsChart.Checked
            Session("StatisticsGraphType") = StatisticsGraphType.SelectedValue
            Session("StatisticsGraphStacked") = StatisticsGraphStacked.SelectedValue
            Session("StatisticsGraphTheme") = StatisticsGraphTheme.SelectedValue

            ' The session values change before the database calls. If a call throws, the session
            ' already holds the new settings.
            Session("DockSettings") = DockSettingsString

            Passwordstate.User.UpdateHomePageScreenOptions(Session("HomePage_Records"), Session("PagerStyle"), Session("Statistics_Visible"), StatisticsGraphType.SelectedValue, StatisticsGraphStacked.SelectedValue, StatisticsGraphTheme.SelectedValue, DockSettingsString)
            ' Column flags are passed in a fixed order that must match UpdateHomePageColumns'
            ' parameter order: UserName, Description, AccountType, URL, Password,
            ' PasswordStrength, ExpiryDate, TreePath.
            Passwordstate.User.UpdateHomePageColumns("S", SearchResultsColumns.FindItemByValue("UserName").Checked _
                                                       , SearchResultsColumns.FindItemByValue("Description").Checked _
                                                       , SearchResultsColumns.FindItemByValue("AccountType").Checked _
                                                       , SearchResultsColumns.FindItemByValue("URL").Checked _
                                                       , SearchResultsColumns.FindItemByValue("Password").Checked _
                                                       , SearchResultsColumns.FindItemByValue("PasswordStrength").Checked _
                                                       , SearchResultsColumns.FindItemByValue("ExpiryDate").Checked _
                                                       , SearchResultsColumns.FindItemByValue("TreePath").Checked)

            sb = "SaveAndClose();"

            ' The script is registered as a startup script, so SaveAndClose() runs in the browser
            ' after this response loads.
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", sb.ToString(), True)

        Else
            RadAjaxManager1.Alert("You must only have one Panel per Zone before you can save any changes.")
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when every zone holds exactly one dock. With six docks and six zones, that
    ''' means each dock sits in a different zone.
    ''' </summary>
    Public Function OneDockPerZone() As Boolean

        Dim FunctionReturnValue As Boolean = True

        ' Count is compared with the string "1" through numeric conversion; an empty zone or one
        ' holding two docks both fail.
        If Zone1.Docks.Count <> "1" Then FunctionReturnValue = False
        If Zone2.Docks.Count <> "1" Then FunctionReturnValue = False
        If Zone3.Docks.Count <> "1" Then FunctionReturnValue = False
        If Zone4.Docks.Count <> "1" Then FunctionReturnValue = False
        If Zone5.Docks.Count <> "1" Then FunctionReturnValue = False
        If Zone6.Docks.Count <> "1" Then FunctionReturnValue = False

        Return FunctionReturnValue

    End Function

    ''' <summary>
    ''' Maps a dock title to the state of its show checkbox. The parameter holds a title, not a
    ''' zone, and an unrecognised title returns False.
    ''' </summary>
    Public Function ExtractDockVisibility(ByVal Zone As String) As Boolean

        Dim FunctionReturnValue As Boolean = False

        If Zone = "Search Passwords" Then FunctionReturnValue = ShowSearchPasswords.Checked
        If Zone = "Search Hosts" Then FunctionReturnValue = ShowSearchHosts.Checked
        If Zone = "Favorite Passwords" Then FunctionReturnValue = ShowFavoritePasswords.Checked
        If Zone = "Recent Hosts" Then FunctionReturnValue = ShowRecentHosts.Checked
        If Zone = "Recent Passwords" Then FunctionReturnValue = ShowRecentPasswords.Checked
        If Zone = "Favorite Password Lists" Then FunctionReturnValue = ShowFavoritePasswordLists.Checked

        Return FunctionReturnValue

    End Function

End Class
