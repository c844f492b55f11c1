Imports System.Data.SqlClient
Imports System.IO
Imports Calrevo.Data

''' <summary>
''' Les schémas des deux bases (PontPROSPER/sql), chacun passé lot par lot au remplaçant de SQL
''' Server dans un catalogue neuf, puis une part de la copie des paramètres (-par) : Reflex_Client écrit la catégorie « non
''' renseigné » et copie les critères clients de PROSPER (CGRCLI) dans crmk_stat_1.
''' </summary>
<Collection("Reglages")> _
Public Class SchemaTests

    <Fact()> _
    Public Sub Schemas_Charges_ParametresCopies()
        Dim prosper As claSQLConnection = Base("prosper.sql")
        Dim reflex As claSQLConnection = Base("reflex_client.sql")
        Call New SqlCommand("INSERT INTO CGRCLI (NUM_CRITERE, CODE_DE_REGROUPEMENT, LIBELLE) VALUES ('1', 'A1', 'Imprimeurs') " & _
            "INSERT INTO CGRCLI (NUM_CRITERE, CODE_DE_REGROUPEMENT, LIBELLE) VALUES ('1', '', 'Sans code') " & _
            "INSERT INTO CGRCLI (NUM_CRITERE, CODE_DE_REGROUPEMENT, LIBELLE) VALUES ('2', 'B2', 'Autre critère')", prosper.SQLConnection).ExecuteNonQuery()

        DossierProsper("SOC")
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
