''' <summary>
''' Jobs 3, 4, 5, 11 and 13: the buttons beside the password fields (generate, show/hide, spell
''' out, copy to clipboard) and the remote session launcher.
''' </summary>
<Collection("Site")>
Public Class PasswordFieldTests
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    ''' <summary>A shared generator of length characters from the upper-case letters and numbers only; returns its ID.</summary>
    Private Function AddGenerator(name As String, length As Integer) As Integer
        ' @p1 fills both minimum and maximum length, so the length is fixed; only upper-case
        ' letters and numbers are on, and the text options stay empty.
        Return CInt(Site.Scalar("INSERT INTO [PasswordGenerators] ([GeneratorName], [GeneratorDescription], [PG_MinLength], [PG_MaxLength], [PG_LowerCaseChars], [PG_UpperCaseChars], [PG_NumericChars], [PG_SpecialCharsText], [PG_BracketCharsText], [PG_PrefixAppendWords], [PG_SeparateWordsWith], [PG_ExcludeChars], [PG_Pattern]) " &
                                "VALUES (@p0, '', @p1, @p1, 0, 1, 1, '', '', '', '', '', ''); SELECT SCOPE_IDENTITY()", name, length))
    End Function

    Private Function Mails(subject As String) As Integer
        ' Reads every file in the run's mail folder and counts those whose text holds the subject
        ' line, so callers can compare counts before and after.
        Return IO.Directory.GetFiles(IO.Path.Combine(Site.RunDir, "mail")).Count(Function(f) IO.File.ReadAllText(f).Contains("Subject: " & subject))
    End Function

    Private Shared Function AssertFromGenerator(value As String, length As Integer) As String
        ' Exact length over upper-case letters and digits, and both sets must appear; the value is
        ' returned for later comparisons.
        Assert.Matches("^[A-Z0-9]{" & length & "}$", value)
        Assert.Matches("[A-Z]", value)
        Assert.Matches("[0-9]", value)
        Return value
    End Function

    <Fact>
    Public Sub Generate_FillsPasswordAndConfirmFromSelectedGenerator()
        Dim generatorID As Integer = AddGenerator("Upper and numbers 20", 20)
        Dim id As Integer = Site.AddPassword("Generate test", "gen", "Old#Pass2024")
        Dim page As Browser = New Browser(Site).Open(id)
        ' The generator is chosen by its own postback before the button is clicked, the same order
        ' a user follows.
        page.PostBack("PasswordGeneratorComboBox", New Dictionary(Of String, String) From {{"PasswordGeneratorComboBox", generatorID.ToString()}})
        page.PostBack(imageButton:="GeneratePasswordButton")
        Dim generated As String = AssertFromGenerator(page.Value("Password"), 20)
        ' Confirm and the copy control's passwordvalue attribute must carry the same generated
        ' value.
        Assert.Equal(generated, page.Value("ConfirmPassword"))
        Assert.Equal(generated, page.Element("CopyClipboard").GetAttribute("passwordvalue"))
    End Sub

    <Fact>
    Public Sub GenericPasswordField_GeneratesFromItsGeneratorAndShowsAudited()
        ' A list whose GenericField2 is a password field (type 3) with its own generator.
        Dim generatorID As Integer = AddGenerator("Upper and numbers 9", 9)
        ' A new list with strength policy 1 and generator 1, so the field's own generator is the
        ' only 9-character source.
        Dim listID As Integer = CInt(Site.Scalar("INSERT INTO [PasswordLists] ([PasswordList], [TreePath], [PasswordStrengthPolicyID], [PasswordGeneratorID], [PasswordResetSchedule]) VALUES ('Generic list', '\Generic list', 1, 1, '00:00'); SELECT SCOPE_IDENTITY()"))
        ' Settings string for the generic fields the test does not use.
        Dim hidden As String = "False;False;;1;;0;"
        ' GenericField2's settings name the field PIN and put the new generator's ID in the sixth
        ' ";"-separated slot.
        Site.Execute("INSERT INTO [PasswordListColumnSettings] ([PasswordListID], [UserName_Settings], [Description_Settings], [AccountType_Settings], [URL_Settings], [Password_Settings], [PasswordStrength_Settings], [ExpiryDate_Settings], [Notes_Settings], [GenericField1_Settings], [GenericField2_Settings], [GenericField3_Settings], [GenericField4_Settings], [GenericField5_Settings], [GenericField6_Settings], [GenericField7_Settings], [GenericField8_Settings], [GenericField9_Settings], [GenericField10_Settings]) " &
                     "VALUES (@p0, 'True;False', 'True;False', 'True;False', 'True;False', 'True;False', 'True;False', 'True;False', 'True;False', @p1, @p2, @p1, @p1, @p1, @p1, @p1, @p1, @p1, @p1)",
                     listID, hidden, "True;False;PIN;3;;" & generatorID & ";")
        ' Gives jdoe permission "A" on the new list, so the page opens for that user.
        Site.Execute("INSERT INTO [PasswordListACL] ([PasswordListID], [UserID], [Permissions], [ModifyPermissions]) VALUES (@p0, 'jdoe', 'A', 'True:True')", listID)
        Dim id As Integer = Site.AddPassword("Generic test", "gen2", "Generic#Pass2024", listID:=listID)

        Dim page As Browser = New Browser(Site).Open(id)
        page.PostBack(imageButton:="GenericField2GeneratePasswordButton")
        Dim generated As String = AssertFromGenerator(page.Value("GenericField2Password"), 9)

        ' Shown on opening (the user sees passwords); hiding is not audited, showing again is.
        Dim viewed As Integer = Site.Audits("Password Viewed", id)
        ' The first click hides the field: the type becomes password, the value is kept and no
        ' view is audited.
        page.PostBack(imageButton:="GenericField2VisibilityButton")
        Assert.Equal("password", page.Element("GenericField2Password").GetAttribute("type"))
        Assert.Equal(generated, page.Value("GenericField2Password"))
        Assert.Equal(viewed, Site.Audits("Password Viewed", id))
        page.PostBack(imageButton:="GenericField2VisibilityButton")
        Assert.Equal("text", page.Element("GenericField2Password").GetAttribute("type"))
        ' The audit must name the field, "(PIN)", in its description.
        Assert.Equal(1, CInt(Site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE [ActivityType] = 'Password Viewed' AND [PasswordID] = @p0 AND [Description] LIKE '%viewed the password (PIN)%'", id)))
    End Sub

    <Fact>
    Public Sub Visibility_HidesWithoutAuditAndShowsAudited()
        Dim id As Integer = Site.AddPassword("Visibility test", "viewer", "View#Pass2024")
        Dim page As Browser = New Browser(Site).Open(id)
        Dim viewed As Integer = Site.Audits("Password Viewed", id)
        page.PostBack(imageButton:="VisibilityButton")
        Assert.Equal("password", page.Element("Password").GetAttribute("type"))
        Assert.Equal("password", page.Element("ConfirmPassword").GetAttribute("type"))
        Assert.Equal("View#Pass2024", page.Value("Password"))
        ' Hiding adds nothing to the count taken after opening.
        Assert.Equal(viewed, Site.Audits("Password Viewed", id))

        page.PostBack(imageButton:="VisibilityButton")
        Assert.Equal("text", page.Element("Password").GetAttribute("type"))
        Assert.Equal("View#Pass2024", page.Value("Password"))
        ' Showing again adds exactly one view.
        Assert.Equal(viewed + 1, Site.Audits("Password Viewed", id))
    End Sub

    <Fact>
    Public Sub Spell_OpensTheSpellOutWindowAuditedOnlyForUsersWhoDoNotSeePasswords()
        Dim id As Integer = Site.AddPassword("Spell test", "speller", "Spell#Pass2024")
        Dim page As Browser = New Browser(Site).Open(id)
        Dim viewed As Integer = Site.Audits("Password Viewed", id)
        page.PostBack(imageButton:="SpellButton")
        ' The script opens the spell-out window at 720 by 230, and no view is audited for a user
        ' who sees passwords.
        Assert.True(page.Says("top.openMyRadWindow('/passwords/shared/spelloutpassword.aspx', 720, 230);"))
        Assert.Equal(viewed, Site.Audits("Password Viewed", id))
        ' The window it opens, in the same session.
        Assert.Equal("CAPITAL S, lower p, lower e, lower l, lower l, Hash, CAPITAL P, lower a, lower s, lower s, Two, Zero, Two, Four",
                     page.Get("/passwords/shared/spelloutpassword.aspx").Element("SpeltOut").TextContent)

        ' A user whose passwords are masked (PasswordVisibility off): spelling out is a view.
        Site.Execute("UPDATE [Users] SET [PasswordVisibility] = 0 WHERE [UserID] = 'jdoe'")
        ' Open runs while visibility is off; the Finally restores it even if Open throws, since
        ' later tests sign in as the same user.
        Try
            page = New Browser(Site).Open(id)
        Finally
            Site.Execute("UPDATE [Users] SET [PasswordVisibility] = 1 WHERE [UserID] = 'jdoe'")
        End Try
        viewed = Site.Audits("Password Viewed", id)
        ' Counted first, because the mail folder keeps files from earlier tests.
        Dim mailed As Integer = Mails("Password Viewed - Spell test")
        page.PostBack(imageButton:="SpellButton")
        Assert.True(page.Says("top.openMyRadWindow('/passwords/shared/spelloutpassword.aspx', 720, 230);"))
        Assert.Equal(viewed + 1, Site.Audits("Password Viewed", id))
        ' One new mail with this subject.
        Assert.Equal(mailed + 1, Mails("Password Viewed - Spell test"))
        ' The browser function the script calls.
        Assert.Contains("function openMyRadWindow(", New Browser(Site).Get("/App_JScript/cs_library-8136.min.js").Html)
    End Sub

    <Fact>
    Public Sub Copy_PasswordAuditedAndMailed_UserNameAuditedOnly()
        Dim id As Integer = Site.AddPassword("Copy test", "copier", "Copy#Pass2024")
        Dim page As Browser = New Browser(Site).Open(id)
        ' The copy link's postback targets AddAuditLink and puts the CopyClipboard commandargument
        ' in hiddenPasswordField.
        page.PostBack("AddAuditLink", New Dictionary(Of String, String) From {{"hiddenPasswordField", page.Element("CopyClipboard").GetAttribute("commandargument")}})
        Assert.True(page.Says("top.initiateClipboardClear();"))
        ' The password is new, so absolute counts of 1 hold.
        Assert.Equal(1, Site.Audits("Password Copied to Clipboard", id))
        Assert.Equal(1, Mails("Password Copied To Clipboard - Copy test"))

        ' Copying the user name goes through CopyClipboard2's argument.
        page.PostBack("AddAuditLink", New Dictionary(Of String, String) From {{"hiddenPasswordField", page.Element("CopyClipboard2").GetAttribute("commandargument")}})
        Assert.Equal(1, Site.Audits("UserName Copied to Clipboard", id))
        ' The password audit and mail counts stay at 1, so only the user name was audited and
        ' nothing was mailed.
        Assert.Equal(1, Site.Audits("Password Copied to Clipboard", id))
        Assert.Equal(1, Mails("Password Copied To Clipboard - Copy test"))
    End Sub

    <Fact>
    Public Sub RemoteSession_LaunchesForTheHost()
        ' Account type 3 on host 1; the asserted script expects host 1 to be linux01.
        Dim id As Integer = Site.AddPassword("Remote test", "deploy", "Deploy#2024", accountTypeID:=3)
        Site.Execute("UPDATE [Passwords] SET [HostID] = 1 WHERE [PasswordID] = @p0", id)
        Dim page As Browser = New Browser(Site).Open(id)
        Assert.NotNull(page.Element("RemoteSessionButton"))
        page.PostBack(imageButton:="RemoteSessionButton")
        Assert.True(page.Says("RemoteSessionToHost('linux01');"))
        ' The launcher it opens, in the same session.
        page.Get("/remotesession/launch.aspx?HostName=linux01&AccountType=Linux")
        ' The launcher, opened in the same session, is expected to show the host and this
        ' password's user name.
        Assert.Equal("linux01", page.Element("HostName").TextContent)
        Assert.Equal("deploy", page.Element("UserName").TextContent)
    End Sub

    <Fact>
    Public Sub RemoteSession_ButtonHiddenForDomainAccountsAndWithoutHost()
        Dim adID As Integer = Site.AddPassword("Remote AD", "jsmith", "Summer#2024", accountTypeID:=1)
        Site.Execute("UPDATE [Passwords] SET [ADDomainID] = 1 WHERE [PasswordID] = @p0", adID)
        ' A domain account with domain 1 gets no button.
        Assert.Null(New Browser(Site).Open(adID).Element("RemoteSessionButton"))
        Dim noHostID As Integer = Site.AddPassword("Remote no host", "deploy", "Deploy#2024", accountTypeID:=3)
        ' A host-type account with no host gets no button either.
        Assert.Null(New Browser(Site).Open(noHostID).Element("RemoteSessionButton"))
    End Sub
End Class
