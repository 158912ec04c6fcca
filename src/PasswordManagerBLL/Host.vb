Namespace Passwordstate

    ''' <summary>The hosts in [Hosts]: machines whose accounts the program checks and resets.</summary>
    Public Class Host

        ''' <summary>
        ''' A random "H:M" time of day, so that heartbeats spread over the day; with an hour given
        ''' ("0" to "23") only the minute is random.
        ''' </summary>
        Public Shared Function GenerateRandomHeartbeatTime(ByVal Hour As String) As String
            Dim random As New Random()
            Dim h As Integer = If(Hour = "", random.Next(0, 24), CInt(Hour))
            Return h & ":" & random.Next(0, 60)
        End Function

        ''' <summary>The host's name, "" when there is no such host.</summary>
        Public Shared Function GetHostName(ByVal HostID As String) As String
            Return If(QueryValue("SELECT [HostName] FROM [Hosts] WHERE [HostID] = @HostID", "@HostID", ToID(HostID)), "").ToString()
        End Function

        ''' <summary>How a remote session reaches the host: "RDP", "SSH", "Telnet", "VNC", "Teamviewer" or "".</summary>
        Public Shared Function GetHostRemoteConnectionType(ByVal HostID As String) As String
            Return If(QueryValue("SELECT [RemoteConnectionType] FROM [Hosts] WHERE [HostID] = @HostID", "@HostID", ToID(HostID)), "").ToString()
        End Function

        ''' <summary>
        ''' Hosts with every [Hosts] column, filtered by each argument that is not empty.
        ''' </summary>
        Public Shared Function QueryHosts(ByVal HostID As String, Optional ByVal HostName As String = "", Optional ByVal HostType As String = "",
                                          Optional ByVal OperatingSystem As String = "", Optional ByVal RemoteConnectionType As String = "",
                                          Optional ByVal SQLInstanceName As String = "", Optional ByVal SiteID As String = "") As DataTable
            Dim sql As String = "SELECT * FROM [Hosts] WHERE 1 = 1"
            Dim args As New List(Of Object)
            If HostID <> "" Then AddFilter(sql, args, "HostID", ToID(HostID))
            If SiteID <> "" Then AddFilter(sql, args, "SiteID", ToID(SiteID))
            Dim textFilters As String(,) = {{"HostName", HostName}, {"HostType", HostType}, {"OperatingSystem", OperatingSystem},
                                            {"RemoteConnectionType", RemoteConnectionType}, {"SQLInstanceName", SQLInstanceName}}
            For i As Integer = 0 To textFilters.GetLength(0) - 1
                If textFilters(i, 1) <> "" Then AddFilter(sql, args, textFilters(i, 0), textFilters(i, 1))
            Next
            Return QueryTable(sql & " ORDER BY [HostName]", args.ToArray())
        End Function

        ''' <summary>Every host as the Domain/Host box lists it: columns ID and DomainOrHost (host name).</summary>
        Public Shared Function QueryHostsForPasswordScreens() As DataTable
            Return QueryTable("SELECT [HostID] AS [ID], [HostName] AS [DomainOrHost] FROM [Hosts] ORDER BY [HostName]")
        End Function

    End Class

End Namespace
