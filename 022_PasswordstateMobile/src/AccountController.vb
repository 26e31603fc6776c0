Imports PasswordstateMobile.Passwordstate
Imports System.Web.Mvc
Imports System.Web.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Net
Imports System.Net.Security
Imports System.Data.SqlClient
Imports System.IO
Imports PasswordstateMobile.Duo
Imports PasswordstateMobile.TwoFactor
Imports System.Web.Script.Serialization
Imports Ais.Net.Radius
Imports System.Net.Mail
Imports System.ServiceModel
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' MVC controller behind the mobile client's sign-in screens. The GET Login action picks which
''' login view to show from system settings. Each POST action for a login method looks the user up
''' in UserAccounts and copies profile fields into Session. It then checks the credential, either
''' against a stored value or through an outside service, and on success issues a session-only forms
''' authentication cookie. All POST actions answer with a JsonResponse, and most share one lockout
''' rule: once Session("LoginFailureCount") reaches SystemSettings.MobileBrutForceAttempts, the
''' response becomes "Brute Force Lockout."
''' </summary>
Public Class AccountController
    Inherits System.Web.Mvc.Controller

    ''' <summary>
    ''' Challenge and state values passed into the BSIDAPI Authenticate call in LoginSafeNet, and
    ''' reset to empty strings after result codes 0 and 1. Because the field is Shared, there is one
    ''' copy per application domain for every request and session rather than one per user, and
    ''' codes 2 to 6 leave whatever value it holds in place for the next caller.
    ''' </summary>
    Shared m_state As String = String.Empty
    Shared m_challenge As String = String.Empty

#Region "Login/Logout Methods"

    ''' <summary>
    ''' Picks the first view the mobile client sees. QuerySystemSettings runs first so every test
    ''' below reads current settings. The tests run in a fixed order and the first match wins. For
    ''' example, a site with mobile access disabled shows MobileDisabled even when the build numbers
    ''' also differ or the request is plain HTTP.
    ''' </summary>
    Function Login() As ActionResult

        Common.QuerySystemSettings()

        If SystemSettings.MobileAccessEnabled = False Then

            Return View("MobileDisabled")

        ElseIf SystemSettings.MobileBuildNo > SystemSettings.MobileAppBuildNo Then

            ' Reached when MobileBuildNo is greater than MobileAppBuildNo, for example 5 against
            ' 4. The reverse case, 4 against 5, lands on UpgradeRequired2 just below. Only equal
            ' numbers get past both tests to the remaining checks.
            Return View("UpgradeRequired")

        ElseIf SystemSettings.MobileBuildNo < SystemSettings.MobileAppBuildNo Then

            Return View("UpgradeRequired2")

        ElseIf SystemSettings.ForceSSL = True And Request.IsSecureConnection = False Then

            ' HttpsRequired is shown only when ForceSSL is set and this request arrived over plain
            ' HTTP. With ForceSSL off, both schemes pass. Both operands of And are evaluated,
            ' which is harmless here because neither has side effects.
            Return View("HttpsRequired")

        ElseIf AuthorisedWebServer.WebServerRegistered = False Then

            ' Checked after the HTTPS test, so an unregistered web server reached over plain HTTP
            ' with ForceSSL on reports HttpsRequired first.
            Return View("WebServerNotRegistered")

        ElseIf Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then

            ' Session("LoginFailureCount") starts unset. Under late binding, an unset value
            ' compares as zero, so a fresh session passes this test as long as
            ' MobileBrutForceAttempts is above zero. A threshold of zero would show the lockout
            ' view to every new session.
            Return View("BruteForceLockout")

        Else

            ' MobileAuthenticationOption is compared as text, and each value from "0" to "9"
            ' returns its own view. Any other value matches no Case, so the function ends without
            ' reaching an explicit Return.
            Select Case SystemSettings.MobileAuthenticationOption

                Case "0" ' Builtin
                    Return View()

                Case "1" ' ActiveDirectory
                    Return View("ADLogin")

                Case "2" ' Temporary Pin Code
                    Return View("TempPinCode")

                Case "3" ' AuthAnvil
                    Return View("AuthAnvil")

                Case "4"
                    Return View("Google")

                Case "5"
                    ' Duo sign-in takes two steps: SendDuoPush stores a Duo transaction id in
                    ' Session("txid"), and LoginDuoPush polls Duo with it. Resetting it here means
                    ' that, after this view is opened, LoginDuoPush answers "Push Not Sent Yet"
                    ' until a new push is sent.
                    Session("txid") = ""
                    Return View("Duo")

                Case "6"
                    Return View("SafeNet")

                Case "7" ' One-Time Password
                    Return View("Otp")

                Case "8" ' RADIUS
                    Return View("Radius")

                Case "9" ' SecurID
                    Return View("SecurID")

            End Select

        End If

    End Function


    ''' <summary>
    ''' Ends the mobile session. SignOut drops the forms cookie. Session.Clear removes every key for
    ''' the rest of this request, including UserID, the temporary pin code and LoginFailureCount.
    ''' Abandon ends the session, so the next request starts a new one with an unset failure
    ''' counter.
    ''' </summary>
    Function LogOff() As ActionResult

        FormsAuthentication.SignOut()
        Session("UserID") = Nothing
        Session.Clear()
        Session.Abandon()
        FormsAuthentication.SignOut()

        Return View("logoff")

    End Function


    ''' <summary>
    ''' Plain view action; it reads no counter or setting itself, so whatever redirects here decides
    ''' when the lockout view is shown.
    ''' </summary>
    Function BruteForceLockout() As ActionResult

        Return View()

    End Function


    ''' <summary>
    ''' Built-in sign-in with a UserID and mobile access PIN. The PIN typed is compared with the
    ''' account's decrypted MobileAccessPin column. The response starts as a failure with a generic
    ''' message and becomes Success only when a PIN matches, so any path that sets nothing returns
    ''' that default failure.
    ''' </summary>
    <HttpPost()>
    Function Login(ByVal UserID As String, ByVal PinNumber As String) As ActionResult

        Dim objJsonResponse As New JsonResponse
        objJsonResponse.Success = False
        objJsonResponse.Message = "UserID Or Pin Number Is invalid."
        objJsonResponse.ReturnFlag = ""

        ' A non-empty MaintenanceModeUserID blocks mobile sign-in before the lockout check and
        ' before the counter is touched. The answer uses a separate response object, so none of
        ' the defaults set above leak into it.
        If SystemSettings.MaintenanceModeUserID <> "" Then
            Dim objJsonResponse2 As New JsonResponse
            objJsonResponse2.Success = False
            objJsonResponse2.Message = "Maintenance Mode Enabled"
            objJsonResponse2.ReturnFlag = ""
            Return Json(objJsonResponse2)
        End If

        ' Lockout test before any work. A session already at the threshold is refused without
        ' validating input or opening a database connection, and the counter is not raised
        ' further.
        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Dim SQLQuery As String = ""
        Dim IPAddress As String = ""
        Dim UserLoggedIn As Boolean = False

        If UserID = "" Then

            ' A blank field counts as a failed attempt. The counter is checked again straight
            ' away, so the attempt that reaches the threshold already returns the lockout message.
            ' With a threshold of 3, the third blank submission in a session answers "Brute Force
            ' Lockout." rather than "UserID cannot be blank."
            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "UserID cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        ElseIf PinNumber = "" Then

            ' Same counting rule as the blank UserID branch: raise, recheck, and answer with the
            ' lockout message once the threshold is reached.
            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Pin Number cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        Else

            ' The caller's IP address is used only in the audit texts below, not in any lookup or
            ' decision.
            IPAddress = Common.GetIPAddress

            ' If the system is setup to run in Forms Based Authentication Mode - or the User is putting the Domain prefix in for authentication - then just query/authenticate the UserID as per normal
            If (SystemSettings.FormsBasedAuthentication = True Or UserID.IndexOf("\") <> -1) Then

                ' Direct lookup path, taken when forms-based authentication is on or the typed ID
                ' already contains a backslash, as in DOMAIN\name. The text is then matched
                ' exactly against UserAccounts.UserID. Otherwise the Else branch tries each Active
                ' Directory domain prefix in turn.
                Using dbHelperConnectionMain As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    dbHelperConnectionMain.Open()

                    Dim dbHelperCommandMain As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                    ' SQLQuery starts as an empty string and these lines append to it with +=, so
                    ' the statement run through cmd is exactly these three fragments.
                    SQLQuery += "Select UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords, MobileAccessPin, CultureInfo "
                    SQLQuery += "FROM [UserAccounts] "
                    SQLQuery += "WHERE UserID = @UserID "

                    Dim cmd As SqlCommand
                    cmd = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                    ' The typed ID goes in as a parameter value, so backslashes or quotes in it
                    ' are matched literally rather than changing the SQL.
                    cmd.Parameters.AddWithValue("@UserID", UserID)
                    Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                    ' HasRows chooses between the known-account and unknown-account branches. The
                    ' While loop handles every row returned, so the response reflects the last row
                    ' read.
                    If dbHelperDataReader.HasRows Then
                        While dbHelperDataReader.Read()

                            ' Profile fields are copied into Session before the PIN is checked, so
                            ' they are set even when the PIN turns out wrong. MobileHomePage and
                            ' MobileMaxRecords are written here first so that
                            ' QueryUserAccountPolicySettings, called next, can replace them with
                            ' policy values.
                            Session("UserID") = UserID
                            Session("FirstName") = dbHelperDataReader("FirstName").ToString
                            Session("Surname") = dbHelperDataReader("Surname").ToString
                            Session("MobileHomePage") = dbHelperDataReader("MobileHomePage").ToString
                            Session("MobileMaxRecords") = dbHelperDataReader("MobileMaxRecords").ToString

                            ' Query Account Policy Settings for this user
                            QueryUserAccountPolicySettings(UserID)

                            ' MobileAccessPin is stored encrypted. CheckNullByte handles a
                            ' database null, AES_Decrypt turns the bytes into text, and
                            ' ExtractPasswordValue derives the PIN for this table, key column and
                            ' UserID. The result stays in Session("MobileAccessPin") and is
                            ' compared with what was typed.
                            Session("MobileAccessPin") = Common.ExtractPasswordValue("UserAccounts", "UserID", UserID, "MobileAccessPin", Crypto.AES_Decrypt(Common.CheckNullByte(dbHelperDataReader("MobileAccessPin"))))
                            Session("UserCultureInfo") = dbHelperDataReader("CultureInfo").ToString

                            If Session("MobileAccessPin") = PinNumber Then

                                ' False makes the cookie last only for the browser session.
                                ' ReturnFlag sends the client the home page now in Session, which
                                ' may be a policy value rather than the user's own.
                                FormsAuthentication.SetAuthCookie(UserID, False)
                                objJsonResponse.Success = True
                                objJsonResponse.Message = "Login Successful"
                                objJsonResponse.ReturnFlag = Session("MobileHomePage")

                                Common.AddAuditing("Login Attempt Succeeded", "Successful 'Mobile' login for UserID '" + UserID + "' from the IP Address '" + IPAddress + "'.", 0, 0, 1)

                            Else

                                ' A wrong PIN is audited and an alert is sent, but
                                ' LoginFailureCount is not raised on this path. Only the
                                ' blank-input branches above raise it in this method.
                                Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" + UserID + "' from the IP Address '" + IPAddress + "'. The Pin Number entered was incorrect.", 0, 0, 1)
                                objJsonResponse.Message = "Incorrect Login Details. Please try again."
                                Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")

                            End If

                        End While
                    Else

                        ' An unknown account still gets Session entries, with "Unknown" names. The
                        ' response message is the same one used for a wrong PIN, so the client
                        ' cannot tell from the text whether the account exists.
                        Session("UserID") = UserID
                        Session("FirstName") = "Unknown"
                        Session("Surname") = "Unknown"

                        Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" + UserID + "' from the IP Address '" + IPAddress + "'. This UserID is not currently recorded in the database.", 0, 0, 1)
                        objJsonResponse.Message = "Incorrect Login Details. Please try again."

                        Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")
                    End If

                    ' The reader is disposed explicitly. The connection is closed by the end of
                    ' the Using block.
                    dbHelperDataReader.Dispose()
                End Using

            Else

                ' Get Default Domain for reporting reasons
                Using dbHelperConnection As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    dbHelperConnection.Open()

                    Dim dbHelperCommand As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnection)
                    ' Domains are read in descending DefaultDomain order, so rows with the higher
                    ' DefaultDomain value are tried first. The first domain whose prefixed ID
                    ' exists decides which account is used.
                    SQLQuery += "SELECT * "
                    SQLQuery += "FROM [ADDomains] "
                    SQLQuery += "ORDER BY DefaultDomain DESC"

                    Dim cmd As SqlCommand
                    cmd = New SqlCommand(SQLQuery, dbHelperConnection)
                    Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                    While dbHelperDataReader.Read()

                        ' A second connection is opened for each domain because the outer reader
                        ' is still open on dbHelperConnection. A SqlConnection without multiple
                        ' active result sets cannot run another command while a reader is open on
                        ' it.
                        Using dbHelperConnectionMain As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                            dbHelperConnectionMain.Open()

                            Dim dbHelperCommandMain As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                            ' SQLQuery is reassigned with = here rather than appended, because it
                            ' still holds the ADDomains query from above. Using += would run both
                            ' statements glued together.
                            SQLQuery = "SELECT UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords, MobileAccessPin, CultureInfo "
                            SQLQuery += "FROM [UserAccounts] "
                            SQLQuery += "WHERE UserID = @UserID "

                            Dim cmd2 As SqlCommand
                            cmd2 = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                            cmd2.Parameters.AddWithValue("@UserID", dbHelperDataReader("ADDomainNetBIOS").ToString + "\" + UserID)
                            Dim dbHelperDataReaderMain As SqlDataReader = cmd2.ExecuteReader()

                            If dbHelperDataReaderMain.HasRows Then
                                While dbHelperDataReaderMain.Read()

                                    If UserLoggedIn = False Then

                                        UserLoggedIn = True

                                        Session("UserID") = dbHelperDataReader("ADDomainNetBIOS").ToString + "\" + UserID
                                        Session("FirstName") = dbHelperDataReaderMain("FirstName").ToString
                                        Session("Surname") = dbHelperDataReaderMain("Surname").ToString
                                        Session("MobileHomePage") = dbHelperDataReaderMain("MobileHomePage").ToString
                                        Session("MobileMaxRecords") = dbHelperDataReaderMain("MobileMaxRecords").ToString

                                        ' Query Account Policy Settings for this user
                                        QueryUserAccountPolicySettings(Session("UserID"))

                                        ' The prefixed ID, not the typed text, is handed to
                                        ' ExtractPasswordValue, matching the UserID of the row the
                                        ' PIN came from.
                                        Session("MobileAccessPin") = Common.ExtractPasswordValue("UserAccounts", "UserID", dbHelperDataReader("ADDomainNetBIOS").ToString + "\" + UserID, "MobileAccessPin", Crypto.AES_Decrypt(Common.CheckNullByte(dbHelperDataReaderMain("MobileAccessPin"))))
                                        Session("UserCultureInfo") = dbHelperDataReaderMain("CultureInfo").ToString

                                        If Session("MobileAccessPin") = PinNumber Then

                                            FormsAuthentication.SetAuthCookie(dbHelperDataReader("ADDomainNetBIOS").ToString + "\" + UserID, False)
                                            objJsonResponse.Success = True
                                            objJsonResponse.Message = "Login Successful"
                                            objJsonResponse.ReturnFlag = Session("MobileHomePage")

                                            Common.AddAuditing("Login Attempt Succeeded", "Successful 'Mobile' login for UserID '" + dbHelperDataReader("ADDomainNetBIOS").ToString + "\" + UserID + "' from the IP Address '" + IPAddress + "'.", 0, 0, 1)

                                        Else

                                            Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" + dbHelperDataReader("ADDomainNetBIOS").ToString + "\" + UserID + "' from the IP Address '" + IPAddress + "'. The Pin Number entered was incorrect.", 0, 0, 1)
                                            objJsonResponse.Message = "Incorrect Login Details. Please try again."
                                            Common.SendFailedLoginAttemptAlert(dbHelperDataReader("ADDomainNetBIOS").ToString + "\" + UserID, "Mobile Client")

                                        End If

                                    End If

                                End While

                            End If

                            dbHelperDataReaderMain.Dispose()
                        End Using

                    End While

                    ' Reached when no domain prefix matched an account, including when ADDomains
                    ' has no rows at all. Session then records the typed ID without any prefix.
                    If UserLoggedIn = False Then

                        Session("UserID") = UserID
                        Session("FirstName") = "Unknown"
                        Session("Surname") = "Unknown"

                        Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" + UserID + "' from the IP Address '" + IPAddress + "'. This UserID is not currently recorded in the database.", 0, 0, 1)
                        objJsonResponse.Message = "Incorrect Login Details. Please try again."
                        Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")

                    End If

                    ' The outer ADDomains reader is disposed only after all per-domain lookups,
                    ' since the loop reads from it until the end.
                    dbHelperDataReader.Dispose()
                End Using

            End If


            ' Final threshold test after the attempt. Whenever the counter has reached the limit,
            ' this response text replaces whatever the attempt produced.
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        End If

    End Function


    ''' <summary>
    ''' Active Directory sign-in. The account is found the same way as in the PIN login, but no PIN
    ''' column is read. The password is checked through ValidateADAccountViaAPI, and the account row
    ''' only has to exist for that check to be tried.
    ''' </summary>
    <HttpPost()>
    Function LoginAD(ByVal UserID As String, ByVal Password As String) As ActionResult

        Dim objJsonResponse As New JsonResponse
        objJsonResponse.Success = False
        objJsonResponse.Message = "UserID or Password is invalid."
        objJsonResponse.ReturnFlag = ""

        ' Same maintenance and lockout gates, in the same order, as the PIN login.
        If SystemSettings.MaintenanceModeUserID <> "" Then
            Dim objJsonResponse2 As New JsonResponse
            objJsonResponse2.Success = False
            objJsonResponse2.Message = "Maintenance Mode Enabled"
            objJsonResponse2.ReturnFlag = ""
            Return Json(objJsonResponse2)
        End If

        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Dim SQLQuery As String = ""
        Dim IPAddress As String = ""
        Dim UserLoggedIn As Boolean = False

        If UserID = "" Then

            ' Blank-input counting is identical to the PIN login; only the message texts differ.
            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "UserID cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        ElseIf Password = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Password cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        Else

            IPAddress = Common.GetIPAddress

            ' If the User is putting the Domain prefix in for authentication - then just query/authenticate the UserID as per normal
            If UserID.IndexOf("\") <> -1 Then

                ' Unlike the PIN login, forms-based mode plays no part here. Only a backslash in
                ' the typed ID selects the direct lookup; anything else goes through the domain
                ' search below.
                Using dbHelperConnectionMain As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    dbHelperConnectionMain.Open()

                    Dim dbHelperCommandMain As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                    ' The password is never stored or compared locally, so the column list omits
                    ' any credential field.
                    SQLQuery += "SELECT UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords, CultureInfo "
                    SQLQuery += "FROM [UserAccounts] "
                    SQLQuery += "WHERE UserID = @UserID "

                    Dim cmd As SqlCommand
                    cmd = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                    cmd.Parameters.AddWithValue("@UserID", UserID)
                    Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                    If dbHelperDataReader.HasRows Then
                        While dbHelperDataReader.Read()

                            Session("UserID") = UserID
                            Session("FirstName") = dbHelperDataReader("FirstName").ToString
                            Session("Surname") = dbHelperDataReader("Surname").ToString
                            Session("MobileHomePage") = dbHelperDataReader("MobileHomePage").ToString
                            Session("MobileMaxRecords") = dbHelperDataReader("MobileMaxRecords").ToString

                            ' Query Account Policy Settings for this user
                            QueryUserAccountPolicySettings(UserID)

                            ' All Session writes finish before the directory check, so they stay
                            ' set even when the password is rejected.
                            Session("UserCultureInfo") = dbHelperDataReader("CultureInfo").ToString

                            Try
                                ' ValidateADAccountViaAPI returns the endpoint's success value as
                                ' text, or "False" when anything fails. After lowercasing, only
                                ' the text "false" counts as a rejection; any other text, such as
                                ' "True", signs the user in.
                                If ValidateADAccountViaAPI(UserID, Password).ToString.ToLower() = "false" Then

                                    ' Bad Active Directory username/password entered
                                    Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" + UserID + "' from the IP Address '" + IPAddress + "'. The Password entered was incorrect.", 0, 0, 1)
                                    objJsonResponse.Message = "Incorrect Login Details. Please try again."
                                    objJsonResponse.Success = False
                                    Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")

                                Else

                                    ' Successful Active Directory login
                                    FormsAuthentication.SetAuthCookie(UserID, False)
                                    objJsonResponse.Success = True
                                    objJsonResponse.Message = "Login Successful"
                                    objJsonResponse.ReturnFlag = Session("MobileHomePage")
                                    Common.AddAuditing("Login Attempt Succeeded", "Successful 'Mobile' login for UserID '" + UserID + "' from the IP Address '" + IPAddress + "'.", 0, 0, 1)

                                End If

                            Catch ex As Exception
                                ' ValidateADAccountViaAPI catches its own errors, so exceptions
                                ' reaching this handler come from the cookie, audit or alert
                                ' calls. The response keeps Success False and gets a generic error
                                ' message.
                                Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" + UserID + "' from the IP Address '" + IPAddress + "'. An exception has occurred with error '" + ex.Message.ToString + "'.", 0, 0, 1)
                                objJsonResponse.Message = "An Error has occurred."
                                Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")
                            End Try

                        End While
                    Else

                        ' Unknown directory account: recorded with "Unknown" names and the generic
                        ' incorrect-details message, with no directory call made.
                        Session("UserID") = UserID
                        Session("FirstName") = "Unknown"
                        Session("Surname") = "Unknown"

                        Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" + UserID + "' from the IP Address '" + IPAddress + "'. This UserID is not currently recorded in the database.", 0, 0, 1)
                        objJsonResponse.Message = "Incorrect Login Details. Please try again."
                        Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")
                    End If

                    dbHelperDataReader.Dispose()
                End Using

            Else

                ' Get Default Domain for reporting reasons
                Dim ADDomainNetBIOS As String = ""

                ' Same domain-by-domain search as the PIN login, with the directory check in place
                ' of the PIN comparison.
                Using dbHelperConnection As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    dbHelperConnection.Open()

                    Dim dbHelperCommand As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnection)
                    SQLQuery += "SELECT * "
                    SQLQuery += "FROM [ADDomains] "
                    SQLQuery += "ORDER BY DefaultDomain DESC"

                    Dim cmd As SqlCommand
                    cmd = New SqlCommand(SQLQuery, dbHelperConnection)
                    Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                    While dbHelperDataReader.Read()

                        Using dbHelperConnectionMain As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                            dbHelperConnectionMain.Open()

                            Dim dbHelperCommandMain As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                            SQLQuery = "SELECT UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords, CultureInfo "
                            SQLQuery += "FROM [UserAccounts] "
                            SQLQuery += "WHERE UserID = @UserID "

                            Dim cmd2 As SqlCommand
                            cmd2 = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                            ADDomainNetBIOS = dbHelperDataReader("ADDomainNetBIOS").ToString + "\" + UserID
                            cmd2.Parameters.AddWithValue("@UserID", ADDomainNetBIOS)
                            Dim dbHelperDataReaderMain As SqlDataReader = cmd2.ExecuteReader()

                            If dbHelperDataReaderMain.HasRows Then
                                While dbHelperDataReaderMain.Read()

                                    If UserLoggedIn = False Then

                                        UserLoggedIn = True

                                        Session("UserID") = ADDomainNetBIOS
                                        Session("FirstName") = dbHelperDataReaderMain("FirstName").ToString
                                        Session("Surname") = dbHelperDataReaderMain("Surname").ToString
                                        Session("MobileHomePage") = dbHelperDataReaderMain("MobileHomePage").ToString
                                        Session("MobileMaxRecords") = dbHelperDataReaderMain("MobileMaxRecords").ToString

                                        ' Query Account Policy Settings for this user
                                        QueryUserAccountPolicySettings(ADDomainNetBIOS)

                                        Session("UserCultureInfo") = dbHelperDataReaderMain("CultureInfo").ToString

                                        ' Try authentication with what the user may or may not have specificed for a Domain name
                                        Try

                                            ' The password is checked against the prefixed ID
                                            ' whose account row matched, so the directory check
                                            ' and the session refer to the same account.
                                            If ValidateADAccountViaAPI(ADDomainNetBIOS, Password).ToString.ToLower() = "false" Then

                                                ' Bad Active Directory username/password entered
                                                Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" + ADDomainNetBIOS + "' from the IP Address '" + IPAddress + "' (no domain prefix specified by user). The Password entered was incorrect.", 0, 0, 1)
                                                objJsonResponse.Message = "Incorrect Login Details. Please try again."
                                                objJsonResponse.Success = False
                                                Common.SendFailedLoginAttemptAlert(ADDomainNetBIOS, "Mobile Client")

                                            Else

                                                ' Successful Active Directory login
                                                FormsAuthentication.SetAuthCookie(ADDomainNetBIOS, False)
                                                objJsonResponse.Success = True
                                                objJsonResponse.Message = "Login Successful"
                                                objJsonResponse.ReturnFlag = Session("MobileHomePage")
                                                Common.AddAuditing("Login Attempt Succeeded", "Successful 'Mobile' login for UserID '" + ADDomainNetBIOS + "' from the IP Address '" + IPAddress + "'.", 0, 0, 1)

                                            End If

                                        Catch ex As Exception
                                            Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" + ADDomainNetBIOS + "' from the IP Address '" + IPAddress + "' (no domain prefix specified by user). An exception has occurred with error '" + ex.Message.ToString + "'.", 0, 0, 1)
                                            objJsonResponse.Message = "An Error has occurred."
                                            Common.SendFailedLoginAttemptAlert(ADDomainNetBIOS, "Mobile Client")
                                        End Try

                                    End If

                                End While

                            End If

                            dbHelperDataReaderMain.Dispose()
                        End Using

                    End While

                    ' No domain produced an account. The audit text notes that no prefix was
                    ' typed, and Session records the bare typed ID.
                    If UserLoggedIn = False Then

                        Session("UserID") = UserID
                        Session("FirstName") = "Unknown"
                        Session("Surname") = "Unknown"

                        Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" + UserID + "' from the IP Address '" + IPAddress + "' (no domain prefix specified by user). This UserID is not currently recorded in the database.", 0, 0, 1)
                        objJsonResponse.Message = "Incorrect Login Details. Please try again."
                        Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")

                    End If

                    dbHelperDataReader.Dispose()
                End Using

            End If


            ' Final threshold test, the same as in the PIN login.
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        End If

    End Function


    ''' <summary>
    ''' Hands the directory password check to the main site's REST endpoint at SiteURL plus
    ''' /api/authenticate/ActiveDirectory. It returns that endpoint's success value as text, or
    ''' "False" after any exception, which is also audited. Callers only compare the result with
    ''' "false".
    ''' </summary>
    Function ValidateADAccountViaAPI(UserID As String, Password As String) As String

        Dim APIReturnVal As String = "False"

        Try
            ' The callback accepts a server certificate only when there are no SSL policy errors.
            ' Because it is assigned to ServicePointManager, it applies to every later outbound
            ' HTTPS request in the application domain, not just this one.
            Dim certPolicy As RemoteCertificateValidationCallback = Function(sender, certificate, chain, policyErrors) policyErrors = SslPolicyErrors.None

            ServicePointManager.ServerCertificateValidationCallback = certPolicy

            ' TrimEnd("/") removes a trailing slash from SiteURL, so a value with or without one
            ' yields the same endpoint path with a single slash before api.
            Dim APIRequest = CType(WebRequest.Create(SystemSettings.SiteURL.TrimEnd("/") + "/api/authenticate/ActiveDirectory"), HttpWebRequest)
            APIRequest.ContentType = "text/json"
            APIRequest.Method = "POST"

            Using streamWriter As StreamWriter = New StreamWriter(APIRequest.GetRequestStream())
                ' An anonymous type with inferred member names serializes as
                ' {"UserID":...,"Password":...}. The JSON keys therefore come from the parameter
                ' names, and renaming those parameters would change what the endpoint receives.
                Dim json As String = New JavaScriptSerializer().Serialize(New With {
                    UserID,
                    Password
                 })

                streamWriter.Write(json)
            End Using

            ' GetResponse throws a WebException for HTTP error statuses, which the Catch below
            ' turns into "False".
            Dim APIResponse = CType(APIRequest.GetResponse(), HttpWebResponse)

            Using streamReader As StreamReader = New StreamReader(APIResponse.GetResponseStream())
                APIReturnVal = streamReader.ReadToEnd().ToString()
            End Using

            ' Only the "success" member of the reply is kept, and a JSON true becomes the text
            ' "True". If the member is missing, SelectToken returns Nothing and the ToString call
            ' throws, so the result is again "False" through the Catch.
            APIReturnVal = JObject.Parse(APIReturnVal).SelectToken("success").ToString()

            Return APIReturnVal

        Catch ex As Exception
            Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt as an exception has occurred. Error = " + ex.Message.ToString, 0, 0, 1)
            ' The failure is audited without a UserID, since this method only knows the exception
            ' message.
            Return "False"
        End Try

    End Function

#End Region

#Region "Temporary Pin Code Methods"

    ''' <summary>
    ''' First step of the temporary pin code login. It resolves the account, decrypts its
    ''' TempPinCodeEmailAddress and calls EmailPinCode, which stores a fresh code in Session and
    ''' mails it. LoginTempPinCode later checks that code. The response starts as Success and turns
    ''' into a failure only for a missing address, an unknown account or the lockout at the end.
    ''' </summary>
    <HttpPost()>
    Function InitiateEmailPinCode(ByVal UserID As String) As ActionResult

        Dim objJsonResponse As New JsonResponse
        objJsonResponse.Success = True
        objJsonResponse.ReturnFlag = ""

        Dim SQLQuery As String = ""
        Dim IPAddress As String = ""
        Dim UserLoggedIn As Boolean = False

        If SystemSettings.MaintenanceModeUserID <> "" Then
            Dim objJsonResponse2 As New JsonResponse
            objJsonResponse2.Success = False
            objJsonResponse2.Message = "Maintenance Mode Enabled"
            objJsonResponse2.ReturnFlag = ""
            Return Json(objJsonResponse2)
        End If

        ' This method checks for lockout only at its end, after any mail has been sent; blank
        ' input still raises the counter here.
        If UserID = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "UserID cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        End If

        ' The address is passed to EmailPinCode and printed in the mail body, as well as used in
        ' audits.
        IPAddress = Common.GetIPAddress

        ' If the system is setup to run in Forms Based Authentication Mode - or the User is putting the Domain prefix in for authentication - then just query/authenticate the UserID as per normal
        If (SystemSettings.FormsBasedAuthentication = True Or UserID.IndexOf("\") <> -1) Then

            ' Same choice between a direct lookup and a domain search as the PIN login:
            ' forms-based mode or a backslash in the ID selects the direct path.
            Using dbHelperConnectionMain As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                dbHelperConnectionMain.Open()

                Dim dbHelperCommandMain As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                SQLQuery += "SELECT UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords, TempPinCodeEmailAddress, CultureInfo "
                SQLQuery += "FROM [UserAccounts] "
                SQLQuery += "WHERE UserID = @UserID "

                Dim cmd As SqlCommand
                cmd = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                cmd.Parameters.AddWithValue("@UserID", UserID)
                Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                If dbHelperDataReader.HasRows Then
                    While dbHelperDataReader.Read()

                        Session("UserID") = UserID
                        Session("FirstName") = dbHelperDataReader("FirstName").ToString
                        Session("Surname") = dbHelperDataReader("Surname").ToString
                        Session("MobileHomePage") = dbHelperDataReader("MobileHomePage").ToString
                        Session("MobileMaxRecords") = dbHelperDataReader("MobileMaxRecords").ToString

                        ' Query Account Policy Settings for this user
                        QueryUserAccountPolicySettings(UserID)

                        Session("UserCultureInfo") = dbHelperDataReader("CultureInfo").ToString

                        ' The mail address is stored encrypted, like the PIN, and decoded through
                        ' ExtractPasswordValue. An account without an address gets an empty
                        ' string, which fails the request without sending mail.
                        Dim TempPinCodeEmailAddress As String = Common.ExtractPasswordValue("UserAccounts", "UserID", UserID, "TempPinCodeEmailAddress", Crypto.AES_Decrypt(Common.CheckNullByte(dbHelperDataReader("TempPinCodeEmailAddress"))))

                        If TempPinCodeEmailAddress = "" Then
                            objJsonResponse.Success = False
                            objJsonResponse.Message = "Incorrect Login Details. Please try again."
                        Else
                            ' EmailPinCode reads Session("UserID"), set a few lines up, to record
                            ' who owns the code. The Session assignments therefore have to happen
                            ' before this call.
                            EmailPinCode(TempPinCodeEmailAddress, IPAddress)
                        End If

                    End While
                Else

                    ' Unknown account: audited, alerted and failed with the generic message; no
                    ' code is created or sent.
                    Session("UserID") = UserID
                    Session("FirstName") = "Unknown"
                    Session("Surname") = "Unknown"

                    Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" + UserID + "' from the IP Address '" + IPAddress + "'. This UserID is not currently recorded in the database.", 0, 0, 1)
                    Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")
                    objJsonResponse.Success = False
                    objJsonResponse.Message = "Incorrect Login Details. Please try again."
                End If

                dbHelperDataReader.Dispose()
            End Using

        Else

            ' Get Default Domain for reporting reasons
            Dim ADDomainNetBIOS As String = ""

            Using dbHelperConnection As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                dbHelperConnection.Open()

                Dim dbHelperCommand As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnection)
                SQLQuery += "SELECT * "
                SQLQuery += "FROM [ADDomains] "
                SQLQuery += "ORDER BY DefaultDomain DESC"

                Dim cmd As SqlCommand
                cmd = New SqlCommand(SQLQuery, dbHelperConnection)
                Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                While dbHelperDataReader.Read()

                    Using dbHelperConnectionMain As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                        dbHelperConnectionMain.Open()

                        Dim dbHelperCommandMain As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                        ADDomainNetBIOS = dbHelperDataReader("ADDomainNetBIOS").ToString + "\" + UserID
                        SQLQuery = "SELECT UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords, TempPinCodeEmailAddress, CultureInfo "
                        SQLQuery += "FROM [UserAccounts] "
                        SQLQuery += "WHERE UserID = @UserID "

                        Dim cmd2 As SqlCommand
                        cmd2 = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                        cmd2.Parameters.AddWithValue("@UserID", ADDomainNetBIOS)
                        Dim dbHelperDataReaderMain As SqlDataReader = cmd2.ExecuteReader()

                        If dbHelperDataReaderMain.HasRows Then
                            While dbHelperDataReaderMain.Read()

                                ' The first domain whose account exists gets the mail. Later
                                ' matches are skipped even when this account has no address on
                                ' file.
                                If UserLoggedIn = False Then

                                    UserLoggedIn = True

                                    Session("UserID") = ADDomainNetBIOS
                                    Session("FirstName") = dbHelperDataReaderMain("FirstName").ToString
                                    Session("Surname") = dbHelperDataReaderMain("Surname").ToString
                                    Session("MobileHomePage") = dbHelperDataReaderMain("MobileHomePage").ToString
                                    Session("MobileMaxRecords") = dbHelperDataReaderMain("MobileMaxRecords").ToString

                                    ' Query Account Policy Settings for this user
                                    QueryUserAccountPolicySettings(ADDomainNetBIOS)

                                    Session("UserCultureInfo") = dbHelperDataReaderMain("CultureInfo").ToString

                                    ' The prefixed ID is passed so the address is derived for the
                                    ' same row it was read from.
                                    Dim TempPinCodeEmailAddress As String = Common.ExtractPasswordValue("UserAccounts", "UserID", ADDomainNetBIOS, "TempPinCodeEmailAddress", Crypto.AES_Decrypt(Common.CheckNullByte(dbHelperDataReaderMain("TempPinCodeEmailAddress"))))

                                    If TempPinCodeEmailAddress = "" Then
                                        objJsonResponse.Success = False
                                        objJsonResponse.Message = "Incorrect Login Details. Please try again."
                                    Else
                                        EmailPinCode(TempPinCodeEmailAddress, IPAddress)
                                    End If

                                End If

                            End While

                        End If

                        dbHelperDataReaderMain.Dispose()
                    End Using

                End While

                If UserLoggedIn = False Then

                    Session("UserID") = ADDomainNetBIOS
                    Session("FirstName") = "Unknown"
                    Session("Surname") = "Unknown"

                    objJsonResponse.Success = False
                    Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" + ADDomainNetBIOS + "' from the IP Address '" + IPAddress + "'. This UserID is not currently recorded in the database.", 0, 0, 1)
                    objJsonResponse.Message = "Incorrect Login Details. Please try again."
                    Common.SendFailedLoginAttemptAlert(ADDomainNetBIOS, "Mobile Client")

                End If

                dbHelperDataReader.Dispose()
            End Using

        End If


        ' Lockout is applied only after the attempt. A request that crosses the threshold through
        ' blank input still returns early above, and any other request gets this message if the
        ' counter is already at the limit.
        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Return Json(objJsonResponse)

    End Function


    ''' <summary>
    ''' Creates a temporary pin code, stores it in Session with its owner and the time it was
    ''' issued, and mails it to the given address. When MailServer is empty, nothing happens at all:
    ''' no code is stored and no error is raised, so the caller still answers with Success.
    ''' </summary>
    Sub EmailPinCode(ByVal TempPinCodeEmailAddress As String, ByVal UserIPAddress As String)

        Dim ResetPassword As String = ""

        If SystemSettings.MailServer <> "" Then

            ' The minimum and maximum length arguments are both TempPinCodeLength, so the code has
            ' exactly that many characters.
            ResetPassword = RandomPassword.Generate(True, False, SystemSettings.TempPinCodeLength, SystemSettings.TempPinCodeLength, False, False, True, False, False, False, "", False, "", 0, 0, "P", "D")
            Session("TemporaryPinCode") = ResetPassword
            ' The owner is whatever Session("UserID") holds at this moment. LoginTempPinCode signs
            ' in this ID, not the one typed at the second step.
            Session("TemporaryPinCodeUserID") = Session("UserID")
            ' The issue time is server local time from Now. LoginTempPinCode compares Now with
            ' this time plus TempPinCodeExpires minutes.
            Session("TemporaryPinCodeTime") = Now

            Dim SmtpMail As New SmtpClient
            ' SmtpClient.Timeout is in milliseconds, so 300000 allows five minutes for the send.
            SmtpMail.Timeout = 300000
            SmtpMail.Host = SystemSettings.MailServer
            SmtpMail.Port = SystemSettings.MailServerPort
            ' MailTLS and MB_SendViaMB are compared as text, so only the exact string "True" turns
            ' TLS on or switches to the explicit credentials below.
            If SystemSettings.MailTLS.ToString = "True" Then
                SmtpMail.EnableSsl = True
            End If

            ' Without MB_SendViaMB the client keeps its default credential settings; with it, the
            ' configured account is always used instead of default credentials.
            If SystemSettings.MB_SendViaMB = "True" Then
                SmtpMail.UseDefaultCredentials = False
                If SystemSettings.MB_DomainName <> "" Then
                    SmtpMail.Credentials = New System.Net.NetworkCredential(SystemSettings.MB_DomainName + "\" + SystemSettings.MB_UserName, SystemSettings.MB_Password)
                Else
                    SmtpMail.Credentials = New System.Net.NetworkCredential(SystemSettings.MB_UserName, SystemSettings.MB_Password)
                End If
            End If
            SmtpMail.DeliveryMethod = SmtpDeliveryMethod.Network

            Dim MyMailMessage As New MailMessage
            MyMailMessage.To.Clear()
            MyMailMessage.IsBodyHtml = True
            ' The code appears in both the subject and the HTML body, so anyone who can read the
            ' mailbox can use it until it expires.
            MyMailMessage.Subject = "Passwordstate Temporary Pin Code - " & Session("TemporaryPinCode")

            Dim EmailBodyText As String = "<span style=""font-family: 'verdana','sans-serif'; font-size: 1em;"">A Temporary Pin Code authentication request has been made using your Passwordstate account, from the IP Address of " + UserIPAddress + ". "
            EmailBodyText += "If you believe this is in error, please ask your Passwordstate Security Administrators to investigate.<br><br>"

            EmailBodyText += "Please authenticate using the following details:<br><br>"
            EmailBodyText += "Temporary Pin Code: <strong>" & Session("TemporaryPinCode") & "</strong><br>"
            ' TempPinCodeExpires is compared as text, so only a value of exactly 1 uses the
            ' singular "minute"; values such as 0, 2 or 15 read "minutes".
            If SystemSettings.TempPinCodeExpires.ToString = "1" Then
                EmailBodyText += "Pin Code Expires In: <strong>" + SystemSettings.TempPinCodeExpires.ToString + " minute</strong> (from the time this email was originally sent).<br><br>"
            Else
                EmailBodyText += "Pin Code Expires In: <strong>" + SystemSettings.TempPinCodeExpires.ToString + " minutes</strong> (from the time this email was originally sent).<br><br>"
            End If
            ' The footer shows the site version and SiteURL as both the link target and its text.
            EmailBodyText += "Passwordstate " + SystemSettings.Version + " -  Secure Password Management.<br>"
            EmailBodyText += "<a href='" + SystemSettings.SiteURL + "'>" + SystemSettings.SiteURL + "</a>"
            EmailBodyText += "</span>"

            ' The sender is MB_SMTPAddress from system settings. An invalid value makes the
            ' MailAddress constructor throw before anything is sent.
            MyMailMessage.From = New MailAddress(SystemSettings.MB_SMTPAddress)
            MyMailMessage.To.Add(New MailAddress(TempPinCodeEmailAddress))
            MyMailMessage.Body = EmailBodyText
            SmtpMail.Send(MyMailMessage)

        End If

    End Sub


    ''' <summary>
    ''' Second step of the temporary pin code login. The account signed in comes from
    ''' Session("TemporaryPinCodeUserID"), written by EmailPinCode. The UserID posted here is only
    ''' checked for blankness and used in failure audits and alerts.
    ''' </summary>
    <HttpPost()>
    Function LoginTempPinCode(ByVal UserID As String, ByVal PinNumber As String) As ActionResult

        ' The response starts as Success. The match test below sets it back to False on every
        ' failing path, so a request that gets past the input checks ends with an explicit
        ' outcome.
        Dim objJsonResponse As New JsonResponse
        objJsonResponse.Success = True
        objJsonResponse.ReturnFlag = ""

        If SystemSettings.MaintenanceModeUserID <> "" Then
            Dim objJsonResponse2 As New JsonResponse
            objJsonResponse2.Success = False
            objJsonResponse2.Message = "Maintenance Mode Enabled"
            objJsonResponse2.ReturnFlag = ""
            Return Json(objJsonResponse2)
        End If

        ' Lockout is checked up front here, unlike InitiateEmailPinCode, so a locked session
        ' cannot redeem a code it already holds.
        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Dim IPAddress As String = ""

        ' Blank-input handling matches the other login actions.
        If UserID = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "UserID cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        ElseIf PinNumber = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Pin Code cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        Else

            IPAddress = Common.GetIPAddress

            ' All the conditions must hold: the code matches, an owner is recorded and non-empty,
            ' and the current time is before the issue time plus TempPinCodeExpires minutes. For
            ' example, a code issued at 10:00 with a 5-minute expiry passes at 10:04:59 and fails
            ' from 10:05:00. Session("TemporaryPinCode") is expected to be set already, by
            ' EmailPinCode or ClearTempPinCode, because ToString is called on it before any null
            ' test.
            If Session("TemporaryPinCode").ToString = PinNumber AndAlso Session("TemporaryPinCodeUserID") IsNot Nothing AndAlso Session("TemporaryPinCodeUserID").ToString <> "" AndAlso Now < CDate(Session("TemporaryPinCodeTime")).AddMinutes(SystemSettings.TempPinCodeExpires) Then

                Dim PinCodeUserID As String = Session("TemporaryPinCodeUserID").ToString
                Session("UserID") = PinCodeUserID
                FormsAuthentication.SetAuthCookie(PinCodeUserID, False)
                ' Clearing the code and its owner after success makes the code single-use. A
                ' second submission of the same code fails the owner test.
                Session("TemporaryPinCode") = ""
                Session("TemporaryPinCodeUserID") = Nothing
                objJsonResponse.Success = True
                objJsonResponse.Message = "Login Successful"
                objJsonResponse.ReturnFlag = Session("MobileHomePage")

                Common.AddAuditing("Login Attempt Succeeded", "Successful 'Mobile' login for UserID '\" + PinCodeUserID + "' from the IP Address '" + IPAddress + "'.", 0, 0, 1)

            Else

                ' A wrong or expired code is audited against the typed UserID and alerted.
                ' LoginFailureCount is not raised on this path.
                Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" + UserID + "' from the IP Address '" + IPAddress + "'. The Pin Number entered was incorrect.", 0, 0, 1)
                objJsonResponse.Message = "Incorrect Login Details. Please try again."
                objJsonResponse.Success = False
                Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")

            End If

        End If

        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Return Json(objJsonResponse)

    End Function


    ''' <summary>
    ''' Cancels a pending temporary pin code. The code becomes an empty string and the owner is
    ''' removed, so LoginTempPinCode fails its owner test until EmailPinCode issues a new code.
    ''' </summary>
    <HttpPost()>
    Sub ClearTempPinCode()

        Session("TemporaryPinCode") = ""
        Session("TemporaryPinCodeUserID") = Nothing

    End Sub

#End Region

#Region "AuthAnvil Methods"

    ''' <summary>
    ''' AuthAnvil sign-in. The typed Username is matched against UserAccounts.AuthAnvilUsername
    ''' rather than UserID, and the passcode is checked by the AuthAnvil TokenValidator SOAP service
    ''' at AuthAnvilURL. The Passwordstate UserID from the matched row is what gets signed in.
    ''' </summary>
    <HttpPost()>
    Function LoginAuthAnvil(ByVal Username As String, ByVal Passcode As String) As ActionResult

        Dim objJsonResponse As New JsonResponse
        objJsonResponse.Success = False
        objJsonResponse.Message = "Username or Passcode is invalid."
        objJsonResponse.ReturnFlag = ""

        If SystemSettings.MaintenanceModeUserID <> "" Then
            Dim objJsonResponse2 As New JsonResponse
            objJsonResponse2.Success = False
            objJsonResponse2.Message = "Maintenance Mode Enabled"
            objJsonResponse2.ReturnFlag = ""
            Return Json(objJsonResponse2)
        End If

        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Dim SQLQuery As String = ""
        Dim IPAddress As String = ""

        ' An empty AuthAnvil URL is a configuration gap. It returns before the input checks and
        ' does not count as a failed attempt.
        If SystemSettings.AuthAnvilURL = "" Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "AuthAnvil URL not specified."
            Return Json(objJsonResponse)
        End If

        ' Blank-input counting matches the other login actions.
        If Username = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Username cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        ElseIf Passcode = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Passcode cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        Else

            IPAddress = Common.GetIPAddress

            ' A single connection is enough here because there is no nested lookup while the
            ' reader is open.
            Using dbHelperConnection As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                dbHelperConnection.Open()

                Dim dbHelperCommand As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnection)
                SQLQuery += "SELECT UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords, AuthAnvilUsername, CultureInfo "
                SQLQuery += "FROM [UserAccounts] "
                SQLQuery += "WHERE AuthAnvilUsername = @AuthAnvilUsername "

                Dim cmd As SqlCommand
                cmd = New SqlCommand(SQLQuery, dbHelperConnection)
                cmd.Parameters.AddWithValue("@AuthAnvilUsername", Username)
                Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                If dbHelperDataReader.HasRows Then
                    While dbHelperDataReader.Read()

                        ' Session UserID comes from the matched row, so the cookie, audits and
                        ' alerts all use the UserID, not the AuthAnvil name.
                        Session("UserID") = dbHelperDataReader("UserID").ToString
                        Session("FirstName") = dbHelperDataReader("FirstName").ToString
                        Session("Surname") = dbHelperDataReader("Surname").ToString
                        Session("MobileHomePage") = dbHelperDataReader("MobileHomePage").ToString
                        Session("MobileMaxRecords") = dbHelperDataReader("MobileMaxRecords").ToString

                        ' Query Account Policy Settings for this user
                        QueryUserAccountPolicySettings(Session("UserID"))

                        ' The AuthAnvil name is kept in Session alongside the UserID, though the
                        ' Authenticate call below uses the typed Username.
                        Session("AuthAnvilUsername") = dbHelperDataReader("AuthAnvilUsername").ToString
                        Session("UserCultureInfo") = dbHelperDataReader("CultureInfo").ToString

                        'AuthAnvil Authentication

                        Dim _remoteUri As Uri = New Uri(SystemSettings.AuthAnvilURL)

                        ' Create a "BasicHttpBinding" that specifies the transport security mode as "Transport"
                        Dim bind As BasicHttpBinding = New BasicHttpBinding()
                        ' Transport security mode makes the binding use HTTPS, so the endpoint
                        ' built from AuthAnvilURL is expected to be an https address.
                        bind.Security.Mode = BasicHttpSecurityMode.Transport

                        ' Create the HTTP request to test the availability of the AuthAnvil server
                        Dim request As HttpWebRequest = WebRequest.Create(_remoteUri)

                        ' A plain web request to the service URL acts as a reachability probe
                        ' before the SOAP call. GetResponse throws for HTTP error statuses, so the
                        ' Else branch below only sees successful statuses other than 200 OK.
                        Dim response As HttpWebResponse = request.GetResponse()

                        ' Only a 200 reply leads to the SOAP client; the probe response itself is
                        ' not read.
                        If response.StatusCode = HttpStatusCode.OK Then

                            ' Create an AuthAnvil client to perform the authentication
                            Dim anvilClient As AuthAnvil.TokenValidatorSoapClient = New AuthAnvil.TokenValidatorSoapClient(bind, New EndpointAddress(_remoteUri))

                            anvilClient.Endpoint.ListenUri = _remoteUri

                            'If AuthAnvil is available, test for authentication
                            If anvilClient.Authenticate(Username, Passcode, SystemSettings.AuthAnvilTokenType, SystemSettings.AuthAnvilSiteID) = True Then

                                ' Authenticate receives the typed credentials plus the token type
                                ' and site id from system settings. A True result signs in the
                                ' UserID from the matched row.
                                FormsAuthentication.SetAuthCookie(Session("UserID"), False)
                                objJsonResponse.Success = True
                                objJsonResponse.Message = "Login Successful"
                                objJsonResponse.ReturnFlag = Session("MobileHomePage")
                                Common.AddAuditing("Login Attempt Succeeded", "Successful 'Mobile' login for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'.", 0, 0, 1)

                            Else

                                ' Rejected passcodes are audited and alerted but, as in the PIN
                                ' login, leave LoginFailureCount unchanged.
                                Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'. The AuthAnvil Username or Passcode entered was incorrect.", 0, 0, 1)
                                objJsonResponse.Message = "Incorrect Login Details. Please try again."
                                Common.SendFailedLoginAttemptAlert(Session("UserID"), "Mobile Client")

                            End If

                        Else
                            ' Returns straight away, so the lockout test at the end of the method
                            ' does not run for this attempt.
                            objJsonResponse.Success = False
                            objJsonResponse.Message = "AuthAnvil Server Unavailable."
                            Return Json(objJsonResponse)
                        End If

                    End While
                Else

                    ' Unknown AuthAnvil name: recorded as the Session UserID with "Unknown" names,
                    ' audited and alerted.
                    Session("UserID") = Username
                    Session("FirstName") = "Unknown"
                    Session("Surname") = "Unknown"

                    Common.AddAuditing("Login Attempt Failed", "Failed 'AuthAnvil Mobile' login attempt for Username '" + Username + "' from the IP Address '" + IPAddress + "'. This Username is not currently recorded in the database.", 0, 0, 1)
                    objJsonResponse.Message = "Incorrect Login Details. Please try again."
                    Common.SendFailedLoginAttemptAlert(Username, "Mobile Client")
                End If

                dbHelperDataReader.Dispose()
            End Using

            ' Final threshold test, the same as in the other login actions.
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        End If

    End Function

#End Region

#Region "SafeNet Methods"

    ''' <summary>
    ''' SafeNet sign-in. The Username is matched against UserAccounts.SafeNetUsername, and the
    ''' passcode is checked through CRYPTOCard.BSIDAPI. The primary service is used when it answers,
    ''' and the client built with "ServiceURL2" when only that one answers.
    ''' </summary>
    <HttpPost()>
    Function LoginSafeNet(ByVal Username As String, ByVal Passcode As String) As ActionResult

        Dim objJsonResponse As New JsonResponse
        objJsonResponse.Success = False
        objJsonResponse.Message = "Username or Passcode is invalid."
        objJsonResponse.ReturnFlag = ""

        If SystemSettings.MaintenanceModeUserID <> "" Then
            Dim objJsonResponse2 As New JsonResponse
            objJsonResponse2.Success = False
            objJsonResponse2.Message = "Maintenance Mode Enabled"
            objJsonResponse2.ReturnFlag = ""
            Return Json(objJsonResponse2)
        End If

        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Dim SQLQuery As String = ""
        Dim IPAddress As String = ""

        If Username = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Username cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        ElseIf Passcode = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Passcode cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        Else

            IPAddress = Common.GetIPAddress

            ' As in the AuthAnvil login, one connection serves the single lookup.
            Using dbHelperConnection As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                dbHelperConnection.Open()

                Dim dbHelperCommand As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnection)
                SQLQuery += "SELECT UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords, SafeNetUsername, CultureInfo "
                SQLQuery += "FROM [UserAccounts] "
                SQLQuery += "WHERE SafeNetUsername = @SafeNetUsername "

                Dim cmd As SqlCommand
                cmd = New SqlCommand(SQLQuery, dbHelperConnection)
                ' The typed name is bound as a parameter and also passed unchanged to
                ' BSIDAPI.Authenticate below.
                cmd.Parameters.AddWithValue("@SafeNetUsername", Username)
                Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                If dbHelperDataReader.HasRows Then
                    While dbHelperDataReader.Read()

                        ' The matched row's UserID goes into Session first. The failure branches
                        ' below later replace it with the typed SafeNet name.
                        Session("UserID") = dbHelperDataReader("UserID").ToString
                        Session("FirstName") = dbHelperDataReader("FirstName").ToString
                        Session("Surname") = dbHelperDataReader("Surname").ToString
                        Session("MobileHomePage") = dbHelperDataReader("MobileHomePage").ToString
                        Session("MobileMaxRecords") = dbHelperDataReader("MobileMaxRecords").ToString

                        ' Query Account Policy Settings for this user
                        QueryUserAccountPolicySettings(Session("UserID"))

                        Session("SafeNetUsername") = dbHelperDataReader("SafeNetUsername").ToString
                        Session("UserCultureInfo") = dbHelperDataReader("CultureInfo").ToString

                        ' SafeNet Authentication 
                        ' BSIDAPI Constructor specifying the registry location where the
                        ' service URL is found.
                        Dim objBSIDAPI As CRYPTOCard.BSIDAPI = New CRYPTOCard.BSIDAPI("SOFTWARE\CRYPTOCard\BlackShield ID\BSIDAPI")

                        ' usePrimaryServerURL ends up True whenever either server answered the
                        ' status check. Only when both checks fail is authentication skipped and
                        ' the attempt reported as unavailable.
                        Dim usePrimaryServerURL As Boolean = False

                        ' The failover server is checked only when the primary does not report
                        ' status 1.
                        If PrimaryAuthServerAlive() = False Then

                            If FailOverAuthServerAlive() = False Then
                                Common.AddAuditing("Login Attempt Failed", "Failed 'Mobile' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'. Error = 'SafeNet Server appears to be Unavailable'.", 0, 0, 1)
                                objJsonResponse.Message = "SafeNet Server appears to be Unavailable."
                                Common.SendFailedLoginAttemptAlert(Session("UserID"), "Mobile Client")
                            Else
                                usePrimaryServerURL = True
                                ' Replaces the primary client built above with one constructed
                                ' with the "ServiceURL2" argument, the same one
                                ' FailOverAuthServerAlive just checked.
                                objBSIDAPI = New CRYPTOCard.BSIDAPI("SOFTWARE\CRYPTOCard\BlackShield ID\BSIDAPI", "ServiceURL2")
                            End If
                        Else
                            usePrimaryServerURL = True
                        End If

                        ' Authentication runs only if one of the two status checks succeeded;
                        ' otherwise the unavailable message set above is returned.
                        If usePrimaryServerURL = True Then

                            ' Now proceed on with authentication
                            Select Case objBSIDAPI.Authenticate(Username, String.Empty, String.Empty, Passcode, m_challenge, m_state)

                                ' The result codes follow the comments on each Case. Only code 0
                                ' raises LoginFailureCount; codes 2 to 6 and unknown codes fail
                                ' without counting. Codes 0 and 1 clear the shared challenge and
                                ' state.
                                Case 0 ' FAILURE - CHECK 'USERNAME AND PASSCODE'
                                    m_state = String.Empty
                                    m_challenge = String.Empty
                                    Common.AddAuditing("Login Attempt Failed", "Failed 'SafeNet Mobile' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'. Error = 'Check UserName and Passcode'.", 0, 0, 1)
                                    ' The audit above names the matched UserID. Session then
                                    ' switches to the typed SafeNet name with "Unknown" names, as
                                    ' every failure branch here does.
                                    Session("UserID") = Username
                                    Session("FirstName") = "Unknown"
                                    Session("Surname") = "Unknown"
                                    objJsonResponse.Message = "Failure - Check UserName and Passcode."
                                    Session("LoginFailureCount") += 1

                                ' Success signs in Session("UserID"), still the UserID of the
                                ' matched row at this point.
                                Case 1 ' STANDARD PASSCODE SUCCEEDED

                                    m_state = String.Empty
                                    m_challenge = String.Empty

                                    FormsAuthentication.SetAuthCookie(Session("UserID"), False)
                                    objJsonResponse.Success = True
                                    objJsonResponse.Message = "Login Successful"
                                    objJsonResponse.ReturnFlag = Session("MobileHomePage")
                                    Common.AddAuditing("Login Attempt Succeeded", "Successful 'SafeNet Mobile' login for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'.", 0, 0, 1)

                                ' Codes 2, 3 and 4 produce the same audit and message text, all
                                ' saying that a new PIN is needed.
                                Case 2 ' FAILURE = NEXT PASSCODE REQUIRED
                                    Common.AddAuditing("Login Attempt Failed", "Failed 'SafeNet Mobile' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'. Error = 'A new PIN needs to be allocated'.", 0, 0, 1)
                                    Session("UserID") = Username
                                    Session("FirstName") = "Unknown"
                                    Session("Surname") = "Unknown"
                                    objJsonResponse.Message = "Failure - A new PIN needs to be allocated."
                                Case 3 ' FAILURE = NEW PIN MUST BE ALLOCATED (inital state, pin was killed, forced change, etc.).
                                    Common.AddAuditing("Login Attempt Failed", "Failed 'SafeNet Mobile' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'. Error = 'A new PIN needs to be allocated'.", 0, 0, 1)
                                    Session("UserID") = Username
                                    Session("FirstName") = "Unknown"
                                    Session("Surname") = "Unknown"
                                    objJsonResponse.Message = "Failure - A new PIN needs to be allocated."

                                Case 4 ' DEGRADED = A 'NEW PIN MUST BE ALLOCATED' (PIN KILLED)
                                    Common.AddAuditing("Login Attempt Failed", "Failed 'SafeNet Mobile' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'. Error = 'A new PIN needs to be allocated'.", 0, 0, 1)
                                    Session("UserID") = Username
                                    Session("FirstName") = "Unknown"
                                    Session("Surname") = "Unknown"
                                    objJsonResponse.Message = "Failure - A new PIN needs to be allocated."
                                Case 5 ' SUCCESS THIS TIME - 'NEXT PASSCODE' REQUIRED NEXT TIME
                                    ' Code 5 leaves Success False and sets no cookie, so the user
                                    ' has to submit again with the next passcode. The shared
                                    ' challenge and state keep whatever values the call left in
                                    ' them.
                                    objJsonResponse.Message = "Please re-authenticate using your next passcode."

                                Case 6 ' FAILURE DUE TO PASSWORD POLICY - PERMANENT STATIC PASSSWORD MUST BE ALLOCATED
                                    Common.AddAuditing("Login Attempt Failed", "Failed 'SafeNet Mobile' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'. Error = 'A new static password is required'.", 0, 0, 1)
                                    Session("UserID") = Username
                                    Session("FirstName") = "Unknown"
                                    Session("Surname") = "Unknown"
                                    objJsonResponse.Message = "Failure - new static password is required."

                                ' Any code outside 0 to 6 is audited as an unknown return code,
                                ' after the typed name has replaced the Session UserID.
                                Case Else
                                    Session("UserID") = Username
                                    Session("FirstName") = "Unknown"
                                    Session("Surname") = "Unknown"
                                    Common.AddAuditing("Login Attempt Failed", "Failed 'SafeNet Mobile' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'. Error = 'Unknown return code'.", 0, 0, 1)
                                    objJsonResponse.Message = "Failure - Unknown return code."

                            End Select
                        End If

                    End While

                Else

                    ' No account has this SafeNet name; BSIDAPI is never contacted.
                    Session("UserID") = Username
                    Session("FirstName") = "Unknown"
                    Session("Surname") = "Unknown"

                    Common.AddAuditing("Login Attempt Failed", "Failed 'SafeNet Mobile' login attempt for Username '" + Username + "' from the IP Address '" + IPAddress + "'. This Username is not currently recorded in the database.", 0, 0, 1)
                    objJsonResponse.Message = "Incorrect Login Details. Please try again."
                    Common.SendFailedLoginAttemptAlert(Username, "Mobile Client")

                End If

                dbHelperDataReader.Dispose()
            End Using

            ' Final threshold test; code 0 above is the only result that can have raised the
            ' counter during this attempt.
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        End If

    End Function

#End Region

#Region "SecurID Methods"

    ''' <summary>
    ''' SecurID sign-in. The Username is matched against UserAccounts.SecurIDUserID, and the
    ''' passcode is posted to the main site's /api/authenticate/SecurID endpoint. The endpoint's
    ''' reply is a result code string, which decides the outcome. Unlike the other methods here,
    ''' success resets the failure counter, and every failure code raises it.
    ''' </summary>
    <HttpPost()>
    Function LoginSecurID(ByVal Username As String, ByVal Passcode As String) As ActionResult

        Dim objJsonResponse As New JsonResponse
        objJsonResponse.Success = False
        objJsonResponse.Message = "Username or Passcode is invalid."
        objJsonResponse.ReturnFlag = ""

        If SystemSettings.MaintenanceModeUserID <> "" Then
            Dim objJsonResponse2 As New JsonResponse
            objJsonResponse2.Success = False
            objJsonResponse2.Message = "Maintenance Mode Enabled"
            objJsonResponse2.ReturnFlag = ""
            Return Json(objJsonResponse2)
        End If

        ' Lockout test before any input check, as in the other login actions.
        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Dim SQLQuery As String = ""
        Dim IPAddress As String = ""

        If Username = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Username cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        ElseIf Passcode = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Passcode cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        Else

            IPAddress = Common.GetIPAddress

            ' One connection for the single account lookup.
            Using dbHelperConnection As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                dbHelperConnection.Open()

                Dim dbHelperCommand As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnection)
                SQLQuery += "SELECT UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords, SecurIDUserID, CultureInfo "
                SQLQuery += "FROM [UserAccounts] "
                SQLQuery += "WHERE SecurIDUserID = @SecurIDUserID "

                Dim cmd As SqlCommand
                cmd = New SqlCommand(SQLQuery, dbHelperConnection)
                cmd.Parameters.AddWithValue("@SecurIDUserID", Username)
                Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                If dbHelperDataReader.HasRows Then
                    While dbHelperDataReader.Read()

                        ' The matched row's UserID is stored first, and the failure branches below
                        ' replace it with the typed name.
                        Session("UserID") = dbHelperDataReader("UserID").ToString
                        Session("FirstName") = dbHelperDataReader("FirstName").ToString
                        Session("Surname") = dbHelperDataReader("Surname").ToString
                        Session("MobileHomePage") = dbHelperDataReader("MobileHomePage").ToString
                        Session("MobileMaxRecords") = dbHelperDataReader("MobileMaxRecords").ToString

                        ' Session Variables
                        Session("processNextS") = ""
                        ' processNextS and myHandle are reset on each attempt. Only processNextS
                        ' is set again, to "True", when code 2 asks for the next tokencode.
                        Session("myHandle") = ""

                        ' Query Account Policy Settings for this user
                        QueryUserAccountPolicySettings(Session("UserID"))

                        Session("SecurIDUserID") = dbHelperDataReader("SecurIDUserID").ToString
                        Session("UserCultureInfo") = dbHelperDataReader("CultureInfo").ToString

                        ' SecurID Authentication 
                        Dim strResponse As String = "0"

                        ' Same certificate callback as ValidateADAccountViaAPI, assigned to
                        ' ServicePointManager again, so it keeps affecting every later outbound
                        ' HTTPS request.
                        Dim certPolicy As RemoteCertificateValidationCallback = Function(sender, certificate, chain, policyErrors) policyErrors = SslPolicyErrors.None

                        ServicePointManager.ServerCertificateValidationCallback = certPolicy

                        ' Create a request using a URL that can receive a post.
                        Dim request As HttpWebRequest = WebRequest.Create(SystemSettings.SiteURL.TrimEnd("/") + "/api/authenticate/SecurID")

                        ' Unlike ValidateADAccountViaAPI, this request has no Try block, so a
                        ' failure to reach the endpoint propagates out of the action.
                        request.ContentType = "text/json"
                        request.Method = "POST"

                        Using streamWriter As StreamWriter = New StreamWriter(request.GetRequestStream())
                            ' Serializes as {"UserName":...,"Passcode":...}: the first member is
                            ' named explicitly and the second takes the parameter name.
                            Dim json As String = New JavaScriptSerializer().Serialize(New With {
                                .UserName = Username,
                                Passcode
                             })

                            streamWriter.Write(json)
                        End Using

                        ' Get the response.
                        Dim response As HttpWebResponse = request.GetResponse()

                        Using streamReader As StreamReader = New StreamReader(response.GetResponseStream())
                            strResponse = streamReader.ReadToEnd().ToString()
                        End Using

                        ' Chr(34) is the double quote character. A JSON string reply such as "0"
                        ' in quotes becomes 0 before the comparisons below.
                        strResponse = strResponse.Replace(Chr(34), "")

                        ' -1 and 101 are treated as failure to reach the authentication server.
                        ' They are audited, counted and alerted, and the typed name is put in
                        ' Session.
                        If strResponse.ToString = "-1" Or strResponse.ToString = "101" Then
                            Common.AddAuditing("Login Attempt Failed", "Failed 'RSA Mobile' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'. Error = Cannot communicate with Authentication Manager Server. Please contact your Security Administrator to investigate.", 0, 0, 1)
                            Session("UserID") = Username
                            Session("FirstName") = "Unknown"
                            Session("Surname") = "Unknown"
                            objJsonResponse.Message = "Failure - RSA Server Not Available."
                            Session("LoginFailureCount") += 1
                            objJsonResponse.Success = False
                            Common.SendFailedLoginAttemptAlert(Session("UserID"), "Mobile Client")

                        Else

                            Select Case strResponse

                                Case "0" ' Success
                                    ' Success resets the counter to zero, so earlier failures in
                                    ' this session stop counting. None of the other login methods
                                    ' in this controller reset it on success.
                                    Session("LoginFailureCount") = 0
                                    FormsAuthentication.SetAuthCookie(Session("UserID"), False)
                                    objJsonResponse.Success = True
                                    objJsonResponse.Message = "Login Successful"
                                    objJsonResponse.ReturnFlag = Session("MobileHomePage")
                                    Common.AddAuditing("Login Attempt Succeeded", "Successful 'SecurID Mobile' login for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'.", 0, 0, 1)

                                ' Code 1 is counted and alerted. Session keeps the matched UserID
                                ' here, since this branch does not switch to the typed name.
                                Case "1" ' Access denied - This code implies a system availability or network error. This may be an indication that the SecurID Server is unavailable or the SecurID Communication Service is unable to connect to the SecurID RADIUS Agent.
                                    objJsonResponse.Success = False
                                    Common.AddAuditing("Login Attempt Failed", "Failed 'RSA Mobile' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'. Error = please check your Username, pin or passcode are correct, that you haven't reused a passcode in the past minute, or possibly your SecurID account may be locked.", 0, 0, 1)
                                    objJsonResponse.Message = "Failure - Check Username or Passcode are correct."
                                    Session("LoginFailureCount") += 1
                                    objJsonResponse.Success = False
                                    Common.SendFailedLoginAttemptAlert(Session("UserID"), "Mobile Client")

                                Case "2" ' Access denied - The next tokencode is required by the user. This code implies a SecurID pre-authentication error.
                                    ' Code 2 flags that the next tokencode is expected, counts the
                                    ' attempt and sends an alert, but writes no audit entry.
                                    Session("processNextS") = "True"
                                    objJsonResponse.Message = "Failure - Next passcode is required. Try Again"
                                    Session("LoginFailureCount") += 1
                                    objJsonResponse.Success = False
                                    Common.SendFailedLoginAttemptAlert(Session("UserID"), "Mobile Client")

                                ' Code 5 is audited against the matched UserID before Session
                                ' switches to the typed name.
                                Case "5" ' Access denied - A new PIN is required for the user's Token. This code implies a SecurID pre-authentication error.

                                    Common.AddAuditing("Login Attempt Failed", "Failed 'RSA Mobile' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'. Error = A new PIN is required for the user's Token.", 0, 0, 1)
                                    Session("UserID") = Username
                                    Session("FirstName") = "Unknown"
                                    Session("Surname") = "Unknown"
                                    objJsonResponse.Message = "Failure - New Pin Required."
                                    Session("LoginFailureCount") += 1
                                    objJsonResponse.Success = False
                                    Common.SendFailedLoginAttemptAlert(Session("UserID"), "Mobile Client")

                                Case Else

                                    ' Codes up to 16 are looked up by position in the list below:
                                    ' "7" gives ACM_NEW_PIN_REJECTED and "3" gives an empty name.
                                    ' Larger codes are reported by number. The list must keep its
                                    ' 17 entries in this order for the positions to line up with
                                    ' the codes.
                                    If CInt(strResponse) <= 16 Then

                                        ' Rebuilt on every use. It exists only to turn a code into
                                        ' a readable name for the audit text.
                                        Dim arrReturnMsgs As ArrayList = New ArrayList
                                        arrReturnMsgs.Add("ACM_OK")
                                        arrReturnMsgs.Add("ACM_ACCESS_DENIED")
                                        arrReturnMsgs.Add("ACM_NEXT_CODE_REQUIRED")
                                        arrReturnMsgs.Add("")
                                        arrReturnMsgs.Add("ACM_NEXT_CODE_BAD")
                                        arrReturnMsgs.Add("ACM_NEW_PIN_REQUIRED")
                                        arrReturnMsgs.Add("ACM_NEW_PIN_ACCEPTED")
                                        arrReturnMsgs.Add("ACM_NEW_PIN_REJECTED")
                                        arrReturnMsgs.Add("ACM_SHELL_OK")
                                        arrReturnMsgs.Add("ACM_SHELL_BAD")
                                        arrReturnMsgs.Add("ACM_TIME_OK")
                                        arrReturnMsgs.Add("")
                                        arrReturnMsgs.Add("")
                                        arrReturnMsgs.Add("ACM_SUSPECT_ACK")
                                        arrReturnMsgs.Add("")
                                        arrReturnMsgs.Add("")
                                        arrReturnMsgs.Add("ACM_LOG_ACK")

                                        Common.AddAuditing("Login Attempt Failed", "Failed 'RSA Mobile' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'. Error = Access denied - Please ask your Security Administrator to investigate reason of '" & arrReturnMsgs(CInt(strResponse)) & "'.", 0, 0, 1)
                                    Else
                                        Common.AddAuditing("Login Attempt Failed", "Failed 'RSA Mobile' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'. Error = Access denied - Please ask your Security Administrator to investigate. SecurID Error code = " & strResponse & ".", 0, 0, 1)
                                    End If

                                    ' Every unlisted code ends the same way: typed name in
                                    ' Session, counter raised, alert sent, and the raw code placed
                                    ' in the message.
                                    Session("UserID") = Username
                                    Session("FirstName") = "Unknown"
                                    Session("Surname") = "Unknown"
                                    objJsonResponse.Message = "Failure - Error = " + strResponse
                                    Session("LoginFailureCount") += 1
                                    objJsonResponse.Success = False
                                    Common.SendFailedLoginAttemptAlert(Session("UserID"), "Mobile Client")

                            End Select

                        End If


                    End While

                Else

                    ' Unknown SecurID name: the message names the cause directly, unlike the
                    ' generic text used by most other methods here.
                    Session("UserID") = Username
                    Session("FirstName") = "Unknown"
                    Session("Surname") = "Unknown"

                    Common.AddAuditing("Login Attempt Failed", "Failed 'SecurID Mobile' login attempt for Username '" + Username + "' from the IP Address '" + IPAddress + "'. This SecurID Username is not currently recorded in the database.", 0, 0, 1)
                    objJsonResponse.Message = "SecurID UserName Not Found."
                    Common.SendFailedLoginAttemptAlert(Username, "Mobile Client")

                End If

                dbHelperDataReader.Dispose()
            End Using

            ' Because SecurID failures raise the counter, this test can turn the attempt that
            ' reaches the threshold into a lockout reply.
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        End If

    End Function

#End Region

#Region "CrytoCard/SafeNet Methods"

    ''' <summary>
    ''' Reports whether the primary BSIDAPI service answers. It is True only when CheckServerStatus
    ''' returns 1; any other status, or any exception, including one from constructing the client,
    ''' gives False.
    ''' </summary>
    Function PrimaryAuthServerAlive() As Boolean

        Dim result As Boolean = False

        Try
            Dim objBSIDAPI As CRYPTOCard.BSIDAPI
            objBSIDAPI = New CRYPTOCard.BSIDAPI("SOFTWARE\CRYPTOCard\BlackShield ID\BSIDAPI")
            If objBSIDAPI.CheckServerStatus = 1 Then
                result = True
            End If
        Catch ex As Exception
            ' Errors are swallowed and reported as not alive, so LoginSafeNet moves on to the
            ' failover check instead of failing.
            Return False
        End Try

        Return result

    End Function


    ''' <summary>
    ''' Same test as PrimaryAuthServerAlive, against the client built with the "ServiceURL2"
    ''' argument. LoginSafeNet calls it only after the primary check has failed.
    ''' </summary>
    Function FailOverAuthServerAlive() As Boolean

        Dim result As Boolean = False

        Try
            Dim objBSIDAPI As CRYPTOCard.BSIDAPI
            objBSIDAPI = New CRYPTOCard.BSIDAPI("SOFTWARE\CRYPTOCard\BlackShield ID\BSIDAPI", "ServiceURL2")
            If objBSIDAPI.CheckServerStatus = 1 Then
                result = True
            End If
        Catch ex As Exception
            Return False
        End Try

        Return result

    End Function

#End Region

#Region "Duo Methods"

    ''' <summary>
    ''' First step of the Duo login. It loads the Duo keys from SystemSettings and finds the account
    ''' by DuoUserName. It then calls Duo's preauth and, when Duo answers "auth", sends an
    ''' asynchronous push and stores its txid in Session for LoginDuoPush to poll. No cookie is
    ''' issued here.
    ''' </summary>
    <HttpPost()>
    Function SendDuoPush(ByVal Username As String, ByVal DeviceName As String) As ActionResult

        Dim objJsonResponse As New JsonResponse
        objJsonResponse.Success = False
        ' The default reply covers every path that sets nothing else, including a preauth reply
        ' without a result key.
        objJsonResponse.Message = "Duo Username Not Known."
        objJsonResponse.ReturnFlag = ""

        If SystemSettings.MaintenanceModeUserID <> "" Then
            Dim objJsonResponse2 As New JsonResponse
            objJsonResponse2.Success = False
            objJsonResponse2.Message = "Maintenance Mode Enabled"
            objJsonResponse2.ReturnFlag = ""
            Return Json(objJsonResponse2)
        End If

        Dim SQLQuery As String = ""
        Dim IPAddress As String = ""
        Dim DeviceID As String = ""


        Dim DuoIntegrationKey As String = ""
        Dim DuoSecretKey As String = ""
        Dim DuoAPIHostName As String = ""

        '########################################################################
        ' Momentarily connect to the database/tables to retrieve System Settings
        Using dbHelperConnection As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            ' The keys are read over OleDb, with the SQLOLEDB provider prefixed to the same
            ' connection string. Each column is stored encrypted and decrypted here. If
            ' SystemSettings returns several rows, the last row read wins.
            dbHelperConnection.Open()

            SQLQuery = "SELECT DuoIntegrationKey, DuoSecretKey, DuoAPIHostName FROM [SystemSettings]"
            Dim dbHelperCommand As New OleDb.OleDbCommand(SQLQuery, dbHelperConnection)
            Dim dbHelperDataReader As OleDb.OleDbDataReader = dbHelperCommand.ExecuteReader

            If dbHelperDataReader.HasRows Then
                While dbHelperDataReader.Read

                    DuoIntegrationKey = Crypto.AES_Decrypt(Common.CheckNullByte(dbHelperDataReader("DuoIntegrationKey")))
                    DuoSecretKey = Crypto.AES_Decrypt(Common.CheckNullByte(dbHelperDataReader("DuoSecretKey")))
                    DuoAPIHostName = Crypto.AES_Decrypt(Common.CheckNullByte(dbHelperDataReader("DuoAPIHostName")))

                End While
            End If

            dbHelperDataReader.Dispose()
            dbHelperCommand.Dispose()
        End Using

        ' Checked before the username, so a missing Duo host never counts as a failed attempt.
        If DuoAPIHostName = "" Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Duo API Host not specified."
            Return Json(objJsonResponse)
        End If

        '########################################################################

        If Username = "" Then

            ' A blank username raises the counter. This method has no lockout check before this
            ' point, only the one at the end.
            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Username cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        Else

            '********************************************************************************************************************
            ' Getting User Specific Variables

            IPAddress = Common.GetIPAddress

            ' SQLQuery is reassigned with =, because it still holds the SystemSettings query.
            Using dbHelperConnection As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                dbHelperConnection.Open()

                Dim dbHelperCommand As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnection)
                SQLQuery = "SELECT UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords, DuoUserName, CultureInfo "
                SQLQuery += "FROM [UserAccounts] "
                SQLQuery += "WHERE (DuoUserName = @DuoUserName)"

                Dim cmd As SqlCommand
                cmd = New SqlCommand(SQLQuery, dbHelperConnection)
                cmd.Parameters.AddWithValue("@DuoUserName", Username)
                Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                If dbHelperDataReader.HasRows Then
                    ' Every row with this DuoUserName overwrites the Session fields in turn.
                    ' LoginDuoPush later signs in whichever UserID the last row left in Session.
                    While dbHelperDataReader.Read()

                        Session("UserID") = dbHelperDataReader("UserID").ToString
                        Session("FirstName") = dbHelperDataReader("FirstName").ToString
                        Session("Surname") = dbHelperDataReader("Surname").ToString
                        Session("MobileHomePage") = dbHelperDataReader("MobileHomePage").ToString
                        Session("MobileMaxRecords") = dbHelperDataReader("MobileMaxRecords").ToString

                        ' Query Account Policy Settings for this user
                        QueryUserAccountPolicySettings(Session("UserID"))

                        Session("DuoUserName") = dbHelperDataReader("DuoUserName").ToString
                        Session("UserCultureInfo") = dbHelperDataReader("CultureInfo").ToString

                    End While

                    '********************************************************************************************************************

                    '********************************************************************************************************************
                    ' Start Duo Authentication Transactions
                    Dim objDuoApi As New PasswordstateMobile.Duo.DuoApi(DuoIntegrationKey, DuoSecretKey, DuoAPIHostName)

                    ' One dictionary serves both Duo calls. Preauth sends username and ipaddr, and
                    ' the auth call adds factor, async and device to the same dictionary.
                    Dim params As New Dictionary(Of String, String)
                    params("username") = Username
                    Dim IpAddress2 As String = Common.GetIPAddress()

                    params("ipaddr") = IpAddress2

                    ' JSONApiCall posts to Duo's preauth endpoint, signed with the integration and
                    ' secret keys given to DuoApi above.
                    Dim Response1 = objDuoApi.JSONApiCall(Of Dictionary(Of String, Object))("POST", "/auth/v2/preauth", params)

                    If Response1.ContainsKey("result") Then
                        ' Only a preauth result of "auth" leads to a push. Any other result value
                        ' is audited as a failed login and alerted.
                        If Response1("result").ToString.ToLower = "auth" Then

                            params("factor") = "push"
                            ' With async set to "1", Duo answers straight away with a txid instead
                            ' of waiting for the user to respond. LoginDuoPush fetches the answer
                            ' later.
                            params("async") = "1"

                            If DeviceName = "" Then
                                ' With no device name, Duo picks the device itself ("auto").
                                ' Otherwise the typed name is matched against the devices list
                                ' returned by preauth.
                                params("device") = "auto"
                            Else
                                ' Get all user Devices first

                                Dim UsersDevices As New ArrayList

                                For Each item As KeyValuePair(Of String, Object) In Response1

                                    Dim parameter = item

                                    If parameter.Key = "devices" Then
                                        ' The devices value is cast to ArrayList. If preauth
                                        ' returned no devices key, the list stays empty and
                                        ' GetDeviceID returns an empty string.
                                        UsersDevices = DirectCast(parameter.Value, ArrayList)
                                    End If

                                Next

                                DeviceID = GetDeviceID(UsersDevices, DeviceName)

                                ' An empty id means no device had that name, so the push is not
                                ' sent and the attempt is audited and alerted.
                                If DeviceID = "" Then
                                    Session("UserID") = Username
                                    Session("FirstName") = "Unknown"
                                    Session("Surname") = "Unknown"
                                    Common.AddAuditing("Login Attempt Failed", "Failed 'Duo Push Mobile' login attempt for Username '" + Username + "' from the IP Address '" + IPAddress + "'. The Device '" + DeviceName + " could not be found for their account.", 0, 0, 1)
                                    objJsonResponse.Message = "Device not found."
                                    Common.SendFailedLoginAttemptAlert(Username, "Mobile Client")
                                Else
                                    params("device") = DeviceID
                                End If

                            End If

                            ' The push goes out when no device was named, or when a named device
                            ' was found. A named device that was not found skips the call.
                            If DeviceName = "" Or DeviceID <> "" Then
                                Dim Response2 = objDuoApi.JSONApiCall(Of Dictionary(Of String, Object))("POST", "/auth/v2/auth", params)
                                If Response2.ContainsKey("txid") Then
                                    ' The txid is what LoginDuoPush sends to auth_status. If the
                                    ' reply has no txid key, Success stays False and the default
                                    ' message is returned.
                                    Session("txid") = Response2("txid").ToString
                                    objJsonResponse.Success = True
                                    objJsonResponse.Message = "Push Notification Sent"
                                End If
                            End If

                        Else
                            ' Preauth gave a result other than "auth". The typed Duo name replaces
                            ' the matched UserID in Session.
                            Session("UserID") = Username
                            Session("FirstName") = "Unknown"
                            Session("Surname") = "Unknown"
                            Common.AddAuditing("Login Attempt Failed", "Failed 'Duo Push Authentication' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'.", 0, 0, 1)
                            Common.SendFailedLoginAttemptAlert(Username, "Mobile Client")
                            objJsonResponse.Message = "Incorrect Login Details. Please try again."
                        End If
                    End If

                Else

                    ' No account has this Duo name, so Duo is not contacted at all.
                    Session("UserID") = Username
                    Session("FirstName") = "Unknown"
                    Session("Surname") = "Unknown"

                    Common.AddAuditing("Login Attempt Failed", "Failed 'Duo Push Mobile' login attempt for Username '" + Username + "' from the IP Address '" + IPAddress + "'. This Duo Username is not currently recorded in the database.", 0, 0, 1)
                    objJsonResponse.Message = "Incorrect Login Details. Please try again."
                    Common.SendFailedLoginAttemptAlert(Username, "Mobile Client")

                End If
                dbHelperDataReader.Dispose()
            End Using
        End If

        ' Final threshold test; only a blank username raises the counter in this method.
        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Return Json(objJsonResponse)

    End Function


    ''' <summary>
    ''' Returns the id of the first Duo device whose name matches DeviceName, ignoring case, or an
    ''' empty string when none does. Each device is read as key/value pairs. The "device" value is
    ''' remembered, and a matching "name" takes whatever id was remembered last.
    ''' </summary>
    Function GetDeviceID(ByVal Devices As ArrayList, ByVal DeviceName As String) As String

        Dim Result As String = ""
        Dim DeviceID As String = ""

        ' Devices is expected to hold dictionaries of string keys to values, as enumerated by the
        ' inner loop.
        For Each item In Devices

            Dim parameters = item

            For Each item2 As KeyValuePair(Of String, Object) In parameters
                Dim parameter2 = item2
                ' The id is only picked up when the device key is enumerated before the name key.
                ' For example, pairs device=D1 then name=Phone yield D1 for the typed name
                ' "phone"; with the reverse order, the match finds an empty id.
                If parameter2.Key.ToString = "device" Then
                    DeviceID = parameter2.Value.ToString
                End If
                ' Result stays at the first match, so a later device with the same name does not
                ' replace it.
                If parameter2.Key.ToString = "name" Then
                    If Result = "" Then
                        If parameter2.Value.ToString.ToLower = DeviceName.ToLower Then
                            Result = DeviceID
                        End If
                    End If
                End If
            Next
            ' Reset for each device, so a name read before its own device key cannot take the
            ' previous device's id.
            DeviceID = ""
        Next

        Return Result

    End Function


    ''' <summary>
    ''' Second step of the Duo login, polled by the client. It asks Duo's auth_status about the txid
    ''' stored by SendDuoPush. "waiting" returns a failure with a waiting message so the client can
    ''' poll again, "allow" signs in the Session UserID chosen by SendDuoPush, and "deny" audits and
    ''' alerts. No posted data is read; the identity comes entirely from Session.
    ''' </summary>
    <HttpPost()>
    Function LoginDuoPush() As ActionResult

        Dim objJsonResponse As New JsonResponse
        objJsonResponse.Success = False
        objJsonResponse.Message = "Dou Authentication Failed."
        objJsonResponse.ReturnFlag = ""

        ' Lockout is checked first; this action has no maintenance-mode test.
        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Dim SQLQuery As String = ""
        Dim IPAddress As String = ""

        Dim DuoIntegrationKey As String = ""
        Dim DuoSecretKey As String = ""
        Dim DuoAPIHostName As String = ""


        '########################################################################
        ' Momentarily connect to the database/tables to retrieve System Settings
        Using dbHelperConnection As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            ' The Duo keys are read again on every poll, the same way as in SendDuoPush.
            dbHelperConnection.Open()

            SQLQuery = "SELECT DuoIntegrationKey, DuoSecretKey, DuoAPIHostName FROM [SystemSettings]"
            Dim dbHelperCommand As New OleDb.OleDbCommand(SQLQuery, dbHelperConnection)
            Dim dbHelperDataReader As OleDb.OleDbDataReader = dbHelperCommand.ExecuteReader

            If dbHelperDataReader.HasRows Then
                While dbHelperDataReader.Read

                    DuoIntegrationKey = Crypto.AES_Decrypt(Common.CheckNullByte(dbHelperDataReader("DuoIntegrationKey")))
                    DuoSecretKey = Crypto.AES_Decrypt(Common.CheckNullByte(dbHelperDataReader("DuoSecretKey")))
                    DuoAPIHostName = Crypto.AES_Decrypt(Common.CheckNullByte(dbHelperDataReader("DuoAPIHostName")))

                End While
            End If

            dbHelperDataReader.Dispose()
            dbHelperCommand.Dispose()
        End Using
        '########################################################################

        '********************************************************************************************************************
        ' Getting User Specific Variables

        IPAddress = Common.GetIPAddress

        '********************************************************************************************************************

        '********************************************************************************************************************
        ' Start Duo Authentication Transactions
        Dim objDuoApi As New PasswordstateMobile.Duo.DuoApi(DuoIntegrationKey, DuoSecretKey, DuoAPIHostName)

        Dim params As New Dictionary(Of String, String)
        ' Session("txid") is set to "" by the GET Login action and replaced by SendDuoPush.
        params("txid") = Session("txid")
        Dim IpAddress2 As String = Common.GetIPAddress()
        params("ipaddr") = IpAddress2

        ' An empty txid means no push has been sent in this session, so Duo is not called.
        If Session("txid") = "" Then
            objJsonResponse.Message = "Push Not Sent Yet"
        Else
            ' A GET to auth_status with the txid and caller IP.
            Dim Response = objDuoApi.JSONApiCall(Of Dictionary(Of String, Object))("GET", "/auth/v2/auth_status", params)

            If Response.ContainsKey("result") Then
                Dim ReturnResult As String = Response("result").ToString.ToLower
                Select Case ReturnResult
                    ' "waiting" leaves Success False. The client is expected to call again until
                    ' the result changes.
                    Case "waiting"
                        objJsonResponse.Message = "Waiting for Acceptance"
                    ' A denial blanks the names but keeps Session("UserID"), so the audit and
                    ' alert name the account the push was sent for.
                    Case "deny"
                        Session("FirstName") = "Unknown"
                        Session("Surname") = "Unknown"
                        objJsonResponse.Message = "Dou Authentication Failed"
                        Common.AddAuditing("Login Attempt Failed", "Failed 'Duo Push Authentication' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'.", 0, 0, 1)
                        Common.SendFailedLoginAttemptAlert(Session("UserID"), "Duo Push Authentication")
                    ' Approval sets the cookie for the Session UserID chosen by SendDuoPush. Any
                    ' other result value leaves the default failure reply.
                    Case "allow"
                        FormsAuthentication.SetAuthCookie(Session("UserID"), False)
                        objJsonResponse.Success = True
                        objJsonResponse.Message = "Login Successful"
                        objJsonResponse.ReturnFlag = Session("MobileHomePage")
                        Common.AddAuditing("Login Attempt Succeeded", "Successful 'Mobile' login for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'.", 0, 0, 1)
                End Select
            End If

        End If

        ' The counter is not changed in this method, so this test only reflects earlier attempts.
        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Return Json(objJsonResponse)

    End Function

#End Region

#Region "Google Methods"

    ''' <summary>
    ''' Google Authenticator sign-in. It resolves the typed ID with GetCorrectUserID, then loads and
    ''' decodes the account's GoogleTFSecretKey. The verification code is checked with GoogleTOTP
    ''' against that key, and the decoded key bytes are held in Session only while they are needed.
    ''' </summary>
    <HttpPost()>
    Function LoginGoogle(ByVal UserID As String, ByVal GoogleVerificationCode As String) As ActionResult

        Dim objJsonResponse As New JsonResponse
        objJsonResponse.Success = False
        objJsonResponse.Message = "Username or Code is invalid."
        objJsonResponse.ReturnFlag = ""

        If SystemSettings.MaintenanceModeUserID <> "" Then
            Dim objJsonResponse2 As New JsonResponse
            objJsonResponse2.Success = False
            objJsonResponse2.Message = "Maintenance Mode Enabled"
            objJsonResponse2.ReturnFlag = ""
            Return Json(objJsonResponse2)
        End If

        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Dim SQLQuery As String = ""
        Dim IPAddress As String = ""

        If UserID = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "UserID cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        ElseIf GoogleVerificationCode = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Code cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        Else

            IPAddress = Common.GetIPAddress

            ' newUserID is the typed ID, a domain-prefixed form of it, or empty when the domain
            ' search found no account. See GetCorrectUserID.
            Dim newUserID As String = GetCorrectUserID(UserID)

            ' Only the domain search can give an empty result; in the other two cases the typed ID
            ' comes back unchecked.
            If newUserID = "" Then
                Session("UserID") = UserID
                Session("FirstName") = "Unknown"
                Session("Surname") = "Unknown"
                Common.AddAuditing("Login Attempt Failed", "Failed 'Google Authenticator Mobile' login attempt for UserID '" + UserID + "' from the IP Address '" + IPAddress + "'. This UserID is not currently recorded in the database.", 0, 0, 1)
                objJsonResponse.Message = "UserID not found. Please try again."
                Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")
            Else
                ' SQLQuery is still empty here, so the appends below form the whole statement.
                Using dbHelperConnection As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    dbHelperConnection.Open()

                    Dim dbHelperCommand As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnection)
                    SQLQuery += "SELECT UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords, GoogleTFSecretKey, CultureInfo "
                    SQLQuery += "FROM [UserAccounts] "
                    SQLQuery += "WHERE UserID = @UserID "

                    Dim cmd As SqlCommand
                    cmd = New SqlCommand(SQLQuery, dbHelperConnection)
                    cmd.Parameters.AddWithValue("@UserID", newUserID)
                    Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                    ' In forms-based mode, or with a typed backslash, an ID with no account
                    ' reaches this point unchecked. With no rows, the default failure message is
                    ' returned and nothing is audited.
                    If dbHelperDataReader.HasRows Then
                        While dbHelperDataReader.Read()

                            Session("UserID") = dbHelperDataReader("UserID").ToString
                            Session("FirstName") = dbHelperDataReader("FirstName").ToString
                            Session("Surname") = dbHelperDataReader("Surname").ToString
                            Session("MobileHomePage") = dbHelperDataReader("MobileHomePage").ToString
                            Session("MobileMaxRecords") = dbHelperDataReader("MobileMaxRecords").ToString

                            ' Query Account Policy Settings for this user
                            QueryUserAccountPolicySettings(Session("UserID"))

                            ' ExtractGoogleTFSecretKey returns the decoded key bytes, or Nothing
                            ' when the stored value decodes to zero bytes. The next test treats
                            ' Nothing as an account without a key.
                            Session("GoogleTFSecretKey") = ExtractGoogleTFSecretKey("UserAccounts", "UserID", newUserID, "GoogleTFSecretKey", Crypto.AES_Decrypt(Common.CheckNullByte(dbHelperDataReader("GoogleTFSecretKey"))))
                            Session("UserCultureInfo") = dbHelperDataReader("CultureInfo").ToString

                            ' A new validator object is created for each row read.
                            Dim tfTOTP = New GoogleTOTP()

                            ' IsDBNull is tested too, although the value comes from
                            ' ExtractGoogleTFSecretKey rather than directly from the reader.
                            If Session("GoogleTFSecretKey") Is Nothing OrElse IsDBNull(Session("GoogleTFSecretKey")) Then
                                Session("UserID") = UserID
                                Session("FirstName") = "Unknown"
                                Session("Surname") = "Unknown"
                                Common.AddAuditing("Login Attempt Failed", "Failed 'Google Authenticator Mobile' login attempt for UserID '" + newUserID + "' from the IP Address '" + IPAddress + "'. The User does not have a Google Secret Key associated with their account.", 0, 0, 1)
                                objJsonResponse.Message = "No Secret Key"
                                Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")

                            ElseIf tfTOTP.IsValid(GoogleVerificationCode, Session("GoogleTFSecretKey")) = "True" Then

                                ' Success uses the UserID from the matched row. The typed ID is
                                ' used only on the failure branches.
                                FormsAuthentication.SetAuthCookie(Session("UserID"), False)
                                objJsonResponse.Success = True
                                objJsonResponse.Message = "Login Successful"
                                objJsonResponse.ReturnFlag = Session("MobileHomePage")
                                Common.AddAuditing("Login Attempt Succeeded", "Successful 'Mobile' login for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'.", 0, 0, 1)

                                ' The key bytes are removed from Session once the code has been
                                ' accepted.
                                Session("GoogleTFSecretKey") = Nothing

                            Else

                                ' A wrong code resets Session to the typed ID with "Unknown"
                                ' names. The counter is not raised.
                                Session("UserID") = UserID
                                Session("FirstName") = "Unknown"
                                Session("Surname") = "Unknown"
                                Common.AddAuditing("Login Attempt Failed", "Failed 'Google Authenticator Mobile' login attempt for UserID '" + newUserID + "' from the IP Address '" + IPAddress + "'. The Google Verification Code was incorrect.", 0, 0, 1)
                                objJsonResponse.Message = "Code Incorrect"
                                Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")
                            End If

                        End While
                    End If

                    dbHelperDataReader.Dispose()
                End Using

            End If

            ' Final threshold test; this method raises the counter only for blank input.
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        End If

    End Function


    ''' <summary>
    ''' Turns the decrypted column text into key bytes. Non-empty text is expected in two parts
    ''' separated by "¿", and only the part after the separator is Base64-decoded. Empty text gives
    ''' Nothing, and so does a value such as "xyz¿", whose second part is empty and decodes to zero
    ''' bytes.
    ''' </summary>
    Function ExtractGoogleTFSecretKey(ByVal Table As String, ByVal ControlFieldName As String, ByVal ControlFieldValue As String, ByVal PasswordFieldName As String, ByVal PasswordFieldValue As String) As Object

        Dim SaltValue As String = ""
        Dim EncryptedValue As String = ""

        ' Empty input skips the split, so both parts stay empty and the zero-length test below
        ' returns Nothing.
        If Len(PasswordFieldValue.ToString) = 0 Then
            SaltValue = ""
            EncryptedValue = ""
        Else
            ' Non-empty input needs at least one "¿", because the second element is read
            ' unconditionally.
            Dim Split() As String = PasswordFieldValue.Split("¿")
            SaltValue = Split(0)
            EncryptedValue = Split(1)
        End If

        ' This is the byte array that gets returned if there is no secret key for the user, so we need to test for this before returning it to the calling method, and handle it appropriately
        If Convert.FromBase64String(EncryptedValue).Length = 0 Then
            Return Nothing
        Else
            Return Convert.FromBase64String(EncryptedValue)
        End If

    End Function

#End Region

#Region "OTP Methods"

    ''' <summary>
    ''' One-time password sign-in for either time-based or counter-based codes. After resolving the
    ''' ID with GetCorrectUserID, it copies the account's OTP settings into Session.
    ''' TOTPAuthentication, TOTPPasswordValid and HOTPAuthentication read them from there, so these
    ''' Session writes must happen before either check runs.
    ''' </summary>
    <HttpPost()>
    Function LoginOtp(ByVal UserID As String, ByVal OneTimePassword As String) As ActionResult

        Dim objJsonResponse As New JsonResponse
        objJsonResponse.Success = False
        objJsonResponse.Message = "Username or Code is invalid."
        objJsonResponse.ReturnFlag = ""

        If SystemSettings.MaintenanceModeUserID <> "" Then
            Dim objJsonResponse2 As New JsonResponse
            objJsonResponse2.Success = False
            objJsonResponse2.Message = "Maintenance Mode Enabled"
            objJsonResponse2.ReturnFlag = ""
            Return Json(objJsonResponse2)
        End If

        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Dim SQLQuery As String = ""
        Dim IPAddress As String = ""

        If UserID = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "UserID cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        ElseIf OneTimePassword = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Password cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        Else

            IPAddress = Common.GetIPAddress

            ' Same resolution as LoginGoogle; only the domain search can return an empty ID.
            Dim newUserID As String = GetCorrectUserID(UserID)

            If newUserID = "" Then
                Session("UserID") = UserID
                Session("FirstName") = "Unknown"
                Session("Surname") = "Unknown"
                Common.AddAuditing("Login Attempt Failed", "Failed 'One-Time Password Mobile' login attempt for UserID '" + UserID + "' from the IP Address '" + IPAddress + "'. This UserID is not currently recorded in the database.", 0, 0, 1)
                objJsonResponse.Message = "UserID not found. Please try again."
                Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")
            Else
                Using dbHelperConnection As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    dbHelperConnection.Open()

                    Dim dbHelperCommand As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnection)
                    ' Besides the profile fields, the row supplies the time step, stored drift,
                    ' HOTP counter and digit count, type and encrypted secret used by the checks
                    ' below.
                    SQLQuery += "SELECT UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords, TOTPTimeStep, TOTPClockDrift, HOTPUserCounter, HOTPOTPDigits, OTPType, OTPSecretKey, CultureInfo "
                    SQLQuery += "FROM [UserAccounts] "
                    SQLQuery += "WHERE UserID = @UserID "

                    Dim cmd As SqlCommand
                    cmd = New SqlCommand(SQLQuery, dbHelperConnection)
                    cmd.Parameters.AddWithValue("@UserID", newUserID)
                    Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                    If dbHelperDataReader.HasRows Then
                        ' As in LoginGoogle, an ID that resolves but has no row falls through to
                        ' the default failure message without an audit.
                        While dbHelperDataReader.Read()

                            Session("UserID") = dbHelperDataReader("UserID").ToString
                            Session("FirstName") = dbHelperDataReader("FirstName").ToString
                            Session("Surname") = dbHelperDataReader("Surname").ToString
                            Session("MobileHomePage") = dbHelperDataReader("MobileHomePage").ToString
                            Session("MobileMaxRecords") = dbHelperDataReader("MobileMaxRecords").ToString

                            ' Query Account Policy Settings for this user
                            QueryUserAccountPolicySettings(Session("UserID"))

                            Session("SecretKey") = Common.ExtractPasswordValue("UserAccounts", "UserID", UserID, "OTPSecretKey", Crypto.AES_Decrypt(Common.CheckNullByte(dbHelperDataReader("OTPSecretKey"))))
                            Session("TOTPTimeStep") = dbHelperDataReader("TOTPTimeStep").ToString
                            Session("TOTPClockDrift") = dbHelperDataReader("TOTPClockDrift").ToString
                            Session("HOTPUserCounter") = dbHelperDataReader("HOTPUserCounter").ToString
                            Session("HOTPOTPDigits") = dbHelperDataReader("HOTPOTPDigits").ToString
                            Session("OTPType") = dbHelperDataReader("OTPType").ToString
                            Session("UserCultureInfo") = dbHelperDataReader("CultureInfo").ToString
                            ' Set by whichever check runs below; it starts False so a missing key
                            ' never counts as a pass.
                            Dim blnOTPAuthentication As Boolean = False

                            ' An empty secret fails the attempt before either generator is built.
                            If Session("SecretKey") = "" Then
                                Session("UserID") = UserID
                                Session("FirstName") = "Unknown"
                                Session("Surname") = "Unknown"
                                Common.AddAuditing("Login Attempt Failed", "Failed 'One-Time Password Mobile' login attempt for UserID '" + newUserID + "' from the IP Address '" + IPAddress + "'. The User does not have a Secret Key associated with their account.", 0, 0, 1)
                                objJsonResponse.Message = "No Secret Key"
                                Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")

                            Else
                                ' OTPType "0" and "2" use the time-based check. Every other value,
                                ' including an empty one, uses the counter-based check.
                                If Session("OTPType") = "0" Or Session("OTPType") = "2" Then
                                    blnOTPAuthentication = TOTPAuthentication(OneTimePassword)
                                Else
                                    blnOTPAuthentication = HOTPAuthentication(OneTimePassword)
                                End If

                                ' Either check may already have written a new drift or counter to
                                ' UserAccounts before this result is read.
                                If blnOTPAuthentication = True Then

                                    FormsAuthentication.SetAuthCookie(Session("UserID"), False)
                                    objJsonResponse.Success = True
                                    objJsonResponse.Message = "Login Successful"
                                    objJsonResponse.ReturnFlag = Session("MobileHomePage")
                                    Common.AddAuditing("Login Attempt Succeeded", "Successful 'Mobile' login for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'.", 0, 0, 1)
                                    ' Session("GoogleTFSecretKey") is cleared here as well. The
                                    ' OTP secret itself stays in Session("SecretKey") until the
                                    ' Remove call at the end.
                                    Session("GoogleTFSecretKey") = Nothing
                                Else

                                    ' This occurs on a wrong password
                                    Session("UserID") = UserID
                                    ' A wrong code resets Session to the typed ID with "Unknown"
                                    ' names. The counter is not raised.
                                    Session("FirstName") = "Unknown"
                                    Session("Surname") = "Unknown"
                                    Common.AddAuditing("Login Attempt Failed", "Failed 'One-Time Password Mobile' login attempt for UserID '" + newUserID + "' from the IP Address '" + IPAddress + "'. The One-Time Password was incorrect.", 0, 0, 1)
                                    objJsonResponse.Message = "Password Incorrect"
                                    Common.SendFailedLoginAttemptAlert(UserID, "Mobile Client")

                                End If

                            End If

                        End While
                    End If

                    dbHelperDataReader.Dispose()
                End Using

            End If

            ' On the lockout branch the method returns before the Remove call, so
            ' Session("SecretKey") is left in place there.
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            Else
                ' Session("SecretKey") is removed only after both checks have read it.
                Session.Remove("SecretKey")
                Return Json(objJsonResponse)
            End If

        End If

    End Function

#End Region

#Region "TOTP Methods"

    ''' <summary>
    ''' Tries the code at whole-minute clock offsets, starting from the user's stored drift. With
    ''' TOTPClockDrift 2 and TOTPMaxClockDrift 5, it tests offsets of 2 to 7 minutes, that is 120 to
    ''' 420 seconds, and stops at the first match. Offsets below the stored drift are never tried.
    ''' </summary>
    Function TOTPAuthentication(ByVal OneTimePassword As String) As Boolean

        Dim Result As Boolean = False

        ' TOTPMaxClockDrift bounds how many minutes past the stored drift are searched, not an
        ' absolute offset.
        Dim maximumclockdrift As Integer = SystemSettings.TOTPMaxClockDrift           ' Value in minutes
        Dim clockdrift As Integer = CInt(Session("TOTPClockDrift"))
        Dim globaltimestep = CInt(Session("TOTPTimeStep"))

        ' With a stored drift of 0 the search starts at the current time, which therefore gets
        ' checked first.
        Dim start As Integer = 0 + clockdrift           ' we need to check what the Session value stored in the database before trying new times
        Dim [end] As Integer = maximumclockdrift + clockdrift

        'This code will check the current time/time step first (only works out based on the offset value set in system settings though, but pushes this authentication to the top of the order) 
        For i As Integer = start To [end]
            ' TOTPPasswordValid takes the offset in seconds, hence the multiplication by 60.
            If TOTPPasswordValid(OneTimePassword, globaltimestep, i * 60) = True Then
                ' A match at the stored drift, or one minute above it, leaves the database alone.
                ' A match further out saves the new minute count: a match at i = 5 with stored
                ' drift 2 stores "5", so the next login starts its search there.
                If i <> clockdrift And i <> (clockdrift + 1) Then
                    UpdateUsersTOTPClockDrift(Session("UserID"), i.ToString)
                End If
                Result = True
                Exit For
            End If
        Next

        Return Result

    End Function


    ''' <summary>
    ''' Checks the code for one clock offset, using a six-digit time-based generator from OathNet.
    ''' The current UTC time is shifted by ClockDrift seconds. The code is then validated at nine
    ''' points from 60 seconds before to 60 seconds after that time, in 15-second steps, with
    ''' TimeStep as the period. Returns True at the first point that validates.
    ''' </summary>
    Function TOTPPasswordValid(ByVal OneTimePassword As String, ByVal TimeStep As Integer, ByVal ClockDrift As Integer) As Boolean

        Dim SecretKey As String = Session("SecretKey")
        Dim passwordToValidate As String = OneTimePassword
        Dim passwordIsValid As Boolean = False

        ' The secret is read from Session, so LoginOtp must have stored it before this runs.
        Dim key As New OathNet.Key(SecretKey)
        Dim otpLength As Integer = 6
        Dim totp As New OathNet.TimeBasedOtpGenerator(key, otpLength)
        ' Half-width of the scan around the shifted time, in seconds; together with the 15-second
        ' step it gives the nine validation points.
        Dim windowSize As Integer = 60 ' 1 minute

        ' This is the TimeStep that the Otp was originally generated with
        Dim timeWindow As Long = TimeStep - windowSize - ClockDrift

        Dim dateTimeGenerated As DateTime
        ' The generator works in UTC, so the local clock is converted before the drift is added.
        dateTimeGenerated = Now.ToUniversalTime
        dateTimeGenerated = dateTimeGenerated.AddSeconds(ClockDrift)

        ' TimeStep is in seconds. For example, a stored TOTPTimeStep of 30 gives a 30-second
        ' period.
        Dim ts As TimeSpan = TimeSpan.FromSeconds(TimeStep)
        Dim processTime As DateTime = dateTimeGenerated

        ' i runs -60, -45, -30, -15, 0, 15, 30, 45, 60.
        For i As Integer = -windowSize To windowSize Step 15

            ' Each point is checked independently; the first success ends the scan.
            passwordIsValid = totp.ValidateOtp(passwordToValidate, processTime.AddSeconds(i), ts, TimeStep)

            If passwordIsValid = True Then
                Exit For
            End If
        Next

        Return passwordIsValid

    End Function


    ''' <summary>
    ''' Saves the minute offset found by TOTPAuthentication to the user's account.
    ''' </summary>
    Sub UpdateUsersTOTPClockDrift(ByVal UserID As String, ByVal TOTPClockDrift As String)

        Dim SQLQuery As String = ""
        Dim dbHelperConnectionAudit = New OleDb.OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        ' OleDb uses positional ? markers, so parameters must be added in the order they appear in
        ' the SQL: drift first, then UserID. The names given to AddWithValue are ignored.
        SQLQuery = "UPDATE [UserAccounts] SET TOTPClockDrift = ? WHERE (UserID = ?)"
        Dim dbHelperCommandAudit = New OleDb.OleDbCommand(SQLQuery, dbHelperConnectionAudit)
        ' The drift is bound as the string built by TOTPAuthentication; the database converts it
        ' for the column.
        dbHelperCommandAudit.Parameters.AddWithValue("TOTPClockDrift", TOTPClockDrift)
        dbHelperCommandAudit.Parameters.AddWithValue("UserID", UserID)
        dbHelperConnectionAudit.Open()
        dbHelperCommandAudit.ExecuteNonQuery()
        dbHelperConnectionAudit.Close()
        dbHelperCommandAudit.Dispose()
        dbHelperConnectionAudit.Dispose()

    End Sub

#End Region

#Region "HOTP Methods"

    ''' <summary>
    ''' Counter-based check. It generates codes for counters from the stored HOTPUserCounter through
    ''' HOTPUserCounter plus HOTPLookAheadWindowSize and accepts the first exact match. With counter
    ''' 10 and window 5 it tries 10 to 15, six values. A match at 12 stores 13, so codes for 10 to
    ''' 12 are not accepted afterwards.
    ''' </summary>
    Function HOTPAuthentication(ByVal OneTimePassword As String) As Boolean

        Dim Result As Boolean = False

        Dim SecretKey As String = Session("SecretKey")
        Dim passwordToValidate As String = OneTimePassword

        Dim key As New OathNet.Key(SecretKey)
        ' The code length comes from the account's HOTPOTPDigits, unlike the fixed six digits used
        ' by TOTPPasswordValid.
        Dim otpLength As Integer = Session("HOTPOTPDigits")

        ' The window is added to the stored counter, so it counts extra codes beyond the current
        ' one.
        Dim lookAheadWindow = SystemSettings.HOTPLookAheadWindowSize
        Dim UserCounter As Integer = Session("HOTPUserCounter")
        Dim password As String = ""
        Dim passwordFound As Boolean = False
        Dim CurrentCounter As Integer = 0

        ' Both loop bounds include their values, so the window gives lookAheadWindow plus one
        ' candidates.
        For i = (0 + UserCounter) To (lookAheadWindow + UserCounter)

            CurrentCounter = i

            ' The Exit For below already stops the loop on a match, so passwordFound is never True
            ' on a later pass.
            If passwordFound = False Then
                Dim hotp As New OathNet.CounterBasedOtpGenerator(key, otpLength)
                password = hotp.GenerateOtp(i)
                ' The comparison is between strings, so leading zeros must match exactly.
                If OneTimePassword = password Then
                    Result = True
                    passwordFound = True
                    ' The stored counter moves to one past the match, which retires that code and
                    ' every earlier one.
                    UpdateUsersHOTPCounter(Session("UserID"), (CurrentCounter + 1).ToString)
                    Exit For
                End If
            End If

        Next

        Return Result

    End Function


    ''' <summary>
    ''' Saves the next usable HOTP counter for the account.
    ''' </summary>
    Sub UpdateUsersHOTPCounter(ByVal UserID As String, ByVal HOTPUserCounter As String)

        Dim SQLQuery As String = ""
        Dim dbHelperConnectionAudit = New OleDb.OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        ' Positional ? markers again: the counter is added first, then the UserID, matching their
        ' order in the SQL.
        SQLQuery = "UPDATE [UserAccounts] SET HOTPUserCounter = ? WHERE (UserID = ?)"
        Dim dbHelperCommandAudit = New OleDb.OleDbCommand(SQLQuery, dbHelperConnectionAudit)
        dbHelperCommandAudit.Parameters.AddWithValue("HOTPUserCounter", HOTPUserCounter)
        dbHelperCommandAudit.Parameters.AddWithValue("UserID", UserID)
        dbHelperConnectionAudit.Open()
        dbHelperCommandAudit.ExecuteNonQuery()
        dbHelperConnectionAudit.Close()
        dbHelperCommandAudit.Dispose()
        dbHelperConnectionAudit.Dispose()

    End Sub

#End Region

#Region "RADIUS Methods"

    ''' <summary>
    ''' RADIUS sign-in. The typed name is mapped to a UserID through UserAccounts.RADIUSUserName,
    ''' and the RADIUS server settings are loaded into Session. The typed name and password are then
    ''' sent to the server in an Access-Request, and only an Access-Accept reply signs the user in.
    ''' </summary>
    <HttpPost()>
    Function LoginRADIUS(ByVal UserName As String, ByVal Password As String) As ActionResult

        Dim objJsonResponse As New JsonResponse
        objJsonResponse.Success = False
        objJsonResponse.Message = "Username or Password is invalid."
        objJsonResponse.ReturnFlag = ""

        If SystemSettings.MaintenanceModeUserID <> "" Then
            Dim objJsonResponse2 As New JsonResponse
            objJsonResponse2.Success = False
            objJsonResponse2.Message = "Maintenance Mode Enabled"
            objJsonResponse2.ReturnFlag = ""
            Return Json(objJsonResponse2)
        End If

        If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
            objJsonResponse.Success = False
            objJsonResponse.Message = "Brute Force Lockout."
            Return Json(objJsonResponse)
        End If

        Dim SQLQuery As String = ""
        Dim IPAddress As String = ""


        ' Blank-input counting matches the other login actions.
        If UserName = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Username cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        ElseIf Password = "" Then

            Session("LoginFailureCount") += 1
            objJsonResponse.Success = False
            objJsonResponse.Message = "Password cannot be blank."
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            End If

            Return Json(objJsonResponse)

        Else

            IPAddress = Common.GetIPAddress

            ' Returns "" when no account has this RADIUS name.
            Dim RADIUSUserName As String = QueryUsersRADIUSName(UserName)

            ' An unknown RADIUS name is refused before any server settings are loaded or any
            ' packet is sent.
            If RADIUSUserName = "" Then
                Session("UserID") = UserName
                Session("FirstName") = "Unknown"
                Session("Surname") = "Unknown"
                Common.AddAuditing("Login Attempt Failed", "Failed 'RADIUS Authenticator Mobile' login attempt for RADIUS Username '" + UserName + "' from the IP Address '" + IPAddress + "'. The RADIUS Username is not currently recorded in the database.", 0, 0, 1)
                objJsonResponse.Message = "Username not found. Please try again."
                Common.SendFailedLoginAttemptAlert(UserName, "Mobile Client")
            Else

                ' The second lookup reads the profile fields for the UserID just found.
                Using dbHelperConnection As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    dbHelperConnection.Open()

                    Dim dbHelperCommand As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnection)
                    SQLQuery += "SELECT UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords "
                    SQLQuery += "FROM [UserAccounts] "
                    SQLQuery += "WHERE UserID = @UserID "

                    Dim cmd As SqlCommand
                    cmd = New SqlCommand(SQLQuery, dbHelperConnection)
                    cmd.Parameters.AddWithValue("@UserID", RADIUSUserName)
                    Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                    If dbHelperDataReader.HasRows Then
                        While dbHelperDataReader.Read()

                            ' The UserID from the row goes into Session; it is the identity the
                            ' cookie will carry if the server accepts.
                            Session("UserID") = dbHelperDataReader("UserID").ToString
                            Session("FirstName") = dbHelperDataReader("FirstName").ToString
                            Session("Surname") = dbHelperDataReader("Surname").ToString
                            Session("MobileHomePage") = dbHelperDataReader("MobileHomePage").ToString
                            Session("MobileMaxRecords") = dbHelperDataReader("MobileMaxRecords").ToString

                            ' Query Account Policy Settings for this user
                            QueryUserAccountPolicySettings(Session("UserID"))

                            ' Must run before AuthenticateRADIUS, which reads the server settings
                            ' from Session and then removes them.
                            QueryRADIUSSessionVariables()

                            ' The RADIUS server receives the typed RADIUS name, not the UserID.
                            ' The Boolean result is compared with the text "True" under late
                            ' binding, which holds only when the result is True.
                            If AuthenticateRADIUS(UserName, Password) = "True" Then

                                FormsAuthentication.SetAuthCookie(Session("UserID"), False)
                                objJsonResponse.Success = True
                                objJsonResponse.Message = "Login Successful"
                                objJsonResponse.ReturnFlag = Session("MobileHomePage")
                                Common.AddAuditing("Login Attempt Succeeded", "Successful 'Mobile' login for UserID '" & Session("UserID") & "' from the IP Address '" & IPAddress & "'.", 0, 0, 1)

                            Else
                                ' A rejection puts the typed RADIUS name back into Session with
                                ' "Unknown" names. The counter is not raised.
                                Session("UserID") = UserName
                                Session("FirstName") = "Unknown"
                                Session("Surname") = "Unknown"
                                Common.AddAuditing("Login Attempt Failed", "Failed 'RADIUS Authenticator Mobile' login attempt for UserID '" + RADIUSUserName + "' from the IP Address '" + IPAddress + "'. The RADIUS password was incorrect.", 0, 0, 1)
                                objJsonResponse.Message = "Password Incorrect"
                                Common.SendFailedLoginAttemptAlert(UserName, "Mobile Client")
                            End If

                        End While
                    End If

                    dbHelperDataReader.Dispose()
                End Using

            End If

            ' Final threshold test; this method raises the counter only for blank input.
            If Session("LoginFailureCount") >= SystemSettings.MobileBrutForceAttempts Then
                objJsonResponse.Success = False
                objJsonResponse.Message = "Brute Force Lockout."
                Return Json(objJsonResponse)
            Else
                Return Json(objJsonResponse)
            End If

        End If

    End Function


    ''' <summary>
    ''' Builds a RADIUS client from the Session settings loaded by QueryRADIUSSessionVariables and
    ''' sends one Access-Request, with the configured number of retries. It returns True only when
    ''' the reply packet is an Access-Accept. The settings are removed from Session after the send.
    ''' </summary>
    Function AuthenticateRADIUS(ByVal UserName As String, ByVal Password As String) As Boolean

        Dim Result As Boolean = False

        Dim RADIUSSecret As String = Session("RADIUSSecret")
        ' The request's source address is the last entry in the local host's DNS address list.
        ' Which address that is depends on the machine's adapters and the order DNS returns them.
        Dim IPAddressToSendRequestFrom As String = Dns.GetHostEntry(Dns.GetHostName).AddressList.Last().ToString()
        ' Server address and port come from Session as text; the client constructor receives them
        ' as given.
        Dim ServerIP As String = Session("RADIUSServerIP")
        Dim ServerPort As String = Session("RADIUSServerPort")
        ' Timeouts are stored in seconds and converted to milliseconds, so 5 becomes 5000. The
        ' values pass through String locals and are converted back with CInt when assigned to the
        ' client.
        Dim SendTimeout As String = CInt(Session("RADIUSSendTimeout") * 1000)
        Dim ReceiveTimeout As String = CInt(Session("RADIUSReceiveTimeout") * 1000)
        Dim RADIUSTTL As String = Session("RADIUSTTL")
        Dim Retries As String = Session("RADIUSRetries")
        Dim PapUsername = UserName
        Dim PapPassword = Password

        ' Create a RADIUS client speaking to the RADIUSServer
        Dim client As New Ais.Net.Radius.Client(ServerIP, ServerPort, RADIUSSecret)

        ' Set some properties
        client.SendTimeout = CInt(SendTimeout)
        client.ReceiveTimeout = CInt(ReceiveTimeout)
        ' The TTL setting must fit in a Short for the CShort conversion.
        client.Ttl = CShort(RADIUSTTL)

        ' Set some RADIUS attributes
        Dim request As New Ais.Net.Radius.AccessRequest(IPAddressToSendRequestFrom, Ais.Net.Radius.Attributes.ServiceType.FramedUser, PapUsername, PapPassword, client)

        ' Send a request
        If client.Send(request, True, CInt(Retries)).Packet.PacketType = Ais.Net.Radius.PacketType.AccessAccept Then

            ' Any reply other than Access-Accept, such as Access-Reject, leaves the result False.
            Result = True

        End If

        ' Clears the server settings, including the decrypted shared secret, from Session once the
        ' exchange is over.
        RemoveSessionVariables()

        Return Result

    End Function


    ''' <summary>
    ''' Removes the seven RADIUS setting keys written by QueryRADIUSSessionVariables. This list must
    ''' stay in step with the keys that method writes.
    ''' </summary>
    Sub RemoveSessionVariables()

        Session.Remove("RADIUSServerIP")
        Session.Remove("RADIUSServerPort")
        Session.Remove("RADIUSSecret")
        Session.Remove("RADIUSRetries")
        Session.Remove("RADIUSSendTimeout")
        Session.Remove("RADIUSReceiveTimeout")
        Session.Remove("RADIUSTTL")

    End Sub


    ''' <summary>
    ''' Copies the RADIUS server settings from SystemSettings into Session, decrypting the shared
    ''' secret. Numeric columns are stored as text and converted later by AuthenticateRADIUS.
    ''' </summary>
    Sub QueryRADIUSSessionVariables()

        Dim SQLQuery As String = ""

        Using dbHelperConnection As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            dbHelperConnection.Open()

            Dim dbHelperCommand As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnection)
            SQLQuery = "SELECT RADIUSServerIP, RADIUSServerPort, RADIUSSecret, RADIUSRetries, RADIUSSendTimeout, RADIUSReceiveTimeout, RADIUSTTL "
            SQLQuery += "FROM [SystemSettings]"

            dbHelperCommand = New SqlCommand(SQLQuery, dbHelperConnection)

            Dim dbHelperDataReader As SqlDataReader = dbHelperCommand.ExecuteReader()

            ' With no rows, nothing is written and the keys keep whatever values Session already
            ' held.
            If dbHelperDataReader.HasRows Then

                While dbHelperDataReader.Read()

                    Session("RADIUSServerIP") = dbHelperDataReader("RADIUSServerIP").ToString
                    Session("RADIUSServerPort") = dbHelperDataReader("RADIUSServerPort").ToString
                    ' The secret is decrypted the same way as the Duo keys, then held in Session
                    ' until RemoveSessionVariables runs.
                    Session("RADIUSSecret") = Crypto.AES_Decrypt(Common.CheckNullByte(dbHelperDataReader("RADIUSSecret")))
                    Session("RADIUSRetries") = dbHelperDataReader("RADIUSRetries").ToString
                    Session("RADIUSSendTimeout") = dbHelperDataReader("RADIUSSendTimeout").ToString
                    Session("RADIUSReceiveTimeout") = dbHelperDataReader("RADIUSReceiveTimeout").ToString
                    Session("RADIUSTTL") = dbHelperDataReader("RADIUSTTL").ToString

                End While
            End If

            dbHelperDataReader.Dispose()
            dbHelperCommand.Dispose()
        End Using

    End Sub


    ''' <summary>
    ''' Maps a RADIUS user name to its UserID. It returns "" when no account has that name, and the
    ''' last row read when several do.
    ''' </summary>
    Function QueryUsersRADIUSName(ByVal RADIUSUsername As String) As String

        Dim SQLQuery As String = ""
        Dim result As String = ""

        Using dbHelperConnection As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            dbHelperConnection.Open()

            Dim dbHelperCommand As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnection)
            SQLQuery = "SELECT UserID FROM [UserAccounts] WHERE RADIUSUserName = @RADIUSUserName"

            dbHelperCommand = New SqlCommand(SQLQuery, dbHelperConnection)
            dbHelperCommand.Parameters.AddWithValue("@RADIUSUserName", RADIUSUsername)

            Dim dbHelperDataReader As SqlDataReader = dbHelperCommand.ExecuteReader()

            If dbHelperDataReader.HasRows Then

                While dbHelperDataReader.Read()
                    ' Each row overwrites the result, so with duplicate RADIUS names the last row
                    ' read wins.
                    result = dbHelperDataReader("UserID").ToString
                End While

            End If

            dbHelperDataReader.Dispose()
            dbHelperCommand.Dispose()

        End Using

        Return result

    End Function

#End Region

#Region "Misc Methods"

    ''' <summary>
    ''' Turns the ID a user typed into the UserID to use. The text comes back unchanged when it
    ''' contains a backslash or when the site uses forms-based authentication. Otherwise the result
    ''' is the first DOMAIN\ID, in ADDomains order, that exists in UserAccounts, or "" when none
    ''' does. Only the domain search checks that an account exists.
    ''' </summary>
    Function GetCorrectUserID(ByVal UserID As String) As String

        Dim SQLQuery As String = ""
        Dim ADDomainNetBIOS As String = ""
        Dim result As String = ""
        Dim UserFound As Boolean = False

        ' If the User is putting the Domain prefix in for authentication - then just query/authenticate the UserID as per normal
        If UserID.IndexOf("\") <> -1 Then

            ' A typed prefix is trusted as given; no lookup confirms the account.
            Return UserID

        ElseIf SystemSettings.FormsBasedAuthentication = True Then

            ' In forms-based mode, IDs are never domain-qualified here.
            Return UserID

        Else

            ' Same two-connection pattern as the login actions: the outer reader over ADDomains
            ' stays open while each candidate is looked up on its own connection.
            Using dbHelperConnection As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                dbHelperConnection.Open()

                Dim dbHelperCommand As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnection)
                SQLQuery += "SELECT * "
                SQLQuery += "FROM [ADDomains] "
                SQLQuery += "ORDER BY DefaultDomain DESC"

                Dim cmd As SqlCommand
                cmd = New SqlCommand(SQLQuery, dbHelperConnection)
                Dim dbHelperDataReader As SqlDataReader = cmd.ExecuteReader()

                ' Every domain row is visited, even after a match, because the loop has no early
                ' exit; later matches are ignored.
                While dbHelperDataReader.Read()

                    Using dbHelperConnectionMain As SqlConnection = New SqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                        dbHelperConnectionMain.Open()

                        Dim dbHelperCommandMain As SqlCommand = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                        SQLQuery = "SELECT UserID, FirstName, Surname, MobileHomePage, MobileMaxRecords, CultureInfo "
                        SQLQuery += "FROM [UserAccounts] "
                        SQLQuery += "WHERE UserID = @UserID "

                        Dim cmd2 As SqlCommand
                        cmd2 = New SqlCommand(SQLQuery, dbHelperConnectionMain)
                        ADDomainNetBIOS = dbHelperDataReader("ADDomainNetBIOS").ToString + "\" + UserID
                        cmd2.Parameters.AddWithValue("@UserID", ADDomainNetBIOS)

                        Dim dbHelperDataReaderMain As SqlDataReader = cmd2.ExecuteReader()

                        If dbHelperDataReaderMain.HasRows Then
                            While dbHelperDataReaderMain.Read()
                                If UserFound = False Then
                                    UserFound = True
                                    result = ADDomainNetBIOS
                                End If
                            End While
                        End If

                        dbHelperDataReaderMain.Dispose()
                    End Using

                End While
                dbHelperDataReader.Dispose()
            End Using
        End If

        Return result

    End Function


    ''' <summary>
    ''' Overrides Session("MobileHomePage") and Session("MobileMaxRecords") with values from enabled
    ''' account policies that apply to the user. Callers set both keys from UserAccounts first and
    ''' call this afterwards, so a non-empty policy value replaces the user's own value. An empty
    ''' policy value leaves the existing one.
    ''' </summary>
    Sub QueryUserAccountPolicySettings(ByVal UserID As String)

        ' This method will inspect the Account Policies for this user, based on their Group Memberships etc., and apply any User configured settings to the Account Policies
        ' Once this is done, we can use the Account Policy settings as the master list of settings to check against.

        ' Query for new style of checks using Account Policies
        Dim SQLQuery As String = ""

        Dim dbHelperConnection As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=SQLOLEDB;" + System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        dbHelperConnection.Open()

        Dim dbHelperCommand As OleDb.OleDbCommand
        ' Three queries joined by UNION ALL. The first takes policies granted directly to the user
        ' through the ACL. The second takes policies granted to a security group the user belongs
        ' to. The third takes policies whose ACL entry has UserID '0' and SecurityGroupID 0. That
        ' third part pairs UserAccounts with the policies without a filter on the user, so it
        ' yields one row per account for each such policy, and duplicates are kept.
        SQLQuery = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccountPolicies.* "
        SQLQuery += "FROM [UserAccountPolicies] "
        SQLQuery += "LEFT OUTER JOIN [UserAccountPoliciesACL] ON UserAccountPoliciesACL.UserAccountPolicyID = UserAccountPolicies.UserAccountPolicyID "
        SQLQuery += "INNER JOIN [UserAccounts] ON UserAccounts.UserID = UserAccountPoliciesACL.UserID "
        SQLQuery += "WHERE (UserAccountPolicies.Enabled = 1) AND (UserAccounts.UserID = ?) "
        SQLQuery += "UNION ALL "
        SQLQuery += "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccountPolicies.* "
        SQLQuery += "FROM [UserAccountPolicies] "
        SQLQuery += "LEFT OUTER JOIN [UserAccountPoliciesACL] ON UserAccountPoliciesACL.UserAccountPolicyID = UserAccountPolicies.UserAccountPolicyID "
        SQLQuery += "LEFT OUTER JOIN SecurityGroupsMembership ON SecurityGroupsMembership.SecurityGroupID = UserAccountPoliciesACL.SecurityGroupID "
        SQLQuery += "INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityGroupsMembership.UserID "
        SQLQuery += "WHERE (UserAccountPolicies.Enabled = 1) AND (SecurityGroupsMembership.UserID = ?) "
        SQLQuery += "UNION ALL "
        SQLQuery += "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccountPolicies.* "
        SQLQuery += "FROM [UserAccounts], [UserAccountPolicies] "
        SQLQuery += "INNER JOIN [UserAccountPoliciesACL] ON UserAccountPoliciesACL.UserAccountPolicyID = UserAccountPolicies.UserAccountPolicyID "
        SQLQuery += "WHERE (UserAccountPolicies.Enabled = 1) AND (UserAccountPoliciesACL.UserID = '0') AND (UserAccountPoliciesACL.SecurityGroupID = 0) "
        ' Rows are sorted by UserID, and each non-empty value overwrites the one before. The value
        ' left in Session comes from the last row in this order.
        SQLQuery += "ORDER BY UserAccounts.UserID"

        dbHelperCommand = New OleDb.OleDbCommand(SQLQuery, dbHelperConnection)
        ' There are two ? markers, one in each of the first two parts, so the UserID is bound
        ' twice, in order. OleDb ignores the parameter names.
        dbHelperCommand.Parameters.AddWithValue("@UserID", UserID)
        dbHelperCommand.Parameters.AddWithValue("@UserID", UserID)

        Dim dbHelperDataReader As OleDb.OleDbDataReader = dbHelperCommand.ExecuteReader()

        ' No matching rows leaves both Session values as the callers set them.
        If dbHelperDataReader.HasRows Then

            While dbHelperDataReader.Read()

                ' Both columns are tested as text, so a NULL or empty policy value never
                ' overwrites what is already in Session.
                If dbHelperDataReader("MobileHomePage").ToString <> "" Then
                    Session("MobileHomePage") = dbHelperDataReader("MobileHomePage").ToString
                End If
                If dbHelperDataReader("MobileMaxRecords").ToString <> "" Then
                    Session("MobileMaxRecords") = dbHelperDataReader("MobileMaxRecords").ToString
                End If

            End While

        End If

        dbHelperDataReader.Dispose()
        dbHelperCommand.Dispose()
        dbHelperConnection.Dispose()

    End Sub

#End Region

End Class
