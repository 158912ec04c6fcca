''' <summary>
''' Turns the T-SQL this project sends into SQLite SQL: splits batches into statements and rewrites
''' only what SQLite lacks. String literals, [names] and "names" are left as they are.
''' </summary>
Module Translate
    Private ReadOnly Rules As String(,) = {
        {"\bLEN\s*\(", "LENGTH("},
        {"\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()"},
        {"\bINT\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)\s+(NOT\s+NULL\s+)?PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT"},
        {"\bN?VARCHAR\s*\(\s*MAX\s*\)", "TEXT"}}

    ''' <summary>Splits a batch on semicolons (outside literals), drops -- comments and translates each statement.</summary>
    Function Statements(sql As String) As List(Of String)
        Dim result As New List(Of String), current As New StringBuilder(), code As New StringBuilder()
        Dim i = 0
        Do While i < sql.Length
            Dim c = sql(i)
            If c = "'"c OrElse c = """"c OrElse c = "["c Then
                Dim close = If(c = "["c, "]"c, c), j = i + 1
                Do
                    j = sql.IndexOf(close, j)
                    If j < 0 Then j = sql.Length - 1 : Exit Do
                    If j + 1 < sql.Length AndAlso sql(j + 1) = close Then j += 2 Else Exit Do
                Loop
                current.Append(Rewrite(code.ToString())).Append(sql, i, j - i + 1)
                code.Clear()
                i = j + 1
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                Dim j = sql.IndexOf(vbLf, i)
                i = If(j < 0, sql.Length, j)
            ElseIf c = ";"c Then
                current.Append(Rewrite(code.ToString()))
                code.Clear()
                If current.ToString().Trim() <> "" Then result.Add(current.ToString().Trim())
                current.Clear()
                i += 1
            Else
                code.Append(c)
                i += 1
            End If
        Loop
        current.Append(Rewrite(code.ToString()))
        If current.ToString().Trim() <> "" Then result.Add(current.ToString().Trim())
        Return result
    End Function

    Private Function Rewrite(code As String) As String
        For r = 0 To Rules.GetLength(0) - 1
            code = Regex.Replace(code, Rules(r, 0), Rules(r, 1), RegexOptions.IgnoreCase)
        Next
        Return code
    End Function

    ''' <summary>The @names a statement uses, outside string literals.</summary>
    Function ParameterNames(statement As String) As IEnumerable(Of String)
        Dim code = Regex.Replace(statement, "'([^']|'')*'", "''")
        Return Regex.Matches(code, "@\w+").Cast(Of Match)().Select(Function(m) m.Value).Distinct(StringComparer.OrdinalIgnoreCase)
    End Function

    ''' <summary>The SQL Server type for a declared SQLite column type, or Nothing when none is declared.</summary>
    Function ServerType(declared As String) As String
        Dim d = If(declared, "").ToUpperInvariant()
        If d = "" Then Return Nothing
        For Each name In {"BIGINT", "SMALLINT", "TINYINT"}
            If d.Contains(name) Then Return name
        Next
        If d.Contains("INT") Then Return "INT"
        If d.StartsWith("BIT") Then Return "BIT"
        If d.Contains("DATE") Then Return "DATETIME"
        If d.Contains("FLOAT") OrElse d.Contains("REAL") OrElse d.Contains("DOUBLE") Then Return "FLOAT"
        Return "NVARCHAR"
    End Function
End Module
