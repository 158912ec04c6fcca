''' <summary>
''' Job 14: the Active Directory actions (unlock, disable, enable) run when an Active Directory
''' account is saved, against the directory stand-in, with the sample user bjones.
''' </summary>
<Collection("Site")>
Public Class DirectoryTests
    Private ReadOnly Site As SiteFixture
    ''' <summary>
    ''' Used both as the search base and as the dn in the ldapmodify input.
    ''' </summary>
    Private Const Bjones As String = "cn=bjones,ou=Users,dc=sample,dc=local"

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    ''' <summary>Runs an OpenLDAP client (ldapsearch, ldapmodify) against the stand-in; returns its output.</summary>
    Private Function Ldap(tool As String, args As String, Optional input As String = "") As String
        ' -x asks for a simple bind and -H points at the loopback port the fixture reports; the
        ' caller's arguments follow.
        Dim info As New ProcessStartInfo(tool, "-x -H ldap://127.0.0.1:" & Site.LdapPort & " " & args) With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            ' Input is written and then closed so ldapmodify sees the end of its input and exits;
            ' ldapsearch gets an empty input.
            p.StandardInput.Write(input)
            p.StandardInput.Close()
            ' Output is read to the end before WaitForExit, so a full pipe cannot leave both sides
            ' waiting.
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function

    Private Function BjonesEntry() As String
        ' -LLL prints bare LDIF lines and -s base reads only this entry, so asserts can match
        ' "name: value" lines ending in a line feed.
        Return Ldap("ldapsearch", "-LLL -b " & Bjones & " -s base lockoutTime userAccountControl")
    End Function

    ''' <summary>Saves the password unchanged with these action boxes ticked.</summary>
    Private Function SaveWithActions(id As Integer, ParamArray checkboxes As String()) As Browser
        Dim page As Browser = New Browser(Site).Open(id)
        Assert.NotNull(page.Element("UnlockAccountCheckbox"))
        ' Each named box is posted as "on", and SaveButton2 is posted as the submit with its value
        ' attribute.
        Return page.PostBack(changes:=checkboxes.ToDictionary(Function(c) c, Function(c) "on"), button:="SaveButton2")
    End Function

    ''' <summary>An Active Directory password of bjones in domain SAMPLE, enabled for resets with this privileged account.</summary>
    Private Function AddBjonesPassword(title As String, privilegedAccountID As Integer) As Integer
        Dim id As Integer = Site.AddPassword(title, "bjones", "Winter#2024", 1)
        ' @p0 is the password ID and @p1 the privileged account, in the order of Execute's
        ' arguments.
        Site.Execute("UPDATE [Passwords] SET [PasswordResetEnabled] = 1, [ADDomainID] = 1, [PrivilegedAccountID] = @p1 WHERE [PasswordID] = @p0", id, privilegedAccountID)
        Return id
    End Function

    <Fact>
    Public Sub Save_WithDirectoryActions_UnlocksDisablesAndEnablesTheUser()
        ' Binds as svc-reset with its password and sets a non-zero lockoutTime, so the unlock has
        ' something to clear.
        Ldap("ldapmodify", "-D cn=svc-reset,ou=Users,dc=sample,dc=local -w Reset#Pass1",
             "dn: " & Bjones & vbLf & "changetype: modify" & vbLf & "replace: lockoutTime" & vbLf & "lockoutTime: 133524000000000000" & vbLf)
        Dim id As Integer = AddBjonesPassword("Directory actions test", 1)

        Dim page As Browser = SaveWithActions(id, "UnlockAccountCheckbox", "DisableAccountCheckbox")
        Assert.True(page.Says("SaveButtonClicked('Password successfully Saved.', '');"), page.Html)
        ' Each BjonesEntry call runs a fresh search.
        Assert.Contains("lockoutTime: 0" & vbLf, BjonesEntry())
        Assert.Contains("userAccountControl: 2" & vbLf, BjonesEntry())
        ' Exactly one success audit for this password.
        Assert.Equal(1, Site.Audits("Password Reset Successful", id))

        ' A second save with only Enable ticked is expected to set the value back.
        SaveWithActions(id, "EnableAccountCheckbox")
        Assert.Contains("userAccountControl: 512" & vbLf, BjonesEntry())
    End Sub

    <Fact>
    Public Sub Save_ChangedPasswordQueuedForResetWithDirectoryActions_DisablesTheUser()
        Dim id As Integer = AddBjonesPassword("Directory queue test", 1)
        ' The password change, the Disable box and the save go in one post.
        Dim page As Browser = New Browser(Site).Open(id).PostBack(changes:=New Dictionary(Of String, String) From {
            {"Password", "Winter#2025"}, {"ConfirmPassword", "Winter#2025"}, {"DisableAccountCheckbox", "on"}}, button:="SaveButton2")
        ' The second message argument is expected only because the password changed.
        Assert.True(page.Says("SaveButtonClicked('Password successfully Saved.', 'Password Reset Tasks Have Been Queued');"), page.Html)
        Assert.Contains("userAccountControl: 2" & vbLf, BjonesEntry())
        Assert.Equal(1, Site.Audits("Password Reset Successful", id))

        SaveWithActions(id, "EnableAccountCheckbox")
        Assert.Contains("userAccountControl: 512" & vbLf, BjonesEntry())
    End Sub

    <Fact>
    Public Sub Save_WithDirectoryActionsAndAWrongPrivilegedPassword_AuditsTheFailure()
        ' Same bind name as the service account but a password other than the one the ldapmodify
        ' bind above uses.
        Dim accountID As Integer = CInt(Site.Scalar("INSERT INTO [PrivilegedAccounts] ([Description], [UserName], [Password], [SiteID]) " &
                                                    "VALUES ('Wrong password', 'cn=svc-reset,ou=Users,dc=sample,dc=local', 'Wrong#Pass1', 0); SELECT SCOPE_IDENTITY()"))
        ' jdoe is the signed-in user, and is given the right to use this account.
        Site.Execute("INSERT INTO [PrivilegedAccountPermissions] ([PrivilegedAccountID], [UserID]) VALUES (@p0, 'jdoe')", accountID)
        Dim id As Integer = AddBjonesPassword("Directory failure test", accountID)

        SaveWithActions(id, "DisableAccountCheckbox")
        Assert.Equal(1, Site.Audits("Password Reset Failed", id))
        ' The entry keeps 512, so the failed bind changed nothing.
        Assert.Contains("userAccountControl: 512" & vbLf, BjonesEntry())
    End Sub

End Class
