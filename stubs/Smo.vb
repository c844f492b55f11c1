' Stand-in for SQL Server Management Objects (Microsoft.SqlServer.Management.Smo): the NuGet
' package Microsoft.SqlServer.SqlManagementObjects loads under Mono, but EnumAvailableSqlServers
' fails there (Mono's SqlDataSourceEnumerator.GetDataSources is not implemented).
' It lists the SQL servers answering on this machine: a TCP probe of each port of the setting
' SQLSERVER_PORTS (environment, comma-separated; 1433 when unset).
Imports System.Net
Imports System.Net.Sockets

Namespace Microsoft.SqlServer.Management.Smo

    Public NotInheritable Class SmoApplication

        ''' <summary>
        ''' One row a server, its name in the first column ("127.0.0.1", or "127.0.0.1,PORT" off port
        ''' 1433). Only this machine is probed, whatever localOnly says.
        ''' </summary>
        Public Shared Function EnumAvailableSqlServers(ByVal localOnly As Boolean) As DataTable
            Dim dt As New DataTable
            dt.Columns.Add("Name", GetType(String))
            Dim ports As String = Environment.GetEnvironmentVariable("SQLSERVER_PORTS")
            If String.IsNullOrEmpty(ports) Then ports = "1433"
            For Each p As String In ports.Split(","c)
                Dim port As Integer = CInt(p.Trim)
                Using client As New TcpClient
                    Dim essai As IAsyncResult = client.BeginConnect(IPAddress.Loopback, port, Nothing, Nothing)
                    If essai.AsyncWaitHandle.WaitOne(1000) AndAlso client.Connected Then
                        dt.Rows.Add(IPAddress.Loopback.ToString & IIf(port = 1433, "", "," & port))
                    End If
                End Using
            Next
            Return dt
        End Function

    End Class

End Namespace
