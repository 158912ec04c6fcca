Namespace Passwordstate

    ''' <summary>The queue of password reset tasks in [ResetTasks].</summary>
    Public Class ResetTask

        ''' <summary>
        ''' Queues a reset of the password to NewPassword with everything the reset needs: the
        ''' record's fields, the domain (UseDomainCredentials) or host to reset on, the script and
        ''' privileged account. The task may run DelayPasswordResetTasks minutes after QueuedAt.
        ''' </summary>
        Public Shared Sub QueueNewResetTask(ByVal QueuedAt As DateTime, ByVal PasswordID As Integer, ByVal Title As String, ByVal UserName As String, ByVal Description As String,
                                            ByVal ExpiryDate As Object, ByVal URL As String, ByVal NewPassword As String, ByVal OldPassword As String,
                                            ByVal GenericField1 As Object, ByVal GenericField2 As Object, ByVal GenericField3 As Object, ByVal GenericField4 As Object, ByVal GenericField5 As Object,
                                            ByVal GenericField6 As Object, ByVal GenericField7 As Object, ByVal GenericField8 As Object, ByVal GenericField9 As Object, ByVal GenericField10 As Object,
                                            ByVal AccountTypeID As Integer, ByVal AccountType As String, ByVal Notes As String, ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal TreePath As String,
                                            ByVal UseDomainCredentials As Boolean, ByVal ADDomainNetBIOS As String, ByVal FQDN As String, ByVal ADDomainLDAP As String, ByVal HeartbeatTask As Boolean,
                                            ByVal ScriptID As String, ByVal PrivilegedAccountID As String, ByVal HostID As String, ByVal HostName As String, ByVal HostType As String, ByVal OperatingSystem As String,
                                            ByVal SQLInstanceName As String, ByVal DatabasePortNumber As String, ByVal RemoteConnectionPortNumber As Integer, ByVal DelayPasswordResetTasks As Integer, ByVal SiteID As Integer)
            ' The ten generic values are gathered into an array so the loop below can bind them by
            ' position. Index 0 becomes @GenericField1 and index 9 becomes @GenericField10.
            Dim genericFields As Object() = {GenericField1, GenericField2, GenericField3, GenericField4, GenericField5, GenericField6, GenericField7, GenericField8, GenericField9, GenericField10}
            ' Parameters are listed as alternating name and value, the same shape passed to
            ' QueryTable elsewhere, so each name must directly precede its value. RunAfter is
            ' QueuedAt moved by the delay in minutes: queued at 10:00 with a delay of 15 gives
            ' 10:15, and a delay of 0 gives 10:00. QueuedBy comes from CurrentUserID() rather than
            ' from an argument. ExpiryDate goes through ToDbDate, and the three ID strings go
            ' through ToID, before being stored.
            Dim args As New List(Of Object) From {
                "@PasswordID", PasswordID, "@QueuedAt", QueuedAt, "@RunAfter", QueuedAt.AddMinutes(DelayPasswordResetTasks), "@QueuedBy", CurrentUserID(),
                "@Title", Title, "@UserName", UserName, "@Description", Description, "@ExpiryDate", ToDbDate(ExpiryDate), "@URL", URL,
                "@NewPassword", NewPassword, "@OldPassword", OldPassword, "@AccountTypeID", AccountTypeID, "@AccountType", AccountType, "@Notes", Notes,
                "@PasswordListID", PasswordListID, "@PasswordList", PasswordList, "@TreePath", TreePath, "@UseDomainCredentials", UseDomainCredentials,
                "@ADDomainNetBIOS", ADDomainNetBIOS, "@FQDN", FQDN, "@ADDomainLDAP", ADDomainLDAP, "@HeartbeatTask", HeartbeatTask,
                "@ScriptID", ToID(ScriptID), "@PrivilegedAccountID", ToID(PrivilegedAccountID), "@HostID", ToID(HostID), "@HostName", HostName,
                "@HostType", HostType, "@OperatingSystem", OperatingSystem, "@SQLInstanceName", SQLInstanceName, "@DatabasePortNumber", DatabasePortNumber,
                "@RemoteConnectionPortNumber", RemoteConnectionPortNumber, "@SiteID", SiteID}
            ' i runs from 0 to 9, so the names built here are @GenericField1 to @GenericField10.
            ' These match the ten generic placeholders in the VALUES list.
            For i As Integer = 0 To 9
                ' A Nothing field becomes "" through If(x, ""), and every other value is stored as
                ' its ToString text. An integer 5 is saved as "5", and a date is saved as text in
                ' the current culture's format.
                args.AddRange({"@GenericField" & (i + 1), If(genericFields(i), "").ToString()})
            Next

            ' Status is the literal 'Queued' rather than a parameter, so every new task starts in
            ' that state. The column list and the VALUES list are matched by position, so a column
            ' added to or moved in one list must be changed the same way in the other. Every
            ' placeholder in VALUES also needs a name and value pair in args.
            Execute("INSERT INTO [ResetTasks] ([PasswordID], [QueuedAt], [RunAfter], [Status], [QueuedBy], [Title], [UserName], [Description], [ExpiryDate], [URL], [NewPassword], [OldPassword], " &
                    "[GenericField1], [GenericField2], [GenericField3], [GenericField4], [GenericField5], [GenericField6], [GenericField7], [GenericField8], [GenericField9], [GenericField10], " &
                    "[AccountTypeID], [AccountType], [Notes], [PasswordListID], [PasswordList], [TreePath], [UseDomainCredentials], [ADDomainNetBIOS], [FQDN], [ADDomainLDAP], [HeartbeatTask], " &
                    "[ScriptID], [PrivilegedAccountID], [HostID], [HostName], [HostType], [OperatingSystem], [SQLInstanceName], [DatabasePortNumber], [RemoteConnectionPortNumber], [SiteID]) " &
                    "VALUES (@PasswordID, @QueuedAt, @RunAfter, 'Queued', @QueuedBy, @Title, @UserName, @Description, @ExpiryDate, @URL, @NewPassword, @OldPassword, " &
                    "@GenericField1, @GenericField2, @GenericField3, @GenericField4, @GenericField5, @GenericField6, @GenericField7, @GenericField8, @GenericField9, @GenericField10, " &
                    "@AccountTypeID, @AccountType, @Notes, @PasswordListID, @PasswordList, @TreePath, @UseDomainCredentials, @ADDomainNetBIOS, @FQDN, @ADDomainLDAP, @HeartbeatTask, " &
                    "@ScriptID, @PrivilegedAccountID, @HostID, @HostName, @HostType, @OperatingSystem, @SQLInstanceName, @DatabasePortNumber, @RemoteConnectionPortNumber, @SiteID)",
                    args.ToArray())
        End Sub

    End Class

End Namespace
