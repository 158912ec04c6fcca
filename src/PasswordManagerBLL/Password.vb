Namespace Passwordstate

    ''' <summary>Password records: reading, updating, access, history, strength and heartbeats.</summary>
    Public Class Password

#Region "Queries"

        ''' <summary>
        ''' The password record for {PasswordListID, PasswordID}: every [Passwords] column plus
        ''' DomainOrHost (the host name, or the domain's NetBIOS name) and ResetTaskCount (queued
        ''' reset tasks).
        ''' </summary>
        Public Shared Function QueryPassword(ByVal PasswordListAndPasswordID As String()) As DataTable
            Return QueryTable(
                "SELECT [Passwords].*, CASE WHEN [Passwords].[HostID] <> 0 THEN [Hosts].[HostName] ELSE [ADDomains].[ADDomainNetBIOS] END AS [DomainOrHost], " &
                "(SELECT COUNT(*) FROM [ResetTasks] WHERE [ResetTasks].[PasswordID] = [Passwords].[PasswordID] AND [ResetTasks].[Status] = 'Queued') AS [ResetTaskCount] " &
                "FROM [Passwords] LEFT JOIN [Hosts] ON [Hosts].[HostID] = [Passwords].[HostID] LEFT JOIN [ADDomains] ON [ADDomains].[ADDomainID] = [Passwords].[ADDomainID] " &
                "WHERE [Passwords].[PasswordListID] = @PasswordListID AND [Passwords].[PasswordID] = @PasswordID",
                "@PasswordListID", ToID(PasswordListAndPasswordID(0)), "@PasswordID", ToID(PasswordListAndPasswordID(1)))
        End Function

        ''' <summary>The stored password value, "" when there is no such record.</summary>
        Public Shared Function QueryPasswordValue(ByVal PasswordID As Integer) As String
            Return If(QueryValue("SELECT [Password] FROM [Passwords] WHERE [PasswordID] = @PasswordID", "@PasswordID", PasswordID), "").ToString()
        End Function

        ''' <summary>
        ''' The signed-in user's access to the passwords: columns PasswordID and Permissions ("A",
        ''' "M", "V" ...), first the access through the password's list, then access given on the
        ''' password itself. No row means no access.
        ''' </summary>
        Public Shared Function QueryPasswordsACLForUser(ByVal PasswordIDs As String()) As DataTable
            Dim args As New List(Of Object) From {"@UserID", CurrentUserID()}
            Dim names As New List(Of String)
            For i As Integer = 0 To PasswordIDs.Length - 1
                names.Add("@P" & i)
                args.AddRange({"@P" & i, ToID(PasswordIDs(i))})
            Next
            Dim idList As String = String.Join(", ", names)
            Return QueryTable(
                "SELECT [Passwords].[PasswordID], [PasswordListACL].[Permissions], 1 AS [Source] FROM [Passwords] " &
                "INNER JOIN [PasswordListACL] ON [PasswordListACL].[PasswordListID] = [Passwords].[PasswordListID] " &
                "WHERE [PasswordListACL].[UserID] = @UserID AND [Passwords].[PasswordID] IN (" & idList & ") " &
                "UNION ALL SELECT [PasswordID], [Permissions], 2 AS [Source] FROM [PasswordACL] WHERE [UserID] = @UserID AND [PasswordID] IN (" & idList & ") " &
                "ORDER BY [Source]", args.ToArray())
        End Function

        ''' <summary>True when the password's host is managed, or the password has no host.</summary>
        Public Shared Function IsPasswordHostManaged(ByVal PasswordID As Integer) As Boolean
            Dim managed As Object = QueryValue("SELECT [Hosts].[Managed] FROM [Passwords] INNER JOIN [Hosts] ON [Hosts].[HostID] = [Passwords].[HostID] WHERE [Passwords].[PasswordID] = @PasswordID",
                                               "@PasswordID", PasswordID)
            Return managed Is Nothing OrElse CBool(managed)
        End Function

        ''' <summary>True when some user's access to the password ends once the password changes.</summary>
        Public Shared Function QueryAccessExpiresOnPasswordChange(ByVal PasswordID As Integer) As Boolean
            Return CInt(QueryValue("SELECT COUNT(*) FROM [PasswordACL] WHERE [PasswordID] = @PasswordID AND [ExpiresOnPasswordChange] = 1", "@PasswordID", PasswordID)) > 0
        End Function

        ''' <summary>
        ''' Where NewPassword stands in the password's history, newest first (1 = the value the
        ''' password had before the current one), looking at the last PreventPasswordReuse values
        ''' only; 0 when it is not among them.
        ''' </summary>
        Public Shared Function OldPasswordMatch(ByVal PreventPasswordReuse As String, ByVal PasswordID As Integer, ByVal NewPassword As String) As Integer
            Dim history As DataTable = QueryTable("SELECT [Password] FROM [PasswordHistory] WHERE [PasswordID] = @PasswordID ORDER BY [PasswordHistoryID] DESC", "@PasswordID", PasswordID)
            For i As Integer = 0 To Math.Min(CInt(PreventPasswordReuse), history.Rows.Count) - 1
                If history.Rows(i)("Password").ToString() = NewPassword Then Return i + 1
            Next
            Return 0
        End Function

#End Region

#Region "Access"

        ''' <summary>
        ''' When the signed-in user holds one-time access to the password, uses it up (removes it
        ''' and audits that) and returns True.
        ''' </summary>
        Public Shared Function CheckIfOneTimeAccess(ByVal PasswordID As Integer, ByVal Title As String, ByVal PasswordListID As Integer, ByVal PasswordList As String) As Boolean
            Dim removed As Integer = Execute("DELETE FROM [PasswordACL] WHERE [PasswordID] = @PasswordID AND [UserID] = @UserID AND [OneTimeAccess] = 1",
                                             "@PasswordID", PasswordID, "@UserID", CurrentUserID())
            If removed = 0 Then Return False
            Audit.AddAuditing("One-Time Password Access Used", SessionValue("FirstName") & " " & SessionValue("Surname") & " (" & CurrentUserID() &
                              ") used one-time access to the password '" & Title & "' (" & PasswordList & "). The access has been removed.", PasswordListID, PasswordID)
            Return True
        End Function

        ''' <summary>
        ''' Removes the access to the password that ends when the password changes: of the user
        ''' UserID (named FirstName Surname in the audit), or of every user when UserID is "".
        ''' </summary>
        Public Shared Sub RemovePasswordAccess(ByVal UserID As String, ByVal PasswordID As Integer, ByVal Title As String, ByVal PasswordListID As Integer, ByVal PasswordList As String,
                                               ByVal FirstName As String, ByVal Surname As String)
            Dim sql As String = "DELETE FROM [PasswordACL] WHERE [PasswordID] = @PasswordID AND [ExpiresOnPasswordChange] = 1"
            Dim args As New List(Of Object) From {"@PasswordID", PasswordID}
            If UserID <> "" Then AddFilter(sql, args, "UserID", UserID)
            If Execute(sql, args.ToArray()) = 0 Then Return
            Dim whose As String = If(UserID = "", "all users", FirstName & " " & Surname & " (" & UserID & ")")
            Audit.AddAuditing("Password Access Removed", "Access of " & whose & " to the password '" & Title & "' (" & PasswordList & ") ended because the password was changed.",
                              PasswordListID, PasswordID)
        End Sub

#End Region

#Region "Updates"

        ''' <summary>
        ''' Saves the record's fields. With RecordHistory, a changed password's previous value goes
        ''' to [PasswordHistory]. The change is audited, and mailed to the list's subscribers, as
        ''' "Password Updated".
        ''' </summary>
        Public Shared Sub UpdatePassword(ByVal PasswordID As Integer, ByVal Title As String, ByVal UserName As String, ByVal Description As String,
                                         ByVal GenericField1 As Object, ByVal GenericField2 As Object, ByVal GenericField3 As Object, ByVal GenericField4 As Object, ByVal GenericField5 As Object,
                                         ByVal GenericField6 As Object, ByVal GenericField7 As Object, ByVal GenericField8 As Object, ByVal GenericField9 As Object, ByVal GenericField10 As Object,
                                         ByVal AccountTypeID As Integer, ByVal Notes As String, ByVal URL As String, ByVal NewPassword As String, ByVal ExpiryDate As Object,
                                         ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal RecordHistory As Boolean)
            Dim oldPassword As String = QueryPasswordValue(PasswordID)
            Dim genericFields As Object() = {GenericField1, GenericField2, GenericField3, GenericField4, GenericField5, GenericField6, GenericField7, GenericField8, GenericField9, GenericField10}
            Dim args As New List(Of Object) From {
                "@PasswordID", PasswordID, "@Title", Title, "@UserName", UserName, "@Description", Description, "@AccountTypeID", AccountTypeID,
                "@Notes", Notes, "@URL", URL, "@Password", NewPassword, "@ExpiryDate", ToDbDate(ExpiryDate)}
            For i As Integer = 0 To 9
                ' Dates are kept as sortable text (2024-01-31T00:00:00), which CDate reads back.
                Dim value As Object = genericFields(i)
                args.AddRange({"@GenericField" & (i + 1), If(TypeOf value Is DateTime, CDate(value).ToString("s"), If(value, "").ToString())})
            Next

            Execute("UPDATE [Passwords] SET [Title] = @Title, [UserName] = @UserName, [Description] = @Description, [AccountTypeID] = @AccountTypeID, [Notes] = @Notes, [URL] = @URL, " &
                    "[Password] = @Password, [ExpiryDate] = @ExpiryDate, [GenericField1] = @GenericField1, [GenericField2] = @GenericField2, [GenericField3] = @GenericField3, " &
                    "[GenericField4] = @GenericField4, [GenericField5] = @GenericField5, [GenericField6] = @GenericField6, [GenericField7] = @GenericField7, " &
                    "[GenericField8] = @GenericField8, [GenericField9] = @GenericField9, [GenericField10] = @GenericField10 WHERE [PasswordID] = @PasswordID", args.ToArray())

            If RecordHistory And oldPassword <> NewPassword Then
                Execute("INSERT INTO [PasswordHistory] ([PasswordID], [Password], [DateChanged], [UserID]) VALUES (@PasswordID, @Password, @When, @UserID)",
                        "@PasswordID", PasswordID, "@Password", oldPassword, "@When", Common.GetCurrentDateTime(), "@UserID", CurrentUserID())
            End If

            Audit.AddAuditing("Password Updated", SessionValue("FirstName") & " " & SessionValue("Surname") & " (" & CurrentUserID() & ") updated the password record '" & Title &
                              "' (" & PasswordList & ")." & If(oldPassword <> NewPassword, " The password value was changed.", ""), PasswordListID, PasswordID)
            Email.NotifySubscribers("Password Updated", PasswordListID, PasswordList, PasswordID, Title, "")
        End Sub

        ''' <summary>Saves check-out, check-in time ("HH:MM") and export settings of the password.</summary>
        Public Shared Sub UpdatePasswordSecuritySettings(ByVal PasswordID As Integer, ByVal PasswordListID As Integer, ByVal RequiresCheckOut As Boolean, ByVal ChangeOnCheckin As Boolean,
                                                         ByVal CheckInHour As String, ByVal CheckInMin As String, ByVal AllowExport As Boolean)
            Execute("UPDATE [Passwords] SET [RequiresCheckOut] = @RequiresCheckOut, [ChangeOnCheckin] = @ChangeOnCheckin, [CheckInSchedule] = @CheckInSchedule, [AllowExport] = @AllowExport " &
                    "WHERE [PasswordID] = @PasswordID AND [PasswordListID] = @PasswordListID",
                    "@RequiresCheckOut", RequiresCheckOut, "@ChangeOnCheckin", ChangeOnCheckin, "@CheckInSchedule", CheckInHour & ":" & CheckInMin, "@AllowExport", AllowExport,
                    "@PasswordID", PasswordID, "@PasswordListID", PasswordListID)
        End Sub

        ''' <summary>
        ''' Saves the browser extension's form field IDs, on every password sharing LinkID when one
        ''' is given, else on this password.
        ''' </summary>
        Public Shared Sub UpdateBrowserExtensionFormFields(ByVal PasswordID As Integer, ByVal LinkID As String, ByVal WebUser_ID As String, ByVal WebPassword_ID As String)
            If LinkID <> "" Then
                Execute("UPDATE [Passwords] SET [WebUser_ID] = @WebUser_ID, [WebPassword_ID] = @WebPassword_ID WHERE [LinkID] = @LinkID",
                        "@WebUser_ID", WebUser_ID, "@WebPassword_ID", WebPassword_ID, "@LinkID", LinkID)
            Else
                Execute("UPDATE [Passwords] SET [WebUser_ID] = @WebUser_ID, [WebPassword_ID] = @WebPassword_ID WHERE [PasswordID] = @PasswordID",
                        "@WebUser_ID", WebUser_ID, "@WebPassword_ID", WebPassword_ID, "@PasswordID", PasswordID)
            End If
        End Sub

        ''' <summary>Saves the password's reset schedule, reset and heartbeat options and its host or domain.</summary>
        Public Shared Sub UpdateResetAndHeartbeatOptions(ByVal PasswordID As Integer, ByVal EnablePasswordResetSchedule As Boolean, ByVal PasswordResetSchedule As String,
                                                         ByVal AddDaysToExpiryDate As Integer, ByVal PasswordResetEnabled As Boolean, ByVal ScriptID As String,
                                                         ByVal PrivilegedAccountID As String, ByVal HeartbeatSchedule As String, ByVal HeartbeatEnabled As Boolean,
                                                         ByVal ValidationScriptID As String, ByVal HostID As String, ByVal ADDomainID As String, ByVal ValidatewithPrivAccount As Boolean)
            Execute("UPDATE [Passwords] SET [EnablePasswordResetSchedule] = @EnablePasswordResetSchedule, [PasswordResetSchedule] = @PasswordResetSchedule, " &
                    "[AddDaysToExpiryDate] = @AddDaysToExpiryDate, [PasswordResetEnabled] = @PasswordResetEnabled, [ScriptID] = @ScriptID, [PrivilegedAccountID] = @PrivilegedAccountID, " &
                    "[HeartbeatSchedule] = @HeartbeatSchedule, [HeartbeatEnabled] = @HeartbeatEnabled, [ValidationScriptID] = @ValidationScriptID, [HostID] = @HostID, " &
                    "[ADDomainID] = @ADDomainID, [ValidatewithPrivAccount] = @ValidatewithPrivAccount WHERE [PasswordID] = @PasswordID",
                    "@EnablePasswordResetSchedule", EnablePasswordResetSchedule, "@PasswordResetSchedule", PasswordResetSchedule, "@AddDaysToExpiryDate", AddDaysToExpiryDate,
                    "@PasswordResetEnabled", PasswordResetEnabled, "@ScriptID", ToID(ScriptID), "@PrivilegedAccountID", ToID(PrivilegedAccountID),
                    "@HeartbeatSchedule", HeartbeatSchedule, "@HeartbeatEnabled", HeartbeatEnabled, "@ValidationScriptID", ToID(ValidationScriptID),
                    "@HostID", ToID(HostID), "@ADDomainID", ToID(ADDomainID), "@ValidatewithPrivAccount", ValidatewithPrivAccount, "@PasswordID", PasswordID)
        End Sub

#End Region

#Region "Heartbeat"

        ''' <summary>
        ''' Checks that UserName and Password log on: for a domain account (ADDomainID given) by
        ''' binding to the domain's directory as that user, found by sAMAccountName with the domain's
        ''' privileged account; otherwise by logging on to the host HostID. The outcome and its
        ''' reason are audited ("Password Heartbeat Successful" / "Password Heartbeat Failed").
        ''' </summary>
        Public Shared Function ProcessAccountHeartbeatFromEditAddScreen(ByVal PasswordID As Integer, ByVal PasswordListID As Integer, ByVal HostID As String, ByVal ADDomainID As String,
                                                                        ByVal AccountType As String, ByVal UserName As String, ByVal Password As String, ByVal ValidationScriptID As String,
                                                                        ByVal PrivilegedAccountID As String, ByVal Title As String, ByVal URL As String) As Boolean
            Dim target As String
            Dim reason As String = ""
            Dim success As Boolean = False
            Try
                If ADDomainID <> "" Then
                    Dim domain As DataRow = QueryTable("SELECT * FROM [ADDomains] WHERE [ADDomainID] = @ADDomainID", "@ADDomainID", ToID(ADDomainID)).Rows(0)
                    target = "domain " & domain("ADDomainNetBIOS").ToString()
                    success = DirectoryLogon(domain, UserName, Password, reason)
                Else
                    target = "host " & Host.GetHostName(HostID)
                    success = RemoteHost.RemoteHostAccounts.CheckLogon(Host.GetHostName(HostID), UserName, Password)
                    If Not success Then reason = "the host refused the user name or password"
                End If
            Catch ex As Exception
                target = If(ADDomainID <> "", "domain " & ADDomainID, "host " & HostID)
                reason = ex.Message
            End Try

            Dim description As String = "Heartbeat of the " & AccountType & " account '" & UserName & "' on " & target & " for the password '" & Title & "'" &
                                        If(PrivilegedAccountID <> "" And PrivilegedAccountID <> "0", " (privileged account ID " & PrivilegedAccountID & ")", "") &
                                        ", validation script ID " & ValidationScriptID & ": " & If(success, "the password is correct.", "failed, " & reason & ".")
            Audit.AddAuditing(If(success, "Password Heartbeat Successful", "Password Heartbeat Failed"), description, PasswordListID, PasswordID)
            Return success
        End Function

        ''' <summary>
        ''' Finds the user's entry (sAMAccountName, given as "user", "DOMAIN\user" or "user@fqdn")
        ''' under the domain's base DN with the domain's privileged account, then binds as that entry.
        ''' </summary>
        Private Shared Function DirectoryLogon(domain As DataRow, userName As String, password As String, ByRef reason As String) As Boolean
            Dim account As DataRow = QueryTable("SELECT [UserName], [Password] FROM [PrivilegedAccounts] WHERE [PrivilegedAccountID] = @ID", "@ID", domain("PrivilegedAccountID")).Rows(0)
            Dim server As String = "LDAP://" & domain("FQDN").ToString() & "/"
            Dim authentication As AuthenticationTypes = If(CBool(domain("LDAP")), AuthenticationTypes.None, AuthenticationTypes.SecureSocketsLayer)
            Dim samAccountName As String = userName.Split("\"c).Last().Split("@"c).First()
            Dim filter As New Text.StringBuilder("(sAMAccountName=")
            For Each c As Char In samAccountName
                If "()*\".Contains(c) Or c = ChrW(0) Then filter.Append("\" & AscW(c).ToString("x2")) Else filter.Append(c)
            Next
            filter.Append(")")

            Dim userDN As String
            Using root As New DirectoryEntry(server & domain("ADDomainLDAP").ToString(), account("UserName").ToString(), account("Password").ToString(), authentication)
                Using searcher As New DirectorySearcher(root, filter.ToString())
                    Dim found As SearchResult = searcher.FindOne()
                    If found Is Nothing Then
                        reason = "no account '" & samAccountName & "' in the directory"
                        Return False
                    End If
                    userDN = found.Path.Substring(found.Path.IndexOf("/"c, "LDAP://".Length) + 1)
                End Using
            End Using

            Using entry As New DirectoryEntry(server & userDN, userDN, password, authentication)
                entry.RefreshCache()
            End Using
            Return True
        End Function

#End Region

#Region "Strength and spelling"

        ''' <summary>
        ''' Rates a password from 0 (weakest) to 4 against the strength policy. CalculationWeightings
        ''' ("length;numeric;casing;symbols", summing to 100) weighs four parts, each met in
        ''' proportion: length against PreferredPasswordLength, numbers against
        ''' MinimumNumericCharacters (at least 1), casing against MinimumLowerCaseCharacters and
        ''' MinimumUpperCaseCharacters (at least 1 each when RequiresUpperAndLowerCase; no letters
        ''' scores nothing), symbols against MinimumSymbolCharacters (at least 1). Each 25 points of
        ''' the total give one level: 100 is 4, 75 to 99 is 3 and so on.
        ''' </summary>
        Public Shared Function getPasswordStrength(ByVal Password As String, ByVal CalculationWeightings As String, ByVal PreferredPasswordLength As Integer,
                                                   ByVal MinimumLowerCaseCharacters As Integer, ByVal MinimumNumericCharacters As Integer, ByVal MinimumSymbolCharacters As Integer,
                                                   ByVal MinimumUpperCaseCharacters As Integer, ByVal RequiresUpperAndLowerCase As Boolean) As Integer
            Dim weights As Double() = CalculationWeightings.Split(";"c).Select(Function(w) CDbl(w)).ToArray()
            Dim part = Function(count As Integer, required As Integer) If(required <= 0, 1.0, Math.Min(count / required, 1.0))

            Dim lower As Integer = Password.Count(Function(c) Char.IsLower(c))
            Dim upper As Integer = Password.Count(Function(c) Char.IsUpper(c))
            Dim numbers As Integer = Password.Count(Function(c) Char.IsDigit(c))
            Dim symbols As Integer = Password.Count(Function(c) Not Char.IsLetterOrDigit(c))

            Dim casing As Double = 0
            If lower + upper > 0 Then
                Dim minimum As Integer = If(RequiresUpperAndLowerCase, 1, 0)
                casing = (part(lower, Math.Max(MinimumLowerCaseCharacters, minimum)) + part(upper, Math.Max(MinimumUpperCaseCharacters, minimum))) / 2
            End If

            Dim score As Double = weights(0) * part(Password.Length, PreferredPasswordLength) +
                                  weights(1) * part(numbers, Math.Max(MinimumNumericCharacters, 1)) +
                                  weights(2) * casing +
                                  weights(3) * part(symbols, Math.Max(MinimumSymbolCharacters, 1))
            Return Math.Min(4, CInt(Math.Floor(score / 25 + 0.000001)))
        End Function

        Private Shared ReadOnly DigitNames As String() = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine"}
        Private Const SymbolCharacters As String = "!@#$%^&*()-_=+[]{}\|;:'"",.<>/?`~ "
        Private Shared ReadOnly SymbolNames As String() = {
            "Exclamation Mark", "At Sign", "Hash", "Dollar", "Percent", "Caret", "Ampersand", "Asterisk", "Open Bracket", "Close Bracket",
            "Dash", "Underscore", "Equals", "Plus", "Open Square Bracket", "Close Square Bracket", "Open Curly Bracket", "Close Curly Bracket",
            "Backslash", "Pipe", "Semicolon", "Colon", "Apostrophe", "Double Quote", "Comma", "Full Stop", "Less Than", "Greater Than",
            "Forward Slash", "Question Mark", "Backtick", "Tilde", "Space"}

        ''' <summary>
        ''' Spells a password out character by character, separated by ", ": "lower a", "CAPITAL B",
        ''' digits by name ("Three"), symbols by name ("Hash"); e.g. "aB3#" gives
        ''' "lower a, CAPITAL B, Three, Hash".
        ''' </summary>
        Public Shared Function SpeltOutPassword(ByVal Password As String) As String
            Return String.Join(", ", Password.Select(
                Function(c)
                    If Char.IsUpper(c) Then Return "CAPITAL " & c
                    If Char.IsLower(c) Then Return "lower " & c
                    If c >= "0"c And c <= "9"c Then Return DigitNames(AscW(c) - AscW("0"c))
                    If SymbolCharacters.Contains(c) Then Return SymbolNames(SymbolCharacters.IndexOf(c))
                    Return "Character " & c
                End Function))
        End Function

#End Region

    End Class

End Namespace
