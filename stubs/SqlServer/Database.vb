''' <summary>Outcome of one statement: a result set, a count of changed rows, or an error.</summary>
Class StatementResult
    Public Columns As List(Of Column)
    Public Rows As New List(Of Object())
    Public RowsAffected As Integer = -1
    Public ErrorMessage As String
End Class

''' <summary>A result column with its SQL Server type (BIT, TINYINT, SMALLINT, INT, BIGINT, FLOAT, DATETIME or NVARCHAR).</summary>
Class Column
    Public Name As String
    Public Type As String
End Class

''' <summary>The SQLite file behind the server; one statement runs at a time.</summary>
Class Database
    Private ReadOnly conn As SqliteConnection

    Sub New(file As String)
        conn = New SqliteConnection("Data Source=" & file & ";Version=3")
        conn.Open()
    End Sub

    ''' <summary>Runs a .sql file whose batches are separated by GO lines; stops at the first error.</summary>
    Sub RunScript(text As String)
        For Each batch In Regex.Split(text, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            For Each r In Execute(batch, Nothing)
                If r.ErrorMessage IsNot Nothing Then Throw New Exception(r.ErrorMessage & " in:" & vbLf & batch)
            Next
        Next
    End Sub

    ''' <summary>Runs a batch statement by statement; the list ends at the first statement that fails.</summary>
    Function Execute(sql As String, params As Dictionary(Of String, Object)) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        SyncLock conn
            For Each statement In Translate.Statements(sql)
                Dim r As New StatementResult
                results.Add(r)
                Try
                    Run(statement, params, r)
                Catch ex As Exception
                    r.ErrorMessage = ex.Message.Replace(vbCr, "").Replace(vbLf, " ")
                    ' A failing statement ends the whole batch here, unlike SQL Server, where many
                    ' statement errors, such as a constraint violation, still let the following
                    ' statements in the batch run.
                    Exit For
                End Try
            Next
        End SyncLock
        Return results
    End Function

    Private Sub Run(statement As String, params As Dictionary(Of String, Object), r As StatementResult)
        Using cmd As New SqliteCommand(statement, conn)
            For Each name In Translate.ParameterNames(statement)
                Dim value As Object = Nothing
                If params Is Nothing OrElse Not params.TryGetValue(name, value) Then
                    Throw New Exception("Must declare the scalar variable """ & name & """.")
                End If
                Dim p = cmd.CreateParameter()
                p.ParameterName = name
                p.Value = ToSqlite(value)
                cmd.Parameters.Add(p)
            Next
            Dim verb = Regex.Match(statement, "^\w+").Value.ToUpperInvariant()
            If verb = "INSERT" OrElse verb = "UPDATE" OrElse verb = "DELETE" Then
                r.RowsAffected = cmd.ExecuteNonQuery()
                Return
            End If
            Using reader = cmd.ExecuteReader()
                If reader.FieldCount = 0 Then Return
                Dim declared = Enumerable.Range(0, reader.FieldCount).Select(Function(i) Translate.ServerType(reader.GetDataTypeName(i))).ToArray()
                Dim names = Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetName(i)).ToArray()
                Dim raw As New List(Of Object())
                Do While reader.Read()
                    raw.Add(Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetValue(i)).ToArray())
                Loop
                r.Columns = New List(Of Column)
                For i = 0 To names.Length - 1
                    r.Columns.Add(New Column With {.Name = names(i), .Type = If(declared(i), TypeOfValues(raw, i))})
                Next
                For Each row In raw
                    r.Rows.Add(Enumerable.Range(0, row.Length).Select(Function(i) FromSqlite(row(i), r.Columns(i).Type)).ToArray())
                Next
            End Using
        End Using
    End Sub

    ''' <summary>The type of an expression column, from the values it holds.</summary>
    Private Shared Function TypeOfValues(rows As List(Of Object()), i As Integer) As String
        Dim values = rows.Select(Function(row) row(i)).Where(Function(v) v IsNot DBNull.Value).ToList()
        ' An expression column with no rows, or only NULLs, is reported as NVARCHAR, whereas SQL
        ' Server types an expression from the expression itself, whatever rows come back.
        If values.Count = 0 OrElse values.Any(Function(v) TypeOf v Is String OrElse TypeOf v Is Byte()) Then Return "NVARCHAR"
        If values.Any(Function(v) TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal) Then Return "FLOAT"
        If values.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue) Then Return "INT"
        Return "BIGINT"
    End Function

    Private Shared Function ToSqlite(value As Object) As Object
        If value Is Nothing OrElse value Is DBNull.Value Then Return DBNull.Value
        If TypeOf value Is DateTime Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        If TypeOf value Is Boolean Then Return If(CBool(value), 1L, 0L)
        If TypeOf value Is Decimal OrElse TypeOf value Is Single Then Return CDbl(value)
        If TypeOf value Is Guid Then Return value.ToString()
        Return value
    End Function

    Private Shared Function FromSqlite(value As Object, type As String) As Object
        If value Is DBNull.Value Then Return value
        Dim inv = CultureInfo.InvariantCulture
        Select Case type
            Case "BIT" : Return Convert.ToBoolean(value, inv)
            Case "TINYINT" : Return Convert.ToByte(value, inv)
            Case "SMALLINT" : Return Convert.ToInt16(value, inv)
            Case "INT" : Return Convert.ToInt32(value, inv)
            Case "BIGINT" : Return Convert.ToInt64(value, inv)
            Case "FLOAT" : Return Convert.ToDouble(value, inv)
            Case "DATETIME" : Return Convert.ToDateTime(value, inv)
            Case Else
                If TypeOf value Is DateTime Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fff", inv)
                If TypeOf value Is Byte() Then Return Encoding.UTF8.GetString(CType(value, Byte()))
                Return Convert.ToString(value, inv)
        End Select
    End Function
End Class
