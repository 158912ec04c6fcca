Namespace Passwordstate

    ''' <summary>Account types ("Active Directory", "Linux" ...) offered on the password screens.</summary>
    Public Class AccountType

        ''' <summary>
        ''' Columns AccountTypeID, AccountType, ImageFileName, ordered by name. AccountTypeID ""
        ''' means all types; ResetCapableOnly keeps only the types whose passwords can be reset
        ''' and checked.
        ''' </summary>
        Public Shared Function QueryAccountTypes(ByVal AccountTypeID As String, ByVal ResetCapableOnly As Boolean) As DataTable
            Dim sql As String = "SELECT [AccountTypeID], [AccountType], [ImageFileName] FROM [AccountTypes] WHERE 1 = 1"
            Dim args As New List(Of Object)
            If AccountTypeID <> "" Then AddFilter(sql, args, "AccountTypeID", ToID(AccountTypeID))
            If ResetCapableOnly Then sql &= " AND [SupportsReset] = 1"
            Return QueryTable(sql & " ORDER BY [AccountType]", args.ToArray())
        End Function

    End Class

End Namespace
