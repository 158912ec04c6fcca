''' <summary>Job 2: saving (SaveButton2, as processSave posts it), its pre-save rules and alerts.</summary>
<Collection("Site")>
Public Class SaveTests
    ''' <summary>
    ''' One SiteFixture instance, and so one running site and database, serves every test class in
    ''' the "Site" collection. Each test therefore adds its own password rows and checks only those
    ''' rows.
    ''' </summary>
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    ''' <summary>Opens the password, applies the changes and posts the form as the hidden SaveButton2.</summary>
    Private Function Save(id As Integer, changes As Dictionary(Of String, String)) As Browser
        ' Each call builds a new Browser, so one save's session and response never carry into the
        ' next. The dictionary holds only the form fields this test sets, and the post names the
        ' hidden SaveButton2 as the button pressed.
        Return New Browser(Site).Open(id).PostBack(changes:=changes, button:="SaveButton2")
    End Function

    ''' <summary>True when the page answers with an alert of this message (a JavaScript string: apostrophes as \u0027).</summary>
    Private Shared Function Alerted(page As Browser, message As String) As Boolean
        Return page.Says("alert(""" & message.Replace("'", "\u0027") & """)")
    End Function

    ''' <summary>The first row of a query on the site's database.</summary>
    Private Function FirstRow(sql As String, ParamArray values As Object()) As DataRow
        Dim dt As New DataTable
        Using adapter As New SqlClient.SqlDataAdapter(sql, Site.ConnectionString)
            For i As Integer = 0 To values.Length - 1
                ' Values bind in order to @p0, @p1 and so on, the same naming that
                ' SiteFixture.Command uses, so queries can be written the same way for both
                ' helpers.
                adapter.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
            Next
            adapter.Fill(dt)
        End Using
        ' The query is expected to match; if no row comes back, Rows(0) throws and the test fails
        ' here instead of at an assertion.
        Return dt.Rows(0)
    End Function

    <Fact>
    Public Sub Save_StoresTheRecordMailsAndAuditsAndClosesTheDialog()
        ' AddPassword puts the record in list 1 with account type 4 unless told otherwise.
        Dim id As Integer = Site.AddPassword("Save test", "saver", "Save#Pass2024")
        Dim page As Browser = Save(id, New Dictionary(Of String, String) From {
            {"Title_Field", "Save test renamed"}, {"Password", "Newer#Pass2025"}, {"ConfirmPassword", "Newer#Pass2025"},
            {"RequiresCheckOut", "on"}, {"WebUser_ID", "login-user"}, {"WebPassword_ID", "login-pass"}, {"AddDaysToExpiryDate", "30"}})

        ' The empty second argument means no reset-task message. The reset-queue test expects the
        ' same call with text in that place.
        Assert.True(page.Says("SaveButtonClicked('Password successfully Saved.', '');"), page.Html)
        Dim saved As DataRow = FirstRow("SELECT * FROM [Passwords] WHERE [PasswordID] = @p0", id)
        Assert.Equal("Save test renamed", saved("Title"))
        Assert.Equal("Newer#Pass2025", saved("Password"))
        ' The list's ResetExpiryDate (90) moves the expiry date of a changed password.
        Assert.Equal(Date.Today.AddDays(90), CDate(saved("ExpiryDate")))
        Assert.True(CBool(saved("RequiresCheckOut")))
        Assert.Equal("login-user", saved("WebUser_ID"))
        Assert.Equal(30, CInt(saved("AddDaysToExpiryDate")))
        ' The value held before the change is moved into PasswordHistory.
        Assert.Equal("Save#Pass2024", Site.Scalar("SELECT [Password] FROM [PasswordHistory] WHERE [PasswordID] = @p0", id))
        ' Exactly one audit row is expected, so a save that audited twice would also fail.
        Assert.Equal(1, Site.Audits("Password Updated", id))
        ' All tests write their mail to the same run folder, so this passes if any .eml file there
        ' mentions the new title.
        Assert.Contains(IO.Directory.GetFiles(IO.Path.Combine(Site.RunDir, "mail"), "*.eml"), Function(f) IO.File.ReadAllText(f).Contains("Save test renamed"))
    End Sub

    <Fact>
    Public Sub Save_UnchangedPassword_KeepsThePostedExpiryDateAndNotes()
        Dim id As Integer = Site.AddPassword("Notes test", "noter", "Notes#Pass2024")
        ' Password and ConfirmPassword are not posted. The stored password stays the same, so the
        ' posted date-picker value is the one expected as the expiry date.
        Dim page As Browser = Save(id, New Dictionary(Of String, String) From {{"Raddatepicker1", "2031-05-17"}, {"RadEditor1", "<p>Rotated by hand</p>"}})
        Assert.True(page.Says("SaveButtonClicked('Password successfully Saved.', '');"), page.Html)
        Dim saved As DataRow = FirstRow("SELECT * FROM [Passwords] WHERE [PasswordID] = @p0", id)
        Assert.Equal(New Date(2031, 5, 17), CDate(saved("ExpiryDate")))
        Assert.Equal("<p>Rotated by hand</p>", saved("Notes"))
    End Sub

    ''' <summary>A Linux password on host linux01 (HostID 1), enabled for resets (script 2) and heartbeats (script 5).</summary>
    Private Function AddHostPassword(title As String) As Integer
        ' Account type 3 is passed here, unlike the default of 4 that plain passwords get.
        Dim id As Integer = Site.AddPassword(title, "deploy", "Deploy#Old2024", 3)
        ' The host, script and heartbeat IDs refer to rows the site's sample data must already
        ' hold. The queue test reads the host name back as linux01.
        Site.Execute("UPDATE [Passwords] SET [PasswordResetEnabled] = 1, [ScriptID] = 2, [HeartbeatEnabled] = 1, [ValidationScriptID] = 5, [HostID] = 1 WHERE [PasswordID] = @p0", id)
        Return id
    End Function

    ''' <summary>An Active Directory password in domain SAMPLE (ADDomainID 1) with a privileged account, enabled for resets.</summary>
    Private Function AddDomainPassword(title As String, userName As String, password As String, Optional privilegedAccountID As Integer = 1) As Integer
        Dim id As Integer = Site.AddPassword(title, userName, password, 1)
        Site.Execute("UPDATE [Passwords] SET [PasswordResetEnabled] = 1, [ADDomainID] = 1, [PrivilegedAccountID] = @p1 WHERE [PasswordID] = @p0", id, privilegedAccountID)
        Return id
    End Function

    <Fact>
    Public Sub Cancel_FromPasswordsHome_ForgetsThePasswordAndClosesTheDialog()
        Dim id As Integer = Site.AddPassword("Cancel test", "canceller", "Cancel#Pass2024")
        ' NavFrom=PasswordsHome selects the cancel path this test checks; the password ID travels
        ' in the query string only on this first request.
        Dim page As Browser = New Browser(Site).Get("/passwords/shared/editpassword.aspx?PasswordID=" & id & "&NavFrom=PasswordsHome")
        page.PostBack("CancelButton")
        Assert.True(page.Says("CancelButtonClicked();"), page.Html)
        ' The session no longer names the password, so the page, opened without one, is refused.
        page.Get("/passwords/shared/editpassword.aspx")
        ' The refusal shows up as a redirect, so the check reads the Location of the response and
        ' not the page body.
        Assert.Contains("/error/insufficientpermissions2.aspx", page.Location)
    End Sub

    <Fact>
    Public Sub Save_ChangedPasswordEnabledForResets_QueuesAResetTask()
        ' The record starts with reset enabled, script 2 and host 1. Changing only the password is
        ' enough to queue a task.
        Dim id As Integer = AddHostPassword("Queue test")
        Dim page As Browser = Save(id, New Dictionary(Of String, String) From {{"Password", "Deploy#New2025"}, {"ConfirmPassword", "Deploy#New2025"}})

        Assert.True(page.Says("SaveButtonClicked('Password successfully Saved.', 'Password Reset Tasks Have Been Queued');"), page.Html)
        ' The task row carries the host name taken from HostID 1, the new password and the Queued
        ' status.
        Assert.Equal("linux01", Site.Scalar("SELECT [HostName] FROM [ResetTasks] WHERE [PasswordID] = @p0 AND [NewPassword] = 'Deploy#New2025' AND [Status] = 'Queued'", id))
        ' The task changes the password later; the record keeps the old one until then.
        Assert.Equal("Deploy#Old2024", Site.Scalar("SELECT [Password] FROM [Passwords] WHERE [PasswordID] = @p0", id))
    End Sub

    <Fact>
    Public Sub Save_ResetOrHeartbeatWithoutScript_Alerts()
        Dim id As Integer = AddHostPassword("Script alert test")
        ' Each save resets one script list to 0 while its Enabled option stays on. The title
        ' change is posted to prove the save is refused and not just left without changes.
        Assert.True(Alerted(Save(id, New Dictionary(Of String, String) From {{"Title_Field", "Changed"}, {"Scripts", "0"}}), "You must select a Password Reset Script when you have the option 'Enabled for Resets' selected."))
        Assert.True(Alerted(Save(id, New Dictionary(Of String, String) From {{"Title_Field", "Changed"}, {"ValidationScripts", "0"}}), "You must select a Heartbeat Validation Script when you have the option 'Enabled for Heartbeat' selected."))
        ' Neither refused save stored the changed title.
        Assert.Equal("Script alert test", Site.Scalar("SELECT [Title] FROM [Passwords] WHERE [PasswordID] = @p0", id))
    End Sub

    <Fact>
    Public Sub Save_WithoutHostDomainOrPrivilegedAccount_Alerts()
        ' The host and domain picker uses one pair of fields, text and value, so clearing both
        ' removes whichever kind of target the record has.
        Dim noHost As New Dictionary(Of String, String) From {{"DomainOrHost", ""}, {"DomainOrHost_Value", ""}}
        Assert.True(Alerted(Save(AddHostPassword("Host alert test"), noHost), "You must select an appropriate Host Name before proceeding."))
        Dim domainID As Integer = AddDomainPassword("Domain alert test", "bjones", "Winter#2024")
        ' The same cleared fields lead to the domain message here because this record has
        ' ADDomainID set and no HostID.
        Assert.True(Alerted(Save(domainID, noHost), "You must select an appropriate Active Directory Domain before proceeding."))
        ' The domain stays set and only the privileged account is cleared, so the third rule is
        ' the one that fails.
        Assert.True(Alerted(Save(domainID, New Dictionary(Of String, String) From {{"PrivilegedAccounts", "0"}}), "You must select an appropriate Privileged Account Credential when resetting Active Directory accounts."))
        ' No audit row shows that none of the three refused saves reached the update.
        Assert.Equal(0, Site.Audits("Password Updated", domainID))
    End Sub

    <Fact>
    Public Sub Save_BadPassword_Alerts()
        Dim id As Integer = Site.AddPassword("Bad password test", "bad", "Bad#Pass2024")
        ' "letmein" is stored lowercased and "Password1" with a capital; both match whatever the case typed.
        For Each badPassword As String In {"LetMeIn", "Password1"}
            ' Each bad value is typed with a case different from the stored entry, so the check
            ' must ignore case.
            Dim page As Browser = Save(id, New Dictionary(Of String, String) From {{"Password", badPassword}, {"ConfirmPassword", badPassword}})
            Assert.True(Alerted(page, "A 'Bad Password' has been detected, and settings for this Password List are preventing you from saving the record. Please specify a different password."), page.Html)
        Next
        ' The original password survives both refused attempts.
        Assert.Equal("Bad#Pass2024", Site.Scalar("SELECT [Password] FROM [Passwords] WHERE [PasswordID] = @p0", id))
    End Sub

    <Fact>
    Public Sub Save_RecentlyUsedPassword_AlertsHowManyChangesRemain()
        Dim id As Integer = Site.AddPassword("Reuse test", "reuser", "Third#Pass2024")
        Site.Execute("INSERT INTO [PasswordHistory] ([PasswordID], [Password]) VALUES (@p0, 'First#Pass2024')", id)
        Site.Execute("INSERT INTO [PasswordHistory] ([PasswordID], [Password]) VALUES (@p0, 'Second#Pass2024')", id)
        ' The list keeps 5 values from reuse; First#Pass2024 is the second newest, so 5 - 2 changes remain.
        Dim page As Browser = Save(id, New Dictionary(Of String, String) From {{"Password", "First#Pass2024"}, {"ConfirmPassword", "First#Pass2024"}})
        ' The numbers in the message come from the list's reuse setting and the position of the
        ' value in the history.
        Assert.True(Alerted(page, "A Password Reuse setting of '5' is preventing you from using this Password again until '3' more changes are made to the Password value."), page.Html)
        Assert.Equal("Third#Pass2024", Site.Scalar("SELECT [Password] FROM [Passwords] WHERE [PasswordID] = @p0", id))
    End Sub

    <Fact>
    Public Sub Save_WeakPasswordWhereComplianceIsMandatory_Alerts()
        ' The policy asks for at least one lowercase, uppercase, digit and symbol character and a
        ' preferred length of 12, and ComplianceMandatory = 1 makes it blocking. SCOPE_IDENTITY
        ' returns the new ID.
        Dim policyID As Integer = CInt(Site.Scalar("INSERT INTO [PasswordStrengthPolicies] ([PolicyName], [MinimumLowerCaseCharacters], [MinimumUpperCaseCharacters], [MinimumNumericCharacters], " &
            "[MinimumSymbolCharacters], [PreferredPasswordLength], [RequiresUpperAndLowerCase], [CalculationWeightings], [PasswordStrengthCompliance], [ComplianceMandatory]) " &
            "VALUES ('Mandatory Strong', 1, 1, 1, 1, 12, 1, '50;15;15;20', 3, 1); SELECT SCOPE_IDENTITY()"))
        ' The policy goes to a new list made by OpenTests.AddList, and the password is stored in
        ' that list, not in sample list 1.
        Dim id As Integer = Site.AddPassword("Compliance test", "weak", "Strong#Pass2024", listID:=OpenTests.AddList(Site, "A", policyID:=policyID))
        ' "weakling" has eight lowercase letters and no uppercase letter, digit or symbol, so it
        ' falls short of the policy.
        Dim page As Browser = Save(id, New Dictionary(Of String, String) From {{"Password", "weakling"}, {"ConfirmPassword", "weakling"}})
        Assert.True(Alerted(page, "Mandatory Password Strength Compliance of 'Strong' has not met. Please use a stronger Password."), page.Html)
        Assert.Equal("Strong#Pass2024", Site.Scalar("SELECT [Password] FROM [Passwords] WHERE [PasswordID] = @p0", id))
    End Sub

End Class
