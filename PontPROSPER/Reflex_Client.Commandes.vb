' Copies dossiers from the dsDossier tables read over CnxBase into the crmk_commande order table
' read over CnxReflexClient, and, when enabled, into the crmk_commande_2 cost-price table.
' MAJ_Commandes first loads the lookup tables in full so that the per-dossier loop can follow
' typed parent and child relations in memory: client, payment code, invoices, delivery notes,
' daily sheets and supplier orders. DEVISOPT and CONSO are filled again for each dossier. Each
' dossier either updates its existing order row or builds a new one, and it clears its
' A_TRANSFERER flag. Saving happens only after the loop, in this order: order rows, cost rows,
' then the source dossiers. Progress goes out through the class's events, and any failure is
' logged and rethrown as a generic exception.
Imports Microsoft.Office.Interop
Imports VSOleDb
Imports System.Runtime.InteropServices
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports System
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Smo.RegisteredServers
Imports Microsoft.SqlServer.Management.Common
Imports Calrevo
Imports Calrevo.Data

Partial Public Class Reflex_Client

    ''' <summary>
    ''' Returns True when every save succeeds, and also when the order cube is inactive; every
    ''' failure leaves as an exception, so no shown path returns False. blnNouveauModifier limits
    ''' the dossiers to A_TRANSFERER = 1, and sFiltre is appended verbatim to the DOSSIERS8 select
    ''' as an extra SQL condition. No adapter Update runs until every dossier has been built in
    ''' memory.
    ''' </summary>
    Public Function MAJ_Commandes(Optional ByVal blnNouveauModifier As Boolean = False, Optional ByVal sFiltre As String = "") As Boolean

        ' Assigned only when m_version_reflex compares at or above 2.4.4; the save step tests it
        ' for Nothing before calling Update.
        Dim adp_r_client_RC As claDataAdapter
        Dim adp_r_commande As claDataAdapter
        ' Records whether a WHERE clause is already on the dossier select, so that sFiltre is
        ' joined with AND rather than with a second WHERE.
        Dim repose As Boolean

        ' True when the dossier already has a crmk_commande row; that row is edited in place and
        ' must not be added to the table again.
        Dim cde_found As Boolean
        ' prov works over CnxReflexClient (order, echeance and cost tables) and provder over
        ' CnxBase (dossiers and their lookup tables).
        Dim prov As New claDataObjectProvider(CnxReflexClient)
        Dim provder As New claDataObjectProvider(CnxBase)
        Dim adp_modif_prosper As claDataAdapter

        ' Points either at a reused existing row or at a fresh detached row; every field is
        ' reassigned on each pass, so values from an earlier transfer never remain on a reused
        ' row.
        Dim cde_reflex_client As dscrmk_commande.crmk_commandeRow
        Dim dsProsper As New dsDossier
        Dim dsReflexClient As New dscrmk_commande
        Dim dsReflexClient_RC As New dscrmk_commande2
        ' Holds every crmk_echeance row; a client's payment terms are matched against lib_echeance
        ' to pick cod_echeance.
        Dim dsEcheances As New dscrmk_echeance
        ' Number of dossiers processed so far, passed to End_Traitement after each one.
        Dim compteur As Integer = 0
        ' Both memo readers are created once and reset before each use inside the loop.
        Dim InfoDossier As New Memo_Dossier_Detail
        Dim detail_devis As New Memo_Devis_Detail


        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des commandes : Collecte d'informations..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des commandes"))
        ' Progress counter is zeroed before loading; its maximum is set only once the dossier
        ' count is known.
        RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))

        ' A disabled order cube skips the whole transfer but counts as success (True), not as an
        ' error.
        If Me.Control_Cube(eTypeCube.Commande) = False Then
            RaiseEvent Log(Me, New Reflex_Event("Le cube commande n'est pas actif, il ne sera pas généré"))
            MAJ_Commandes = True
            Exit Function
        End If
        Try

            Dim adp_codereg As claDataAdapter

            ' Lets pending window messages run, so the interface keeps repainting through the long
            ' loads.
            Application.DoEvents()

            RaiseEvent Log(Me, New Reflex_Event("Chargement des code de reglement"))
            ' The same adapter variable is rebuilt for each table, and each Fill loads that table
            ' in full into dsProsper. Typed parent accessors used later (CODEREGLRow, FACTURESRow,
            ' SECTIONSRow, OPERRowParent, MATIERESRowParent) return Nothing when the parent row
            ' was not loaded, so these tables must be filled before the loop.
            adp_codereg = provder.NewGenericDataAdapter(dsProsper.CODEREGL)
            adp_codereg.Fill(dsProsper)

            RaiseEvent Log(Me, New Reflex_Event("Chargement des feuilles journalières"))
            adp_codereg = provder.NewGenericDataAdapter(dsProsper.FJ)
            adp_codereg.Fill(dsProsper)


            RaiseEvent Log(Me, New Reflex_Event("Chargement des  bons de commandes sous traitants"))
            adp_codereg = provder.NewGenericDataAdapter(dsProsper.BONS_COMMANDE)
            adp_codereg.Fill(dsProsper)


            RaiseEvent Log(Me, New Reflex_Event("Chargement des liens Facture (Factcli)"))
            adp_codereg = provder.NewGenericDataAdapter(dsProsper.FACTCLI)
            adp_codereg.Fill(dsProsper)

            RaiseEvent Log(Me, New Reflex_Event("Chargement des Factures"))
            adp_codereg = provder.NewGenericDataAdapter(dsProsper.FACTURES)
            adp_codereg.Fill(dsProsper)

            RaiseEvent Log(Me, New Reflex_Event("Chargement des feuilles Paramètrages"))
            adp_codereg = provder.NewGenericDataAdapter(dsProsper.PARAMDIVERS)
            adp_codereg.Fill(dsProsper)

            RaiseEvent Log(Me, New Reflex_Event("Chargement des Operations"))
            adp_codereg = provder.NewGenericDataAdapter(dsProsper.OPER)
            adp_codereg.Fill(dsProsper)

            RaiseEvent Log(Me, New Reflex_Event("Chargement des Sections"))
            adp_codereg = provder.NewGenericDataAdapter(dsProsper.SECTIONS)
            adp_codereg.Fill(dsProsper)

            RaiseEvent Log(Me, New Reflex_Event("Chargement des Matières"))
            adp_codereg = provder.NewGenericDataAdapter(dsProsper.MATIERES)
            adp_codereg.Fill(dsProsper)

            RaiseEvent Log(Me, New Reflex_Event("Chargement des regroupements"))
            adp_codereg = provder.NewGenericDataAdapter(dsProsper.REGROUP_PR_LIEN)
            adp_codereg.Fill(dsProsper)

            'Lecture de toutes les Clients 
            RaiseEvent Log(Me, New Reflex_Event("Chargement des Clients"))
            ' Clients give the loop each dossier's stat codes, country, NAF, postal code, discount
            ' rate and payment code.
            adp_codereg = provder.NewGenericDataAdapter(dsProsper.CLIENTS)
            adp_codereg.Fill(dsProsper)

            RaiseEvent Log(Me, New Reflex_Event("Chargement des bons de livraison"))
            adp_codereg = provder.NewGenericDataAdapter(dsProsper.BONSLIVRAISON)
            ' Adds ORDER BY to the generated select, so delivery notes load grouped by dossier and
            ' then by bon number.
            adp_codereg.SelectText &= " ORDER BY NUMERO_DU_DOSSIER ASC,NUMERO_DU_BON ASC"
            adp_codereg.Fill(dsProsper)

            'Lecture de toutes les Commandes 
            RaiseEvent Log(Me, New Reflex_Event("Chargement des dossiers"))
            ' This adapter is kept past the loop because its Update at the end writes back the
            ' cleared A_TRANSFERER flags.
            adp_modif_prosper = provder.NewGenericDataAdapter(dsProsper.DOSSIERS8)

            repose = False
            ' With both options set, the select ends in "WHERE A_TRANSFERER = 1  AND <sFiltre>";
            ' with only sFiltre it ends in "WHERE <sFiltre>"; with neither it reads every dossier.
            If blnNouveauModifier = True Then
                adp_modif_prosper.SelectText &= " WHERE A_TRANSFERER = 1 "
                repose = True
            End If

            If sFiltre.Length > 0 Then
                If repose = True Then
                    adp_modif_prosper.SelectText &= " AND " & sFiltre
                Else
                    adp_modif_prosper.SelectText &= " WHERE " & sFiltre
                End If
            End If

            ' Only the selected dossiers end up in DOSSIERS8, and their count sets the progress
            ' maximum below.
            adp_modif_prosper.Fill(dsProsper)


            Dim adp_echeances As claDataAdapter
            ' The echeance table is read from the CnxReflexClient side, because the codes written
            ' into cod_echeance must exist there.
            adp_echeances = prov.NewGenericDataAdapter(dsEcheances.crmk_echeance)
            adp_echeances.Fill(dsEcheances)

            ' Every existing order row is loaded, so each dossier is matched by num_commande in
            ' memory instead of one query per dossier.
            adp_r_commande = prov.NewGenericDataAdapter(dsReflexClient.crmk_commande)
            adp_r_commande.Fill(dsReflexClient)

            ' crmk_commande_2 is read only when m_version_reflex compares at or above 2.4.4; the
            ' same test guards every later use of the cost table.
            If CompareVersion(m_version_reflex, "2.4.4") >= 0 Then
                adp_r_client_RC = prov.NewGenericDataAdapter(dsReflexClient_RC.crmk_commande_2)
                adp_r_client_RC.Fill(dsReflexClient_RC)
            End If

            ' Progress maximum is the number of dossiers selected; Incremente_Compteur adds one
            ' per dossier at the end of the loop body.
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(dsProsper.DOSSIERS8.Rows.Count))
            RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des commandes : Traitement..."))
            RaiseEvent Start_Traitement(Me, New Reflex_Event(0))

            RaiseEvent Log(Me, New Reflex_Event("Nombre de commandes à tranférer : " & dsProsper.DOSSIERS8.Rows.Count.ToString))
            Dim cmdr As dsDossier.DOSSIERS8Row

            For Each cmdr In dsProsper.DOSSIERS8.Rows

                ' Checked once per dossier. The exception is caught below and rewrapped, and since
                ' every Update call comes after the loop, none of them runs.
                If Me.m_Abandon Then
                    Throw New Exception("Abandon Utilisateur")
                End If

                RaiseEvent Log(Me, New Reflex_Event("Transfert du dossier : " & cmdr.NUMERO_DOSSIER))

                ' Gives the interface a chance to process messages between dossiers.
                Application.DoEvents()

                Dim drr() As dscrmk_commande.crmk_commandeRow
                cde_found = False
                'On recherche s'il existe deja une ligne correspondant a cette commandes 
                drr = dsReflexClient.crmk_commande.Select("num_commande = '" & cmdr.NUMERO_DOSSIER & "'")
                If drr.Length = 0 Then
                    'C'est une nouvelle ligne - pas de comptage 
                    cde_reflex_client = dsReflexClient.crmk_commande.Newcrmk_commandeRow
                Else
                    cde_found = True
                    cde_reflex_client = drr(0)
                End If

                ' InfoDossier is shared across iterations, so it is reset before this dossier's
                ' DETAIL_DOSSIER text is loaded and read.
                InfoDossier.Reset()
                InfoDossier.Chaine = cmdr.DETAIL_DOSSIER
                InfoDossier.Lecture(Nothing, False)

                cde_reflex_client.cde_commerciale = 1
                cde_reflex_client.cde_production = 0
                cde_reflex_client.lig_commande = 1
                cde_reflex_client.id_env = 1
                cde_reflex_client.cod_type_commande = M_NR
                ' Keeps at most the first 50 characters; a 60-character LIBELLE_1 keeps characters
                ' 1 to 50.
                If cmdr.LIBELLE_1.Length > 50 Then
                    cde_reflex_client.lib_ent_commande = cmdr.LIBELLE_1.Substring(0, 50)
                Else
                    cde_reflex_client.lib_ent_commande = cmdr.LIBELLE_1
                End If

                ' A missing or unparseable opening date is stored as 1900-01-01 instead of leaving
                ' the field empty.
                If Not IsDBNull(cmdr.DATE_OUVERTURE) Then
                    If IsDate(cmdr.DATE_OUVERTURE) Then
                        cde_reflex_client.date_commande = CDate(cmdr.DATE_OUVERTURE)
                    Else
                        cde_reflex_client.date_commande = Date.Parse("1900/01/01")
                    End If
                Else
                    cde_reflex_client.date_commande = Date.Parse("1900/01/01")
                End If

                cde_reflex_client.num_commande = cmdr.NUMERO_DOSSIER
                ' num_bloc_data takes at most the first five characters; a nine-character number
                ' "D12345678" gives "D1234", and shorter numbers are copied whole.
                If cmdr.NUMERO_DOSSIER.Length > 5 Then
                    cde_reflex_client.num_bloc_data = cmdr.NUMERO_DOSSIER.Substring(0, 5)
                Else
                    cde_reflex_client.num_bloc_data = cmdr.NUMERO_DOSSIER
                End If


                ' Stamped with the local time of this run, so rebuilt rows always look freshly
                ' updated.
                cde_reflex_client.date_maj_record = Date.Now
                cde_reflex_client.cod_commercial = cmdr.CODE_REPRESENTANT
                cde_reflex_client.cod_suivi_affaire = cmdr.CODE_FABRICANT
                cde_reflex_client.cod_produit = cmdr.CODE_PRODUIT
                cde_reflex_client.facture_avoir = "F"
                ' Reads the currency from the VB application settings (application "PROSPER9",
                ' section "Société active", key "Devise"), using "EUR" when the key is absent.
                cde_reflex_client.cod_devise = GetSetting("PROSPER9", "Société active", "Devise", "EUR")
                cde_reflex_client.cod_groupe_erp = "1"
                ' Classification codes start at M_NR; payment and echeance codes may be replaced
                ' below when the client has a payment code.
                cde_reflex_client.cod_mode_reglem = M_NR
                cde_reflex_client.cod_famille = M_NR
                cde_reflex_client.cod_sous_famille = M_NR
                cde_reflex_client.cod_stat_4 = M_NR
                cde_reflex_client.cod_mode_reglem = M_NR
                cde_reflex_client.cod_echeance = M_NR
                cde_reflex_client.cod_naf = "0"
                cde_reflex_client.cod_sect_activite = M_NR
                cde_reflex_client.cod_sect_geo = M_NR
                cde_reflex_client.cod_unite_vente = "UNI"
                cde_reflex_client.cod_zone_param_c1 = M_NR
                ' Cleared here so that a reused row does not stay settled; it is set to 1 again
                ' below only when a closing date is present.
                cde_reflex_client.commande_soldee = 0
                cde_reflex_client.reference_client = ""
                cde_reflex_client.reference_liaison = ""


                cde_reflex_client.taux_escompte = 0
                cde_reflex_client.annule = 0
                cde_reflex_client.cod_categorie = M_NR
                cde_reflex_client.cod_cl_zpar1 = M_NR

                'Informations sur le code de réglement rapprochement avec echeances
                If Not cmdr.CLIENTSRow Is Nothing Then
                    Dim clsr As dsDossier.CLIENTSRow
                    clsr = cmdr.CLIENTSRow
                    If Not clsr.CODEREGLRow Is Nothing Then
                        Dim clbr As dsDossier.CODEREGLRow
                        clbr = clsr.CODEREGLRow
                        If Not IsDBNull(clsr.CODE) Then
                            ' A blank CODE_EXTERNE keeps M_NR; otherwise the first three
                            ' characters of the trimmed code are used, so "VIR30" gives "VIR".
                            If clbr.CODE_EXTERNE.Trim.Length > 0 Then
                                cde_reflex_client.cod_mode_reglem = Left(clbr.CODE_EXTERNE.Trim, 3)
                            End If
                            Dim code_echeance As String

                            ' Builds the label to match in crmk_echeance. With 30 days, report "O"
                            ' and delay 10 it gives "30 JOURS FIN MOIS LE 10"; with delay 0, "30
                            ' JOURS FIN MOIS"; with any other report flag, "30 JOURS".
                            If clbr.REPORT_FIN_DE_MOIS = "O" Then
                                If clbr.DELAI_DE_REPORT > 0 Then
                                    code_echeance = clbr.NOMBRE_DE_JOURS.ToString & " JOURS FIN MOIS LE " & clbr.DELAI_DE_REPORT.ToString
                                Else
                                    code_echeance = clbr.NOMBRE_DE_JOURS.ToString & " JOURS FIN MOIS"
                                End If
                            Else
                                code_echeance = clbr.NOMBRE_DE_JOURS.ToString & " JOURS"
                            End If

                            Dim ech() As DataRow
                            ' Every row with that label is visited and each overwrites
                            ' cod_echeance, so the last match wins; with no match the code stays
                            ' M_NR.
                            ech = dsEcheances.crmk_echeance.Select("lib_echeance = '" & code_echeance & "'")
                            Dim i As Integer
                            For i = 0 To ech.Length - 1
                                Dim crmk_echeance As dscrmk_echeance.crmk_echeanceRow
                                crmk_echeance = ech(i)
                                cde_reflex_client.cod_echeance = crmk_echeance.cod_echeance
                            Next

                        End If
                    End If
                End If

                ' A dossier with a closing date that parses as a date is marked settled.
                If Not IsDBNull(cmdr.DATE_CLOTURE) AndAlso IsDate(cmdr.DATE_CLOTURE) Then
                    cde_reflex_client.commande_soldee = 1
                End If

                ' Same 50-character cut as the order label, applied to NOTES.
                If cmdr.NOTES.Length > 50 Then
                    cde_reflex_client.lib_lig_commande = cmdr.NOTES.Substring(0, 50)
                Else
                    cde_reflex_client.lib_lig_commande = cmdr.NOTES
                End If


                ' Both the requested and the confirmed delivery dates take the single
                ' DATE_LIVRAISON value, or 1900-01-01 when it is missing or not a date.
                If Not IsDBNull(cmdr.DATE_LIVRAISON) Then
                    If IsDate(cmdr.DATE_LIVRAISON) Then
                        Dim WorkD As Date = Date.Parse(cmdr.DATE_LIVRAISON)
                        ' Years outside 1753–9999, the range of the SQL Server datetime type, also
                        ' fall back to 1900-01-01.
                        If WorkD.Year >= 1753 And WorkD.Year <= 9999 Then
                            cde_reflex_client.date_liv_souhaitee = WorkD
                            cde_reflex_client.date_liv_confirmee = WorkD
                        Else
                            cde_reflex_client.date_liv_souhaitee = Date.Parse("1900/01/01")
                            cde_reflex_client.date_liv_confirmee = Date.Parse("1900/01/01")
                        End If

                    Else
                        cde_reflex_client.date_liv_souhaitee = Date.Parse("1900/01/01")
                        cde_reflex_client.date_liv_confirmee = Date.Parse("1900/01/01")
                    End If
                Else
                    cde_reflex_client.date_liv_souhaitee = Date.Parse("1900/01/01")
                    cde_reflex_client.date_liv_confirmee = Date.Parse("1900/01/01")
                End If

                ' Defaults for dossiers without a loaded client; the block below overwrites them
                ' when the client is present.
                cde_reflex_client.cod_stat_1 = M_NR
                cde_reflex_client.cod_stat_2 = M_NR
                cde_reflex_client.cod_stat_3 = M_NR
                cde_reflex_client.cod_pays = "0"
                cde_reflex_client.cod_postal_fr = M_NR
                cde_reflex_client.taux_remise = 0
                ' The dossier's client code also becomes the billing and delivery company further
                ' down.
                cde_reflex_client.cod_societe = cmdr.CODE_CLIENT

                If Not cmdr.CLIENTSRow Is Nothing Then
                    Dim clsr As dsDossier.CLIENTSRow
                    clsr = cmdr.CLIENTSRow

                    ' IIf evaluates both branches; only a blank or whitespace criterion turns into
                    ' M_NR, and any other value is copied untrimmed.
                    cde_reflex_client.cod_stat_1 = IIf(Trim(clsr.CRITERE_DE_GROUPEMENT_1) = "", M_NR, clsr.CRITERE_DE_GROUPEMENT_1)
                    cde_reflex_client.cod_stat_2 = IIf(Trim(clsr.CRITERE_DE_GROUPEMENT_2) = "", M_NR, clsr.CRITERE_DE_GROUPEMENT_2)
                    cde_reflex_client.cod_stat_3 = IIf(Trim(clsr.CRITERE_DE_GROUPEMENT_3) = "", M_NR, clsr.CRITERE_DE_GROUPEMENT_3)
                    ' "AUC" in any case, or a value equal to M_NR, maps to country "0"; anything
                    ' else is copied as stored.
                    If clsr.CODE_PAYS.ToUpper.Trim = "AUC" Or clsr.CODE_PAYS.ToUpper.Trim = M_NR Then
                        cde_reflex_client.cod_pays = "0"
                    Else
                        cde_reflex_client.cod_pays = clsr.CODE_PAYS
                    End If

                    ' The NAF code is looked up through prov only when CODE_APE is not blank;
                    ' otherwise the "0" set above stays.
                    If clsr.CODE_APE.Trim.Length > 0 Then
                        cde_reflex_client.cod_naf = GetCodeNAF(clsr.CODE_APE, prov)
                    End If

                    ' taux_remise must be set before the amounts below, since the discount amounts
                    ' are derived from it.
                    cde_reflex_client.cod_postal_fr = clsr.CODE_POSTAL_FACTURATION
                    cde_reflex_client.taux_remise = clsr.TAUX_REMISE
                End If

                ' Order amounts come from MONTANT_DEVISE. With taux_remise 10 and 2000,
                ' mtt_cde_rist is 200 and mtt_cde_net is 1800. The _dev and non-_dev fields
                ' receive the same values, so both net fields come out equal.
                cde_reflex_client.prix_vente_dev = cmdr.MONTANT_DEVISE
                cde_reflex_client.mtt_cde_brut = cmdr.MONTANT_DEVISE
                cde_reflex_client.mtt_cde_brut_dev = cmdr.MONTANT_DEVISE
                cde_reflex_client.mtt_cde_rist = cde_reflex_client.taux_remise / 100 * cmdr.MONTANT_DEVISE
                cde_reflex_client.mtt_cde_rist_dev = cde_reflex_client.taux_remise / 100 * cmdr.MONTANT_DEVISE
                cde_reflex_client.mtt_cde_net = cde_reflex_client.mtt_cde_brut - cde_reflex_client.mtt_cde_rist
                cde_reflex_client.mtt_cde_net_dev = cde_reflex_client.mtt_cde_brut - cde_reflex_client.mtt_cde_rist
                ' Invoiced, delivered, returned and remaining totals are zeroed first, because
                ' mtt_fac_brut is added to in the invoice loop and the others are recomputed
                ' below.
                cde_reflex_client.mtt_fac_brut = 0
                cde_reflex_client.mtt_fac_net = 0
                cde_reflex_client.mtt_fac_rist = 0
                cde_reflex_client.mtt_liv_brut = 0
                cde_reflex_client.mtt_liv_net = 0
                cde_reflex_client.mtt_liv_rist = 0
                cde_reflex_client.mtt_ret_brut = 0
                cde_reflex_client.mtt_ret_net = 0
                cde_reflex_client.mtt_ret_rist = 0
                cde_reflex_client.mtt_rsta_fac_brut = 0
                cde_reflex_client.mtt_rsta_fac_net = 0
                cde_reflex_client.mtt_rsta_fac_rist = 0
                cde_reflex_client.mtt_rsta_liv_brut = 0
                cde_reflex_client.mtt_rsta_liv_net = 0
                cde_reflex_client.mtt_rsta_liv_rist = 0
                cde_reflex_client.poids_uni_brut = 0
                cde_reflex_client.poids_uni_net = 0
                cde_reflex_client.surface_uni_brute = 0
                cde_reflex_client.surface_uni_nette = 0
                cde_reflex_client.qte_lancee = 0
                cde_reflex_client.qte_retournee = 0
                cde_reflex_client.qte_fabriquee = 0
                cde_reflex_client.qte_reste_a_fab = 0
                cde_reflex_client.fabrication_soldee = 0
                cde_reflex_client.mtt_prx_revient = 0
                cde_reflex_client.cod_amalgame = M_NR

                ' Default history and closing dates; date_cloture is replaced below when the
                ' dossier has a valid closing date.
                cde_reflex_client.date_histo = Date.Parse("1900/01/01")
                cde_reflex_client.date_cloture = Date.Parse("1900/01/01")
                cde_reflex_client.dossier_histo = 1
                cde_reflex_client.dossier_clos = 0
                ' Must be zero before the invoice loop, which adds to it with +=.
                cde_reflex_client.qte_facturee = 0
                Dim fct As dsDossier.FACTCLIRow

                ' Walks each FACTCLI link of the dossier. Links whose FACTURES parent is not
                ' loaded add neither quantity nor amount.
                For Each fct In CType(cmdr, dsDossier.DOSSIERS8Row).GetFACTCLIRows
                    Dim lect_fac_par_dev As New Lit_Facture_Qte_Par_Devis
                    Dim lect_det As New Lit_Facture_Corps

                    If Not fct.FACTURESRow Is Nothing Then
                        ' Parses the invoice's QUANTITES_PAR_DEVIS text into a table of quantity
                        ' per dossier; a single invoice can list several dossiers.
                        lect_fac_par_dev.Lecture_Direct(fct.FACTURESRow.QUANTITES_PAR_DEVIS, False, "")
                        Dim info As DataRow
                        For Each info In lect_fac_par_dev.GetDataTable.Rows
                            ' Only lines for this dossier count; with lines of 40 for this dossier
                            ' and 25 for another, qte_facturee grows by 40.
                            If info("Numero_Dossier") = cmdr.NUMERO_DOSSIER Then
                                If Not IsDBNull(info("Qte_Facture")) Then
                                    cde_reflex_client.qte_facturee += info("Qte_Facture")
                                End If
                            End If
                        Next
                        ' The link row's MONTANT is added once per loaded invoice, independent of
                        ' the per-dossier quantity filter above.
                        cde_reflex_client.mtt_fac_brut += fct.MONTANT
                    End If
                Next

                cde_reflex_client.qte_commandee = cmdr.QUANTITE
                cde_reflex_client.qte_livree = 0
                cde_reflex_client.qte_reste_a_liv = 0
                ' With 100 ordered and 120 invoiced the remainder would be -20; it is clamped to
                ' 0, and it is also 0 whenever a closing date is present.
                cde_reflex_client.qte_reste_a_fac = cde_reflex_client.qte_commandee - cde_reflex_client.qte_facturee
                If cde_reflex_client.qte_reste_a_fac < 0 Or IsDate(cmdr.DATE_CLOTURE) Then
                    cde_reflex_client.qte_reste_a_fac = 0
                End If
                ' IsDate tests the closing value before Date.Parse, so an unparseable value leaves
                ' date_cloture at 1900-01-01 and dossier_clos at 0.
                If IsDate(cmdr.DATE_CLOTURE) Then
                    cde_reflex_client.date_cloture = Date.Parse(cmdr.DATE_CLOTURE)
                    ' Years up to 1700 count as no real closing date, so the dossier stays open.
                    If cde_reflex_client.date_cloture.Year > 1700 Then
                        cde_reflex_client.dossier_clos = 1
                    Else
                        cde_reflex_client.date_cloture = Date.Parse("1900/01/01") ' Permt le transfert vers reflex
                    End If
                End If

                Dim bl As dsDossier.BONSLIVRAISONRow
                ' qte_livree was zeroed above; it becomes the sum of QTE_DEJA_LIVREE over the
                ' dossier's delivery notes.
                For Each bl In cmdr.GetBONSLIVRAISONRows
                    cde_reflex_client.qte_livree += bl.QTE_DEJA_LIVREE
                Next


                ' With 100 ordered and 40 delivered, 60 remain; over-delivery is clamped to 0.
                cde_reflex_client.qte_reste_a_liv = cde_reflex_client.qte_commandee - cde_reflex_client.qte_livree
                If cde_reflex_client.qte_reste_a_liv < 0 Then

                    cde_reflex_client.qte_reste_a_liv = 0
                End If

                ' Delivered value is priced at the unit price; with 2000 for 100 units and 40
                ' delivered it is 800. With QUANTITE at or below zero it stays 0, which also
                ' avoids dividing by zero.
                If cmdr.QUANTITE > 0 Then
                    cde_reflex_client.mtt_liv_brut = cmdr.MONTANT_DEVISE / cmdr.QUANTITE * cde_reflex_client.qte_livree
                End If
                ' With 2000 ordered and 2300 invoiced the remainder would be -300, so it is
                ' clamped to 0.
                cde_reflex_client.mtt_rsta_fac_brut = cmdr.MONTANT_DEVISE - cde_reflex_client.mtt_fac_brut
                If cde_reflex_client.mtt_rsta_fac_brut < 0 Then
                    cde_reflex_client.mtt_rsta_fac_brut = 0
                End If
                If cmdr.QUANTITE > 0 Then
                    ' Value left to deliver at unit price; with 2000 for 100 units and 40
                    ' delivered it gives 20 × 60 = 1200, and it is never negative.
                    cde_reflex_client.mtt_rsta_liv_brut = cmdr.MONTANT_DEVISE / cmdr.QUANTITE * (cmdr.QUANTITE - cde_reflex_client.qte_livree)
                    If cde_reflex_client.mtt_rsta_liv_brut < 0 Then
                        cde_reflex_client.mtt_rsta_liv_brut = 0
                    End If
                End If
                ' Net and discount fields for invoiced and delivered amounts stay at zero; only
                ' the brut values are computed.
                cde_reflex_client.qte_retournee = 0
                cde_reflex_client.mtt_fac_net = 0
                cde_reflex_client.mtt_fac_rist = 0
                cde_reflex_client.mtt_liv_net = 0
                cde_reflex_client.mtt_liv_rist = 0

                ' Confirmation measures and axes have no source data here and are reset on every
                ' pass.
                cde_reflex_client.mesure_conf_1 = 0
                cde_reflex_client.mesure_conf_2 = 0
                cde_reflex_client.mesure_conf_3 = 0
                cde_reflex_client.mesure_conf_4 = 0
                cde_reflex_client.mesure_conf_5 = 0

                cde_reflex_client.axe_conf_1 = M_NR
                cde_reflex_client.axe_conf_2 = M_NR
                cde_reflex_client.axe_conf_3 = M_NR
                cde_reflex_client.axe_conf_4 = M_NR
                cde_reflex_client.axe_conf_5 = M_NR

                ' Billing and delivery copies reuse the ordering company's final values, so they
                ' must come after the client block.
                cde_reflex_client.cod_societe_fac = cde_reflex_client.cod_societe
                cde_reflex_client.cod_sect_geo_fac = cde_reflex_client.cod_sect_geo
                cde_reflex_client.cod_postal_fr_fac = cde_reflex_client.cod_postal_fr
                cde_reflex_client.cod_pays_fac = cde_reflex_client.cod_pays

                cde_reflex_client.cod_societe_liv = cde_reflex_client.cod_societe
                cde_reflex_client.cod_sect_geo_liv = cde_reflex_client.cod_sect_geo
                cde_reflex_client.cod_postal_fr_liv = cde_reflex_client.cod_postal_fr
                cde_reflex_client.cod_pays_liv = cde_reflex_client.cod_pays

                ' Keeps at most the first three characters of the representative code.
                cde_reflex_client.cod_commercial_cli = Left(cde_reflex_client.cod_commercial, 3)
                cde_reflex_client.cod_qualite_mat = M_NR

                cde_reflex_client.cod_fam_qual = M_NR
                cde_reflex_client.cod_sous_fam_qual = M_NR

                cde_reflex_client.ref_prod_client = M_NR
                cde_reflex_client.lib_prod_client = M_NR


                ' Reloads DETAIL_DOSSIER into the shared reader before the cost-centre step.
                InfoDossier.Reset()
                InfoDossier.Chaine = cmdr.DETAIL_DOSSIER


                'affectation des centres de coût
                Dim cpt_ex As Integer = 0
                ' Allows exactly one retry: the first ConstraintException sets cpt_ex and the loop
                ' fills again; a second one throws. Exit While leaves after a successful fill.
                While True
                    Try

                        ' DEVISOPT is emptied before each fill, so it only ever holds the rows of
                        ' the current dossier's quote.
                        If dsProsper.DEVISOPT.Rows.Count > 0 Then
                            dsProsper.DEVISOPT.Clear()
                        End If
                        Dim adp_modif_prosper_OPT As claDataAdapter
                        adp_modif_prosper_OPT = provder.NewGenericDataAdapter(dsProsper.DEVISOPT)
                        ' Single quotes in NUMERO_DEVIS are doubled so they stay inside the SQL
                        ' string literal.
                        adp_modif_prosper_OPT.SelectText &= " WHERE NUMERO_DE_DEVIS = '" & Replace(cmdr.NUMERO_DEVIS, "'", "''") & "'"
                        adp_modif_prosper_OPT.Fill(dsProsper)
                        Exit While
                    Catch exp As System.Data.ConstraintException
                        If cpt_ex = 1 Then
                            Throw New System.Exception("Impossible de lire les informations de la tables des DEVIS, le système ne peux continuer ( Numéro de devis : " & cmdr.NUMERO_DEVIS & ")")
                        End If
                        cpt_ex = 1
                    End Try
                End While

                ' Stays Nothing unless the cost section below runs; the add step tests it before
                ' inserting.
                Dim cde_reflex_client_RC As dscrmk_commande2.crmk_commande_2Row = Nothing


                'Partie Prix de Revient
                If CompareVersion(m_version_reflex, "2.4.4") >= 0 AndAlso Me.Control_Cube(eTypeCube.Prixrevient) Then
                    cde_reflex_client_RC = dsReflexClient_RC.crmk_commande_2.Newcrmk_commande_2Row

                    ' suppression des lignes existante dans prix de revient
                    Dim Trr() As dscrmk_commande2.crmk_commande_2Row
                    ' Existing cost rows for the same order and environment are marked Deleted,
                    ' and a fresh row replaces them. The later Update sends the deletes and the
                    ' insert together, so each order keeps at most one current cost row per
                    ' environment.
                    Trr = dsReflexClient_RC.crmk_commande_2.Select("num_commande = '" & cmdr.NUMERO_DOSSIER & "' AND id_env = " & cde_reflex_client.id_env)
                    If Trr.Length > 0 Then
                        Dim rowz As dscrmk_commande2.crmk_commande_2Row
                        For Each rowz In Trr
                            rowz.Delete()


                        Next
                    End If


                    ' Key fields are copied from the order row, so both tables share num_commande,
                    ' lig_commande and id_env.
                    cde_reflex_client_RC.id_env = cde_reflex_client.id_env
                    cde_reflex_client_RC.num_commande = cde_reflex_client.num_commande
                    cde_reflex_client_RC.lig_commande = cde_reflex_client.lig_commande
                    cde_reflex_client_RC.num_bloc_data = cde_reflex_client.num_bloc_data
                    cde_reflex_client_RC.annule = 0
                    cde_reflex_client_RC.date_maj_record = Date.Now

                    'initialisation des mesures specifiques a 0
                    cde_reflex_client_RC.mesure_erp_001 = 0
                    cde_reflex_client_RC.mesure_erp_002 = 0
                    cde_reflex_client_RC.mesure_erp_003 = 0
                    cde_reflex_client_RC.mesure_erp_004 = 0
                    cde_reflex_client_RC.mesure_erp_005 = 0
                    cde_reflex_client_RC.mesure_erp_006 = 0
                    cde_reflex_client_RC.mesure_erp_007 = 0
                    cde_reflex_client_RC.mesure_erp_008 = 0
                    cde_reflex_client_RC.mesure_erp_009 = 0
                    cde_reflex_client_RC.mesure_erp_010 = 0
                    cde_reflex_client_RC.mesure_erp_011 = 0
                    cde_reflex_client_RC.mesure_erp_012 = 0
                    cde_reflex_client_RC.mesure_erp_013 = 0
                    cde_reflex_client_RC.mesure_erp_014 = 0
                    cde_reflex_client_RC.mesure_erp_015 = 0
                    cde_reflex_client_RC.mesure_erp_016 = 0
                    cde_reflex_client_RC.mesure_erp_017 = 0
                    cde_reflex_client_RC.mesure_erp_018 = 0
                    cde_reflex_client_RC.mesure_erp_019 = 0
                    cde_reflex_client_RC.mesure_erp_020 = 0
                    cde_reflex_client_RC.mesure_erp_021 = 0
                    cde_reflex_client_RC.mesure_erp_022 = 0
                    cde_reflex_client_RC.mesure_erp_023 = 0
                    cde_reflex_client_RC.mesure_erp_024 = 0
                    cde_reflex_client_RC.mesure_erp_025 = 0
                    cde_reflex_client_RC.mesure_erp_026 = 0
                    cde_reflex_client_RC.mesure_erp_027 = 0
                    cde_reflex_client_RC.mesure_erp_028 = 0
                    cde_reflex_client_RC.mesure_erp_029 = 0
                    cde_reflex_client_RC.mesure_erp_030 = 0
                    cde_reflex_client_RC.mesure_erp_031 = 0
                    cde_reflex_client_RC.mesure_erp_032 = 0
                    cde_reflex_client_RC.mesure_erp_033 = 0
                    cde_reflex_client_RC.mesure_erp_034 = 0
                    cde_reflex_client_RC.mesure_erp_035 = 0
                    cde_reflex_client_RC.mesure_erp_036 = 0
                    cde_reflex_client_RC.mesure_erp_037 = 0
                    cde_reflex_client_RC.mesure_erp_038 = 0
                    cde_reflex_client_RC.mesure_erp_039 = 0
                    cde_reflex_client_RC.mesure_erp_040 = 0
                    cde_reflex_client_RC.mesure_erp_041 = 0
                    cde_reflex_client_RC.mesure_erp_042 = 0
                    cde_reflex_client_RC.mesure_erp_043 = 0
                    cde_reflex_client_RC.mesure_erp_044 = 0
                    cde_reflex_client_RC.mesure_erp_045 = 0
                    cde_reflex_client_RC.mesure_erp_046 = 0
                    cde_reflex_client_RC.mesure_erp_047 = 0
                    cde_reflex_client_RC.mesure_erp_048 = 0
                    cde_reflex_client_RC.mesure_erp_049 = 0
                    cde_reflex_client_RC.mesure_erp_050 = 0
                    cde_reflex_client_RC.mesure_erp_051 = 0
                    cde_reflex_client_RC.mesure_erp_052 = 0
                    cde_reflex_client_RC.mesure_erp_053 = 0
                    cde_reflex_client_RC.mesure_erp_054 = 0
                    cde_reflex_client_RC.mesure_erp_055 = 0
                    cde_reflex_client_RC.mesure_erp_056 = 0
                    cde_reflex_client_RC.mesure_erp_057 = 0
                    cde_reflex_client_RC.mesure_erp_058 = 0
                    cde_reflex_client_RC.mesure_erp_059 = 0
                    cde_reflex_client_RC.mesure_erp_060 = 0
                    cde_reflex_client_RC.mesure_erp_061 = 0
                    cde_reflex_client_RC.mesure_erp_062 = 0
                    cde_reflex_client_RC.mesure_erp_063 = 0
                    cde_reflex_client_RC.mesure_erp_064 = 0
                    cde_reflex_client_RC.mesure_erp_065 = 0
                    cde_reflex_client_RC.mesure_erp_066 = 0
                    cde_reflex_client_RC.mesure_erp_067 = 0
                    cde_reflex_client_RC.mesure_erp_068 = 0
                    cde_reflex_client_RC.mesure_erp_069 = 0
                    cde_reflex_client_RC.mesure_erp_070 = 0
                    cde_reflex_client_RC.mesure_erp_071 = 0
                    cde_reflex_client_RC.mesure_erp_072 = 0
                    cde_reflex_client_RC.mesure_erp_073 = 0
                    cde_reflex_client_RC.mesure_erp_074 = 0
                    cde_reflex_client_RC.mesure_erp_075 = 0
                    cde_reflex_client_RC.mesure_erp_076 = 0
                    cde_reflex_client_RC.mesure_erp_077 = 0
                    cde_reflex_client_RC.mesure_erp_078 = 0
                    cde_reflex_client_RC.mesure_erp_079 = 0
                    cde_reflex_client_RC.mesure_erp_080 = 0
                    cde_reflex_client_RC.mesure_erp_081 = 0
                    cde_reflex_client_RC.mesure_erp_082 = 0
                    cde_reflex_client_RC.mesure_erp_083 = 0
                    cde_reflex_client_RC.mesure_erp_084 = 0
                    cde_reflex_client_RC.mesure_erp_085 = 0
                    cde_reflex_client_RC.mesure_erp_086 = 0
                    cde_reflex_client_RC.mesure_erp_087 = 0
                    cde_reflex_client_RC.mesure_erp_088 = 0
                    cde_reflex_client_RC.mesure_erp_089 = 0
                    cde_reflex_client_RC.mesure_erp_090 = 0
                    cde_reflex_client_RC.mesure_erp_091 = 0
                    cde_reflex_client_RC.mesure_erp_092 = 0
                    cde_reflex_client_RC.mesure_erp_093 = 0
                    cde_reflex_client_RC.mesure_erp_094 = 0
                    cde_reflex_client_RC.mesure_erp_095 = 0
                    cde_reflex_client_RC.mesure_erp_096 = 0
                    cde_reflex_client_RC.mesure_erp_097 = 0
                    cde_reflex_client_RC.mesure_erp_098 = 0
                    cde_reflex_client_RC.mesure_erp_099 = 0

                    ' on parcoure la ligne de commande et la ligne Prosper

                    Dim Charges_Devis_Global As Double = 0
                    Dim PV_Devis_Global As Double = 0
                    Dim PR_Suivi_Global As Double = 0
                    ' gestion precommande
                    'Gestion Cout Et PV des appels du devis
                    If cmdr.GetDEVISOPTRows IsNot Nothing AndAlso cmdr.GetDEVISOPTRows.Length > 0 Then
                        detail_devis.Reset()
                        detail_devis.Chaine = cmdr.GetDEVISOPTRows(0).DETAIL_DU_DEVIS
                        ' A failed read of DETAIL_DU_DEVIS skips the planned figures but still
                        ' allows the actual costs below.
                        If detail_devis.Lecture(Nothing, False) = True Then
                            'Requalifie le devis ligne de commande
                            For Each Synth As Memo_Devis_Synthese In detail_devis.Syntheses

                                ' The first character of Code_Regroupement picks the bucket, and
                                ' the rest is the group code passed on. For example, "2ABC" goes
                                ' to the time branch with group "ABC". Prefixes other than 1 to 3
                                ' still count in Charges_Devis_Global.
                                Dim temp_s As String = Left(Synth.Code_Regroupement, 1)
                                If temp_s = CStr(1) Then
                                    'Mesure Pour Gestion Prix Au Client
                                    'Mesure Pour Gestion Prix Au Client
                                    cde_reflex_client_RC.mesure_erp_001 += Synth.Prix_Vente_Fixe
                                    cde_reflex_client_RC.mesure_erp_002 += Synth.Prix_Vente_Variable

                                    ' Prefix 1 adds the synthesis costs, not its selling prices,
                                    ' to PV_Devis_Global.
                                    PV_Devis_Global += Synth.Couts_Fixe + Synth.Couts_Variable
                                    'gestion Cout Prospectif
                                    Ajoute_Valeur_Regroupement_Prevus(dsProsper, cde_reflex_client_RC, eTypeGroupe.operSB, Right(Synth.Code_Regroupement, Len(Synth.Code_Regroupement) - 1), Synth.Prix_Vente_Fixe, Synth.Prix_Vente_Variable, 0, 0)

                                ElseIf temp_s = CStr(2) Then
                                    'Gestions Temps Vendu
                                    'Gestions Temps Vendu
                                    'C' est un Poste 
                                    cde_reflex_client_RC.mesure_erp_003 += Synth.Temps_Fixe
                                    ' Sold hours (fixed and variable) go to 003 and 004, their
                                    ' prices to 005 and 006, and the hours also reach the section
                                    ' breakdown.
                                    cde_reflex_client_RC.mesure_erp_004 += Synth.Temps_Variable

                                    cde_reflex_client_RC.mesure_erp_005 += Synth.Prix_Vente_Fixe
                                    cde_reflex_client_RC.mesure_erp_006 += Synth.Prix_Vente_Variable

                                    'Gestion Cout Prospectif
                                    Ajoute_Valeur_Regroupement_Prevus(dsProsper, cde_reflex_client_RC, eTypeGroupe.Section, Right(Synth.Code_Regroupement, Len(Synth.Code_Regroupement) - 1), Synth.Prix_Vente_Fixe, Synth.Prix_Vente_Variable, Synth.Temps_Fixe, Synth.Temps_Variable)
                                ElseIf temp_s = CStr(3) Then
                                    'Gestion Des Achats Prevu
                                    'Gestion Des Achats Prevus
                                    cde_reflex_client_RC.mesure_erp_007 += Synth.Prix_Vente_Fixe
                                    cde_reflex_client_RC.mesure_erp_008 += Synth.Prix_Vente_Variable
                                    ' Planned purchase costs build PR_Suivi_Global, which is
                                    ' subtracted from the quote amount in erp_027.
                                    PR_Suivi_Global += Synth.Couts_Fixe + Synth.Couts_Variable


                                    'Gestion Cout Prospectif
                                    Ajoute_Valeur_Regroupement_Prevus(dsProsper, cde_reflex_client_RC, eTypeGroupe.Fournisseur, Right(Synth.Code_Regroupement, Len(Synth.Code_Regroupement) - 1), Synth.Prix_Vente_Fixe, Synth.Prix_Vente_Variable, 0, 0)
                                End If
                                ' Costs of every synthesis, whatever its prefix, make up the
                                ' quote's total charges stored in erp_094.
                                Charges_Devis_Global += Synth.Couts_Fixe + Synth.Couts_Variable
                            Next
                            ' erp_093 is the quote's fixed plus variable commission charges;
                            ' erp_097 subtracts it from the invoiced amount.
                            cde_reflex_client_RC.mesure_erp_093 = detail_devis.Infos_Details.Charges_Commission_Fixe + detail_devis.Infos_Details.Charges_Commission_Variable
                            cde_reflex_client_RC.mesure_erp_094 = Charges_Devis_Global
                        End If
                    End If


                    Dim adp_modif_Conso As claDataAdapter
                    ' CONSO is filled without clearing, but GetCONSORows follows the dataset
                    ' relation and returns only the current dossier's rows.
                    adp_modif_Conso = provder.NewGenericDataAdapter(dsProsper.CONSO)
                    adp_modif_Conso.SelectText &= " WHERE DOSSIER = '" & Replace(cmdr.NUMERO_DOSSIER, "'", "''") & "'"
                    adp_modif_Conso.Fill(dsProsper)

                    Dim cnso As dsDossier.CONSORow
                    ' Consumption cost is unit price times normal plus extra quantity; 12.5 × (8 +
                    ' 2) = 125 goes to erp_014 when FIXE_VARIABLE is "F", otherwise to erp_015.
                    For Each cnso In cmdr.GetCONSORows
                        If cnso.FIXE_VARIABLE = "F" Then
                            cde_reflex_client_RC.mesure_erp_014 += cnso.PRIX_UNITAIRE * (cnso.QUANTITE_NORMALE + cnso.QUANTITE_SUPPLEMENTAIRE)
                            Ajoute_Valeur_Regroupement_Reels(dsProsper, cde_reflex_client_RC, eTypeGroupe.operSB, cnso.GROUPE, cnso.PRIX_UNITAIRE * (cnso.QUANTITE_NORMALE + cnso.QUANTITE_SUPPLEMENTAIRE), 0, 0, 0)
                        Else
                            cde_reflex_client_RC.mesure_erp_015 += cnso.PRIX_UNITAIRE * (cnso.QUANTITE_NORMALE + cnso.QUANTITE_SUPPLEMENTAIRE)
                            Ajoute_Valeur_Regroupement_Reels(dsProsper, cde_reflex_client_RC, eTypeGroupe.operSB, cnso.GROUPE, 0, cnso.PRIX_UNITAIRE * (cnso.QUANTITE_NORMALE + cnso.QUANTITE_SUPPLEMENTAIRE), 0, 0)
                        End If
                    Next

                    Dim oper1 As dsDossier.FJRow
                    For Each oper1 In cmdr.GetFJRows
                        'Gestion des operations autres que ceux de type "achats,indirects,Main d' oervre"
                        If Not oper1.OPERRowParent Is Nothing _
                        AndAlso Not (oper1.OPERRowParent.CODE_OPERATION.ToUpper.StartsWith("A") _
                        Or oper1.OPERRowParent.CODE_OPERATION.ToUpper.StartsWith("I") _
                        Or oper1.OPERRowParent.CODE_OPERATION.ToUpper.StartsWith("M")) Then
                            'Gestion Des Temps 'OK
                            'Gestion Des Temps 'OK
                            If oper1.OPERRowParent.FIXE_VARIABLE = "F" Then

                                ' Cost is hours times the section hourly rate; 3.5 hours at 40
                                ' adds 140 to erp_018.
                                cde_reflex_client_RC.mesure_erp_016 += oper1.TEMPS
                                cde_reflex_client_RC.mesure_erp_018 += oper1.TEMPS * oper1.SECTIONSRow.TAUXHOR
                                'Gestion des informations detaillees axe 2
                                Ajoute_Valeur_Regroupement_Reels(dsProsper, cde_reflex_client_RC, eTypeGroupe.Section, oper1.CODE_SECTION, oper1.TEMPS * oper1.SECTIONSRow.TAUXHOR, 0, oper1.TEMPS, 0)
                            Else
                                cde_reflex_client_RC.mesure_erp_017 += oper1.TEMPS
                                cde_reflex_client_RC.mesure_erp_019 += oper1.TEMPS * oper1.SECTIONSRow.TAUXHOR
                                'Gestion des informations detaillees axe 3
                                Ajoute_Valeur_Regroupement_Reels(dsProsper, cde_reflex_client_RC, eTypeGroupe.Section, oper1.CODE_SECTION, 0, oper1.TEMPS * oper1.SECTIONSRow.TAUXHOR, 0, oper1.TEMPS)
                            End If
                            'Gestion Des Achats 
                            'Gestion Des Achats 
                            If oper1.OPERRowParent.MAGASIN.Trim <> "" Then
                                ' Material adds PU_MATIERE × QUANTITE to erp_014 or 015 only when
                                ' the operation has a store and a material reference, SUITE is
                                ' False and the material row is loaded. It adds to the same
                                ' measures as the CONSO loop above.
                                If oper1.OPERRowParent.REFERENCE_MATIERE.Trim <> "" Then
                                    If oper1.SUITE = False Then
                                        If Not oper1.OPERRowParent.MATIERESRowParent Is Nothing Then
                                            If oper1.OPERRowParent.FIXE_VARIABLE = "F" Then
                                                cde_reflex_client_RC.mesure_erp_014 += oper1.PU_MATIERE * oper1.QUANTITE
                                                'Gestion des informations detaillees axe 4
                                                Ajoute_Valeur_Regroupement_Reels(dsProsper, cde_reflex_client_RC, eTypeGroupe.operSB, oper1.OPERRowParent.MATIERESRowParent.GROUPE, oper1.PU_MATIERE * oper1.QUANTITE, 0, 0, 0)
                                            Else
                                                cde_reflex_client_RC.mesure_erp_015 += oper1.PU_MATIERE * oper1.QUANTITE
                                                'Gestion des informations detaillees axe 5
                                                Ajoute_Valeur_Regroupement_Reels(dsProsper, cde_reflex_client_RC, eTypeGroupe.operSB, oper1.OPERRowParent.MATIERESRowParent.GROUPE, 0, oper1.PU_MATIERE * oper1.QUANTITE, 0, 0)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next oper1
                    Dim obn As dsDossier.BONS_COMMANDERow
                    'Gestion Des Achats prevus
                    For Each obn In cmdr.GetBONS_COMMANDERows
                        ' Supplier orders use MONTANT_NORMAL + MONTANT_SUPP when that sum is
                        ' non-zero and fall back to MONTANT otherwise; fixed ones go to erp_020
                        ' and variable ones to erp_021.
                        If obn.FIXE_VARIABLE = "F" Then
                            'Fixe
                            If obn.MONTANT_NORMAL + obn.MONTANT_SUPP <> 0 Then
                                cde_reflex_client_RC.mesure_erp_020 += obn.MONTANT_NORMAL + obn.MONTANT_SUPP
                                'gestion Cout Prospectif
                                Ajoute_Valeur_Regroupement_Reels(dsProsper, cde_reflex_client_RC, eTypeGroupe.Fournisseur, obn.CODE_GROUPE, obn.MONTANT_NORMAL + obn.MONTANT_SUPP, 0, 0, 0)
                            Else
                                cde_reflex_client_RC.mesure_erp_020 += obn.MONTANT
                                'gestion Cout Prospectif
                                Ajoute_Valeur_Regroupement_Reels(dsProsper, cde_reflex_client_RC, eTypeGroupe.Fournisseur, obn.CODE_GROUPE, obn.MONTANT, 0, 0, 0)
                            End If
                        Else
                            'variable
                            If obn.MONTANT_NORMAL + obn.MONTANT_SUPP <> 0 Then
                                cde_reflex_client_RC.mesure_erp_021 += obn.MONTANT_NORMAL + obn.MONTANT_SUPP
                                'gestion Cout Prospectif
                                Ajoute_Valeur_Regroupement_Reels(dsProsper, cde_reflex_client_RC, eTypeGroupe.Fournisseur, obn.CODE_GROUPE, 0, obn.MONTANT_NORMAL + obn.MONTANT_SUPP, 0, 0)

                            Else
                                cde_reflex_client_RC.mesure_erp_021 += obn.MONTANT
                                'gestion Cout Prospectif
                                Ajoute_Valeur_Regroupement_Reels(dsProsper, cde_reflex_client_RC, eTypeGroupe.Fournisseur, obn.CODE_GROUPE, 0, obn.MONTANT, 0, 0)
                            End If

                        End If
                    Next

                    'dans l'ordre demandé
                    cde_reflex_client_RC.mesure_erp_009 = cde_reflex_client_RC.mesure_erp_001 + cde_reflex_client_RC.mesure_erp_002 'Prix Total
                    ' Totals are computed only after every loop has finished adding, because they
                    ' read the accumulated measures.
                    cde_reflex_client_RC.mesure_erp_010 = cde_reflex_client_RC.mesure_erp_003 + cde_reflex_client_RC.mesure_erp_004 'Temps Vendu heure
                    cde_reflex_client_RC.mesure_erp_011 = cde_reflex_client_RC.mesure_erp_005 + cde_reflex_client_RC.mesure_erp_006 'Frais Annexes Total
                    cde_reflex_client_RC.mesure_erp_012 = cde_reflex_client_RC.mesure_erp_007 + cde_reflex_client_RC.mesure_erp_008 'Sous Traitense total
                    ' Planned total is the price total plus the annex total plus the
                    ' subcontracting total.
                    cde_reflex_client_RC.mesure_erp_013 = cde_reflex_client_RC.mesure_erp_009 + cde_reflex_client_RC.mesure_erp_011 + cde_reflex_client_RC.mesure_erp_012


                    ' Actual side: material (014+015), labour hours (016+017), labour cost
                    ' (018+019) and supplier orders (020+021); erp_026 adds material, labour cost
                    ' and supplier orders.
                    cde_reflex_client_RC.mesure_erp_022 = cde_reflex_client_RC.mesure_erp_014 + cde_reflex_client_RC.mesure_erp_015 'Cout Matiere globanl
                    cde_reflex_client_RC.mesure_erp_023 = cde_reflex_client_RC.mesure_erp_016 + cde_reflex_client_RC.mesure_erp_017 'Temps Main d' oeuvre
                    cde_reflex_client_RC.mesure_erp_024 = cde_reflex_client_RC.mesure_erp_018 + cde_reflex_client_RC.mesure_erp_019 'Frais Annexes  
                    cde_reflex_client_RC.mesure_erp_025 = cde_reflex_client_RC.mesure_erp_020 + cde_reflex_client_RC.mesure_erp_021 'Sous Traitense total  
                    cde_reflex_client_RC.mesure_erp_026 = cde_reflex_client_RC.mesure_erp_022 + cde_reflex_client_RC.mesure_erp_024 + cde_reflex_client_RC.mesure_erp_025

                    ' With a 1000 quote, PV_Devis_Global 300 and PR_Suivi_Global 200, erp_027 is
                    ' 500. erp_028 subtracts actual material and supplier costs from the quote
                    ' amount, and erp_029 subtracts them from the invoiced amount.
                    cde_reflex_client_RC.mesure_erp_027 = cmdr.MONTANT_DEVISE - PV_Devis_Global - PR_Suivi_Global 'Revient Prospectif
                    cde_reflex_client_RC.mesure_erp_028 = cmdr.MONTANT_DEVISE - cde_reflex_client_RC.mesure_erp_022 - cde_reflex_client_RC.mesure_erp_025  'Marge Brute Future
                    cde_reflex_client_RC.mesure_erp_029 = cde_reflex_client.mtt_fac_brut - cde_reflex_client_RC.mesure_erp_022 - cde_reflex_client_RC.mesure_erp_025  'Marge Brute Future
                    '______________________

                    '' Marge prospective 
                    If cmdr.MONTANT_DEVISE <> 0 Then
                        ' Percentages are computed only for non-zero divisors and otherwise stay
                        ' at the 0 set above; with erp_027 at 500 on a 1000 quote, erp_030 is 50.
                        cde_reflex_client_RC.mesure_erp_030 = cde_reflex_client_RC.mesure_erp_027 / cmdr.MONTANT_DEVISE * 100   'Marge Prospective
                    End If
                    '________________________


                    '' Marge Brute
                    If cmdr.MONTANT_DEVISE <> 0 Then
                        cde_reflex_client_RC.mesure_erp_031 = cde_reflex_client_RC.mesure_erp_028 / cmdr.MONTANT_DEVISE * 100
                    End If
                    '________________________

                    '' Tx Marge Brute
                    If cde_reflex_client.mtt_fac_brut <> 0 Then
                        ' Rate is based on the invoiced amount; with 800 invoiced and erp_029 at
                        ' 200 it gives 25.
                        cde_reflex_client_RC.mesure_erp_032 = cde_reflex_client_RC.mesure_erp_029 / cde_reflex_client.mtt_fac_brut * 100

                    End If
                    '________________________
                    'revient commande hors PR internes
                    cde_reflex_client_RC.mesure_erp_095 = cde_reflex_client_RC.mesure_erp_013 - cde_reflex_client_RC.mesure_erp_094
                    ' erp_095 and erp_096 subtract the quote charges and the actual costs from the
                    ' planned total; erp_097 subtracts commissions and actual costs from the
                    ' invoiced amount.
                    cde_reflex_client_RC.mesure_erp_096 = cde_reflex_client_RC.mesure_erp_013 - cde_reflex_client_RC.mesure_erp_026
                    cde_reflex_client_RC.mesure_erp_097 = cde_reflex_client.mtt_fac_brut - cde_reflex_client_RC.mesure_erp_093 - cde_reflex_client_RC.mesure_erp_026

                End If
                ' Reused rows are already in the table and are only modified; adding them again
                ' would raise an exception.
                If cde_found = False Then
                    dsReflexClient.crmk_commande.Rows.Add(cde_reflex_client)
                End If
                ' The cost row is added only when the cost section created it; the version test
                ' repeats the guard used when the table was loaded.
                If CompareVersion(m_version_reflex, "2.4.4") >= 0 And cde_reflex_client_RC IsNot Nothing Then
                    dsReflexClient_RC.crmk_commande_2.Rows.Add(cde_reflex_client_RC)
                End If
                ' Flag is reset in memory only; it reaches the source database only through the
                ' dossier Update after both target saves succeed.
                cmdr.A_TRANSFERER = False

                ' Progress is reported after the dossier's rows are in place; the abandon check
                ' runs on the next pass.
                compteur += 1
                RaiseEvent End_Traitement(Me, New Reflex_Event(compteur))
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            Next

            ' Saving starts only once every dossier has been processed.
            RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des commandes : Enregistrement Reflex..."))

            Application.DoEvents()

            ' The adapter reports failure through its Boolean result, so a False result is turned
            ' into an exception carrying ErrorMsg.
            If Not adp_r_commande.Update(dsReflexClient) Then
                Throw New System.Exception("Erreur lors de l'enregistrement dans la table reflex client commande : Detail (" & adp_r_commande.ErrorMsg & ")")
            End If

            ' Cost rows are saved after the order rows; the Nothing test covers versions in which
            ' the adapter was never created.
            If CompareVersion(m_version_reflex, "2.4.4") >= 0 Then
                If adp_r_client_RC IsNot Nothing Then
                    If Not adp_r_client_RC.Update(dsReflexClient_RC) Then
                        Throw New System.Exception("Erreur lors de l'enregistrement dans la table reflex client prix de reviens : Detail (" & adp_r_client_RC.ErrorMsg & ")")
                    End If
                End If
            End If

            RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des commandes : Enregistrement Prosper..."))

            Application.DoEvents()

            ' Source dossiers are saved last, so a failure on the target side throws before the
            ' flags are cleared and those dossiers stay selectable on the next run with
            ' blnNouveauModifier.
            If Not adp_modif_prosper.Update(dsProsper) Then
                Throw New System.Exception("Erreur lors de l'enregistrement dans la table Prosper Dossiers : Detail (" & adp_modif_prosper.ErrorMsg & ")")
            End If
            MAJ_Commandes = True

        Catch exp As System.Exception
            ' Message and stack are kept in m_Message and m_Stack and logged before a generic
            ' exception is thrown, so callers get the detail from the log and those fields, not
            ' from the exception.
            m_Message = exp.Message
            m_Stack = exp.StackTrace
            RaiseEvent Log(Me, New Reflex_Event(m_Message & " : " & vbCrLf & m_Stack))
            Throw New System.Exception("Erreur lors de la synchronisation des dossiers")

        Finally
            ' Runs on success and on failure; the datasets are disposed and the adapter and
            ' provider references dropped, and the closing log line is always written.
            dsProsper.Dispose()
            dsReflexClient.Dispose()
            adp_r_commande = Nothing
            adp_r_client_RC = Nothing
            adp_modif_prosper = Nothing
            prov = Nothing
            provder = Nothing
            RaiseEvent Log(Me, New Reflex_Event("Fin du transfert des commandes"))
        End Try

    End Function

End Class
