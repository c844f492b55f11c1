Imports Calrevo.Data
Imports PontPROSPER
Imports Reflex
Imports Reflex.Data

''' <summary>
''' Frm_edtTransfert dans l'hôte remplaçant (stubs/Reflex), sur deux catalogues neufs du
''' remplaçant de SQL Server : la validation lance le transfert, complet ou léger (DO_TRANSF_PROS),
''' et le traitement s'arrête tant que la durée n'est pas définie.
''' </summary>
<Collection("Reglages")> _
Public Class TransfertHebergeTests

    ''' <summary>La chaîne de connexion d'un catalogue de Banc, que l'hôte tient en réglage.</summary>
    Private Function Chaine(ByVal cnx As claSQLConnection) As String
        Return "Data Source=" & cnx.DataSourceName & ";Initial Catalog=" & cnx.DataBaseName & ";User ID=tests;Password=tests"
    End Function

    ''' <summary>
    ''' Deux clients, C01 marqué à transférer et C02 déjà transféré, toutes colonnes renseignées
    ''' comme PROSPER les écrit ; PARAM.DAT que Reflex_Client lit sous les réglages PROSPER9.
    ''' </summary>
    <Theory()> _
    <InlineData("", "C01=Imprimerie Durand;C02=Cartonnages Martin;n_r=[Non renseigné]", "n_r")> _
    <InlineData("LIGHT", "C01=Imprimerie Durand;n_r=[Non renseigné]", "")> _
    Public Sub Validation_TransfereLesSocietes(ByVal mode As String, ByVal societes As String, ByVal categories As String)
        Dim prosper As claSQLConnection = Base("prosper.sql")
        Dim reflex As claSQLConnection = Base("reflex_client.sql")
        Structure_Controlee(prosper)
        Inserer(prosper, "CLIENTS", "CODE", "C01", "RAISON_SOCIALE_FACTURATION", "Imprimerie Durand", "A_TRANSFERER", True)
        Inserer(prosper, "CLIENTS", "CODE", "C02", "RAISON_SOCIALE_FACTURATION", "Cartonnages Martin", "A_TRANSFERER", False)
        DossierProsper("SOC")

        Store.ConnexionReflex = Chaine(reflex)
        dblmrxd_commun.ConnexionProsper = Chaine(prosper)
        PGL_ER_PRSVR.DO_TRANSF_PROS = Nothing
        Store.Parameter("DO_TRANSF_PROS") = mode
        Using f As New Frm_edtTransfert
            f.Show()
            Assert.Equal("00 - Transfert", f.Name)
            Assert.True(f.ValiderFiche())
        End Using

        Assert.Equal(societes, Lire(reflex, "SELECT cod_societe, lib_societe FROM crmk_societe ORDER BY cod_societe"))
        Assert.Equal(categories, Lire(reflex, "SELECT cod_categorie FROM crmk_categorie"))
        Assert.Equal("C01=False;C02=False", Lire(prosper, "SELECT CODE, A_TRANSFERER FROM CLIENTS ORDER BY CODE"))
    End Sub

    <Fact()> _
    Public Sub Traitement_DureeNonDefinie_Annule()
        Dim reflex As claSQLConnection = Base("reflex_client.sql")
        Dim titre As String = Nothing
        Dim minuterie As New Timer With {.Interval = 100}
        ' ferme la boîte de message du blocage
        AddHandler minuterie.Tick, Sub(sender As Object, e As EventArgs)
                                       For Each boite As Form In Application.OpenForms.Cast(Of Form).ToArray
                                           If boite.GetType.Name = "MessageBoxForm" Then titre = boite.Text : boite.Close()
                                       Next
                                   End Sub
        Store.ConnexionReflex = Chaine(reflex)
        Using f As New Frm_edtTransfert
            minuterie.Start()
            Assert.False(f.Traiter())
            minuterie.Stop()
            Assert.Equal("La durée à transférer n'est pas définie", titre)
            Inserer(reflex, "crms_registre", "cle", "duree_finale", "valeur", "12")
            Assert.True(f.Traiter())
        End Using
    End Sub

End Class
