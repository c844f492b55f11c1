Imports System.Data.SqlClient
Imports System.IO
Imports System.Text.RegularExpressions
Imports Calrevo.Data

''' <summary>
''' Le remplaçant de SQL Server des tests : cette machine, au port SQLSERVER_PORT (1433 sinon),
''' celui que test.sh démarre ; des catalogues neufs tirés des schémas, leurs lignes lues et écrites.
''' </summary>
Public Module Banc

    Public Function Serveur() As String
        Dim port As String = Environment.GetEnvironmentVariable("SQLSERVER_PORT")
        If String.IsNullOrEmpty(port) OrElse port = "1433" Then Return "127.0.0.1"
        Return "127.0.0.1," & port
    End Function

    ''' <summary>Un catalogue neuf, chargé lot par lot du script de PontPROSPER/sql.</summary>
    Public Function Base(ByVal script As String) As claSQLConnection
        Dim cnx As New claSQLConnection
        cnx.DataSourceName = Serveur()
        cnx.DataBaseName = script.Split("_"c, "."c)(0).ToUpper & "_" & Guid.NewGuid.ToString("N")
        cnx.UserId = "tests"
        cnx.UserPassword = "tests"
        Assert.True(cnx.Open())
        Dim chemin As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "PontPROSPER", "sql", script)
        For Each lot As String In Regex.Split(File.ReadAllText(chemin), "^GO\s*$", RegexOptions.Multiline)
            If lot.Trim <> "" Then Call New SqlCommand(lot, cnx.SQLConnection).ExecuteNonQuery()
        Next
        Return cnx
    End Function

    ''' <summary>
    ''' La structure que pose le contrôle -str (frmPatch.Controle_Structure) : A_TRANSFERER sur les
    ''' quatre tables de pièces, DEVISOPT.Id.
    ''' </summary>
    Public Sub Structure_Controlee(ByVal cnx As claSQLConnection)
        For Each table As String In New String() {"CLIENTS", "DEVISOPT", "DOSSIERS8", "FACTURES"}
            Call New SqlCommand("ALTER TABLE " & table & " ADD A_TRANSFERER bit NOT NULL CONSTRAINT DF_" & table & "_A_TRANSFERER DEFAULT 1", cnx.SQLConnection).ExecuteNonQuery()
        Next
        Call New SqlCommand("ALTER TABLE DEVISOPT ADD [Id] [bigint] IDENTITY(1,1) NOT NULL", cnx.SQLConnection).ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Un dossier neuf avec p_sSociete/FDEVOPT/PARAM.DAT, que Reflex_Client lit à sa création sous les
    ''' réglages PROSPER9 « Répertoire de base »/Nom et « Société active »/Répertoire, ici posés.
    ''' </summary>
    Public Function DossierProsper(ByVal p_sSociete As String) As String
        Dim dossier As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Path.Combine(dossier, p_sSociete, "FDEVOPT"))
        File.WriteAllText(Path.Combine(dossier, p_sSociete, "FDEVOPT", "PARAM.DAT"), "")
        SaveSetting("PROSPER9", "Répertoire de base", "Nom", dossier)
        SaveSetting("PROSPER9", "Société active", "Répertoire", p_sSociete)
        Return dossier
    End Function

    ''' <summary>Les lignes lues, leurs champs joints par "=", les lignes par ";".</summary>
    Public Function Lire(ByVal cnx As claSQLConnection, ByVal sql As String) As String
        Dim lu As New List(Of String)
        Using rdr As SqlDataReader = New SqlCommand(sql, cnx.SQLConnection).ExecuteReader
            While rdr.Read
                Dim champs(rdr.FieldCount - 1) As Object
                rdr.GetValues(champs)
                lu.Add(String.Join("=", Array.ConvertAll(champs, Function(c) Convert.ToString(c, Globalization.CultureInfo.InvariantCulture))))
            End While
        End Using
        Return String.Join(";", lu.ToArray)
    End Function

    ''' <summary>
    ''' Une ligne de la table : les colonnes nommées (nom, valeur, nom, valeur...), les autres à ""
    ''' ou 0 comme les colonnes non nulles de PROSPER ; les colonnes IDENTITY (Id, NUMERO_AUTO) à la base.
    ''' </summary>
    Public Sub Inserer(ByVal cnx As claSQLConnection, ByVal table As String, ByVal ParamArray champs() As Object)
        Dim cmd As New SqlCommand("", cnx.SQLConnection)
        Dim noms As New List(Of String)
        Dim lecture As New SqlCommand("SELECT column_name, data_type FROM information_schema.columns WHERE table_name = @t", cnx.SQLConnection)
        lecture.Parameters.AddWithValue("@t", table)
        Using rdr As SqlDataReader = lecture.ExecuteReader
            While rdr.Read
                Dim nom As String = rdr.GetString(0)
                If nom = "Id" OrElse nom = "NUMERO_AUTO" Then Continue While
                noms.Add("[" & nom & "]")
                cmd.Parameters.AddWithValue("@p" & noms.Count, If(rdr.GetString(1) Like "*char*", CObj(""), 0))
            End While
        End Using
        For i As Integer = 0 To champs.Length - 1 Step 2
            cmd.Parameters(noms.IndexOf("[" & champs(i) & "]")).Value = champs(i + 1)
        Next
        cmd.CommandText = "INSERT INTO [" & table & "] (" & String.Join(", ", noms.ToArray) & ") VALUES (@p" & String.Join(", @p", Enumerable.Range(1, noms.Count)) & ")"
        cmd.ExecuteNonQuery()
    End Sub

End Module
