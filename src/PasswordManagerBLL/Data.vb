Namespace Passwordstate

    ''' <summary>
    ''' Runs the library's SQL through System.Data.SqlClient on the connection string
    ''' "PasswordstateConnectionString". Values always travel as parameters, given as name/value
    ''' pairs: "@Name", value, "@Other", value ...
    ''' </summary>
    Friend Module Data

        Private Function OpenConnection() As SqlConnection
            Dim conn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn.Open()
            Return conn
        End Function

        Private Function NewCommand(conn As SqlConnection, sql As String, parameters As Object()) As SqlCommand
            Dim cmd As New SqlCommand(sql, conn)
            For i As Integer = 0 To parameters.Length - 1 Step 2
                Dim value As Object = parameters(i + 1)
                If value Is Nothing Then value = DBNull.Value
                cmd.Parameters.AddWithValue(CStr(parameters(i)), value)
            Next
            Return cmd
        End Function

        ''' <summary>Returns the rows of a query as a DataTable.</summary>
        Friend Function QueryTable(sql As String, ParamArray parameters As Object()) As DataTable
            Dim dt As New DataTable
            Using conn As SqlConnection = OpenConnection()
                Using reader As SqlDataReader = NewCommand(conn, sql, parameters).ExecuteReader()
                    dt.Load(reader)
                End Using
            End Using
            Return dt
        End Function

        ''' <summary>Returns the first column of the first row, or Nothing when there is no row.</summary>
        Friend Function QueryValue(sql As String, ParamArray parameters As Object()) As Object
            Using conn As SqlConnection = OpenConnection()
                Dim value As Object = NewCommand(conn, sql, parameters).ExecuteScalar()
                If value Is DBNull.Value Then Return Nothing
                Return value
            End Using
        End Function

        ''' <summary>Runs an INSERT, UPDATE or DELETE and returns the number of rows changed.</summary>
        Friend Function Execute(sql As String, ParamArray parameters As Object()) As Integer
            Using conn As SqlConnection = OpenConnection()
                Return NewCommand(conn, sql, parameters).ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>Adds " AND [column] = @column" to a WHERE clause, with its value to the name/value pairs.</summary>
        Friend Sub AddFilter(ByRef sql As String, parameters As List(Of Object), column As String, value As Object)
            sql &= " AND [" & column & "] = @" & column
            parameters.AddRange({"@" & column, value})
        End Sub

        ''' <summary>Reads a value of the current user's session, or Nothing outside a web request.</summary>
        Friend Function SessionValue(name As String) As Object
            If HttpContext.Current Is Nothing OrElse HttpContext.Current.Session Is Nothing Then Return Nothing
            Return HttpContext.Current.Session(name)
        End Function

        ''' <summary>The signed-in user's login name, "" outside a web request.</summary>
        Friend Function CurrentUserID() As String
            Return If(SessionValue("UserID"), "").ToString()
        End Function

        ''' <summary>Text from the page's combo boxes and fields as an ID; "", "-" or Nothing give 0.</summary>
        Friend Function ToID(value As Object) As Integer
            If value Is Nothing OrElse value Is DBNull.Value Then Return 0
            Dim text As String = value.ToString()
            If text = "" Or text = "-" Then Return 0
            Return CInt(text)
        End Function

        ''' <summary>A date from a date picker or field: Nothing, DBNull or "" are stored as NULL.</summary>
        Friend Function ToDbDate(value As Object) As Object
            If value Is Nothing OrElse value Is DBNull.Value OrElse value.ToString() = "" Then Return DBNull.Value
            Return CDate(value)
        End Function

    End Module

End Namespace
