Namespace Passwordstate

    ''' <summary>Mail to the users subscribed to a password list's events.</summary>
    Public Class Email

        ''' <summary>
        ''' Mails every user subscribed in [EmailSubscriptions] to this list, for this event or for
        ''' all events (EventType empty), through System.Net.Mail as web.config's mailSettings set
        ''' it up (sender, delivery method, pickup directory).
        ''' </summary>
        Public Shared Sub NotifySubscribers(ByVal EventType As String, ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal PasswordID As Integer, ByVal Title As String, ByVal Details As String)
            Dim recipients As DataTable = QueryTable(
                "SELECT [Users].[EmailAddress] FROM [EmailSubscriptions] INNER JOIN [Users] ON [Users].[UserID] = [EmailSubscriptions].[UserID] " &
                "WHERE [EmailSubscriptions].[PasswordListID] = @PasswordListID AND ([EmailSubscriptions].[EventType] IS NULL OR [EmailSubscriptions].[EventType] = '' OR [EmailSubscriptions].[EventType] = @EventType)",
                "@PasswordListID", PasswordListID, "@EventType", EventType)

            Dim body As String = SessionValue("FirstName") & " " & SessionValue("Surname") & " (" & CurrentUserID() & "): " & EventType &
                                 " for password '" & Title & "' (ID " & PasswordID & ") in list '" & PasswordList & "'." & Details

            Using client As New SmtpClient()
                ' Mono's SmtpClient reads only the host and sender from mailSettings, so the
                ' delivery method and pickup directory are applied here.
                Dim smtp As Net.Configuration.SmtpSection = ConfigurationManager.GetSection("system.net/mailSettings/smtp")
                client.DeliveryMethod = smtp.DeliveryMethod
                client.PickupDirectoryLocation = smtp.SpecifiedPickupDirectory.PickupDirectoryLocation
                For Each dr As DataRow In recipients.Rows
                    If dr("EmailAddress").ToString() = "" Then Continue For
                    Using message As New MailMessage()
                        message.To.Add(dr("EmailAddress").ToString())
                        message.Subject = EventType & " - " & Title
                        message.Body = body
                        client.Send(message)
                    End Using
                Next
            End Using
        End Sub

    End Class

End Namespace
