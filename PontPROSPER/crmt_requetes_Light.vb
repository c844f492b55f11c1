Imports System.Data.SqlClient
Imports Calrevo.Data
Imports Reflex
Imports Reflex.Data

''' <summary>
''' Transfert PROSPER vers Reflex lancé par Frm_edtTransfert dans le programme Reflex : le transfert
''' du programme (Reflex_Client) sur les bases de l'hôte, Store.ConnexionReflex et
''' dblmrxd_commun.ConnexionProsper, dans une transaction par base.
''' </summary>
Module crmt_requetes_Light

    ''' <summary>
    ''' Transfert léger : seules les lignes nouvelles ou modifiées (A_TRANSFERER) passent, sociétés
    ''' comprises, comme -new. Complet (p_blnNouveau à False) : comme « Tout » de la fenêtre, les
    ''' tables sont vidées, les paramètres puis toutes les lignes copiés. True si tout est validé ;
    ''' sinon les deux transactions sont annulées et l'erreur va au journal du jour.
    ''' </summary>
    Public Function transfert_PROSPER(Optional ByVal p_blnNouveau As Boolean = True) As Boolean
        Dim cnxProsper As claSQLConnection = Nothing
        Dim cnxReflexClient As claSQLConnection = Nothing
        Dim rex As Reflex_Client = Nothing

        Try
            rex = New Reflex_Client
            cnxProsper = Connexion(dblmrxd_commun.ConnexionProsper)
            cnxReflexClient = Connexion(Store.ConnexionReflex)
            cnxReflexClient.BeginTransaction()
            rex.CnxReflexClient = cnxReflexClient
            rex.CnxBase = cnxProsper
            cnxProsper.BeginTransaction()

            If Not p_blnNouveau Then
                rex.MAJ_Vidage_Tables("", "", "")

                rex.MAJ_Categorie()
                rex.MAJ_Cl_Zpar1()
                rex.MAJ_Groupe_Erp()
                rex.MAJ_Secteur_Activite()
                rex.MAJ_Secteur_Geo()
                rex.MAJ_Stat_1()
                rex.MAJ_Stat_2()
                rex.MAJ_Stat_3()
                rex.MAJ_Stat_4()
                rex.MAJ_Zone_Param_C1()

                rex.MAJ_Commercial()
                rex.MAJ_Devise()
                rex.MAJ_Deviseur()
                rex.MAJ_Echeance()
                rex.MAJ_Etat_Devis()
                rex.MAJ_Fabricant()
                rex.MAJ_Familles()
                rex.MAJ_Mode_Reglement()
                rex.MAJ_Motif_Etat_Devis()
                rex.MAJ_Produits()
                rex.MAJ_Remise_Prix()
                rex.MAJ_Sous_Familles()

                rex.MAJ_Suivi_Affaire()
                rex.MAJ_Type_Commande()
                rex.MAJ_Type_Produit()
                rex.MAJ_Unite_Plus()
                rex.MAJ_Unite_Vente()
            End If
            rex.MAJ_Devis(p_blnNouveau, "")
            rex.MAJ_Commandes(p_blnNouveau, "")
            rex.MAJ_Factures2(p_blnNouveau, "")
            rex.MAJ_Societe(p_blnNouveau, "")

            cnxReflexClient.Commit()
            cnxProsper.Commit()
            Return True
        Catch ex As Exception
            If Not cnxReflexClient Is Nothing Then cnxReflexClient.Rollback()
            If Not cnxProsper Is Nothing Then cnxProsper.Rollback()
            Using l_Log As New Logs(Date.Now.ToString("ddMMyyyy"), "\Logs")
                If Not rex Is Nothing AndAlso Not rex.Message Is Nothing Then l_Log.Add(rex.Message & " Pile : " & rex.Stack)
                l_Log.Add(ex.Message, Date.Now, e_Type_Log.Erreur)
            End Using
            Return False
        Finally
            If Not cnxProsper Is Nothing Then cnxProsper.Close()
            If Not cnxReflexClient Is Nothing Then cnxReflexClient.Close()
        End Try
    End Function

    ''' <summary>
    ''' La connexion ouverte sur la chaîne de connexion de l'hôte (serveur, base, compte).
    ''' </summary>
    Private Function Connexion(ByVal p_sChaine As String) As claSQLConnection
        Dim l_Chaine As New SqlConnectionStringBuilder(p_sChaine)

        Connexion = New claSQLConnection
        Connexion.DataSourceName = l_Chaine.DataSource
        Connexion.DataBaseName = l_Chaine.InitialCatalog
        Connexion.UserId = l_Chaine.UserID
        Connexion.UserPassword = l_Chaine.Password
        If Not Connexion.Open() Then Throw New Exception("Connexion impossible à la base " & l_Chaine.InitialCatalog)
    End Function

End Module
