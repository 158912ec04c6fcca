''' <summary>Job 6: the heartbeat button (CheckPasswordButton) checks the user name and password against the domain or host.</summary>
<Collection("Site")>
Public Class HeartbeatTests
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    ''' <summary>A password with heartbeat on, checked against a domain (ADDomainID) or a host (HostID).</summary>
    Private Function AddHeartbeatPassword(title As String, user As String, password As String, accountTypeID As Integer, validationScriptID As Integer, Optional adDomainID As Integer = 0, Optional hostID As Integer = 0) As Integer
        ' Every heartbeat password gets the schedule '02:30'; a domain or host left out is stored
        ' as 0.
        Dim id As Integer = Site.AddPassword(title, user, password, accountTypeID)
        ' The arguments fill @p0 to @p3 in order: script, domain, host, password ID.
        Site.Execute("UPDATE [Passwords] SET [HeartbeatEnabled] = 1, [HeartbeatSchedule] = '02:30', [ValidationScriptID] = @p0, [ADDomainID] = @p1, [HostID] = @p2 WHERE [PasswordID] = @p3",
                     validationScriptID, adDomainID, hostID, id)
        Return id
    End Function

    <Fact>
    Public Sub Heartbeat_DomainAccount_CorrectThenWrongPassword()
        ' Account type 1 with validation script 3 against domain 1.
        Dim id As Integer = AddHeartbeatPassword("Heartbeat AD", "jsmith", "Summer#2024", 1, 3, adDomainID:=1)
        Dim page As Browser = New Browser(Site).Open(id)
        ' The first click checks the stored password as the page shows it.
        page.PostBack(imageButton:="CheckPasswordButton")
        Assert.True(page.Says("displayPopupMessage('Username and Password Correct.');"))
        Assert.Equal(1, Site.Audits("Password Heartbeat Successful", id))

        ' The same page posts a different password in both fields with the click; the check is
        ' expected to use these posted values and fail once.
        page.PostBack(changes:=New Dictionary(Of String, String) From {{"Password", "Autumn#2024"}, {"ConfirmPassword", "Autumn#2024"}}, imageButton:="CheckPasswordButton")
        Assert.True(page.Says("displayPopupMessage('Failure - Please check auditing data for reason.');"))
        Assert.Equal(1, Site.Audits("Password Heartbeat Failed", id))
    End Sub

    <Fact>
    Public Sub Heartbeat_HostAccount_CorrectThenWrongPassword()
        ' Account type 3 with validation script 5 against host 1.
        Dim id As Integer = AddHeartbeatPassword("Heartbeat host", "deploy", "Deploy#2024", 3, 5, hostID:=1)
        Dim page As Browser = New Browser(Site).Open(id)
        page.PostBack(imageButton:="CheckPasswordButton")
        Assert.True(page.Says("displayPopupMessage('Username and Password Correct.');"))

        page.PostBack(changes:=New Dictionary(Of String, String) From {{"Password", "Root#2024"}, {"ConfirmPassword", "Root#2024"}}, imageButton:="CheckPasswordButton")
        Assert.True(page.Says("displayPopupMessage('Failure - Please check auditing data for reason.');"))
        Assert.Equal(1, Site.Audits("Password Heartbeat Failed", id))
    End Sub

    <Fact>
    Public Sub Heartbeat_MissingFields_AlertListsThemAndChecksNothing()
        Dim id As Integer = AddHeartbeatPassword("Heartbeat missing", "deploy", "Deploy#2024", 3, 5, hostID:=1)
        Dim page As Browser = New Browser(Site).Open(id)
        ' The three gaps are posted together and expected in one alert; the "\n" in the VB string
        ' is a literal backslash and n, as it appears in the script text.
        page.PostBack(changes:=New Dictionary(Of String, String) From {{"UserName", ""}, {"DomainOrHost", ""}, {"ValidationScripts", "0"}}, imageButton:="CheckPasswordButton")
        Assert.True(page.Says("Please select the following before a Heartbeat is performed:\n\nUsername or Password not Specified.\nNo Domain or Host Selected.\nNo Validation Script Selected.\n"))

        ' A host account validated with a privileged account needs one chosen.
        page = New Browser(Site).Open(id)
        ' A fresh page, so the fields cleared in the first post do not carry over; only the
        ' privileged-account choice is missing here.
        page.PostBack(changes:=New Dictionary(Of String, String) From {{"ValidatewithPrivAccount", "on"}, {"PrivilegedAccounts", "0"}}, imageButton:="CheckPasswordButton")
        Assert.True(page.Says("You have the option ticked to Validate using a Privileged Account , but no Privileged Account is selected.\n"))
        ' Neither audit exists, so neither failed case ran a check.
        Assert.Equal(0, Site.Audits("Password Heartbeat Successful", id) + Site.Audits("Password Heartbeat Failed", id))
    End Sub
End Class
