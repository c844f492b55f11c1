''' <summary>
''' Le remplaçant de SQL Server des tests : cette machine, au port SQLSERVER_PORT (1433 sinon),
''' celui que test.sh démarre.
''' </summary>
Public Module Banc

    Public Function Serveur() As String
        Dim port As String = Environment.GetEnvironmentVariable("SQLSERVER_PORT")
        If String.IsNullOrEmpty(port) OrElse port = "1433" Then Return "127.0.0.1"
        Return "127.0.0.1," & port
    End Function

End Module
