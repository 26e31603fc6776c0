' Two shared members of the Common class live here. The first escapes a value for use inside SQL
' text: it doubles quotes, removes comment markers and brackets LIKE wildcards, and at a higher
' level breaks up SQL keywords with an HTML non-breaking-space entity. The second returns every
' history row of one password to an API caller. It resolves the owning password list, optionally
' checks the API key, and reads that key's permission flags and the list's ten generic-field
' column settings. It then reads each history row, checking the list's allowed IP ranges and
' formatting or blanking each generic field by its column type, and can write an audit entry at
' the end.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Net
Imports System.Web
Imports System.Web.Mvc
Imports System.Net.Http
Imports System.DirectoryServices.AccountManagement
Imports System.Text.RegularExpressions
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Configuration
Imports System.Data.SQLite
Imports System.Net.Mime.MediaTypeNames
Imports System.Net.Http.Headers
Imports System.Web.Http.ModelBinding
Imports System.Globalization

Partial Public Class Common

	''' <summary>
	''' Level 0 or a DBNull value returns the input untouched. Level 1 applies only the character
	''' escapes, and level 2 or higher also rewrites keywords. Both parameters are Object, so the
	''' comparisons and Replace calls are late-bound.
	''' </summary>
	Public Shared Function SafeSqlLiteral(ByVal strValue As Object, ByVal intLevel As Object) As String
		Dim intCount As Integer
		Dim arrDANGER As Array
		Dim tmpMatches As MatchCollection
		Dim intTotalCharOffset As Integer
		Dim workingRegex As Regex
		Dim intCharToReplaceAt As Integer
		Dim match As Match
		Dim energyTyped As Object
		If (Not IsDBNull(strValue)) Then
			' Work with double dash,forward slash, back slash characters
			If (intLevel > 0) Then
				' Quotes are doubled first, so "O'Brien--" becomes "O''Brien" after the next line
				' removes the double dash.
				strValue = Replace(strValue, "'", "''")
				strValue = Replace(strValue, "--", "")
				strValue = Replace(strValue, "/*", "")
				strValue = Replace(strValue, "*/", "")
				' "[" must be bracketed before "%" becomes "[%]"; in the other order the bracket
				' just added around "%" would itself be escaped again.
				strValue = Replace(strValue, "[", "[[]")
				strValue = Replace(strValue, "%", "[%]")
			End If
			' Work with SQL keywords
			If intLevel > 1 Then
				' Each entry is used exactly as written as a regex pattern, spaces included. So
				' "update " matches only when a space follows, and entries after "replace" carry a
				' leading space from the split.
				arrDANGER = Split("xp_ ;update ;insert ;select ;drop ;alter ;create ;rename ;delete ;replace; execute; exec; truncate; sp_executesql ", ";", -1)
				For intCount = LBound(arrDANGER) To UBound(arrDANGER)
					' The match ignores case, so "SELECT a" is caught by "select ". None of the
					' entries contain regex metacharacters, so each is matched literally.
					workingRegex = New Regex(arrDANGER(intCount), RegexOptions.IgnoreCase Or RegexOptions.Compiled)
					' Matches are found on the text as it stands before this keyword's
					' substitutions. Each later keyword searches the text already rewritten for
					' earlier ones.
					tmpMatches = workingRegex.Matches(strValue)
					intTotalCharOffset = 0
					For Each energyTyped In tmpMatches
						match = DirectCast(energyTyped, Match)
						' Match.Index is zero-based while Left and Right count from one, so this
						' position is the last character of the matched keyword. For "update x"
						' the match is at 0 with length 7, so the position is 7. Left keeps
						' "update", Right drops the trailing space, and the result is
						' "update&nbsp;x".
						intCharToReplaceAt = match.Groups(0).Index + Len(arrDANGER(intCount)) + intTotalCharOffset
						strValue = Left(strValue, intCharToReplaceAt - 1) & "&nbsp;" & Right(strValue, Len(strValue) - intCharToReplaceAt)
						' Each pass swaps one character for the six-character "&nbsp;", so the
						' string grows by 5. Later matches, found on the earlier text, must be
						' shifted by this running total.
						intTotalCharOffset = intTotalCharOffset + 5
					Next
				Next
			End If
		End If
		Return strValue
	End Function

	''' <summary>
	''' The steps run in a fixed order: key check, permission flags, column settings, then the
	''' history read. PasswordID selects the rows, while APIKey, AddAudit and ValidateAPIKey control
	''' the checks and the audit. The result is a List of PasswordHistory objects returned as
	''' IEnumerable.
	''' </summary>
	Public Shared Function QueryPasswordHistory(ByVal PasswordID As Integer, ByVal APIKey As String, ByVal AddAudit As Boolean, ByVal ValidateAPIKey As Boolean) As IEnumerable(Of PasswordHistory)
		Dim SQL As String = ""
		Dim FoundIPAddressRanges As Boolean = True
		Dim APIAllowedIPRanges As String = ""
		Dim PasswordList As String = ""
		Dim Title As String = ""
		Dim PasswordListsArray As New List(Of PasswordHistory)

		' The key, permissions and column settings all belong to the list, so the list ID is
		' derived from the password before anything else.
		Dim PasswordListID As Integer = QueryPasswordListID(PasswordID)

		' When ValidateAPIKey is False the key is not checked at all and APIKey is ignored. A
		' missing key and a key rejected by ValidateAPIKey (a result of 0) produce the same 401
		' message.
		If ValidateAPIKey = True Then
			If IsNothing(APIKey) = True Then
				ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for PasswordListID '{PasswordListID}'. Please check the PasswordListID and API Key values have been specified, and are correct.", True)
			Else
				If Common.ValidateAPIKey(CStr(PasswordListID), APIKey) = 0 Then
					ShowHttpResponseMessage(HttpStatusCode.Unauthorized, $"An error has occurred trying to validate the API Key for PasswordListID '{PasswordListID}'. Please check the PasswordListID and API Key values have been specified, and are correct.", True)
				End If
			End If
		End If

		' Check API Key Permissions
		Dim APIKeySettings() As String = Common.QueryAPIKeySettings(PasswordListID).Split(":")
		' The settings string is colon-separated and read by position, for example
		' "True:False:True:True:False:True". A string with fewer than six parts makes these
		' indexes throw, and each part must be convertible by CBool.
		Dim GetPasswords As Boolean = CBool(APIKeySettings(0))
		Dim UpdatePasswords As Boolean = CBool(APIKeySettings(1))
		Dim GetAccountTypes As Boolean = CBool(APIKeySettings(2))
		Dim GetPasswordHistory As Boolean = CBool(APIKeySettings(3))
		Dim ExposePasswords As Boolean = CBool(APIKeySettings(4))
		Dim MaskSecurePasswordsInLists As Boolean = CBool(APIKeySettings(5))

		' The history permission is checked here, before any database read. ExposePasswords and
		' MaskSecurePasswordsInLists are applied later, for each row.
		If GetPasswordHistory = False Then
			ShowHttpResponseMessage(HttpStatusCode.Forbidden, $"The API Key Settings for the Password List with ID '{PasswordListID}' prevents retrieving history records for this Password List.", True)
		End If


		' Check Column Settings for this Password List
		Dim T1() As String = {"", "", "", "", "", "", "", ""}	' Generic1
		Dim T2() As String = {"", "", "", "", "", "", "", ""}	' Generic2
		Dim T3() As String = {"", "", "", "", "", "", "", ""}	' Generic3
		Dim T4() As String = {"", "", "", "", "", "", "", ""}	' Generic4
		Dim T5() As String = {"", "", "", "", "", "", "", ""}	' Generic5
		Dim T6() As String = {"", "", "", "", "", "", "", ""}	' Generic6
		Dim T7() As String = {"", "", "", "", "", "", "", ""}	' Generic7
		Dim T8() As String = {"", "", "", "", "", "", "", ""}	' Generic8
		Dim T9() As String = {"", "", "", "", "", "", "", ""}	' Generic9
		Dim T10() As String = {"", "", "", "", "", "", "", ""}	' Generic10
		' Each settings array starts as eight empty strings so that indexes 3 and 7 exist when the
		' list has no column-settings row. In that case index 3 matches neither "6" nor "3", and
		' each field is taken as plain extracted text.
		Using readerConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
			readerConnection.Open()

			SQL = "SELECT * "
			SQL += "FROM [PasswordListColumnSettings] "
			SQL += "WHERE (PasswordListID = @PasswordListID)"

			Dim readerCommand As New SqlCommand(SQL, readerConnection)
			readerCommand.Parameters.AddWithValue("@PasswordListID", PasswordListID)
			Dim readerObject As SqlDataReader = readerCommand.ExecuteReader

			If readerObject.HasRows Then
				While readerObject.Read

					' Each setting is split on ";". Index 3 selects how the field is shown and
					' index 7 is passed through to ExtractGenericFieldValue. A stored string with
					' fewer than eight parts makes T(7) throw later, and if several rows exist the
					' last one read wins.
					T1 = readerObject("GenericField1_Settings").Split(New Char() {";"c})
					T2 = readerObject("GenericField2_Settings").Split(New Char() {";"c})
					T3 = readerObject("GenericField3_Settings").Split(New Char() {";"c})
					T4 = readerObject("GenericField4_Settings").Split(New Char() {";"c})
					T5 = readerObject("GenericField5_Settings").Split(New Char() {";"c})
					T6 = readerObject("GenericField6_Settings").Split(New Char() {";"c})
					T7 = readerObject("GenericField7_Settings").Split(New Char() {";"c})
					T8 = readerObject("GenericField8_Settings").Split(New Char() {";"c})
					T9 = readerObject("GenericField9_Settings").Split(New Char() {";"c})
					T10 = readerObject("GenericField10_Settings").Split(New Char() {";"c})

				End While
			End If

			' The reader is closed before the Using block closes the connection, and the same
			' steps are repeated for the second query below.
			readerObject.Dispose()

		End Using


		' Get Password Histor List
		Using readerConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
			readerConnection.Open()

			' Only PasswordHistory.* plus two joined columns are selected, so UserID, FirstName,
			' Surname and PasswordList come from the history table itself. The left join keeps
			' rows whose password has no account type, and AccountType then reads as "". Rows come
			' highest PasswordHistoryID first.
			SQL = "SELECT PasswordHistory.*, PasswordLists.APIAllowedIPRanges, AccountTypes.AccountType "
			SQL += "FROM [PasswordHistory] "
			SQL += "INNER JOIN [Passwords] ON Passwords.PasswordID = PasswordHistory.PasswordID "
			SQL += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
			SQL += "LEFT OUTER JOIN [AccountTypes] ON AccountTypes.AccountTypeID = Passwords.AccountTypeID "
			SQL += "WHERE (PasswordHistory.PasswordID = @PasswordID) "
			SQL += "ORDER BY PasswordHistory.PasswordHistoryID DESC"

			Dim readerCommand As New SqlCommand(SQL, readerConnection)
			readerCommand.Parameters.AddWithValue("@PasswordID", PasswordID)
			Dim readerObject As SqlDataReader = readerCommand.ExecuteReader

			If readerObject.HasRows Then
				While readerObject.Read

					' Get APIAllowedIPRanges for this record
					APIAllowedIPRanges = Passwordstate.Crypto.AES_Decrypt(CheckNullByte(readerObject("APIAllowedIPRanges")))
					If Not APIAllowedIPRanges = "" Then
						If AuthorizeIPAddressAttribute.IsIpAddressValidForPasswordList(APIAllowedIPRanges) Then
							FoundIPAddressRanges = True
						Else
							FoundIPAddressRanges = False
						End If
					Else
						FoundIPAddressRanges = True
					End If

					If FoundIPAddressRanges = False Then
						ShowHttpResponseMessage(HttpStatusCode.Forbidden, $"IP Address was not authorized to access the API (Allowed IP Ranges feature).", True)
					End If

					' The culture is built from the system setting, not the caller's. Dates use
					' its "d" short-date pattern, and DateChanged uses the "G" pattern with the
					' time included.
					Dim tmpInfo As CultureInfo = New CultureInfo(SystemSettings.CultureInfo)

					Dim PasswordHistory As New PasswordHistory

					PasswordHistory.PasswordHistoryID = readerObject("PasswordHistoryID")
					PasswordHistory.Title = readerObject("Title").ToString
					Title = readerObject("Title").ToString
					PasswordHistory.UserName = readerObject("UserName").ToString
					PasswordHistory.Description = readerObject("Description").ToString


					' An empty stored value gives "". With type "6", the extracted value is
					' converted to a Date and shown as a short date. Otherwise the extracted text
					' is used, but with masking on and type "3" it is replaced by "". Extraction
					' still runs before the blanking.
					If Not readerObject("GenericField1").ToString = "" Then
						If T1(3) = "6" Then
							Dim tempDate As Date = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField1").ToString, "Generic Field 1", T1(7))
							PasswordHistory.GenericField1 = tempDate.ToString("d", tmpInfo)
						Else
							PasswordHistory.GenericField1 = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField1").ToString, "Generic Field 1", T1(7))
							If MaskSecurePasswordsInLists = True And T1(3) = "3" Then
								PasswordHistory.GenericField1 = ""
							End If
						End If
					Else
						PasswordHistory.GenericField1 = ""
					End If

					' Fields 2 through 10 repeat the rules for field 1, each with its own settings
					' array and label. A change to one branch has to be repeated in all ten.
					If Not readerObject("GenericField2").ToString = "" Then
						If T2(3) = "6" Then
							Dim tempDate As Date = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField2").ToString, "Generic Field 2", T2(7))
							PasswordHistory.GenericField2 = tempDate.ToString("d", tmpInfo)
						Else
							PasswordHistory.GenericField2 = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField2").ToString, "Generic Field 2", T2(7))
							If MaskSecurePasswordsInLists = True And T2(3) = "3" Then
								PasswordHistory.GenericField2 = ""
							End If
						End If
					Else
						PasswordHistory.GenericField2 = ""
					End If

					If Not readerObject("GenericField3").ToString = "" Then
						If T3(3) = "6" Then
							Dim tempDate As Date = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField3").ToString, "Generic Field 3", T3(7))
							PasswordHistory.GenericField3 = tempDate.ToString("d", tmpInfo)
						Else
							PasswordHistory.GenericField3 = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField3").ToString, "Generic Field 3", T3(7))
							If MaskSecurePasswordsInLists = True And T3(3) = "3" Then
								PasswordHistory.GenericField3 = ""
							End If
						End If
					Else
						PasswordHistory.GenericField3 = ""
					End If

					If Not readerObject("GenericField4").ToString = "" Then
						If T4(3) = "6" Then
							Dim tempDate As Date = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField4").ToString, "Generic Field 4", T4(7))
							PasswordHistory.GenericField4 = tempDate.ToString("d", tmpInfo)
						Else
							PasswordHistory.GenericField4 = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField4").ToString, "Generic Field 4", T4(7))
							If MaskSecurePasswordsInLists = True And T4(3) = "3" Then
								PasswordHistory.GenericField4 = ""
							End If
						End If
					Else
						PasswordHistory.GenericField4 = ""
					End If

					If Not readerObject("GenericField5").ToString = "" Then
						If T5(3) = "6" Then
							Dim tempDate As Date = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField5").ToString, "Generic Field 5", T5(7))
							PasswordHistory.GenericField5 = tempDate.ToString("d", tmpInfo)
						Else
							PasswordHistory.GenericField5 = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField5").ToString, "Generic Field 5", T5(7))
							If MaskSecurePasswordsInLists = True And T5(3) = "3" Then
								PasswordHistory.GenericField5 = ""
							End If
						End If
					Else
						PasswordHistory.GenericField5 = ""
					End If

					' Field 6 uses T6 for its type code at index 3 and for the value passed at
					' index 7.
					If Not readerObject("GenericField6").ToString = "" Then
						If T6(3) = "6" Then
							Dim tempDate As Date = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField6").ToString, "Generic Field 6", T6(7))
							PasswordHistory.GenericField6 = tempDate.ToString("d", tmpInfo)
						Else
							PasswordHistory.GenericField6 = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField6").ToString, "Generic Field 6", T6(7))
							If MaskSecurePasswordsInLists = True And T6(3) = "3" Then
								PasswordHistory.GenericField6 = ""
							End If
						End If
					Else
						PasswordHistory.GenericField6 = ""
					End If

					If Not readerObject("GenericField7").ToString = "" Then
						If T7(3) = "6" Then
							Dim tempDate As Date = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField7").ToString, "Generic Field 7", T7(7))
							PasswordHistory.GenericField7 = tempDate.ToString("d", tmpInfo)
						Else
							PasswordHistory.GenericField7 = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField7").ToString, "Generic Field 7", T7(7))
							If MaskSecurePasswordsInLists = True And T7(3) = "3" Then
								PasswordHistory.GenericField7 = ""
							End If
						End If
					Else
						PasswordHistory.GenericField7 = ""
					End If

					If Not readerObject("GenericField8").ToString = "" Then
						If T8(3) = "6" Then
							Dim tempDate As Date = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField8").ToString, "Generic Field 8", T8(7))
							PasswordHistory.GenericField8 = tempDate.ToString("d", tmpInfo)
						Else
							PasswordHistory.GenericField8 = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField8").ToString, "Generic Field 8", T8(7))
							If MaskSecurePasswordsInLists = True And T8(3) = "3" Then
								PasswordHistory.GenericField8 = ""
							End If
						End If
					Else
						PasswordHistory.GenericField8 = ""
					End If

					If Not readerObject("GenericField9").ToString = "" Then
						If T9(3) = "6" Then
							Dim tempDate As Date = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField9").ToString, "Generic Field 9", T9(7))
							PasswordHistory.GenericField9 = tempDate.ToString("d", tmpInfo)
						Else
							PasswordHistory.GenericField9 = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField9").ToString, "Generic Field 9", T9(7))
							If MaskSecurePasswordsInLists = True And T9(3) = "3" Then
								PasswordHistory.GenericField9 = ""
							End If
						End If
					Else
						PasswordHistory.GenericField9 = ""
					End If

					' Field 10 uses T10 and the label "Generic Field 10", following the same date
					' and masking rules.
					If Not readerObject("GenericField10").ToString = "" Then
						If T10(3) = "6" Then
							Dim tempDate As Date = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField10").ToString, "Generic Field 10", T10(7))
							PasswordHistory.GenericField10 = tempDate.ToString("d", tmpInfo)
						Else
							PasswordHistory.GenericField10 = ExtractGenericFieldValue(readerObject("PasswordID"), readerObject("GenericField10").ToString, "Generic Field 10", T10(7))
							If MaskSecurePasswordsInLists = True And T10(3) = "3" Then
								PasswordHistory.GenericField10 = ""
							End If
						End If
					Else
						PasswordHistory.GenericField10 = ""
					End If

					' A null AccountTypeID reads as "" and is stored as 0. Otherwise its text is
					' assigned and converted to the property's type.
					If readerObject("AccountTypeID").ToString = "" Then
						PasswordHistory.AccountTypeID = 0
					Else
						PasswordHistory.AccountTypeID = readerObject("AccountTypeID").ToString
					End If

					PasswordHistory.Notes = readerObject("Notes").ToString
					PasswordHistory.URL = readerObject("URL").ToString

					If ExposePasswords = True Then
						' The stored password is decrypted and then passed to ExtractPasswordValue
						' along with its table, key column and PasswordID. Without the expose flag
						' the password is always returned as "".
						PasswordHistory.Password = ExtractPasswordValue("Passwords", "PasswordID", readerObject("PasswordID"), "Password", Passwordstate.Crypto.AES_Decrypt(CheckNullByte(readerObject("Password"))))
					Else
						PasswordHistory.Password = ""
					End If

					' Null dates become "" rather than a formatted minimum date. ExpiryDate gets
					' only the date, while DateChanged also carries the time.
					If Not readerObject("ExpiryDate").ToString = "" Then
						Dim tempDate As Date = readerObject("ExpiryDate")
						PasswordHistory.ExpiryDate = tempDate.ToString("d", tmpInfo)
					Else
						PasswordHistory.ExpiryDate = ""
					End If
					If Not readerObject("DateChanged").ToString = "" Then
						Dim tempDate As Date = readerObject("DateChanged")
						PasswordHistory.DateChanged = tempDate.ToString("G", tmpInfo)
					Else
						PasswordHistory.DateChanged = ""
					End If
					' Title and PasswordList are also kept in locals for the audit text. Because
					' of the descending order, they end up holding the row with the lowest history
					' ID.
					PasswordHistory.PasswordList = readerObject("PasswordList").ToString
					PasswordList = readerObject("PasswordList").ToString
					PasswordHistory.UserID = readerObject("UserID").ToString
					PasswordHistory.FirstName = readerObject("FirstName").ToString
					PasswordHistory.Surname = readerObject("Surname").ToString
					PasswordHistory.PasswordID = readerObject("PasswordID")
					PasswordHistory.AccountType = readerObject("AccountType").ToString


					PasswordListsArray.Add(PasswordHistory)

				End While
			Else
				' The lookup was by PasswordID, but the message reports the list ID resolved at
				' the start.
				ShowHttpResponseMessage(HttpStatusCode.NotFound, $"PasswordListID '{PasswordListID}' Not Found in Database.", True)
			End If

			' The audit is written after the read. If no rows were read, Title and PasswordList
			' are still "" in its text.
			If AddAudit = True Then
				' Add Audit Entry
				AddAuditing("Password History Retrieved", ("All the History for the Password record '" + Title + "' from the Password List '" + PasswordList + "' was retrieved via the API."), PasswordListID, PasswordID, 2, "", "WebAPI", "Web API", "Account")
			End If

			readerObject.Dispose()

		End Using

		' The list keeps the query's descending order and holds one entry for each row read.
		Return PasswordListsArray

	End Function

End Class
