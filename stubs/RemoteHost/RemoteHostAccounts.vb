' Stand-in for the remote hosts the password manager commands (servers whose accounts it checks
' and resets). Instead of logging on to a real machine, it checks a user name and password against
' an accounts file named by the appSetting "RemoteHostAccountsFile". Each line of that file is
' "hostname:username:password" (the password is everything after the second colon); lines starting
' with "#" are ignored.

Namespace RemoteHost

    Public Class RemoteHostAccounts

        ''' <summary>
        ''' True when the host's accounts file holds this user with this password. Host and user
        ''' names compare without case, passwords exactly.
        ''' </summary>
        Public Shared Function CheckLogon(hostName As String, userName As String, password As String) As Boolean
            For Each line As String In File.ReadAllLines(ConfigurationManager.AppSettings("RemoteHostAccountsFile"))
                If line.StartsWith("#") Then Continue For
                Dim parts As String() = line.Split(New Char() {":"c}, 3)
                If parts.Length = 3 AndAlso String.Equals(parts(0), hostName, StringComparison.OrdinalIgnoreCase) AndAlso
                   String.Equals(parts(1), userName, StringComparison.OrdinalIgnoreCase) AndAlso parts(2) = password Then
                    Return True
                End If
            Next
            Return False
        End Function

    End Class

End Namespace
