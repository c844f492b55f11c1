' Remplaçant de SQL Server (stubs/SqlServer) : tient lieu du serveur SQL Server qui porte les bases
' PROSPER et Reflex Client. Ce fichier parle TDS 7.4 comme l'attend le SqlClient de Mono : PRELOGIN
' sans chiffrement, LOGIN7 (tout compte accepté), lots SQL, RPC sp_executesql, demandes de
' transaction, attention ; les réponses viennent de SQLite, typées d'après les types déclarés.
Imports System.Net.Sockets

''' <summary>Une session TDS : un client, une connexion SQLite, une requête après l'autre.</summary>
Public Class SessionTds

#Region "Déclarations"
    Private Const PRELOGIN As Byte = &H12, LOGIN7 As Byte = &H10, LOT_SQL As Byte = 1, RPC As Byte = 3
    Private Const GESTION_TRANSACTION As Byte = &HE, ATTENTION As Byte = 6
    Private Const DONE As Byte = &HFD, DONEPROC As Byte = &HFE, DONEINPROC As Byte = &HFF
    Private Const DONE_SUITE As Integer = 1, DONE_ERREUR As Integer = 2, DONE_COMPTE As Integer = &H10, DONE_ANNULE As Integer = &H20
    Private Const INTN As Byte = &H26, BITN As Byte = &H68, FLTN As Byte = &H6D, MONEYN As Byte = &H6E
    Private Const DATETIMN As Byte = &H6F, DECIMALN As Byte = &H6A, NUMERICN As Byte = &H6C, NVARCHAR As Byte = &HE7
    Private Shared ReadOnly COLLATION() As Byte = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly AN1900 As New Date(1900, 1, 1)
    Private Shared s_Descripteur As Long

    Private m_Client As TcpClient
    Private m_Flux As NetworkStream
    Private m_Base As SqliteConnection
    Private m_Descripteur As Long
    Private m_TaillePaquet As Integer = 4096, m_TailleNegociee As Integer
    Private m_Sortie As New MemoryStream
    Private m_Ecr As BinaryWriter

    ''' <summary>Une colonne de résultat : type TDS, taille, précision et échelle.</summary>
    Private Class Colonne
        Public Nom As String, Type As Byte, Taille As Integer, Precision As Byte, Echelle As Byte
    End Class
#End Region

    Public Sub New(ByVal client As TcpClient)
        m_Client = client
        m_Flux = client.GetStream
        m_Ecr = New BinaryWriter(m_Sortie, Encoding.Unicode)
    End Sub

    Public Sub Traiter()
        Try
            Do
                Dim type As Byte, statut As Byte
                Dim d() As Byte = LireMessage(type, statut)
                If d Is Nothing Then Exit Do
                ' demande de remise à zéro d'une connexion reprise du pool : la transaction ouverte tombe
                If (statut And &H18) <> 0 AndAlso m_Base IsNot Nothing AndAlso m_Descripteur <> 0 Then Transaction(8)
                m_Sortie.SetLength(0)
                Try
                    Select Case type
                        Case PRELOGIN : RepondrePrelogin()
                        Case LOGIN7 : Connecter(d)
                        Case LOT_SQL : Executer(Encoding.Unicode.GetString(d, BitConverter.ToInt32(d, 0), d.Length - BitConverter.ToInt32(d, 0)), Nothing)
                        Case RPC : AppelRpc(d)
                        Case GESTION_TRANSACTION : Transaction(BitConverter.ToUInt16(d, BitConverter.ToInt32(d, 0)))
                        ' Attention gets an immediate DONE with the cancelled flag. Each request
                        ' here runs to its end before the next message is read, so no running
                        ' query is ever interrupted, unlike SQL Server.
                        Case ATTENTION : Fin(DONE, DONE_ANNULE, 0, 0)
                        Case Else : Throw New NotSupportedException("paquet TDS non géré : " & type)
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    m_Sortie.SetLength(0)
                    Erreur(ex.Message)
                    Fin(If(type = RPC, DONEPROC, DONE), DONE_ERREUR, 0, 0)
                End Try
                Envoyer(True)
                If m_TailleNegociee > 0 Then m_TaillePaquet = m_TailleNegociee
            Loop
        Catch ex As Exception
            Console.Error.WriteLine("session terminée : " & ex.Message)
        Finally
            If m_Base IsNot Nothing Then m_Base.Dispose()
            m_Client.Close()
        End Try
    End Sub

#Region "Paquets"

    Private Function LireMessage(ByRef type As Byte, ByRef statut As Byte) As Byte()
        Dim donnees As New MemoryStream
        Dim entete(7) As Byte
        Do
            If Not LireExact(entete) Then Return Nothing
            If donnees.Length = 0 Then type = entete(0) : statut = entete(1)
            Dim corps(entete(2) * 256 + entete(3) - 9) As Byte
            If Not LireExact(corps) Then Return Nothing
            donnees.Write(corps, 0, corps.Length)
        Loop Until (entete(1) And 1) = 1
        Return donnees.ToArray
    End Function

    Private Function LireExact(ByVal tampon() As Byte) As Boolean
        Dim lu As Integer = 0
        While lu < tampon.Length
            Dim n As Integer = m_Flux.Read(tampon, lu, tampon.Length - lu)
            If n <= 0 Then Return False
            lu += n
        End While
        Return True
    End Function

    ''' <summary>Envoie la réponse en paquets ; sans fin, ne part que ce qui remplit des paquets entiers.</summary>
    Private Sub Envoyer(ByVal fin As Boolean)
        Dim donnees() As Byte = m_Sortie.ToArray
        Dim taille As Integer = m_TaillePaquet - 8
        Dim pos As Integer = 0
        Do
            Dim n As Integer = Math.Min(taille, donnees.Length - pos)
            Dim dernier As Boolean = fin AndAlso pos + n = donnees.Length
            If Not dernier AndAlso n < taille Then Exit Do
            Dim paquet(n + 7) As Byte
            paquet(0) = 4
            paquet(1) = If(dernier, 1, 0)
            paquet(2) = (n + 8) >> 8
            paquet(3) = (n + 8) And 255
            paquet(6) = 1
            Array.Copy(donnees, pos, paquet, 8, n)
            m_Flux.Write(paquet, 0, paquet.Length)
            pos += n
            If dernier Then Exit Do
        Loop
        m_Sortie.SetLength(0)
        m_Sortie.Write(donnees, pos, donnees.Length - pos)
    End Sub

#End Region

#Region "Connexion et transactions"

    Private Sub RepondrePrelogin()
        ' options : VERSION, ENCRYPTION (2 : non gérée), INSTOPT, MARS, puis leurs valeurs
        m_Ecr.Write(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF, _
                                11, 0, 11, 184, 0, 0, 2, 0, 0})
    End Sub

    Private Sub Connecter(ByVal d() As Byte)
        Dim catalogue As String = Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, 68), BitConverter.ToUInt16(d, 70) * 2)
        ' An empty catalogue opens a file named master, where SQL Server would use the login's
        ' default database.
        If catalogue = "" Then catalogue = "master"
        ' An unknown catalogue is created as a new empty SQLite file, so the login always
        ' succeeds, whereas SQL Server refuses a login to a database that does not exist.
        m_Base = Programme.OuvrirCatalogue(catalogue)
        Dim taille As Integer = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(d, 8)))
        EnvChange(1, catalogue, "master")
        EnvChange(7, COLLATION, New Byte() {})
        EnvChange(4, taille.ToString, taille.ToString)
        Dim nom As String = "Microsoft SQL Server"
        m_Ecr.Write(CByte(&HAD))
        m_Ecr.Write(CUShort(10 + nom.Length * 2))
        m_Ecr.Write(New Byte() {1, &H74, 0, 0, 4})
        m_Ecr.Write(CByte(nom.Length)) : m_Ecr.Write(nom.ToCharArray)
        m_Ecr.Write(New Byte() {11, 0, 11, 184})
        Fin(DONE, 0, 0, 0)
        m_TailleNegociee = taille
    End Sub

    ''' <summary>Demande du gestionnaire de transactions : 5 début, 7 validation, 8 annulation.</summary>
    Private Sub Transaction(ByVal demande As Integer)
        Select Case demande
            Case 5
                Commande("BEGIN")
                m_Descripteur = Threading.Interlocked.Increment(s_Descripteur)
                EnvChange(8, BitConverter.GetBytes(m_Descripteur), New Byte() {})
            Case 7, 8
                Try
                    Commande(If(demande = 7, "COMMIT", "ROLLBACK"))
                Catch ex As SqliteException When demande = 8
                End Try
                EnvChange(If(demande = 7, 9, 10), New Byte() {}, BitConverter.GetBytes(m_Descripteur))
                m_Descripteur = 0
            ' Savepoint, distributed and other transaction manager requests end with an error
            ' here, though SQL Server handles them.
            Case Else
                Throw New NotSupportedException("demande de transaction non gérée : " & demande)
        End Select
        Fin(DONE, 0, 0, 0)
    End Sub

    Private Sub Commande(ByVal sql As String)
        Using cmd As SqliteCommand = m_Base.CreateCommand
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

#End Region

#Region "Requêtes"

    ''' <summary>RPC : seul sp_executesql (nom ou numéro 10) ; texte, déclarations, puis les valeurs.</summary>
    Private Sub AppelRpc(ByVal d() As Byte)
        Dim pos As Integer = BitConverter.ToInt32(d, 0)
        Dim lnom As Integer = BitConverter.ToUInt16(d, pos) : pos += 2
        Dim nom As String
        If lnom = &HFFFF Then
            nom = BitConverter.ToUInt16(d, pos).ToString : pos += 2
        Else
            nom = Encoding.Unicode.GetString(d, pos, lnom * 2) : pos += lnom * 2
        End If
        If nom <> "10" AndAlso Not nom.ToLowerInvariant.EndsWith("sp_executesql") Then Throw New NotSupportedException("procédure inconnue : " & nom)
        pos += 2
        Dim valeurs As New List(Of KeyValuePair(Of String, Object))
        While pos < d.Length AndAlso d(pos) <> &H80 AndAlso d(pos) <> &HFF
            Dim n As Integer = d(pos)
            Dim pnom As String = Encoding.Unicode.GetString(d, pos + 1, n * 2)
            pos += n * 2 + 2
            valeurs.Add(New KeyValuePair(Of String, Object)(pnom, LireValeur(d, pos)))
        End While
        Executer(CStr(valeurs(0).Value), valeurs.GetRange(Math.Min(2, valeurs.Count), valeurs.Count - Math.Min(2, valeurs.Count)))
    End Sub

    ''' <summary>Exécute un lot (ou le texte d'un sp_executesql quand parametres est donné), instruction
    ''' par instruction ; la première erreur arrête le lot.</summary>
    Private Sub Executer(ByVal texte As String, ByVal parametres As List(Of KeyValuePair(Of String, Object)))
        Dim instructions As List(Of List(Of Traduction.Jeton)) = Traduction.Decouper(texte)
        Dim jeton As Byte = If(parametres Is Nothing, DONE, DONEINPROC)
        For k As Integer = 0 To instructions.Count - 1
            Dim drapeau As Integer = If(k < instructions.Count - 1 OrElse parametres IsNot Nothing, DONE_SUITE, 0)
            Dim sql As List(Of String)
            Try
                sql = Traduction.Traduire(instructions(k))
                Instruction(sql, parametres, jeton, drapeau)
            Catch ex As Exception When Not TypeOf ex Is IOException
                ' The batch stops at its first failing statement. In SQL Server many
                ' statement-level errors let the remaining statements of the batch run.
                Console.Error.WriteLine("erreur : " & ex.Message & " (" & texte & ")")
                Erreur(ex.Message)
                Fin(If(parametres Is Nothing, DONE, DONEPROC), DONE_ERREUR, 0, 0)
                Return
            End Try
        Next
        If parametres IsNot Nothing Then
            m_Ecr.Write(CByte(&H79)) : m_Ecr.Write(0)
            Fin(DONEPROC, 0, 0, 0)
        ElseIf instructions.Count = 0 Then
            Fin(DONE, 0, 0, 0)
        End If
    End Sub

    Private Sub Instruction(ByVal sql As List(Of String), ByVal parametres As List(Of KeyValuePair(Of String, Object)), ByVal jeton As Byte, ByVal suite As Integer)
        If sql.Count = 0 Then Fin(jeton, suite, 0, 0) : Return
        Using cmd As SqliteCommand = m_Base.CreateCommand
            cmd.CommandText = sql(0)
            If parametres IsNot Nothing Then
                For Each p As KeyValuePair(Of String, Object) In parametres
                    cmd.Parameters.AddWithValue(p.Key, ValeurSqlite(p.Value))
                Next
            End If
            Dim verbe As String = sql(0).Substring(0, Math.Max(0, sql(0).IndexOf(" "c))).ToUpperInvariant
            Using rdr As SqliteDataReader = cmd.ExecuteReader
                If rdr.FieldCount > 0 Then
                    Fin(jeton, suite Or DONE_COMPTE, &HC1, Resultat(rdr))
                ElseIf verbe = "INSERT" OrElse verbe = "UPDATE" OrElse verbe = "DELETE" Then
                    rdr.Close()
                    Fin(jeton, suite Or DONE_COMPTE, If(verbe = "INSERT", &HC3, If(verbe = "DELETE", &HC4, &HC5)), rdr.RecordsAffected)
                Else
                    Fin(jeton, suite, 0, 0)
                End If
            End Using
        End Using
        For k As Integer = 1 To sql.Count - 1
            Commande(sql(k))
        Next
    End Sub

    ''' <summary>COLMETADATA puis une ligne ROW par enregistrement ; rend le nombre de lignes.</summary>
    Private Function Resultat(ByVal rdr As SqliteDataReader) As Long
        Dim cols(rdr.FieldCount - 1) As Colonne
        m_Ecr.Write(CByte(&H81)) : m_Ecr.Write(CUShort(cols.Length))
        For i As Integer = 0 To cols.Length - 1
            cols(i) = Decrire(rdr.GetName(i), rdr.GetDataTypeName(i), rdr.GetFieldType(i))
            ' Every column is announced as nullable with user type 0, whatever NOT NULL
            ' constraints the table declares, unlike SQL Server's metadata.
            m_Ecr.Write(0) : m_Ecr.Write(CUShort(1)) : m_Ecr.Write(cols(i).Type)
            Select Case cols(i).Type
                Case NVARCHAR : m_Ecr.Write(CUShort(cols(i).Taille)) : m_Ecr.Write(COLLATION)
                Case DECIMALN : m_Ecr.Write(New Byte() {17, cols(i).Precision, cols(i).Echelle})
                Case Else : m_Ecr.Write(CByte(cols(i).Taille))
            End Select
            m_Ecr.Write(CByte(cols(i).Nom.Length)) : m_Ecr.Write(cols(i).Nom.ToCharArray)
        Next
        Dim lignes As Long = 0
        While rdr.Read
            m_Ecr.Write(CByte(&HD1))
            For i As Integer = 0 To cols.Length - 1
                Dim v As Object
                Try
                    v = rdr.GetValue(i)
                Catch ex As Exception When Not TypeOf ex Is IOException
                    ' A value the SQLite reader cannot fetch is sent as NULL instead of failing
                    ' the query as SQL Server would.
                    v = DBNull.Value
                End Try
                EcrireValeur(cols(i), v)
            Next
            lignes += 1
            If m_Sortie.Length > 65536 Then Envoyer(False)
        End While
        Return lignes
    End Function

    ''' <summary>Le type TDS d'une colonne, d'après son type déclaré, sinon d'après sa valeur.</summary>
    Private Function Decrire(ByVal nom As String, ByVal declaration As String, ByVal typeNet As Type) As Colonne
        Dim c As New Colonne With {.Nom = Left(nom, 128), .Type = NVARCHAR, .Taille = &HFFFF}
        Dim m As Match = Regex.Match(declaration.ToLowerInvariant, "^\s*([a-z ]*[a-z])\s*(?:\(\s*(-?\d+)\s*(?:,\s*(\d+))?)?")
        Dim base As String = m.Groups(1).Value
        If base = "" Then
            Select Case Type.GetTypeCode(typeNet)
                Case TypeCode.Int64, TypeCode.Int32 : base = "bigint"
                Case TypeCode.Double : base = "float"
                Case TypeCode.Decimal : base = "money"
                Case TypeCode.DateTime : base = "datetime"
            End Select
        End If
        Select Case base
            Case "int", "integer" : c.Type = INTN : c.Taille = 4
            Case "bigint" : c.Type = INTN : c.Taille = 8
            Case "smallint" : c.Type = INTN : c.Taille = 2
            Case "tinyint" : c.Type = INTN : c.Taille = 1
            Case "bit" : c.Type = BITN : c.Taille = 1
            Case "float", "double", "double precision" : c.Type = FLTN : c.Taille = 8
            Case "real" : c.Type = FLTN : c.Taille = 4
            Case "money", "smallmoney" : c.Type = MONEYN : c.Taille = 8
            ' date, smalldatetime and datetime2 all go out as datetime (days since 1900 plus 1/300
            ' s ticks). A date column therefore arrives with a midnight time and datetime2 loses
            ' precision, whereas SQL Server sends each as its own type.
            Case "datetime", "smalldatetime", "date", "datetime2" : c.Type = DATETIMN : c.Taille = 8
            Case "decimal", "numeric"
                c.Type = DECIMALN : c.Taille = 17
                c.Precision = If(m.Groups(2).Success, CByte(m.Groups(2).Value), 18)
                c.Echelle = If(m.Groups(3).Success, CByte(m.Groups(3).Value), 0)
            ' char and varchar go out as nvarchar, like nchar and nvarchar, where SQL Server keeps
            ' non-Unicode types. A length above 4000, absent or not positive leaves the column as
            ' nvarchar(max).
            Case "char", "nchar", "varchar", "nvarchar"
                If m.Groups(2).Success AndAlso CInt(m.Groups(2).Value) > 0 AndAlso CInt(m.Groups(2).Value) <= 4000 Then c.Taille = CInt(m.Groups(2).Value) * 2
        End Select
        Return c
    End Function

    Private Sub EcrireValeur(ByVal c As Colonne, ByVal v As Object)
        Dim octets() As Byte = Nothing
        If Not IsDBNull(v) Then
            ' A value that does not convert to the column's announced type, for instance text in a
            ' column declared int, is sent as NULL, where SQL Server raises a conversion error.
            Try
                octets = Encoder(c, v)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            End Try
        End If
        If c.Type = NVARCHAR AndAlso c.Taille = &HFFFF Then
            If octets Is Nothing Then m_Ecr.Write(ULong.MaxValue) : Return
            m_Ecr.Write(CULng(octets.Length))
            If octets.Length > 0 Then m_Ecr.Write(octets.Length) : m_Ecr.Write(octets)
            m_Ecr.Write(0)
        ElseIf c.Type = NVARCHAR Then
            If octets Is Nothing Then m_Ecr.Write(UShort.MaxValue) : Return
            If octets.Length > 65534 Then ReDim Preserve octets(65533)
            m_Ecr.Write(CUShort(octets.Length)) : m_Ecr.Write(octets)
        ElseIf octets Is Nothing Then
            m_Ecr.Write(CByte(0))
        Else
            m_Ecr.Write(CByte(octets.Length)) : m_Ecr.Write(octets)
        End If
    End Sub

    ''' <summary>La valeur au format TDS du type de la colonne (sans sa longueur).</summary>
    Private Function Encoder(ByVal c As Colonne, ByVal v As Object) As Byte()
        Select Case c.Type
            Case INTN
                Dim b() As Byte = BitConverter.GetBytes(CLng(v))
                ReDim Preserve b(c.Taille - 1)
                Return b
            Case BITN
                Return New Byte() {If(CBool(v), 1, 0)}
            Case FLTN
                Return If(c.Taille = 4, BitConverter.GetBytes(CSng(v)), BitConverter.GetBytes(CDbl(v)))
            Case MONEYN
                Dim l As Long = CLng(Decimal.Round(CDec(v) * 10000D))
                Return Concat(BitConverter.GetBytes(CInt(l >> 32)), BitConverter.GetBytes(CUInt(l And &HFFFFFFFFL)))
            Case DATETIMN
                Dim dt As Date = CDate(v)
                Dim jours As Integer = (dt.Date - AN1900).Days
                Dim tics As Long = CLng(Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3))
                If tics >= 25920000 Then jours += 1 : tics = 0
                Return Concat(BitConverter.GetBytes(jours), BitConverter.GetBytes(CUInt(tics)))
            Case DECIMALN
                Dim n As Decimal = Decimal.Round(CDec(v), c.Echelle)
                For k As Integer = 1 To c.Echelle : n *= 10D : Next
                Dim bits() As Integer = Decimal.GetBits(Decimal.Truncate(n))
                Dim b(16) As Byte
                b(0) = If(n < 0, 0, 1)
                For k As Integer = 0 To 2 : BitConverter.GetBytes(bits(k)).CopyTo(b, 1 + k * 4) : Next
                Return b
            Case Else
                If TypeOf v Is Date Then v = FormatDate(CDate(v))
                If TypeOf v Is Byte() Then Return CType(v, Byte())
                Return Encoding.Unicode.GetBytes(CStr(v))
        End Select
    End Function

    ''' <summary>Lit une valeur de paramètre RPC (TYPE_INFO puis valeur).</summary>
    Private Function LireValeur(ByVal d() As Byte, ByRef pos As Integer) As Object
        Dim t As Byte = d(pos) : pos += 1
        Dim n As Integer
        Select Case t
            Case &H30 : t = INTN : n = 1   ' types fixes : tinyint, bit, smallint, int, bigint...
            Case &H32 : t = BITN : n = 1
            Case &H34 : t = INTN : n = 2
            Case &H38 : t = INTN : n = 4
            Case &H7F : t = INTN : n = 8
            Case &H3B : t = FLTN : n = 4
            Case &H3E : t = FLTN : n = 8
            Case &H3C : t = MONEYN : n = 8
            Case &H7A : t = MONEYN : n = 4
            Case &H3D : t = DATETIMN : n = 8
            Case &H3A : t = DATETIMN : n = 4
            Case INTN, BITN, FLTN, MONEYN, DATETIMN
                n = d(pos + 1) : pos += 2
            Case DECIMALN, NUMERICN, &H37, &H3F
                Dim echelle As Integer = d(pos + 2)
                n = d(pos + 3) : pos += 4
                If n = 0 Then Return DBNull.Value
                Dim valeur As Decimal = 0
                For k As Integer = n - 1 To 1 Step -1 : valeur = valeur * 256D + d(pos + k) : Next
                For k As Integer = 1 To echelle : valeur /= 10D : Next
                If d(pos) = 0 Then valeur = -valeur
                pos += n
                Return valeur
            Case NVARCHAR, &HEF, &HA7, &HAF, &H63, &H23
                Dim large As Boolean = (t = &H63 OrElse t = &H23)
                Dim max As Integer = If(large, &HFFFF, BitConverter.ToUInt16(d, pos))
                pos += If(large, 4, 2) + 5
                Dim octets() As Byte
                If large Then
                    n = BitConverter.ToInt32(d, pos) : pos += 4
                    octets = If(n < 0, Nothing, Sous(d, pos, n))
                ElseIf max = &HFFFF Then
                    octets = Plp(d, pos)
                Else
                    n = BitConverter.ToUInt16(d, pos) : pos += 2
                    octets = If(n = &HFFFF, Nothing, Sous(d, pos, n))
                End If
                If octets Is Nothing Then Return DBNull.Value
                If max <> &HFFFF OrElse large Then pos += octets.Length
                If t = NVARCHAR OrElse t = &HEF OrElse t = &H63 Then Return Encoding.Unicode.GetString(octets)
                Return Encoding.GetEncoding(1252).GetString(octets)
            Case Else
                Throw New NotSupportedException("type de paramètre TDS non géré : 0x" & Hex(t))
        End Select
        If n = 0 Then Return DBNull.Value
        Dim p As Integer = pos
        pos += n
        Select Case t
            Case INTN
                Return If(n = 1, CLng(d(p)), If(n = 2, CLng(BitConverter.ToInt16(d, p)), If(n = 4, CLng(BitConverter.ToInt32(d, p)), BitConverter.ToInt64(d, p))))
            Case BITN
                Return If(d(p) <> 0, 1L, 0L)
            Case FLTN
                Return If(n = 4, CDbl(BitConverter.ToSingle(d, p)), BitConverter.ToDouble(d, p))
            Case MONEYN
                If n = 4 Then Return BitConverter.ToInt32(d, p) / 10000D
                Return ((CLng(BitConverter.ToInt32(d, p)) << 32) Or BitConverter.ToUInt32(d, p + 4)) / 10000D
            Case Else
                If n = 4 Then Return AN1900.AddDays(BitConverter.ToUInt16(d, p)).AddMinutes(BitConverter.ToUInt16(d, p + 2))
                Return AN1900.AddDays(BitConverter.ToInt32(d, p)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(d, p + 4) / 0.3))
        End Select
    End Function

    Private Function Plp(ByVal d() As Byte, ByRef pos As Integer) As Byte()
        Dim total As ULong = BitConverter.ToUInt64(d, pos) : pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim r As New MemoryStream
        Do
            Dim n As Integer = BitConverter.ToInt32(d, pos) : pos += 4
            If n = 0 Then Exit Do
            r.Write(d, pos, n) : pos += n
        Loop
        Return r.ToArray
    End Function

    ''' <summary>Valeur d'un paramètre pour SQLite : dates au format texte des colonnes, décimaux en réels.</summary>
    Private Function ValeurSqlite(ByVal v As Object) As Object
        If TypeOf v Is Date Then Return FormatDate(CDate(v))
        If TypeOf v Is Decimal Then Return CDbl(v)
        Return v
    End Function

#End Region

#Region "Jetons de réponse"

    Private Sub Fin(ByVal jeton As Byte, ByVal statut As Integer, ByVal cmd As Integer, ByVal lignes As Long)
        m_Ecr.Write(jeton) : m_Ecr.Write(CUShort(statut)) : m_Ecr.Write(CUShort(cmd)) : m_Ecr.Write(lignes)
    End Sub

    Private Sub Erreur(ByVal message As String)
        If message.Length > 2000 Then message = message.Substring(0, 2000)
        Dim serveur As String = "SqlServer"
        m_Ecr.Write(CByte(&HAA))
        m_Ecr.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + serveur.Length * 2 + 1 + 4))
        m_Ecr.Write(50000) : m_Ecr.Write(CByte(1)) : m_Ecr.Write(CByte(16))
        m_Ecr.Write(CUShort(message.Length)) : m_Ecr.Write(message.ToCharArray)
        m_Ecr.Write(CByte(serveur.Length)) : m_Ecr.Write(serveur.ToCharArray)
        m_Ecr.Write(CByte(0)) : m_Ecr.Write(1)
    End Sub

    Private Sub EnvChange(ByVal type As Byte, ByVal nouveau() As Byte, ByVal ancien() As Byte)
        m_Ecr.Write(CByte(&HE3)) : m_Ecr.Write(CUShort(3 + nouveau.Length + ancien.Length)) : m_Ecr.Write(type)
        m_Ecr.Write(CByte(nouveau.Length)) : m_Ecr.Write(nouveau)
        m_Ecr.Write(CByte(ancien.Length)) : m_Ecr.Write(ancien)
    End Sub

    ''' <summary>ENVCHANGE à valeurs texte : longueurs en caractères.</summary>
    Private Sub EnvChange(ByVal type As Byte, ByVal nouveau As String, ByVal ancien As String)
        m_Ecr.Write(CByte(&HE3)) : m_Ecr.Write(CUShort(3 + 2 * (nouveau.Length + ancien.Length))) : m_Ecr.Write(type)
        m_Ecr.Write(CByte(nouveau.Length)) : m_Ecr.Write(nouveau.ToCharArray)
        m_Ecr.Write(CByte(ancien.Length)) : m_Ecr.Write(ancien.ToCharArray)
    End Sub

    Private Shared Function Concat(ByVal a() As Byte, ByVal b() As Byte) As Byte()
        Dim r(a.Length + b.Length - 1) As Byte
        a.CopyTo(r, 0) : b.CopyTo(r, a.Length)
        Return r
    End Function

    Private Shared Function Sous(ByVal d() As Byte, ByVal pos As Integer, ByVal n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(d, pos, r, 0, n)
        Return r
    End Function

    Public Shared Function FormatDate(ByVal d As Date) As String
        Return d.ToString(If(d.Millisecond = 0, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.fff"))
    End Function

#End Region

End Class
