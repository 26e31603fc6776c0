Imports System.Data.SqlClient

''' <summary>
''' Every member is Shared, so there is one set of settings per application domain, and all requests
''' read and write it at once. A value assigned while handling one request is what every other
''' request then sees. Until something assigns them, Strings are Nothing, Booleans are False and
''' Shorts are 0.
''' </summary>
Public Class SystemSettings

    ''' <summary>
    ''' Returns the Mail Server Address
    ''' </summary>    
    Public Shared Property MailServer() As String
        Get
            Return _MailServer
        End Get
        Set(ByVal value As String)
            _MailServer = value
        End Set
    End Property
    Private Shared _MailServer As String


    ''' <summary>
    ''' Returns the Passwordstate Version
    ''' </summary>    
    Public Shared Property Version() As String
        Get
            ' Version and BuildNo are Strings, so any ordering between them is text order unless
            ' they are parsed first; "10" sorts before "9".
            Return _Version
        End Get
        Set(ByVal value As String)
            _Version = value
        End Set
    End Property
    Private Shared _Version As String


    ''' <summary>
    ''' Returns the Passwordstate BuildNo
    ''' </summary>    
    Public Shared Property BuildNo() As String
        Get
            Return _BuildNo
        End Get
        Set(ByVal value As String)
            _BuildNo = value
        End Set
    End Property
    Private Shared _BuildNo As String


    ''' <summary>
    ''' Returns the Passwordstate CultureInfo
    ''' </summary>    
    Public Shared Property CultureInfo() As String
        Get
            Return _CultureInfo
        End Get
        Set(ByVal value As String)
            _CultureInfo = value
        End Set
    End Property
    Private Shared _CultureInfo As String


    ''' <summary>
    ''' Returns the System setting configured under Administration -> System Settings -> General
    ''' </summary>    
    Public Shared Property BadPasswordStrengthIndicator() As Short
        Get
            ' As a Short it holds -32768 to 32767. Converting a larger Integer into it throws
            ' OverflowException under the default overflow checks.
            Return _BadPasswordStrengthIndicator
        End Get
        Set(ByVal value As Short)
            _BadPasswordStrengthIndicator = value
        End Set
    End Property
    Private Shared _BadPasswordStrengthIndicator As Short


    ''' <summary>
    ''' Returns the System setting configured under Administration -> System Settings  -> General
    ''' </summary>
    Public Shared Property UseRegExMatchingBadPasswords() As Boolean
        Get
            Return _UseRegExMatchingBadPasswords
        End Get
        Set(ByVal value As Boolean)
            _UseRegExMatchingBadPasswords = value
        End Set
    End Property
    Private Shared _UseRegExMatchingBadPasswords As Boolean


    ''' <summary>
    ''' Returns the System setting configured under Administration -> System Settings  -> General
    ''' </summary>
    Public Shared Property ValidateADPasswordsInSync() As Boolean
        Get
            Return _ValidateADPasswordsInSync
        End Get
        Set(ByVal value As Boolean)
            _ValidateADPasswordsInSync = value
        End Set
    End Property
    Private Shared _ValidateADPasswordsInSync As Boolean


    ''' <summary>
    ''' Returns the System setting configured under Administration -> System Settings  -> General
    ''' </summary>
    Public Shared Property PasswordGenComplianceRetries() As Short
        Get
            ' A Short that is 0 until assigned. No lower bound is applied, so a negative retry
            ' count is stored as given.
            Return _PasswordGenComplianceRetries
        End Get
        Set(ByVal value As Short)
            _PasswordGenComplianceRetries = value
        End Set
    End Property
    Private Shared _PasswordGenComplianceRetries As Short


    ''' <summary>
    ''' Returns the BuildNo of the Passwordstate Browser Plug-in Files
    ''' </summary>    
    Public Shared Property BrowserBuildNo() As String
        Get
            Return _BrowserBuildNo
        End Get
        Set(ByVal value As String)
            _BrowserBuildNo = value
        End Set
    End Property
    Private Shared _BrowserBuildNo As String


    ''' <summary>
    ''' Returns the default domain configured under Administration -> System Settings  -> Active Directory
    ''' </summary>    
    Public Shared Property MB_DomainName() As String
        Get
            Return _MB_DomainName
        End Get
        Set(ByVal value As String)
            _MB_DomainName = value
        End Set
    End Property
    Private Shared _MB_DomainName As String


    ''' <summary>
    ''' Returns the domain username of the Passwordstate service account
    ''' </summary>    
    Public Shared Property MB_UserName() As String
        Get
            Return _MB_UserName
        End Get
        Set(ByVal value As String)
            _MB_UserName = value
        End Set
    End Property
    Private Shared _MB_UserName As String


    ''' <summary>
    ''' Returns the proxy account username configured under Administration -> System Settings -> General
    ''' </summary>    
    Public Shared Property ProxyUserName() As String
        Get
            Return _ProxyUserName
        End Get
        Set(ByVal value As String)
            _ProxyUserName = value
        End Set
    End Property
    Private Shared _ProxyUserName As String


    ''' <summary>
    ''' Returns the System setting configured under Administration -> System Settings -> General
    ''' </summary>
    Public Shared Property DelayPasswordResetTasks() As Short
        Get
            ' A Short with no range applied here, and this class does not fix the unit of the
            ' delay.
            Return _DelayPasswordResetTasks
        End Get
        Set(ByVal value As Short)
            _DelayPasswordResetTasks = value
        End Set
    End Property
    Private Shared _DelayPasswordResetTasks As Short


    ''' <summary>
    ''' Returns the System setting configured under Administration -> System Settings -> Security
    ''' </summary>
    Public Shared Property SystemWideAPIKeyInUse() As Boolean
        Get
            Return _SystemWideAPIKeyInUse
        End Get
        Set(ByVal value As Boolean)
            _SystemWideAPIKeyInUse = value
        End Set
    End Property
    Private Shared _SystemWideAPIKeyInUse As Boolean


    ''' <summary>
    ''' Returns the System setting configured under Administration -> System Settings -> Password Lists
    ''' </summary>
    Public Shared Property SyncLinkedPasswordDeleteStatus() As Boolean
        Get
            Return _SyncLinkedPasswordDeleteStatus
        End Get
        Set(ByVal value As Boolean)
            _SyncLinkedPasswordDeleteStatus = value
        End Set
    End Property
    Private Shared _SyncLinkedPasswordDeleteStatus As Boolean


    ''' <summary>
    ''' Returns the System setting configured under Administration -> System Settings -> Web Server
    ''' </summary>
    Public Shared Property ValidIPAddress() As Boolean
        Get
            Return _ValidIPAddress
        End Get
        Set(ByVal value As Boolean)
            _ValidIPAddress = value
        End Set
    End Property
    Private Shared _ValidIPAddress As Boolean


    ''' <summary>
    ''' Returns the System setting configured under Administration -> System Settings -> Security
    ''' </summary>
    Public Shared Property PasswordGeneratorAPIKey() As String
        Get
            ' PasswordGeneratorAPIKey, HostsAPIKey and the mail and proxy account names are plain
            ' Strings shared across all requests.
            Return _PasswordGeneratorAPIKey
        End Get
        Set(ByVal value As String)
            _PasswordGeneratorAPIKey = value
        End Set
    End Property
    Private Shared _PasswordGeneratorAPIKey As String


    ''' <summary>
    ''' Returns the System setting configured under Administration -> Options, however can be overridden by the User Account if required
    ''' </summary>
    Public Shared Property HostsAPIKey() As String
        Get
            ' This is one shared value for the whole application. Writing one user's own key here
            ' would change it for every request.
            Return _HostsAPIKey
        End Get
        Set(ByVal value As String)
            _HostsAPIKey = value
        End Set
    End Property
    Private Shared _HostsAPIKey As String


    ''' <summary>
    ''' Returns the System setting configured under Administration -> System Settings -> Look And Feel
    ''' </summary>
    Public Shared Property BaseColor() As String
        Get
            Return _BaseColor
        End Get
        Set(ByVal value As String)
            _BaseColor = value
        End Set
    End Property
    Private Shared _BaseColor As String


    ''' <summary>
    ''' Returns the System setting configured under Administration -> System Settings -> Mobile Access
    ''' </summary>
    Public Shared Property MobileAccessPermissionsDefault() As String
        Get
            Return _MobileAccessPermissionsDefault
        End Get
        Set(ByVal value As String)
            _MobileAccessPermissionsDefault = value
        End Set
    End Property
    Private Shared _MobileAccessPermissionsDefault As String

    ''' <summary>
    ''' Unlike the other members, these two keys start as empty arrays rather than Nothing. Length
    ''' is 0 until a key is assigned, and reading them yields Nothing only if Nothing is assigned
    ''' explicitly.
    ''' </summary>
    Public Shared Property EncryptionKey() As Byte() = New Byte() {}
    ''' <summary>
    ''' The getter hands out the shared array itself. Changing its bytes changes the key for every
    ''' caller, so any in-place change needs a copy first.
    ''' </summary>
    Public Shared Property HMACKey() As Byte() = New Byte() {}

    ''' <summary>
    ''' Returns the System setting configured under Administration -> System Settings -> Miscellaneous
    ''' </summary>
    Public Shared Property FIPSMode() As Boolean
        Get
            Return _FIPSMode
        End Get
        Set(ByVal value As Boolean)
            _FIPSMode = value
        End Set
    End Property
    Private Shared _FIPSMode As Boolean


    ''' <summary>
    ''' Returns the System setting configured under Administration -> System Settings -> Miscellaneous
    ''' </summary>
    Public Shared Property PreventAPIKeyQS() As Boolean
        Get
            ' This and the other Booleans are False until loaded, so any check that reads them
            ' before assignment sees the setting as off.
            Return _PreventAPIKeyQS
        End Get
        Set(ByVal value As Boolean)
            _PreventAPIKeyQS = value
        End Set
    End Property
    Private Shared _PreventAPIKeyQS As Boolean

    ''' <summary>
    ''' Returns the System setting configured under Administration -> Systems Settings -> Password Lists
    ''' </summary>
    Public Shared Property AttemptBrowserFormFill() As Boolean
        Get
            Return _AttemptBrowserFormFill
        End Get
        Set(ByVal value As Boolean)
            _AttemptBrowserFormFill = value
        End Set
    End Property
    Private Shared _AttemptBrowserFormFill As Boolean


    ''' <summary>
    ''' Returns the System setting configured under Administration -> Systems Settings -> Miscellaneous
    ''' </summary>
    Public Shared Property AllowPreventAuditing() As Boolean
        Get
            Return _AllowPreventAuditing
        End Get
        Set(ByVal value As Boolean)
            _AllowPreventAuditing = value
        End Set
    End Property
    Private Shared _AllowPreventAuditing As Boolean

End Class
