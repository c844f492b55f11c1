' Remplaçant de SQL Server (stubs/SqlServer) : tient lieu du serveur SQL Server qui porte les bases
' PROSPER et Reflex Client, que SqlClient atteint en TDS. Chaque catalogue (Initial Catalog) est un
' fichier SQLite du dossier de données ; une session TDS par client, chacune dans son fil.
'   mono SqlServer.exe [--port N] [--data DOSSIER] [--load CATALOGUE=script.sql]...
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Module Programme

    Private s_Dossier As String = "."

    Public Function Main(ByVal args() As String) As Integer
        CultureInfo.DefaultThreadCurrentCulture = CultureInfo.InvariantCulture
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim port As Integer = 1433
        Dim scripts As New List(Of String)
        For i As Integer = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--data" : s_Dossier = args(i + 1)
                Case "--load" : scripts.Add(args(i + 1))
                Case Else : Console.Error.WriteLine("option inconnue : " & args(i)) : Return 2
            End Select
        Next
        Directory.CreateDirectory(s_Dossier)
        For Each s As String In scripts
            Dim egal As Integer = s.IndexOf("="c)
            ChargerScript(s.Substring(0, egal), s.Substring(egal + 1))
        Next
        Dim ecoute As New TcpListener(IPAddress.Loopback, port)
        ecoute.Start()
        Console.WriteLine("Remplaçant SQL Server : 127.0.0.1:" & port & ", catalogues dans " & Path.GetFullPath(s_Dossier))
        Do
            Dim client As TcpClient = ecoute.AcceptTcpClient
            client.NoDelay = True
            Dim fil As New Thread(AddressOf New SessionTds(client).Traiter)
            fil.IsBackground = True
            fil.Start()
        Loop
    End Function

    ''' <summary>Ouvre le fichier SQLite d'un catalogue (créé au premier usage, nom sans casse).</summary>
    Public Function OuvrirCatalogue(ByVal nom As String) As SqliteConnection
        Dim chemin As String = Path.Combine(s_Dossier, nom & ".db")
        For Each f As String In Directory.GetFiles(s_Dossier, "*.db")
            If String.Compare(Path.GetFileNameWithoutExtension(f), nom, True) = 0 Then chemin = f
        Next
        Dim cn As New SqliteConnection("Data Source=" & chemin & ";Journal Mode=WAL")
        cn.Open()
        Using cmd As SqliteCommand = cn.CreateCommand
            cmd.CommandText = "PRAGMA busy_timeout = 30000"
            cmd.ExecuteNonQuery()
        End Using
        Return cn
    End Function

    ''' <summary>Passe un script T-SQL (lots séparés par GO) dans un catalogue encore sans table.</summary>
    Private Sub ChargerScript(ByVal catalogue As String, ByVal chemin As String)
        Using cn As SqliteConnection = OuvrirCatalogue(catalogue), cmd As SqliteCommand = cn.CreateCommand
            cmd.CommandText = "SELECT count(*) FROM sqlite_master WHERE type = 'table'"
            If CLng(cmd.ExecuteScalar) > 0 Then
                Console.WriteLine(catalogue & " : déjà garni, " & chemin & " n'est pas repassé")
                Return
            End If
            For Each lot As String In Regex.Split(File.ReadAllText(chemin), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                For Each instruction As List(Of Traduction.Jeton) In Traduction.Decouper(lot)
                    For Each sql As String In Traduction.Traduire(instruction)
                        Try
                            cmd.CommandText = sql
                            cmd.ExecuteNonQuery()
                        Catch ex As SqliteException
                            Console.Error.WriteLine(catalogue & " : " & ex.Message & " (" & sql & ")")
                        End Try
                    Next
                Next
            Next
            Console.WriteLine(catalogue & " : " & chemin & " chargé")
        End Using
    End Sub

End Module
