Namespace Passwordstate

    ''' <summary>The audit trail in [Auditing].</summary>
    Public Class Audit

        ''' <summary>
        ''' Records an activity (e.g. "Password Viewed") of the signed-in user on a password, with the
        ''' client's address when called during a request.
        ''' </summary>
        Public Shared Sub AddAuditing(ByVal ActivityType As String, ByVal Description As String, ByVal PasswordListID As Integer, ByVal PasswordID As Integer)
            Dim ipAddress As String = ""
            If HttpContext.Current IsNot Nothing Then ipAddress = HttpContext.Current.Request.UserHostAddress
            Execute("INSERT INTO [Auditing] ([AuditDateTime], [UserID], [ActivityType], [Description], [PasswordListID], [PasswordID], [IPAddress]) " &
                    "VALUES (@When, @UserID, @ActivityType, @Description, @PasswordListID, @PasswordID, @IPAddress)",
                    "@When", Common.GetCurrentDateTime(), "@UserID", CurrentUserID(), "@ActivityType", ActivityType, "@Description", Description,
                    "@PasswordListID", PasswordListID, "@PasswordID", PasswordID, "@IPAddress", ipAddress)
        End Sub

    End Class

End Namespace
