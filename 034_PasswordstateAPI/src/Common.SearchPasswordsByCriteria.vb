' Runs an API search over password records. It checks the API key, turns each supplied search
' criterion into a parameterised WHERE fragment joined by one AND or OR connector, runs the query
' and maps each returned row into a SearchPasswordsResults entry. The SQL text and the parameter
' collection are built in two separate passes that repeat the same null and quote tests, so a
' criterion added to one pass must also be added to the other. For each row, the password list's
' decrypted API flags and allowed IP ranges decide whether the row is returned, whether its
' password and some generic fields are blanked, and whether the retrieval is audited.
Imports PasswordstateAPI.Passwordstate
Imports PasswordstateAPI.Passwordstate.Crypto
Imports System.Data.SqlClient
Imports System.Web.Http
Imports System.Linq
Imports System.Net.Mail
Imports System.Net
Imports System.Web
Imports System.Net.Http
Imports System.Configuration
Imports System.Collections.Generic
Imports System.Globalization
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports System.Text.RegularExpressions
Imports System.Data.SQLite
Imports System.Web.Mvc

Partial Public Class Common


#Region "SearchPasswordsByCriteria"

''' <summary>
''' An empty PasswordListID searches across lists under the system-wide key; otherwise the search is
''' limited to that list. ExcludePassword blanks every returned password and also stops the audit
''' entry, while PreventAuditing stops auditing alone. The returned list follows the query's title
''' order and may be empty.
''' </summary>
Public Shared Function SearchPasswordsByCriteria(ByVal PasswordListID As String, ByVal SearchCriteria As SearchPasswordsCriteria, ByVal APIKey As String, ByVal ExcludePassword As Boolean, ByVal PreventAuditing As Boolean) As IEnumerable(Of SearchPasswordsResults)

		Dim SQLQuery As String = ""
		Dim WhereClause As String = ""
		Dim HasAuthorization As Boolean = True
		Dim PasswordListTitle As String = ""
		Dim AllowedIPAddresses As String = ""
		Dim APIPasswordList As New List(Of SearchPasswordsResults)
		Dim ExpiryDateRangeStart As String = Nothing
		Dim ExpiryDateRangeEnd As String = Nothing
		' Keeps the caller's list ID because PasswordListID is overwritten with each row's list ID
		' inside the read loop, and the IP check still needs to know whether one specific list was
		' requested.
		Dim RequestedPasswordListID As String = PasswordListID

		' Any value other than AND or OR, in any letter case and including Nothing, falls back to
		' OR. A valid value keeps its original case, which is why the later trim compares it
		' without regard to case.
		Dim AndOr As String = SearchCriteria.AndOr
		If UCase(AndOr) <> "OR" AndAlso UCase(AndOr) <> "AND" Then
			AndOr = "OR"
		End If

		' A result of 0 from ValidateAPIKey is the failure case; the message chosen depends on
		' whether a list-specific key or the system-wide key was being checked.
		Dim ValidAPIKey As Integer = ValidateAPIKey(PasswordListID, APIKey)
		If ValidAPIKey = 0 Then
			If PasswordListID <> "" Then
				ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordListID and API Key values have been specified, and are correct.", PasswordListID), True)
			Else
				ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key as specified in the 'System Settings' section of Passwordstate. Please check the API Key value has been specified, and is correct."), True)
			End If
		End If

		' Placeholders of eight empty strings, so the indexes 3 and 7 read later are in range;
		' each array is replaced by the row's own semicolon-separated settings before it is used.
		Dim GenericField1_Settings As String() = {"", "", "", "", "", "", "", ""}
		Dim GenericField2_Settings As String() = {"", "", "", "", "", "", "", ""}
		Dim GenericField3_Settings As String() = {"", "", "", "", "", "", "", ""}
		Dim GenericField4_Settings As String() = {"", "", "", "", "", "", "", ""}
		Dim GenericField5_Settings As String() = {"", "", "", "", "", "", "", ""}
		Dim GenericField6_Settings As String() = {"", "", "", "", "", "", "", ""}
		Dim GenericField7_Settings As String() = {"", "", "", "", "", "", "", ""}
		Dim GenericField8_Settings As String() = {"", "", "", "", "", "", "", ""}
		Dim GenericField9_Settings As String() = {"", "", "", "", "", "", "", ""}
		Dim GenericField10_Settings As String() = {"", "", "", "", "", "", "", ""}

		' The connection string comes from the PasswordstateConnectionString configuration entry;
		' the Using block closes the connection whenever the block is left, including by an
		' exception.
		Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
			con.Open()

			' PasswordListColumnSettings.* supplies the per-list GenericFieldN_Settings columns
			' read in the loop, and AuthorisedAPICalls and APIAllowedIPRanges feed the per-row
			' permission checks.
			SQLQuery = "SELECT Passwords.*, AccountTypes.AccountType, PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.AuthorisedAPICalls, PasswordLists.APIAllowedIPRanges, PasswordListColumnSettings.*, ADDomains.ADDomainNetBIOS, Hosts.HostName "
			SQLQuery += "FROM [Passwords] "
			SQLQuery += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
			SQLQuery += "FULL OUTER JOIN [PasswordListColumnSettings] ON PasswordListColumnSettings.PasswordListID = Passwords.PasswordListID "
			SQLQuery += "FULL OUTER JOIN [AccountTypes] ON Passwords.AccountTypeID = AccountTypes.AccountTypeID "
			SQLQuery += "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
			SQLQuery += "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
			' Folder rows and deleted passwords are always excluded, before any of the caller's
			' criteria are applied.
			SQLQuery += "WHERE (PasswordLists.Folder = 0 ) AND (Passwords.Deleted = 0) "

			' While the system-wide key is in use, private password lists are left out of the
			' results.
			If SystemSettings.SystemWideAPIKeyInUse Then
				SQLQuery += "AND (PasswordLists.PrivatePasswordList = 0) "
			End If

			If Not IsNothing(SearchCriteria.Title) Then
				' A value wrapped in double quotes selects an exact match, and anything else
				' selects a LIKE match. For example, "Server01" with quotes gives Title =
				' Server01, while Server01 without quotes gives Title LIKE %Server01%. Each
				' fragment ends with the connector and a space, such as "(Passwords.Title LIKE
				' @Title) OR ". The same quote test is repeated when the parameter is bound.
				If Left(SearchCriteria.Title, 1) = """" And Right(SearchCriteria.Title, 1) = """" Then
					WhereClause += "(Passwords.Title = @Title) " & AndOr & " "
				Else
					WhereClause += "(Passwords.Title LIKE @Title) " & AndOr & " "
				End If
			End If

			If Not IsNothing(SearchCriteria.UserName) Then
				If Left(SearchCriteria.UserName, 1) = """" And Right(SearchCriteria.UserName, 1) = """" Then
					WhereClause += "(Passwords.UserName = @UserName) " & AndOr & " "
				Else
					WhereClause += "(Passwords.UserName LIKE @UserName) " & AndOr & " "
				End If
			End If

			If Not IsNothing(SearchCriteria.Description) Then
				If Left(SearchCriteria.Description, 1) = """" And Right(SearchCriteria.Description, 1) = """" Then
					WhereClause += "(Passwords.Description = @Description) " & AndOr & " "
				Else
					WhereClause += "(Passwords.Description LIKE @Description) " & AndOr & " "
				End If
			End If

			' AccountTypeID and AccountType both filter the same column through different
			' parameters, so supplying both adds two conditions joined by the connector.
			If Not IsNothing(SearchCriteria.AccountTypeID) Then WhereClause += "(Passwords.AccountTypeID = @AccountTypeID) " & AndOr & " "

			If Not IsNothing(SearchCriteria.AccountType) Then WhereClause += "(Passwords.AccountTypeID = @AccountTypeIDByName) " & AndOr & " "

			If Not IsNothing(SearchCriteria.GenericField1) Then
				If Left(SearchCriteria.GenericField1, 1) = """" And Right(SearchCriteria.GenericField1, 1) = """" Then
					WhereClause += "(Passwords.GenericField1 = @GenericField1) " & AndOr & " "
				Else
					WhereClause += "(Passwords.GenericField1 LIKE @GenericField1) " & AndOr & " "
				End If
			End If

			If Not IsNothing(SearchCriteria.GenericField2) Then
				If Left(SearchCriteria.GenericField2, 1) = """" And Right(SearchCriteria.GenericField2, 1) = """" Then
					WhereClause += "(Passwords.GenericField2 = @GenericField2) " & AndOr & " "
				Else
					WhereClause += "(Passwords.GenericField2 LIKE @GenericField2) " & AndOr & " "
				End If
			End If


			If Not IsNothing(SearchCriteria.GenericField3) Then
				If Left(SearchCriteria.GenericField3, 1) = """" And Right(SearchCriteria.GenericField3, 1) = """" Then
					WhereClause += "(Passwords.GenericField3 = @GenericField3) " & AndOr & " "
				Else
					WhereClause += "(Passwords.GenericField3 LIKE @GenericField3) " & AndOr & " "
				End If
			End If

			If Not IsNothing(SearchCriteria.GenericField4) Then
				If Left(SearchCriteria.GenericField4, 1) = """" And Right(SearchCriteria.GenericField4, 1) = """" Then
					WhereClause += "(Passwords.GenericField4 = @GenericField4) " & AndOr & " "
				Else
					WhereClause += "(Passwords.GenericField4 LIKE @GenericField4) " & AndOr & " "
				End If
			End If

			If Not IsNothing(SearchCriteria.GenericField5) Then
				If Left(SearchCriteria.GenericField5, 1) = """" And Right(SearchCriteria.GenericField5, 1) = """" Then
					WhereClause += "(Passwords.GenericField5 = @GenericField5) " & AndOr & " "
				Else
					WhereClause += "(Passwords.GenericField5 LIKE @GenericField5) " & AndOr & " "
				End If
			End If

			If Not IsNothing(SearchCriteria.GenericField6) Then
				If Left(SearchCriteria.GenericField6, 1) = """" And Right(SearchCriteria.GenericField6, 1) = """" Then
					WhereClause += "(Passwords.GenericField6 = @GenericField6) " & AndOr & " "
				Else
					WhereClause += "(Passwords.GenericField6 LIKE @GenericField6) " & AndOr & " "
				End If
			End If

			If Not IsNothing(SearchCriteria.GenericField7) Then
				If Left(SearchCriteria.GenericField7, 1) = """" And Right(SearchCriteria.GenericField7, 1) = """" Then
					WhereClause += "(Passwords.GenericField7 = @GenericField7) " & AndOr & " "
				Else
					WhereClause += "(Passwords.GenericField7 LIKE @GenericField7) " & AndOr & " "
				End If
			End If


			If Not IsNothing(SearchCriteria.GenericField8) Then
				If Left(SearchCriteria.GenericField8, 1) = """" And Right(SearchCriteria.GenericField8, 1) = """" Then
					WhereClause += "(Passwords.GenericField8 = @GenericField8) " & AndOr & " "
				Else
					WhereClause += "(Passwords.GenericField8 LIKE @GenericField8) " & AndOr & " "
				End If
			End If

			If Not IsNothing(SearchCriteria.GenericField9) Then
				If Left(SearchCriteria.GenericField9, 1) = """" And Right(SearchCriteria.GenericField9, 1) = """" Then
					WhereClause += "(Passwords.GenericField9 = @GenericField9) " & AndOr & " "
				Else
					WhereClause += "(Passwords.GenericField9 LIKE @GenericField9) " & AndOr & " "
				End If
			End If

			If Not IsNothing(SearchCriteria.GenericField10) Then
				If Left(SearchCriteria.GenericField10, 1) = """" And Right(SearchCriteria.GenericField10, 1) = """" Then
					WhereClause += "(Passwords.GenericField10 = @GenericField10) " & AndOr & " "
				Else
					WhereClause += "(Passwords.GenericField10 LIKE @GenericField10) " & AndOr & " "
				End If
			End If


			If Not IsNothing(SearchCriteria.Notes) Then
				If Left(SearchCriteria.Notes, 1) = """" And Right(SearchCriteria.Notes, 1) = """" Then
					WhereClause += "(Passwords.Notes = @Notes) " & AndOr & " "
				Else
					WhereClause += "(Passwords.Notes LIKE @Notes) " & AndOr & " "
				End If
			End If

			If Not IsNothing(SearchCriteria.URL) Then
				If Left(SearchCriteria.URL, 1) = """" And Right(SearchCriteria.URL, 1) = """" Then
					WhereClause += "(Passwords.URL = @URL) " & AndOr & " "
				Else
					WhereClause += "(Passwords.URL LIKE @URL) " & AndOr & " "
				End If
			End If

			' Host and domain are filtered by ID; the names are resolved to IDs only later, in the
			' parameter pass.
			If Not IsNothing(SearchCriteria.HostName) Then WhereClause += "(Passwords.HostID = @HostID) " & AndOr & " "

			If Not IsNothing(SearchCriteria.ADDomainNetBIOS) Then WhereClause += "(Passwords.ADDomainID = @ADDomainID) " & AndOr & " "

			If Not IsNothing(SearchCriteria.PasswordResetEnabled) Then WhereClause += "(Passwords.PasswordResetEnabled = @PasswordResetEnabled) " & AndOr & " "

			' An exact ExpiryDate takes precedence: when it is set, ExpiryDateRange is ignored
			' entirely.
			If Not IsNothing(SearchCriteria.ExpiryDate) Then
				WhereClause += "(Passwords.ExpiryDate = @ExpiryDate ) " & AndOr & " "

			ElseIf Not IsNothing(SearchCriteria.ExpiryDateRange) Then

				SafeSqlLiteral(SearchCriteria.ExpiryDateRange, 2)
				Dim StartDateLiteral As String = ""
				Dim EndDateLiteral As String = ""
				Dim CompleteDateClause As String = ""
				' Each range bound must consist of a column name, one comparison operator and
				' exactly eight characters with no single quote, with nothing before or after.
				Dim DateRangePattern As String = "^(?<Column>[A-Za-z_\.\[\]]+)\s*(?<Operator>>=|<=|<>|=|>|<)(?<Value>[^']{8})$"
				' The column part may only name ExpiryDate, optionally prefixed by Passwords. and
				' optionally in brackets, checked without regard to case.
				Dim ExpiryDateColumnPattern As String = "^(\[?Passwords\]?\.)?\[?ExpiryDate\]?$"

				' Only the first two comma-separated pieces are examined, and any further pieces
				' are ignored; the first piece is always required.
				Dim RangeArray = SearchCriteria.ExpiryDateRange.Split(",")
				Dim CountArray = RangeArray.Count()
				Dim LengthOfStartDate = RangeArray.ElementAt(0).Length
				Dim StartMatch As Match = Regex.Match(RangeArray.ElementAt(0), DateRangePattern)

				' The length test of 19 or 20 only leaves room for the bare ten-letter column
				' name. ExpiryDate plus a two-character operator plus eight characters is 20, and
				' with a one-character operator it is 19, so the longer Passwords.ExpiryDate form
				' never passes. The matched operator goes into the SQL text, and the eight
				' characters are bound as a parameter value.
				If (LengthOfStartDate = 20 Or LengthOfStartDate = 19) AndAlso StartMatch.Success AndAlso Regex.IsMatch(StartMatch.Groups("Column").Value, ExpiryDateColumnPattern, RegexOptions.IgnoreCase) Then
					StartDateLiteral = "Passwords.ExpiryDate " & StartMatch.Groups("Operator").Value & " @ExpiryDateRangeStart"
					ExpiryDateRangeStart = StartMatch.Groups("Value").Value
				Else
					ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("It appears the ExpiryDateRange field you specified was not in the correct format. Please check the API documentation and try again."), True)
				End If

				' The optional second bound goes through the same checks and supplies
				' @ExpiryDateRangeEnd.
				If CountArray > 1 Then
					Dim LengthOfEndDate = RangeArray.ElementAt(1).Length
					Dim EndMatch As Match = Regex.Match(RangeArray.ElementAt(1), DateRangePattern)

					If (LengthOfEndDate = 20 Or LengthOfEndDate = 19) AndAlso EndMatch.Success AndAlso Regex.IsMatch(EndMatch.Groups("Column").Value, ExpiryDateColumnPattern, RegexOptions.IgnoreCase) Then
						EndDateLiteral = "Passwords.ExpiryDate " & EndMatch.Groups("Operator").Value & " @ExpiryDateRangeEnd"
						ExpiryDateRangeEnd = EndMatch.Groups("Value").Value
					Else
						ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("It appears the ExpiryDateRange field you specified was not in the correct format. Please check the API documentation and try again."), True)
					End If
				End If

				If EndDateLiteral <> "" Then
					' Two bounds are always combined with AND, whatever the connector. For
					' example, ExpiryDate>= followed by ExpiryDate<= gives ((Passwords.ExpiryDate
					' >= @ExpiryDateRangeStart)AND(Passwords.ExpiryDate <= @ExpiryDateRangeEnd)).
					CompleteDateClause = "((" & StartDateLiteral & ")AND(" & EndDateLiteral & "))"
				Else
					CompleteDateClause = "(" & StartDateLiteral & ")"
				End If

				' The range as a whole is then joined to the other criteria with the chosen
				' connector, like any other fragment.
				WhereClause += CompleteDateClause & " " & AndOr & " "
			End If

			' Removes the connector left at the end by the last fragment. " OR " is four
			' characters and " AND " is five, so "(A) OR (B) OR " becomes "(A) OR (B)".
			If WhereClause <> "" Then
				If LCase(AndOr) = "or" Then
					WhereClause = TrimRightCharacters(WhereClause, 4)
				Else
					WhereClause = TrimRightCharacters(WhereClause, 5)
				End If
			End If

			' The caller's criteria are bracketed as one group so that an OR among them cannot
			' escape the folder, deleted and private-list conditions.
			If WhereClause <> "" Then
				SQLQuery += "AND (" & WhereClause & ") "
			End If

			' The list restriction is ANDed outside the criteria group, so even with OR criteria
			' the rows still come only from the requested list.
			If PasswordListID <> "" Then
				SQLQuery += "AND (Passwords.PasswordListID = @PasswordListID) "
			End If

			SQLQuery += "ORDER BY Passwords.Title"


			' Parameters must now be added for exactly the placeholders written above. A
			' placeholder without a matching parameter makes the command fail, which is why the
			' tests below mirror the ones used for the SQL text.
			Dim sqlCommand As New SqlCommand(SQLQuery, con)

			If Not IsNothing(SearchCriteria.Title) Then
				If Left(SearchCriteria.Title, 1) = """" And Right(SearchCriteria.Title, 1) = """" Then
					' TrimStart and TrimEnd strip every leading and trailing double quote, not
					' just one pair. A value made of a single double quote passes the quote test
					' and becomes an exact match against an empty string.
					sqlCommand.Parameters.AddWithValue("@Title", SearchCriteria.Title.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					' Unquoted values are wrapped in percent signs for a contains match. Any
					' percent signs or underscores typed by the caller therefore also act as LIKE
					' wildcards, and an empty string matches every non-null title.
					sqlCommand.Parameters.AddWithValue("@Title", "%" & SearchCriteria.Title & "%")
				End If
			End If

			If Not IsNothing(SearchCriteria.UserName) Then
				If Left(SearchCriteria.UserName, 1) = """" And Right(SearchCriteria.UserName, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@UserName", SearchCriteria.UserName.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@UserName", "%" & SearchCriteria.UserName & "%")
				End If
			End If

			If Not IsNothing(SearchCriteria.Description) Then
				If Left(SearchCriteria.Description, 1) = """" And Right(SearchCriteria.Description, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@Description", SearchCriteria.Description.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@Description", "%" & SearchCriteria.Description & "%")
				End If
			End If

			If Not IsNothing(SearchCriteria.AccountTypeID) Then sqlCommand.Parameters.AddWithValue("@AccountTypeID", SearchCriteria.AccountTypeID)

			If Not IsNothing(SearchCriteria.AccountType) Then
				Dim AccountTypeID As String = ""
				' The account type name is resolved through QueryAccountTypeID and only the result
				' is bound, so the name itself never reaches the SQL text.
				AccountTypeID = QueryAccountTypeID(SearchCriteria.AccountType)
				sqlCommand.Parameters.AddWithValue("@AccountTypeIDByName", AccountTypeID)
			End If

			If Not IsNothing(SearchCriteria.GenericField1) Then
				If Left(SearchCriteria.GenericField1, 1) = """" And Right(SearchCriteria.GenericField1, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@GenericField1", SearchCriteria.GenericField1.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@GenericField1", "%" & SearchCriteria.GenericField1 & "%")
				End If
			End If

			If Not IsNothing(SearchCriteria.GenericField2) Then
				If Left(SearchCriteria.GenericField2, 1) = """" And Right(SearchCriteria.GenericField2, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@GenericField2", SearchCriteria.GenericField2.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@GenericField2", "%" & SearchCriteria.GenericField2 & "%")
				End If
			End If

			If Not IsNothing(SearchCriteria.GenericField3) Then
				If Left(SearchCriteria.GenericField3, 1) = """" And Right(SearchCriteria.GenericField3, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@GenericField3", SearchCriteria.GenericField3.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@GenericField3", "%" & SearchCriteria.GenericField3 & "%")
				End If
			End If

			If Not IsNothing(SearchCriteria.GenericField4) Then
				If Left(SearchCriteria.GenericField4, 1) = """" And Right(SearchCriteria.GenericField4, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@GenericField4", SearchCriteria.GenericField4.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@GenericField4", "%" & SearchCriteria.GenericField4 & "%")
				End If
			End If

			If Not IsNothing(SearchCriteria.GenericField5) Then
				If Left(SearchCriteria.GenericField5, 1) = """" And Right(SearchCriteria.GenericField5, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@GenericField5", SearchCriteria.GenericField5.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@GenericField5", "%" & SearchCriteria.GenericField5 & "%")
				End If
			End If

			If Not IsNothing(SearchCriteria.GenericField6) Then
				If Left(SearchCriteria.GenericField6, 1) = """" And Right(SearchCriteria.GenericField6, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@GenericField6", SearchCriteria.GenericField6.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@GenericField6", "%" & SearchCriteria.GenericField6 & "%")
				End If
			End If


			If Not IsNothing(SearchCriteria.GenericField7) Then
				If Left(SearchCriteria.GenericField7, 1) = """" And Right(SearchCriteria.GenericField7, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@GenericField7", SearchCriteria.GenericField7.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@GenericField7", "%" & SearchCriteria.GenericField7 & "%")
				End If
			End If


			If Not IsNothing(SearchCriteria.GenericField8) Then
				If Left(SearchCriteria.GenericField8, 1) = """" And Right(SearchCriteria.GenericField8, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@GenericField8", SearchCriteria.GenericField8.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@GenericField8", "%" & SearchCriteria.GenericField8 & "%")
				End If
			End If


			If Not IsNothing(SearchCriteria.GenericField9) Then
				If Left(SearchCriteria.GenericField9, 1) = """" And Right(SearchCriteria.GenericField9, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@GenericField9", SearchCriteria.GenericField9.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@GenericField9", "%" & SearchCriteria.GenericField9 & "%")
				End If
			End If


			If Not IsNothing(SearchCriteria.GenericField10) Then
				If Left(SearchCriteria.GenericField10, 1) = """" And Right(SearchCriteria.GenericField10, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@GenericField10", SearchCriteria.GenericField10.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@GenericField10", "%" & SearchCriteria.GenericField10 & "%")
				End If
			End If

			If Not IsNothing(SearchCriteria.Notes) Then
				If Left(SearchCriteria.Notes, 1) = """" And Right(SearchCriteria.Notes, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@Notes", SearchCriteria.Notes.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@Notes", "%" & SearchCriteria.Notes & "%")
				End If
			End If

			If Not IsNothing(SearchCriteria.URL) Then
				If Left(SearchCriteria.URL, 1) = """" And Right(SearchCriteria.URL, 1) = """" Then
					sqlCommand.Parameters.AddWithValue("@URL", SearchCriteria.URL.TrimStart(Chr(34)).TrimEnd(Chr(34)))
				Else
					sqlCommand.Parameters.AddWithValue("@URL", "%" & SearchCriteria.URL & "%")
				End If
			End If

			If Not IsNothing(SearchCriteria.HostName) Then
				Dim HostID As String = ""
				' Whatever QueryHostID returns for the name is bound to the @HostID placeholder
				' written in the SQL pass; the domain filter below follows the same pattern with
				' QueryADDomainID.
				HostID = QueryHostID(SearchCriteria.HostName)
				sqlCommand.Parameters.AddWithValue("@HostID", HostID)
			End If

			If Not IsNothing(SearchCriteria.ADDomainNetBIOS) Then
				Dim ADDomainID As String = ""
				ADDomainID = QueryADDomainID(SearchCriteria.ADDomainNetBIOS)
				sqlCommand.Parameters.AddWithValue("@ADDomainID", ADDomainID)
			End If

			If Not IsNothing(SearchCriteria.PasswordResetEnabled) Then sqlCommand.Parameters.AddWithValue("@PasswordResetEnabled", SearchCriteria.PasswordResetEnabled)

			If Not IsNothing(SearchCriteria.ExpiryDate) Then sqlCommand.Parameters.AddWithValue("@ExpiryDate", SearchCriteria.ExpiryDate)

			' The range values are the eight-character pieces captured by the regex, bound as
			' strings. Each stays Nothing when its bound was not parsed, and then its parameter is
			' skipped.
			If Not IsNothing(ExpiryDateRangeStart) Then sqlCommand.Parameters.AddWithValue("@ExpiryDateRangeStart", ExpiryDateRangeStart)

			If Not IsNothing(ExpiryDateRangeEnd) Then sqlCommand.Parameters.AddWithValue("@ExpiryDateRangeEnd", ExpiryDateRangeEnd)

			' PasswordListID still holds the caller's value here; it is only overwritten inside
			' the read loop.
			If PasswordListID <> "" Then sqlCommand.Parameters.AddWithValue("@PasswordListID", PasswordListID)

			' The reader is disposed after the loop, and the connection is closed by the Using
			' block.
			Dim reader As SqlDataReader = sqlCommand.ExecuteReader
			If reader.HasRows Then
				While reader.Read()

					' Check to ensure the Password List allows API calls
					Dim PasswordListSettings() As String = ExtractPasswordValue("PasswordLists", "PasswordListID", reader("PasswordListID"), "AuthorisedAPICalls", AES_Decrypt(CheckNullByte(reader("AuthorisedAPICalls")))).ToString().Split(":")
					' AuthorisedAPICalls must decrypt to at least six colon-separated parts, each
					' convertible to Boolean (such as True or False), or these conversions fail.
					' Part 0 enables the API for the list, part 4 hides the password value, and
					' part 5 blanks generic fields whose type setting is 3.
					Dim APIEnabled As Boolean = PasswordListSettings(0)
					Dim GetPassword As Boolean = PasswordListSettings(1)
					Dim AddPassword As Boolean = PasswordListSettings(2)
					Dim EditPassword As Boolean = PasswordListSettings(3)
					Dim HidePasswordValue As Boolean = PasswordListSettings(4)
					Dim ExcludeGenericFields As Boolean = PasswordListSettings(5)

					' Checked for each row because rows can come from different password lists,
					' each with its own ranges; an empty value means there is no IP restriction.
					AllowedIPAddresses = AES_Decrypt(CheckNullByte(reader("APIAllowedIPRanges")))
					If AllowedIPAddresses <> "" Then
						' Check if the IP Address allowed to call the API...
						If AuthorizeIPAddressAttribute.IsIpAddressValidForPasswordList(AllowedIPAddresses) = True Then
							HasAuthorization = True
						Else
							HasAuthorization = False
						End If
					Else
						HasAuthorization = True
					End If

					' The Forbidden message is raised only when the caller asked for one specific
					' list. In a cross-list search, rows from lists that reject the caller's IP
					' are simply left out.
					If RequestedPasswordListID <> "" And HasAuthorization = False Then
						ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
					End If

					' Rows are also skipped without a message when the list has API access turned
					' off. A query that returns rows can therefore still produce an empty result
					' without raising the not-found message.
					If HasAuthorization = True Then

						If APIEnabled = True Then

							Dim PasswordList As SearchPasswordsResults = New SearchPasswordsResults
							' Dates in the result use the short date pattern ("d") of the culture
							' named in system settings.
							Dim ci As New System.Globalization.CultureInfo(SystemSettings.CultureInfo)

							'Get Generic Field settings for this Password List
							GenericField1_Settings = reader("GenericField1_Settings").Split(";")
							GenericField2_Settings = reader("GenericField2_Settings").Split(";")
							GenericField3_Settings = reader("GenericField3_Settings").Split(";")
							GenericField4_Settings = reader("GenericField4_Settings").Split(";")
							GenericField5_Settings = reader("GenericField5_Settings").Split(";")
							GenericField6_Settings = reader("GenericField6_Settings").Split(";")
							GenericField7_Settings = reader("GenericField7_Settings").Split(";")
							GenericField8_Settings = reader("GenericField8_Settings").Split(";")
							GenericField9_Settings = reader("GenericField9_Settings").Split(";")
							GenericField10_Settings = reader("GenericField10_Settings").Split(";")

							PasswordList.PasswordID = reader("PasswordID")
							PasswordList.Title = reader("Title").ToString()
							PasswordList.Domain = reader("ADDomainNetBIOS").ToString()
							PasswordList.HostName = reader("HostName").ToString()
							PasswordList.UserName = reader("UserName").ToString()
							PasswordList.Description = reader("Description").ToString()

							' Index 3 of the split settings chooses how the value is returned. "6"
							' converts the extracted value to a Date and formats it with the
							' culture, and date values are never blanked. Any other type returns
							' the extracted text, which is blanked when the list excludes generic
							' fields and the type is "3". Indexes 3 and 7 require at least eight
							' semicolon-separated parts. The same pattern repeats for fields 2 to
							' 10.
							If reader("GenericField1").ToString() <> "" Then
								If GenericField1_Settings(3) = "6" Then
									Dim DateValue As Date = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField1").ToString(), "Generic Field 1", GenericField1_Settings(7))
									PasswordList.GenericField1 = DateValue.ToString("d", ci)
								Else
									PasswordList.GenericField1 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField1").ToString(), "Generic Field 1", GenericField1_Settings(7))
									If ExcludeGenericFields = True And GenericField1_Settings(3) = "3" Then
										PasswordList.GenericField1 = ""
									End If
								End If
							Else
								PasswordList.GenericField1 = ""
							End If

							If reader("GenericField2").ToString() <> "" Then
								If GenericField2_Settings(3) = "6" Then
									Dim DateValue As Date = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField2").ToString(), "Generic Field 2", GenericField2_Settings(7))
									PasswordList.GenericField2 = DateValue.ToString("d", ci)
								Else
									PasswordList.GenericField2 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField2").ToString(), "Generic Field 2", GenericField2_Settings(7))
									If ExcludeGenericFields = True And GenericField2_Settings(3) = "3" Then
										PasswordList.GenericField2 = ""
									End If
								End If
							Else
								PasswordList.GenericField2 = ""
							End If

							If reader("GenericField3").ToString() <> "" Then
								If GenericField3_Settings(3) = "6" Then
									Dim DateValue As Date = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField3").ToString(), "Generic Field 3", GenericField3_Settings(7))
									PasswordList.GenericField3 = DateValue.ToString("d", ci)
								Else
									PasswordList.GenericField3 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField3").ToString(), "Generic Field 3", GenericField3_Settings(7))
									If ExcludeGenericFields = True And GenericField3_Settings(3) = "3" Then
										PasswordList.GenericField3 = ""
									End If
								End If
							Else
								PasswordList.GenericField3 = ""
							End If

							If reader("GenericField4").ToString() <> "" Then
								If GenericField4_Settings(3) = "6" Then
									Dim DateValue As Date = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField4").ToString(), "Generic Field 4", GenericField4_Settings(7))
									PasswordList.GenericField4 = DateValue.ToString("d", ci)
								Else
									PasswordList.GenericField4 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField4").ToString(), "Generic Field 4", GenericField4_Settings(7))
									If ExcludeGenericFields = True And GenericField4_Settings(3) = "3" Then
										PasswordList.GenericField4 = ""
									End If
								End If
							Else
								PasswordList.GenericField4 = ""
							End If

							If reader("GenericField5").ToString() <> "" Then
								If GenericField5_Settings(3) = "6" Then
									Dim DateValue As Date = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField5").ToString(), "Generic Field 5", GenericField5_Settings(7))
									PasswordList.GenericField5 = DateValue.ToString("d", ci)
								Else
									PasswordList.GenericField5 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField5").ToString(), "Generic Field 5", GenericField5_Settings(7))
									If ExcludeGenericFields = True And GenericField5_Settings(3) = "3" Then
										PasswordList.GenericField5 = ""
									End If
								End If
							Else
								PasswordList.GenericField5 = ""
							End If

							If reader("GenericField6").ToString() <> "" Then
								If GenericField6_Settings(3) = "6" Then
									Dim DateValue As Date = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField6").ToString(), "Generic Field 6", GenericField6_Settings(7))
									PasswordList.GenericField6 = DateValue.ToString("d", ci)
								Else
									PasswordList.GenericField6 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField6").ToString(), "Generic Field 6", GenericField6_Settings(7))
									If ExcludeGenericFields = True And GenericField6_Settings(3) = "3" Then
										PasswordList.GenericField6 = ""
									End If
								End If
							Else
								PasswordList.GenericField6 = ""
							End If

							If reader("GenericField7").ToString() <> "" Then
								If GenericField7_Settings(3) = "6" Then
									Dim DateValue As Date = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField7").ToString(), "Generic Field 7", GenericField7_Settings(7))
									PasswordList.GenericField7 = DateValue.ToString("d", ci)
								Else
									PasswordList.GenericField7 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField7").ToString(), "Generic Field 7", GenericField7_Settings(7))
									If ExcludeGenericFields = True And GenericField7_Settings(3) = "3" Then
										PasswordList.GenericField7 = ""
									End If
								End If
							Else
								PasswordList.GenericField7 = ""
							End If

							If reader("GenericField8").ToString() <> "" Then
								If GenericField8_Settings(3) = "6" Then
									Dim DateValue As Date = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField8").ToString(), "Generic Field 8", GenericField8_Settings(7))
									PasswordList.GenericField8 = DateValue.ToString("d", ci)
								Else
									PasswordList.GenericField8 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField8").ToString(), "Generic Field 8", GenericField8_Settings(7))
									If ExcludeGenericFields = True And GenericField8_Settings(3) = "3" Then
										PasswordList.GenericField8 = ""
									End If
								End If
							Else
								PasswordList.GenericField8 = ""
							End If

							If reader("GenericField9").ToString() <> "" Then
								If GenericField9_Settings(3) = "6" Then
									Dim DateValue As Date = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField9").ToString(), "Generic Field 9", GenericField9_Settings(7))
									PasswordList.GenericField9 = DateValue.ToString("d", ci)
								Else
									PasswordList.GenericField9 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField9").ToString(), "Generic Field 9", GenericField9_Settings(7))
									If ExcludeGenericFields = True And GenericField9_Settings(3) = "3" Then
										PasswordList.GenericField9 = ""
									End If
								End If
							Else
								PasswordList.GenericField9 = ""
							End If

							If reader("GenericField10").ToString() <> "" Then
								If GenericField10_Settings(3) = "6" Then
									Dim DateValue As Date = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField10").ToString(), "Generic Field 10", GenericField10_Settings(7))
									PasswordList.GenericField10 = DateValue.ToString("d", ci)
								Else
									PasswordList.GenericField10 = ExtractGenericFieldValue(reader("PasswordID"), reader("GenericField10").ToString(), "Generic Field 10", GenericField10_Settings(7))
									If ExcludeGenericFields = True And GenericField10_Settings(3) = "3" Then
										PasswordList.GenericField10 = ""
									End If
								End If
							Else
								PasswordList.GenericField10 = ""
							End If

							' AccountTypeID can be NULL because the account type join is an outer
							' join. ToString turns NULL into an empty string, and that case is
							' reported as 0.
							If reader("AccountTypeID").ToString() = "" Then
								PasswordList.AccountTypeID = 0
							Else
								PasswordList.AccountTypeID = reader("AccountTypeID").ToString()
							End If
							PasswordList.Notes = reader("Notes").ToString()
							PasswordList.URL = reader("URL").ToString()
							' The password is decrypted only when the list does not hide it. The
							' caller's ExcludePassword then blanks it again regardless, so either
							' setting alone yields an empty password.
							If HidePasswordValue = False Then
								PasswordList.Password = ExtractPasswordValue("Passwords", "PasswordID", reader("PasswordID"), "Password", AES_Decrypt(CheckNullByte(reader("Password"))))
							Else
								PasswordList.Password = ""
							End If
							If ExcludePassword Then PasswordList.Password = ""
							' A NULL ExpiryDate becomes an empty string; otherwise it gets the
							' same culture-specific short date format as the date generic fields.
							If reader("ExpiryDate").ToString() <> "" Then
								Dim DateValue As Date = reader("ExpiryDate")
								PasswordList.ExpiryDate = DateValue.ToString("d", ci)
							Else
								PasswordList.ExpiryDate = ""
							End If

							PasswordList.AllowExport = reader("AllowExport").ToString()
							PasswordList.AccountType = reader("AccountType").ToString()
							PasswordList.PasswordList = reader("PasswordList").ToString()
							PasswordList.PasswordListID = reader("PasswordListID").ToString()

							PasswordListTitle = reader("PasswordList").ToString()
							' After the loop, PasswordListTitle and PasswordListID hold the values
							' from the last row added, which is why the caller's original ID was
							' first copied into RequestedPasswordListID.
							PasswordListID = reader("PasswordListID").ToString()

							APIPasswordList.Add(PasswordList)

							' The audit entry depends only on the caller's two flags. A retrieval
							' is recorded even for lists that hide the password value, and never
							' when the caller excluded passwords.
							If PreventAuditing = False Then
								If ExcludePassword = False Then AddAuditing("Password Retrieved", "The Password record '" & reader("Title").ToString() & "' from the Password List '" & reader("PasswordList").ToString() & "' was retrieved via a API search.", reader("PasswordListID"), reader("PasswordID"), 2, "", "WebAPI", "Web API", "Account")
							End If

						End If
					End If
				End While
			Else
				' Raised only when the query itself returns no rows. The last argument is False
				' here, unlike the other messages raised in this method.
				ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("You search for Password records return zero results."), False)
			End If
			reader.Dispose()
		End Using

		' Holds only the rows that passed the API-enabled and IP checks, in title order.
		Return APIPasswordList

	End Function

#End Region


End Class
