' Stand-in for the remote session launcher, the window that RemoteSessionToHost opens at
' /remotesession/launch.aspx (precompiled through bin/remotesession_launch.aspx.compiled). The real
' one opens a remote desktop or shell session on another machine, which is not rebuilt here: this
' page only shows what it would connect with, from the RSL_ values that RemoteSessionButton_Click
' puts in the session (the record is read from the session's password list).

Namespace ASP

    Public Class remotesession_launch_aspx
        Inherits Page
        Implements System.Web.SessionState.IRequiresSessionState

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            Dim hostName As String = Passwordstate.Host.GetHostName(Session("RSL_HostID"))
            Dim record As DataTable = Passwordstate.Password.QueryPassword({Session("PasswordListID"), Session("RSL_PasswordID")})
            Dim userName As String = If(record.Rows.Count = 0, "", record.Rows(0)("UserName").ToString())
            writer.Write("<!DOCTYPE html>" & vbCrLf & "<html><head><title>Remote Session</title></head><body>")
            writer.Write("<p>Remote session launcher stand-in: no session is opened.</p><dl>")
            writer.Write("<dt>Host</dt><dd id=""HostName"">" & HttpUtility.HtmlEncode(hostName) & "</dd>")
            writer.Write("<dt>Account Type</dt><dd id=""AccountType"">" & HttpUtility.HtmlEncode(Session("RSL_AccountType")) & "</dd>")
            writer.Write("<dt>User Name</dt><dd id=""UserName"">" & HttpUtility.HtmlEncode(userName) & "</dd></dl></body></html>")
        End Sub

    End Class

End Namespace
