Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Http
Imports System.Net.Mail
Imports System.Web
Imports System.Web.Http
Imports System.Data.SQLite
Imports System.ComponentModel

Imports PasswordstateAPI.Passwordstate

Partial Public Class Common

    ''' <summary>
    ''' Chooses where AddAuditing writes. False sends audit rows to the SQL Server database named by
    ''' the PasswordstateConnectionString setting. True sends them to the local HighAvailability.db
    ''' SQLite file. AddHostAuditing ignores this flag and always writes to SQL Server.
    ''' </summary>
    Public Shared PassiveNode As Boolean = False

    ''' <summary>
    ''' Never returns normally: it always ends by throwing HttpResponseException, so no caller code
    ''' after the call runs. The framework turns the exception into the HTTP response. When
    ''' AddAuditing is True, the failure is logged first with platform 2, UserID "WebAPI" and the
    ''' names "Web API"/"Account", and with zero list and password IDs, which AddAuditing stores as
    ''' NULL.
    ''' </summary>
    Public Shared Sub ShowHttpResponseMessage(ByVal HttpStatus As HttpStatusCode, ByVal ResponseMessage As String, ByVal AddAuditing As Boolean)
        Dim strReason As String = ""

        If AddAuditing = True Then
            Common.AddAuditing("Failed API Call", "Failed API Call: " & ResponseMessage, 0, 0, 2, "", "WebAPI", "Web API", "Account")
        End If

        ' Maps the status to a short reason word for the "message" entry. Any code not listed here
        ' falls back to the enum name, e.g. HttpStatusCode.Conflict gives "Conflict".
        Select Case HttpStatus
            Case HttpStatusCode.OK
                strReason = "Success"
            Case HttpStatusCode.BadRequest
                strReason = "Invalid Request"
            Case HttpStatusCode.Unauthorized
                strReason = "No Authorization"
            Case HttpStatusCode.Forbidden
                strReason = "Forbidden"
            Case HttpStatusCode.NotFound
                strReason = "Not Found"
            Case HttpStatusCode.InternalServerError
                strReason = "Server Error"
            Case Else
                strReason = HttpStatus.ToString
        End Select

        ' Builds a one-element JSON array that holds an errors list with two objects. The reason
        ' and the caller's text are both escaped with JavaScriptStringEncode. For example,
        ' NotFound with the text "No list" becomes [{"errors":[{"message":"Not
        ' Found"},{"phrase":"No list"}]}].
        ResponseMessage = "[{""errors"":[{""message"":""" & HttpUtility.JavaScriptStringEncode(strReason) & """},{""phrase"":""" & HttpUtility.JavaScriptStringEncode(ResponseMessage) & """}]}]"
        ' The same JSON string is used as both the body and the reason phrase, so clients that
        ' read only the status line still see it.
        Throw New HttpResponseException(New HttpResponseMessage(HttpStatus) With {
            .Content = New StringContent(ResponseMessage),
            .ReasonPhrase = ResponseMessage
        })

    End Sub

    ''' <summary>
    ''' Lighter overload: it does no auditing and sets no reason word. It puts the message into a
    ''' single-key object such as {"error":"text"} without escaping it, then throws, just as the
    ''' first overload does.
    ''' </summary>
    Public Shared Sub ShowHttpResponseMessage(ByVal HttpStatus As HttpStatusCode, ByVal ResponseMessage As String)
        ResponseMessage = "{""error"":""" & ResponseMessage & """}"
        Throw New HttpResponseException(New HttpResponseMessage(HttpStatus) With {
            .Content = New StringContent(ResponseMessage),
            .ReasonPhrase = ResponseMessage
        })

    End Sub


    ''' <summary>
    ''' Loads the SystemSettings row into the shared SystemSettings fields. It must run before any
    ''' code that reads those fields, including the decrypted API keys.
    ''' </summary>
    Public Shared Sub QuerySystemSettings()
        Dim strSQL As String = ""

        ' FIPSMode is read on its own first, because it decides which JoinSplitSecrets variant
        ' runs. That call happens before the settings loop below, which decrypts the two API key
        ' columns with Crypto.AES_Decrypt.
        QueryFIPSMode()

        If SystemSettings.FIPSMode = True Then
            Crypto.JoinSplitSecrets_FIPS()
        Else
            Crypto.JoinSplitSecrets()
        End If

        Using sqlConn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConn.Open()

            ' The column list must stay in step with the reads in the loop. A column named in the
            ' loop but missing here makes the reader throw IndexOutOfRangeException.
            strSQL = "SELECT MailServer, Version, BuildNo, CultureInfo, BadPasswordStrengthIndicator, UseRegExMatchingBadPasswords, ValidateADPasswordsInSync, PasswordGenComplianceRetries, BrowserBuildNo, MB_DomainName, MB_UserName, "
            strSQL &= "ProxyUserName, DelayPasswordResetTasks, SyncLinkedPasswordDeleteStatus, PasswordGeneratorAPIKey, HostsAPIKey, BaseColor, MobileAccessPermissionsDefault, FIPSMode, PreventAPIKeyQS, AttemptBrowserFormFill, AllowPreventAuditing FROM [SystemSettings]"
            Dim sqlComm As New SqlCommand(strSQL, sqlConn)
            Dim sqlDR As SqlDataReader = sqlComm.ExecuteReader

            ' With no rows, every SystemSettings field keeps its previous value. With several
            ' rows, each row overwrites the fields, so the last row read wins.
            If sqlDR.HasRows Then
                Do While sqlDR.Read()
                    SystemSettings.MailServer = sqlDR("MailServer").ToString
                    SystemSettings.Version = sqlDR("Version").ToString
                    SystemSettings.BuildNo = sqlDR("BuildNo").ToString
                    SystemSettings.CultureInfo = sqlDR("CultureInfo").ToString
                    ' CType on a DBNull value throws InvalidCastException. The Short and Boolean
                    ' columns therefore need non-NULL values. The string columns use ToString,
                    ' which turns NULL into "".
                    SystemSettings.BadPasswordStrengthIndicator = CType(sqlDR("BadPasswordStrengthIndicator"), Short)
                    SystemSettings.UseRegExMatchingBadPasswords = CType(sqlDR("UseRegExMatchingBadPasswords"), Boolean)
                    SystemSettings.ValidateADPasswordsInSync = CType(sqlDR("ValidateADPasswordsInSync"), Boolean)
                    SystemSettings.PasswordGenComplianceRetries = CType(sqlDR("PasswordGenComplianceRetries"), Short)
                    SystemSettings.BrowserBuildNo = sqlDR("BrowserBuildNo").ToString
                    SystemSettings.MB_DomainName = sqlDR("MB_DomainName").ToString
                    SystemSettings.MB_UserName = sqlDR("MB_UserName").ToString
                    SystemSettings.ProxyUserName = sqlDR("ProxyUserName").ToString
                    SystemSettings.DelayPasswordResetTasks = CType(sqlDR("DelayPasswordResetTasks"), Short)
                    SystemSettings.SyncLinkedPasswordDeleteStatus = CType(sqlDR("SyncLinkedPasswordDeleteStatus"), Boolean)
                    ' CheckNullByte turns a NULL key column into an empty byte array before
                    ' decryption, so AES_Decrypt receives empty input instead of DBNull.
                    SystemSettings.PasswordGeneratorAPIKey = Crypto.AES_Decrypt(CheckNullByte(sqlDR("PasswordGeneratorAPIKey")))
                    SystemSettings.HostsAPIKey = Crypto.AES_Decrypt(CheckNullByte(sqlDR("HostsAPIKey")))
                    SystemSettings.BaseColor = sqlDR("BaseColor").ToString
                    SystemSettings.MobileAccessPermissionsDefault = sqlDR("MobileAccessPermissionsDefault").ToString
                    ' FIPSMode is reloaded here as well as in QueryFIPSMode, so both reads come
                    ' from the same row.
                    SystemSettings.FIPSMode = CType(sqlDR("FIPSMode"), Boolean)
                    SystemSettings.PreventAPIKeyQS = CType(sqlDR("PreventAPIKeyQS"), Boolean)
                    SystemSettings.AttemptBrowserFormFill = CType(sqlDR("AttemptBrowserFormFill"), Boolean)
                    SystemSettings.AllowPreventAuditing = CType(sqlDR("AllowPreventAuditing"), Boolean)
                Loop
            End If

            ' The reader is disposed explicitly because it is not in a Using block. The Using
            ' block then closes the connection.
            sqlDR.Dispose()
        End Using
    End Sub


    ''' <summary>
    ''' Reads only the FIPSMode column into SystemSettings.FIPSMode. It leaves the flag unchanged
    ''' when the table is empty, and takes the last row's value when there are several rows.
    ''' </summary>
    Public Shared Sub QueryFIPSMode()
        Dim strSQL As String = ""

        Using sqlConn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConn.Open()

            strSQL = "SELECT FIPSMode FROM [SystemSettings]"
            Dim sqlComm As New SqlCommand(strSQL, sqlConn)
            Dim sqlDR As SqlDataReader = sqlComm.ExecuteReader

            If sqlDR.HasRows Then
                Do While sqlDR.Read()
                    SystemSettings.FIPSMode = CType(sqlDR("FIPSMode"), Boolean)
                Loop
            End If

            sqlDR.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' Used as a gate before API work. It returns silently when no maintenance user is set.
    ''' Otherwise it throws a 403 through ShowHttpResponseMessage, which also stops the loop at the
    ''' first row that matches.
    ''' </summary>
    Public Shared Sub CheckMaintenanceMode()
        Dim strSQL As String = ""

        Using sqlConn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConn.Open()

            strSQL = "SELECT MaintenanceModeUserID FROM [SystemSettings]"
            Dim sqlComm As New SqlCommand(strSQL, sqlConn)
            Dim sqlDR As SqlDataReader = sqlComm.ExecuteReader

            If sqlDR.HasRows Then
                Do While sqlDR.Read()
                    ' ToString turns a NULL MaintenanceModeUserID into "", so a NULL counts as
                    ' "not in maintenance". Any non-empty value blocks the API.
                    If sqlDR("MaintenanceModeUserID").ToString <> "" Then
                        ShowHttpResponseMessage(HttpStatusCode.Forbidden, $"Passwordstate is currently in Maintenance Mode, preventing access to the API.")
                    End If
                Loop
            End If

            sqlDR.Dispose()
        End Using
    End Sub


    ''' <summary>
    ''' Writes one Auditing row. The PassiveNode flag picks the SQL Server branch or the SQLite
    ''' branch. Both branches apply the same value rules: Activity is cut to 50 characters and
    ''' Description to 1000. A list ID or password ID of 0 and an empty HostID are stored as NULL.
    ''' </summary>
    Public Shared Sub AddAuditing(ByVal strActivity As String, ByVal strDescription As String, ByVal intPasswordListID As Integer, ByVal intPasswordID As Integer, ByVal Platform As Integer, ByVal HostID As String, ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String)
        ' The timestamp is the web server's local time from Now(), not a database clock.
        Dim objAuditDate As Object = Now()
        Dim objPasswordListID As Object = Nothing
        Dim objPasswordID As Object = Nothing
        ' The IP address is resolved once, before the branch, so both stores record the same
        ' client address.
        Dim strIPAddress As String = GetIPAddress()
        Dim strSQL As String

        If Not PassiveNode Then
            Dim sqlConn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            ' SET NOCOUNT ON suppresses the row-count message for the INSERT. The trailing SELECT
            ' @@IDENTITY then comes back as the scalar result of the batch.
            strSQL = "SET NOCOUNT ON "
            strSQL += "INSERT INTO [Auditing] (AuditDate, UserID, FirstName, Surname, Activity, Description, IPAddress, PasswordListID, PasswordID, Platform, HostID) "
            strSQL += "VALUES (@AuditDate, @UserID, @FirstName, @Surname, @Activity, @Description, @IPAddress, @PasswordListID, @PasswordID, @Platform, @HostID) "
            ' @@IDENTITY returns the last identity value the session created. It is read through
            ' ExecuteScalar below.
            strSQL += "SELECT @@IDENTITY "
            strSQL += "SET NOCOUNT OFF"

            Dim sqlComm As New SqlCommand(strSQL, sqlConn)

            sqlComm.Parameters.AddWithValue("AuditDate", objAuditDate)
            sqlComm.Parameters.AddWithValue("UserID", UserID)
            sqlComm.Parameters.AddWithValue("FirstName", FirstName)
            sqlComm.Parameters.AddWithValue("Surname", Surname)
            ' VB Left caps the length without failing on shorter text. For example, a
            ' 1200-character description is stored as its first 1000 characters.
            sqlComm.Parameters.AddWithValue("Activity", Left(strActivity, 50))
            sqlComm.Parameters.AddWithValue("Description", Left(strDescription, 1000))
            sqlComm.Parameters.AddWithValue("IPAddress", strIPAddress)

            ' Zero is treated as "no item", so audits that are not tied to a list or password
            ' store NULL, not 0.
            If intPasswordListID <> 0 Then
                objPasswordListID = intPasswordListID
            Else
                objPasswordListID = DBNull.Value
            End If
            If intPasswordID <> 0 Then
                objPasswordID = intPasswordID
            Else
                objPasswordID = DBNull.Value
            End If

            sqlComm.Parameters.AddWithValue("PasswordListID", objPasswordListID)
            sqlComm.Parameters.AddWithValue("PasswordID", objPasswordID)
            sqlComm.Parameters.AddWithValue("Platform", Platform)
            ' In VB, comparing a string to "" is also True for Nothing, so a missing HostID and an
            ' empty HostID both become NULL.
            If HostID = "" Then
                sqlComm.Parameters.AddWithValue("HostID", DBNull.Value)
            Else
                sqlComm.Parameters.AddWithValue("HostID", HostID)
            End If

            ' Finally closes and disposes the command and connection even when Open or the INSERT
            ' throws. The exception itself still propagates to the caller.
            Try
                sqlConn.Open()
                ' ExecuteScalar returns the identity as a numeric value. It is converted to Long
                ' and then narrowed to Integer, and is not used afterwards.
                Dim InsertedAuditingID As Integer = CType(sqlComm.ExecuteScalar(), Long)
            Finally
                sqlConn.Close()

                sqlComm.Dispose()
                sqlConn.Dispose()
            End Try
        Else
            ' Finds the SQLite file next to the site root. The mapped root is lowercased and a
            ' trailing "api" is removed. For example, "C:\Site\API" becomes "c:\site\" and then
            ' "c:\site\App_Data\HighAvailability.db". If the mapped root does not end in "api",
            ' nothing is trimmed.
            Dim strConnectionFile As String = TrimStringEnd(HttpContext.Current.Server.MapPath("~").ToString.ToLower, "api") & "App_Data\HighAvailability.db"
            Dim sqlConn As New SQLiteConnection("data source=" & strConnectionFile)
            ' SQLite takes positional ? placeholders, so the order of the Parameters.AddWithValue
            ' calls below must match this column list exactly. The parameter names are not used
            ' for binding.
            strSQL = "INSERT INTO [Auditing] (AuditDate, UserID, FirstName, Surname, Activity, Description, IPAddress, PasswordListID, PasswordID, Platform, HostID) "
            strSQL += "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

            Dim sqlComm As New SQLiteCommand(sqlConn)

            sqlComm.CommandText = strSQL

            sqlComm.Parameters.AddWithValue("AuditDate", objAuditDate)
            sqlComm.Parameters.AddWithValue("UserID", UserID)
            sqlComm.Parameters.AddWithValue("FirstName", FirstName)
            sqlComm.Parameters.AddWithValue("Surname", Surname)
            sqlComm.Parameters.AddWithValue("Activity", Left(strActivity, 50))
            sqlComm.Parameters.AddWithValue("Description", Left(strDescription, 1000))
            sqlComm.Parameters.AddWithValue("IPAddress", strIPAddress)

            ' Same zero-to-NULL rule as the SQL Server branch, so rows from both stores share one
            ' shape.
            If intPasswordListID <> 0 Then
                objPasswordListID = intPasswordListID
            Else
                objPasswordListID = DBNull.Value
            End If
            If intPasswordID <> 0 Then
                objPasswordID = intPasswordID
            Else
                objPasswordID = DBNull.Value
            End If

            sqlComm.Parameters.AddWithValue("PasswordListID", objPasswordListID)
            sqlComm.Parameters.AddWithValue("PasswordID", objPasswordID)
            sqlComm.Parameters.AddWithValue("Platform", Platform)
            If HostID = "" Then
                sqlComm.Parameters.AddWithValue("HostID", DBNull.Value)
            Else
                sqlComm.Parameters.AddWithValue("HostID", HostID)
            End If

            Try
                sqlConn.Open()
                ' No identity is selected in this branch, so the scalar result is ignored. The
                ' call serves only to run the INSERT.
                sqlComm.ExecuteScalar()
            Finally
                sqlConn.Close()

                sqlComm.Dispose()
                sqlConn.Dispose()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same SQL Server insert and value rules as AddAuditing, but this method ignores PassiveNode
    ''' and always uses SQL Server. Note that its arguments take HostID before Platform, the reverse
    ''' of AddAuditing, so callers must not swap them.
    ''' </summary>
    Public Shared Sub AddHostAuditing(ByVal strActivity As String, ByVal strDescription As String, ByVal intPasswordListID As Integer, ByVal intPasswordID As Integer, ByVal HostID As String, ByVal Platform As Integer, ByVal UserID As String, ByVal FirstName As String, ByVal Surname As String)
        Dim objAuditDate As Object = Now()
        Dim objPasswordListID As Object = Nothing
        Dim objPasswordID As Object = Nothing
        Dim strIPAddress As String = ""

        strIPAddress = GetIPAddress()

        Dim strSQL As String
        ' The connection is created here but opened only inside the Try below, so the Finally
        ' block always covers it.
        Dim sqlConn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        strSQL = "SET NOCOUNT ON "
        strSQL += "INSERT INTO [Auditing] (AuditDate, UserID, FirstName, Surname, Activity, Description, IPAddress, PasswordListID, PasswordID, Platform, HostID) "
        strSQL += "VALUES (@AuditDate, @UserID, @FirstName, @Surname, @Activity, @Description, @IPAddress, @PasswordListID, @PasswordID, @Platform, @HostID) "
        strSQL += "SELECT @@IDENTITY "
        strSQL += "SET NOCOUNT OFF"

        Dim sqlComm As New SqlCommand(strSQL, sqlConn)

        sqlComm.Parameters.AddWithValue("AuditDate", objAuditDate)
        sqlComm.Parameters.AddWithValue("UserID", UserID)
        sqlComm.Parameters.AddWithValue("FirstName", FirstName)
        sqlComm.Parameters.AddWithValue("Surname", Surname)
        sqlComm.Parameters.AddWithValue("Activity", Left(strActivity, 50))
        sqlComm.Parameters.AddWithValue("Description", Left(strDescription, 1000))
        sqlComm.Parameters.AddWithValue("IPAddress", strIPAddress)

        If intPasswordListID <> 0 Then
            objPasswordListID = intPasswordListID
        Else
            objPasswordListID = DBNull.Value
        End If
        If intPasswordID <> 0 Then
            objPasswordID = intPasswordID
        Else
            objPasswordID = DBNull.Value
        End If

        sqlComm.Parameters.AddWithValue("PasswordListID", objPasswordListID)
        sqlComm.Parameters.AddWithValue("PasswordID", objPasswordID)
        sqlComm.Parameters.AddWithValue("Platform", Platform)
        ' As in AddAuditing, an empty or Nothing HostID is stored as NULL.
        If HostID = "" Then
            sqlComm.Parameters.AddWithValue("HostID", DBNull.Value)
        Else
            sqlComm.Parameters.AddWithValue("HostID", HostID)
        End If

        Try
            sqlConn.Open()
            Dim InsertedAuditingID As Integer = CType(sqlComm.ExecuteScalar(), Long)
        Finally
            sqlConn.Close()

            sqlComm.Dispose()
            sqlConn.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Removes one trailing copy of value from source. It returns source unchanged when source does
    ''' not end with value. For example, ("c:\site\api", "api") gives "c:\site\".
    ''' </summary>
    Public Shared Function TrimStringEnd(ByVal source As String, ByVal value As String) As String
        If Not source.EndsWith(value) Then
            Return source
        End If
        ' When source ends with value, the last occurrence of value is that trailing copy, so
        ' LastIndexOf finds where the suffix starts. Remove then drops everything from there.
        Return source.Remove(source.LastIndexOf(value))
    End Function


    ''' <summary>
    ''' Returns the client address recorded in audit rows.
    ''' </summary>
    Public Shared Function GetIPAddress() As String
        Dim sSourceAddress As String = HttpContext.Current.Request.ServerVariables("HTTP_X_FORWARDED_FOR")
        ' The forwarded-for header is taken only from a proxy on this machine; another caller's own address is used.
        If System.String.IsNullOrEmpty(sSourceAddress) OrElse Not HttpContext.Current.Request.IsLocal Then
            Return HttpContext.Current.Request.UserHostAddress
        Else
            Return sSourceAddress.Split(","c)(0)
        End If
    End Function


    ''' <summary>
    ''' Turns a stored code page setting into a display label. An empty string (or Nothing) and "0"
    ''' are special values. Any other value is looked up in the list below, and an unknown name
    ''' returns "".
    ''' </summary>
    Public Shared Function GetCodePageName(ByVal CodePage As String) As String
        Dim strCodePageName As String = ""
        Dim CodePageList As List(Of CodePage)

        If CodePage = "" Then
            strCodePageName = "Using Passwordstate Default Code Page"
        ElseIf CodePage = "0" Then
            strCodePageName = "Using Web Server Default Code Page"
        Else
            ' The list is rebuilt on every call. Lookup is a linear scan.
            CodePageList = New List(Of CodePage)
            CodePageList.Add(New CodePage("IBM864", "Arabic (864)"))
            CodePageList.Add(New CodePage("ASMO-708", "Arabic (ASMO 708)"))
            CodePageList.Add(New CodePage("DOS-720", "Arabic (DOS)"))
            CodePageList.Add(New CodePage("iso-8859-6", "Arabic (ISO)"))
            CodePageList.Add(New CodePage("x-mac-arabic", "Arabic (Mac)"))
            CodePageList.Add(New CodePage("windows-1256", "Arabic (Windows)"))

            CodePageList.Add(New CodePage("ibm775", "Baltic (DOS)"))
            CodePageList.Add(New CodePage("iso-8859-4", "Baltic (ISO)"))
            CodePageList.Add(New CodePage("windows-1257", "Baltic (Windows)"))

            CodePageList.Add(New CodePage("ibm852", "Central European (DOS)"))
            CodePageList.Add(New CodePage("iso-8859-2", "Central European (ISO)"))
            CodePageList.Add(New CodePage("x-mac-ce", "Central European (Mac)"))
            CodePageList.Add(New CodePage("windows-1250", "Central European (Windows)"))

            CodePageList.Add(New CodePage("EUC-CN", "Chinese Simplified (EUC)"))
            CodePageList.Add(New CodePage("GB18030", "Chinese Simplified (GB18030)"))
            CodePageList.Add(New CodePage("gb2312", "Chinese Simplified (GB2312)"))
            CodePageList.Add(New CodePage("x-cp20936", "Chinese Simplified (GB2312-80)"))
            CodePageList.Add(New CodePage("hz-gb-2312", "Chinese Simplified (HZ)"))
            CodePageList.Add(New CodePage("x-cp50227", "Chinese Simplified (ISO-2022)"))
            CodePageList.Add(New CodePage("x-mac-chinesesimp", "Chinese Simplified (Mac)"))

            CodePageList.Add(New CodePage("big5", "Chinese Traditional (Big5)"))
            CodePageList.Add(New CodePage("x-Chinese-CNS", "Chinese Traditional (CNS)"))
            CodePageList.Add(New CodePage("x-Chinese-Eten", "Chinese Traditional (Eten)"))
            CodePageList.Add(New CodePage("x-mac-chinesetrad", "Chinese Traditional (Mac)"))

            CodePageList.Add(New CodePage("x-mac-croatian", "Croatian (Mac)"))

            CodePageList.Add(New CodePage("cp866", "Cyrillic (DOS)"))
            CodePageList.Add(New CodePage("iso-8859-5", "Cyrillic (ISO)"))
            CodePageList.Add(New CodePage("koi8-r", "Cyrillic (KOI8-R)"))
            CodePageList.Add(New CodePage("koi8-u", "Cyrillic (KOI8-U)"))
            CodePageList.Add(New CodePage("x-mac-cyrillic", "Cyrillic (Mac)"))
            CodePageList.Add(New CodePage("windows-1251", "Cyrillic (Windows)"))

            CodePageList.Add(New CodePage("iso-8859-13", "Estonian (ISO)"))
            CodePageList.Add(New CodePage("x-Europa", "Europa"))
            CodePageList.Add(New CodePage("IBM863", "French Canadian (DOS)"))

            CodePageList.Add(New CodePage("x-IA5-German", "German (IA5)"))

            CodePageList.Add(New CodePage("ibm737", "Greek (DOS)"))
            CodePageList.Add(New CodePage("iso-8859-7", "Greek (ISO)"))
            CodePageList.Add(New CodePage("x-mac-greek", "Greek (Mac)"))
            CodePageList.Add(New CodePage("windows-1253", "Greek (Windows)"))

            CodePageList.Add(New CodePage("ibm869", "Greek, Modern (DOS)"))

            CodePageList.Add(New CodePage("DOS-862", "Hebrew (DOS)"))
            CodePageList.Add(New CodePage("iso-8859-8-I", "Hebrew (ISO-Logical)"))
            CodePageList.Add(New CodePage("iso-8859-8", "Hebrew (ISO-Visual)"))
            CodePageList.Add(New CodePage("x-mac-hebrew", "Hebrew (Mac)"))
            CodePageList.Add(New CodePage("windows-1255", "Hebrew (Windows)"))

            CodePageList.Add(New CodePage("IBM420", "IBM EBCDIC (Arabic)"))
            CodePageList.Add(New CodePage("IBM880", "IBM EBCDIC (Cyrillic Russian)"))
            CodePageList.Add(New CodePage("cp1025", "IBM EBCDIC (Cyrillic Serbian-Bulgarian)"))
            CodePageList.Add(New CodePage("IBM277", "IBM EBCDIC (Denmark-Norway)"))
            CodePageList.Add(New CodePage("IBM01142", "IBM EBCDIC (Denmark-Norway-Euro)"))
            CodePageList.Add(New CodePage("IBM278", "IBM EBCDIC (Finland-Sweden)"))
            CodePageList.Add(New CodePage("IBM01143", "IBM EBCDIC (Finland-Sweden-Euro)"))
            CodePageList.Add(New CodePage("IBM297", "IBM EBCDIC (France)"))
            CodePageList.Add(New CodePage("IBM01147", "IBM EBCDIC (France-Euro)"))
            CodePageList.Add(New CodePage("IBM273", "IBM EBCDIC (Germany)"))
            CodePageList.Add(New CodePage("IBM01141", "IBM EBCDIC (Germany-Euro)"))
            CodePageList.Add(New CodePage("cp875", "IBM EBCDIC (Greek Modern)"))
            CodePageList.Add(New CodePage("IBM423", "IBM EBCDIC (Greek)"))
            CodePageList.Add(New CodePage("IBM424", "IBM EBCDIC (Hebrew)"))
            CodePageList.Add(New CodePage("IBM871", "IBM EBCDIC (Icelandic)"))
            CodePageList.Add(New CodePage("IBM01149", "IBM EBCDIC (Icelandic-Euro)"))
            CodePageList.Add(New CodePage("IBM500", "IBM EBCDIC (International)"))
            CodePageList.Add(New CodePage("IBM01148", "IBM EBCDIC (International-Euro)"))
            CodePageList.Add(New CodePage("IBM280", "IBM EBCDIC (Italy)"))
            CodePageList.Add(New CodePage("IBM01144", "IBM EBCDIC (Italy-Euro)"))
            CodePageList.Add(New CodePage("IBM290", "IBM EBCDIC (Japanese katakana)"))
            CodePageList.Add(New CodePage("x-EBCDIC-KoreanExtended", "IBM EBCDIC (Korean Extended)"))
            CodePageList.Add(New CodePage("IBM870", "IBM EBCDIC (Multilingual Latin-2)"))
            CodePageList.Add(New CodePage("IBM284", "IBM EBCDIC (Spain)"))
            CodePageList.Add(New CodePage("IBM01145", "IBM EBCDIC (Spain-Euro)"))
            CodePageList.Add(New CodePage("IBM-Thai", "IBM EBCDIC (Thai)"))
            CodePageList.Add(New CodePage("IBM1026", "IBM EBCDIC (Turkish Latin-5)"))
            CodePageList.Add(New CodePage("IBM905", "IBM EBCDIC (Turkish)"))
            CodePageList.Add(New CodePage("IBM285", "IBM EBCDIC (UK)"))
            CodePageList.Add(New CodePage("IBM01146", "IBM EBCDIC (UK-Euro)"))
            CodePageList.Add(New CodePage("IBM037", "IBM EBCDIC (US-Canada)"))
            CodePageList.Add(New CodePage("IBM01140", "IBM EBCDIC (US-Canada-Euro)"))

            CodePageList.Add(New CodePage("IBM01047", "IBM Latin-1"))
            CodePageList.Add(New CodePage("IBM00924", "IBM Latin-1"))

            CodePageList.Add(New CodePage("x-cp20003", "IBM5550 Taiwan"))

            CodePageList.Add(New CodePage("ibm861", "Icelandic (DOS)"))
            CodePageList.Add(New CodePage("x-mac-icelandic", "Icelandic (Mac)"))

            CodePageList.Add(New CodePage("x-iscii-as", "ISCII Assamese"))
            CodePageList.Add(New CodePage("x-iscii-be", "ISCII Bengali"))
            CodePageList.Add(New CodePage("x-iscii-de", "ISCII Devanagari"))
            CodePageList.Add(New CodePage("x-iscii-gu", "ISCII Gujarati"))
            CodePageList.Add(New CodePage("x-iscii-ka", "ISCII Kannada"))
            CodePageList.Add(New CodePage("x-iscii-ma", "ISCII Malayalam"))
            CodePageList.Add(New CodePage("x-iscii-or", "ISCII Oriya"))
            CodePageList.Add(New CodePage("x-iscii-pa", "ISCII Punjabi"))
            CodePageList.Add(New CodePage("x-iscii-ta", "ISCII Tamil"))
            CodePageList.Add(New CodePage("x-iscii-te", "ISCII Telugu"))

            CodePageList.Add(New CodePage("x-cp20269", "ISO-6937"))
            CodePageList.Add(New CodePage("euc-jp", "Japanese (EUC)"))
            ' This entry differs from "euc-jp" above only in case. The = test below is a plain
            ' string comparison, so which label is returned depends on the project's Option
            ' Compare setting.
            CodePageList.Add(New CodePage("EUC-JP", "Japanese (JIS 0208-1990 and 0212-1990)"))
            CodePageList.Add(New CodePage("iso-2022-jp", "Japanese (JIS)"))
            ' "iso-2022-jp" appears twice. The scan below keeps the last match, so that name
            ' returns "Japanese (JIS-Allow 1 byte Kana - SO/SI)".
            CodePageList.Add(New CodePage("iso-2022-jp", "Japanese (JIS-Allow 1 byte Kana - SO/SI)"))
            CodePageList.Add(New CodePage("csISO2022JP", "Japanese (JIS-Allow 1 byte Kana)"))
            CodePageList.Add(New CodePage("x-mac-japanese", "Japanese (Mac)"))
            CodePageList.Add(New CodePage("shift_jis", "Japanese (Shift-JIS)"))

            CodePageList.Add(New CodePage("ks_c_5601-1987", "Korean"))
            CodePageList.Add(New CodePage("euc-kr", "Korean (EUC)"))
            CodePageList.Add(New CodePage("iso-2022-kr", "Korean (ISO)"))
            CodePageList.Add(New CodePage("Johab", "Korean (Johab)"))
            CodePageList.Add(New CodePage("x-mac-korean", "Korean (Mac)"))
            CodePageList.Add(New CodePage("x-cp20949", "Korean Wansung"))

            CodePageList.Add(New CodePage("iso-8859-3", "Latin 3 (ISO)"))
            CodePageList.Add(New CodePage("iso-8859-15", "Latin 9 (ISO)"))

            CodePageList.Add(New CodePage("IBM865", "Nordic (DOS)"))

            CodePageList.Add(New CodePage("x-IA5-Norwegian", "Norwegian (IA5)"))

            CodePageList.Add(New CodePage("IBM855", "OEM Cyrillic"))
            CodePageList.Add(New CodePage("IBM00858", "OEM Multilingual Latin I"))
            CodePageList.Add(New CodePage("IBM437", "OEM United States"))

            CodePageList.Add(New CodePage("IBM860", "Portuguese (DOS)"))

            CodePageList.Add(New CodePage("x-mac-romanian", "Romanian (Mac)"))

            CodePageList.Add(New CodePage("x-IA5-Swedish", "Swedish (IA5)"))

            CodePageList.Add(New CodePage("x-cp20261", "T.61"))
            CodePageList.Add(New CodePage("x-cp20001", "TCA Taiwan"))
            CodePageList.Add(New CodePage("x-cp20004", "TeleText Taiwan"))

            CodePageList.Add(New CodePage("x-mac-thai", "Thai (Mac)"))
            CodePageList.Add(New CodePage("windows-874", "Thai (Windows)"))

            CodePageList.Add(New CodePage("ibm857", "Turkish (DOS)"))
            CodePageList.Add(New CodePage("iso-8859-9", "Turkish (ISO)"))
            CodePageList.Add(New CodePage("x-mac-turkish", "Turkish (Mac)"))
            CodePageList.Add(New CodePage("windows-1254", "Turkish (Windows)"))

            CodePageList.Add(New CodePage("x-mac-ukrainian", "Ukrainian (Mac)"))

            CodePageList.Add(New CodePage("utf-16", "Unicode"))
            CodePageList.Add(New CodePage("unicodeFFFE", "Unicode (Big endian)"))
            CodePageList.Add(New CodePage("utf-32BE", "Unicode (UTF-32 Big endian)"))
            CodePageList.Add(New CodePage("utf-32", "Unicode (UTF-32)"))
            CodePageList.Add(New CodePage("utf-7", "Unicode (UTF-7)"))
            CodePageList.Add(New CodePage("utf-8", "Unicode (UTF-8)"))

            CodePageList.Add(New CodePage("us-ascii", "US-ASCII"))

            CodePageList.Add(New CodePage("windows-1258", "Vietnamese (Windows)"))

            CodePageList.Add(New CodePage("x-cp20005", "Wang Taiwan"))

            CodePageList.Add(New CodePage("ibm850", "Western European (DOS)"))
            CodePageList.Add(New CodePage("x-IA5", "Western European (IA5)"))
            CodePageList.Add(New CodePage("iso-8859-1", "Western European (ISO)"))
            CodePageList.Add(New CodePage("macintosh", "Western European (Mac)"))
            CodePageList.Add(New CodePage("Windows-1252", "Western European (Windows)"))

            ' The loop does not exit on a match, so when a name is listed more than once, the
            ' later entry's description wins.
            For Each CP As CodePage In CodePageList
                If CP.Codepage = CodePage Then
                    strCodePageName = CP.Description
                End If
            Next
        End If

        Return strCodePageName
    End Function


    ''' <summary>
    ''' Turns a database value into a byte array for decryption. DBNull becomes an empty array. Any
    ''' other value is cast to Byte(), which throws InvalidCastException if it is not binary data.
    ''' </summary>
    Public Shared Function CheckNullByte(myObject As Object) As Byte()
        Dim EncyptedDataBytes As Byte() = New Byte() {}
        If Not myObject Is DBNull.Value Then
            EncyptedDataBytes = CType(myObject, Byte())
        End If
        Return EncyptedDataBytes
    End Function


End Class
