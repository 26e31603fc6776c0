' Code-behind for a home page that lays out six dockable panels across six zones and sets up its
' password grids. DisplayDocks handles the layout. It reads a semicolon-delimited layout string
' from session and falls back to a fixed default when that string is empty or fails
' DockSettingsValid. Otherwise it uses ExtractZoneName and ExtractZoneVisibility to place each
' panel, and AdjustZoneHeightHiddenDocks to hide zones whose panel is hidden. The other methods
' load shared state: bad passwords into a list, a strength policy into session, and column
' visibility into three grids.
#Region "Imports"
Imports System.Data
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
imports System.Web.UI.HtmlControls
Imports System.Web.SessionState
Imports System.Drawing
Imports System.Configuration
Imports System.Web.Security.AntiXss
Imports System.Net.Mail
Imports System.Collections
Imports Telerik.Web.UI
imports System.Web.Configuration
#End Region

Partial Class passwords_shared_default
    Inherits Page
    Implements IRequiresSessionState

    Sub DisplayDocks()

        ' A missing session value converts to a Nothing string, and VB treats Nothing as equal to
        ' "", so an absent setting also takes the default branch below.
        Dim DockSettings As String = Session("DockSettings")
        If DockSettings = "" Then
            ' Display default 4 docks if no dock settings exist
            SearchPasswordsDock.Visible = True
            SearchHostsDock.Visible = True
            FavoritePasswordsDock.Visible = True
            RecentHostsDock.Visible = True
            ' Recent Passwords and Favorite Password Lists start hidden but still receive zones 5
            ' and 6, so every dock has a zone in the default layout.
            RecentPasswordsDock.Visible = False
            FavoritePasswordListsDock.Visible = False

            ' Set default zone for default 4 docks
            SearchPasswordsDock.DockZoneID = "Zone1"
            SearchHostsDock.DockZoneID = "Zone2"
            FavoritePasswordsDock.DockZoneID = "Zone3"
            RecentHostsDock.DockZoneID = "Zone4"
            RecentPasswordsDock.DockZoneID = "Zone5"
            FavoritePasswordListsDock.DockZoneID = "Zone6"

        Else

            ' Validation must come before the split indexing below; a short or malformed string
            ' would otherwise make lookups such as ArrayLength(5) or ZoneNData(1) throw.
            If DockSettingsValid() = True Then

                ' These defaults match what the helpers return when a dock name appears in no
                ' segment: zone "" and not visible.
                Dim SearchPasswordsZone As String = ""
                Dim SearchPasswordsVisible As Boolean = False
                Dim SearchHostsZone As String = ""
                Dim SearchHostsVisible As Boolean = False
                Dim FavoritePasswordsZone As String = ""
                Dim FavoritePasswordsVisible As Boolean = False
                Dim RecentHostsZone As String = ""
                Dim RecentHostsVisible As Boolean = False
                Dim RecentPasswordsZone As String = ""
                Dim RecentPasswordsVisible As Boolean = False
                Dim FavoritePasswordListsZone As String = ""
                Dim FavoritePasswordListsVisible As Boolean = False

                Dim Zone1Data() As String = Nothing
                Dim Zone2Data() As String = Nothing
                Dim Zone3Data() As String = Nothing
                Dim Zone4Data() As String = Nothing
                Dim Zone5Data() As String = Nothing
                Dim Zone6Data() As String = Nothing

                ' Expected format is six segments in zone order, each ZoneName:DockName:Visible.
                ' For example "Zone1:Search Hosts:True;Zone2:Search Passwords:False;..." gives
                ' Zone1Data = {"Zone1","Search Hosts","True"}.
                Dim ArrayLength() As String = DockSettings.Split(";")
                Zone1Data = (ArrayLength(0)).Split(":")
                Zone2Data = (ArrayLength(1)).Split(":")
                Zone3Data = (ArrayLength(2)).Split(":")
                Zone4Data = (ArrayLength(3)).Split(":")
                Zone5Data = (ArrayLength(4)).Split(":")
                ' The validator fixes the order, so ZoneNData always holds the segment whose first
                ' part is "ZoneN". It does not require distinct dock names, so a dock can appear
                ' in two segments or in none.
                Zone6Data = (ArrayLength(5)).Split(":")

                ' Determine which zones each dock is currently assigned to
                SearchPasswordsZone = ExtractZoneName("Search Passwords", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                SearchPasswordsVisible = ExtractZoneVisibility("Search Passwords", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                SearchHostsZone = ExtractZoneName("Search Hosts", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                SearchHostsVisible = ExtractZoneVisibility("Search Hosts", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                FavoritePasswordsZone = ExtractZoneName("Favorite Passwords", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                FavoritePasswordsVisible = ExtractZoneVisibility("Favorite Passwords", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                RecentHostsZone = ExtractZoneName("Recent Hosts", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                RecentHostsVisible = ExtractZoneVisibility("Recent Hosts", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                RecentPasswordsZone = ExtractZoneName("Recent Passwords", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                RecentPasswordsVisible = ExtractZoneVisibility("Recent Passwords", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                FavoritePasswordListsZone = ExtractZoneName("Favorite Password Lists", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)
                FavoritePasswordListsVisible = ExtractZoneVisibility("Favorite Password Lists", Zone1Data, Zone2Data, Zone3Data, Zone4Data, Zone5Data, Zone6Data)

                ' Set dock visibility
                SearchPasswordsDock.Visible = SearchPasswordsVisible
                SearchHostsDock.Visible = SearchHostsVisible
                FavoritePasswordsDock.Visible = FavoritePasswordsVisible
                RecentHostsDock.Visible = RecentHostsVisible
                RecentPasswordsDock.Visible = RecentPasswordsVisible
                FavoritePasswordListsDock.Visible = FavoritePasswordListsVisible

                ' Set the zone for each dock
                SearchPasswordsDock.DockZoneID = SearchPasswordsZone
                ' A dock whose name appears in no segment receives DockZoneID "" here.
                SearchHostsDock.DockZoneID = SearchHostsZone
                FavoritePasswordsDock.DockZoneID = FavoritePasswordsZone
                RecentHostsDock.DockZoneID = RecentHostsZone
                RecentPasswordsDock.DockZoneID = RecentPasswordsZone
                FavoritePasswordListsDock.DockZoneID = FavoritePasswordListsZone

                ' Adjust and hide zones that are occupied only by docks that are no longer visible
                AdjustZoneHeightHiddenDocks(SearchPasswordsZone, SearchPasswordsVisible)
                AdjustZoneHeightHiddenDocks(SearchHostsZone, SearchHostsVisible)
                AdjustZoneHeightHiddenDocks(FavoritePasswordsZone, FavoritePasswordsVisible)
                AdjustZoneHeightHiddenDocks(RecentHostsZone, RecentHostsVisible)
                AdjustZoneHeightHiddenDocks(RecentPasswordsZone, RecentPasswordsVisible)
                ' Continuing the example, Search Passwords resolves to Zone2 with visibility
                ' False, so Zone2 gets display:none. A zone of "" matches no case and changes
                ' nothing.
                AdjustZoneHeightHiddenDocks(FavoritePasswordListsZone, FavoritePasswordListsVisible)
            Else
                ' There is an issue with the DockSettings data, so let's just put all the docks back into the original zones 
                SearchPasswordsDock.Visible = True
                FavoritePasswordsDock.Visible = True
                SearchHostsDock.Visible = True
                RecentHostsDock.Visible = True
                FavoritePasswordListsDock.Visible = False
                RecentPasswordsDock.Visible = False

                ' Set default zone for default 4 docks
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
    ''' Shows or hides one zone container by adding or removing the inline display:none style,
    ''' chosen by the zone ID string. Showing removes the style instead of setting a value, so the
    ''' zone falls back to whatever display its markup or stylesheet gives. Any other string,
    ''' including "", matches no case and leaves every zone untouched.
    ''' </summary>
    Sub AdjustZoneHeightHiddenDocks(ByVal TheZone As String, ByVal DockVisible As Boolean)
        Select Case TheZone
            Case "Zone1"
                If DockVisible = True Then
                    Zone1.Style.Remove("display")
                Else
                    Zone1.Style.Add("display", "none")
                End If
            Case "Zone2"
                If DockVisible = True Then
                    Zone2.Style.Remove("display")
                Else
                    Zone2.Style.Add("display", "none")
                End If
            Case "Zone3"
                If DockVisible = True Then
                    Zone3.Style.Remove("display")
                Else
                    Zone3.Style.Add("display", "none")
                End If
            Case "Zone4"
                If DockVisible = True Then
                    Zone4.Style.Remove("display")
                Else
                    Zone4.Style.Add("display", "none")
                End If
            Case "Zone5"
                If DockVisible = True Then
                    Zone5.Style.Remove("display")
                Else
                    Zone5.Style.Add("display", "none")
                End If
            Case "Zone6"
                If DockVisible = True Then
                    Zone6.Style.Remove("display")
                Else
                    Zone6.Style.Add("display", "none")
                End If
        End Select

    End Sub
    ''' <summary>
    ''' Returns True only if the session layout string has exactly six ;-separated segments. Segment
    ''' n (from 1) must split on : into exactly three parts: "Zone" followed by n, one of the six
    ''' known dock names, and the literal "True" or "False". Every segment is checked even after a
    ''' failure, and Result only moves from True to False. The session value must be non-empty,
    ''' since Split is called on it directly; DisplayDocks ensures this.
    ''' </summary>
    Function DockSettingsValid() As Boolean
        Dim Result As Boolean = True
        Dim DockSettings As String = Session("DockSettings")

        Dim Zone1Data() As String = Nothing
        Dim Zone2Data() As String = Nothing
        Dim Zone3Data() As String = Nothing
        Dim Zone4Data() As String = Nothing
        Dim Zone5Data() As String = Nothing
        Dim Zone6Data() As String = Nothing

        Dim ArrayLength() As String = DockSettings.Split(";")

        ' A trailing semicolon adds an empty seventh segment and fails here. The string "6" is
        ' converted to a number for this comparison.
        If ArrayLength.Length = "6" Then
            Zone1Data = (ArrayLength(0)).Split(":")
            ' This length check must come first because And and Or below do not short-circuit, so
            ' all three parts are read whenever the condition runs.
            If Zone1Data.Length <> "3" Then
                Result = False
            Else
                ' For "Zone1:Recent Hosts:yes", parts 0 and 1 pass, but part 2 is neither "True"
                ' nor "False", so Result becomes False. "Zone2:Recent Hosts:True" in the first
                ' position would fail on part 0.
                If (Zone1Data(0) <> "Zone1") Or ((Zone1Data(1) <> "Search Passwords") And (Zone1Data(1) <> "Search Hosts") And (Zone1Data(1) <> "Favorite Passwords") And (Zone1Data(1) <> "Recent Hosts") And (Zone1Data(1) <> "Recent Passwords") And (Zone1Data(1) <> "Favorite Password Lists")) Or ((Zone1Data(2) <> "True") And (Zone1Data(2) <> "False")) Then
                    Result = False
                End If
            End If

            Zone2Data = (ArrayLength(1)).Split(":")
            If Zone2Data.Length <> "3" Then
                Result = False
            Else
                If (Zone2Data(0) <> "Zone2") Or ((Zone2Data(1) <> "Search Passwords") And (Zone2Data(1) <> "Search Hosts") And (Zone2Data(1) <> "Favorite Passwords") And (Zone2Data(1) <> "Recent Hosts") And (Zone2Data(1) <> "Recent Passwords") And (Zone2Data(1) <> "Favorite Password Lists")) Or ((Zone2Data(2) <> "True") And (Zone2Data(2) <> "False")) Then
                    Result = False
                End If
            End If

            Zone3Data = (ArrayLength(2)).Split(":")
            If Zone3Data.Length <> "3" Then
                Result = False
            Else
                If (Zone3Data(0) <> "Zone3") Or ((Zone3Data(1) <> "Search Passwords") And (Zone3Data(1) <> "Search Hosts") And (Zone3Data(1) <> "Favorite Passwords") And (Zone3Data(1) <> "Recent Hosts") And (Zone3Data(1) <> "Recent Passwords") And (Zone3Data(1) <> "Favorite Password Lists")) Or ((Zone3Data(2) <> "True") And (Zone3Data(2) <> "False")) Then
                    Result = False
                End If
            End If

            Zone4Data = (ArrayLength(3)).Split(":")
            If Zone4Data.Length <> "3" Then
                Result = False
            Else
                If (Zone4Data(0) <> "Zone4") Or ((Zone4Data(1) <> "Search Passwords") And (Zone4Data(1) <> "Search Hosts") And (Zone4Data(1) <> "Favorite Passwords") And (Zone4Data(1) <> "Recent Hosts") And (Zone4Data(1) <> "Recent Passwords") And (Zone4Data(1) <> "Favorite Password Lists")) Or ((Zone4Data(2) <> "True") And (Zone4Data(2) <> "False")) Then
                    Result = False
                End If
            End If

            Zone5Data = (ArrayLength(4)).Split(":")
            If Zone5Data.Length <> "3" Then
                Result = False
            Else
                If (Zone5Data(0) <> "Zone5") Or ((Zone5Data(1) <> "Search Passwords") And (Zone5Data(1) <> "Search Hosts") And (Zone5Data(1) <> "Favorite Passwords") And (Zone5Data(1) <> "Recent Hosts") And (Zone5Data(1) <> "Recent Passwords") And (Zone5Data(1) <> "Favorite Password Lists")) Or ((Zone5Data(2) <> "True") And (Zone5Data(2) <> "False")) Then
                    Result = False
                End If
            End If

            Zone6Data = (ArrayLength(5)).Split(":")
            If Zone6Data.Length <> "3" Then
                Result = False
            Else
                If (Zone6Data(0) <> "Zone6") Or ((Zone6Data(1) <> "Search Passwords") And (Zone6Data(1) <> "Search Hosts") And (Zone6Data(1) <> "Favorite Passwords") And (Zone6Data(1) <> "Recent Hosts") And (Zone6Data(1) <> "Recent Passwords") And (Zone6Data(1) <> "Favorite Password Lists")) Or ((Zone6Data(2) <> "True") And (Zone6Data(2) <> "False")) Then
                    Result = False
                End If
            End If
        Else
            ' Any segment count other than six fails without any segment being inspected.
            Result = False
        End If

        Return Result

    End Function
    ''' <summary>
    ''' Returns the zone ID of the segment whose dock name equals Zone, or "" if none matches. All
    ''' six checks run without stopping, so when a name appears twice the later zone wins. Each
    ''' array needs at least two elements, which DockSettingsValid guarantees.
    ''' </summary>
    Function ExtractZoneName(ByVal Zone As String, ByVal Zone1Data() As String, ByVal Zone2Data() As String, ByVal Zone3Data() As String, ByVal Zone4Data() As String, ByVal Zone5Data() As String, ByVal Zone6Data() As String) As String
        Dim TheZone As String = ""

        If Zone1Data(1) = Zone Then
            TheZone = "Zone1"
        End If
        If Zone2Data(1) = Zone Then
            TheZone = "Zone2"
        End If
        If Zone3Data(1) = Zone Then
            TheZone = "Zone3"
        End If
        If Zone4Data(1) = Zone Then
            TheZone = "Zone4"
        End If
        If Zone5Data(1) = Zone Then
            TheZone = "Zone5"
        End If
        If Zone6Data(1) = Zone Then
            TheZone = "Zone6"
        End If

        Return TheZone

    End Function
    ''' <summary>
    ''' Does the same scan as ExtractZoneName but returns the third part converted with CBool;
    ''' validation limits that part to "True" or "False", so the conversion succeeds. The last match
    ''' wins. A name found nowhere gives False, which DisplayDocks turns into a hidden dock.
    ''' </summary>
    Function ExtractZoneVisibility(ByVal Zone As String, ByVal Zone1Data() As String, ByVal Zone2Data() As String, ByVal Zone3Data() As String, ByVal Zone4Data() As String, ByVal Zone5Data() As String, ByVal Zone6Data() As String) As Boolean
        Dim Visible As Boolean = False

        If Zone1Data(1) = Zone Then
            Visible = CBool(Zone1Data(2))
        End If
        If Zone2Data(1) = Zone Then
            Visible = CBool(Zone2Data(2))
        End If
        If Zone3Data(1) = Zone Then
            Visible = CBool(Zone3Data(2))
        End If
        If Zone4Data(1) = Zone Then
            Visible = CBool(Zone4Data(2))
        End If
        If Zone5Data(1) = Zone Then
            Visible = CBool(Zone5Data(2))
        End If
        If Zone6Data(1) = Zone Then
            Visible = CBool(Zone6Data(2))
        End If

        Return Visible

    End Function
    ''' <summary>
    ''' Appends every BadPassword row to badPasswordsArray, longest first. The list is not cleared,
    ''' so a second call on the same page instance adds duplicates, and an empty table leaves it
    ''' unchanged. The Using block closes the connection whether the loop finishes or throws.
    ''' </summary>
    Sub ReturnBadPasswordsArray()
        Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection1.Open()

            Dim cmd As SqlCommand
            Dim reader As SqlDataReader
            Dim sqlQuery As String

            ' Sorting by LEN descending sets the list order by length only; rows of equal length
            ' come back in whatever order the server returns.
            sqlQuery = "SELECT BadPassword FROM [BadPasswords] ORDER BY LEN(BadPassword) DESC"

            cmd = New SqlCommand(sqlQuery, sqlConnection1)
            reader = cmd.ExecuteReader()

            If reader.HasRows Then
                While reader.Read()
                    badPasswordsArray.Add(reader("BadPassword").ToString)
                End While
            End If

        End Using
    End Sub
    ''' <summary>
    ''' Loads one password strength policy by ID and copies its seven rule columns into session so
    ''' later code can read them. If no policy is found, it records the page path and method name in
    ''' Session("FunctionCall") and redirects to the record-not-found page.
    ''' </summary>
    Sub QueryPasswordStrengthPolicy(ByVal PasswordStrengthPolicyID As Integer)
        Dim dt As New DataTable
        Dim WhereClause As String = ""
        Dim dr As DataRow
        Dim aWhereValues(0) As String

        ' The integer ID is stored as text because the query helper takes an array of where-clause
        ' values.
        aWhereValues(0) = PasswordStrengthPolicyID

        dt = Passwordstate.PasswordStrengthPolicy.QueryPasswordStrengthPolicy(aWhereValues)

        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = ("Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
            ' Passing False does not end the response, so execution continues to dt.Dispose and
            ' back into the caller after the redirect is issued.
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' If several rows come back, each one overwrites the same session keys, and the last
            ' row's values remain.
            For Each dr In dt.Rows
                Session("MinimumLowerCaseCharacters") = dr("MinimumLowerCaseCharacters")
                Session("MinimumUpperCaseCharacters") = dr("MinimumUpperCaseCharacters")
                Session("MinimumNumericCharacters") = dr("MinimumNumericCharacters")
                Session("MinimumSymbolCharacters") = dr("MinimumSymbolCharacters")
                Session("PreferredPasswordLength") = dr("PreferredPasswordLength")
                Session("RequiresUpperAndLowerCase") = dr("RequiresUpperAndLowerCase")
                Session("CalculationWeightings") = dr("CalculationWeightings")
            Next
        End If

        dt.Dispose()

    End Sub
    ''' <summary>
    ''' Applies column visibility flags from the query helper, called with "S", to the search,
    ''' favorite and recent password grids. Title is forced visible whatever the flags say. With no
    ''' rows, the grids keep the column visibility set in their markup.
    ''' </summary>
    Sub QueryHomePageColumns()

        Dim dt As New DataTable

        dt = Passwordstate.PasswordList.QueryHomePageColumns("S")

        Dim dr As DataRow

        If dt.Rows.Count = 0 Then
            ' Do nothing
        Else
            ' Each row sets the same columns again, so with several rows the last row decides.
            For Each dr In dt.Rows

                SearchPasswordsGrid.MasterTableView.GetColumn("Title").Visible = True
                SearchPasswordsGrid.MasterTableView.GetColumn("UserName").Visible = dr("UserName_Visible")
                SearchPasswordsGrid.MasterTableView.GetColumn("Description").Visible = dr("Description_Visible")
                SearchPasswordsGrid.MasterTableView.GetColumn("AccountType").Visible = dr("AccountType_Visible")
                ' At most one of the two URL columns can show. When ShowIconForURLFields is True,
                ' URL_Visible controls URLColumn and URLColumn2 is hidden; otherwise the reverse.
                ' For example, with the setting True and URL_Visible False, both are hidden.
                If Session("ShowIconForURLFields") = True Then
                    SearchPasswordsGrid.MasterTableView.GetColumn("URLColumn").Visible = dr("URL_Visible")
                    SearchPasswordsGrid.MasterTableView.GetColumn("URLColumn2").Visible = False
                Else
                    SearchPasswordsGrid.MasterTableView.GetColumn("URLColumn").Visible = False
                    SearchPasswordsGrid.MasterTableView.GetColumn("URLColumn2").Visible = dr("URL_Visible")
                End If
                ' The search grid's password column is named Password, while the favorite and
                ' recent grids use Password2. GetColumn must find each of these names in the grid
                ' markup.
                SearchPasswordsGrid.MasterTableView.GetColumn("Password").Visible = dr("Password_Visible")
                SearchPasswordsGrid.MasterTableView.GetColumn("PasswordStrength").Visible = dr("PasswordStrength_Visible")
                SearchPasswordsGrid.MasterTableView.GetColumn("ExpiryDate").Visible = dr("ExpiryDate_Visible")
                SearchPasswordsGrid.MasterTableView.GetColumn("TreePath").Visible = dr("TreePath_Visible")

                FavoritePasswordsGrid.MasterTableView.GetColumn("Title").Visible = True
                FavoritePasswordsGrid.MasterTableView.GetColumn("UserName").Visible = dr("UserName_Visible")
                FavoritePasswordsGrid.MasterTableView.GetColumn("Description").Visible = dr("Description_Visible")
                FavoritePasswordsGrid.MasterTableView.GetColumn("AccountType").Visible = dr("AccountType_Visible")
                If Session("ShowIconForURLFields") = True Then
                    FavoritePasswordsGrid.MasterTableView.GetColumn("URLColumn").Visible = dr("URL_Visible")
                    FavoritePasswordsGrid.MasterTableView.GetColumn("URLColumn2").Visible = False
                Else
                    FavoritePasswordsGrid.MasterTableView.GetColumn("URLColumn").Visible = False
                    FavoritePasswordsGrid.MasterTableView.GetColumn("URLColumn2").Visible = dr("URL_Visible")
                End If
                FavoritePasswordsGrid.MasterTableView.GetColumn("Password2").Visible = dr("Password_Visible")
                FavoritePasswordsGrid.MasterTableView.GetColumn("PasswordStrength").Visible = dr("PasswordStrength_Visible")
                FavoritePasswordsGrid.MasterTableView.GetColumn("ExpiryDate").Visible = dr("ExpiryDate_Visible")
                FavoritePasswordsGrid.MasterTableView.GetColumn("TreePath").Visible = dr("TreePath_Visible")

                RecentPasswordsGrid.MasterTableView.GetColumn("Title").Visible = True
                RecentPasswordsGrid.MasterTableView.GetColumn("UserName").Visible = dr("UserName_Visible")
                RecentPasswordsGrid.MasterTableView.GetColumn("Description").Visible = dr("Description_Visible")
                RecentPasswordsGrid.MasterTableView.GetColumn("AccountType").Visible = dr("AccountType_Visible")
                If Session("ShowIconForURLFields") = True Then
                    RecentPasswordsGrid.MasterTableView.GetColumn("URLColumn").Visible = dr("URL_Visible")
                    RecentPasswordsGrid.MasterTableView.GetColumn("URLColumn2").Visible = False
                Else
                    RecentPasswordsGrid.MasterTableView.GetColumn("URLColumn").Visible = False
                    RecentPasswordsGrid.MasterTableView.GetColumn("URLColumn2").Visible = dr("URL_Visible")
                End If
                RecentPasswordsGrid.MasterTableView.GetColumn("Password2").Visible = dr("Password_Visible")
                RecentPasswordsGrid.MasterTableView.GetColumn("PasswordStrength").Visible = dr("PasswordStrength_Visible")
                RecentPasswordsGrid.MasterTableView.GetColumn("ExpiryDate").Visible = dr("ExpiryDate_Visible")
                RecentPasswordsGrid.MasterTableView.GetColumn("TreePath").Visible = dr("TreePath_Visible")

            Next
        End If

        ' The table is disposed on both paths, including when no rows were returned.
        dt.Dispose()

    End Sub

End Class
