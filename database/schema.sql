-- Security: database schema in plain T-SQL, made from the tables and columns the project's code
-- uses (SQL text, reader reads, parameter types). No indexes, foreign keys or constraints beyond
-- the identity primary keys; flags and counters default to 0 so rows the code inserts without
-- them still read back. Then the rows the programs need to start: the one SystemSettings row
-- (key and secret columns left NULL) and the e-mail templates the code looks up by Category.
-- Written in the T-SQL subset the SQL Server stand-in translates; batches end at GO lines.

CREATE TABLE [AccessRequests] (
  [PasswordID] int NULL
)
GO
CREATE TABLE [AccountTypes] (
  [AccountTypeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [AccountType] nvarchar(255) NULL,
  [CustomImage] varbinary(max) NULL,
  [ImageFileName] nvarchar(255) NULL,
  [Managed] bit NULL DEFAULT (0)
)
GO
CREATE TABLE [ADDomains] (
  [ADDomainID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [ADDomainLDAP] nvarchar(255) NULL,
  [ADDomainNetBIOS] nvarchar(255) NULL,
  [DefaultDomain] bit NULL DEFAULT (0),
  [FQDN] nvarchar(255) NULL,
  [PAReadID] int NULL
)
GO
CREATE TABLE [Auditing] (
  [AuditID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [Activity] nvarchar(50) NULL,
  [AuditDate] datetime NULL,
  [Description] nvarchar(1000) NULL,
  [FirstName] nvarchar(255) NULL,
  [HostID] int NULL,
  [IPAddress] nvarchar(255) NULL,
  [PasswordID] int NULL,
  [PasswordListID] int NULL,
  [Platform] int NULL DEFAULT (0),
  [Surname] nvarchar(255) NULL,
  [UserID] nvarchar(255) NULL,
  [SyslogSent] bit NULL DEFAULT (0)
)
GO
CREATE TABLE [BadPasswords] (
  [BadPassword] nvarchar(max) NULL
)
GO
CREATE TABLE [BlockedEmailNotificationGroups] (
  [Category] nvarchar(255) NULL,
  [EmailNotificationGroupID] int NULL,
  [NotificationID] int NULL
)
GO
CREATE TABLE [BlockedNotifications] (
  [Category] nvarchar(255) NULL,
  [NotificationID] int NULL,
  [UserID] nvarchar(255) NULL
)
GO
CREATE TABLE [DebugInfo] (
  [DebugID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [Category] nvarchar(255) NULL,
  [DebugDateTime] datetime NULL,
  [DebugInformation] nvarchar(max) NULL,
  [EventType] nvarchar(50) NULL
)
GO
CREATE TABLE [EmailNotificationGroupsACL] (
  [EmailNotificationGroupID] int NULL,
  [SecurityGroupID] int NULL,
  [UserID] nvarchar(255) NULL
)
GO
CREATE TABLE [EmailTemplates] (
  [NotificationID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [Category] nvarchar(255) NULL,
  [Enabled] bit NULL DEFAULT (1),
  [EmailSubject] nvarchar(255) NULL,
  [EmailBody] nvarchar(max) NULL,
  [GenericMailboxes] nvarchar(1000) NULL
)
GO
CREATE TABLE [FavoritePasswords] (
  [FavoritePasswordID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [PasswordID] int NULL,
  [UserID] nvarchar(255) NULL
)
GO
CREATE TABLE [HandshakeRequests] (
  [PasswordID] int NULL
)
GO
CREATE TABLE [Hosts] (
  [HostID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [DatabasePortNumber] int NULL DEFAULT (0),
  [HeartbeatHour] int NULL DEFAULT (0),
  [HeartbeatMinute] int NULL DEFAULT (0),
  [HostName] nvarchar(255) NULL,
  [HostType] nvarchar(255) NULL,
  [MySQLServer] bit NULL DEFAULT (0),
  [OperatingSystem] nvarchar(255) NULL,
  [OracleServer] bit NULL DEFAULT (0),
  [RemoteConnectionParameters] nvarchar(max) NULL,
  [RemoteConnectionPortNumber] int NULL DEFAULT (0),
  [RemoteConnectionType] nvarchar(255) NULL,
  [SQLInstanceName] nvarchar(255) NULL,
  [SQLServer] bit NULL DEFAULT (0),
  [Tag] nvarchar(255) NULL,
  [Unmanaged] bit NULL DEFAULT (0),
  [LastOnline] datetime NULL
)
GO
CREATE TABLE [EmailNotificationGroups] (
  [EmailNotificationGroupID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [NotificationGroup] nvarchar(255) NULL
)
GO
CREATE TABLE [FeaturePermissions] (
  [Feature] nvarchar(255) NULL,
  [UserID] nvarchar(255) NULL,
  [SecurityGroupID] int NULL
)
GO
CREATE TABLE [GridSettings] (
  [UserID] nvarchar(255) NULL,
  [GridName] nvarchar(255) NULL,
  [ScreenResolution] nvarchar(255) NULL,
  [PageSize] int NULL,
  [HiddenColumns] nvarchar(max) NULL
)
GO
CREATE TABLE [RemoteSessionCredentials] (
  [CredentialID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [Description] nvarchar(255) NULL,
  [HostName] nvarchar(255) NULL,
  [HostType] nvarchar(1000) NULL,
  [OperatingSystem] nvarchar(1000) NULL,
  [RemoteConnectionType] nvarchar(255) NULL,
  [RemoteConnectionPortNumber] int NULL DEFAULT (0),
  [PasswordID] int NULL
)
GO
CREATE TABLE [HostTypes] (
  [HostTypeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [HostType] nvarchar(255) NULL
)
GO
CREATE TABLE [LinkedPasswordLists] (
  [PasswordListID] int NULL,
  [PasswordListTemplateID] int NULL
)
GO
CREATE TABLE [OperatingSystems] (
  [HeartbeatEndHour] int NULL DEFAULT (0),
  [HeartbeatStartHour] int NULL DEFAULT (0),
  [HostTypeID] int NULL,
  [OperatingSystem] nvarchar(255) NULL
)
GO
CREATE TABLE [PasswordDocuments] (
  [DocumentID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [DocumentContent] varbinary(max) NULL,
  [DocumentDescription] nvarchar(max) NULL,
  [DocumentName] nvarchar(255) NULL,
  [FileSize] int NULL DEFAULT (0),
  [GUID] varbinary(max) NULL,
  [Modified] datetime NULL,
  [ModifiedBy] nvarchar(255) NULL,
  [PasswordID] int NULL
)
GO
CREATE TABLE [PasswordGenerators] (
  [PasswordGeneratorID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [GeneratorName] nvarchar(255) NULL,
  [GeneratorDescription] nvarchar(max) NULL,
  [PG_AmbiguousChars] bit NULL DEFAULT (0),
  [PG_BracketChars] bit NULL DEFAULT (0),
  [PG_BracketCharsText] nvarchar(max) NULL,
  [PG_ExcludeChars] nvarchar(255) NULL,
  [PG_GeneratePattern] bit NULL DEFAULT (0),
  [PG_HigherAlphaRatio] bit NULL DEFAULT (0),
  [PG_IncludeAlphaSpecial] bit NULL DEFAULT (0),
  [PG_IncludeWordPhrases] bit NULL DEFAULT (0),
  [PG_LowerCaseChars] bit NULL DEFAULT (0),
  [PG_MaximumWordLength] int NULL DEFAULT (0),
  [PG_MaxLength] int NULL DEFAULT (0),
  [PG_MinLength] int NULL DEFAULT (0),
  [PG_NumberOfWords] int NULL DEFAULT (0),
  [PG_NumericChars] bit NULL DEFAULT (0),
  [PG_Pattern] nvarchar(255) NULL,
  [PG_PrefixAppendWords] nvarchar(255) NULL,
  [PG_SeparateWordsWith] nvarchar(255) NULL,
  [PG_SpecialChars] bit NULL DEFAULT (0),
  [PG_SpecialCharsText] nvarchar(max) NULL,
  [PG_UpperCaseChars] bit NULL DEFAULT (0)
)
GO
CREATE TABLE [PasswordHistory] (
  [PasswordHistoryID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [AccountTypeID] int NULL,
  [DateChanged] datetime NULL,
  [Description] nvarchar(255) NULL,
  [ExpiryDate] datetime NULL,
  [FirstName] nvarchar(255) NULL,
  [GenericField1] nvarchar(max) NULL,
  [GenericField10] nvarchar(max) NULL,
  [GenericField2] nvarchar(max) NULL,
  [GenericField3] nvarchar(max) NULL,
  [GenericField4] nvarchar(max) NULL,
  [GenericField5] nvarchar(max) NULL,
  [GenericField6] nvarchar(max) NULL,
  [GenericField7] nvarchar(max) NULL,
  [GenericField8] nvarchar(max) NULL,
  [GenericField9] nvarchar(max) NULL,
  [Notes] nvarchar(max) NULL,
  [Password] varbinary(max) NULL,
  [PasswordID] int NULL,
  [PasswordList] nvarchar(255) NULL,
  [Surname] nvarchar(255) NULL,
  [Title] nvarchar(255) NULL,
  [URL] nvarchar(1000) NULL,
  [UserID] nvarchar(255) NULL,
  [UserName] nvarchar(255) NULL
)
GO
CREATE TABLE [PasswordListColumns] (
  [AccountType_Visible] bit NULL DEFAULT (0),
  [Description_Visible] bit NULL DEFAULT (0),
  [ExpiryDate_Visible] bit NULL DEFAULT (0),
  [GenericField10_Visible] bit NULL DEFAULT (0),
  [GenericField1_Visible] bit NULL DEFAULT (0),
  [GenericField2_Visible] bit NULL DEFAULT (0),
  [GenericField3_Visible] bit NULL DEFAULT (0),
  [GenericField4_Visible] bit NULL DEFAULT (0),
  [GenericField5_Visible] bit NULL DEFAULT (0),
  [GenericField6_Visible] bit NULL DEFAULT (0),
  [GenericField7_Visible] bit NULL DEFAULT (0),
  [GenericField8_Visible] bit NULL DEFAULT (0),
  [GenericField9_Visible] bit NULL DEFAULT (0),
  [Password_Visible] bit NULL DEFAULT (0),
  [PasswordListID] int NULL,
  [PasswordStrength_Visible] bit NULL DEFAULT (0),
  [URL_Visible] bit NULL DEFAULT (0),
  [UserName_Visible] bit NULL DEFAULT (0)
)
GO
CREATE TABLE [PasswordListColumnSettings] (
  [ColumnSettingsID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [AccountType_Settings] nvarchar(max) NULL,
  [Description_Settings] nvarchar(max) NULL,
  [ExpiryDate_Settings] nvarchar(max) NULL,
  [GenericField10_Settings] nvarchar(max) NULL,
  [GenericField1_Settings] nvarchar(max) NULL,
  [GenericField2_Settings] nvarchar(max) NULL,
  [GenericField3_Settings] nvarchar(max) NULL,
  [GenericField4_Settings] nvarchar(max) NULL,
  [GenericField5_Settings] nvarchar(max) NULL,
  [GenericField6_Settings] nvarchar(max) NULL,
  [GenericField7_Settings] nvarchar(max) NULL,
  [GenericField8_Settings] nvarchar(max) NULL,
  [GenericField9_Settings] nvarchar(max) NULL,
  [Notes_Settings] nvarchar(max) NULL,
  [Password_Settings] nvarchar(max) NULL,
  [PasswordListID] int NULL,
  [PasswordStrength_Settings] nvarchar(max) NULL,
  [URL_Settings] nvarchar(max) NULL,
  [UserName_Settings] nvarchar(max) NULL
)
GO
CREATE TABLE [PasswordListDocuments] (
  [DocumentID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [DocumentContent] varbinary(max) NULL,
  [DocumentDescription] nvarchar(max) NULL,
  [DocumentName] nvarchar(255) NULL,
  [FileSize] int NULL DEFAULT (0),
  [GUID] varbinary(max) NULL,
  [Modified] datetime NULL,
  [ModifiedBy] nvarchar(255) NULL,
  [PasswordListID] int NULL
)
GO
CREATE TABLE [PasswordLists] (
  [PasswordListID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [AddDaysToExpiryDate] int NULL DEFAULT (0),
  [AllowExport] bit NULL DEFAULT (0),
  [APIAllowedIPRanges] varbinary(max) NULL,
  [APIKey] varbinary(max) NULL,
  [AuthenticationPassword] varbinary(max) NULL,
  [AuthenticationPerSession] bit NULL DEFAULT (0),
  [AuthenticationType] int NULL DEFAULT (0),
  [AuthorisedAPICalls] varbinary(max) NULL,
  [CodePage] int NULL DEFAULT (0),
  [Description] nvarchar(max) NULL DEFAULT (''),
  [EnablePasswordResetSchedule] bit NULL DEFAULT (0),
  [Folder] bit NULL DEFAULT (0),
  [ForcePasswordGenerator] bit NULL DEFAULT (0),
  [GUID] varbinary(max) NULL,
  [Guide] nvarchar(max) NULL,
  [HandshakeApprovalRequired] bit NULL DEFAULT (0),
  [HidePasswords] bit NULL DEFAULT (0),
  [ImageFileName] nvarchar(255) NULL,
  [ManualFolderPermissions] bit NULL DEFAULT (0),
  [PasswordGeneratorID] int NULL,
  [PasswordList] nvarchar(255) NULL,
  [PasswordResetEnabled] bit NULL DEFAULT (0),
  [PasswordResetSchedule] nvarchar(255) NULL,
  [PasswordStrengthPolicyID] int NULL,
  [PreventBadPasswordUse] bit NULL DEFAULT (0),
  [PreventDragDrop] bit NULL DEFAULT (0),
  [PreventExpiryDateModification] bit NULL DEFAULT (0),
  [PreventPasswordReuse] int NULL DEFAULT (0),
  [PrivatePasswordList] bit NULL DEFAULT (0),
  [PropagatePermissions] bit NULL DEFAULT (0),
  [ProvideAccessReason] bit NULL DEFAULT (0),
  [ResetExpiryDate] int NULL DEFAULT (0),
  [SetExpiryDate] int NULL DEFAULT (0),
  [ShowActiveDirectoryActions] bit NULL DEFAULT (0),
  [ShowGuide] bit NULL DEFAULT (0),
  [TimeBasedAccessRequired] bit NULL DEFAULT (0),
  [TreePath] nvarchar(255) NULL
)
GO
CREATE TABLE [PasswordListsACL] (
  [PasswordListACLID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [AccessExpiresAt] datetime NULL,
  [AccessNotes] nvarchar(max) NULL,
  [GUID] varbinary(max) NULL,
  [MobileAccess] bit NULL DEFAULT (0),
  [PasswordListID] int NULL,
  [Permissions] nvarchar(1) NULL,
  [SecurityGroupID] int NULL,
  [UserID] nvarchar(255) NULL
)
GO
CREATE TABLE [PasswordListTemplateColumnSettings] (
  [AccountType_Settings] nvarchar(max) NULL,
  [Description_Settings] nvarchar(max) NULL,
  [ExpiryDate_Settings] nvarchar(max) NULL,
  [GenericField10_Settings] nvarchar(max) NULL,
  [GenericField1_Settings] nvarchar(max) NULL,
  [GenericField2_Settings] nvarchar(max) NULL,
  [GenericField3_Settings] nvarchar(max) NULL,
  [GenericField4_Settings] nvarchar(max) NULL,
  [GenericField5_Settings] nvarchar(max) NULL,
  [GenericField6_Settings] nvarchar(max) NULL,
  [GenericField7_Settings] nvarchar(max) NULL,
  [GenericField8_Settings] nvarchar(max) NULL,
  [GenericField9_Settings] nvarchar(max) NULL,
  [Notes_Settings] nvarchar(max) NULL,
  [Password_Settings] nvarchar(max) NULL,
  [PasswordListTemplateID] int NULL,
  [PasswordStrength_Settings] nvarchar(max) NULL,
  [URL_Settings] nvarchar(max) NULL,
  [UserName_Settings] nvarchar(max) NULL
)
GO
CREATE TABLE [PasswordListTemplates] (
  [PasswordListTemplateID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [AddDaysToExpiryDate] int NULL DEFAULT (0),
  [AllowExport] bit NULL DEFAULT (0),
  [AuthenticationPassword] nvarchar(max) NULL,
  [AuthenticationPerSession] bit NULL DEFAULT (0),
  [AuthenticationType] int NULL DEFAULT (0),
  [CodePage] int NULL DEFAULT (0),
  [Description] nvarchar(max) NULL,
  [EnablePasswordResetSchedule] bit NULL DEFAULT (0),
  [ForcePasswordGenerator] bit NULL DEFAULT (0),
  [Guide] nvarchar(max) NULL,
  [HandshakeApprovalRequired] bit NULL DEFAULT (0),
  [HidePasswords] bit NULL DEFAULT (0),
  [ImageFileName] nvarchar(255) NULL,
  [PasswordGeneratorID] int NULL,
  [PasswordList] nvarchar(255) NULL,
  [PasswordResetEnabled] bit NULL DEFAULT (0),
  [PasswordResetSchedule] nvarchar(255) NULL,
  [PasswordStrengthPolicyID] int NULL,
  [PreventBadPasswordUse] bit NULL DEFAULT (0),
  [PreventDragDrop] bit NULL DEFAULT (0),
  [PreventExpiryDateModification] bit NULL DEFAULT (0),
  [PreventPasswordReuse] int NULL DEFAULT (0),
  [PrivatePasswordList] bit NULL DEFAULT (0),
  [ProvideAccessReason] bit NULL DEFAULT (0),
  [ResetExpiryDate] int NULL DEFAULT (0),
  [SetExpiryDate] int NULL DEFAULT (0),
  [ShowActiveDirectoryActions] bit NULL DEFAULT (0),
  [ShowGuide] bit NULL DEFAULT (0),
  [TimeBasedAccessRequired] bit NULL DEFAULT (0)
)
GO
CREATE TABLE [PasswordListTemplatesACL] (
  [PasswordListTemplateACLID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [MobileAccess] bit NULL DEFAULT (0),
  [PasswordListTemplateID] int NULL,
  [Permissions] nvarchar(1) NULL,
  [SecurityGroupID] int NULL,
  [UserID] nvarchar(255) NULL
)
GO
CREATE TABLE [Passwords] (
  [CheckOutUserName] nvarchar(255) NULL,
  [CheckInTime] nvarchar(255) NULL,
  [WebOTP_ID] nvarchar(255) NULL,
  [WebUser_ID] nvarchar(255) NULL,
  [WebPassword_ID] nvarchar(255) NULL,
  [CheckOutUserID] nvarchar(255) NULL,
  [CheckInAt] datetime NULL,
  [ChangeOnCheckin] bit NULL DEFAULT (0),
  [RequiresCheckOut] bit NULL DEFAULT (0),
  [PasswordID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [AccountTypeID] int NULL,
  [AddDaysToExpiryDate] int NULL DEFAULT (0),
  [ADDomainID] int NULL,
  [AllowExport] bit NULL DEFAULT (0),
  [Deleted] bit NULL DEFAULT (0),
  [Description] nvarchar(max) NULL,
  [EnablePasswordResetSchedule] bit NULL DEFAULT (0),
  [ExpiryDate] datetime NULL,
  [GenericField1] nvarchar(max) NULL,
  [GenericField10] nvarchar(max) NULL,
  [GenericField2] nvarchar(max) NULL,
  [GenericField3] nvarchar(max) NULL,
  [GenericField4] nvarchar(max) NULL,
  [GenericField5] nvarchar(max) NULL,
  [GenericField6] nvarchar(max) NULL,
  [GenericField7] nvarchar(max) NULL,
  [GenericField8] nvarchar(max) NULL,
  [GenericField9] nvarchar(max) NULL,
  [GUID] varbinary(max) NULL,
  [HeartbeatEnabled] bit NULL DEFAULT (0),
  [HeartbeatSchedule] nvarchar(255) NULL,
  [HostID] int NULL,
  [LastUpdated] datetime NULL,
  [LinkID] int NULL,
  [Notes] nvarchar(max) NULL,
  [Password] varbinary(max) NULL,
  [PasswordListID] int NULL,
  [PasswordResetEnabled] bit NULL DEFAULT (0),
  [PasswordResetSchedule] nvarchar(255) NULL,
  [PrivilegedAccountID] int NULL,
  [ScriptID] int NULL,
  [Title] nvarchar(255) NULL,
  [URL] nvarchar(1000) NULL,
  [UserName] nvarchar(255) NULL,
  [ValidationScriptID] int NULL
)
GO
CREATE TABLE [PasswordsACL] (
  [PasswordACLID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [AccessExpiresOnPasswordChange] bit NULL DEFAULT (0),
  [OneTimeAccess] bit NULL DEFAULT (0),
  [PasswordID] int NULL,
  [Permissions] nvarchar(1) NULL,
  [SecurityGroupID] int NULL,
  [UserID] nvarchar(255) NULL,
  [AccessExpiresAt] datetime NULL
)
GO
CREATE TABLE [PasswordStrengthPolicies] (
  [PasswordStrengthPolicyID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [CalculationWeightings] nvarchar(max) NULL,
  [ComplianceMandatory] bit NULL DEFAULT (0),
  [MinimumLowerCaseCharacters] int NULL DEFAULT (0),
  [MinimumNumericCharacters] int NULL DEFAULT (0),
  [MinimumSymbolCharacters] int NULL DEFAULT (0),
  [MinimumUpperCaseCharacters] int NULL DEFAULT (0),
  [PasswordStrengthCompliance] int NULL DEFAULT (0),
  [PolicyDescription] nvarchar(max) NULL,
  [PolicyName] nvarchar(255) NULL,
  [PreferredPasswordLength] int NULL DEFAULT (0),
  [RequiresUpperAndLowerCase] bit NULL DEFAULT (0)
)
GO
CREATE TABLE [PrivilegedAccounts] (
  [PrivilegedAccountID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [ADAccount] bit NULL DEFAULT (0),
  [Description] nvarchar(max) NULL,
  [KeyType] nvarchar(255) NULL,
  [PassPhrase] varbinary(max) NULL,
  [Password] varbinary(max) NULL,
  [PasswordID] int NULL,
  [PrivateKey] varbinary(max) NULL,
  [UserName] nvarchar(255) NULL
)
GO
CREATE TABLE [QueuedEmail] (
  [AccessExpiresAt] datetime NULL,
  [AccessExpiresOnPasswordChange] bit NULL DEFAULT (0),
  [AdditionalBodyText] nvarchar(max) NULL,
  [Category] nvarchar(255) NULL,
  [EmailDate] datetime NULL,
  [FromFirstName] nvarchar(255) NULL,
  [FromSurname] nvarchar(255) NULL,
  [PasswordID] int NULL,
  [PasswordList] nvarchar(255) NULL,
  [PasswordListID] int NULL,
  [PasswordTitle] nvarchar(255) NULL,
  [PermissionType] nvarchar(255) NULL,
  [ToEmailAddress] nvarchar(255) NULL,
  [ToFirstName] nvarchar(255) NULL,
  [ToUserID] nvarchar(255) NULL,
  [EmailID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
)
GO
CREATE TABLE [ResetTasks] (
  [TaskID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [DependencyName] nvarchar(255) NULL,
  [DependencyType] nvarchar(255) NULL,
  [HostID] int NULL,
  [OrderIndex] int NULL DEFAULT (0),
  [PasswordID] int NULL,
  [ScriptID] int NULL
)
GO
CREATE TABLE [ResetTasksQueue] (
  [AccountType] nvarchar(255) NULL,
  [AccountTypeID] int NULL,
  [ADAccount] bit NULL DEFAULT (0),
  [ADDomainLDAP] nvarchar(255) NULL,
  [ADDomainNetBIOS] nvarchar(255) NULL,
  [DatabasePortNumber] int NULL DEFAULT (0),
  [DelayPasswordResetTasks] smallint NULL DEFAULT (0),
  [Dependencies] int NULL DEFAULT (0),
  [Description] nvarchar(max) NULL,
  [ExpiryDate] datetime NULL,
  [FQDN] nvarchar(255) NULL,
  [GenericField1] nvarchar(max) NULL,
  [GenericField10] nvarchar(max) NULL,
  [GenericField2] nvarchar(max) NULL,
  [GenericField3] nvarchar(max) NULL,
  [GenericField4] nvarchar(max) NULL,
  [GenericField5] nvarchar(max) NULL,
  [GenericField6] nvarchar(max) NULL,
  [GenericField7] nvarchar(max) NULL,
  [GenericField8] nvarchar(max) NULL,
  [GenericField9] nvarchar(max) NULL,
  [HostID] int NULL,
  [HostName] nvarchar(255) NULL,
  [HostType] nvarchar(255) NULL,
  [KeyType] nvarchar(255) NULL,
  [Notes] nvarchar(max) NULL,
  [OldPassword] varbinary(max) NULL,
  [OperatingSystem] nvarchar(255) NULL,
  [PassPhrase] varbinary(max) NULL,
  [Password] varbinary(max) NULL,
  [PasswordID] int NULL,
  [PasswordList] nvarchar(255) NULL,
  [PasswordListID] int NULL,
  [PrivateKey] varbinary(max) NULL,
  [PrivilegedAccountPassword] varbinary(max) NULL,
  [PrivilegedAccountUserName] nvarchar(255) NULL,
  [QueuedAt] datetime NULL,
  [RemoteConnectionPortNumber] int NULL DEFAULT (0),
  [ScheduledReset] bit NULL DEFAULT (0),
  [ScriptID] int NULL,
  [SQLInstanceName] nvarchar(255) NULL,
  [Title] nvarchar(255) NULL,
  [TreePath] nvarchar(255) NULL,
  [URL] nvarchar(1000) NULL,
  [UserName] nvarchar(255) NULL
)
GO
CREATE TABLE [ScheduledReports] (
  [AuditingQueryLastMins] int NULL DEFAULT (0),
  [AuditingQueryLastHours] int NULL DEFAULT (0),
  [RepeatReportMinute] int NULL DEFAULT (0),
  [RepeatReportHour] int NULL DEFAULT (0),
  [RepeatReport] bit NULL DEFAULT (0),
  [QueryExpiredPasswords] bit NULL DEFAULT (0),
  [AuditingHAInstance] nvarchar(50) NULL DEFAULT (''),
  [AuditingPlatform] nvarchar(50) NULL DEFAULT (''),
  [AuditingQueryLastDays] int NULL DEFAULT (0),
  [AuditingActivity] nvarchar(max) NULL DEFAULT ('All Activities'),
  [AuditingPasswordListID] int NULL DEFAULT (0),
  [Description] nvarchar(max) NULL DEFAULT (''),
  [ReportID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [AppendDate] bit NULL DEFAULT (0),
  [CCEmailAddresses] nvarchar(1000) NULL,
  [DayOfMonth] int NULL DEFAULT (0),
  [DayOfWeek] nvarchar(20) NULL,
  [DoNotSendEmailNoResults] bit NULL DEFAULT (0),
  [ExpiringPasswordsPeriod] int NULL DEFAULT (0),
  [FileName] nvarchar(255) NULL,
  [Interval] nvarchar(1) NULL,
  [LastRun] datetime NULL,
  [ReportHour] int NULL DEFAULT (0),
  [ReportMinute] int NULL DEFAULT (0),
  [ReportName] nvarchar(255) NULL,
  [ReportType] int NULL DEFAULT (0),
  [UserID] nvarchar(255) NULL
)
GO
CREATE TABLE [Scripts] (
  [ScriptID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [ScriptName] nvarchar(255) NULL
)
GO
CREATE TABLE [SecurityAdmins] (
  [Role_SecurityGroups] bit NULL DEFAULT (0),
  [Role_PasswordLists] bit NULL DEFAULT (0),
  [Role_Auditing] bit NULL DEFAULT (0),
  [Role_Reporting] bit NULL DEFAULT (0),
  [Role_SystemSettings] bit NULL DEFAULT (0),
  [Role_UserAccounts] bit NULL DEFAULT (0),
  [Role_EmailTemplates] bit NULL DEFAULT (0),
  [SecurityGroupID] int NULL,
  [UserID] nvarchar(255) NULL
)
GO
CREATE TABLE [SecurityGroups] (
  [SecurityGroupID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [ADSecurityGroup] bit NULL DEFAULT (0),
  [SecurityGroupName] nvarchar(255) NULL
)
GO
CREATE TABLE [SecurityGroupsMembership] (
  [SecurityGroupID] int NULL,
  [UserID] nvarchar(255) NULL
)
GO
CREATE TABLE [SelfDestruct] (
  [SelfDestructID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [EncryptedMessage] varbinary(max) NULL,
  [EncryptedURL] varbinary(max) NULL,
  [ExpiresAt] datetime NULL,
  [FromEmailAddress] nvarchar(255) NULL,
  [FromFirstName] nvarchar(255) NULL,
  [FromSurname] nvarchar(255) NULL,
  [FromUserID] nvarchar(255) NULL,
  [NoViews] int NULL DEFAULT (0),
  [PasswordID] int NULL,
  [PasswordListID] int NULL,
  [SentAt] datetime NULL,
  [ToEmailAddress] nvarchar(255) NULL
)
GO
CREATE TABLE [SS_Auditing] (
  [AuditID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [Activity] nvarchar(50) NULL,
  [AuditDate] datetime NULL,
  [Platform] int NULL DEFAULT (0)
)
GO
CREATE TABLE [SS_Statistics] (
  [AccountResetsAdmin] int NULL DEFAULT (0),
  [AccountResetsPortal] int NULL DEFAULT (0),
  [AccountUnlocksAdmin] int NULL DEFAULT (0),
  [AccountUnlocksPortal] int NULL DEFAULT (0),
  [StatDate] datetime NULL,
  [TotalEnrolledUsers] int NULL DEFAULT (0),
  [TotalUsers] int NULL DEFAULT (0)
)
GO
CREATE TABLE [BrowserExtensionAccess] (
  [UserID] nvarchar(255) NULL,
  [SecurityGroupID] int NULL
)
GO
CREATE TABLE [BrowserExtensionIgnoredURLs] (
  [SettingID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [URL] nvarchar(1000) NULL,
  [UserID] nvarchar(255) NULL,
  [SecurityGroupID] int NULL DEFAULT (0),
  [SystemWide] bit NULL DEFAULT (0)
)
GO
CREATE TABLE [HomePageColumns] (
  [UserID] nvarchar(255) NULL,
  [GridType] nvarchar(10) NULL,
  [UserName_Visible] bit NULL DEFAULT (1),
  [Description_Visible] bit NULL DEFAULT (1),
  [AccountType_Visible] bit NULL DEFAULT (1),
  [URL_Visible] bit NULL DEFAULT (1),
  [Password_Visible] bit NULL DEFAULT (1),
  [PasswordStrength_Visible] bit NULL DEFAULT (1),
  [ExpiryDate_Visible] bit NULL DEFAULT (1),
  [TreePath_Visible] bit NULL DEFAULT (1)
)
GO
CREATE TABLE [FavoritePasswordLists] (
  [UserID] nvarchar(255) NULL,
  [PasswordListID] int NULL
)
GO
CREATE TABLE [SystemSettings] (
  [WebCharts] bit NULL DEFAULT (1),
  [ModifyPermissions] nvarchar(50) NULL DEFAULT ('True:True:True'),
  [EnableCompareScreen] int NULL DEFAULT (0),
  [AutoHidePasswordsLength] int NULL DEFAULT (0),
  [AutoHidePasswordsComplexity] nvarchar(255) NULL DEFAULT (''),
  [AutoHidePasswords] int NULL DEFAULT (0),
  [ScramblePadMinPinLength] int NULL DEFAULT (4),
  [MobileAccessPinCodeLength] int NULL DEFAULT (4),
  [BEAutoLogoutIdle] int NULL DEFAULT (0),
  [BEAutoLogoutAfterClose] bit NULL DEFAULT (0),
  [ADAnonymousEnabled] bit NULL DEFAULT (0),
  [DisableMenusWithNoAccess] bit NULL DEFAULT (0),
  [PageTitle] nvarchar(100) NULL DEFAULT ('Security'),
  [DialogTitle] nvarchar(100) NULL DEFAULT ('Security'),
  [DialogLogoFileName] nvarchar(255) NULL DEFAULT (''),
  [CopyTemplateFields] nvarchar(50) NULL DEFAULT ('True:True'),
  [APR_Shared_Enabled] bit NULL DEFAULT (1),
  [APR_Private_Enabled] bit NULL DEFAULT (1),
  [AllowPreventAuditing] bit NULL DEFAULT (0),
  [APIAllowedIPRanges] varbinary(max) NULL,
  [APIKey] varbinary(max) NULL,
  [AttemptBrowserFormFill] bit NULL DEFAULT (0),
  [AuthAnvilSiteID] int NULL,
  [AuthAnvilTokenType] nvarchar(255) NULL,
  [AuthAnvilURL] nvarchar(255) NULL,
  [BackgroundColor] nvarchar(255) NULL,
  [BadPasswordStrengthIndicator] smallint NULL DEFAULT (0),
  [BaseColor] nvarchar(255) NULL,
  [BrowserBuildNo] nvarchar(255) NULL,
  [BuildNo] nvarchar(255) NULL,
  [CheckForNewUpdates] int NULL DEFAULT (0),
  [CultureInfo] nvarchar(255) NULL,
  [DelayPasswordResetTasks] smallint NULL DEFAULT (0),
  [DuoAPIHostName] varbinary(max) NULL,
  [DuoIntegrationKey] varbinary(max) NULL,
  [DuoSecretKey] varbinary(max) NULL,
  [FailedLoginAttemptsAlert] bit NULL DEFAULT (0),
  [FailedLoginThresholdCount] int NULL DEFAULT (0),
  [FailedLoginThresholdTime] int NULL DEFAULT (0),
  [FIPSMode] bit NULL DEFAULT (0),
  [ForceSSL] bit NULL DEFAULT (0),
  [FormsBasedAuthentication] bit NULL DEFAULT (0),
  [HostsAPIKey] varbinary(max) NULL,
  [HOTPLookAheadWindowSize] int NULL DEFAULT (0),
  [MailServer] nvarchar(255) NULL,
  [MailServerPort] int NULL DEFAULT (0),
  [MailTLS] bit NULL DEFAULT (0),
  [MaintenanceModeUserID] nvarchar(255) NULL,
  [MB_DomainName] nvarchar(255) NULL,
  [MB_Password] varbinary(max) NULL,
  [MB_SendViaMB] bit NULL DEFAULT (0),
  [MB_SMTPAddress] nvarchar(255) NULL,
  [MB_UserName] nvarchar(255) NULL,
  [MobileAccessEnabled] bit NULL DEFAULT (0),
  [MobileAccessPermissionsDefault] bit NULL DEFAULT (0),
  [MobileAuthenticationOption] int NULL DEFAULT (0),
  [MobileBrutForceAttempts] int NULL DEFAULT (0),
  [MobileBuildNo] nvarchar(255) NULL,
  [MobileLogoFileName] nvarchar(255) NULL,
  [MobileTimeout] int NULL DEFAULT (0),
  [MobileTitle] nvarchar(255) NULL,
  [NavigationMenuType] nvarchar(255) NULL,
  [PasswordGenComplianceRetries] smallint NULL DEFAULT (0),
  [PasswordGeneratorAPIKey] varbinary(max) NULL,
  [PreventAPIKeyQS] bit NULL DEFAULT (0),
  [ProxyPassword] varbinary(max) NULL,
  [ProxyServer] nvarchar(255) NULL,
  [ProxyUserName] nvarchar(255) NULL,
  [RADIUSReceiveTimeout] int NULL DEFAULT (0),
  [RADIUSRetries] int NULL DEFAULT (0),
  [RADIUSSecret] varbinary(max) NULL,
  [RADIUSSendTimeout] int NULL DEFAULT (0),
  [RADIUSServerIP] nvarchar(255) NULL,
  [RADIUSServerPort] int NULL DEFAULT (0),
  [RADIUSTTL] int NULL DEFAULT (0),
  [Secret3] nvarchar(max) NULL,
  [Secret4] nvarchar(max) NULL,
  [SiteURL] nvarchar(255) NULL,
  [SyncLinkedPasswordDeleteStatus] bit NULL DEFAULT (0),
  [TempPinCodeExpires] int NULL DEFAULT (0),
  [TempPinCodeLength] int NULL DEFAULT (0),
  [TOTPMaxClockDrift] int NULL DEFAULT (0),
  [UseRegExMatchingBadPasswords] bit NULL DEFAULT (0),
  [ValidateADPasswordsInSync] bit NULL DEFAULT (0),
  [Version] nvarchar(255) NULL,
  [SyslogServer] nvarchar(255) NULL,
  [Excessive_Activity_Report] bit NULL DEFAULT (0),
  [ExcessiveEvents] int NULL DEFAULT (0),
  [ExcessiveMinutes] int NULL DEFAULT (0),
  [ManagedHostOfflineDays] int NULL DEFAULT (0),
  [UnmanagedHostOfflineDays] int NULL DEFAULT (0),
  [BackupsEnabled] bit NULL DEFAULT (0),
  [BackupFilePath] nvarchar(500) NULL,
  [BackupUserName] nvarchar(255) NULL,
  [BackupPassword] nvarchar(255) NULL,
  [BackupStartTime] nvarchar(5) NULL,
  [BackupInterval] int NULL DEFAULT (24),
  [ADSyncInterval] int NULL DEFAULT (0),
  [ADSyncSchedule] nvarchar(5) NULL,
  [EnableADSyncDebug] bit NULL DEFAULT (0)
)
GO
CREATE TABLE [TreeViewState] (
  [Expanded] bit NULL DEFAULT (1),
  [ParentListID] int NULL,
  [PasswordListID] int NULL
)
GO
-- A list placed in the tree with no column settings (one the API adds without copying settings) gets those of a
-- new list, as the list settings page resets and writes them. Not on the PasswordLists insert: @@IDENTITY, read
-- after it, would take the settings row's identity, and a copy of settings is written after that insert.
CREATE TRIGGER [TreeViewStateColumnSettings] ON [TreeViewState] AFTER INSERT AS
INSERT INTO [PasswordListColumnSettings] ([PasswordListID], [UserName_Settings], [Description_Settings], [AccountType_Settings], [URL_Settings], [Password_Settings], [PasswordStrength_Settings], [ExpiryDate_Settings], [Notes_Settings], [GenericField1_Settings], [GenericField2_Settings], [GenericField3_Settings], [GenericField4_Settings], [GenericField5_Settings], [GenericField6_Settings], [GenericField7_Settings], [GenericField8_Settings], [GenericField9_Settings], [GenericField10_Settings])
SELECT inserted.PasswordListID, N'True;False;;;;;', N'True;False;;;;;', N'False;False;;;;;', N'False;False;;;;;', N'True;True;;;;;', N'True;False;;;;;', N'True;False;;;;;', N'True;False;;;;;', N'False;False;;1;;;;False', N'False;False;;1;;;;False', N'False;False;;1;;;;False', N'False;False;;1;;;;False', N'False;False;;1;;;;False', N'False;False;;1;;;;False', N'False;False;;1;;;;False', N'False;False;;1;;;;False', N'False;False;;1;;;;False', N'False;False;;1;;;;False'
FROM inserted WHERE NOT EXISTS (SELECT 1 FROM [PasswordListColumnSettings] WHERE PasswordListColumnSettings.PasswordListID = inserted.PasswordListID)
GO
CREATE TABLE [UserAccountPolicies] (
  [UserAccountPolicyID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
  [Enabled] bit NULL DEFAULT (1)
)
GO
CREATE TABLE [UserAccountPoliciesACL] (
  [SecurityGroupID] int NULL,
  [UserAccountPolicyID] int NULL,
  [UserID] nvarchar(255) NULL
)
GO
CREATE TABLE [UserAccounts] (
  [ReturnRSLScreen] bit NULL DEFAULT (0),
  [DockSettings] nvarchar(max) NULL DEFAULT (''),
  [StatisticsGraphTheme] nvarchar(50) NULL DEFAULT ('Metro'),
  [StatisticsGraphStacked] bit NULL DEFAULT (0),
  [StatisticsGraphType] nvarchar(50) NULL DEFAULT ('Bar'),
  [Statistics_Visible] bit NULL DEFAULT (1),
  [PagerStyle] int NULL DEFAULT (0),
  [HomePage_Records] int NULL DEFAULT (10),
  [NavTreeNodeLimit] int NULL DEFAULT (0),
  [HideNodes] bit NULL DEFAULT (0),
  [CollapseTree] bit NULL DEFAULT (0),
  [RememberLastPasswordList] bit NULL DEFAULT (0),
  [BEAutoLogoutIdle] int NULL DEFAULT (0),
  [BEAutoLogoutAfterClose] bit NULL DEFAULT (0),
  [BackgroundColor] nvarchar(20) NULL DEFAULT (''),
  [BaseColor] nvarchar(20) NULL DEFAULT (''),
  [NavigationMenuType] nvarchar(10) NULL DEFAULT (''),
  [SortHomeFolderGrids] nvarchar(255) NULL DEFAULT (''),
  [SortPasswordListGrids] nvarchar(255) NULL DEFAULT (''),
  [ClickToOpenNavMenu] bit NULL DEFAULT (0),
  [ScramblePadPin] varbinary(max) NULL,
  [SeparatePassword] varbinary(max) NULL,
  [AuthenticationOption] nvarchar(10) NULL DEFAULT ('-1'),
  [EnableSearchStickiness] bit NULL DEFAULT (0),
  [DefaultPasswordListTemplatePermissions] int NULL DEFAULT (0),
  [DefaultPasswordListTemplate] int NULL DEFAULT (0),
  [ShowActionsToolbar] int NULL DEFAULT (1),
  [AutoGeneratePasswords] bit NULL DEFAULT (0),
  [PasswordVisibility] bit NULL DEFAULT (0),
  [HP_PasswordListID] int NULL DEFAULT (0),
  [APIKey] varbinary(max) NULL,
  [AuthAnvilUsername] nvarchar(255) NULL DEFAULT (''),
  [CultureInfo] nvarchar(255) NULL,
  [DuoUserName] nvarchar(255) NULL DEFAULT (''),
  [EmailAddress] nvarchar(255) NULL,
  [Enabled] bit NULL DEFAULT (1),
  [FirstName] nvarchar(255) NULL,
  [GoogleTFSecretKey] varbinary(max) NULL,
  [HOTPOTPDigits] int NULL DEFAULT (0),
  [HOTPUserCounter] int NULL DEFAULT (0),
  [MobileAccessPin] varbinary(max) NULL,
  [MobileHomePage] nvarchar(255) NULL DEFAULT ('L'),
  [MobileMaxRecords] int NULL DEFAULT (0),
  [OTPSecretKey] varbinary(max) NULL,
  [OTPType] nvarchar(255) NULL DEFAULT ('0'),
  [PG_AmbiguousChars] bit NULL DEFAULT (0),
  [PG_BracketChars] bit NULL DEFAULT (0),
  [PG_BracketCharsText] nvarchar(max) NULL,
  [PG_ExcludeChars] nvarchar(255) NULL,
  [PG_GeneratePattern] bit NULL DEFAULT (0),
  [PG_HigherAlphaRatio] bit NULL DEFAULT (0),
  [PG_IncludeAlphaSpecial] bit NULL DEFAULT (0),
  [PG_IncludeWordPhrases] bit NULL DEFAULT (0),
  [PG_LowerCaseChars] bit NULL DEFAULT (0),
  [PG_MaximumWordLength] int NULL DEFAULT (0),
  [PG_MaxLength] int NULL DEFAULT (0),
  [PG_MinLength] int NULL DEFAULT (0),
  [PG_NumberOfWords] int NULL DEFAULT (0),
  [PG_NumericChars] bit NULL DEFAULT (0),
  [PG_Pattern] nvarchar(255) NULL,
  [PG_PrefixAppendWords] nvarchar(255) NULL,
  [PG_SeparateWordsWith] nvarchar(255) NULL,
  [PG_SpecialChars] bit NULL DEFAULT (0),
  [PG_SpecialCharsText] nvarchar(max) NULL,
  [PG_UpperCaseChars] bit NULL DEFAULT (0),
  [RADIUSUserName] nvarchar(255) NULL DEFAULT (''),
  [RemoteSessionAPIKey] varbinary(max) NULL,
  [SafeNetUsername] nvarchar(255) NULL DEFAULT (''),
  [SecurIDUserID] nvarchar(255) NULL DEFAULT (''),
  [Surname] nvarchar(255) NULL,
  [TempPinCodeEmailAddress] varbinary(max) NULL,
  [TOTPClockDrift] int NULL DEFAULT (0),
  [TOTPTimeStep] int NULL DEFAULT (0),
  [UserID] nvarchar(255) NULL,
  [AccountExpiryDate] datetime NULL
)
GO
CREATE TABLE [ValidationScripts] (
  [ScriptID] int NULL
)
GO
CREATE TABLE [WebServers] (
  [GUID] varbinary(max) NULL
)
GO
CREATE TABLE [WordDictionary] (
  [Word] nvarchar(255) NULL
)
GO

INSERT INTO [SystemSettings] ([AllowPreventAuditing], [AttemptBrowserFormFill], [AuthAnvilSiteID], [AuthAnvilTokenType], [AuthAnvilURL], [BackgroundColor], [BadPasswordStrengthIndicator], [BaseColor], [BrowserBuildNo], [BuildNo], [CultureInfo], [DelayPasswordResetTasks], [FailedLoginAttemptsAlert], [FailedLoginThresholdCount], [FailedLoginThresholdTime], [FIPSMode], [ForceSSL], [FormsBasedAuthentication], [HOTPLookAheadWindowSize], [MailServer], [MailServerPort], [MailTLS], [MaintenanceModeUserID], [MB_DomainName], [MB_SendViaMB], [MB_SMTPAddress], [MB_UserName], [MobileAccessEnabled], [MobileAccessPermissionsDefault], [MobileAuthenticationOption], [MobileBrutForceAttempts], [MobileBuildNo], [MobileLogoFileName], [MobileTimeout], [MobileTitle], [NavigationMenuType], [PasswordGenComplianceRetries], [PreventAPIKeyQS], [ProxyServer], [ProxyUserName], [RADIUSReceiveTimeout], [RADIUSRetries], [RADIUSSendTimeout], [RADIUSServerIP], [RADIUSServerPort], [RADIUSTTL], [SiteURL], [SyncLinkedPasswordDeleteStatus], [TempPinCodeExpires], [TempPinCodeLength], [TOTPMaxClockDrift], [UseRegExMatchingBadPasswords], [ValidateADPasswordsInSync], [Version], [CheckForNewUpdates], [Secret3], [Secret4])
VALUES (0, 0, 0, N'', N'', N'#FFFFFF', 5, N'#0080af', N'1', N'1', N'en-US', 0, 1, 3, 5, 0, 0, 0, 10, N'127.0.0.1', 25, 0, NULL, N'', 0, N'', N'', 1, 1, 0, 5, N'7772', N'', 10, N'Security', N'H', 10, 0, N'', N'', 5, 3, 5, N'', 1812, 0, N'http://127.0.0.1:8080', 0, 10, 6, 1, 0, 0, N'1.0', 0, N'c81-2-584647b5690ac022092602f8742b09281c8f9ad4d906808e9cc6bea55e7b1419166b4c7d45fefd61c1e6975373ad5b1c2f0a2a29757bf84e1e549f84a3127ae0', N'b71-2-71c0bbbff34a80c56b240834d32d92033eb8eef8de242881725a9ce7bce581fabc23c6d303701816b1ae83b5b7f668a4340ea5ef1a73fe96334cb614c54c14c6')
GO
-- The mail's sender, and the second-factor services at the stand-ins that ./run.sh mobile starts (stubs/TwoFactor):
-- RADIUS (also SecurID's tokens), Duo and AuthAnvil. The RADIUS secret and Duo's keys and host are encrypted with the site's key.
UPDATE [SystemSettings] SET [MB_SMTPAddress] = N'security@security.test',
  [RADIUSServerIP] = N'127.0.0.1', [RADIUSServerPort] = 1812, [RADIUSRetries] = 2, [RADIUSSendTimeout] = 5, [RADIUSReceiveTimeout] = 5, [RADIUSTTL] = 64,
  [RADIUSSecret] = 0x47BFAB15BB43C9EBCFB0253A2CE30D26CF330F00F78335041F732894114EFF4406C587F70AC4D6F9782173F0470102909F8E3681FCF84674FDB2E351ACDFA68C,
  [DuoIntegrationKey] = 0xC314874416BC322607B0331D936802025054C0DCCE4551ED6572C2D08920BC5ED5E388313ECD8FA2B5A01A44EE2A34F99296E288B589A271482C469F9560DC52,
  [DuoSecretKey] = 0xE97491B520710E0B7CA63CE651CFFE9655629DB903E27B685C70A2A655024597D2032514A8256CAEB5B1E864F6A0ABCC211B35CB2DCCEEC7098F03E980310F6D,
  [DuoAPIHostName] = 0x3E9BB5A4844B9A39D01422CA508FA665168AB0940DFE678F0D71168E85027A25B1823360F5C73AB06A0FDA88B6CB3DF6DDD7109EF7078C6AE631BD589953CBED,
  [AuthAnvilURL] = N'https://localhost:8093/TokenValidator.asmx', [AuthAnvilTokenType] = N'1', [AuthAnvilSiteID] = 1
GO
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'Access to Password List Granted', 1, N'Access to Password List Granted', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'Access to Password List Removed', 1, N'Access to Password List Removed', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'Access to Password Removed', 1, N'Access to Password Removed', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'Failed Login Attempt', 1, N'Failed Login Attempt', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'One-Time Access Permissions Removed', 1, N'One-Time Access Permissions Removed', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'Password Access Expired - Password Changed', 1, N'Password Access Expired - Password Changed', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'Password Added', 1, N'Password Added', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'Password Copied To Clipboard', 1, N'Password Copied To Clipboard', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'Password Deleted', 1, N'Password Deleted', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'Password Reset Recommended - Password', 1, N'Password Reset Recommended - Password', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'Password Reset Recommended - Password List', 1, N'Password Reset Recommended - Password List', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'Password Updated', 1, N'Password Updated', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'Password Viewed', 1, N'Password Viewed', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
INSERT INTO [EmailTemplates] ([Category], [Enabled], [EmailSubject], [EmailBody]) VALUES (N'Self Destruct Message Read', 1, N'Self Destruct Message Read', N'Hello [ToFirstName],<br /><br />[AdditionalBodyText]')
GO
INSERT INTO [UserAccounts] ([UserID], [FirstName], [Surname], [EmailAddress], [Enabled], [PG_IncludeAlphaSpecial], [PG_MinLength], [PG_MaxLength], [PG_LowerCaseChars], [PG_UpperCaseChars], [PG_NumericChars], [PG_SpecialChars], [PG_SpecialCharsText], [PG_BracketCharsText], [PG_PrefixAppendWords], [PG_SeparateWordsWith])
VALUES (N'SECURITY\admin', N'Security', N'Admin', N'admin@security.test', 1, 1, 12, 16, 1, 1, 1, 1, N'!@#$%^&*', N'', N'A', N'')
INSERT INTO [UserAccounts] ([UserID], [FirstName], [Surname], [Enabled]) VALUES (N'SECURITY\disabled', N'Disabled', N'User', 0)
INSERT INTO [SecurityAdmins] ([UserID], [Role_UserAccounts], [Role_EmailTemplates], [Role_SystemSettings], [Role_Reporting]) VALUES (N'SECURITY\admin', 1, 1, 1, 1)
GO
INSERT INTO [HostTypes] ([HostType]) VALUES (N'Windows')
INSERT INTO [HostTypes] ([HostType]) VALUES (N'Linux')
INSERT INTO [OperatingSystems] ([HostTypeID], [OperatingSystem]) VALUES (1, N'Windows Server')
INSERT INTO [OperatingSystems] ([HostTypeID], [OperatingSystem]) VALUES (2, N'Debian')
GO
INSERT INTO [PasswordStrengthPolicies] ([PolicyName], [PolicyDescription], [MinimumLowerCaseCharacters], [MinimumUpperCaseCharacters], [MinimumNumericCharacters], [MinimumSymbolCharacters], [PreferredPasswordLength], [RequiresUpperAndLowerCase], [CalculationWeightings]) VALUES (N'Default Policy', N'The default password strength policy', 1, 1, 1, 1, 12, 1, N'25;25;25;25')
-- Generator 1, the one the API falls back to (GetRandomPassword, GetUserPassword); the list settings page needs one to open.
INSERT INTO [PasswordGenerators] ([GeneratorName], [GeneratorDescription], [PG_IncludeAlphaSpecial], [PG_MinLength], [PG_MaxLength], [PG_LowerCaseChars], [PG_UpperCaseChars], [PG_NumericChars], [PG_SpecialChars], [PG_SpecialCharsText], [PG_BracketCharsText], [PG_PrefixAppendWords], [PG_SeparateWordsWith])
VALUES (N'Default Generator', N'The default password generator', 1, 12, 16, 1, 1, 1, 1, N'!@#$%^&*', N'', N'A', N'')
GO
