Namespace Passwordstate

    ''' <summary>Password reset scripts and validation (heartbeat) scripts in [Scripts].</summary>
    Public Class Script

        ''' <summary>The reset scripts; see QueryScriptsOfType for the arguments and columns.</summary>
        Public Shared Function QueryScripts(ByVal ScriptID As String, ByVal EnabledOnly As Boolean, ByVal IncludeScriptText As Boolean, ByVal SortByName As Boolean) As DataTable
            Return QueryScriptsOfType("Reset", ScriptID, EnabledOnly, IncludeScriptText, SortByName)
        End Function

        ''' <summary>The validation scripts; see QueryScriptsOfType for the arguments and columns.</summary>
        Public Shared Function QueryValidationScripts(ByVal ScriptID As String, ByVal EnabledOnly As Boolean, ByVal IncludeScriptText As Boolean, ByVal SortByName As Boolean) As DataTable
            Return QueryScriptsOfType("Validation", ScriptID, EnabledOnly, IncludeScriptText, SortByName)
        End Function

        ''' <summary>
        ''' Columns ScriptID, ScriptName, ScriptDescription (and Script with IncludeScriptText) of
        ''' all scripts of the type, or the one with ScriptID; EnabledOnly leaves out disabled ones.
        ''' </summary>
        Private Shared Function QueryScriptsOfType(ByVal ScriptType As String, ByVal ScriptID As String, ByVal EnabledOnly As Boolean, ByVal IncludeScriptText As Boolean, ByVal SortByName As Boolean) As DataTable
            Dim sql As String = "SELECT [ScriptID], [ScriptName], [ScriptDescription]" & If(IncludeScriptText, ", [Script]", "") & " FROM [Scripts] WHERE [ScriptType] = @ScriptType"
            Dim args As New List(Of Object) From {"@ScriptType", ScriptType}
            If ScriptID <> "" Then AddFilter(sql, args, "ScriptID", ToID(ScriptID))
            If EnabledOnly Then sql &= " AND [Enabled] = 1"
            If SortByName Then sql &= " ORDER BY [ScriptName]"
            Return QueryTable(sql, args.ToArray())
        End Function

    End Class

End Namespace
