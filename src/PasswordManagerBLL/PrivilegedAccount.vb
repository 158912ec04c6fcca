Namespace Passwordstate

    ''' <summary>Privileged (service) accounts used to reset and check other accounts.</summary>
    Public Class PrivilegedAccount

        ''' <summary>
        ''' The account with this ID (all accounts for ""), optionally only with this user name;
        ''' columns PrivilegedAccountID, Description, UserName, SiteID, and Password when
        ''' IncludePassword.
        ''' </summary>
        Public Shared Function QueryPrivilegedAccount(ByVal PrivilegedAccountID As String, ByVal UserName As String, ByVal IncludePassword As Boolean) As DataTable
            Dim sql As String = "SELECT [PrivilegedAccountID], [Description], [UserName], [SiteID]" & If(IncludePassword, ", [Password]", "") & " FROM [PrivilegedAccounts] WHERE 1 = 1"
            Dim args As New List(Of Object)
            If PrivilegedAccountID <> "" Then AddFilter(sql, args, "PrivilegedAccountID", ToID(PrivilegedAccountID))
            If UserName <> "" Then AddFilter(sql, args, "UserName", UserName)
            Return QueryTable(sql, args.ToArray())
        End Function

        ''' <summary>
        ''' Every privileged account with UserHasPermissions (Boolean): whether the user may use it.
        ''' Columns PrivilegedAccountID, Description, UserName, SiteID, UserHasPermissions, and
        ''' Password when IncludePassword. IncludeNoneOption adds a first row with ID 0 standing for
        ''' "no privileged account", which every user may pick.
        ''' </summary>
        Public Shared Function QueryUserAccessToPrivilegedAccounts(ByVal UserID As String, ByVal IncludePassword As Boolean, ByVal IncludeNoneOption As Boolean) As DataTable
            Dim dt As DataTable = QueryPrivilegedAccount("", "", IncludePassword)
            Dim permitted As DataTable = QueryTable("SELECT [PrivilegedAccountID] FROM [PrivilegedAccountPermissions] WHERE [UserID] = @UserID", "@UserID", UserID)
            Dim permittedIDs As List(Of String) = permitted.Rows.Cast(Of DataRow).Select(Function(r) r("PrivilegedAccountID").ToString()).ToList()

            dt.Columns.Add("UserHasPermissions", GetType(Boolean))
            For Each dr As DataRow In dt.Rows
                dr("UserHasPermissions") = permittedIDs.Contains(dr("PrivilegedAccountID").ToString())
            Next

            If IncludeNoneOption Then
                Dim none As DataRow = dt.NewRow()
                none("PrivilegedAccountID") = 0
                none("Description") = "- No Privileged Account -"
                none("UserName") = ""
                none("SiteID") = 0
                none("UserHasPermissions") = True
                dt.Rows.InsertAt(none, 0)
            End If
            Return dt
        End Function

    End Class

End Namespace
