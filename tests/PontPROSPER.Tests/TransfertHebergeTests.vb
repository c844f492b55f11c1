Imports System.Data.SqlClient
Imports System.IO
Imports System.Text.RegularExpressions
Imports PontPROSPER
Imports Reflex
Imports Reflex.Data

''' <summary>
''' H1 : Frm_edtTransfert dans l'hôte remplaçant (stubs/Reflex), sur deux catalogues neufs du
''' remplaçant de SQL Server : la validation lance le transfert, complet ou léger (DO_TRANSF_PROS),
''' et le traitement s'arrête tant que la durée n'est pas définie.
''' </summary>
<Collection("Reglages")> _
Public Class TransfertHebergeTests

    Private Function Base(ByVal script As String) As String
        Dim chaine As String = "Data Source=" & Banc.Serveur() & ";Initial Catalog=H1_" & Guid.NewGuid.ToString("N") & ";User ID=tests;Password=tests"
        Dim chemin As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "002_PontPROSPER", "sql", script)
        For Each lot As String In Regex.Split(File.ReadAllText(chemin), "^GO\s*$", RegexOptions.Multiline)
            If lot.Trim <> "" Then Executer(chaine, lot)
        Next
        Return chaine
    End Function

    Private Function Executer(ByVal chaine As String, ByVal sql As String) As String
        Dim lu As New List(Of String)
        Using cnx As New SqlConnection(chaine)
            cnx.Open()
            Using rdr As SqlDataReader = New SqlCommand(sql, cnx).ExecuteReader
                While rdr.Read
                    lu.Add(rdr(0) & If(rdr.FieldCount > 1, "=" & rdr(1), ""))
                End While
            End Using
        End Using
        Return String.Join(";", lu.ToArray)
    End Function

    ''' <summary>
    ''' Deux clients, C01 marqué à transférer et C02 déjà transféré, toutes colonnes renseignées
    ''' comme PROSPER les écrit ; PARAM.DAT que Reflex_Client lit sous les réglages PROSPER9.
    ''' </summary>
    <Theory()> _
    <InlineData("", "C01=Imprimerie Durand;C02=Cartonnages Martin;n_r=[Non renseigné]", "n_r")> _
    <InlineData("LIGHT", "C01=Imprimerie Durand;n_r=[Non renseigné]", "")> _
    Public Sub Validation_TransfereLesSocietes(ByVal mode As String, ByVal societes As String, ByVal categories As String)
        Dim prosper As String = Base("prosper.sql")
        Dim reflex As String = Base("reflex_client.sql")
        For Each table As String In New String() {"CLIENTS", "DEVISOPT", "DOSSIERS8", "FACTURES"}
            Executer(prosper, "ALTER TABLE " & table & " ADD A_TRANSFERER bit NOT NULL CONSTRAINT DF_" & table & "_A_TRANSFERER DEFAULT 1")
        Next
        Executer(prosper, "ALTER TABLE DEVISOPT ADD [Id] [bigint] IDENTITY(1,1) NOT NULL")
        Dim zeros As String = String.Join(", ", Enumerable.Repeat("0", Executer(prosper, "SELECT count(*) FROM information_schema.columns WHERE table_name = 'CLIENTS'")).ToArray)
        Executer(prosper, "INSERT INTO CLIENTS VALUES (" & zeros & ") " & _
            "UPDATE CLIENTS SET CODE = 'C01', RAISON_SOCIALE_FACTURATION = 'Imprimerie Durand', A_TRANSFERER = 1 WHERE CODE = '0' " & _
            "INSERT INTO CLIENTS VALUES (" & zeros & ") " & _
            "UPDATE CLIENTS SET CODE = 'C02', RAISON_SOCIALE_FACTURATION = 'Cartonnages Martin' WHERE CODE = '0'")
        Dim dossier As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Path.Combine(dossier, "SOC", "FDEVOPT"))
        File.WriteAllText(Path.Combine(dossier, "SOC", "FDEVOPT", "PARAM.DAT"), "")
        SaveSetting("PROSPER9", "Répertoire de base", "Nom", dossier)
        SaveSetting("PROSPER9", "Société active", "Répertoire", "SOC")

        Store.ConnexionReflex = reflex
        dblmrxd_commun.ConnexionProsper = prosper
        PGL_ER_PRSVR.DO_TRANSF_PROS = Nothing
        Store.Parameter("DO_TRANSF_PROS") = mode
        Using f As New Frm_edtTransfert
            f.Show()
            Assert.Equal("00 - Transfert", f.Name)
            Assert.True(f.ValiderFiche())
        End Using

        Assert.Equal(societes, Executer(reflex, "SELECT cod_societe, lib_societe FROM crmk_societe ORDER BY cod_societe"))
        Assert.Equal(categories, Executer(reflex, "SELECT cod_categorie FROM crmk_categorie"))
        Assert.Equal("C01=False;C02=False", Executer(prosper, "SELECT CODE, A_TRANSFERER FROM CLIENTS ORDER BY CODE"))
    End Sub

    <Fact()> _
    Public Sub Traitement_DureeNonDefinie_Annule()
        Dim reflex As String = Base("reflex_client.sql")
        Dim titre As String = Nothing
        Dim minuterie As New Timer With {.Interval = 100}
        ' ferme la boîte de message du blocage
        AddHandler minuterie.Tick, Sub(sender As Object, e As EventArgs)
                                       For Each boite As Form In Application.OpenForms.Cast(Of Form).ToArray
                                           If boite.GetType.Name = "MessageBoxForm" Then titre = boite.Text : boite.Close()
                                       Next
                                   End Sub
        Store.ConnexionReflex = reflex
        Using f As New Frm_edtTransfert
            minuterie.Start()
            Assert.False(f.Traiter())
            minuterie.Stop()
            Assert.Equal("La durée à transférer n'est pas définie", titre)
            Executer(reflex, "INSERT INTO crms_registre (cle, valeur) VALUES ('duree_finale', '12')")
            Assert.True(f.Traiter())
        End Using
    End Sub

End Class
