-- Sample data for db/schema.sql: one user, one password list with its options and column
-- settings, three passwords (one Active Directory account in domain SAMPLE), generators, a
-- strength policy, account types, a host, a domain, a privileged account, scripts, bad passwords.
-- Identity columns start at 1 in the order rows are inserted here.

INSERT INTO [Sites] ([SiteID], [SiteLocation], [SiteURL]) VALUES (0, 'Internal', 'http://localhost:8080')
GO

INSERT INTO [Users] ([UserID], [FirstName], [Surname], [EmailAddress], [CultureInfo], [UserCultureInfo], [SiteID], [PasswordVisibility], [HostsTabPermissions])
VALUES ('jdoe', 'Jane', 'Doe', 'jdoe@sample.local', 'en-US', 'en-US', 0, 1, 1)
GO

INSERT INTO [SystemSettings] ([BadPasswordStrengthIndicator], [DefaultPasswordGenerator], [DelayPasswordResetTasks], [PassiveNode], [UseRegExMatchingBadPasswords], [PwnedCheck], [BrowserRSL], [ClientRSL], [RSLMatchingPasswords], [PasswordMaskingLength])
VALUES (3, 1, 0, 0, 0, 0, 1, 0, 1, 0)
GO

-- PasswordStrengthPolicyID 1
INSERT INTO [PasswordStrengthPolicies] ([PolicyName], [MinimumLowerCaseCharacters], [MinimumUpperCaseCharacters], [MinimumNumericCharacters], [MinimumSymbolCharacters], [PreferredPasswordLength], [RequiresUpperAndLowerCase], [CalculationWeightings], [PasswordStrengthCompliance], [ComplianceMandatory])
VALUES ('Default Policy', 1, 1, 1, 1, 12, 1, '50;15;15;20', 3, 0)
GO

-- PasswordGeneratorID 1 and 2 are shared; 3 is jdoe's personal generator (queried as ID 0).
INSERT INTO [PasswordGenerators] ([GeneratorName], [GeneratorDescription], [UserID], [PG_IncludeAlphaSpecial], [PG_IncludeWordPhrases], [PG_MinLength], [PG_MaxLength], [PG_LowerCaseChars], [PG_UpperCaseChars], [PG_NumericChars], [PG_HigherAlphaRatio], [PG_AmbiguousChars], [PG_SpecialChars], [PG_SpecialCharsText], [PG_BracketChars], [PG_BracketCharsText], [PG_NumberOfWords], [PG_MaximumWordLength], [PG_PrefixAppendWords], [PG_SeparateWordsWith], [PG_ExcludeChars], [PG_GeneratePattern], [PG_Pattern])
VALUES ('Default Generator', '12 to 16 characters: letters, numbers and symbols', NULL, 1, 0, 12, 16, 1, 1, 1, 1, 0, 1, '!#$%&*@^', 0, '[]{}()<>', 0, 0, '', '', '', 0, '')
GO
INSERT INTO [PasswordGenerators] ([GeneratorName], [GeneratorDescription], [UserID], [PG_IncludeAlphaSpecial], [PG_IncludeWordPhrases], [PG_MinLength], [PG_MaxLength], [PG_LowerCaseChars], [PG_UpperCaseChars], [PG_NumericChars], [PG_HigherAlphaRatio], [PG_AmbiguousChars], [PG_SpecialChars], [PG_SpecialCharsText], [PG_BracketChars], [PG_BracketCharsText], [PG_NumberOfWords], [PG_MaximumWordLength], [PG_PrefixAppendWords], [PG_SeparateWordsWith], [PG_ExcludeChars], [PG_GeneratePattern], [PG_Pattern])
VALUES ('Word Phrase Generator', 'Three words separated by dashes, then four numbers', NULL, 1, 1, 4, 4, 0, 0, 1, 0, 0, 0, '', 0, '', 3, 8, 'Prefix', '-', '', 0, '')
GO
INSERT INTO [PasswordGenerators] ([GeneratorName], [GeneratorDescription], [UserID], [PG_IncludeAlphaSpecial], [PG_IncludeWordPhrases], [PG_MinLength], [PG_MaxLength], [PG_LowerCaseChars], [PG_UpperCaseChars], [PG_NumericChars], [PG_HigherAlphaRatio], [PG_AmbiguousChars], [PG_SpecialChars], [PG_SpecialCharsText], [PG_BracketChars], [PG_BracketCharsText], [PG_NumberOfWords], [PG_MaximumWordLength], [PG_PrefixAppendWords], [PG_SeparateWordsWith], [PG_ExcludeChars], [PG_GeneratePattern], [PG_Pattern])
VALUES ('My Personal Generator Options', 'Personal options of jdoe', 'jdoe', 1, 0, 10, 10, 1, 1, 1, 0, 0, 1, '#$%', 0, '', 0, 0, '', '', '', 1, 'ulllnnsull')
GO

-- PasswordListID 1
INSERT INTO [PasswordLists] ([PasswordList], [PasswordFolderID], [TreePath], [SiteID], [PasswordStrengthPolicyID], [PasswordGeneratorID], [CodePage], [PreventPasswordReuse], [PreventExpiryDateModification], [ResetExpiryDate], [PreventBadPasswordUse], [ProvideAccessReason], [ShowActiveDirectoryActions], [EnablePasswordResetSchedule], [PasswordResetSchedule], [AddDaysToExpiryDate], [HidePasswords], [PasswordResetEnabled], [PrivatePasswordList], [AllowExport], [ForcePasswordGenerator], [PreventPersonalGenerator], [PreventGeneratorChange], [GuestCanCreatePasswords])
VALUES ('Infrastructure', 0, '\Infrastructure', 0, 1, 1, 'Using Default Code Page', 5, 0, 90, 1, 0, 1, 0, '00:00', 90, 0, 1, 0, 1, 0, 0, 0, 0)
GO

INSERT INTO [PasswordListColumnSettings] ([PasswordListID], [UserName_Settings], [Description_Settings], [AccountType_Settings], [URL_Settings], [Password_Settings], [PasswordStrength_Settings], [ExpiryDate_Settings], [Notes_Settings], [GenericField1_Settings], [GenericField2_Settings], [GenericField3_Settings], [GenericField4_Settings], [GenericField5_Settings], [GenericField6_Settings], [GenericField7_Settings], [GenericField8_Settings], [GenericField9_Settings], [GenericField10_Settings])
VALUES (1, 'True;True', 'True;False', 'True;False', 'True;False', 'True;True', 'True;False', 'True;False', 'True;False', 'True;False;Employee ID;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;', 'False;False;;1;;0;')
GO

INSERT INTO [SecurityGroups] ([SecurityGroupName], [ADSecurityGroup]) VALUES ('Infrastructure Admins', 0)
GO

INSERT INTO [PasswordListACL] ([PasswordListID], [UserID], [SecurityGroupID], [Permissions], [ModifyPermissions]) VALUES (1, 'jdoe', 1, 'A', 'True:True')
GO

INSERT INTO [EmailSubscriptions] ([PasswordListID], [UserID], [EventType]) VALUES (1, 'jdoe', '')
GO

-- AccountTypeID 1 to 4
INSERT INTO [AccountTypes] ([AccountType], [ImageFileName], [SupportsReset]) VALUES ('Active Directory', 'activedirectory.png', 1)
GO
INSERT INTO [AccountTypes] ([AccountType], [ImageFileName], [SupportsReset]) VALUES ('Windows', 'windows.png', 1)
GO
INSERT INTO [AccountTypes] ([AccountType], [ImageFileName], [SupportsReset]) VALUES ('Linux', 'linux.png', 1)
GO
INSERT INTO [AccountTypes] ([AccountType], [ImageFileName], [SupportsReset]) VALUES ('Web Site', 'website.png', 0)
GO

-- PrivilegedAccountID 1: the directory's service account.
INSERT INTO [PrivilegedAccounts] ([Description], [UserName], [Password], [SiteID]) VALUES ('SAMPLE Domain Reset Account', 'cn=svc-reset,ou=Users,dc=sample,dc=local', 'Reset#Pass1', 0)
GO
INSERT INTO [PrivilegedAccountPermissions] ([PrivilegedAccountID], [UserID]) VALUES (1, 'jdoe')
GO

-- ADDomainID 1: the directory stand-in.
INSERT INTO [ADDomains] ([ADDomainNetBIOS], [FQDN], [ADDomainLDAP], [LDAP], [PrivilegedAccountID], [SiteID]) VALUES ('SAMPLE', 'localhost:3890', 'dc=sample,dc=local', 1, 1, 0)
GO

-- HostID 1: checked through the remote host stand-in.
INSERT INTO [Hosts] ([HostName], [HostType], [OperatingSystem], [SQLInstanceName], [DatabasePortNumber], [RemoteConnectionType], [RemoteConnectionPortNumber], [Managed], [SiteID]) VALUES ('linux01', 'Linux', 'Debian', '', 0, 'SSH', 22, 1, 0)
GO

-- ScriptID 1 to 5
INSERT INTO [Scripts] ([ScriptName], [ScriptDescription], [ScriptType], [Script], [Enabled]) VALUES ('Reset Windows Password', 'Resets a local Windows account password', 'Reset', '', 1)
GO
INSERT INTO [Scripts] ([ScriptName], [ScriptDescription], [ScriptType], [Script], [Enabled]) VALUES ('Reset Linux Password', 'Resets a Linux account password', 'Reset', '', 1)
GO
INSERT INTO [Scripts] ([ScriptName], [ScriptDescription], [ScriptType], [Script], [Enabled]) VALUES ('Validate Password for Active Directory Account', 'Binds to the domain as the account', 'Validation', '', 1)
GO
INSERT INTO [Scripts] ([ScriptName], [ScriptDescription], [ScriptType], [Script], [Enabled]) VALUES ('Validate Password for Windows Account', 'Logs on to the host as the account', 'Validation', '', 1)
GO
INSERT INTO [Scripts] ([ScriptName], [ScriptDescription], [ScriptType], [Script], [Enabled]) VALUES ('Validate Password for Linux Account', 'Logs on to the host as the account', 'Validation', '', 1)
GO

-- PasswordID 1: the Active Directory account; 2: a host account; 3: a web login. LinkID empty.
INSERT INTO [Passwords] ([PasswordListID], [Title], [UserName], [Description], [AccountTypeID], [URL], [Password], [Notes], [ExpiryDate], [GenericField1], [AllowExport], [PrivilegedAccountID], [EnablePasswordResetSchedule], [PasswordResetSchedule], [AddDaysToExpiryDate], [PasswordResetEnabled], [ScriptID], [HeartbeatEnabled], [HeartbeatSchedule], [ValidationScriptID], [HostID], [ADDomainID], [CheckInSchedule])
VALUES (1, 'John Smith (SAMPLE)', 'jsmith', 'Domain account of John Smith', 1, '', 'Summer#2024', '', '2030-12-31T00:00:00', 'E1001', 1, 1, 0, '00:00', 90, 1, 0, 1, '02:30', 3, 0, 1, '01:00')
GO
INSERT INTO [Passwords] ([PasswordListID], [Title], [UserName], [Description], [AccountTypeID], [URL], [Password], [Notes], [ExpiryDate], [GenericField1], [AllowExport], [PrivilegedAccountID], [EnablePasswordResetSchedule], [PasswordResetSchedule], [AddDaysToExpiryDate], [PasswordResetEnabled], [ScriptID], [HeartbeatEnabled], [HeartbeatSchedule], [ValidationScriptID], [HostID], [ADDomainID], [CheckInSchedule])
VALUES (1, 'linux01 deploy', 'deploy', 'Deployment account on linux01', 3, '', 'Deploy#2024', '', NULL, '', 1, 0, 0, '00:00', 90, 0, 2, 1, '03:15', 5, 1, 0, '01:00')
GO
INSERT INTO [Passwords] ([PasswordListID], [Title], [UserName], [Description], [AccountTypeID], [URL], [Password], [Notes], [ExpiryDate], [GenericField1], [AllowExport], [PrivilegedAccountID], [EnablePasswordResetSchedule], [PasswordResetSchedule], [AddDaysToExpiryDate], [PasswordResetEnabled], [ScriptID], [HeartbeatEnabled], [HeartbeatSchedule], [ValidationScriptID], [HostID], [ADDomainID], [CheckInSchedule])
VALUES (1, 'Intranet', 'jdoe', 'Intranet web login', 4, 'http://localhost:8080/', 'Intra#Net2024', '<p>Web login</p>', NULL, '', 1, 0, 0, '00:00', 90, 0, 0, 0, NULL, 0, 0, 0, '01:00')
GO

-- Earlier values of PasswordID 1, newest last.
INSERT INTO [PasswordHistory] ([PasswordID], [Password], [DateChanged], [UserID]) VALUES (1, 'Winter#2023', '2023-12-01T09:00:00', 'jdoe')
GO
INSERT INTO [PasswordHistory] ([PasswordID], [Password], [DateChanged], [UserID]) VALUES (1, 'Spring#2024', '2024-03-01T09:00:00', 'jdoe')
GO

INSERT INTO [BadPasswords] ([BadPassword]) VALUES ('password')
GO
INSERT INTO [BadPasswords] ([BadPassword]) VALUES ('123456')
GO
INSERT INTO [BadPasswords] ([BadPassword]) VALUES ('qwerty')
GO
INSERT INTO [BadPasswords] ([BadPassword]) VALUES ('letmein')
GO
INSERT INTO [BadPasswords] ([BadPassword]) VALUES ('welcome')
GO
INSERT INTO [BadPasswords] ([BadPassword]) VALUES ('Password1')
GO
