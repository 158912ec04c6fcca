''' <summary>
''' Jobs 7-10 and 15: the controls that post back and change others (account type, generator,
''' reset and heartbeat boxes, validation script) and the strength indicator.
''' </summary>
<Collection("Site")>
Public Class ControlTests
    ''' <summary>
    ''' Shared by every test in the "Site" collection; each test adds its own password rows and
    ''' reads only those.
    ''' </summary>
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    ''' <summary>
    ''' One-entry map for Browser.PostBack; a Nothing value makes PostBack drop the field, which is
    ''' how a check box is posted unticked.
    ''' </summary>
    Private Shared Function Change(id As String, value As String) As Dictionary(Of String, String)
        Return New Dictionary(Of String, String) From {{id, value}}
    End Function

    <Fact>
    Public Sub AccountType_ActiveDirectory_SetsDomainLabelScriptsAndImage()
        Dim page As Browser = New Browser(Site).Open(Site.AddPassword("Account type", "typer", "Type#2024"))
        ' The control's own name as event target with its new value mimics the browser's automatic
        ' postback when the selection changes.
        page.PostBack("ImageComboBox", Change("ImageComboBox", "1"))
        Assert.Equal("Domain", page.Element("DomainHostLabel").TextContent)
        ' With type 1 the test expects the script list disabled and validation script 3 chosen.
        Assert.True(page.Element("Scripts").HasAttribute("disabled"))
        Assert.EndsWith("activedirectory.png", page.Element("NodeImage").GetAttribute("src"))
        Assert.Equal("3", page.Value("ValidationScripts"))
    End Sub

    <Fact>
    Public Sub AccountType_HostTypeAndNone_SetHostLabelAndScripts()
        Dim page As Browser = New Browser(Site).Open(Site.AddPassword("Host type", "typer", "Type#2024"))
        ' Type 3 is expected to enable the script list with script 2 selected, choose validation
        ' script 5 and show the linux image.
        page.PostBack("ImageComboBox", Change("ImageComboBox", "3"))
        Assert.Equal("Host Name", page.Element("DomainHostLabel").TextContent)
        Assert.False(page.Element("Scripts").HasAttribute("disabled"))
        Assert.Equal("2", page.Value("Scripts"))
        Assert.Equal("5", page.Value("ValidationScripts"))
        Assert.EndsWith("linux.png", page.Element("NodeImage").GetAttribute("src"))
        ' "-" is the no-type choice: the label falls back and the image element is not rendered at
        ' all.
        page.PostBack("ImageComboBox", Change("ImageComboBox", "-"))
        Assert.Equal("Domain Or Host", page.Element("DomainHostLabel").TextContent)
        Assert.Null(page.Element("NodeImage"))
    End Sub

    <Fact>
    Public Sub Generator_Change_GeneratesByTheChosenGeneratorsOptions()
        ' The generator's options are kept in hidden server-side fields, which the generate button reads.
        Dim page As Browser = New Browser(Site).Open(Site.AddPassword("Generator", "gen", "Gen#2024"))
        ' 0 is the signed-in user's personal generator: pattern "ulllnnsull", specials "#$%".
        page.PostBack("PasswordGeneratorComboBox", Change("PasswordGeneratorComboBox", "0"))
        ' An imageButton click posts only its .x and .y coordinates, with the event target left
        ' empty.
        page.PostBack(imageButton:="GeneratePasswordButton")
        ' Pattern ulllnnsull traced: one upper-case letter, three lower, two digits, one of "#$%",
        ' one upper, two lower.
        Assert.Matches("^[A-Z][a-z]{3}[0-9]{2}[#$%][A-Z][a-z]{2}$", page.Value("Password"))
        ' 2: three words joined by "-", before four numbers.
        page.PostBack("PasswordGeneratorComboBox", Change("PasswordGeneratorComboBox", "2"))
        page.PostBack(imageButton:="GeneratePasswordButton")
        ' The "-?" lets the regex pass whether or not the separator also comes before the four
        ' numbers.
        Assert.Matches("^[a-z]+-[a-z]+-[a-z]+-?[0-9]{4}$", page.Value("Password"))
    End Sub

    <Fact>
    Public Sub PasswordReset_TickAndUntick_EnablesAndDisablesTheResetControls()
        ' The reset controls are absent until the box is ticked.
        Dim page As Browser = New Browser(Site).Open(Site.AddPassword("Reset tick", "resetter", "Reset#2024", accountTypeID:=2))
        Assert.Null(page.Element("ResetNotification"))
        ' "on" is what FormFields would send for a ticked box that has no value attribute.
        page.PostBack("PasswordResetEnabled", Change("PasswordResetEnabled", "on"))
        Assert.NotNull(page.Element("ResetNotification"))
        Assert.NotNull(page.Element("DomainHostRequiredIndicator"))
        Assert.NotNull(page.Element("CheckPasswordButton"))
        ' Only account types that support resets are offered.
        Assert.Null(page.Document.QuerySelector("#ImageComboBox option[value='4']"))
        ' Ticking resets also selects script 1.
        Assert.Equal("1", page.Value("Scripts"))
        ' A Nothing change removes the field, so the server reads the box as unticked.
        page.PostBack("PasswordResetEnabled", Change("PasswordResetEnabled", Nothing))
        Assert.Null(page.Element("ResetNotification"))
        Assert.Null(page.Element("DomainHostRequiredIndicator"))
        Assert.Null(page.Element("CheckPasswordButton"))
    End Sub

    <Fact>
    Public Sub Heartbeat_TickAndUntick_ShowsAndHidesTheCheckButton()
        Dim page As Browser = New Browser(Site).Open(Site.AddPassword("Heartbeat tick", "beater", "Beat#2024", accountTypeID:=2))
        page.PostBack("HeartbeatEnabled", Change("HeartbeatEnabled", "on"))
        Assert.NotNull(page.Element("DomainHostRequiredIndicator"))
        Assert.NotNull(page.Element("CheckPasswordButton"))
        Assert.Null(page.Document.QuerySelector("#ImageComboBox option[value='4']"))
        page.PostBack("HeartbeatEnabled", Change("HeartbeatEnabled", Nothing))
        Assert.Null(page.Element("DomainHostRequiredIndicator"))
        Assert.Null(page.Element("CheckPasswordButton"))
        ' Unlike the reset test, this one also checks that option 4 returns once heartbeat is off.
        Assert.NotNull(page.Document.QuerySelector("#ImageComboBox option[value='4']"))
    End Sub

    <Fact>
    Public Sub PasswordReset_LinkedPasswordOrUnmanagedHost_CannotBeEnabled()
        Dim linked As Integer = Site.AddPassword("Linked", "linked", "Link#2024")
        ' A non-empty LinkID is expected to disable the reset box and show its help element.
        Site.Execute("UPDATE [Passwords] SET [LinkID] = 'L1' WHERE [PasswordID] = @p0", linked)
        Dim page As Browser = New Browser(Site).Open(linked)
        Assert.True(page.Element("PasswordResetEnabled").HasAttribute("disabled"))
        Assert.NotNull(page.Element("PasswordResetHelp"))

        ' Managed is 0, and SCOPE_IDENTITY returns the new host's ID for use on the next lines.
        Dim hostID As Integer = CInt(Site.Scalar("INSERT INTO [Hosts] ([HostName], [Managed]) VALUES ('unmanaged01', 0); SELECT SCOPE_IDENTITY()"))
        Dim onHost As Integer = Site.AddPassword("Unmanaged", "unmanaged", "Host#2024", accountTypeID:=3)
        ' The password has account type 3 and is attached to the unmanaged host; both reset and
        ' heartbeat boxes are expected disabled.
        Site.Execute("UPDATE [Passwords] SET [HostID] = @p0 WHERE [PasswordID] = @p1", hostID, onHost)
        page = New Browser(Site).Open(onHost)
        Assert.True(page.Element("PasswordResetEnabled").HasAttribute("disabled"))
        Assert.True(page.Element("HeartbeatEnabled").HasAttribute("disabled"))
    End Sub

    <Fact>
    Public Sub ValidationScript_NoneOrOne_DisablesOrEnablesTheHeartbeatTime()
        Dim page As Browser = New Browser(Site).Open(Site.AddPassword("Validation", "validator", "Valid#2024", accountTypeID:=3))
        page.PostBack("ValidationScripts", Change("ValidationScripts", "5"))
        ' Script 5 is expected to enable both heartbeat time lists; script 0 disables them.
        Assert.False(page.Element("Val_HourRadComboBox").HasAttribute("disabled"))
        Assert.False(page.Element("Val_MinuteRadComboBox").HasAttribute("disabled"))
        page.PostBack("ValidationScripts", Change("ValidationScripts", "0"))
        Assert.True(page.Element("Val_HourRadComboBox").HasAttribute("disabled"))
        Assert.True(page.Element("Val_MinuteRadComboBox").HasAttribute("disabled"))
    End Sub

    <Fact>
    Public Sub Strength_ShowsTheStoredPasswordsStrengthAndRatesInTheBrowserByThePolicy()
        ' Policy minimums are lower 2, upper 3, numeric 4 and symbols 5, with preferred length 16
        ' and weights 40;20;20;20.
        Dim policyID As Integer = CInt(Site.Scalar("INSERT INTO [PasswordStrengthPolicies] ([PolicyName], [MinimumLowerCaseCharacters], [MinimumUpperCaseCharacters], [MinimumNumericCharacters], [MinimumSymbolCharacters], [PreferredPasswordLength], [RequiresUpperAndLowerCase], [CalculationWeightings], [PasswordStrengthCompliance], [ComplianceMandatory]) " &
                                                   "VALUES ('Test policy', 2, 3, 4, 5, 16, 0, '40;20;20;20', 2, 0); SELECT SCOPE_IDENTITY()"))
        Dim listID As Integer = OpenTests.AddList(Site, "A", policyID:=policyID)
        ' "Ab#Cd$Ef%Gh&12345!" has 18 characters: 4 lower, 4 upper, 5 digits and 5 symbols, so it
        ' meets every minimum and the length, and strength image 4 is expected.
        Dim page As Browser = New Browser(Site).Open(Site.AddPassword("Strong", "strong", "Ab#Cd$Ef%Gh&12345!", listID:=listID))
        Assert.EndsWith("pstrength4_l.png", page.Element("MainPasswordStrengthImage").GetAttribute("src"))
        Assert.True(page.Says("""target"":""Password"""))
        ' The text must match exactly, key order and spacing included, so the browser script rates
        ' with the same policy numbers the server read.
        Assert.True(page.Says("""weights"":""40;20;20;20"",""length"":16,""minNumeric"":4,""minSymbols"":5,""minUpper"":3,""minLower"":2,""upperAndLower"":false"))
    End Sub

    <Fact>
    Public Sub Strength_PasswordTypedBeforeAPostBack_IsRatedAgain()
        Dim page As Browser = New Browser(Site).Open(Site.AddPassword("Retyped", "retyper", "Open#Pass2024"))
        Assert.EndsWith("pstrength4_l.png", page.Element("MainPasswordStrengthImage").GetAttribute("src"))
        ' A postback with no event target still re-rates; "abc" comes from the posted fields, not
        ' the stored value, and gives image 0.
        page.PostBack(changes:=New Dictionary(Of String, String) From {{"Password", "abc"}, {"ConfirmPassword", "abc"}})
        Assert.EndsWith("pstrength0_l.png", page.Element("MainPasswordStrengthImage").GetAttribute("src"))
    End Sub
End Class
