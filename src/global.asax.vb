Namespace ASP

    ''' <summary>
    ''' Stand-in for the sign-in and password-list screens, which are not part of this program.
    ''' The site's HttpApplication, precompiled for /global.asax (bin/App_global.asax.compiled).
    ''' It puts in the session what those screens would: when a session starts, the signed-in
    ''' user's values (the user the web.config appSetting "SignedInUserID" names); on each GET whose
    ''' query string names a password (?PasswordID=…), that password's and its list's values, as
    ''' the list screen does each time the user opens one. Values are read from the database.
    ''' </summary>
    Public Class global_asax
        Inherits HttpApplication

        Protected Sub Session_Start(ByVal sender As Object, ByVal e As EventArgs)

            Dim userID As String = ConfigurationManager.AppSettings("SignedInUserID")

            Using conn As New SqlClient.SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                conn.Open()

                CopyRow(conn, "SELECT [UserID], [FirstName], [Surname], [CultureInfo], [UserCultureInfo], [SiteID], [PasswordVisibility], [HostsTabPermissions] FROM [Users] WHERE [UserID] = @UserID",
                        New SqlClient.SqlParameter("@UserID", userID))
                CopyRow(conn, "SELECT [SiteURL] FROM [Sites] WHERE [SiteID] = @SiteID",
                        New SqlClient.SqlParameter("@SiteID", Session("SiteID")))
                CopyRow(conn, "SELECT [BadPasswordStrengthIndicator], [DefaultPasswordGenerator], [DelayPasswordResetTasks], [PassiveNode], [UseRegExMatchingBadPasswords], [PwnedCheck], [BrowserRSL], [ClientRSL], [RSLMatchingPasswords], [PasswordMaskingLength] FROM [SystemSettings]")

            End Using

        End Sub

        ''' <summary>
        ''' Runs once the request has its session. Postbacks, and requests without a PasswordID in
        ''' the query string, change nothing.
        ''' </summary>
        Protected Sub Application_PostAcquireRequestState(ByVal sender As Object, ByVal e As EventArgs)

            Dim passwordID As Integer
            If Context.Session Is Nothing OrElse Request.HttpMethod <> "GET" OrElse Not Integer.TryParse(Request.QueryString("PasswordID"), passwordID) Then Return

            ' The values of the password opened before go first: a list without an ACL row for the
            ' user leaves no ModifyPermissions.
            For Each key As String In {"PasswordID", "PasswordListID", "ModifyPermissions"}
                Session.Remove(key)
            Next

            Using conn As New SqlClient.SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                conn.Open()

                CopyRow(conn, "SELECT [PasswordID], [PasswordListID] FROM [Passwords] WHERE [PasswordID] = @PasswordID",
                        New SqlClient.SqlParameter("@PasswordID", passwordID))

                ' The list's values, when the password was found.
                If Session("PasswordListID") IsNot Nothing Then

                    CopyRow(conn, "SELECT [PasswordFolderID], [AllowExport], [ForcePasswordGenerator], [PreventPersonalGenerator], [PreventGeneratorChange], [GuestCanCreatePasswords] FROM [PasswordLists] WHERE [PasswordListID] = @PasswordListID",
                            New SqlClient.SqlParameter("@PasswordListID", Session("PasswordListID")))
                    CopyRow(conn, "SELECT [ModifyPermissions] FROM [PasswordListACL] WHERE [PasswordListID] = @PasswordListID AND [UserID] = @UserID",
                            New SqlClient.SqlParameter("@PasswordListID", Session("PasswordListID")),
                            New SqlClient.SqlParameter("@UserID", Session("UserID")))

                End If

            End Using

        End Sub

        ''' <summary>
        ''' Stores each column of the query's first row in the session under the column's name.
        ''' NULL is stored as "". No row stores nothing.
        ''' </summary>
        Private Sub CopyRow(ByVal conn As SqlClient.SqlConnection, ByVal sql As String, ByVal ParamArray parameters As SqlClient.SqlParameter())

            Using cmd As New SqlClient.SqlCommand(sql, conn)

                cmd.Parameters.AddRange(parameters)

                Using dr As SqlClient.SqlDataReader = cmd.ExecuteReader()

                    If dr.Read() Then
                        For i As Integer = 0 To dr.FieldCount - 1
                            Session(dr.GetName(i)) = If(dr.IsDBNull(i), "", dr.GetValue(i))
                        Next
                    End If

                End Using

            End Using

        End Sub

    End Class

End Namespace
