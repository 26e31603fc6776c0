' The settings and shared state the mobile site's code and views read: filled from [SystemSettings]
' and [EmailTemplates] by Common, and from the web-server check in Common.ValidateWebServerHostName.

''' <summary>System settings, one set per application domain (Common.QuerySystemSettings fills it).</summary>
Public Class SystemSettings
    ''' <summary>
    ''' Every property is Shared, so all requests and sessions in the application domain read and
    ''' write one copy; a value set by one request is seen by all.
    ''' </summary>
    Public Shared Property Version As String
    Public Shared Property MobileAppBuildNo As String
    Public Shared Property MobileBuildNo As String
    Public Shared Property CultureInfo As String
    Public Shared Property FormsBasedAuthentication As Boolean
    ''' <summary>
    ''' Short, not Integer, so a value read into it must fit in -32768 to 32767.
    ''' </summary>
    Public Shared Property BadPasswordStrengthIndicator As Short
    Public Shared Property ValidateADPasswordsInSync As Boolean
    Public Shared Property MobileAccessEnabled As Boolean
    Public Shared Property MobileTimeout As Integer
    Public Shared Property MobileBrutForceAttempts As Integer
    Public Shared Property FailedLoginAttemptsAlert As Boolean
    Public Shared Property FailedLoginThresholdCount As Integer
    Public Shared Property FailedLoginThresholdTime As Integer
    Public Shared Property ForceSSL As Boolean
    Public Shared Property TempPinCodeLength As Integer
    Public Shared Property TempPinCodeExpires As Integer
    Public Shared Property MailServer As String
    Public Shared Property MailServerPort As String
    Public Shared Property MailTLS As Boolean
    Public Shared Property MB_SendViaMB As Boolean
    Public Shared Property MB_UserName As String
    ''' <summary>
    ''' MB_Password, ProxyPassword and the two key properties below hold secrets for the whole
    ''' application domain, not per user.
    ''' </summary>
    Public Shared Property MB_Password As String
    Public Shared Property MB_DomainName As String
    Public Shared Property MB_SMTPAddress As String
    Public Shared Property ProxyServer As String
    Public Shared Property ProxyUserName As String
    Public Shared Property ProxyPassword As String
    Public Shared Property SiteURL As String
    Public Shared Property MobileAuthenticationOption As String
    Public Shared Property AuthAnvilURL As String
    Public Shared Property AuthAnvilTokenType As String
    ''' <summary>
    ''' Integer properties start at 0 and Boolean properties start at False until Common fills them.
    ''' </summary>
    Public Shared Property AuthAnvilSiteID As Integer
    Public Shared Property DelayPasswordResetTasks As Short
    Public Shared Property MobileTitle As String
    Public Shared Property MobileLogoFileName As String
    Public Shared Property MaintenanceModeUserID As String
    Public Shared Property FIPSMode As Boolean
    Public Shared Property TOTPMaxClockDrift As Integer
    Public Shared Property HOTPLookAheadWindowSize As Integer
    ''' <summary>
    ''' Until the keys are filled, these byte arrays are Nothing, and the array itself is shared, so
    ''' changing an element changes it for every reader.
    ''' </summary>
    Public Shared Property EncryptionKey As Byte()
    Public Shared Property HMACKey As Byte()
End Class

''' <summary>Which e-mail templates are enabled (Common.QueryEmailTemplates).</summary>
Public Class EmailTemplates
    ''' <summary>
    ''' Each flag is False until Common.QueryEmailTemplates sets it, so before that every template
    ''' counts as disabled.
    ''' </summary>
    Public Shared Property FailedLoginAttempt As Boolean
    Public Shared Property AccesstoPasswordRemoved As Boolean
    Public Shared Property OneTimeAccessPermissionsRemoved As Boolean
    Public Shared Property PasswordResetRecommendedPasswordList As Boolean
    Public Shared Property PasswordResetRecommendedPassword As Boolean
End Class

''' <summary>Whether this host and web.config GUID1 match a [WebServers] row (Common.ValidateWebServerHostName).</summary>
Public Class AuthorisedWebServer
    ''' <summary>
    ''' Stays False until Common.ValidateWebServerHostName sets it; RegisterWebServer inserts a new
    ''' [WebServers] row only while it is False.
    ''' </summary>
    Public Shared Property WebServerRegistered As Boolean
End Class

''' <summary>The JSON answer of the login and query actions.</summary>
Public Class JsonResponse
    ''' <summary>
    ''' Instance properties, unlike the classes above, so each response has its own values, and they
    ''' serialize under these property names.
    ''' </summary>
    Public Property Success As Boolean
    Public Property Message As String
    Public Property ReturnFlag As String
End Class
