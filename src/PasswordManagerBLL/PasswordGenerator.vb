Namespace Passwordstate

    ''' <summary>Stored password generator options in [PasswordGenerators].</summary>
    Public Class PasswordGenerator

        ''' <summary>
        ''' One generator's options (columns PG_...). ID 0 is the signed-in user's personal
        ''' generator.
        ''' </summary>
        Public Shared Function QueryPasswordGeneratorOptions(ByVal PasswordGeneratorID As Integer) As DataTable
            If PasswordGeneratorID = 0 Then
                Return QueryTable("SELECT * FROM [PasswordGenerators] WHERE [UserID] = @UserID", "@UserID", CurrentUserID())
            End If
            Return QueryTable("SELECT * FROM [PasswordGenerators] WHERE [PasswordGeneratorID] = @PasswordGeneratorID", "@PasswordGeneratorID", PasswordGeneratorID)
        End Function

        ''' <summary>
        ''' The shared generators (columns PasswordGeneratorID, GeneratorName, GeneratorDescription),
        ''' all of them for "" or the one with that ID.
        ''' </summary>
        Public Shared Function QueryPasswordGenerators(ByVal PasswordGeneratorID As String) As DataTable
            Dim sql As String = "SELECT [PasswordGeneratorID], [GeneratorName], [GeneratorDescription] FROM [PasswordGenerators] WHERE [UserID] IS NULL"
            If PasswordGeneratorID = "" Then Return QueryTable(sql & " ORDER BY [GeneratorName]")
            Return QueryTable(sql & " AND [PasswordGeneratorID] = @PasswordGeneratorID", "@PasswordGeneratorID", ToID(PasswordGeneratorID))
        End Function

    End Class

End Namespace
