-- Database for the edit-password page and its business-logic library (PasswordManagerBLL).
-- Plain T-SQL; statements are separated by GO lines. Boolean columns are BIT, times DATETIME.

-- Sites: read by Session_Start (global.asax) for Session("SiteURL"); SiteID 0 is the primary site.
CREATE TABLE [Sites] (
    [SiteID] INT NOT NULL PRIMARY KEY,
    [SiteLocation] NVARCHAR(100) NULL,
    [SiteURL] NVARCHAR(255) NULL
)
GO

-- Users: read by Session_Start for Session("UserID"), "FirstName", "Surname", "CultureInfo",
-- "UserCultureInfo", "SiteID", "PasswordVisibility", "HostsTabPermissions"; read by
-- Email.NotifySubscribers for EmailAddress.
CREATE TABLE [Users] (
    [UserID] NVARCHAR(100) NOT NULL PRIMARY KEY,
    [FirstName] NVARCHAR(100) NULL,
    [Surname] NVARCHAR(100) NULL,
    [EmailAddress] NVARCHAR(255) NULL,
    [CultureInfo] NVARCHAR(20) NULL,
    [UserCultureInfo] NVARCHAR(20) NULL,
    [SiteID] INT NOT NULL DEFAULT 0,
    [PasswordVisibility] BIT NOT NULL DEFAULT 0,
    [HostsTabPermissions] BIT NOT NULL DEFAULT 0
)
GO

-- SystemSettings: one row of system-wide values, read by Session_Start for
-- Session("BadPasswordStrengthIndicator"), "DefaultPasswordGenerator", "DelayPasswordResetTasks"
-- (minutes), "PassiveNode", "UseRegExMatchingBadPasswords", "PwnedCheck", "BrowserRSL",
-- "ClientRSL", "RSLMatchingPasswords", "PasswordMaskingLength".
CREATE TABLE [SystemSettings] (
    [SystemSettingsID] INT IDENTITY(1,1) PRIMARY KEY,
    [BadPasswordStrengthIndicator] INT NOT NULL DEFAULT 0,
    [DefaultPasswordGenerator] INT NOT NULL DEFAULT 0,
    [DelayPasswordResetTasks] INT NOT NULL DEFAULT 0,
    [PassiveNode] BIT NOT NULL DEFAULT 0,
    [UseRegExMatchingBadPasswords] BIT NOT NULL DEFAULT 0,
    [PwnedCheck] BIT NOT NULL DEFAULT 0,
    [BrowserRSL] BIT NOT NULL DEFAULT 0,
    [ClientRSL] BIT NOT NULL DEFAULT 0,
    [RSLMatchingPasswords] BIT NOT NULL DEFAULT 0,
    [PasswordMaskingLength] INT NOT NULL DEFAULT 0
)
GO

-- PasswordLists: read by PasswordList.QueryPasswordListAccess and ReturnPasswordListName, by the
-- page's linked-password SQL, and by Session_Start for Session("PasswordFolderID"),
-- "AllowExport", "ForcePasswordGenerator", "PreventPersonalGenerator", "PreventGeneratorChange",
-- "GuestCanCreatePasswords" (the list screen's values).
CREATE TABLE [PasswordLists] (
    [PasswordListID] INT IDENTITY(1,1) PRIMARY KEY,
    [PasswordList] NVARCHAR(255) NULL,
    [PasswordFolderID] INT NOT NULL DEFAULT 0,
    [TreePath] NVARCHAR(MAX) NULL,
    [SiteID] INT NOT NULL DEFAULT 0,
    [PasswordStrengthPolicyID] INT NOT NULL DEFAULT 0,
    [PasswordGeneratorID] INT NOT NULL DEFAULT 0,
    [CodePage] NVARCHAR(50) NULL,
    [PreventPasswordReuse] INT NOT NULL DEFAULT 0,
    [PreventExpiryDateModification] BIT NOT NULL DEFAULT 0,
    [ResetExpiryDate] INT NOT NULL DEFAULT 0,
    [PreventBadPasswordUse] BIT NOT NULL DEFAULT 0,
    [ProvideAccessReason] BIT NOT NULL DEFAULT 0,
    [ShowActiveDirectoryActions] BIT NOT NULL DEFAULT 0,
    [EnablePasswordResetSchedule] BIT NOT NULL DEFAULT 0,
    [PasswordResetSchedule] NVARCHAR(10) NULL,
    [AddDaysToExpiryDate] INT NOT NULL DEFAULT 90,
    [HidePasswords] BIT NOT NULL DEFAULT 0,
    [PasswordResetEnabled] BIT NOT NULL DEFAULT 0,
    [PrivatePasswordList] BIT NOT NULL DEFAULT 0,
    [AllowExport] BIT NOT NULL DEFAULT 0,
    [ForcePasswordGenerator] BIT NOT NULL DEFAULT 0,
    [PreventPersonalGenerator] BIT NOT NULL DEFAULT 0,
    [PreventGeneratorChange] BIT NOT NULL DEFAULT 0,
    [GuestCanCreatePasswords] BIT NOT NULL DEFAULT 0
)
GO

-- PasswordListColumnSettings: read by PasswordList.QueryPasswordListColumnSettings. Each value is
-- "visible;required" for the standard fields and
-- "visible;required;label;fieldtype;;generatorid;choice1,choice2" for the generic fields.
CREATE TABLE [PasswordListColumnSettings] (
    [PasswordListColumnSettingsID] INT IDENTITY(1,1) PRIMARY KEY,
    [PasswordListID] INT NOT NULL,
    [UserName_Settings] NVARCHAR(MAX) NULL,
    [Description_Settings] NVARCHAR(MAX) NULL,
    [AccountType_Settings] NVARCHAR(MAX) NULL,
    [URL_Settings] NVARCHAR(MAX) NULL,
    [Password_Settings] NVARCHAR(MAX) NULL,
    [PasswordStrength_Settings] NVARCHAR(MAX) NULL,
    [ExpiryDate_Settings] NVARCHAR(MAX) NULL,
    [Notes_Settings] NVARCHAR(MAX) NULL,
    [GenericField1_Settings] NVARCHAR(MAX) NULL,
    [GenericField2_Settings] NVARCHAR(MAX) NULL,
    [GenericField3_Settings] NVARCHAR(MAX) NULL,
    [GenericField4_Settings] NVARCHAR(MAX) NULL,
    [GenericField5_Settings] NVARCHAR(MAX) NULL,
    [GenericField6_Settings] NVARCHAR(MAX) NULL,
    [GenericField7_Settings] NVARCHAR(MAX) NULL,
    [GenericField8_Settings] NVARCHAR(MAX) NULL,
    [GenericField9_Settings] NVARCHAR(MAX) NULL,
    [GenericField10_Settings] NVARCHAR(MAX) NULL
)
GO

-- SecurityGroups: read by PasswordList.QueryPasswordListAccess (group the access came through).
CREATE TABLE [SecurityGroups] (
    [SecurityGroupID] INT IDENTITY(1,1) PRIMARY KEY,
    [SecurityGroupName] NVARCHAR(255) NULL,
    [ADSecurityGroup] BIT NOT NULL DEFAULT 0
)
GO

-- PasswordListACL: a user's access to a list. Permissions is A (admin), M (modify), V (view) or
-- G (guest). Read by PasswordList.QueryPasswordListAccess, Password.QueryPasswordsACLForUser, and
-- by Session_Start for Session("ModifyPermissions") ("x:y", the second part False blocks saving).
CREATE TABLE [PasswordListACL] (
    [PasswordListACLID] INT IDENTITY(1,1) PRIMARY KEY,
    [PasswordListID] INT NOT NULL,
    [UserID] NVARCHAR(100) NOT NULL,
    [SecurityGroupID] INT NOT NULL DEFAULT 0,
    [Permissions] NVARCHAR(1) NOT NULL DEFAULT 'V',
    [ModifyPermissions] NVARCHAR(50) NULL
)
GO

-- PasswordACL: access given to a user on one password (beyond the list), possibly one-time or
-- ending when the password changes. Read by Password.QueryPasswordsACLForUser,
-- CheckIfOneTimeAccess, QueryAccessExpiresOnPasswordChange; rows removed by RemovePasswordAccess.
CREATE TABLE [PasswordACL] (
    [PasswordACLID] INT IDENTITY(1,1) PRIMARY KEY,
    [PasswordID] INT NOT NULL,
    [UserID] NVARCHAR(100) NOT NULL,
    [Permissions] NVARCHAR(1) NOT NULL DEFAULT 'V',
    [OneTimeAccess] BIT NOT NULL DEFAULT 0,
    [ExpiresOnPasswordChange] BIT NOT NULL DEFAULT 0
)
GO

-- Passwords: read by Password.QueryPassword, QueryPasswordValue, IsPasswordHostManaged and the
-- page's linked-password SQL (LinkID); written by Password.UpdatePassword,
-- UpdatePasswordSecuritySettings, UpdateBrowserExtensionFormFields, UpdateResetAndHeartbeatOptions.
CREATE TABLE [Passwords] (
    [PasswordID] INT IDENTITY(1,1) PRIMARY KEY,
    [PasswordListID] INT NOT NULL,
    [Title] NVARCHAR(255) NULL,
    [UserName] NVARCHAR(255) NULL,
    [Description] NVARCHAR(MAX) NULL,
    [AccountTypeID] INT NOT NULL DEFAULT 0,
    [URL] NVARCHAR(MAX) NULL,
    [Password] NVARCHAR(MAX) NULL,
    [Notes] NVARCHAR(MAX) NULL,
    [ExpiryDate] DATETIME NULL,
    [GenericField1] NVARCHAR(MAX) NULL,
    [GenericField2] NVARCHAR(MAX) NULL,
    [GenericField3] NVARCHAR(MAX) NULL,
    [GenericField4] NVARCHAR(MAX) NULL,
    [GenericField5] NVARCHAR(MAX) NULL,
    [GenericField6] NVARCHAR(MAX) NULL,
    [GenericField7] NVARCHAR(MAX) NULL,
    [GenericField8] NVARCHAR(MAX) NULL,
    [GenericField9] NVARCHAR(MAX) NULL,
    [GenericField10] NVARCHAR(MAX) NULL,
    [LinkID] NVARCHAR(100) NULL,
    [AllowExport] BIT NOT NULL DEFAULT 0,
    [AddedFromDiscovery] BIT NOT NULL DEFAULT 0,
    [Deleted] BIT NOT NULL DEFAULT 0,
    [PrivilegedAccountID] INT NOT NULL DEFAULT 0,
    [EnablePasswordResetSchedule] BIT NOT NULL DEFAULT 0,
    [PasswordResetSchedule] NVARCHAR(10) NULL,
    [AddDaysToExpiryDate] INT NULL,
    [PasswordResetEnabled] BIT NOT NULL DEFAULT 0,
    [ScriptID] INT NOT NULL DEFAULT 0,
    [HeartbeatEnabled] BIT NOT NULL DEFAULT 0,
    [HeartbeatSchedule] NVARCHAR(10) NULL,
    [ValidationScriptID] INT NOT NULL DEFAULT 0,
    [HostID] INT NOT NULL DEFAULT 0,
    [ADDomainID] INT NOT NULL DEFAULT 0,
    [ValidatewithPrivAccount] BIT NOT NULL DEFAULT 0,
    [RequiresCheckOut] BIT NOT NULL DEFAULT 0,
    [ChangeOnCheckin] BIT NOT NULL DEFAULT 0,
    [CheckInSchedule] NVARCHAR(10) NULL,
    [CheckInAt] DATETIME NULL,
    [CheckOutUserID] NVARCHAR(100) NULL,
    [CheckOutUserName] NVARCHAR(255) NULL,
    [WebUser_ID] NVARCHAR(255) NULL,
    [WebPassword_ID] NVARCHAR(255) NULL
)
GO

-- PasswordHistory: earlier values of a password, written by Password.UpdatePassword, read by
-- Password.OldPasswordMatch.
CREATE TABLE [PasswordHistory] (
    [PasswordHistoryID] INT IDENTITY(1,1) PRIMARY KEY,
    [PasswordID] INT NOT NULL,
    [Password] NVARCHAR(MAX) NULL,
    [DateChanged] DATETIME NULL,
    [UserID] NVARCHAR(100) NULL
)
GO

-- BadPasswords: read by the page's own SQL (ReturnBadPasswordsArray).
CREATE TABLE [BadPasswords] (
    [BadPasswordID] INT IDENTITY(1,1) PRIMARY KEY,
    [BadPassword] NVARCHAR(255) NOT NULL
)
GO

-- PasswordGenerators: read by PasswordGenerator.QueryPasswordGenerators (shared ones, UserID
-- NULL) and QueryPasswordGeneratorOptions (ID 0 = the signed-in user's personal row).
CREATE TABLE [PasswordGenerators] (
    [PasswordGeneratorID] INT IDENTITY(1,1) PRIMARY KEY,
    [GeneratorName] NVARCHAR(255) NULL,
    [GeneratorDescription] NVARCHAR(MAX) NULL,
    [UserID] NVARCHAR(100) NULL,
    [PG_IncludeAlphaSpecial] BIT NOT NULL DEFAULT 1,
    [PG_IncludeWordPhrases] BIT NOT NULL DEFAULT 0,
    [PG_MinLength] INT NOT NULL DEFAULT 12,
    [PG_MaxLength] INT NOT NULL DEFAULT 16,
    [PG_LowerCaseChars] BIT NOT NULL DEFAULT 1,
    [PG_UpperCaseChars] BIT NOT NULL DEFAULT 1,
    [PG_NumericChars] BIT NOT NULL DEFAULT 1,
    [PG_HigherAlphaRatio] BIT NOT NULL DEFAULT 0,
    [PG_AmbiguousChars] BIT NOT NULL DEFAULT 0,
    [PG_SpecialChars] BIT NOT NULL DEFAULT 0,
    [PG_SpecialCharsText] NVARCHAR(255) NULL,
    [PG_BracketChars] BIT NOT NULL DEFAULT 0,
    [PG_BracketCharsText] NVARCHAR(255) NULL,
    [PG_NumberOfWords] INT NOT NULL DEFAULT 0,
    [PG_MaximumWordLength] INT NOT NULL DEFAULT 0,
    [PG_PrefixAppendWords] NVARCHAR(20) NULL,
    [PG_SeparateWordsWith] NVARCHAR(20) NULL,
    [PG_ExcludeChars] NVARCHAR(255) NULL,
    [PG_GeneratePattern] BIT NOT NULL DEFAULT 0,
    [PG_Pattern] NVARCHAR(255) NULL
)
GO

-- PasswordStrengthPolicies: read by PasswordStrengthPolicy.QueryPasswordStrengthPolicy.
-- CalculationWeightings is "length;numeric;casing;symbols", summing to 100.
CREATE TABLE [PasswordStrengthPolicies] (
    [PasswordStrengthPolicyID] INT IDENTITY(1,1) PRIMARY KEY,
    [PolicyName] NVARCHAR(255) NULL,
    [MinimumLowerCaseCharacters] INT NOT NULL DEFAULT 0,
    [MinimumUpperCaseCharacters] INT NOT NULL DEFAULT 0,
    [MinimumNumericCharacters] INT NOT NULL DEFAULT 0,
    [MinimumSymbolCharacters] INT NOT NULL DEFAULT 0,
    [PreferredPasswordLength] INT NOT NULL DEFAULT 12,
    [RequiresUpperAndLowerCase] BIT NOT NULL DEFAULT 0,
    [CalculationWeightings] NVARCHAR(50) NULL,
    [PasswordStrengthCompliance] INT NOT NULL DEFAULT 0,
    [ComplianceMandatory] BIT NOT NULL DEFAULT 0
)
GO

-- AccountTypes: read by AccountType.QueryAccountTypes. SupportsReset marks the types offered when
-- reset or heartbeat is enabled.
CREATE TABLE [AccountTypes] (
    [AccountTypeID] INT IDENTITY(1,1) PRIMARY KEY,
    [AccountType] NVARCHAR(100) NOT NULL,
    [ImageFileName] NVARCHAR(255) NULL,
    [SupportsReset] BIT NOT NULL DEFAULT 0
)
GO

-- Hosts: machines the program commands. Read by Host.QueryHosts, GetHostName,
-- GetHostRemoteConnectionType, QueryHostsForPasswordScreens and Password.IsPasswordHostManaged.
CREATE TABLE [Hosts] (
    [HostID] INT IDENTITY(1,1) PRIMARY KEY,
    [HostName] NVARCHAR(255) NOT NULL,
    [HostType] NVARCHAR(100) NULL,
    [OperatingSystem] NVARCHAR(100) NULL,
    [SQLInstanceName] NVARCHAR(100) NULL,
    [DatabasePortNumber] INT NOT NULL DEFAULT 0,
    [RemoteConnectionType] NVARCHAR(50) NULL,
    [RemoteConnectionPortNumber] INT NOT NULL DEFAULT 0,
    [Managed] BIT NOT NULL DEFAULT 1,
    [SiteID] INT NOT NULL DEFAULT 0
)
GO

-- ADDomains: read by ActiveDirectory.QueryADDomainByFQDN, QueryADDomainByNetBIOSName,
-- QueryADDomainsForPasswordScreens and Password.ProcessAccountHeartbeatFromEditAddScreen.
-- FQDN is the directory's host[:port]; ADDomainLDAP its base DN; LDAP = 1 means plain LDAP.
CREATE TABLE [ADDomains] (
    [ADDomainID] INT IDENTITY(1,1) PRIMARY KEY,
    [ADDomainNetBIOS] NVARCHAR(100) NOT NULL,
    [FQDN] NVARCHAR(255) NOT NULL,
    [ADDomainLDAP] NVARCHAR(255) NULL,
    [LDAP] BIT NOT NULL DEFAULT 1,
    [PrivilegedAccountID] INT NOT NULL DEFAULT 0,
    [SiteID] INT NOT NULL DEFAULT 0
)
GO

-- PrivilegedAccounts: service accounts. Read by PrivilegedAccount.QueryPrivilegedAccount,
-- QueryUserAccessToPrivilegedAccounts and Password.ProcessAccountHeartbeatFromEditAddScreen.
CREATE TABLE [PrivilegedAccounts] (
    [PrivilegedAccountID] INT IDENTITY(1,1) PRIMARY KEY,
    [Description] NVARCHAR(255) NULL,
    [UserName] NVARCHAR(255) NOT NULL,
    [Password] NVARCHAR(MAX) NULL,
    [SiteID] INT NOT NULL DEFAULT 0
)
GO

-- PrivilegedAccountPermissions: users allowed to use a privileged account. Read by
-- PrivilegedAccount.QueryUserAccessToPrivilegedAccounts.
CREATE TABLE [PrivilegedAccountPermissions] (
    [PrivilegedAccountPermissionID] INT IDENTITY(1,1) PRIMARY KEY,
    [PrivilegedAccountID] INT NOT NULL,
    [UserID] NVARCHAR(100) NOT NULL
)
GO

-- Scripts: password reset scripts (ScriptType 'Reset') and validation scripts ('Validation').
-- Read by Script.QueryScripts and Script.QueryValidationScripts.
CREATE TABLE [Scripts] (
    [ScriptID] INT IDENTITY(1,1) PRIMARY KEY,
    [ScriptName] NVARCHAR(255) NOT NULL,
    [ScriptDescription] NVARCHAR(MAX) NULL,
    [ScriptType] NVARCHAR(20) NOT NULL,
    [Script] NVARCHAR(MAX) NULL,
    [Enabled] BIT NOT NULL DEFAULT 1
)
GO

-- ResetTasks: queued password resets, written by ResetTask.QueueNewResetTask; counted
-- (Status 'Queued') by Password.QueryPassword as ResetTaskCount.
CREATE TABLE [ResetTasks] (
    [ResetTaskID] INT IDENTITY(1,1) PRIMARY KEY,
    [PasswordID] INT NOT NULL,
    [QueuedAt] DATETIME NULL,
    [RunAfter] DATETIME NULL,
    [Status] NVARCHAR(20) NOT NULL DEFAULT 'Queued',
    [QueuedBy] NVARCHAR(100) NULL,
    [Title] NVARCHAR(255) NULL,
    [UserName] NVARCHAR(255) NULL,
    [Description] NVARCHAR(MAX) NULL,
    [ExpiryDate] DATETIME NULL,
    [URL] NVARCHAR(MAX) NULL,
    [NewPassword] NVARCHAR(MAX) NULL,
    [OldPassword] NVARCHAR(MAX) NULL,
    [GenericField1] NVARCHAR(MAX) NULL,
    [GenericField2] NVARCHAR(MAX) NULL,
    [GenericField3] NVARCHAR(MAX) NULL,
    [GenericField4] NVARCHAR(MAX) NULL,
    [GenericField5] NVARCHAR(MAX) NULL,
    [GenericField6] NVARCHAR(MAX) NULL,
    [GenericField7] NVARCHAR(MAX) NULL,
    [GenericField8] NVARCHAR(MAX) NULL,
    [GenericField9] NVARCHAR(MAX) NULL,
    [GenericField10] NVARCHAR(MAX) NULL,
    [AccountTypeID] INT NOT NULL DEFAULT 0,
    [AccountType] NVARCHAR(100) NULL,
    [Notes] NVARCHAR(MAX) NULL,
    [PasswordListID] INT NOT NULL DEFAULT 0,
    [PasswordList] NVARCHAR(255) NULL,
    [TreePath] NVARCHAR(MAX) NULL,
    [UseDomainCredentials] BIT NOT NULL DEFAULT 0,
    [ADDomainNetBIOS] NVARCHAR(100) NULL,
    [FQDN] NVARCHAR(255) NULL,
    [ADDomainLDAP] NVARCHAR(255) NULL,
    [HeartbeatTask] BIT NOT NULL DEFAULT 0,
    [ScriptID] INT NOT NULL DEFAULT 0,
    [PrivilegedAccountID] INT NOT NULL DEFAULT 0,
    [HostID] INT NOT NULL DEFAULT 0,
    [HostName] NVARCHAR(255) NULL,
    [HostType] NVARCHAR(100) NULL,
    [OperatingSystem] NVARCHAR(100) NULL,
    [SQLInstanceName] NVARCHAR(100) NULL,
    [DatabasePortNumber] NVARCHAR(20) NULL,
    [RemoteConnectionPortNumber] INT NOT NULL DEFAULT 0,
    [SiteID] INT NOT NULL DEFAULT 0
)
GO

-- EmailSubscriptions: which users get mail for which event on a list (EventType '' = all events).
-- Read by Email.NotifySubscribers.
CREATE TABLE [EmailSubscriptions] (
    [EmailSubscriptionID] INT IDENTITY(1,1) PRIMARY KEY,
    [PasswordListID] INT NOT NULL,
    [UserID] NVARCHAR(100) NOT NULL,
    [EventType] NVARCHAR(100) NULL
)
GO

-- Auditing: written by Audit.AddAuditing (and by Password.CheckIfOneTimeAccess,
-- RemovePasswordAccess, ProcessAccountHeartbeatFromEditAddScreen); read back by tests and admins.
CREATE TABLE [Auditing] (
    [AuditingID] INT IDENTITY(1,1) PRIMARY KEY,
    [AuditDateTime] DATETIME NULL,
    [UserID] NVARCHAR(100) NULL,
    [ActivityType] NVARCHAR(255) NULL,
    [Description] NVARCHAR(MAX) NULL,
    [PasswordListID] INT NOT NULL DEFAULT 0,
    [PasswordID] INT NOT NULL DEFAULT 0,
    [IPAddress] NVARCHAR(50) NULL
)
GO

-- DebugInfo: error details written by Common.AddDebugInfoData.
CREATE TABLE [DebugInfo] (
    [DebugInfoID] INT IDENTITY(1,1) PRIMARY KEY,
    [DebugDateTime] DATETIME NULL,
    [Category] NVARCHAR(255) NULL,
    [Details] NVARCHAR(MAX) NULL,
    [Severity] NVARCHAR(50) NULL
)
GO
