Option Compare Text

Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports Reflex.Data
Imports Reflex
Imports Reflex.Enumerations

Public Class Frm_edtTransfert
    Inherits Reflex.mdiFrmEdtData

#Region "Déclaration des variables"
    Dim dr As SqlClient.SqlDataReader
    Dim version As String

    Dim boo_transfert As Boolean

#End Region

#Region "Evènements liés au formulaire"

    'Evènement sélection d'une variable
    Private Sub Frm_edtTransfert_AvantSelectionVariable(ByVal sender As Object, ByVal e As SelectionEventArgs) Handles MyBase.AvantSelectionVariable
        boo_transfert = False
        dblm_commun.CrmAfficheLibelleDef()
    End Sub

    'Evènement remise en saisie
    Private Sub Frm_edtTransfert_RemiseEnSaisie(ByVal sender As Object, ByVal e As SelectionEventArgs) Handles MyBase.RemiseEnSaisie
        boo_transfert = False
    End Sub

    'Evènement ouverture du formulaire
    Private Sub Frm_edtTransfert_OuvertureFiche(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.OuvertureFiche
        Dim sql As String

        version = dblmrxd_commun.versionPROSPER()
        ' Tab index 0 gives a fixed name and 1 takes the input identifier; other indexes keep the
        ' current name.
        Select Case Me.Controls("ongletprinc").SelectedTab.TabIndex
            Case 0
                Me.Name = "00 - Transfert"
            Case 1
                Me.Name = Saisie.IdentifiantForm
        End Select
        boo_transfert = False
        Dim sch_ADO As New dscrmk_categorie
        Dim tbl_sch_ADO As New dscrmk_categorie.crmk_categorieDataTable
        '*********Démarrage variables PROSPER
        version = dblmrxd_commun.versionPROSPER()

    End Sub

    'Evènement validation du formulaire
    Private Sub Frm_edtTransfert_AvantValidationFiche(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.AvantValidationFiche
        boo_transfert = True
        CtlDate_Interval()
    End Sub

    'Evènement validation du formulaire
    Private Sub Frm_edtTransfert_ValidationFiche(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ValidationFiche
        ' boo_transfert is True only when AvantValidationFiche has run since the last variable
        ' selection or return to input, so the transfer only follows a validation.
        If boo_transfert = True Then
            version = dblmrxd_commun.versionPROSPER()
            ' The transfer mode parameter is read from Store.Parameter only while unset, so later
            ' validations reuse the first value.
            If IsNothing(PGL_ER_PRSVR.DO_TRANSF_PROS) = True Then
                PGL_ER_PRSVR.DO_TRANSF_PROS = Store.Parameter.Item("DO_TRANSF_PROS")
            End If
            ' DoTransfertAvecLight selects the light transfer; any other value runs the full
            ' transfer_PROSPER.
            If PGL_ER_PRSVR.DO_TRANSF_PROS = DoTransfertAvecLight Then
                boo_transfert = crmt_requetes_Light.transfert_PROSPER()
            Else
                ' boo_transfert now holds the transfer result rather than the validation flag.
                boo_transfert = transfert_PROSPER()
            End If
        End If
    End Sub

    'Evènement avant traitement
    Private Sub Frm_edtTransfert_AvantTraitement(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.AvantTraitement
        Dim txtsql_verif As String
        txtsql_verif = test_duree_finale()
        Store.SRetourneChampsDeLaStruct(txtsql_verif)

        ' A non-empty first field from test_duree_finale blocks processing, and the second field
        ' is shown as the message.
        If Me.ESTVIDE(Store.Champs(1).Valeur) = False Then
            MsgBox(Store.Champs(2).Valeur, MsgBoxStyle.Exclamation, "La durée à transférer n'est pas définie")
            e.Cancel = True
        End If

    End Sub

#End Region

#Region "Evènements liés aux objets du formulaire"

    'Evènement sortie de contrôle pr_id_indiv_origine
    Private Sub Tableau2_SortieControle(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tableau2.SortieControle

    End Sub

    'Evènement click contrôle dtpr_reference_affectation
    Private Sub dtpr_reference_affectation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpr_reference_affectation.Click
        CtlDate_Interval()
    End Sub

    'Evènement sortie de contrôle zdtpr_date_fin_up
    Private Sub txtpr_date_fin_up_SortieControle(ByVal sender As Object, ByVal e As System.EventArgs) Handles zdtpr_date_fin_up.SortieControle
    End Sub

#End Region

#Region "Fonctions"

    ''' <summary>
    ''' Transfert complet de PROSPER vers Reflex (voir crmt_requetes_Light) ; True s'il est validé.
    ''' </summary>
    Private Function transfert_PROSPER() As Boolean
        Return crmt_requetes_Light.transfert_PROSPER(False)
    End Function

    ''' <summary>
    ''' Requête de contrôle lue sur la base de l'hôte : une ligne (clé, message) quand la durée à
    ''' transférer, clé duree_finale du registre crms_registre, manque ou est vide ; aucune sinon.
    ''' </summary>
    Private Function test_duree_finale() As String
        Return "SELECT 'duree_finale', 'Renseignez la durée finale (clé duree_finale de crms_registre) avant le traitement.'" & _
            " WHERE NOT EXISTS (SELECT valeur FROM crms_registre WHERE cle = 'duree_finale' AND valeur <> '')"
    End Function

    ''' <summary>
    ''' Contrôle de l'intervalle des dates : la date de fin saisie, quand il y en a une, doit être une
    ''' date qui ne dépasse pas la date du jour ; sinon elle est effacée après un message.
    ''' </summary>
    Private Function CtlDate_Interval() As Boolean
        If Me.ESTVIDE(zdtpr_date_fin_up.Text) Then Return True
        If IsDate(zdtpr_date_fin_up.Text) AndAlso CDate(zdtpr_date_fin_up.Text) <= Date.Today Then Return True
        MsgBox("La date de fin doit être une date au plus tard le " & Date.Today.ToShortDateString, MsgBoxStyle.Exclamation, Me.Text)
        zdtpr_date_fin_up.Text = ""
        Return False
    End Function

#End Region

End Class
