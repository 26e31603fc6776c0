' The enums the code names that no file of the part held. Values the stored data fixes: a password
' list's AuthenticationType is 0 for none and 1 for a separate password (the list editor's values),
' the rest follow in the order the code tests them; key checks answer 0 for no access.
' AuditType.PasswordViewed and PasswordActions.Viewed stand where AddAuditing takes its Platform,
' which every other call of the API passes as 2 (Web API).

Public Enum PasswordListAuthenticationTypeEnum
    None = 0
    SeparatePassword = 1
    ActiveDirectoryDomain = 2
    ScramblePad = 3
    FormsBasedLogon = 4
    GoogleAuth = 5
    SecurID = 6
    EmailPinCode = 7
    AuthAnvil = 8
    DuoSecurity = 9
    OneTimePassword = 10
    RadiusAuth = 11
End Enum

Public Enum PasswordListAuthenticationType
    None = 0
    SeparatePassword = 1
    ActiveDirectory = 2
    ScramblePad = 3
    FormsBased = 4
    GoogleAuthenticator = 5
    RSASecurID = 6
    EmailTemporaryPin = 7
    AuthAnvil = 8
    DuoSecurity = 9
    OneTimePassword = 10
    RADIUS = 11
End Enum

Public Enum APIKeyAuthenticationResult
    NoAccess = 0
    Access = 1
End Enum

Public Enum PasswordListAccess
    None = 0
End Enum

Public Enum AuditType
    PasswordViewed = 2
End Enum

Public Enum PasswordActions
    Viewed = 2
End Enum
