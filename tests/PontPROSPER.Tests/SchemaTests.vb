Imports System.Data.SqlClient
Imports System.IO
Imports System.Text.RegularExpressions
Imports Calrevo.Data

''' <summary>
''' Les schémas des deux bases (002_PontPROSPER/sql), chacun passé lot par lot au remplaçant de SQL
''' Server dans un catalogue neuf, puis une part de C4 : Reflex_Client écrit la catégorie « non
''' renseigné » et copie les critères clients de PROSPER (CGRCLI) dans crmk_stat_1.
''' </summary>
<Collection("Reglages")> _
Public Class SchemaTests

    Friend Shared Function Base(ByVal script As String) As claSQLConnection
        Dim cnx As New claSQLConnection
        cnx.DataSourceName = Banc.Serveur()
        cnx.DataBaseName = "SCHEMA_" & Guid.NewGuid.ToString("N")
        cnx.UserId = "tests"
        cnx.UserPassword = "tests"
        Assert.True(cnx.Open())
        Dim chemin As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "002_PontPROSPER", "sql", script)
        For Each lot As String In Regex.Split(File.ReadAllText(chemin), "^GO\s*$", RegexOptions.Multiline)
            If lot.Trim <> "" Then Call New SqlCommand(lot, cnx.SQLConnection).ExecuteNonQuery()
        Next
        Return cnx
    End Function

    Friend Shared Function Lire(ByVal cnx As claSQLConnection, ByVal sql As String) As String
        Dim lu As New List(Of String)
        Using rdr As SqlDataReader = New SqlCommand(sql, cnx.SQLConnection).ExecuteReader
            While rdr.Read
                lu.Add(rdr(0) & "=" & rdr(1))
            End While
        End Using
        Return String.Join(";", lu.ToArray)
    End Function

    <Fact()> _
    Public Sub Schemas_Charges_ParametresCopies()
        Dim prosper As claSQLConnection = Base("prosper.sql")
        Dim reflex As claSQLConnection = Base("reflex_client.sql")
        Call New SqlCommand("INSERT INTO CGRCLI (NUM_CRITERE, CODE_DE_REGROUPEMENT, LIBELLE) VALUES ('1', 'A1', 'Imprimeurs') " & _
            "INSERT INTO CGRCLI (NUM_CRITERE, CODE_DE_REGROUPEMENT, LIBELLE) VALUES ('1', '', 'Sans code') " & _
            "INSERT INTO CGRCLI (NUM_CRITERE, CODE_DE_REGROUPEMENT, LIBELLE) VALUES ('2', 'B2', 'Autre critère')", prosper.SQLConnection).ExecuteNonQuery()

        ' Reflex_Client lit PARAM.DAT à sa création, sous les dossiers que donnent les réglages PROSPER9.
        Dim dossier As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Path.Combine(dossier, "SOC", "FDEVOPT"))
        File.WriteAllText(Path.Combine(dossier, "SOC", "FDEVOPT", "PARAM.DAT"), "")
        SaveSetting("PROSPER9", "Répertoire de base", "Nom", dossier)
        SaveSetting("PROSPER9", "Société active", "Répertoire", "SOC")
        Dim rex As New Reflex_Client
        reflex.BeginTransaction()
        rex.CnxReflexClient = reflex
        rex.CnxBase = prosper
        prosper.BeginTransaction()
        Try
            rex.MAJ_Categorie()
            rex.MAJ_Stat_1()
        Catch ex As Exception
            Assert.True(False, ex.Message & " : " & rex.Message)
        End Try
        reflex.Commit()
        prosper.Commit()

        Assert.Equal("n_r=[Non renseigné]", Lire(reflex, "SELECT cod_categorie, lib_categorie FROM crmk_categorie"))
        Assert.Equal("A1=Imprimeurs;n_r=[Non renseigné]", Lire(reflex, "SELECT cod_stat_1, lib_stat_1 FROM crmk_stat_1 ORDER BY cod_stat_1"))
    End Sub

End Class
