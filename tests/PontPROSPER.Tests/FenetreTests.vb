Imports System.Data.SqlClient
Imports System.IO
Imports System.Linq
Imports Calrevo.Data
Imports PontPROSPER

''' <summary>
''' La fenêtre frmPatch et ses dialogues, menés comme par l'utilisateur (sous Xvfb), sur deux
''' catalogues neufs du remplaçant de SQL Server que nomment les réglages (registre de Mono). Un
''' minuteur répond aux boîtes de message, dont il note le texte, et passe les autres fenêtres
''' modales à m_Dialogue.
''' </summary>
<Collection("Reglages")> _
Public Class FenetreTests
    Implements IDisposable

    Private m_Prosper As claSQLConnection
    Private m_Reflex As claSQLConnection
    Private m_Dossier As String
    Private m_Courant As String = Directory.GetCurrentDirectory
    Private m_Fenetre As frmPatch
    Private WithEvents m_Minuteur As New Timer With {.Interval = 100}
    Private m_Messages As New List(Of String)
    Private m_Reponses As New Queue(Of DialogResult)
    Private m_Dialogue As Action(Of Form)
    Private m_Menees As New List(Of Form)

    Private Shared Sub Executer(ByVal cnx As claSQLConnection, ByVal sql As String, ByVal ParamArray valeurs() As Object)
        Dim cmd As New SqlCommand(sql, cnx.SQLConnection)
        For i As Integer = 0 To valeurs.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, valeurs(i))
        Next
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' PROSPER en version 172, à la structure contrôlée (A_TRANSFERER, DEVISOPT.Id), douze sociétés
    ''' et deux devis ; Reflex Client de type prosper en version 2.3.1, cube devis actif. Attachées :
    ''' chacune nomme l'autre (PARAMDIVERS CUBE, options 6 : devis et commandes ; crms_registre). Les
    ''' réglages nomment le serveur, la base PROSPER et le dossier de PARAM.DAT, qui est aussi le
    ''' dossier de travail (Logs, Parametrage.txt). La fenêtre est montrée : son Load s'est déroulé.
    ''' </summary>
    Private Function Ouvrir(ByVal p_Attachees As Boolean) As frmPatch
        m_Prosper = Banc.Base("prosper.sql")
        m_Reflex = Banc.Base("reflex_client.sql")
        Banc.Structure_Controlee(m_Prosper)
        Executer(m_Prosper, "INSERT INTO PARAMDIVERS (CHAPITRE, CLE, VALEUR) VALUES ('Niveau de version', '', '172')")
        Executer(m_Reflex, "INSERT INTO crms_registre (cle, valeur) VALUES ('version_base_cube', '2.3.1') " & _
            "INSERT INTO crms_registre (cle, valeur) VALUES ('cli_type', 'prosper') " & _
            "INSERT INTO crms_registre (cle, valeur) VALUES ('autosync_option_cubedevis', 'True')")
        If p_Attachees Then
            Executer(m_Prosper, "INSERT INTO PARAMDIVERS (CHAPITRE, CLE, VALEUR) VALUES ('CUBE', 'ERP_BASE', @p0) " & _
                "INSERT INTO PARAMDIVERS (CHAPITRE, CLE, VALEUR) VALUES ('CUBE', 'ERP_HOST', @p1) " & _
                "INSERT INTO PARAMDIVERS (CHAPITRE, CLE, VALEUR) VALUES ('CUBE', 'OPTIONS', '6')", m_Reflex.DataBaseName, Banc.Serveur())
            Executer(m_Reflex, "INSERT INTO crms_registre (cle, valeur) VALUES ('cube_base', @p0) " & _
                "INSERT INTO crms_registre (cle, valeur) VALUES ('cube_host', @p1)", m_Prosper.DataBaseName, Banc.Serveur())
        End If
        For i As Integer = 1 To 12
            Banc.Inserer(m_Prosper, "CLIENTS", "CODE", "C" & i.ToString("00"), "RAISON_SOCIALE_FACTURATION", "Société " & i, "A_TRANSFERER", True)
        Next
        For Each devis As String() In New String()() {New String() {"D001", "2024/01/10"}, New String() {"D002", "2024/03/15"}}
            ' DONNEES_DIVERSES : 30 lignes, date du devis et client en tête
            Dim diverses As String = String.Join(vbCrLf, New String() {devis(1), "C01", "Société 1", "1 rue", "", "", "75001", "Paris", _
                "M.", "Dupont", "10", "R1", "Durand", "01", "02", "06", "P01", "Dépliant", "Libellé 1", "Libellé 2", "Libellé 3", _
                "2024/04/01", "0", "", "", "DV1", "a@b.example", "L4", "L5", "L6"})
            Banc.Inserer(m_Prosper, "DEVISOPT", "NUMERO_DE_DEVIS", devis(0), "CODE_CLIENT", "C01", "DATE_DU_DEVIS", devis(1), _
                "DETAIL_DU_DEVIS", MemoTests.MemoDevis("120"), "DONNEES_DIVERSES", diverses, "QUANTITE_DEVISEE", 1000, "A_TRANSFERER", True)
        Next

        m_Dossier = Banc.DossierProsper(m_Prosper.DataBaseName)
        SaveSetting("Reflex_Prosper", "Prosper", "Serveur", Banc.Serveur())
        Directory.SetCurrentDirectory(m_Dossier)
        m_Minuteur.Start()
        m_Fenetre = New frmPatch
        m_Fenetre.Show()
        Return m_Fenetre
    End Function

    Private Sub m_Minuteur_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_Minuteur.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If Not f.Modal OrElse m_Menees.Contains(f) Then Continue For
            m_Menees.Add(f)
            Dim texte As Reflection.FieldInfo = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If texte IsNot Nothing Then
                m_Messages.Add(CStr(texte.GetValue(f)))
                f.DialogResult = If(m_Reponses.Count > 0, m_Reponses.Dequeue, DialogResult.No)
            ElseIf m_Dialogue IsNot Nothing Then
                ' hors du minuteur, qui ne repasse pas tant qu'il est occupé
                Dim d As Action(Of Form) = m_Dialogue
                f.BeginInvoke(New MethodInvoker(Sub() d(f)))
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Minuteur.Stop()
        If m_Fenetre IsNot Nothing Then m_Fenetre.Close()
        Directory.SetCurrentDirectory(m_Courant)
    End Sub

    <Fact()> _
    Public Sub Ouverture_ConnecteLesBasesEtAfficheLesOptions()
        Dim f As frmPatch = Ouvrir(True)
        Assert.Empty(m_Messages)
        Assert.Equal("Synchronisation de la base : " & m_Prosper.DataBaseName & " vers la base reflex client : " & m_Reflex.DataBaseName, f.lblDetailSynchro.Text)
        Assert.Equal(Banc.Serveur(), f.txtServeurReflex.Text)
        Assert.Equal(ConnectionState.Open, f.Connection_Reflex.SQLConnection.State)
        ' options 6 : devis et commandes
        Assert.False(f.chkTout.Checked)
        Assert.True(f.chkDevis.Checked)
        Assert.True(f.chkCommande.Checked)
        Assert.False(f.chkFacture.Checked)
        ' « tout » sauvegardé (-1) se relit « tout » à l'ouverture suivante
        f.ongGeneral.SelectedTab = f.tabConfig
        f.chkTout.Checked = True
        f.cmdSauvegarde.PerformClick()
        Assert.Equal("OPTIONS=-1", Banc.Lire(m_Prosper, "SELECT CLE, VALEUR FROM PARAMDIVERS WHERE CLE = 'OPTIONS'"))
        f.Close()
        m_Fenetre = New frmPatch
        m_Fenetre.Show()
        Assert.True(m_Fenetre.chkTout.Checked)
        Assert.False(m_Fenetre.chkDevis.Checked)
    End Sub

    <Fact()> _
    Public Sub Configuration_AttacheSauvegardeTransfereEffaceDetache()
        Dim f As frmPatch = Ouvrir(False)
        f.ongGeneral.SelectedTab = f.tabConfig
        Assert.Equal("Attacher", f.cmdEnrOptions.Text)
        ' le serveur pris dans la liste (le remplaçant, sondé à son port), puis la base : Actualiser
        Environment.SetEnvironmentVariable("SQLSERVER_PORTS", If(Banc.Serveur().Contains(","), Banc.Serveur().Split(","c)(1), "1433"))
        m_Dialogue = Sub(d As Form)
                         DirectCast(d, dlgServeur).cboServeurs.SelectedItem = Banc.Serveur()
                         DirectCast(d, dlgServeur).OK_Button.PerformClick()
                     End Sub
        f.txtServeurProsper.Text = ""
        f.btnSrvProsper.PerformClick()
        Assert.Equal(Banc.Serveur(), f.txtServeurProsper.Text)
        f.txtBasePropser.Text = m_Prosper.DataBaseName
        f.cmdEnrOptions.PerformClick()
        Assert.Equal("Attacher", f.cmdEnrOptions.Text)
        ' Attacher, confirmé : chaque base nomme l'autre
        f.txtServeurReflex.Text = Banc.Serveur()
        f.txtBaseReflexClient.Text = m_Reflex.DataBaseName
        m_Reponses.Enqueue(DialogResult.Yes)
        f.cmdEnrOptions.PerformClick()
        Assert.Contains("Operation effectuée avec succès", m_Messages)
        Assert.Equal("Detacher", f.cmdEnrOptions.Text)
        Assert.Equal("ERP_BASE=" & m_Reflex.DataBaseName & ";ERP_HOST=" & Banc.Serveur() & ";ERP_INIT=False", _
            Banc.Lire(m_Prosper, "SELECT CLE, VALEUR FROM PARAMDIVERS WHERE CHAPITRE = 'CUBE' ORDER BY CLE"))
        Assert.Equal("cube_base=" & m_Prosper.DataBaseName & ";cube_host=" & Banc.Serveur(), _
            Banc.Lire(m_Reflex, "SELECT cle, valeur FROM crms_registre WHERE cle LIKE 'cube%' ORDER BY cle"))
        ' Sauvegarder : devis (2) et factures (8), et le serveur dans les réglages
        f.chkDevis.Checked = True
        f.chkFacture.Checked = True
        f.cmdSauvegarde.PerformClick()
        Assert.Equal("OPTIONS=10", Banc.Lire(m_Prosper, "SELECT CLE, VALEUR FROM PARAMDIVERS WHERE CLE = 'OPTIONS'"))
        Assert.Equal(Banc.Serveur(), GetSetting("Reflex_Prosper", "Prosper", "Serveur"))
        ' Recalculer la sélection : les devis du 1er février 2024 au plus tôt
        f.chkFiltreDate.Checked = True
        f.dteStart.Value = New Date(2024, 2, 1)
        f.cmdMAJConf.PerformClick()
        Assert.Contains("Le transfert est terminé !", m_Messages)
        Assert.Equal("D002=C01", Banc.Lire(m_Reflex, "SELECT num_devis, cod_societe FROM crmk_devis"))
        Assert.Equal("D001=True;D002=False", Banc.Lire(m_Prosper, "SELECT NUMERO_DE_DEVIS, A_TRANSFERER FROM DEVISOPT ORDER BY NUMERO_DE_DEVIS"))
        ' Effacer la sélection : le devis repart à transférer
        f.cmdEffaceConf.PerformClick()
        Assert.Contains("Suppression effectuée", m_Messages)
        Assert.Equal("", Banc.Lire(m_Reflex, "SELECT num_devis, cod_societe FROM crmk_devis"))
        Assert.Equal("D001=True;D002=True", Banc.Lire(m_Prosper, "SELECT NUMERO_DE_DEVIS, A_TRANSFERER FROM DEVISOPT ORDER BY NUMERO_DE_DEVIS"))
        ' Recalculer encore, mais « Abandon », confirmé, quand vient le tour des devis : rien n'est gardé
        m_Reponses.Enqueue(DialogResult.Yes)
        AddHandler f.lblMessageConfig.TextChanged, Sub() If f.lblMessageConfig.Text.StartsWith("Transfert des devis : Collecte") Then f.cmdAnnulConfig.PerformClick()
        f.cmdMAJConf.PerformClick()
        Assert.StartsWith("Erreur lors de la création des devis", m_Messages.Last)
        Assert.Equal("", Banc.Lire(m_Reflex, "SELECT num_devis, cod_societe FROM crmk_devis"))
        ' Détacher, confirmé ; Quitter, refusé
        m_Reponses.Enqueue(DialogResult.Yes)
        f.cmdEnrOptions.PerformClick()
        Assert.Equal("Actualiser", f.cmdEnrOptions.Text)
        Assert.Equal("ERP_BASE=;ERP_HOST=;ERP_INIT=False;OPTIONS=10", Banc.Lire(m_Prosper, "SELECT CLE, VALEUR FROM PARAMDIVERS WHERE CHAPITRE = 'CUBE' ORDER BY CLE"))
        f.cmdAnnulConfig.PerformClick()
        Assert.Equal("Désirez-vous quitter l'application?", m_Messages.Last)
    End Sub

    <Fact()> _
    Public Sub Utilisation_SynchroniseAbandonneEfface()
        Dim f As frmPatch = Ouvrir(True)
        Executer(m_Prosper, "UPDATE DEVISOPT SET A_TRANSFERER = 0 WHERE NUMERO_DE_DEVIS = 'D001'")
        ' Mettre à jour, confirmé : les devis nouveaux ou modifiés et les sociétés ; douze sociétés donnent l'estimation
        m_Reponses.Enqueue(DialogResult.Yes)
        f.cmdMAJ.PerformClick()
        Assert.Equal("Le transfert est terminé !", m_Messages.Last)
        Assert.Equal("Traitement terminé", f.lblMessage.Text)
        Assert.StartsWith("Estimation : 0 Heures 0 Minutes ", f.lblEstimation.Text)
        Assert.StartsWith("Temps écoulé : 0 Heures 0 Minutes ", f.lblTemp_Ecoule.Text)
        Assert.Equal("D002=C01", Banc.Lire(m_Reflex, "SELECT num_devis, cod_societe FROM crmk_devis"))
        Assert.Equal("C12=Société 12", Banc.Lire(m_Reflex, "SELECT cod_societe, lib_societe FROM crmk_societe WHERE cod_societe = 'C12'"))
        Assert.Equal("D001=False;D002=False", Banc.Lire(m_Prosper, "SELECT NUMERO_DE_DEVIS, A_TRANSFERER FROM DEVISOPT ORDER BY NUMERO_DE_DEVIS"))
        ' Abandonner, confirmé, quand le traitement suivant en vient aux devis : rien n'est gardé
        Executer(m_Prosper, "UPDATE DEVISOPT SET A_TRANSFERER = 1 WHERE NUMERO_DE_DEVIS = 'D001'")
        m_Reponses.Enqueue(DialogResult.Yes)
        m_Reponses.Enqueue(DialogResult.Yes)
        AddHandler f.lblMessage.TextChanged, Sub() If f.lblMessage.Text.StartsWith("Transfert des devis : Collecte") Then f.btnAbandon.PerformClick()
        f.cmdMAJ.PerformClick()
        Assert.Contains("Désirez-vous abadndonner le traitement en cours ?", m_Messages)
        Assert.StartsWith("Erreur lors de la création des devis", m_Messages.Last)
        Assert.Equal("D002=C01", Banc.Lire(m_Reflex, "SELECT num_devis, cod_societe FROM crmk_devis"))
        Assert.Equal("D001=True;D002=False", Banc.Lire(m_Prosper, "SELECT NUMERO_DE_DEVIS, A_TRANSFERER FROM DEVISOPT ORDER BY NUMERO_DE_DEVIS"))
        ' Effacer tout, confirmé : Reflex vidé, tout repart à transférer
        m_Reponses.Enqueue(DialogResult.Yes)
        f.cmdEfface.PerformClick()
        Assert.Equal("Suppression des données terminée", m_Messages.Last)
        Assert.Equal("0=0", Banc.Lire(m_Reflex, "SELECT (SELECT COUNT(*) FROM crmk_devis), (SELECT COUNT(*) FROM crmk_societe)"))
        Assert.Equal("D001=True;D002=True", Banc.Lire(m_Prosper, "SELECT NUMERO_DE_DEVIS, A_TRANSFERER FROM DEVISOPT ORDER BY NUMERO_DE_DEVIS"))
    End Sub

    <Fact()> _
    Public Sub ConnexionEchouee_LaFenetreResteUtilisable()
        Dim f As frmPatch = Ouvrir(True)
        ' la base Reflex sur un port où rien ne répond
        Executer(m_Prosper, "UPDATE PARAMDIVERS SET VALEUR = @p0 WHERE CHAPITRE = 'CUBE' AND CLE = 'ERP_HOST'", "127.0.0.1,1")
        m_Reponses.Enqueue(DialogResult.Yes)
        f.cmdMAJ.PerformClick()
        Assert.EndsWith("Detail : Connection à la base ReflexClient impossible", m_Messages.Last)
        Assert.True(f.cmdMAJ.Enabled)
        Assert.True(f.cmdEfface.Enabled)
        f.ongGeneral.SelectedTab = f.tabConfig
        Assert.Same(f.tabConfig, f.ongGeneral.SelectedTab)
        ' la base corrigée, de retour à l'onglet Utilisation, le même bouton transfère
        Executer(m_Prosper, "UPDATE PARAMDIVERS SET VALEUR = @p0 WHERE CHAPITRE = 'CUBE' AND CLE = 'ERP_HOST'", Banc.Serveur())
        f.ongGeneral.SelectedTab = f.tabUtilisation
        m_Reponses.Enqueue(DialogResult.Yes)
        f.cmdMAJ.PerformClick()
        Assert.Equal("Le transfert est terminé !", m_Messages.Last)
    End Sub

    <Fact()> _
    Public Sub Journal_AfficheLeJournalDuJour()
        Dim f As frmPatch = Ouvrir(True)
        m_Reponses.Enqueue(DialogResult.Yes)
        f.cmdEfface.PerformClick()
        Dim objets As New List(Of String)
        Dim erreur As Exception = Nothing
        m_Dialogue = Sub(d As Form)
                         Dim journal As FrmLog = DirectCast(d, FrmLog)
                         journal.btnAffiche.PerformClick()
                         For Each ligne As DataGridViewRow In journal.dtgJournal.Rows
                             objets.Add(CStr(ligne.Cells("Objet").Value))
                         Next
                         ' la fenêtre rétrécie sous la largeur des quatre premières colonnes
                         Try
                             journal.Width = 300
                         Catch ex As Exception
                             erreur = ex
                         End Try
                         journal.Close()
                     End Sub
        f.btnJournal.PerformClick()
        Assert.Contains("Début de suppression des données", objets)
        Assert.Contains("Fin de suppression des données", objets)
        Assert.Null(erreur)
    End Sub

    <Fact()> _
    Public Sub APropos_InformationsEtParametrage()
        Dim f As frmPatch = Ouvrir(True)
        File.WriteAllText(Path.Combine(m_Dossier, "Parametrage.txt"), "Serveur Reflex : ERP_HOST")
        Dim vu As New List(Of String)
        m_Dialogue = Sub(d As Form)
                         If TypeOf d Is frmAPropos Then
                             DirectCast(d, frmAPropos).btn_Configurer.PerformClick()
                             DirectCast(d, frmAPropos).btn_Infos.PerformClick()
                             DirectCast(d, frmAPropos).btn_Fermer.PerformClick()
                         ElseIf TypeOf d Is frmInfos Then
                             With DirectCast(d, frmInfos)
                                 vu.Add(String.Join("|", .txt_Nom_Serveur_Prosper.BoxText, .txt_Nom_Base_Prosper.BoxText, .txt_Nom_Serveur_Reflex.BoxText, _
                                     .txt_Nom_Base_Reflex.BoxText, .chk_CubeDevis.Checked, .chk_CubeFacture.Checked, .txt_Version_Reflex.BoxText, .txt_Version_Prosper.BoxText))
                                 .btn_OK.PerformClick()
                             End With
                         Else
                             vu.Add(DirectCast(d, frmParametrage).txtParametrage.Text)
                             DirectCast(d, frmParametrage).btn_OK.PerformClick()
                         End If
                     End Sub
        f.ts_mnu_APropos.PerformClick()
        Assert.Equal(New String() {String.Join("|", Banc.Serveur(), m_Prosper.DataBaseName, Banc.Serveur(), m_Reflex.DataBaseName, "True|False|2.3.1|172"), _
            "Serveur Reflex : ERP_HOST"}, vu)
    End Sub

End Class
