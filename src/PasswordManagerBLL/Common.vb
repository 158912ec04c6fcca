Namespace Passwordstate

    ''' <summary>Small services shared by the screens: time, session check, styling, debug log.</summary>
    Public Class Common

        ''' <summary>The server's current date and time.</summary>
        Public Shared Function GetCurrentDateTime() As DateTime
            Return DateTime.Now
        End Function

        ''' <summary>
        ''' Sends a request whose session has no signed-in user to the session-expired page,
        ''' passing the page that was asked for.
        ''' </summary>
        Public Shared Sub QuerySessionStatus(ByVal PagePath As String)
            If CurrentUserID() = "" Then
                HttpContext.Current.Response.Redirect("/error/sessionexpired.aspx?ReturnUrl=" & HttpUtility.UrlEncode(PagePath))
            End If
        End Sub

        ''' <summary>The style element placed in the page head.</summary>
        Public Shared Function ReturnCSSStyling() As String
            Return "<style type=""text/css"">body { font-family: Segoe UI, Arial, sans-serif; font-size: 13px; }</style>"
        End Function

        ''' <summary>Writes a row to [DebugInfo], e.g. ("General Error", "Error Code = ...", "Error").</summary>
        Public Shared Sub AddDebugInfoData(ByVal Category As String, ByVal Details As String, ByVal Severity As String)
            Execute("INSERT INTO [DebugInfo] ([DebugDateTime], [Category], [Details], [Severity]) VALUES (@When, @Category, @Details, @Severity)",
                    "@When", GetCurrentDateTime(), "@Category", Category, "@Details", Details, "@Severity", Severity)
        End Sub

    End Class

End Namespace
