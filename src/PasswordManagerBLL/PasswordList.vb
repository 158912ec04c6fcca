Namespace Passwordstate

    ''' <summary>Password lists, their options, column settings and the users' access to them.</summary>
    Public Class PasswordList

        ''' <summary>
        ''' The list's options (every [PasswordLists] column) with the signed-in user's access to it:
        ''' Permissions, SecurityGroupID, SecurityGroupName, ADSecurityGroup. No row without access.
        ''' </summary>
        Public Shared Function QueryPasswordListAccess(ByVal PasswordListID As String) As DataTable
            Return QueryTable(
                "SELECT [PasswordLists].*, [PasswordListACL].[Permissions], [PasswordListACL].[SecurityGroupID], [SecurityGroups].[SecurityGroupName], [SecurityGroups].[ADSecurityGroup] " &
                "FROM [PasswordLists] INNER JOIN [PasswordListACL] ON [PasswordListACL].[PasswordListID] = [PasswordLists].[PasswordListID] " &
                "LEFT JOIN [SecurityGroups] ON [SecurityGroups].[SecurityGroupID] = [PasswordListACL].[SecurityGroupID] " &
                "WHERE [PasswordLists].[PasswordListID] = @PasswordListID AND [PasswordListACL].[UserID] = @UserID",
                "@PasswordListID", ToID(PasswordListID), "@UserID", CurrentUserID())
        End Function

        ''' <summary>
        ''' The list's field settings: columns UserName_Settings ... GenericField10_Settings, each a
        ''' ";"-separated string ("visible;required" or, for generic fields,
        ''' "visible;required;label;type;;generatorID;choices"). No row means the default layout.
        ''' </summary>
        Public Shared Function QueryPasswordListColumnSettings(ByVal PasswordListID As Integer) As DataTable
            Return QueryTable("SELECT * FROM [PasswordListColumnSettings] WHERE [PasswordListID] = @PasswordListID", "@PasswordListID", PasswordListID)
        End Function

        ''' <summary>The list's name, "" when there is no such list.</summary>
        Public Shared Function ReturnPasswordListName(ByVal PasswordListID As Integer) As String
            Return If(QueryValue("SELECT [PasswordList] FROM [PasswordLists] WHERE [PasswordListID] = @PasswordListID", "@PasswordListID", PasswordListID), "").ToString()
        End Function

    End Class

End Namespace
