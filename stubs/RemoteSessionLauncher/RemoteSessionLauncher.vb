' Stand-in for the remote session launcher, the window that RemoteSessionToHost opens at
' /remotesession/launch.aspx (precompiled through bin/remotesession_launch.aspx.compiled). The real
' one opens a remote desktop or shell session on another machine, which is not rebuilt here: this
' page only shows what it would connect with, from the RSL_ values that RemoteSessionButton_Click
' puts in the session.

Namespace ASP

    Public Class remotesession_launch_aspx
        Inherits Page
        Implements System.Web.SessionState.IRequiresSessionState

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            Dim hostName As String = "", userName As String = ""
            Using conn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString),
                  cmd As New SqlCommand("SELECT (SELECT [HostName] FROM [Hosts] WHERE [HostID] = @HostID), (SELECT [UserName] FROM [Passwords] WHERE [PasswordID] = @PasswordID)", conn)
                cmd.Parameters.AddWithValue("@HostID", Session("RSL_HostID"))
                cmd.Parameters.AddWithValue("@PasswordID", Session("RSL_PasswordID"))
                conn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If dr.Read() Then
                        If Not dr.IsDBNull(0) Then hostName = dr.GetString(0)
                        If Not dr.IsDBNull(1) Then userName = dr.GetString(1)
                    End If
                End Using
            End Using
            writer.Write("<!DOCTYPE html>" & vbCrLf & "<html><head><title>Remote Session</title></head><body>")
            writer.Write("<p>Remote session launcher stand-in: no session is opened.</p><dl>")
            writer.Write("<dt>Host</dt><dd id=""HostName"">" & HttpUtility.HtmlEncode(hostName) & "</dd>")
            writer.Write("<dt>Account Type</dt><dd id=""AccountType"">" & HttpUtility.HtmlEncode(Session("RSL_AccountType")) & "</dd>")
            writer.Write("<dt>User Name</dt><dd id=""UserName"">" & HttpUtility.HtmlEncode(userName) & "</dd></dl></body></html>")
        End Sub

    End Class

End Namespace
