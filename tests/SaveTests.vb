''' <summary>Job 2: saving (SaveButton2, as processSave posts it), its pre-save rules and alerts.</summary>
<Collection("Site")>
Public Class SaveTests
    Private ReadOnly Site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.Site = site
    End Sub

    ''' <summary>Opens the password, applies the changes and posts the form as the hidden SaveButton2.</summary>
    Private Function Save(id As Integer, changes As Dictionary(Of String, String)) As Browser
        Return New Browser(Site).Open(id).PostBack(changes:=changes, button:="SaveButton2")
    End Function

    ''' <summary>The first row of a query on the site's database.</summary>
    Private Function FirstRow(sql As String, ParamArray values As Object()) As DataRow
        Dim dt As New DataTable
        Using adapter As New SqlClient.SqlDataAdapter(sql, Site.ConnectionString)
            For i As Integer = 0 To values.Length - 1
                adapter.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
            Next
            adapter.Fill(dt)
        End Using
        Return dt.Rows(0)
    End Function

    <Fact>
    Public Sub Save_StoresTheRecordMailsAndAuditsAndClosesTheDialog()
        Dim id As Integer = Site.AddPassword("Save test", "saver", "Save#Pass2024")
        Dim page As Browser = Save(id, New Dictionary(Of String, String) From {
            {"Title_Field", "Save test renamed"}, {"Password", "Newer#Pass2025"}, {"ConfirmPassword", "Newer#Pass2025"},
            {"RequiresCheckOut", "on"}, {"WebUser_ID", "login-user"}, {"WebPassword_ID", "login-pass"}, {"AddDaysToExpiryDate", "30"}})

        Assert.True(page.Says("SaveButtonClicked('Password successfully Saved.', '');"), page.Html)
        Dim saved As DataRow = FirstRow("SELECT * FROM [Passwords] WHERE [PasswordID] = @p0", id)
        Assert.Equal("Save test renamed", saved("Title"))
        Assert.Equal("Newer#Pass2025", saved("Password"))
        ' The list's ResetExpiryDate (90) moves the expiry date of a changed password.
        Assert.Equal(Date.Today.AddDays(90), CDate(saved("ExpiryDate")))
        Assert.True(CBool(saved("RequiresCheckOut")))
        Assert.Equal("login-user", saved("WebUser_ID"))
        Assert.Equal(30, CInt(saved("AddDaysToExpiryDate")))
        Assert.Equal("Save#Pass2024", Site.Scalar("SELECT [Password] FROM [PasswordHistory] WHERE [PasswordID] = @p0", id))
        Assert.Equal(1, CInt(Site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE [ActivityType] = 'Password Updated' AND [PasswordID] = @p0", id)))
        Assert.Contains(IO.Directory.GetFiles(IO.Path.Combine(Site.RunDir, "mail"), "*.eml"), Function(f) IO.File.ReadAllText(f).Contains("Save test renamed"))
    End Sub

End Class
