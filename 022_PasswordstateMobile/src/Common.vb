Imports Microsoft.VisualBasic
Imports System.Configuration
Imports System.Data
Imports System.Data.SqlClient
Imports System.Net
Imports System.Web
Imports System.Web.UI.WebControls
Imports System.Data.OleDb
Imports PasswordstateMobile.Passwordstate

''' <summary>
''' Shared data-access helpers for the mobile site, with no instance state. Members copy settings
''' into the shared SystemSettings and EmailTemplates objects, check whether this machine is a
''' registered web server, write audit and password history rows, queue e-mails and remove one-time
''' access. Each call opens its own connection from the same configured connection string. Many
''' members read the signed-in user's identity from HttpContext.Current.Session, so those must run
''' inside a request that has session state.
''' </summary>
Public Class Common

    ''' <summary>
    ''' Shared across every request in the application domain. When set to True, AddAuditing skips
    ''' its insert, so this process writes no audit rows. Nothing in this class sets it.
    ''' </summary>
    Public Shared PassiveNode As Boolean = False

    ''' <summary>
    ''' Loads the settings row into SystemSettings in three steps whose order matters. FIPSMode is
    ''' read on its own first, and that flag picks which secret-joining routine runs. Only then is
    ''' the full row read, so the AES_Decrypt calls on MB_Password and ProxyPassword below come
    ''' after the join. Call it again to pick up changed settings; values that are not overwritten
    ''' stay as they were.
    ''' </summary>
    Public Shared Sub QuerySystemSettings()

        Dim strSQL As String = ""

        ' A separate query, so FIPSMode is current before the If below picks the join routine; the
        ' full select reads the same column again later.
        QueryFIPSMode()

        ' Need to re-join the Secrets incase the FIPSMode is True, but 2-Way Encryption is disabled
        If SystemSettings.FIPSMode = True Then
            Passwordstate.Crypto.JoinSplitSecrets_FIPS()
        Else
            Passwordstate.Crypto.JoinSplitSecrets()
        End If

        ' The Using block closes the connection even if a column read or cast below throws, which
        ' leaves SystemSettings updated only up to the failing column.
        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            ' There is no WHERE clause, so every row of SystemSettings is read. If the table held
            ' two rows, the loop would copy both in turn and the last one read would be the values
            ' kept. A column added to this list also needs its own assignment in the loop.
            strSQL = "SELECT Version, MobileBuildNo, CultureInfo, FormsBasedAuthentication, BadPasswordStrengthIndicator, ValidateADPasswordsInSync, MobileAccessEnabled, MobileTimeout, MobileBrutForceAttempts, FailedLoginAttemptsAlert, FailedLoginThresholdCount, "
            strSQL += "FailedLoginThresholdTime, ForceSSL, TempPinCodeLength, TempPinCodeExpires, MailServer, MailServerPort, MB_SendViaMB, MB_UserName, MB_Password, MB_DomainName, MB_SMTPAddress, ProxyUserName, SiteURL, MailTLS, MobileAuthenticationOption, "
            strSQL += "AuthAnvilURL, AuthAnvilTokenType, AuthAnvilSiteID, DelayPasswordResetTasks, ProxyServer, ProxyPassword, MobileTitle, MobileLogoFileName, MaintenanceModeUserID, FIPSMode, TOTPMaxClockDrift, HOTPLookAheadWindowSize FROM [SystemSettings]"
            Dim sqlCommand As New SqlCommand(strSQL, sqlConnection)
            Dim sqlDataReader As SqlDataReader = sqlCommand.ExecuteReader()

            ' On an empty table nothing is assigned, so SystemSettings keeps its earlier values,
            ' including the FIPSMode that QueryFIPSMode just read.
            If sqlDataReader.HasRows Then
                While sqlDataReader.Read
                    SystemSettings.Version = sqlDataReader("Version").ToString
                    ' Set from a literal in code, not from the row; MobileBuildNo on the next line
                    ' is the value stored in the database.
                    SystemSettings.MobileAppBuildNo = "7772"
                    SystemSettings.MobileBuildNo = sqlDataReader("MobileBuildNo").ToString
                    SystemSettings.CultureInfo = sqlDataReader("CultureInfo").ToString
                    ' Columns read without .ToString pass the raw field value, DBNull included, to
                    ' the SystemSettings member, so how a NULL behaves depends on that member's
                    ' type. The .ToString columns turn a NULL into an empty string.
                    SystemSettings.FormsBasedAuthentication = sqlDataReader("FormsBasedAuthentication")
                    SystemSettings.BadPasswordStrengthIndicator = sqlDataReader("BadPasswordStrengthIndicator")
                    SystemSettings.ValidateADPasswordsInSync = sqlDataReader("ValidateADPasswordsInSync")
                    SystemSettings.MobileAccessEnabled = sqlDataReader("MobileAccessEnabled")
                    SystemSettings.MobileTimeout = sqlDataReader("MobileTimeout")
                    SystemSettings.MobileBrutForceAttempts = sqlDataReader("MobileBrutForceAttempts")
                    SystemSettings.FailedLoginAttemptsAlert = sqlDataReader("FailedLoginAttemptsAlert")
                    SystemSettings.FailedLoginThresholdCount = sqlDataReader("FailedLoginThresholdCount")
                    SystemSettings.FailedLoginThresholdTime = sqlDataReader("FailedLoginThresholdTime")
                    SystemSettings.ForceSSL = sqlDataReader("ForceSSL")
                    SystemSettings.TempPinCodeLength = sqlDataReader("TempPinCodeLength")
                    SystemSettings.TempPinCodeExpires = sqlDataReader("TempPinCodeExpires")
                    ' This is the value QueueEmail checks: an empty string here means no e-mail is
                    ' ever queued.
                    SystemSettings.MailServer = sqlDataReader("MailServer").ToString
                    SystemSettings.MailServerPort = sqlDataReader("MailServerPort").ToString
                    SystemSettings.MB_SendViaMB = sqlDataReader("MB_SendViaMB")
                    SystemSettings.MB_UserName = sqlDataReader("MB_UserName").ToString
                    ' CheckNullByte turns a NULL column into an empty byte array, so AES_Decrypt
                    ' always receives bytes. Only the decrypted result is kept.
                    SystemSettings.MB_Password = Crypto.AES_Decrypt(CheckNullByte(sqlDataReader("MB_Password"))).ToString
                    SystemSettings.MB_DomainName = sqlDataReader("MB_DomainName").ToString
                    SystemSettings.MB_SMTPAddress = sqlDataReader("MB_SMTPAddress").ToString
                    SystemSettings.SiteURL = sqlDataReader("SiteURL").ToString
                    SystemSettings.MailTLS = sqlDataReader("MailTLS")
                    SystemSettings.AuthAnvilURL = sqlDataReader("AuthAnvilURL").ToString
                    SystemSettings.MobileAuthenticationOption = sqlDataReader("MobileAuthenticationOption")
                    SystemSettings.AuthAnvilTokenType = sqlDataReader("AuthAnvilTokenType")
                    SystemSettings.AuthAnvilSiteID = sqlDataReader("AuthAnvilSiteID")
                    SystemSettings.ProxyUserName = sqlDataReader("ProxyUserName").ToString
                    SystemSettings.DelayPasswordResetTasks = sqlDataReader("DelayPasswordResetTasks")
                    SystemSettings.ProxyServer = sqlDataReader("ProxyServer")
                    ' Same decrypt path as MB_Password: a NULL becomes an empty byte array before
                    ' decryption.
                    SystemSettings.ProxyPassword = Crypto.AES_Decrypt(CheckNullByte(sqlDataReader("ProxyPassword"))).ToString
                    SystemSettings.MobileTitle = sqlDataReader("MobileTitle").ToString
                    SystemSettings.MaintenanceModeUserID = sqlDataReader("MaintenanceModeUserID").ToString
                    ' Assigned again from the full row, so it ends equal to the value
                    ' QueryFIPSMode read unless the row changed in between.
                    SystemSettings.FIPSMode = sqlDataReader("FIPSMode")
                    SystemSettings.TOTPMaxClockDrift = sqlDataReader("TOTPMaxClockDrift")
                    SystemSettings.HOTPLookAheadWindowSize = sqlDataReader("HOTPLookAheadWindowSize")
                    ' A NULL or empty file name gives the default image path. Any other value is
                    ' treated as a file name inside ~/images/, so "corp.png" becomes
                    ' "~/images/corp.png".
                    If sqlDataReader("MobileLogoFileName").ToString = "" Then
                        SystemSettings.MobileLogoFileName = "~/images/mobilelogo.png"
                    Else
                        SystemSettings.MobileLogoFileName = "~/images/" & sqlDataReader("MobileLogoFileName").ToString
                    End If
                End While
            End If

            sqlDataReader.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' Reads only the FIPSMode column, on its own connection. With no rows the flag is left
    ''' unchanged; with several rows the last one read wins.
    ''' </summary>
    Public Shared Sub QueryFIPSMode()

        Dim strSQL As String = ""

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            strSQL = "SELECT FIPSMode FROM [SystemSettings]"
            Dim sqlCommand As New SqlCommand(strSQL, sqlConnection)
            Dim sqlDataReader As SqlDataReader = sqlCommand.ExecuteReader()

            If sqlDataReader.HasRows Then
                While sqlDataReader.Read
                    SystemSettings.FIPSMode = sqlDataReader("FIPSMode")
                End While
            End If

            sqlDataReader.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' Sets AuthorisedWebServer.WebServerRegistered to True when some row of WebServers decrypts to
    ''' this machine's host name paired with the GUID1 value in the site's appSettings, ignoring
    ''' case. Every row is checked with no early exit. Any exception is traced and swallowed, so
    ''' callers only see the flag.
    ''' </summary>
    Public Shared Sub ValidateWebServerHostName()

        Dim strSQL As String = ""
        Dim strSavedGUID As String = ""
        Dim strWebServerName As String = ""
        Dim dbGUID As String = ""
        Dim dbWebServerName As String = ""

        ' Reset first, so a True left by an earlier call never survives a check that finds no
        ' match or fails before reaching a matching row.
        AuthorisedWebServer.WebServerRegistered = False

        Try
            ' This is the name of the machine running the code, not the host name the client
            ' requested, so registration is tied to the server itself.
            strWebServerName = Dns.GetHostName()
            ' Opens the application's root web.config and reads the appSettings key GUID1. If the
            ' key is absent, Item returns Nothing and .Value throws, which the Catch below
            ' records.
            strSavedGUID = TryCast(System.Web.Configuration.WebConfigurationManager.OpenWebConfiguration("~").GetSection("appSettings"), AppSettingsSection).Settings.Item("GUID1").Value.ToString()

            ' The SqlClient connection string is reused for OLE DB by putting the SQLOLEDB
            ' provider name in front of it.
            Dim oleDbConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            oleDbConnection.Open()

            ' There is no filter: every registered server row is fetched and matched in memory,
            ' because the host name and GUID can only be read after decryption.
            strSQL = "SELECT * FROM [WebServers]"
            Dim oleDbCommand As New OleDbCommand(strSQL, oleDbConnection)
            Dim oleDbDataReader As OleDbDataReader = oleDbCommand.ExecuteReader

            If oleDbDataReader.HasRows Then
                While oleDbDataReader.Read

                    ' The GUID column holds encrypted bytes whose plaintext is the host name and
                    ' GUID joined by '¿', so "WEB01¿1a2b" splits into "WEB01" and "1a2b". A
                    ' plaintext with no '¿' gives a one-element array, so splitData(1) throws
                    ' IndexOutOfRangeException and the Catch ends the scan.
                    Dim splitData As String() = Crypto.AES_Decrypt(CheckNullByte(oleDbDataReader("GUID"))).Split("¿"c)

                    dbWebServerName = splitData(0)
                    dbGUID = splitData(1)

                    ' LCase on both sides makes the match ignore case, so host "web01" matches a
                    ' stored "WEB01". A row that does not match never clears the flag, so one
                    ' match anywhere in the table is enough.
                    If LCase(strWebServerName) = LCase(dbWebServerName) And LCase(strSavedGUID) = LCase(dbGUID) Then
                        AuthorisedWebServer.WebServerRegistered = True
                    End If
                End While
            End If

            oleDbDataReader.Dispose()
            oleDbCommand.Dispose()
            oleDbConnection.Dispose()

        Catch ex As Exception
            ' record the error; the web server remains unregistered.
            System.Diagnostics.Trace.TraceError("ValidateWebServerHostName: " & ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Copies the Enabled flag of five categories from the EmailTemplates table into the shared
    ''' EmailTemplates object. Rows with any other Category are ignored, a category with no row
    ''' keeps its earlier value, and a category listed twice takes the last row read.
    ''' RecommendPasswordReset, RemoveOneTimeAccess and SendFailedLoginAttemptAlert read these
    ''' switches, so until this runs they see earlier or default values.
    ''' </summary>
    Public Shared Sub QueryEmailTemplates()

        Dim strSQL As String = ""

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            ' Every template row is read; the category filter is applied in the loop below.
            strSQL = "SELECT * FROM [EmailTemplates]"
            Dim sqlCommand As New SqlCommand(strSQL, sqlConnection)
            Dim sqlDataReader As SqlDataReader = sqlCommand.ExecuteReader()

            If sqlDataReader.HasRows Then
                While sqlDataReader.Read
                    ' Each row is tested against all five names. At most one can match, since the
                    ' names differ.
                    If sqlDataReader("Category") = "Failed Login Attempt" Then EmailTemplates.FailedLoginAttempt = sqlDataReader("Enabled")
                    If sqlDataReader("Category") = "Access to Password Removed" Then EmailTemplates.AccesstoPasswordRemoved = sqlDataReader("Enabled")
                    If sqlDataReader("Category") = "One-Time Access Permissions Removed" Then EmailTemplates.OneTimeAccessPermissionsRemoved = sqlDataReader("Enabled")
                    If sqlDataReader("Category") = "Password Reset Recommended - Password List" Then EmailTemplates.PasswordResetRecommendedPasswordList = sqlDataReader("Enabled")
                    If sqlDataReader("Category") = "Password Reset Recommended - Password" Then EmailTemplates.PasswordResetRecommendedPassword = sqlDataReader("Enabled")
                End While
            End If

            sqlDataReader.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' Maps an encoding name, as stored in settings, to a display description. "" and "0" are
    ''' special cases answered before the list is built. A name in the list returns its description,
    ''' so "koi8-r" gives "Cyrillic (KOI8-R)", and any other name, such as "xyz", returns "".
    ''' </summary>
    Public Shared Function GetCodePageName(CodePage As String) As String

        Dim strCodePageName As String = ""
        Dim AllCodingPages As List(Of CodePage)

        ' An empty code page means the application-wide default is used, and the returned text
        ' says so instead of naming an encoding.
        If CodePage = "" Then
            strCodePageName = "Using Passwordstate Default Code Page"
            Return strCodePageName
        End If

        ' "0" is kept apart from "": it means the web server's own default rather than the
        ' application's.
        If CodePage = "0" Then
            strCodePageName = "Using Web Server Default Code Page"
            Return strCodePageName
        End If

        ' The list is rebuilt on every call. Each entry pairs an encoding name with its
        ' description.
        AllCodingPages = New List(Of CodePage)

        AllCodingPages.Add(New CodePage("IBM864", "Arabic (864)"))
        AllCodingPages.Add(New CodePage("ASMO-708", "Arabic (ASMO 708)"))
        AllCodingPages.Add(New CodePage("DOS-720", "Arabic (DOS)"))
        AllCodingPages.Add(New CodePage("iso-8859-6", "Arabic (ISO)"))
        AllCodingPages.Add(New CodePage("x-mac-arabic", "Arabic (Mac)"))
        AllCodingPages.Add(New CodePage("windows-1256", "Arabic (Windows)"))
        AllCodingPages.Add(New CodePage("ibm775", "Baltic (DOS)"))
        AllCodingPages.Add(New CodePage("iso-8859-4", "Baltic (ISO)"))
        AllCodingPages.Add(New CodePage("windows-1257", "Baltic (Windows)"))
        AllCodingPages.Add(New CodePage("ibm852", "Central European (DOS)"))
        AllCodingPages.Add(New CodePage("iso-8859-2", "Central European (ISO)"))
        AllCodingPages.Add(New CodePage("x-mac-ce", "Central European (Mac)"))
        AllCodingPages.Add(New CodePage("windows-1250", "Central European (Windows)"))
        AllCodingPages.Add(New CodePage("EUC-CN", "Chinese Simplified (EUC)"))
        AllCodingPages.Add(New CodePage("GB18030", "Chinese Simplified (GB18030)"))
        AllCodingPages.Add(New CodePage("gb2312", "Chinese Simplified (GB2312)"))
        AllCodingPages.Add(New CodePage("x-cp20936", "Chinese Simplified (GB2312-80)"))
        AllCodingPages.Add(New CodePage("hz-gb-2312", "Chinese Simplified (HZ)"))
        AllCodingPages.Add(New CodePage("x-cp50227", "Chinese Simplified (ISO-2022)"))
        AllCodingPages.Add(New CodePage("x-mac-chinesesimp", "Chinese Simplified (Mac)"))
        AllCodingPages.Add(New CodePage("big5", "Chinese Traditional (Big5)"))
        AllCodingPages.Add(New CodePage("x-Chinese-CNS", "Chinese Traditional (CNS)"))
        AllCodingPages.Add(New CodePage("x-Chinese-Eten", "Chinese Traditional (Eten)"))
        AllCodingPages.Add(New CodePage("x-mac-chinesetrad", "Chinese Traditional (Mac)"))
        AllCodingPages.Add(New CodePage("x-mac-croatian", "Croatian (Mac)"))
        AllCodingPages.Add(New CodePage("cp866", "Cyrillic (DOS)"))
        AllCodingPages.Add(New CodePage("iso-8859-5", "Cyrillic (ISO)"))
        AllCodingPages.Add(New CodePage("koi8-r", "Cyrillic (KOI8-R)"))
        AllCodingPages.Add(New CodePage("koi8-u", "Cyrillic (KOI8-U)"))
        AllCodingPages.Add(New CodePage("x-mac-cyrillic", "Cyrillic (Mac)"))
        AllCodingPages.Add(New CodePage("windows-1251", "Cyrillic (Windows)"))
        AllCodingPages.Add(New CodePage("iso-8859-13", "Estonian (ISO)"))
        AllCodingPages.Add(New CodePage("x-Europa", "Europa"))
        AllCodingPages.Add(New CodePage("IBM863", "French Canadian (DOS)"))
        AllCodingPages.Add(New CodePage("x-IA5-German", "German (IA5)"))
        AllCodingPages.Add(New CodePage("ibm737", "Greek (DOS)"))
        AllCodingPages.Add(New CodePage("iso-8859-7", "Greek (ISO)"))
        AllCodingPages.Add(New CodePage("x-mac-greek", "Greek (Mac)"))
        AllCodingPages.Add(New CodePage("windows-1253", "Greek (Windows)"))
        AllCodingPages.Add(New CodePage("ibm869", "Greek, Modern (DOS)"))
        AllCodingPages.Add(New CodePage("DOS-862", "Hebrew (DOS)"))
        AllCodingPages.Add(New CodePage("iso-8859-8-I", "Hebrew (ISO-Logical)"))
        AllCodingPages.Add(New CodePage("iso-8859-8", "Hebrew (ISO-Visual)"))
        AllCodingPages.Add(New CodePage("x-mac-hebrew", "Hebrew (Mac)"))
        AllCodingPages.Add(New CodePage("windows-1255", "Hebrew (Windows)"))
        AllCodingPages.Add(New CodePage("IBM420", "IBM EBCDIC (Arabic)"))
        AllCodingPages.Add(New CodePage("IBM880", "IBM EBCDIC (Cyrillic Russian)"))
        AllCodingPages.Add(New CodePage("cp1025", "IBM EBCDIC (Cyrillic Serbian-Bulgarian)"))
        AllCodingPages.Add(New CodePage("IBM277", "IBM EBCDIC (Denmark-Norway)"))
        AllCodingPages.Add(New CodePage("IBM01142", "IBM EBCDIC (Denmark-Norway-Euro)"))
        AllCodingPages.Add(New CodePage("IBM278", "IBM EBCDIC (Finland-Sweden)"))
        AllCodingPages.Add(New CodePage("IBM01143", "IBM EBCDIC (Finland-Sweden-Euro)"))
        AllCodingPages.Add(New CodePage("IBM297", "IBM EBCDIC (France)"))
        AllCodingPages.Add(New CodePage("IBM01147", "IBM EBCDIC (France-Euro)"))
        AllCodingPages.Add(New CodePage("IBM273", "IBM EBCDIC (Germany)"))
        AllCodingPages.Add(New CodePage("IBM01141", "IBM EBCDIC (Germany-Euro)"))
        AllCodingPages.Add(New CodePage("cp875", "IBM EBCDIC (Greek Modern)"))
        AllCodingPages.Add(New CodePage("IBM423", "IBM EBCDIC (Greek)"))
        AllCodingPages.Add(New CodePage("IBM424", "IBM EBCDIC (Hebrew)"))
        AllCodingPages.Add(New CodePage("IBM871", "IBM EBCDIC (Icelandic)"))
        AllCodingPages.Add(New CodePage("IBM01149", "IBM EBCDIC (Icelandic-Euro)"))
        AllCodingPages.Add(New CodePage("IBM500", "IBM EBCDIC (International)"))
        AllCodingPages.Add(New CodePage("IBM01148", "IBM EBCDIC (International-Euro)"))
        AllCodingPages.Add(New CodePage("IBM280", "IBM EBCDIC (Italy)"))
        AllCodingPages.Add(New CodePage("IBM01144", "IBM EBCDIC (Italy-Euro)"))
        AllCodingPages.Add(New CodePage("IBM290", "IBM EBCDIC (Japanese katakana)"))
        AllCodingPages.Add(New CodePage("x-EBCDIC-KoreanExtended", "IBM EBCDIC (Korean Extended)"))
        AllCodingPages.Add(New CodePage("IBM870", "IBM EBCDIC (Multilingual Latin-2)"))
        AllCodingPages.Add(New CodePage("IBM284", "IBM EBCDIC (Spain)"))
        AllCodingPages.Add(New CodePage("IBM01145", "IBM EBCDIC (Spain-Euro)"))
        AllCodingPages.Add(New CodePage("IBM-Thai", "IBM EBCDIC (Thai)"))
        AllCodingPages.Add(New CodePage("IBM1026", "IBM EBCDIC (Turkish Latin-5)"))
        AllCodingPages.Add(New CodePage("IBM905", "IBM EBCDIC (Turkish)"))
        AllCodingPages.Add(New CodePage("IBM285", "IBM EBCDIC (UK)"))
        AllCodingPages.Add(New CodePage("IBM01146", "IBM EBCDIC (UK-Euro)"))
        AllCodingPages.Add(New CodePage("IBM037", "IBM EBCDIC (US-Canada)"))
        AllCodingPages.Add(New CodePage("IBM01140", "IBM EBCDIC (US-Canada-Euro)"))
        AllCodingPages.Add(New CodePage("IBM01047", "IBM Latin-1"))
        AllCodingPages.Add(New CodePage("IBM00924", "IBM Latin-1"))
        AllCodingPages.Add(New CodePage("x-cp20003", "IBM5550 Taiwan"))
        AllCodingPages.Add(New CodePage("ibm861", "Icelandic (DOS)"))
        AllCodingPages.Add(New CodePage("x-mac-icelandic", "Icelandic (Mac)"))
        AllCodingPages.Add(New CodePage("x-iscii-as", "ISCII Assamese"))
        AllCodingPages.Add(New CodePage("x-iscii-be", "ISCII Bengali"))
        AllCodingPages.Add(New CodePage("x-iscii-de", "ISCII Devanagari"))
        AllCodingPages.Add(New CodePage("x-iscii-gu", "ISCII Gujarati"))
        AllCodingPages.Add(New CodePage("x-iscii-ka", "ISCII Kannada"))
        AllCodingPages.Add(New CodePage("x-iscii-ma", "ISCII Malayalam"))
        AllCodingPages.Add(New CodePage("x-iscii-or", "ISCII Oriya"))
        AllCodingPages.Add(New CodePage("x-iscii-pa", "ISCII Punjabi"))
        AllCodingPages.Add(New CodePage("x-iscii-ta", "ISCII Tamil"))
        AllCodingPages.Add(New CodePage("x-iscii-te", "ISCII Telugu"))
        AllCodingPages.Add(New CodePage("x-cp20269", "ISO-6937"))
        AllCodingPages.Add(New CodePage("euc-jp", "Japanese (EUC)"))
        AllCodingPages.Add(New CodePage("EUC-JP", "Japanese (JIS 0208-1990 and 0212-1990)"))
        AllCodingPages.Add(New CodePage("iso-2022-jp", "Japanese (JIS)"))
        AllCodingPages.Add(New CodePage("iso-2022-jp", "Japanese (JIS-Allow 1 byte Kana - SO/SI)"))
        AllCodingPages.Add(New CodePage("csISO2022JP", "Japanese (JIS-Allow 1 byte Kana)"))
        AllCodingPages.Add(New CodePage("x-mac-japanese", "Japanese (Mac)"))
        AllCodingPages.Add(New CodePage("shift_jis", "Japanese (Shift-JIS)"))
        AllCodingPages.Add(New CodePage("ks_c_5601-1987", "Korean"))
        AllCodingPages.Add(New CodePage("euc-kr", "Korean (EUC)"))
        AllCodingPages.Add(New CodePage("iso-2022-kr", "Korean (ISO)"))
        AllCodingPages.Add(New CodePage("Johab", "Korean (Johab)"))
        AllCodingPages.Add(New CodePage("x-mac-korean", "Korean (Mac)"))
        AllCodingPages.Add(New CodePage("x-cp20949", "Korean Wansung"))
        AllCodingPages.Add(New CodePage("iso-8859-3", "Latin 3 (ISO)"))
        AllCodingPages.Add(New CodePage("iso-8859-15", "Latin 9 (ISO)"))
        AllCodingPages.Add(New CodePage("IBM865", "Nordic (DOS)"))
        AllCodingPages.Add(New CodePage("x-IA5-Norwegian", "Norwegian (IA5)"))
        AllCodingPages.Add(New CodePage("IBM855", "OEM Cyrillic"))
        AllCodingPages.Add(New CodePage("IBM00858", "OEM Multilingual Latin I"))
        AllCodingPages.Add(New CodePage("IBM437", "OEM United States"))
        AllCodingPages.Add(New CodePage("IBM860", "Portuguese (DOS)"))
        AllCodingPages.Add(New CodePage("x-mac-romanian", "Romanian (Mac)"))
        AllCodingPages.Add(New CodePage("x-IA5-Swedish", "Swedish (IA5)"))
        AllCodingPages.Add(New CodePage("x-cp20261", "T.61"))
        AllCodingPages.Add(New CodePage("x-cp20001", "TCA Taiwan"))
        AllCodingPages.Add(New CodePage("x-cp20004", "TeleText Taiwan"))
        AllCodingPages.Add(New CodePage("x-mac-thai", "Thai (Mac)"))
        AllCodingPages.Add(New CodePage("windows-874", "Thai (Windows)"))
        AllCodingPages.Add(New CodePage("ibm857", "Turkish (DOS)"))
        AllCodingPages.Add(New CodePage("iso-8859-9", "Turkish (ISO)"))
        AllCodingPages.Add(New CodePage("x-mac-turkish", "Turkish (Mac)"))
        AllCodingPages.Add(New CodePage("windows-1254", "Turkish (Windows)"))
        AllCodingPages.Add(New CodePage("x-mac-ukrainian", "Ukrainian (Mac)"))
        AllCodingPages.Add(New CodePage("utf-16", "Unicode"))
        AllCodingPages.Add(New CodePage("unicodeFFFE", "Unicode (Big endian)"))
        AllCodingPages.Add(New CodePage("utf-32BE", "Unicode (UTF-32 Big endian)"))
        AllCodingPages.Add(New CodePage("utf-32", "Unicode (UTF-32)"))
        AllCodingPages.Add(New CodePage("utf-7", "Unicode (UTF-7)"))
        AllCodingPages.Add(New CodePage("utf-8", "Unicode (UTF-8)"))
        AllCodingPages.Add(New CodePage("us-ascii", "US-ASCII"))
        AllCodingPages.Add(New CodePage("windows-1258", "Vietnamese (Windows)"))
        AllCodingPages.Add(New CodePage("x-cp20005", "Wang Taiwan"))
        AllCodingPages.Add(New CodePage("ibm850", "Western European (DOS)"))
        AllCodingPages.Add(New CodePage("x-IA5", "Western European (IA5)"))
        AllCodingPages.Add(New CodePage("iso-8859-1", "Western European (ISO)"))
        AllCodingPages.Add(New CodePage("macintosh", "Western European (Mac)"))
        AllCodingPages.Add(New CodePage("Windows-1252", "Western European (Windows)"))

        ' The loop does not stop at a match, so when a name appears more than once the later entry
        ' wins. "iso-2022-jp" is listed twice and returns "Japanese (JIS-Allow 1 byte Kana -
        ' SO/SI)".
        For Each objCodePage As CodePage In AllCodingPages
            If objCodePage.Codepage = CodePage Then
                strCodePageName = objCodePage.Description
            End If
        Next

        Return strCodePageName

    End Function

    ''' <summary>
    ''' Writes one Auditing row stamped with the server's local time, the session's UserID,
    ''' FirstName and Surname, and the client address from GetIPAddress. Activity is cut to 50
    ''' characters and Description to 1000, and list or password IDs of zero are stored as NULL.
    ''' Nothing is written while PassiveNode is True.
    ''' </summary>
    Public Shared Sub AddAuditing(strActivity As String, strDescription As String, intPasswordListID As Integer, intPasswordID As Integer, Platform As Integer)
        Dim AuditDate = Now
        Dim PasswordListID As Object = Nothing
        Dim PasswordID As Object = Nothing

        ' Runs before the PassiveNode test, so even a passive node needs a live request here.
        Dim IPAddress As String = GetIPAddress()

        If PassiveNode = False Then

            Dim conn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            ' The batch turns row-count messages off, inserts, and then selects @@IDENTITY. The
            ' first result ExecuteScalar sees is therefore the new row's identity rather than a
            ' count. T-SQL needs no separators between these statements.
            Dim strSQL As String = "SET NOCOUNT ON "
            strSQL += "INSERT INTO [Auditing] (AuditDate, UserID, FirstName, Surname, Activity, Description, IPAddress, PasswordListID, PasswordID, Platform) "
            strSQL += "VALUES (@AuditDate, @UserID, @FirstName, @Surname, @Activity, @Description, @IPAddress, @PasswordListID, @PasswordID, @Platform)"
            strSQL += "SELECT @@IDENTITY "
            strSQL += "SET NOCOUNT OFF"

            Dim NewComm As New SqlCommand(strSQL, conn)
            NewComm.Parameters.AddWithValue("@AuditDate", AuditDate)
            NewComm.Parameters.AddWithValue("@UserID", HttpContext.Current.Session("UserID"))
            NewComm.Parameters.AddWithValue("@FirstName", HttpContext.Current.Session("FirstName"))
            NewComm.Parameters.AddWithValue("@Surname", HttpContext.Current.Session("Surname"))
            ' Left returns the whole string when it is shorter and "" for Nothing. A
            ' 1,200-character description is stored as its first 1,000 characters, and a
            ' 30-character one is stored unchanged.
            NewComm.Parameters.AddWithValue("@Activity", Microsoft.VisualBasic.Left(strActivity, 50))
            NewComm.Parameters.AddWithValue("@Description", Microsoft.VisualBasic.Left(strDescription, 1000))
            NewComm.Parameters.AddWithValue("@IPAddress", IPAddress)

            ' Zero means "no list" here: intPasswordListID = 0 stores NULL, while 17 stores 17.
            ' The password ID below follows the same rule.
            If intPasswordListID <> 0 Then
                PasswordListID = intPasswordListID
            Else
                PasswordListID = DBNull.Value
            End If

            If intPasswordID <> 0 Then
                PasswordID = intPasswordID
            Else
                PasswordID = DBNull.Value
            End If

            NewComm.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            NewComm.Parameters.AddWithValue("@PasswordID", PasswordID)
            NewComm.Parameters.AddWithValue("@Platform", Platform)

            ' Using disposes the connection after the insert, even if ExecuteScalar throws.
            Using conn
                conn.Open()
                Dim AuditingID As Integer = CLng(NewComm.ExecuteScalar())
            End Using
        End If

    End Sub

    ''' <summary>
    ''' Returns the address recorded against a request, as used by AddAuditing and
    ''' SendFailedLoginAttemptAlert. When the forwarded header is present and the request is local,
    ''' the first entry of that comma-separated list is taken, so a header holding two addresses
    ''' yields the first one unchanged. In every other case the connection's own address is
    ''' returned.
    ''' </summary>
    Public Shared Function GetIPAddress() As String

        Dim ipAddress As String = System.Web.HttpContext.Current.Request.ServerVariables("HTTP_X_FORWARDED_FOR")

        ' The forwarded-for header is taken only from a proxy on this machine; another caller's own address is used.
        If String.IsNullOrEmpty(ipAddress) OrElse Not System.Web.HttpContext.Current.Request.IsLocal Then
            Return System.Web.HttpContext.Current.Request.UserHostAddress
        Else
            ' Index 0 always exists because the header is known to be non-empty here. The entry is
            ' not trimmed.
            Return ipAddress.Split(","c)(0)
        End If
    End Function

    ''' <summary>
    ''' Ranks permission letters by their position in {"G", "V", "M", "A"} and returns True only
    ''' when PermissionA ranks strictly higher. ("M", "V") gives 2 &gt; 1, which is True, and ("V",
    ''' "V") gives False. A letter not in the list gets -1, so ("X", "G") is False and ("G", "X") is
    ''' True. Array.IndexOf compares exactly, so "m" counts as unknown.
    ''' </summary>
    Public Shared Function AccessPermissionGreater(PermissionA As String, PermissionB As String) As Boolean
        Dim blnReturnValue As Boolean = False
        Dim intPermissionA As Integer = 0
        Dim intPermissionB As Integer = 0

        Dim strPermissions() As String = {"G", "V", "M", "A"}

        intPermissionA = Array.IndexOf(strPermissions, PermissionA)
        intPermissionB = Array.IndexOf(strPermissions, PermissionB)

        If intPermissionA > intPermissionB Then blnReturnValue = True

        AccessPermissionGreater = blnReturnValue
    End Function

    ''' <summary>
    ''' Handles one failed login. The session's lockout count always rises. When both the "Failed
    ''' Login Attempt" template and the FailedLoginAttemptsAlert setting are on, a second session
    ''' count is checked against the threshold count and time to decide whether to queue an alert.
    ''' The alert goes to every user who holds the Role_UserAccounts admin role, directly or through
    ''' a security group. QueryEmailTemplates and QuerySystemSettings must have run first.
    ''' </summary>
    Public Shared Sub SendFailedLoginAttemptAlert(strUserID As String, LoginType As String)

        ' Every failed login counts toward the brute force lockout, whether or not alerts are sent.
        HttpContext.Current.Session("LoginFailureCount") += 1

        ' Both switches come from shared state loaded elsewhere. If either is off, only the
        ' lockout count changes.
        If EmailTemplates.FailedLoginAttempt = True And SystemSettings.FailedLoginAttemptsAlert = True Then


            Dim strEmailMessage As String = ""
            Dim strIPAddress As String = ""
            Dim strSQL As String = ""
            Dim blnDoSendFailedLoginAttemptAlert As Boolean = False

            Dim viewItemsArgs As New System.Web.UI.DataSourceSelectArguments(Nothing)
            Dim tableView As DataView = Nothing
            Dim objADSource As SqlDataSource
            objADSource = New SqlDataSource()
            objADSource.ConnectionString = ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString

            Dim dt As New DataTable

            ' Since we cannot reliably use "Session.IsNewSession" to determine if this was the first login failure, we created a quasi backup variable to use instead, incase of a page refresh (F5) on the home page
            ' The alert window keeps a count of its own, so resetting it leaves the lockout count as it is.
            strIPAddress = GetIPAddress()
            ' A missing session key reads as Nothing, which late-bound addition treats as 0, so
            ' the first counted failure sets the count to 1.
            HttpContext.Current.Session("FailedLoginAlertCount") += 1

            ' A threshold count of "0" turns the window off: the Else below sends an alert on
            ' every counted failure.
            If SystemSettings.FailedLoginThresholdCount <> "0" Then
                Dim timeNow = DateTime.Now
                Dim firstLoginFailureTime As DateTime

                ' The first failure of a window only records its start time; no alert is sent for
                ' it.
                If HttpContext.Current.Session("FailedLoginAlertCount") = 1 Then
                    HttpContext.Current.Session("FirstLoginFailureTime") = Now
                    blnDoSendFailedLoginAttemptAlert = False
                Else
                    ' Convert.ToDateTime reads back the DateTime stored either by the branch above
                    ' or by the window restart below.
                    firstLoginFailureTime = Convert.ToDateTime(HttpContext.Current.Session("FirstLoginFailureTime"))

                    ' Check to see if the current time is still within the "Failed Login Threshold Time"
                    If timeNow < firstLoginFailureTime.AddMinutes(SystemSettings.FailedLoginThresholdTime) Then
                        ' If it is, we now need to check the count of failed attempts against the setting in "Failed Login Threshold Count"
                        If HttpContext.Current.Session("FailedLoginAlertCount") > SystemSettings.FailedLoginThresholdCount Then
                            ' Worked case with threshold count 3 and time 10 minutes: failures at
                            ' minutes 0, 1, 2 and 3 give counts 1 to 4. The fourth is the first
                            ' count above 3 inside the window, so it alerts. The count then drops
                            ' to 0, so the next failure makes it 1 and opens a fresh window
                            ' through the branch above.
                            blnDoSendFailedLoginAttemptAlert = True
                            ' reset failed login counters if we are sending an alert
                            HttpContext.Current.Session("FailedLoginAlertCount") = 0
                            HttpContext.Current.Session("FirstLoginFailure") = ""
                        Else
                            blnDoSendFailedLoginAttemptAlert = False
                        End If
                    Else
                        ' threshold window has expired, so start a new window from this failure
                        HttpContext.Current.Session("FailedLoginAlertCount") = 1
                        ' Example with threshold time 10: if the first failure is at minute 0 and
                        ' the next at minute 12, the second falls outside the window. Minute 12
                        ' becomes the new start with count 1, and no alert is sent.
                        HttpContext.Current.Session("FirstLoginFailureTime") = timeNow
                        blnDoSendFailedLoginAttemptAlert = False
                    End If
                End If
            Else
                ' FailedLoginAlertCount still rises on this path, but nothing reads it while the
                ' threshold count stays "0".
                blnDoSendFailedLoginAttemptAlert = True
            End If

            If blnDoSendFailedLoginAttemptAlert = True Then
                ' Looks up the failing user's names and stores them in the session's FirstName and
                ' Surname, which QueueEmail then writes as the sender names. An unknown UserID
                ' leaves both empty.
                Dim oleDbConn As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                oleDbConn.Open()
                ' OLE DB binds '?' placeholders by position, so the parameter name given below is
                ' ignored.
                strSQL = "SELECT FirstName, Surname FROM [UserAccounts] WHERE UserID = ?"
                Dim oleDbComm As New OleDbCommand(strSQL, oleDbConn)
                oleDbComm.Parameters.AddWithValue("@UserID", strUserID)
                Dim oleDbDataReader As OleDbDataReader = oleDbComm.ExecuteReader()
                If oleDbDataReader.HasRows Then
                    While oleDbDataReader.Read()
                        HttpContext.Current.Session("FirstName") = oleDbDataReader("FirstName").ToString
                        HttpContext.Current.Session("Surname") = oleDbDataReader("Surname").ToString
                    End While
                Else
                    HttpContext.Current.Session("FirstName") = ""
                    HttpContext.Current.Session("Surname") = ""
                End If
                oleDbDataReader.Dispose()
                oleDbComm.Dispose()
                oleDbConn.Dispose()

                ' Recipients are admins with Role_UserAccounts = 1, either listed directly in
                ' SecurityAdmins or belonging to a security group that is listed. UNION drops
                ' duplicate rows, so someone who qualifies both ways is mailed once.
                strSQL = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.EmailAddress "
                strSQL += "FROM [SecurityAdmins] "
                strSQL += "INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityAdmins.UserID "
                strSQL += "WHERE (SecurityAdmins.Role_UserAccounts = 1) "
                strSQL += "UNION "
                strSQL += "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.EmailAddress "
                strSQL += "FROM [SecurityAdmins] "
                strSQL += "INNER JOIN [SecurityGroups] ON SecurityAdmins.SecurityGroupID = SecurityGroups.SecurityGroupID "
                strSQL += "INNER JOIN [SecurityGroupsMembership] ON SecurityGroups.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
                strSQL += "INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityGroupsMembership.UserID "
                strSQL += "WHERE (SecurityAdmins.Role_UserAccounts = 1)"
                ' A SqlDataSource in its default DataSet mode returns a DataView from Select,
                ' which the loop below walks.
                objADSource.SelectCommand = strSQL

                ' Select the users
                tableView = objADSource.[Select](viewItemsArgs)
                Dim objDataTable = New DataTable()
                objDataTable.Columns.Add("UserID").ToString()
                objDataTable.Columns.Add("FirstName").ToString()
                objDataTable.Columns.Add("EmailAddress").ToString()

                ' Now loop thru the users, sending them an email
                For Each dRowView As DataRowView In tableView
                    ' The body is an HTML fragment built from the UserID, the address from
                    ' GetIPAddress and the login type. It is the same for every recipient but is
                    ' rebuilt on each pass.
                    strEmailMessage = "<strong>UserID:</strong> " & strUserID & "<br />"
                    strEmailMessage += "<strong>IP Address:</strong> " & strIPAddress & "<br />"
                    strEmailMessage += "<strong>Login Type:</strong> " & LoginType & "<br />"

                    ' QueueEmail still decides per recipient: no address, no mail server, a
                    ' blocked category or a disabled account means nothing is queued for that
                    ' admin.
                    QueueEmail("Failed Login Attempt", dRowView("UserID"), dRowView("EmailAddress").ToString(), dRowView("FirstName").ToString(), "", "", "", "", "", strEmailMessage, "", "")
                Next
            End If

        End If

    End Sub

    ''' <summary>
    ''' Looks for one-time access entries on the given password that apply to the session user,
    ''' directly or through a security group. Each entry found is removed through
    ''' RemoveOneTimeAccess, followed by a RecommendPasswordReset for the list. The function returns
    ''' True when at least one entry was found. Two matching entries therefore mean two removals and
    ''' two rounds of reset e-mails.
    ''' </summary>
    Public Shared Function CheckIfOneTimeAccess(PasswordID As String, Title As String, PasswordListID As String, PasswordList As String) As Boolean
        Dim blnOneTimeAccessExists As Boolean = False
        Dim strSQL As String = ""

        Dim viewItemsArgs As New System.Web.UI.DataSourceSelectArguments(Nothing)
        Dim tableView As DataView = Nothing
        Dim objADSource As SqlDataSource
        objADSource = New SqlDataSource()
        objADSource.ConnectionString = ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString

        ' The two halves fill UserID and SecurityGroupID oppositely: the direct half returns '' as
        ' SecurityGroupID, and the group half returns '' as UserID. RemoveOneTimeAccess relies on
        ' this and takes its user path only when UserID is non-empty.
        strSQL = "SELECT PasswordsACL.PasswordACLID, PasswordsACL.Permissions, PasswordsACL.UserID AS UserID, '' AS SecurityGroupID, COALESCE(UserAccounts.FirstName, '') + ' ' +  COALESCE(UserAccounts.Surname, '') AS UserSecurityGroup, 0 AS ADSecurityGroup, Passwords.LinkID, PasswordLists.PasswordGeneratorID "
        strSQL += "FROM [PasswordsACL] "
        strSQL += "INNER JOIN [UserAccounts] ON PasswordsACL.UserID = UserAccounts.UserID "
        strSQL += "INNER JOIN [Passwords] ON Passwords.PasswordID = PasswordsACL.PasswordID "
        strSQL += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
        strSQL += "WHERE (Passwords.PasswordID = @PasswordID) AND (UserAccounts.UserID = @UserID) AND (OneTimeAccess = 1) "
        ' UNION ALL keeps both rows when the user has both a direct entry and a group entry, so
        ' each is removed separately.
        strSQL += "UNION ALL "
        strSQL += "SELECT PasswordsACL.PasswordACLID, PasswordsACL.Permissions, '' AS UserID, PasswordsACL.SecurityGroupID AS SecurityGroupID, SecurityGroups.SecurityGroupName AS UserSecurityGroup, ADSecurityGroup, Passwords.LinkID, PasswordLists.PasswordGeneratorID "
        strSQL += "FROM [PasswordsACL] "
        strSQL += "INNER JOIN [SecurityGroups] ON PasswordsACL.SecurityGroupID = SecurityGroups.SecurityGroupID "
        strSQL += "INNER JOIN [SecurityGroupsMembership] ON SecurityGroupsMembership.SecurityGroupID = SecurityGroups.SecurityGroupID "
        strSQL += "INNER JOIN [Passwords] ON Passwords.PasswordID = PasswordsACL.PasswordID "
        strSQL += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
        strSQL += "WHERE (Passwords.PasswordID = @PasswordID) AND (SecurityGroupsMembership.UserID = @UserID) AND (OneTimeAccess = 1) "
        strSQL += "ORDER BY UserSecurityGroup"

        ' SQL Server allows a named parameter to appear more than once, so @PasswordID and @UserID
        ' each serve both halves of the query.
        objADSource.SelectParameters.Add("PasswordID", PasswordID)
        objADSource.SelectParameters.Add("UserID", HttpContext.Current.Session("UserID"))

        objADSource.SelectCommand = strSQL

        tableView = objADSource.[Select](viewItemsArgs)

        For Each dRowView As DataRowView In tableView
            blnOneTimeAccessExists = True
            ' The group half's '' UserID is what sends RemoveOneTimeAccess down its security group
            ' path.
            RemoveOneTimeAccess(dRowView("PasswordACLID"), PasswordID, Title, PasswordListID, PasswordList, dRowView("UserID"), dRowView("SecurityGroupID"))
            ' A non-empty PasswordID makes RecommendPasswordReset use its per-password template
            ' rather than the list template.
            RecommendPasswordReset(PasswordListID, PasswordID, PasswordList, Title)
        Next

        tableView.Dispose()
        objADSource.Dispose()

        CheckIfOneTimeAccess = blnOneTimeAccessExists
    End Function

    ''' <summary>
    ''' Queues a reset recommendation to every user with 'A' permission on the list, directly or
    ''' through a security group. An empty PasswordID sends the list-level template and any other
    ''' value sends the password-level one. Each is sent only when its EmailTemplates switch, loaded
    ''' by QueryEmailTemplates, reads "True".
    ''' </summary>
    Public Shared Sub RecommendPasswordReset(PasswordListID As String, PasswordID As String, PasswordList As String, Title As String)
        Dim strSQL As String = ""
        Dim oleDbConnection1 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim oleDbCommand1 As New OleDbCommand(strSQL, oleDbConnection1)

        oleDbConnection1.Open()
        ' Get all Users + Security Groups with Administrator access to the Password List
        strSQL = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
        strSQL += "FROM [PasswordListsACL] "
        strSQL += "INNER JOIN [SecurityGroupsMembership] ON SecurityGroupsMembership.SecurityGroupID = PasswordListsACL.SecurityGroupID "
        strSQL += "INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityGroupsMembership.UserID "
        ' Each '?' is bound by position, so the list ID is added twice below, once for each half
        ' of the UNION.
        strSQL += "WHERE (PasswordListsACL.Permissions = 'A') AND (PasswordListsACL.PasswordListID = ?) "
        strSQL += "UNION "
        strSQL += "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
        strSQL += "FROM [PasswordListsACL] "
        strSQL += "INNER JOIN UserAccounts ON UserAccounts.UserID = PasswordListsACL.UserID "
        strSQL += "WHERE (PasswordListsACL.Permissions = 'A') AND (PasswordListsACL.PasswordListID = ?)"
        oleDbCommand1 = New OleDbCommand(strSQL, oleDbConnection1)

        oleDbCommand1.Parameters.AddWithValue("PasswordListID", PasswordListID)
        oleDbCommand1.Parameters.AddWithValue("PasswordListID", PasswordListID)
        Dim objDBReader1 As OleDbDataReader = oleDbCommand1.ExecuteReader()
        If objDBReader1.HasRows Then
            While objDBReader1.Read()
                ' The choice is made per row, though it comes out the same for every row in one
                ' call.
                If PasswordID = "" Then
                    If EmailTemplates.PasswordResetRecommendedPasswordList = "True" Then
                        QueueEmail("Password Reset Recommended - Password List", objDBReader1("UserID"), objDBReader1("EmailAddress").ToString(), objDBReader1("FirstName").ToString(), PasswordList, "", "", "", "", "", PasswordListID, "")
                    End If
                Else
                    If EmailTemplates.PasswordResetRecommendedPassword = "True" Then
                        QueueEmail("Password Reset Recommended - Password", objDBReader1("UserID"), objDBReader1("EmailAddress").ToString(), objDBReader1("FirstName").ToString(), PasswordList, Title, "", "", "", "", PasswordListID, PasswordID)
                    End If
                End If
            End While
        End If
        objDBReader1.Dispose()
        oleDbCommand1.Dispose()
        oleDbConnection1.Dispose()

    End Sub

    ''' <summary>
    ''' Removes one one-time access entry and tells people about it. A non-empty UserID selects the
    ''' user path; otherwise the security group path runs. Each path reads the affected users and,
    ''' if enabled, queues "Access to Password Removed" to each of them and "One-Time Access
    ''' Permissions Removed" to the list's administrators. It writes an audit row per user and then
    ''' deletes the ACL row. CleanupGuestAccess then runs for the list.
    ''' </summary>
    Public Shared Sub RemoveOneTimeAccess(PasswordACLID As String, PasswordID As Integer, Title As String, PasswordListID As Integer, PasswordList As String, UserID As String, SecurityGroupID As String)
        Dim strSQL As String = ""
        Dim strAuditDescription As String = ""
        Dim strGrantedAccessToType As String = ""

        ' An empty UserID is how CheckIfOneTimeAccess marks a row that came from a security group.
        If UserID <> "" Then
            strGrantedAccessToType = "User"
        Else
            strGrantedAccessToType = "Security Group"
        End If

        ' User
        If strGrantedAccessToType = "User" Then

            Dim oleDbConnection1 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Dim oleDbCommand1 As New OleDbCommand(strSQL, oleDbConnection1)
            oleDbConnection1 = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            oleDbConnection1.Open()
            ' One lookup of the removed user. If no account row is found, no mail or audit entry
            ' is written, but the delete below still runs.
            strSQL = "SELECT UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
            strSQL += "FROM [UserAccounts] "
            strSQL += "WHERE (UserAccounts.UserID = ?)"
            oleDbCommand1 = New OleDbCommand(strSQL, oleDbConnection1)
            oleDbCommand1.Parameters.AddWithValue("@UserID", UserID)
            Dim objDBReader1 As OleDbDataReader = oleDbCommand1.ExecuteReader()
            If objDBReader1.HasRows Then
                While objDBReader1.Read()

                    ' send email alerts here
                    If EmailTemplates.AccesstoPasswordRemoved = "True" Then
                        ' Sent to the removed user's own address.
                        QueueEmail("Access to Password Removed", UserID, objDBReader1("EmailAddress").ToString(), objDBReader1("FirstName").ToString(), PasswordList, Title, "", "", "", "", "", "")
                    End If

                    ' Compared with the string "True", like the other EmailTemplates switches in
                    ' this class.
                    If EmailTemplates.OneTimeAccessPermissionsRemoved = "True" Then
                        ' need to change the content of what is sent to subscribers, since the person removing access is the current user who logged thru One-Time Password. The email would say "admin has removed access to admin", which is obviously incorrect.
                        Dim OneTimeGuestAccessString As String = objDBReader1("FirstName").ToString() & " " & objDBReader1("Surname").ToString() & "'s (" & UserID & ") One-Time Access to the password '" & Title & "' in password list '" & PasswordList & "' has been removed."

                        ' The administrator query is the same as in RecommendPasswordReset: users
                        ' with 'A' on the list, directly or through a group, with UNION removing
                        ' duplicates.
                        Dim oleDbConnection2 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                        Dim oleDbCommand2 As New OleDbCommand(strSQL, oleDbConnection2)
                        oleDbConnection2.Open()
                        ' Get all Users + Security Groups with Administrator access to the Password List
                        strSQL = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
                        strSQL += "FROM [PasswordListsACL] "
                        strSQL += "INNER JOIN [SecurityGroupsMembership] ON SecurityGroupsMembership.SecurityGroupID = PasswordListsACL.SecurityGroupID "
                        strSQL += "INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityGroupsMembership.UserID "
                        strSQL += "WHERE (PasswordListsACL.Permissions = 'A') AND (PasswordListsACL.PasswordListID = ?) "
                        strSQL += "UNION "
                        strSQL += "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
                        strSQL += "FROM [PasswordListsACL] "
                        strSQL += "INNER JOIN UserAccounts ON UserAccounts.UserID = PasswordListsACL.UserID "
                        strSQL += "WHERE (PasswordListsACL.Permissions = 'A') AND (PasswordListsACL.PasswordListID = ?)"
                        oleDbCommand2 = New OleDbCommand(strSQL, oleDbConnection2)

                        oleDbCommand2.Parameters.AddWithValue("PasswordListID", PasswordListID)
                        oleDbCommand2.Parameters.AddWithValue("PasswordListID", PasswordListID)
                        Dim objDBReader2 As OleDbDataReader = oleDbCommand2.ExecuteReader()
                        If objDBReader2.HasRows Then
                            While objDBReader2.Read()
                                ' The sentence built above goes in AdditionalBodyText, so
                                ' administrators read who lost access instead of the default
                                ' wording.
                                QueueEmail("One-Time Access Permissions Removed", UserID, objDBReader2("EmailAddress").ToString(), objDBReader2("FirstName").ToString(), PasswordList, Title, "", "", "", OneTimeGuestAccessString, "", "")
                            End While
                        End If
                        objDBReader2.Dispose()
                        oleDbCommand2.Dispose()
                        oleDbConnection2.Dispose()
                    End If

                    ' Add an Audit Entry to the Auditing table
                    strAuditDescription = "One-Time Access has removed " & objDBReader1("FirstName").ToString() & " " & objDBReader1("Surname").ToString() & "'s access to the Password called '" & Title & "' (" & PasswordList & ")."
                    ' Every AddAuditing call in this class passes Platform 1.
                    AddAuditing("Access Removed", strAuditDescription, PasswordListID, PasswordID, 1)

                End While
            End If
            objDBReader1.Dispose()
            oleDbCommand1.Dispose()
            oleDbConnection1.Dispose()

            ' Now delete the entry from the ACL table
            Dim oleDbConnection3 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Dim oleDbCommand3 As New OleDbCommand(strSQL, oleDbConnection3)
            ' All three columns must match, so the delete removes only this ACL row, and only
            ' while it still belongs to this user and password. Parameters are added in the same
            ' order as the placeholders.
            strSQL = "DELETE FROM [PasswordsACL] WHERE (PasswordID = ?) AND (UserID = ?) AND (PasswordACLID = ?)"
            oleDbCommand3 = New OleDbCommand(strSQL, oleDbConnection3)
            oleDbCommand3.Parameters.AddWithValue("PasswordID", PasswordID)
            oleDbCommand3.Parameters.AddWithValue("UserID", UserID)
            oleDbCommand3.Parameters.AddWithValue("PasswordACLID", PasswordACLID)
            ' The connection is opened only after the command is built and is closed straight
            ' after the delete.
            oleDbConnection3.Open()
            oleDbCommand3.ExecuteNonQuery()
            oleDbConnection3.Close()
            oleDbCommand3.Dispose()
            oleDbConnection3.Dispose()
        End If

        ' Security Group
        If strGrantedAccessToType = "Security Group" Then

            Dim oleDbConnection1 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Dim oleDbCommand1 As New OleDbCommand(strSQL, oleDbConnection1)
            oleDbConnection1 = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            oleDbConnection1.Open()
            ' Starting from the PasswordsACL row for this group and password, the outer joins add
            ' one row per group member. A group with no members still yields a row, with the user
            ' columns NULL.
            strSQL = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
            strSQL += "FROM [SecurityGroupsMembership] "
            strSQL += "RIGHT OUTER JOIN [UserAccounts] ON SecurityGroupsMembership.UserID = UserAccounts.UserID "
            strSQL += "RIGHT OUTER JOIN [PasswordsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordsACL.SecurityGroupID "
            ' Placeholder order is SecurityGroupID, then PasswordID, matching the two parameters
            ' added below.
            strSQL += "WHERE (PasswordsACL.SecurityGroupID = ?) AND (PasswordsACL.PasswordID = ?)"
            oleDbCommand1 = New OleDbCommand(strSQL, oleDbConnection1)
            oleDbCommand1.Parameters.AddWithValue("@SecurityGroupID", SecurityGroupID)
            oleDbCommand1.Parameters.AddWithValue("@PasswordID", PasswordID)
            Dim objDBReader1 As OleDbDataReader = oleDbCommand1.ExecuteReader()
            If objDBReader1.HasRows Then
                While objDBReader1.Read()

                    ' send email alerts here
                    If EmailTemplates.AccesstoPasswordRemoved = "True" Then
                        ' Each member is mailed at their own address, with their own UserID.
                        QueueEmail("Access to Password Removed", objDBReader1("UserID"), objDBReader1("EmailAddress").ToString(), objDBReader1("FirstName").ToString(), PasswordList, Title, "", "", "", "", "", "")
                    End If

                    If EmailTemplates.OneTimeAccessPermissionsRemoved = "True" Then
                        ' need to change the content of what is sent to subscribers, since the person removing access is the current user who logged thru One-Time Password. The email would say "admin has removed access to admin", which is obviously incorrect.
                        Dim OneTimeGuestAccessString As String = objDBReader1("FirstName").ToString() & " " & objDBReader1("Surname").ToString() & "'s (" & objDBReader1("UserID").ToString() & ") One-Time Access to the password '" & Title & "' in password list '" & PasswordList & "' has been removed."

                        ' Administrators are mailed once per member. With three members and two
                        ' administrators, up to six "One-Time Access Permissions Removed" e-mails
                        ' are queued, before QueueEmail's own filters apply.
                        Dim oleDbConnection2 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                        Dim oleDbCommand2 As New OleDbCommand(strSQL, oleDbConnection2)
                        oleDbConnection2.Open()
                        ' Get all Users + Security Groups with Administrator access to the Password List
                        strSQL = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
                        strSQL += "FROM [PasswordListsACL] "
                        strSQL += "INNER JOIN [SecurityGroupsMembership] ON SecurityGroupsMembership.SecurityGroupID = PasswordListsACL.SecurityGroupID "
                        strSQL += "INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityGroupsMembership.UserID "
                        strSQL += "WHERE (PasswordListsACL.Permissions = 'A') AND (PasswordListsACL.PasswordListID = ?) "
                        strSQL += "UNION "
                        strSQL += "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
                        strSQL += "FROM [PasswordListsACL] "
                        strSQL += "INNER JOIN UserAccounts ON UserAccounts.UserID = PasswordListsACL.UserID "
                        strSQL += "WHERE (PasswordListsACL.Permissions = 'A') AND (PasswordListsACL.PasswordListID = ?)"
                        oleDbCommand2 = New OleDbCommand(strSQL, oleDbConnection2)

                        oleDbCommand2.Parameters.AddWithValue("PasswordListID", PasswordListID)
                        oleDbCommand2.Parameters.AddWithValue("PasswordListID", PasswordListID)
                        Dim objDBReader2 As OleDbDataReader = oleDbCommand2.ExecuteReader()
                        If objDBReader2.HasRows Then
                            While objDBReader2.Read()
                                QueueEmail("One-Time Access Permissions Removed", objDBReader2("UserID").ToString(), objDBReader2("EmailAddress").ToString(), objDBReader2("FirstName").ToString(), PasswordList, Title, "", "", "", OneTimeGuestAccessString, "", "")
                            End While
                        End If
                        objDBReader2.Dispose()
                        oleDbCommand2.Dispose()
                        oleDbConnection2.Dispose()
                    End If

                    ' Add an Audit Entry to the Auditing table
                    strAuditDescription = "One-Time Access has removed " & objDBReader1("FirstName").ToString() & " " & objDBReader1("Surname").ToString() & "'s access to the Password called '" & Title & "' (" & PasswordList & ")."
                    ' One audit row is written per member, so a three-member group leaves three
                    ' rows.
                    AddAuditing("Access Removed", strAuditDescription, PasswordListID, PasswordID, 1)

                End While
            End If
            objDBReader1.Dispose()
            oleDbCommand1.Dispose()
            oleDbConnection1.Dispose()

            ' Now delete the entry from the ACL table
            Dim oleDbConnection3 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Dim oleDbCommand3 As New OleDbCommand(strSQL, oleDbConnection3)
            ' Matched on PasswordID, SecurityGroupID and PasswordACLID, so only this group's row
            ' for this password is deleted.
            strSQL = "DELETE FROM [PasswordsACL] WHERE (PasswordID = ?) AND (SecurityGroupID = ?) AND (PasswordACLID = ?)"
            oleDbCommand3 = New OleDbCommand(strSQL, oleDbConnection3)
            oleDbCommand3.Parameters.AddWithValue("PasswordID", PasswordID)
            oleDbCommand3.Parameters.AddWithValue("SecurityGroupID", SecurityGroupID)
            oleDbCommand3.Parameters.AddWithValue("PasswordACLID", PasswordACLID)
            oleDbConnection3.Open()
            oleDbCommand3.ExecuteNonQuery()
            oleDbConnection3.Close()
            oleDbCommand3.Dispose()
            oleDbConnection3.Dispose()
        End If

        ' If we delete access, we may have left some guest access in the ACL table.  Lets make sure we clean up any guest access that no longer has access to passwords in the current list
        CleanupGuestAccess(PasswordListID)

    End Sub

    ''' <summary>
    ''' Removes the list's guest ('G') entries that no longer back any password. For each guest
    ''' entry on the list, it checks whether the same security group, or else the same user, still
    ''' has a PasswordsACL entry for some password in that list, and deletes the list-level entry if
    ''' not. Example: a user holding 'G' on list 5, whose only password entry in list 5 was just
    ''' removed, loses the 'G' entry too.
    ''' </summary>
    Public Shared Sub CleanupGuestAccess(PasswordListID As Integer)

        Dim strSQL As String = ""
        Dim oleDbConnection1 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim oleDbCommand1 As New OleDbCommand(strSQL, oleDbConnection1)

        oleDbConnection1 = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        oleDbConnection1.Open()
        strSQL = "SELECT PasswordListACLID, SecurityGroupID, UserID "
        strSQL += "FROM [PasswordListsACL] "
        strSQL += "WHERE (PasswordListsACL.Permissions = 'G') AND (PasswordListsACL.PasswordListID = ?)"
        oleDbCommand1 = New OleDbCommand(strSQL, oleDbConnection1)
        oleDbCommand1.Parameters.AddWithValue("@PasswordListID", PasswordListID)
        Dim dbDataReader1 As OleDbDataReader = oleDbCommand1.ExecuteReader()
        If dbDataReader1.HasRows Then
            While dbDataReader1.Read()
                ' A NULL SecurityGroupID reads as "" through ToString, so such rows take the user
                ' check in the Else branch.
                If dbDataReader1("SecurityGroupID").ToString() <> "" Then
                    Dim oleDbConnection2 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim oleDbCommand2 As New OleDbCommand(strSQL, oleDbConnection2)
                    oleDbConnection2 = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    oleDbConnection2.Open()
                    strSQL = "SELECT PasswordsACL.PasswordACLID "
                    strSQL += "FROM [PasswordsACL] "
                    strSQL += "INNER JOIN [Passwords] ON Passwords.PasswordID = PasswordsACL.PasswordID "
                    strSQL += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                    ' Joining through Passwords and PasswordLists limits the search to passwords
                    ' that belong to this list.
                    strSQL += "WHERE ([PasswordLists].PasswordListID = ?) AND (PasswordsACL.SecurityGroupID = ?)"
                    Dim oleDbCommand3 As New OleDbCommand(strSQL, oleDbConnection2)
                    oleDbCommand3.Parameters.AddWithValue("@PasswordListID", PasswordListID)
                    oleDbCommand3.Parameters.AddWithValue("@SecurityGroupID", dbDataReader1("SecurityGroupID"))
                    Dim dbDataReader3 As OleDbDataReader = oleDbCommand3.ExecuteReader()
                    ' No remaining row means the guest entry no longer backs any password in the
                    ' list, so it is deleted by its own key.
                    If dbDataReader3.HasRows = False Then
                        Dim oleDbConnection3 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                        Dim oleDbCommand4 As New OleDbCommand(strSQL, oleDbConnection3)
                        strSQL = "DELETE FROM [PasswordListsACL] WHERE (PasswordListACLID = ?)"
                        oleDbCommand4 = New OleDbCommand(strSQL, oleDbConnection3)
                        oleDbCommand4.Parameters.AddWithValue("PasswordListACLID", dbDataReader1("PasswordListACLID"))
                        oleDbConnection3.Open()
                        oleDbCommand4.ExecuteNonQuery()
                        oleDbConnection3.Close()
                        oleDbCommand4.Dispose()
                        oleDbConnection3.Dispose()
                    End If
                    dbDataReader3.Dispose()
                    oleDbCommand3.Dispose()
                    oleDbConnection2.Dispose()
                Else
                    Dim oleDbConnection2 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim oleDbCommand2 As New OleDbCommand(strSQL, oleDbConnection2)
                    oleDbConnection2 = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    oleDbConnection2.Open()
                    strSQL = "SELECT PasswordsACL.PasswordACLID "
                    strSQL += "FROM [PasswordsACL] "
                    strSQL += "INNER JOIN [Passwords] ON Passwords.PasswordID = PasswordsACL.PasswordID "
                    strSQL += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                    ' The same check as the group branch, keyed on the user instead of the group.
                    strSQL += "WHERE (PasswordLists.PasswordListID = ?) AND (PasswordsACL.UserID = ?)"
                    Dim oleDbCommand3 As New OleDbCommand(strSQL, oleDbConnection2)
                    oleDbCommand3.Parameters.AddWithValue("@PasswordListID", PasswordListID)
                    oleDbCommand3.Parameters.AddWithValue("@UserID", dbDataReader1("UserID"))
                    Dim dbDataReader3 As OleDbDataReader = oleDbCommand3.ExecuteReader()
                    If dbDataReader3.HasRows = False Then
                        Dim oleDbConnection3 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                        Dim oleDbCommand4 As New OleDbCommand(strSQL, oleDbConnection3)
                        strSQL = "DELETE FROM [PasswordListsACL] WHERE (PasswordListACLID = ?)"
                        oleDbCommand4 = New OleDbCommand(strSQL, oleDbConnection3)
                        oleDbCommand4.Parameters.AddWithValue("PasswordListACLID", dbDataReader1("PasswordListACLID"))
                        oleDbConnection3.Open()
                        oleDbCommand4.ExecuteNonQuery()
                        oleDbConnection3.Close()
                        oleDbCommand4.Dispose()
                        oleDbConnection3.Dispose()
                    End If
                    dbDataReader3.Dispose()
                    oleDbCommand3.Dispose()
                    oleDbConnection2.Dispose()
                End If
            End While
        End If
        dbDataReader1.Dispose()
        oleDbCommand1.Dispose()
        oleDbConnection1.Dispose()

    End Sub

    ''' <summary>
    ''' Returns the domain row whose NetBIOS name matches, with the read account's user name from
    ''' PrivilegedAccounts as PAReadUserID. Because of the inner join, a domain whose PAReadID has
    ''' no PrivilegedAccounts row is not returned. No match gives an empty table with the seven
    ''' columns below.
    ''' </summary>
    Public Shared Function QueryADDomainByNetBIOSName(ADDomainNetBIOS As String) As System.Data.DataTable
        Dim strSQL As String = ""

        Dim viewItemsArgs As New System.Web.UI.DataSourceSelectArguments(Nothing)
        Dim tableView As DataView = Nothing
        Dim objADSource As SqlDataSource
        objADSource = New SqlDataSource()
        objADSource.ConnectionString = ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString

        Dim dt As New DataTable

        strSQL = "SELECT ADDomains.*, PA1.UserName AS PAReadUserID "
        strSQL += "FROM [ADDomains] "
        strSQL += "INNER JOIN [PrivilegedAccounts] PA1 ON PA1.PrivilegedAccountID = ADDomains.PAReadID "
        strSQL += "WHERE (ADDomains.ADDomainNetBIOS = @ADDomainNetBIOS) "
        objADSource.SelectCommand = strSQL

        objADSource.SelectParameters.Add("ADDomainNetBIOS", ADDomainNetBIOS)

        tableView = objADSource.[Select](viewItemsArgs)

        dt = New DataTable()
        ' Columns added by name alone are of type String, so IDs come back as text, "3" rather
        ' than 3. Only DefaultDomain is typed Boolean.
        dt.Columns.Add("ADDomainID")
        dt.Columns.Add("ADDomainNetBIOS")
        dt.Columns.Add("ADDomainLDAP")
        dt.Columns.Add("DefaultDomain").DataType = GetType(Boolean)
        dt.Columns.Add("FQDN")
        dt.Columns.Add("PAReadID")
        dt.Columns.Add("PAReadUserID")

        ' One output row per matching domain, copied in column order.
        For Each dRowView As DataRowView In tableView
            dt.Rows.Add(dRowView("ADDomainID"), dRowView("ADDomainNetBIOS"), dRowView("ADDomainLDAP"), dRowView("DefaultDomain"), dRowView("FQDN"), dRowView("PAReadID"), dRowView("PAReadUserID"))
        Next

        QueryADDomainByNetBIOSName = dt

        tableView.Dispose()
        objADSource.Dispose()
        dt.Dispose()

    End Function

    ''' <summary>
    ''' Returns privileged accounts with their passwords decrypted, chosen by three cases. Both
    ''' arguments empty returns all accounts ordered by Description; an empty ID selects by
    ''' Description; any non-empty ID selects by ID and ignores Description. When
    ''' ExcludeNotRequiredRecord is True, the row with ID 0 is left out.
    ''' </summary>
    Public Shared Function QueryPrivilegedAccount(PrivilegedAccountID As String, Description As String, ExcludeNotRequiredRecord As Boolean) As System.Data.DataTable
        Dim strSQL As String = ""

        Dim dt As New DataTable
        ' PrivilegedAccountID and ADAccount are typed; the other columns are String.
        dt.Columns.Add("PrivilegedAccountID").DataType = GetType(Integer)
        dt.Columns.Add("Description")
        dt.Columns.Add("UserName")
        dt.Columns.Add("Password")
        dt.Columns.Add("PasswordID")
        dt.Columns.Add("ADAccount").DataType = GetType(Boolean)

        ' The Using block closes the connection once every row has been copied into dt.
        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            Dim sqlCommand As New SqlCommand()
            sqlCommand.Connection = sqlConnection

            ' The ID test comes last, so an ID given together with a Description still selects by
            ' ID.
            If Description = "" And PrivilegedAccountID = "" Then
                strSQL = "SELECT PrivilegedAccounts.* "
                strSQL += "FROM [PrivilegedAccounts] "
                strSQL += "ORDER BY PrivilegedAccounts.Description"
            ElseIf PrivilegedAccountID = "" Then
                strSQL = "SELECT * FROM [PrivilegedAccounts] WHERE (Description = @Description)"
                sqlCommand.Parameters.AddWithValue("@Description", Description)
            Else
                strSQL = "SELECT * FROM [PrivilegedAccounts] WHERE PrivilegedAccountID = @PrivilegedAccountID"
                sqlCommand.Parameters.AddWithValue("@PrivilegedAccountID", PrivilegedAccountID)
            End If

            sqlCommand.CommandText = strSQL
            Dim sqlDataReader As SqlDataReader = sqlCommand.ExecuteReader()

            If sqlDataReader.HasRows Then
                While sqlDataReader.Read
                    ' The ID is compared as text, so only a value whose string form is "0" is
                    ' skipped.
                    If ExcludeNotRequiredRecord = True And sqlDataReader("PrivilegedAccountID").ToString = "0" Then
                        ' do not write record to datatable if this is the 'Not Required' record being excluded
                    Else
                        ' A NULL password reaches AES_Decrypt as an empty byte array through
                        ' CheckNullByte.
                        dt.Rows.Add(sqlDataReader("PrivilegedAccountID"), sqlDataReader("Description").ToString, sqlDataReader("UserName").ToString, Passwordstate.Crypto.AES_Decrypt(CheckNullByte(sqlDataReader("Password"))), sqlDataReader("PasswordID"), sqlDataReader("ADAccount"))
                    End If
                End While
            End If
        End Using

        QueryPrivilegedAccount = dt

    End Function

    ''' <summary>
    ''' Returns password generator settings as a table with seventeen columns, one row per match.
    ''' "0" means the session user's own settings in UserAccounts; any other value selects a row of
    ''' PasswordGenerators. An unknown ID yields an empty table.
    ''' </summary>
    Public Shared Function QueryPasswordGeneratorOptions(PasswordGeneratorID As String) As System.Data.DataTable
        Dim strSQL As String = ""

        Dim viewItemsArgs As New System.Web.UI.DataSourceSelectArguments(Nothing)
        Dim tableView As DataView = Nothing
        Dim objADSource As SqlDataSource
        objADSource = New SqlDataSource()
        objADSource.ConnectionString = ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString

        Dim dt As New DataTable

        ' We have to use the Users password generator settings
        If PasswordGeneratorID = "0" Then
            ' Both queries select the same seventeen columns, so the table built below fits either
            ' source.
            strSQL = "SELECT PG_IncludeAlphaSpecial, PG_IncludeWordPhrases, PG_MinLength, PG_MaxLength, PG_LowerCaseChars, PG_UpperCaseChars, PG_NumericChars, PG_HigherAlphaRatio, PG_AmbiguousChars, PG_SpecialChars, PG_BracketChars, PG_SpecialCharsText, PG_BracketCharsText, "
            strSQL += "PG_NumberOfWords, PG_MaximumWordLength, PG_PrefixAppendWords, PG_SeparateWordsWith "
            strSQL += "FROM [UserAccounts] "
            strSQL += "WHERE (UserID = @UserID)"
            objADSource.SelectCommand = strSQL
            objADSource.SelectParameters.Add("UserID", HttpContext.Current.Session("UserID"))
        Else
            strSQL = "SELECT PG_IncludeAlphaSpecial, PG_IncludeWordPhrases, PG_MinLength, PG_MaxLength, PG_LowerCaseChars, PG_UpperCaseChars, PG_NumericChars, PG_HigherAlphaRatio, PG_AmbiguousChars, PG_SpecialChars, PG_BracketChars, PG_SpecialCharsText, PG_BracketCharsText, "
            strSQL += "PG_NumberOfWords, PG_MaximumWordLength, PG_PrefixAppendWords, PG_SeparateWordsWith "
            strSQL += "FROM [PasswordGenerators] "
            strSQL += "WHERE (PasswordGeneratorID = @PasswordGeneratorID)"
            objADSource.SelectCommand = strSQL
            objADSource.SelectParameters.Add("PasswordGeneratorID", PasswordGeneratorID)
        End If

        tableView = objADSource.[Select](viewItemsArgs)

        dt = New DataTable()
        ' Flag columns are typed Boolean; lengths, counts and text settings stay String.
        dt.Columns.Add("PG_IncludeAlphaSpecial").DataType = GetType(Boolean)
        dt.Columns.Add("PG_IncludeWordPhrases").DataType = GetType(Boolean)
        dt.Columns.Add("PG_MinLength")
        dt.Columns.Add("PG_MaxLength")
        dt.Columns.Add("PG_LowerCaseChars").DataType = GetType(Boolean)
        dt.Columns.Add("PG_UpperCaseChars").DataType = GetType(Boolean)
        dt.Columns.Add("PG_NumericChars").DataType = GetType(Boolean)
        dt.Columns.Add("PG_HigherAlphaRatio").DataType = GetType(Boolean)
        dt.Columns.Add("PG_AmbiguousChars").DataType = GetType(Boolean)
        dt.Columns.Add("PG_SpecialChars").DataType = GetType(Boolean)
        dt.Columns.Add("PG_BracketChars").DataType = GetType(Boolean)
        dt.Columns.Add("PG_SpecialCharsText")
        dt.Columns.Add("PG_BracketCharsText")
        dt.Columns.Add("PG_NumberOfWords")
        dt.Columns.Add("PG_MaximumWordLength")
        dt.Columns.Add("PG_PrefixAppendWords")
        dt.Columns.Add("PG_SeparateWordsWith")

        ' Each selected row is copied column by column, in the order the columns were added.
        For Each dRowView As DataRowView In tableView
            dt.Rows.Add(dRowView("PG_IncludeAlphaSpecial"), dRowView("PG_IncludeWordPhrases"), dRowView("PG_MinLength"), dRowView("PG_MaxLength"), dRowView("PG_LowerCaseChars"), dRowView("PG_UpperCaseChars"), dRowView("PG_NumericChars"), dRowView("PG_HigherAlphaRatio"), dRowView("PG_AmbiguousChars"), dRowView("PG_SpecialChars"), dRowView("PG_BracketChars"), dRowView("PG_SpecialCharsText"), dRowView("PG_BracketCharsText"), dRowView("PG_NumberOfWords"), dRowView("PG_MaximumWordLength"), dRowView("PG_PrefixAppendWords"), dRowView("PG_SeparateWordsWith"))
        Next

        tableView.Dispose()
        objADSource.Dispose()
        dt.Dispose()

        ' AcceptChanges marks the added rows Unchanged, so callers see RowState Unchanged rather
        ' than Added.
        dt.AcceptChanges()

        QueryPasswordGeneratorOptions = dt

    End Function

    ''' <summary>
    ''' Saves an edited password. The list's column settings decide, field by field, whether each
    ''' generic field is stored encrypted. The Passwords row is updated only where both PasswordID
    ''' and PasswordListID match. When a row changes, a history row is added, subscribers are told
    ''' if NotifyUsers is True, and an audit entry lists the title plus any non-empty user name and
    ''' description. When no row matches, none of these follow.
    ''' </summary>
    Public Shared Sub UpdatePassword(PasswordID As Integer, Title As String, UserName As String, Description As String, GenericField1 As Object, GenericField2 As Object, GenericField3 As Object, GenericField4 As Object, GenericField5 As Object, GenericField6 As Object, GenericField7 As Object, GenericField8 As Object, GenericField9 As Object, GenericField10 As Object, AccountTypeID As Integer, Notes As String, URL As String, Password As String, ExpiryDate As Object, AllowExport As Boolean, PasswordList As String, PasswordListID As Integer, NotifyUsers As Boolean)

        Dim strSQL As String = ""
        ' Eight empty entries, so that index 7, the encryption flag read below, exists even when
        ' the list has no settings row. With these defaults every generic field is stored as
        ' given.
        Dim GenericField1Settings As String() = {"", "", "", "", "", "", "", ""}
        Dim GenericField2Settings As String() = {"", "", "", "", "", "", "", ""}
        Dim GenericField3Settings As String() = {"", "", "", "", "", "", "", ""}
        Dim GenericField4Settings As String() = {"", "", "", "", "", "", "", ""}
        Dim GenericField5Settings As String() = {"", "", "", "", "", "", "", ""}
        Dim GenericField6Settings As String() = {"", "", "", "", "", "", "", ""}
        Dim GenericField7Settings As String() = {"", "", "", "", "", "", "", ""}
        Dim GenericField8Settings As String() = {"", "", "", "", "", "", "", ""}
        Dim GenericField9Settings As String() = {"", "", "", "", "", "", "", ""}
        Dim GenericField10Settings As String() = {"", "", "", "", "", "", "", ""}

        ' The settings are read on their own SqlClient connection, which is closed before the OLE
        ' DB update opens.
        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()
            strSQL = "SELECT * "
            strSQL += "FROM [PasswordListColumnSettings] "
            strSQL += "WHERE (PasswordListID = @PasswordListID)"
            Dim sqlCommand As New SqlCommand(strSQL, sqlConnection)
            sqlCommand.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            Dim sqlDataReader As SqlDataReader = sqlCommand.ExecuteReader()

            ' If a list has several settings rows, the last one read is used.
            If sqlDataReader.HasRows Then
                While sqlDataReader.Read
                    ' Each setting is a ';'-separated string whose eighth element, index 7, is
                    ' compared with "True" below, so "a;b;c;d;e;f;g;True" marks the field
                    ' encrypted. A string with fewer than eight parts makes the index 7 lookup
                    ' throw.
                    GenericField1Settings = sqlDataReader("GenericField1_Settings").Split(";"c)
                    GenericField2Settings = sqlDataReader("GenericField2_Settings").Split(";"c)
                    GenericField3Settings = sqlDataReader("GenericField3_Settings").Split(";"c)
                    GenericField4Settings = sqlDataReader("GenericField4_Settings").Split(";"c)
                    GenericField5Settings = sqlDataReader("GenericField5_Settings").Split(";"c)
                    GenericField6Settings = sqlDataReader("GenericField6_Settings").Split(";"c)
                    GenericField7Settings = sqlDataReader("GenericField7_Settings").Split(";"c)
                    GenericField8Settings = sqlDataReader("GenericField8_Settings").Split(";"c)
                    GenericField9Settings = sqlDataReader("GenericField9_Settings").Split(";"c)
                    GenericField10Settings = sqlDataReader("GenericField10_Settings").Split(";"c)
                End While
            End If
            sqlDataReader.Dispose()
        End Using

        ' Parameters must be added in placeholder order, Title first and PasswordListID last,
        ' because OLE DB ignores their names.
        Dim conn As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        strSQL = "UPDATE [Passwords] SET Title = ?, UserName = ?, Description = ?, GenericField1 = ?, GenericField2 = ?, GenericField3 = ?, GenericField4 = ?, GenericField5 = ?, "
        strSQL += "GenericField6 = ?, GenericField7 = ?, GenericField8 = ?, GenericField9 = ?, GenericField10 = ?, "
        strSQL += "AccountTypeID = ?, Notes = ?, URL = ?, Password = ?, ExpiryDate = ?, AllowExport = ? WHERE (PasswordID = ?) AND (PasswordListID = ?)"

        Dim NewComm As New OleDbCommand(strSQL, conn)
        NewComm.Parameters.AddWithValue("Title", Title)
        NewComm.Parameters.AddWithValue("UserName", UserName)
        NewComm.Parameters.AddWithValue("Description", Description)

        'GenericField1
        If GenericField1 Is DBNull.Value Or GenericField1 Is Nothing Then
            ' Both Nothing and DBNull become NULL in the column.
            NewComm.Parameters.AddWithValue("GenericField1", DBNull.Value)
        ElseIf GenericField1Settings(7) = "True" Then
            ' The PasswordID and '¿' are put in front of the value before encryption, so
            ' PasswordID 42 with "abc" encrypts "42¿abc". ExtractGenericFieldValue later returns
            ' the value only if that prefix matches.
            Dim passwordBytes As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField1)
            ' The encrypted bytes are stored as hex text in the generic field column.
            NewComm.Parameters.AddWithValue("GenericField1", Passwordstate.Crypto.ToHexString(passwordBytes))
            ' The local copy is replaced with the hex text, so AddPasswordHistory below stores the
            ' same encrypted form as Passwords.
            GenericField1 = Passwordstate.Crypto.ToHexString(passwordBytes)
        Else
            NewComm.Parameters.AddWithValue("GenericField1", GenericField1)
        End If

        ' GenericField2
        If GenericField2 Is DBNull.Value Or GenericField2 Is Nothing Then
            ' Fields 2 to 10 follow the same rule as GenericField1, each checked against its own
            ' settings array.
            NewComm.Parameters.AddWithValue("GenericField2", DBNull.Value)
        ElseIf GenericField2Settings(7) = "True" Then
            Dim passwordBytes As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField2)
            NewComm.Parameters.AddWithValue("GenericField2", Passwordstate.Crypto.ToHexString(passwordBytes))
            GenericField2 = Passwordstate.Crypto.ToHexString(passwordBytes)
        Else
            NewComm.Parameters.AddWithValue("GenericField2", GenericField2)
        End If

        'GenericField3
        If GenericField3 Is DBNull.Value Or GenericField3 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField3", DBNull.Value)
        ElseIf GenericField3Settings(7) = "True" Then
            Dim passwordBytes As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField3)
            NewComm.Parameters.AddWithValue("GenericField3", Passwordstate.Crypto.ToHexString(passwordBytes))
            GenericField3 = Passwordstate.Crypto.ToHexString(passwordBytes)
        Else
            NewComm.Parameters.AddWithValue("GenericField3", GenericField3)
        End If

        'GenericField4
        If GenericField4 Is DBNull.Value Or GenericField4 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField4", DBNull.Value)
        ElseIf GenericField4Settings(7) = "True" Then
            Dim passwordBytes As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField4)
            NewComm.Parameters.AddWithValue("GenericField4", Passwordstate.Crypto.ToHexString(passwordBytes))
            GenericField4 = Passwordstate.Crypto.ToHexString(passwordBytes)
        Else
            NewComm.Parameters.AddWithValue("GenericField4", GenericField4)
        End If

        'GenericField5
        If GenericField5 Is DBNull.Value Or GenericField5 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField5", DBNull.Value)
        ElseIf GenericField5Settings(7) = "True" Then
            Dim passwordBytes As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField5)
            NewComm.Parameters.AddWithValue("GenericField5", Passwordstate.Crypto.ToHexString(passwordBytes))
            GenericField5 = Passwordstate.Crypto.ToHexString(passwordBytes)
        Else
            NewComm.Parameters.AddWithValue("GenericField5", GenericField5)
        End If

        'GenericField6
        If GenericField6 Is DBNull.Value Or GenericField6 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField6", DBNull.Value)
        ElseIf GenericField6Settings(7) = "True" Then
            Dim passwordBytes As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField6)
            NewComm.Parameters.AddWithValue("GenericField6", Passwordstate.Crypto.ToHexString(passwordBytes))
            GenericField6 = Passwordstate.Crypto.ToHexString(passwordBytes)
        Else
            NewComm.Parameters.AddWithValue("GenericField6", GenericField6)
        End If

        'GenericField7
        If GenericField7 Is DBNull.Value Or GenericField7 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField7", DBNull.Value)
        ElseIf GenericField7Settings(7) = "True" Then
            Dim passwordBytes As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField7)
            NewComm.Parameters.AddWithValue("GenericField7", Passwordstate.Crypto.ToHexString(passwordBytes))
            GenericField7 = Passwordstate.Crypto.ToHexString(passwordBytes)
        Else
            NewComm.Parameters.AddWithValue("GenericField7", GenericField7)
        End If

        'GenericField8
        If GenericField8 Is DBNull.Value Or GenericField8 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField8", DBNull.Value)
        ElseIf GenericField8Settings(7) = "True" Then
            Dim passwordBytes As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField8)
            NewComm.Parameters.AddWithValue("GenericField8", Passwordstate.Crypto.ToHexString(passwordBytes))
            GenericField8 = Passwordstate.Crypto.ToHexString(passwordBytes)
        Else
            NewComm.Parameters.AddWithValue("GenericField8", GenericField8)
        End If

        'GenericField9
        If GenericField9 Is DBNull.Value Or GenericField9 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField9", DBNull.Value)
        ElseIf GenericField9Settings(7) = "True" Then
            Dim passwordBytes As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField9)
            NewComm.Parameters.AddWithValue("GenericField9", Passwordstate.Crypto.ToHexString(passwordBytes))
            GenericField9 = Passwordstate.Crypto.ToHexString(passwordBytes)
        Else
            NewComm.Parameters.AddWithValue("GenericField9", GenericField9)
        End If

        'GenericField10
        If GenericField10 Is DBNull.Value Or GenericField10 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField10", DBNull.Value)
        ElseIf GenericField10Settings(7) = "True" Then
            Dim passwordBytes As Byte() = Passwordstate.Crypto.AES_Encrypt(PasswordID & "¿" & GenericField10)
            NewComm.Parameters.AddWithValue("GenericField10", Passwordstate.Crypto.ToHexString(passwordBytes))
            GenericField10 = Passwordstate.Crypto.ToHexString(passwordBytes)
        Else
            NewComm.Parameters.AddWithValue("GenericField10", GenericField10)
        End If

        NewComm.Parameters.AddWithValue("AccountTypeID", AccountTypeID)
        NewComm.Parameters.AddWithValue("Notes", Notes)
        NewComm.Parameters.AddWithValue("URL", URL)
        ' Encrypted as "PasswordID¿Password" like the generic fields, but passed as the raw bytes
        ' from AES_Encrypt rather than as hex.
        NewComm.Parameters.AddWithValue("Password", Crypto.AES_Encrypt(PasswordID & "¿" & Password))

        ' Only DBNull is mapped here; any other value, Nothing included, is passed as given.
        If ExpiryDate Is DBNull.Value Then
            NewComm.Parameters.AddWithValue("ExpiryDate", DBNull.Value)
        Else
            NewComm.Parameters.AddWithValue("ExpiryDate", ExpiryDate)
        End If

        NewComm.Parameters.AddWithValue("AllowExport", AllowExport)
        NewComm.Parameters.AddWithValue("PasswordID", PasswordID)
        NewComm.Parameters.AddWithValue("PasswordListID", PasswordListID)

        conn.Open()
        ' Zero when PasswordID and PasswordListID do not match a row together, which skips
        ' everything below.
        Dim intRowsAffected As Integer = NewComm.ExecuteNonQuery()
        conn.Close()

        NewComm.Dispose()
        conn.Dispose()

        If intRowsAffected > 0 Then
            ' add an entry in the PasswordHistory table
            AddPasswordHistory(Title, UserName, Description, GenericField1, GenericField2, GenericField3, GenericField4, GenericField5, GenericField6, GenericField7, GenericField8, GenericField9, GenericField10, AccountTypeID, Notes, URL, PasswordID & "¿" & Password, ExpiryDate, PasswordList, PasswordID)

            ' Send e-mail alerts if required
            If NotifyUsers = True Then
                ' NotifySubscribers adds its own checks: the template must be enabled and the
                ' session flag for the category must be set.
                NotifySubscribers("Password Updated", PasswordListID, PasswordList, PasswordID, Title, "")
            End If

            Dim strAuditDescription As String = ""
            Dim strTitle As String = Title
            Dim strDescription As String = Description
            Dim strUserName As String = UserName
            Dim strFieldsChanged As String = ""

            ' The audit text names the session user and the fields. Title "Router", UserName
            ' "admin" and an empty Description add "(Title = Router, UserName = admin)." after the
            ' sentence.
            strAuditDescription = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") updated the Password '" & Title & "' (" & PasswordList & "). "
            strFieldsChanged = "(Title = " & strTitle

            ' An empty user name or description is left out of the list of fields.
            If strUserName <> "" Then
                strFieldsChanged += ", UserName = " & strUserName
            End If

            If strDescription <> "" Then
                strFieldsChanged += ", Description = " & strDescription
            End If

            strAuditDescription += strFieldsChanged & ")."

            AddAuditing("Password Updated", strAuditDescription, PasswordListID, PasswordID, 1)
        End If

    End Sub

    ''' <summary>
    ''' Inserts one PasswordHistory row, binding values to positional placeholders in the order of
    ''' the column list. Generic fields are stored as handed in, so UpdatePassword's hex-encrypted
    ''' values stay encrypted, while the password string is encrypted here. The change time is the
    ''' server's local time, and the user columns come from the session.
    ''' </summary>
    Public Shared Sub AddPasswordHistory(Title As String, UserName As String, Description As String, GenericField1 As Object, GenericField2 As Object, GenericField3 As Object, GenericField4 As Object, GenericField5 As Object, GenericField6 As Object, GenericField7 As Object, GenericField8 As Object, GenericField9 As Object, GenericField10 As Object, AccountTypeID As Integer, Notes As String, URL As String, Password As String, ExpiryDate As Object, PasswordList As String, PasswordID As Integer)
        Dim strSQL As String = ""

        Dim conn As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

        strSQL = "INSERT INTO [PasswordHistory] (Title, UserName, Description, GenericField1, GenericField2, GenericField3, GenericField4, GenericField5, GenericField6, GenericField7, GenericField8, GenericField9, GenericField10, AccountTypeID, Notes, URL, Password, ExpiryDate, DateChanged, PasswordList, UserID, FirstName, Surname, PasswordID) "
        strSQL += "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

        Dim NewComm As New OleDbCommand(strSQL, conn)
        NewComm.Parameters.AddWithValue("Title", Title)
        NewComm.Parameters.AddWithValue("UserName", UserName)
        NewComm.Parameters.AddWithValue("Description", Description)

        ' GenericField1
        If GenericField1 Is DBNull.Value Or GenericField1 Is Nothing Then
            ' Nothing and DBNull are both stored as NULL, here and for fields 2 to 10.
            NewComm.Parameters.AddWithValue("GenericField1", DBNull.Value)
        Else
            NewComm.Parameters.AddWithValue("GenericField1", GenericField1)
        End If

        ' GenericField2
        If GenericField2 Is DBNull.Value Or GenericField2 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField2", DBNull.Value)
        Else
            NewComm.Parameters.AddWithValue("GenericField2", GenericField2)
        End If

        ' GenericField3
        If GenericField3 Is DBNull.Value Or GenericField3 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField3", DBNull.Value)
        Else
            NewComm.Parameters.AddWithValue("GenericField3", GenericField3)
        End If

        ' GenericField4
        If GenericField4 Is DBNull.Value Or GenericField4 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField4", DBNull.Value)
        Else
            NewComm.Parameters.AddWithValue("GenericField4", GenericField4)
        End If

        ' GenericField5
        If GenericField5 Is DBNull.Value Or GenericField5 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField5", DBNull.Value)
        Else
            NewComm.Parameters.AddWithValue("GenericField5", GenericField5)
        End If

        ' GenericField6
        If GenericField6 Is DBNull.Value Or GenericField6 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField6", DBNull.Value)
        Else
            NewComm.Parameters.AddWithValue("GenericField6", GenericField6)
        End If

        ' GenericField7
        If GenericField7 Is DBNull.Value Or GenericField7 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField7", DBNull.Value)
        Else
            NewComm.Parameters.AddWithValue("GenericField7", GenericField7)
        End If

        ' GenericField8
        If GenericField8 Is DBNull.Value Or GenericField8 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField8", DBNull.Value)
        Else
            NewComm.Parameters.AddWithValue("GenericField8", GenericField8)
        End If

        ' GenericField9
        If GenericField9 Is DBNull.Value Or GenericField9 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField9", DBNull.Value)
        Else
            NewComm.Parameters.AddWithValue("GenericField9", GenericField9)
        End If

        ' GenericField10
        If GenericField10 Is DBNull.Value Or GenericField10 Is Nothing Then
            NewComm.Parameters.AddWithValue("GenericField10", DBNull.Value)
        Else
            NewComm.Parameters.AddWithValue("GenericField10", GenericField10)
        End If

        NewComm.Parameters.AddWithValue("AccountTypeID", AccountTypeID)
        NewComm.Parameters.AddWithValue("Notes", Notes)
        NewComm.Parameters.AddWithValue("URL", URL)
        ' Encrypts exactly the string it is given. UpdatePassword passes "PasswordID¿Password", so
        ' history holds the same prefixed form as Passwords.
        NewComm.Parameters.AddWithValue("Password", Passwordstate.Crypto.AES_Encrypt(Password))
        If ExpiryDate Is DBNull.Value Then
            NewComm.Parameters.AddWithValue("ExpiryDate", DBNull.Value)
        Else
            NewComm.Parameters.AddWithValue("ExpiryDate", ExpiryDate)
        End If
        ' DateChanged is taken from the server's local clock at insert time.
        NewComm.Parameters.AddWithValue("DateChanged", Now)
        NewComm.Parameters.AddWithValue("PasswordList", PasswordList)
        NewComm.Parameters.AddWithValue("UserID", HttpContext.Current.Session("UserID"))
        NewComm.Parameters.AddWithValue("FirstName", HttpContext.Current.Session("FirstName"))
        NewComm.Parameters.AddWithValue("Surname", HttpContext.Current.Session("Surname"))
        NewComm.Parameters.AddWithValue("PasswordID", PasswordID)

        conn.Open()
        NewComm.ExecuteNonQuery()
        conn.Close()

        NewComm.Dispose()
        conn.Dispose()
    End Sub

    ''' <summary>
    ''' Queues Category e-mails about a password to users who can see it. The template's Enabled
    ''' flag is read first, and False or a missing row stops here. Two recipient queries then run:
    ''' list-level access excluding guest entries, and password-level access, each through direct
    ''' entries or security groups and skipping users without an e-mail address. A mail is queued
    ''' for a row only while the session flag named after Category is True.
    ''' </summary>
    Public Shared Sub NotifySubscribers(Category As String, PasswordListID As Integer, PasswordList As String, PasswordID As Integer, Title As String, AdditionalBodyText As String)
        Dim conn1 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        conn1.Open()

        Dim strSQL As String = ""
        Dim CategoryEnabled As Boolean = False
        ' If a category has several rows, the last one read decides.
        strSQL = "SELECT Enabled From [EmailTemplates] WHERE Category = ?"
        Dim Comm1 As New OleDbCommand(strSQL, conn1)
        Comm1.Parameters.AddWithValue("@Category", Category)
        Dim reader1 As OleDbDataReader = Comm1.ExecuteReader()
        If reader1.HasRows Then
            While reader1.Read
                CategoryEnabled = reader1("Enabled")
            End While
        End If
        reader1.Dispose()
        Comm1.Dispose()
        conn1.Dispose()

        If CategoryEnabled = True Then

            ' Query Users with permissions to the Password List, directly or through a Security Group
            conn1 = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn1.Open()
            strSQL = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
            strSQL += "FROM [SecurityGroupsMembership] "
            strSQL += "RIGHT OUTER JOIN [UserAccounts] ON SecurityGroupsMembership.UserID = UserAccounts.UserID "
            strSQL += "RIGHT OUTER JOIN [PasswordListsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordListsACL.SecurityGroupID "
            ' Permissions <> 'G' leaves guest entries out, and the address tests leave out users
            ' who could not receive mail.
            strSQL += "WHERE (PasswordListsACL.SecurityGroupID Is Not NULL) AND (PasswordListsACL.PasswordListID = ?) AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '') AND (PasswordListsACL.Permissions <> 'G') "
            ' The two recipient queries run separately, so UNION removes duplicates only within
            ' each one; a user reached through both queries can be queued twice.
            strSQL += "UNION "
            strSQL += "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
            strSQL += "FROM [PasswordLists] INNER JOIN [PasswordListsACL] ON PasswordLists.PasswordListID = PasswordListsACL.PasswordListID INNER JOIN "
            strSQL += "[UserAccounts] ON PasswordListsACL.UserID = UserAccounts.UserID "
            strSQL += "WHERE (PasswordLists.PasswordListID = ?) AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '') AND (PasswordListsACL.Permissions <> 'G')"
            ' Both placeholders take the list ID, one for each half of the UNION.
            Dim Comm3 As New OleDbCommand(strSQL, conn1)
            Comm3.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            Comm3.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            Dim rdr3 As OleDbDataReader = Comm3.ExecuteReader()
            If rdr3.HasRows Then
                While rdr3.Read
                    ' The flag belongs to the current session and is looked up by category name,
                    ' so it gates every recipient alike. A missing key compares as False and
                    ' nothing is sent.
                    If HttpContext.Current.Session(Category) = True Then
                        ' For "Password Deleted", the password ID and the extra text are left out.
                        If Category = "Password Deleted" Then
                            QueueEmail(Category, rdr3("UserID"), rdr3("EmailAddress").ToString(), rdr3("FirstName").ToString(), PasswordList, Title, "", "", "", "", PasswordListID, "")
                        Else
                            QueueEmail(Category, rdr3("UserID"), rdr3("EmailAddress").ToString(), rdr3("FirstName").ToString(), PasswordList, Title, "", "", "", AdditionalBodyText, PasswordListID, PasswordID)
                        End If
                    End If
                End While
            End If
            rdr3.Dispose()
            Comm3.Dispose()
            conn1.Dispose()

            ' Query Users with permissions to the Password, directly or through a Security Group
            conn1 = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn1.Open()
            ' Password-level recipients: members of groups on the password's ACL and users listed
            ' on it directly. Guest entries are not filtered out here.
            strSQL = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
            strSQL += "FROM [SecurityGroupsMembership] "
            strSQL += "RIGHT OUTER JOIN [UserAccounts] ON SecurityGroupsMembership.UserID = UserAccounts.UserID "
            strSQL += "RIGHT OUTER JOIN [PasswordsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordsACL.SecurityGroupID "
            strSQL += "WHERE (PasswordsACL.SecurityGroupID Is Not NULL) AND (PasswordsACL.PasswordID = ?) AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '') "
            strSQL += "UNION "
            strSQL += "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
            strSQL += "FROM [UserAccounts] "
            strSQL += "INNER JOIN [PasswordsACL] ON UserAccounts.UserID = PasswordsACL.UserID "
            strSQL += "WHERE (PasswordsACL.UserID Is Not NULL) AND (PasswordsACL.PasswordID = ?) AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '')"
            Dim Comm4 As New OleDbCommand(strSQL, conn1)
            Comm4.Parameters.AddWithValue("PasswordID", PasswordID)
            Comm4.Parameters.AddWithValue("PasswordID", PasswordID)
            Dim rdr4 As OleDbDataReader = Comm4.ExecuteReader()
            If rdr4.HasRows Then
                While rdr4.Read
                    If HttpContext.Current.Session(Category) = True Then
                        If Category = "Password Deleted" Then
                            QueueEmail(Category, rdr4("UserID"), rdr4("EmailAddress").ToString(), rdr4("FirstName").ToString(), PasswordList, Title, "", "", "", "", PasswordListID, "")
                        Else
                            QueueEmail(Category, rdr4("UserID"), rdr4("EmailAddress").ToString(), rdr4("FirstName").ToString(), PasswordList, Title, "", "", "", AdditionalBodyText, PasswordListID, PasswordID)
                        End If
                    End If
                End While
            End If
            rdr4.Dispose()
            Comm4.Dispose()
            conn1.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns True when at least one PasswordListsACL entry with MobileAccess = 1 on the list
    ''' applies to the session user, directly or through a security group, whatever its permission
    ''' letter. The highest permission among those entries is also worked out and written into a
    ''' copy of the rows, but only the row count decides the result.
    ''' </summary>
    Public Shared Function QueryIfUserHasPermissions(PasswordListID As Integer) As Boolean
        Dim strSQL As String = ""
        Dim blnReturnValue As Boolean = False
        ' Starts at "V", so 'G' entries never lower it; rows G and M give "M".
        Dim strPermissions As String = "V"
        Dim blnPermissions As Boolean = False

        Dim viewItemsArgs As New System.Web.UI.DataSourceSelectArguments(Nothing)
        Dim tableView As DataView = Nothing
        Dim objADSource As SqlDataSource
        objADSource = New SqlDataSource()
        objADSource.ConnectionString = ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString

        Dim dt1 As New DataTable
        Dim dr1 As DataRow
        Dim dt2 As New DataTable


        ' Get a combined list of Guest account permissions
        strSQL = "SELECT PasswordListsACL.Permissions, COALESCE(UserAccounts.FirstName, '') + ' ' +  COALESCE(UserAccounts.Surname, '') AS UserSecurityGroup, 0 AS ADSecurityGroup "
        strSQL += "FROM [PasswordListsACL] "
        strSQL += "INNER JOIN [UserAccounts] ON PasswordListsACL.UserID = UserAccounts.UserID "
        strSQL += "WHERE (PasswordListID = @PasswordListID) AND (UserAccounts.UserID = @UserID) AND (PasswordListsACL.MobileAccess = 1) "
        strSQL += "UNION ALL "
        strSQL += "SELECT PasswordListsACL.Permissions, SecurityGroups.SecurityGroupName AS UserSecurityGroup, ADSecurityGroup "
        strSQL += "FROM [PasswordListsACL] "
        strSQL += "INNER JOIN [SecurityGroups] ON PasswordListsACL.SecurityGroupID = SecurityGroups.SecurityGroupID "
        strSQL += "INNER JOIN [SecurityGroupsMembership] ON SecurityGroupsMembership.SecurityGroupID = SecurityGroups.SecurityGroupID "
        strSQL += "WHERE (PasswordListID = @PasswordListID) AND (SecurityGroupsMembership.UserID = @UserID) AND (PasswordListsACL.MobileAccess = 1) "

        objADSource.SelectParameters.Add("PasswordListID", PasswordListID)
        objADSource.SelectParameters.Add("UserID", HttpContext.Current.Session("UserID"))
        objADSource.SelectCommand = strSQL

        tableView = objADSource.[Select](viewItemsArgs)

        dt1 = New DataTable()
        dt1.Columns.Add("Permissions")
        dt1.Columns.Add("UserSecurityGroup")
        dt1.Columns.Add("ADSecurityGroup").DataType = GetType(Boolean)

        For Each dRowView As DataRowView In tableView
            ' Example: a 'G' row leaves "V" in place, and a following 'M' row raises it to "M".
            If AccessPermissionGreater(dRowView("Permissions"), strPermissions) Then
                strPermissions = dRowView("Permissions")
            End If
            dt1.Rows.Add(dRowView("Permissions"), dRowView("UserSecurityGroup"), dRowView("ADSecurityGroup"))
        Next

        dt2 = New DataTable()
        dt2.Columns.Add("Permissions")
        dt2.Columns.Add("UserSecurityGroup")
        dt2.Columns.Add("ADSecurityGroup").DataType = GetType(Boolean)

        ' Copies every row, each carrying the highest permission found, so dt2 has exactly as many
        ' rows as the query returned.
        For Each dr1 In dt1.Rows
            dt2.Rows.Add(strPermissions, dr1("UserSecurityGroup"), dr1("ADSecurityGroup"))
        Next

        tableView.Dispose()
        objADSource.Dispose()
        dt1.Dispose()

        ' If we have records, it means we have permissions to see this List in Passwordstate
        If dt2.Rows.Count > 0 Then blnPermissions = True

        blnReturnValue = blnPermissions

        QueryIfUserHasPermissions = blnReturnValue
    End Function

    ''' <summary>
    ''' True when the group holds a guest ('G') entry with MobileAccess = 1 on the list; the loop
    ''' needs only one row to set it.
    ''' </summary>
    Public Shared Function QuerySecurityGroupGuestMobileAccess(PasswordListID As Integer, SecurityGroupID As Integer) As Boolean
        Dim strSQL As String = ""
        Dim blnReturnValue As Boolean = False

        Dim viewItemsArgs As New System.Web.UI.DataSourceSelectArguments(Nothing)
        Dim tableView As DataView = Nothing
        Dim objADSource As SqlDataSource
        objADSource = New SqlDataSource()
        objADSource.ConnectionString = ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString

        strSQL = "SELECT PasswordListsACL.PasswordListACLID "
        strSQL += "FROM [PasswordListsACL] "
        strSQL += "WHERE (PasswordListID = @PasswordListID) AND (SecurityGroupID = @SecurityGroupID) AND (MobileAccess = 1) AND (Permissions = 'G')"

        objADSource.SelectParameters.Add("PasswordListID", PasswordListID)
        objADSource.SelectParameters.Add("SecurityGroupID", SecurityGroupID)
        objADSource.SelectCommand = strSQL

        tableView = objADSource.[Select](viewItemsArgs)

        For Each dRowView As DataRowView In tableView
            blnReturnValue = True
        Next

        tableView.Dispose()
        objADSource.Dispose()

        QuerySecurityGroupGuestMobileAccess = blnReturnValue
    End Function

    ''' <summary>
    ''' Puts one row in QueuedEmail for later sending. Nothing is queued when the address is empty
    ''' or SystemSettings.MailServer is empty. Nothing is queued when the category is blocked for
    ''' the user, whether through an e-mail notification group they belong to directly or through a
    ''' security group, or through a personal block. Nothing is queued when the account is missing
    ''' or disabled.
    ''' </summary>
    Public Shared Sub QueueEmail(Category As String, UserID As String, ToAddress As String, ToFirstName As String, PasswordList As String, PasswordTitle As String, PermissionType As String, AccessExpiresAt As String, AccessExpiresOnPasswordChange As String, AdditionalBodyText As String, PasswordListID As String, PasswordID As String)
        Dim AccessExpiresAtDate As Object = DBNull.Value

        ' CDate parses with the current culture, so the string must use that culture's date
        ' format. Text it cannot parse throws InvalidCastException before anything else runs.
        If AccessExpiresAt <> "" Then
            AccessExpiresAtDate = CDate(AccessExpiresAt)
        End If

        ' Ensure we have a TO address, and the SMTP Server is configured
        If ToAddress <> "" And SystemSettings.MailServer <> "" Then
            Dim conn3 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn3.Open()
            Dim strSQL As String = ""

            ' Five placeholders, filled below in order: Category, UserID, UserID, Category,
            ' UserID.
            strSQL = "SELECT NotificationID "
            strSQL += "FROM [BlockedEmailNotificationGroups] "
            strSQL += "WHERE (Category = ?) AND (EmailNotificationGroupID IN "
            strSQL += "(SELECT EmailNotificationGroupsACL.EmailNotificationGroupID "
            strSQL += "FROM [EmailNotificationGroupsACL] "
            strSQL += "LEFT OUTER JOIN [SecurityGroupsMembership] ON EmailNotificationGroupsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
            strSQL += "LEFT OUTER JOIN [SecurityGroups] ON SecurityGroups.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
            strSQL += "WHERE (EmailNotificationGroupsACL.UserID = ?) OR (SecurityGroupsMembership.UserID = ?))) "
            strSQL += "UNION "
            strSQL += "SELECT NotificationID "
            strSQL += "FROM BlockedNotifications "
            strSQL += "WHERE (Category = ?) AND (UserID = ?) "
            Dim SQLComm3 As New OleDbCommand(strSQL, conn3)
            SQLComm3.Parameters.AddWithValue("Category", Category)
            SQLComm3.Parameters.AddWithValue("UserID", UserID)
            SQLComm3.Parameters.AddWithValue("UserID", UserID)
            SQLComm3.Parameters.AddWithValue("Category", Category)
            SQLComm3.Parameters.AddWithValue("UserID", UserID)

            Dim dr4 As OleDbDataReader = SQLComm3.ExecuteReader()
            ' Any row at all means the category is blocked for this user, so nothing further
            ' happens.
            If dr4.HasRows = False Then
                Dim conn4 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                conn4.Open()
                strSQL = "SELECT UserID "
                strSQL += "FROM [UserAccounts] "
                ' A UserID with no enabled account row, whether missing or disabled, ends the call
                ' with nothing queued.
                strSQL += "WHERE (UserID = ?) AND (Enabled = 1)"
                Dim SQLComm4 As New OleDbCommand(strSQL, conn4)
                SQLComm4.Parameters.AddWithValue("UserID", UserID)
                Dim dr5 As OleDbDataReader = SQLComm4.ExecuteReader()
                If dr5.HasRows Then
                    Dim conn5 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    ' Fifteen columns and fifteen placeholders; the parameters below follow the
                    ' column order.
                    strSQL = "INSERT INTO [QueuedEmail] (Category, ToEmailAddress, ToFirstName, PasswordList, PasswordTitle, PermissionType, AccessExpiresAt, AccessExpiresOnPasswordChange, AdditionalBodyText, FromFirstName, FromSurname, EmailDate, PasswordListID, PasswordID, ToUserID) "
                    strSQL += "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                    Dim SQLComm1 As New OleDbCommand(strSQL, conn5)
                    SQLComm1.Parameters.AddWithValue("Category", Category)
                    SQLComm1.Parameters.AddWithValue("ToEmailAddress", ToAddress)
                    SQLComm1.Parameters.AddWithValue("ToFirstName", ToFirstName)
                    SQLComm1.Parameters.AddWithValue("PasswordList", PasswordList)
                    SQLComm1.Parameters.AddWithValue("PasswordTitle", PasswordTitle)
                    SQLComm1.Parameters.AddWithValue("PermissionType", PermissionType)
                    SQLComm1.Parameters.AddWithValue("AccessExpiresAt", AccessExpiresAtDate)
                    SQLComm1.Parameters.AddWithValue("AccessExpiresOnPasswordChange", AccessExpiresOnPasswordChange)
                    ' A "Guest Access" permission replaces any AdditionalBodyText with a fixed
                    ' sentence.
                    If PermissionType = "Guest Access" Then
                        SQLComm1.Parameters.AddWithValue("AdditionalBodyText", "(Required as you are being granted access to an individual Password)")
                    Else
                        SQLComm1.Parameters.AddWithValue("AdditionalBodyText", AdditionalBodyText)
                    End If
                    ' Sender names come from the session. SendFailedLoginAttemptAlert sets these
                    ' to the failing user's names before it queues its alerts.
                    SQLComm1.Parameters.AddWithValue("FromFirstName", HttpContext.Current.Session("FirstName"))
                    SQLComm1.Parameters.AddWithValue("FromSurname", HttpContext.Current.Session("Surname"))
                    SQLComm1.Parameters.AddWithValue("EmailDate", Now)
                    SQLComm1.Parameters.AddWithValue("PasswordListID", PasswordListID)
                    SQLComm1.Parameters.AddWithValue("PasswordID", PasswordID)
                    SQLComm1.Parameters.AddWithValue("ToUserID", UserID)
                    conn5.Open()
                    SQLComm1.ExecuteNonQuery()
                    conn5.Close()
                    SQLComm1.Dispose()
                    conn5.Dispose()
                End If
                dr5.Dispose()
                SQLComm4.Dispose()
                conn4.Dispose()
            End If
            dr4.Dispose()
            SQLComm3.Dispose()
            conn3.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns the part of a stored "ID¿value" string after the first '¿'. "42¿secret" gives
    ''' "secret", "42¿a¿b" gives "a", and "" gives "". A non-empty value without '¿' makes
    ''' splitData(1) throw.
    ''' </summary>
    Public Shared Function ExtractPasswordValue(Table As String, ControlFieldName As String, ControlFieldValue As String, PasswordFieldName As String, PasswordFieldValue As String) As String

        Dim strDecryptedPassword As String = ""

        If Len(PasswordFieldValue.ToString) = 0 Then
            strDecryptedPassword = ""
        Else

            Dim splitData As String() = PasswordFieldValue.Split("¿"c)
            Dim PasswordID As String = splitData(0)
            Dim EncryptedPassword As String = splitData(1)

            strDecryptedPassword = EncryptedPassword

        End If

        ExtractPasswordValue = strDecryptedPassword

    End Function

    ''' <summary>
    ''' Reads a generic field value back. An empty or NULL value gives Nothing, and EncryptedField
    ''' "False" returns the value unchanged. Any other EncryptedField text treats the value as hex
    ''' of an encrypted "ID¿value", as UpdatePassword writes it. The value is returned only when the
    ''' embedded ID equals PasswordID: "42¿abc" gives "abc" for "42" and Nothing for "43".
    ''' </summary>
    Public Shared Function ExtractGenericFieldValue(PasswordID As String, GenericFieldValue As Object, GenericFieldName As String, EncryptedField As String) As Object

        Dim strDecryptedGenericFieldValue As Object = Nothing
        Dim returnedPasswordID As String = ""
        Dim returnedGenericFieldValue As String = ""

        ' DBNull's ToString is "", so NULL columns land here too.
        If GenericFieldValue.ToString() = "" Then
            strDecryptedGenericFieldValue = Nothing
        Else
            If EncryptedField = "False" Then
                strDecryptedGenericFieldValue = GenericFieldValue
            Else
                ' The hex text is turned back into bytes, passed through CheckNullByte, decrypted,
                ' and then split at '¿'.
                Dim splitData As String() = Passwordstate.Crypto.AES_Decrypt(CheckNullByte(Passwordstate.Crypto.ToHexBytes(GenericFieldValue))).Split("¿"c)
                returnedPasswordID = splitData(0)
                returnedGenericFieldValue = splitData(1)
                ' The comparison is between strings, so the PasswordID passed in must have the
                ' same text form as the prefix written at encryption time.
                If returnedPasswordID = PasswordID Then
                    strDecryptedGenericFieldValue = returnedGenericFieldValue
                End If
            End If
        End If

        ExtractGenericFieldValue = strDecryptedGenericFieldValue

    End Function

    ''' <summary>
    ''' Lets a nullable binary column go straight to AES_Decrypt. DBNull gives an empty byte array,
    ''' a Byte() comes back as the same array, Nothing gives Nothing, and any other type throws
    ''' InvalidCastException in CType.
    ''' </summary>
    Public Shared Function CheckNullByte(myObject As Object) As Byte()
        Dim bytes() As Byte = New Byte() {}

        If Not myObject Is DBNull.Value Then
            bytes = CType(myObject, Byte())
        End If

        Return bytes
    End Function

End Class
