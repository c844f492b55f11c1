' Copies Prosper invoices and credit notes into the Reflex crmk_facture table, writing one Reflex
' row per grouped amount of each invoice memo line. MAJ_Factures2 loads the latest version of each
' selected invoice into dsFacture, along with clients, payment codes, invoice lines and
' imputations. It also loads the existing Reflex invoice rows and payment terms from the Reflex
' connection. It then deletes from Reflex every line already stored for the selected invoices and
' commits those deletions, and rebuilds the rows invoice by invoice, fetching each memo line's
' quote and dossier on demand. All new rows are inserted by one Update at the end, after which the
' cleared A_TRANSFERER flags are written back to Prosper, while progress, logging and user abandon
' go through the class's events and m_Abandon.
Imports Calrevo.Data
Imports System.Data.SqlClient


Partial Public Class Reflex_Client
    ''' <summary>
    ''' Transfer des factures Prosper dans la table crmk_facture Reflex
    ''' </summary>
    Public Function MAJ_Factures2(Optional ByVal blnNouveauModifier As Boolean = False, Optional ByVal sFiltre As String = "") As Boolean

        ' The two providers use different connections. GrfClient is bound to CnxReflexClient,
        ' where crmk_facture and crmk_echeance are read and written. GrfBase is bound to CnxBase,
        ' from which every Prosper table of dsFacture is read and to which the A_TRANSFERER flags
        ' are written back.
        Dim GrfClient As New claDataObjectProvider(CnxReflexClient)
        Dim GrfBase As New claDataObjectProvider(CnxBase)
        Dim sqlDataAdapter1 As New SqlDataAdapter

        ' DsFACTURE holds all Prosper tables used here in one dataset. Typed relation accessors
        ' such as CLIENTSRow, CODEREGLRow, IMPUTATIONRow and GetDEVISOPTRows can only resolve rows
        ' that have already been filled into it.
        Dim DsFACTURE As New dsFacture

        'Variable pour la table des facutres
        Dim DataViewFacture As New DataView(DsFACTURE.FACTURES)
        ' DsReflex first holds the existing Reflex invoice rows, which the duplicate check
        ' deletes, and then the newly built rows that the final Update inserts.
        Dim DsReflex As New crmk_facture

        ' These adapter instances are only initial values; each is replaced by
        ' NewGenericDataAdapter or configured with a parameterised select before it is used.
        Dim Dacrmk_facture As New claSQLAdapter(CnxReflexClient)
        Dim daClients As New claSQLAdapter(CnxBase)
        Dim DaFactures As New claSQLAdapter(CnxBase)
        Dim daDossier As New claSQLAdapter(CnxBase)
        Dim daDevisOpt As New claSQLAdapter(CnxBase)


        'Déclaration des lignes dans des variables 
        Dim rowFactureRempl As crmk_facture.crmk_factureRow
        Dim rowClient As dsFacture.CLIENTSRow = Nothing
        Dim rowDevisOpt As dsFacture.DEVISOPTRow = Nothing
        Dim rowDossier As dsFacture.DOSSIERS8Row = Nothing
        Dim rowLigneFacture As dsFacture.FACTURES_LIGNERow = Nothing
        Dim rowImputation As dsFacture.IMPUTATIONRow = Nothing

        ' Echéance
        Dim DsCRMK_Echeance As New dscrmk_echeance

        ' curs_rowEnreg numbers the Reflex lines of one invoice and is reset to 0 for each
        ' invoice. It advances for every amount group, including groups with a null amount, so
        ' lig_facture can contain gaps.
        Dim curs_rowEnreg As Long = 0
        ' Compteur counts the invoices fully processed and is passed to End_Traitement after each
        ' one.
        Dim Compteur As Int32 = 0
        Dim blnDossier As Boolean = False
        Dim blnDevis As Boolean = False
        Dim blnClient As Boolean = False
        Dim blnFactLigne As Boolean = False
        Dim blnOK As Boolean = False
        Dim blnImputation As Boolean
        Dim blnSuccess As Boolean

        ' FactMontant receives the grouped amounts of one memo line; each non-null amount becomes
        ' one crmk_facture row.
        Dim FactMontant() As dsFacture.Montant_RegroupesRow
        Dim FactMemo As dsFacture.Memo_corpsRow


        'Lecture du memo DEVIS 
        Dim myDetail As Memo_Devis_Detail
        ' sNumDevis remembers which quote's memo myDetail currently holds, so that memo is parsed
        ' again only when the quote number changes, even across invoices. Each invoice's client
        ' code is compared with sCodeClientPrec to decide whether the client and payment code are
        ' re-read.
        Dim sNumDevis As String, sCodeClientPrec As String

        Dim ChampCodeClient As Boolean

        Dim Montantd As dsFacture.Montant_RegroupesRow
        Dim rowCodeRegl As dsFacture.CODEREGLRow

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des factures : Collecte d'information..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des factures"))
        RaiseEvent Raz_Compteur(Me, Nothing)

        ' Vérivier si le cube facture est activé
        If Not Control_Cube(eTypeCube.Facture) Then
            RaiseEvent Log(Me, New Reflex_Event("Le cube facture n'est pas actif, il ne sera pas généré"))
            Return True
        End If

        Try
            Application.DoEvents()
            ' The result is set to True up front; any failure below leaves through the Catch as an
            ' exception rather than as a False return.
            MAJ_Factures2 = True

            'Chargement des échéances Reflex
            Dacrmk_facture = GrfClient.NewGenericDataAdapter(DsCRMK_Echeance.crmk_echeance)
            Dacrmk_facture.Fill(DsCRMK_Echeance)

            'Préparation du curseur daFactures
            DaFactures = GrfBase.NewGenericDataAdapter(DsFACTURE.FACTURES)
            ' The derived table FACT keeps the highest CLE_DE_FACTURE for each NUMERO_DE_FACTURE,
            ' and the join keeps only that row. If one invoice number has rows with keys 3 and 7,
            ' only the row with key 7 is transferred.
            DirectCast(DaFactures, claDataAdapter).SelectText = "SELECT    FACTURES.*  FROM         FACTURES INNER JOIN  (SELECT     MAX(CLE_DE_FACTURE) AS KAY, NUMERO_DE_FACTURE AS NUM  " & _
                                                                    "FROM          FACTURES AS FACTURES_1 GROUP BY NUMERO_DE_FACTURE) AS FACT ON FACTURES.NUMERO_DE_FACTURE = FACT.NUM AND  " & _
                                                                    "FACTURES.CLE_DE_FACTURE = FACT.KAY"

            ' Pieces of type 'P' are always excluded. The later clauses are appended with AND, so
            ' this WHERE must come first.
            DirectCast(DaFactures, claDataAdapter).SelectText &= " WHERE  TYPE_PIECE  <> 'P' "
            'Filtre sur les factures à transférer
            If blnNouveauModifier = True Then DirectCast(DaFactures, claDataAdapter).SelectText &= " AND A_TRANSFERER <> 0 "

            ' sFiltre is appended verbatim as one more condition, so it must be a complete SQL
            ' predicate over the columns of the joined query.
            If sFiltre.Length > 0 Then DirectCast(DaFactures, claDataAdapter).SelectText &= " AND " & sFiltre


            'On rempli le dataset des factures
            Dim bolRemplir As Boolean = False
            ' The fill is attempted at most twice. A first failure is retried silently, and a
            ' second failure aborts the transfer with "Erreur Critique".
            Dim iTryRemplir As Integer = 0
            Do
                Try
                    DaFactures.Fill(DsFACTURE)
                    bolRemplir = True
                Catch ex As Exception
                    iTryRemplir += 1
                End Try
            Loop While Not bolRemplir And iTryRemplir < 2
            If iTryRemplir = 2 Then Throw New Exception("Erreur Critique")

            ' Resetting all row states to Unchanged means the final DaFactures.Update sends only
            ' the A_TRANSFERER changes made during the loop, not the loaded rows.
            DsFACTURE.AcceptChanges()


            'Declaration du curseur DevisOpt
            daDevisOpt.AddSelectParameter("@num_devis", "NUMERO_DE_DEVIS", eDataType.eString, True)
            DirectCast(daDevisOpt, claDataAdapter).SelectText = "SELECT * FROM DEVISOPT WHERE NUMERO_DE_DEVIS = @Num_Devis"
            daDevisOpt.AddTableMappings(DsFACTURE.DEVISOPT.TableName)

            daDossier.AddTableMappings(DsFACTURE.DOSSIERS8.TableName)

            daDossier.AddSelectParameter("@num_dossier", "NUMERO_DOSSIER", eDataType.eString, True)
            DirectCast(daDossier, claDataAdapter).SelectText = "SELECT * FROM DOSSIERS8 WHERE NUMERO_DOSSIER = @Num_Dossier"

            ' Remplir DsReflex des factures prosper existantes dans reflex
            Dacrmk_facture = GrfClient.NewGenericDataAdapter(DsReflex._crmk_facture)
            Dacrmk_facture.Fill(DsReflex)
            DsReflex.AcceptChanges()

            'On doit remplir les données de la table CODEREGL 
            'dans le data set DsFacture 
            daClients = GrfBase.NewGenericDataAdapter(DsFACTURE.CODEREGL)
            daClients.Fill(DsFACTURE)

            daClients = GrfBase.NewGenericDataAdapter(DsFACTURE.FACTURES_LIGNE)
            daClients.Fill(DsFACTURE)

            daClients = GrfBase.NewGenericDataAdapter(DsFACTURE.IMPUTATION)
            daClients.Fill(DsFACTURE)

            daClients = GrfBase.NewGenericDataAdapter(DsFACTURE.CLIENTS)
            daClients.Fill(DsFACTURE)
            DsFACTURE.AcceptChanges()

            RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des factures : Traitement ..."))
            ' The progress maximum is the invoice count after filtering, which matches the number
            ' of Incremente_Compteur events the main loop raises when it runs to the end.
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(DsFACTURE.FACTURES.Rows.Count))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de factures à tranférer : " & DsFACTURE.FACTURES.Rows.Count.ToString))
            RaiseEvent Start_Traitement(Me, New Reflex_Event(0))

            Dim bolSuppFac As Boolean = False

            ' AcceptChanges here ensures that GetChanges(Deleted) below returns only the deletions
            ' made by the duplicate check.
            DsReflex._crmk_facture.AcceptChanges()

            'VERIFICATION DES DOUBLONS
            For Each rowFacture As dsFacture.FACTURESRow In DsFACTURE.FACTURES.Rows
                If m_Abandon = True Then Throw New Exception("Abandon Utilisateur")
                ' cle is a three-part key (id_env, num_facture, lig_facture); its order must match
                ' the primary key of crmk_facture for Contains and Find to work.
                Dim cle(2) As Object
                Dim lgRow As Integer
                Dim trouve As Boolean
                lgRow = 1
                trouve = True
                While trouve
                    cle(0) = "1"
                    cle(1) = rowFacture.NUMERO_DE_FACTURE
                    cle(2) = lgRow
                    If DsReflex._crmk_facture.Rows.Contains(cle) Then
                        DsReflex._crmk_facture.Rows.Find(cle).Delete()
                        bolSuppFac = True
                        lgRow = lgRow + 1
                    Else
                        ' Quotes inside the invoice number are doubled so the filter expression
                        ' stays valid. DataTable.Select skips rows already marked Deleted, so only
                        ' lines still present are counted.
                        trouve = DsReflex._crmk_facture.Select("id_env = '1' AND num_facture = '" & CStr(cle(1)).Replace("'", "''") & "' AND lig_facture > " & lgRow.ToString).Length > 0
                        lgRow = lgRow + 1
                    End If
                End While
            Next
            ' Deletions are sent to Reflex before any new row is built, so the reinserted rows
            ' with the same keys do not collide with the old ones in the database. A failed Update
            ' aborts the whole transfer.
            If bolSuppFac Then
                If Not Dacrmk_facture.Update(DsReflex.GetChanges(DataRowState.Deleted)) Then
                    RaiseEvent Log(Me, New Reflex_Event("Erreur lors de la suppression des factures dans reflex : Detail(" & DirectCast(Dacrmk_facture, claDataAdapter).ErrorMsg & ")"))
                    Throw New Exception("Erreur lors de la suppression des factures : Detail(" & DirectCast(Dacrmk_facture, claDataAdapter).ErrorMsg & ")")
                End If
            End If
            ' AcceptChanges drops the deleted rows from the table, so the final Update carries
            ' only the rows added below.
            DsReflex._crmk_facture.AcceptChanges()

            ' Lecture du memo DEVIS 
            myDetail = Nothing 'initialiser la procedure de lecture au memo du devis
            sNumDevis = "" : sCodeClientPrec = ""
            ChampCodeClient = True
            rowCodeRegl = Nothing

            'parcours des factures
            For Each rowFacture As dsFacture.FACTURESRow In DsFACTURE.FACTURES.Rows

                If m_Abandon = True Then Throw New Exception("Abandon Utilisateur")
                ' The line counter and flags are reset per invoice, so lig_facture restarts at 1
                ' for every invoice.
                curs_rowEnreg = 0
                blnOK = False
                blnClient = False
                ' When ChampCodeClient is False, blnClient keeps the False set just above. The
                ' invoice then gets the no-client defaults (cod_pays "0", M_NR statistics) instead
                ' of client data.
                If sCodeClientPrec <> rowFacture.CODE_CLIENT Then ChampCodeClient = True Else ChampCodeClient = False
                If ChampCodeClient = True Then
                    ' rowClient comes from the CLIENTS relation; Nothing means the invoice's
                    ' client is not in the loaded CLIENTS table.
                    rowClient = rowFacture.CLIENTSRow
                    If rowClient IsNot Nothing Then
                        blnClient = True
                    Else
                        blnClient = False
                    End If
                End If

                RaiseEvent Log(Me, New Reflex_Event("Transfert de la Facture : " & rowFacture.NUMERO_DE_FACTURE))

                ' sNumCommande and sNumDevisLigne hold the dossier and quote of the previous memo
                ' line of this invoice; the zero-line test below runs only when one of them
                ' changes. iQte is used only in log messages.
                Dim sNumCommande As String = "", sNumDevisLigne As String = ""
                Dim iQte As Integer = 0
                ' lgSigne is set for each row before any amount uses it: -1 for credit notes ("A")
                ' and 1 otherwise.
                Dim lgSigne As Integer = -1

                ' Parcours du memo corps
                For Each FactMemo In rowFacture.GetMemo_corps()
                    blnImputation = False
                    System.Windows.Forms.Application.DoEvents()

                    ' Without an imputation row, no commission is computed for the rows of this
                    ' memo line.
                    rowImputation = FactMemo.IMPUTATIONRow
                    If rowImputation IsNot Nothing Then
                        blnImputation = True
                    Else
                        blnImputation = False
                    End If

                    ' When the dossier or quote changes, a memo line with both a zero quantity and
                    ' a zero total is skipped, as is a line whose values cannot be read. A line
                    ' that repeats the previous dossier and quote is never skipped by this test.
                    If FactMemo.Numero_Dossier <> sNumCommande Or FactMemo.Numero_Devis <> sNumDevisLigne Then
                        sNumCommande = FactMemo.Numero_Dossier
                        sNumDevisLigne = FactMemo.Numero_Devis
                        Try
                            If (FactMemo.Quantite = 0 And FactMemo.Total_HT = 0) Then
                                Continue For
                            End If
                        Catch ex As Exception
                            Continue For
                        End Try
                        iQte = CInt(FactMemo.Quantite)
                    End If


                    blnDossier = False
                    blnDevis = False
                    blnFactLigne = False

                    'Initialise de valeur Success
                    blnSuccess = True

                    Dim y As Integer = 0

                    'Requete Devis
                    Do
                        Try
                            daClients = Nothing
                            DsFACTURE.DEVISOPT.Clear()
                            If FactMemo.Numero_Devis.Trim <> "" Then
                                DirectCast(daDevisOpt, claDataAdapter).SelectParameters("@num_devis") = FactMemo.Numero_Devis
                                daDevisOpt.Fill(DsFACTURE)
                            End If
                            blnSuccess = False
                        Catch ex As Exception
                            y += 1
                        End Try
                    Loop While blnSuccess = True And y < 2
                    If y = 2 Then
                        RaiseEvent Log(Me, New Reflex_Event("Erreur lors de la lecture du devis : " & FactMemo.Numero_Devis))
                        Throw New Exception("Erreur lors de la lecture du devis : " & FactMemo.Numero_Devis)
                    End If


                    'Requete Dossier
                    DsFACTURE.DOSSIERS8.Clear()
                    If FactMemo.Numero_Dossier.Trim <> "" Then
                        DirectCast(daDossier, claDataAdapter).SelectParameters("@num_dossier") = FactMemo.Numero_Dossier
                        daDossier.Fill(DsFACTURE)
                    End If
                    rowDossier = FactMemo.DOSSIERS8Row
                    If rowDossier IsNot Nothing Then
                        blnDossier = True
                    Else
                        blnDossier = False
                    End If

                    '****************************************************************************************************************

                    'TRAITEMENT LIGNE FACTURE
                    Dim rowttDevis() As dsFacture.DEVISOPTRow
                    Dim rowtFactLigne() As dsFacture.FACTURES_LIGNERow

                    ' Only the first related quote row is used. Its DETAIL_DU_DEVIS memo is parsed
                    ' with Lecture only when the quote differs from the last one parsed; otherwise
                    ' the earlier parse is reused.
                    rowttDevis = FactMemo.GetDEVISOPTRows()
                    If rowttDevis.Length > 0 Then
                        rowDevisOpt = rowttDevis(0)
                        blnDevis = True

                        'Lecture ici du memo DEVIS pour avoir le prix de vente et les familles et sous_familles
                        If sNumDevis <> rowDevisOpt.NUMERO_DE_DEVIS Then
                            If myDetail IsNot Nothing Then myDetail = Nothing
                            myDetail = New Memo_Devis_Detail
                            myDetail.Chaine = rowDevisOpt.DETAIL_DU_DEVIS
                            myDetail.Lecture() 'on effectue la lecture du memo
                            sNumDevis = rowDevisOpt.NUMERO_DE_DEVIS  'on se prepare pour l'iteration suivante
                        End If
                    End If

                    ' Only the first FACTURES_LIGNE row of the memo line is used, and its
                    ' TAUX_REMISE drives the discount figures below. blnFactLigne was reset above,
                    ' so an earlier rowLigneFacture is never used for a line without one.
                    rowtFactLigne = FactMemo.GetFACTURES_LIGNERows()
                    If rowtFactLigne.Length > 0 Then
                        rowLigneFacture = rowtFactLigne(0)
                        blnFactLigne = True
                    End If

                    ' blnAuMoinsRow records whether at least one non-null amount produced a row,
                    ' and dMontant_CumuleLigne sums those amounts; together they decide whether
                    ' the fallback row is written after the loop.
                    Dim blnAuMoinsRow As Boolean = False, dMontant_CumuleLigne As Double = 0

                    FactMontant = FactMemo.GetMemo_Montant(blnOK)
                    ' Loop sur Montant_Regroupe
                    For Each Montantd In FactMontant
                        curs_rowEnreg = curs_rowEnreg + 1
                        If Not Montantd.IsMontantNull() Then dMontant_CumuleLigne += Montantd.Montant Else Continue For

                        blnAuMoinsRow = True 'la facture possede au moins une ligne

                        'Preparation de la ligne de Facture
                        rowFactureRempl = DsReflex._crmk_facture.NewRow()
                        rowFactureRempl.id_env = 1

                        rowFactureRempl.num_facture = Trim(rowFacture.NUMERO_DE_FACTURE)
                        ' CShort limits line numbers to 32767 per invoice; a higher count raises
                        ' an overflow that aborts the transfer through the Catch.
                        rowFactureRempl.lig_facture = CShort(curs_rowEnreg)

                        ' num_bloc_data keeps at most the first five characters of the trimmed
                        ' invoice number: "FA123456" gives "FA123", and "F12" is kept whole.
                        If Trim(rowFacture.NUMERO_DE_FACTURE).Length > 5 Then
                            rowFactureRempl.num_bloc_data = Trim(rowFacture.NUMERO_DE_FACTURE).Substring(0, 5)
                        Else
                            rowFactureRempl.num_bloc_data = Trim(rowFacture.NUMERO_DE_FACTURE)
                        End If

                        rowFactureRempl.date_maj_record = Date.Now

                        rowFactureRempl.facture_avoir = IIf(rowFacture.TYPE_PIECE = "A", "A", "F")

                        lgSigne = IIf(rowFacture.TYPE_PIECE = "A", -1, 1)

                        rowFactureRempl.cod_societe = Trim(rowFacture.CODE_CLIENT)
                        ' The payment mode and term default to M_NR and are replaced only when the
                        ' client and its payment code are available.
                        rowFactureRempl.cod_mode_reglem = M_NR
                        rowFactureRempl.cod_echeance = M_NR

                        If blnClient Then
                            ' rowCodeRegl is refreshed only when ChampCodeClient is True.
                            ' Otherwise the value left by an earlier invoice, possibly set by the
                            ' fallback branch, is reused.
                            If ChampCodeClient Then rowCodeRegl = rowFacture.CODEREGLRow
                            If rowCodeRegl IsNot Nothing AndAlso Not IsDBNull(rowClient.CODE) Then

                                If rowCodeRegl.CODE_EXTERNE.Trim.Length > 0 Then
                                    ' The payment mode is the first three characters of the
                                    ' trimmed external code; for example "VIR30" gives "VIR".
                                    rowFactureRempl.cod_mode_reglem = Left(rowCodeRegl.CODE_EXTERNE.Trim, 3)
                                End If

                                'Echéance règlement 
                                Dim strLib_echeance As String
                                ' The label is rebuilt from the payment code so it can be matched
                                ' against lib_echeance. For 30 days with report "O", a
                                ' DELAI_DE_REPORT of 10 gives "30 JOURS FIN MOIS LE 10" and a
                                ' delay of 0 gives "30 JOURS FIN MOIS". Without report, the label
                                ' is "30 JOURS".
                                If rowCodeRegl.REPORT_FIN_DE_MOIS = "O" Then
                                    If rowCodeRegl.DELAI_DE_REPORT > 0 Then
                                        strLib_echeance = rowCodeRegl.NOMBRE_DE_JOURS.ToString & " JOURS FIN MOIS LE " & rowCodeRegl.DELAI_DE_REPORT.ToString
                                    Else
                                        strLib_echeance = rowCodeRegl.NOMBRE_DE_JOURS.ToString & " JOURS FIN MOIS"
                                    End If
                                Else
                                    strLib_echeance = rowCodeRegl.NOMBRE_DE_JOURS.ToString & " JOURS"
                                End If

                                ' Every matching term overwrites cod_echeance, so the last match
                                ' wins; with no match, the M_NR default stays.
                                For Each rowDsReflex As dscrmk_echeance.crmk_echeanceRow In DsCRMK_Echeance.crmk_echeance.Select("lib_echeance = '" & strLib_echeance & "'")
                                    rowFactureRempl.cod_echeance = rowDsReflex.cod_echeance
                                Next

                            End If
                            ' A country code equal to "AUC" or to M_NR, compared in upper case
                            ' after trimming, is stored as "0".
                            If rowClient.CODE_PAYS.ToUpper.Trim = "AUC" Or rowClient.CODE_PAYS.ToUpper.Trim = M_NR Then
                                rowFactureRempl.cod_pays = "0"
                            Else
                                rowFactureRempl.cod_pays = rowClient.CODE_PAYS
                            End If

                            If rowClient.CODE_APE.Trim.Length > 0 Then
                                ' The APE code is translated with GetCodeNAF through the Reflex
                                ' provider; an empty APE code gives "0".
                                rowFactureRempl.cod_naf = GetCodeNAF(rowClient.CODE_APE, GrfClient)
                            Else
                                rowFactureRempl.cod_naf = "0"
                            End If

                            rowFactureRempl.cod_postal_fr = rowClient.CODE_POSTAL_FACTURATION
                            ' Blank grouping criteria become M_NR; otherwise the untrimmed value
                            ' is stored.
                            rowFactureRempl.cod_stat_1 = IIf(Trim(rowClient.CRITERE_DE_GROUPEMENT_1) = "", M_NR, rowClient.CRITERE_DE_GROUPEMENT_1)
                            rowFactureRempl.cod_stat_2 = IIf(Trim(rowClient.CRITERE_DE_GROUPEMENT_2) = "", M_NR, rowClient.CRITERE_DE_GROUPEMENT_2)
                            rowFactureRempl.cod_stat_3 = IIf(Trim(rowClient.CRITERE_DE_GROUPEMENT_3) = "", M_NR, rowClient.CRITERE_DE_GROUPEMENT_3)
                        Else
                            rowFactureRempl.cod_pays = "0"
                            rowFactureRempl.cod_postal_fr = M_NR
                            rowFactureRempl.cod_naf = "0"
                            rowFactureRempl.cod_stat_1 = M_NR
                            rowFactureRempl.cod_stat_2 = M_NR
                            rowFactureRempl.cod_stat_3 = M_NR
                        End If

                        ' A date that IsDate rejects is replaced by "1900/01/01".
                        rowFactureRempl.date_facture = IIf(IsDate(rowFacture.JOUR), String.Format(rowFacture.JOUR, "YYYY/MM/DD"), "1900/01/01")
                        rowFactureRempl.date_echeance = IIf(IsDate(rowFacture.DATE_ECHEANCE), String.Format(rowFacture("DATE_ECHEANCE"), "YYYY/MM/DD"), "1900/01/01")


                        ' cod_suivi_affaire takes the dossier's CODE_FABRICANT only when the
                        ' dossier was found for this memo line.
                        If blnDossier Then
                            rowFactureRempl.cod_suivi_affaire = rowDossier.CODE_FABRICANT
                        Else
                            rowFactureRempl.cod_suivi_affaire = M_NR
                        End If

                        ' cod_famille takes TFAB1, and cod_sous_famille is that digit followed by
                        ' Type_Fabrication_3 from the parsed quote memo, or "0" when no memo has
                        ' been parsed. For example, TFAB1 2 with Type_Fabrication_3 "5" gives
                        ' "25".
                        If blnDevis Then
                            rowFactureRempl.cod_famille = rowDevisOpt.TFAB1
                            ' Les sous-familles sont maintenant FINS_FC donc packagees sur 2 chiffres
                            Dim CodeSsFamillePort As String = "0"
                            If Not myDetail Is Nothing Then CodeSsFamillePort = myDetail.Infos_Details.Type_Fabrication_3

                            ' For family 3, the second digit comes from TFAB2: values 4 to 9 map
                            ' to 0 to 5, so TFAB2 7 gives "33" and any other TFAB2 gives "30". A
                            ' TFAB1 outside 0 to 4 resets both codes to M_NR.
                            Select Case rowDevisOpt.TFAB1
                                Case 0 : rowFactureRempl.cod_sous_famille = CodeSsFamillePort
                                Case 1 : rowFactureRempl.cod_sous_famille = "1" & CodeSsFamillePort
                                Case 2 : rowFactureRempl.cod_sous_famille = "2" & CodeSsFamillePort
                                Case 4 : rowFactureRempl.cod_sous_famille = "4" & CodeSsFamillePort
                                Case 3
                                    Dim SsFamillePort As String = "0"

                                    Select Case rowDevisOpt.TFAB2
                                        Case 4 : SsFamillePort = "0"
                                        Case 5 : SsFamillePort = "1"
                                        Case 6 : SsFamillePort = "2"
                                        Case 7 : SsFamillePort = "3"
                                        Case 8 : SsFamillePort = "4"
                                        Case 9 : SsFamillePort = "5"
                                    End Select
                                    rowFactureRempl.cod_sous_famille = "3" & SsFamillePort
                                Case Else
                                    rowFactureRempl.cod_famille = M_NR
                                    rowFactureRempl.cod_sous_famille = M_NR
                            End Select
                        Else
                            rowFactureRempl.cod_famille = M_NR
                            rowFactureRempl.cod_sous_famille = M_NR
                        End If

                        ' The order number here is the memo line's dossier, trimmed, or M_NR when
                        ' the memo line has none.
                        If Trim(FactMemo.Numero_Dossier) <> "" Then
                            rowFactureRempl.num_commande = Trim(FactMemo.Numero_Dossier)
                        Else
                            rowFactureRempl.num_commande = M_NR
                        End If

                        ' lig_commande is the memo line's Numero_Ligne converted with CShort.
                        rowFactureRempl.lig_commande = CShort(FactMemo.Numero_Ligne)
                        ' The product code prefers the dossier's CODE_PRODUIT and falls back to
                        ' the invoice's; an empty value in the chosen source gives M_NR.
                        If blnDossier Then
                            If rowDossier.CODE_PRODUIT <> "" Then
                                rowFactureRempl.cod_produit = rowDossier.CODE_PRODUIT
                            Else
                                rowFactureRempl.cod_produit = M_NR
                            End If
                        Else
                            If rowFacture.CODE_PRODUIT <> "" Then
                                rowFactureRempl.cod_produit = rowFacture.CODE_PRODUIT
                            Else
                                rowFactureRempl.cod_produit = M_NR
                            End If

                        End If
                        rowFactureRempl.lib_lig_commande = FactMemo.Texte

                        ' The representative code is cut to M_MAX_CODE characters, and an empty
                        ' code becomes M_NR.
                        If (rowFacture.CODE_REPRESENTANT.Length > M_MAX_CODE) Then
                            rowFactureRempl.cod_commercial = rowFacture.CODE_REPRESENTANT.Substring(0, M_MAX_CODE)
                        ElseIf (rowFacture.CODE_REPRESENTANT.Length > 0 And rowFacture.CODE_REPRESENTANT.Length <= M_MAX_CODE) Then
                            rowFactureRempl.cod_commercial = rowFacture.CODE_REPRESENTANT
                        Else
                            rowFactureRempl.cod_commercial = M_NR
                        End If

                        ' cod_stat_4 carries the amount's group code, which is what tells apart
                        ' the rows produced from one memo line.
                        rowFactureRempl.cod_stat_4 = Montantd.Code_Groupe
                        ' The currency is read for each row from the per-user VB registry settings
                        ' under "PROSPER9", with "EUR" as the default.
                        rowFactureRempl.cod_devise = GetSetting("PROSPER9", "Société active", "Devise", "EUR")

                        ' Price, unit and rate fields start at zero or M_NR; the amount branch
                        ' below overwrites those it uses.
                        rowFactureRempl.prix_vente_dev = CDec(0)
                        rowFactureRempl.cod_unite_vente = M_NR
                        rowFactureRempl.mtt_fac_rist_dev = CDec(0)
                        rowFactureRempl.mtt_fac_rist = CDec(0)
                        rowFactureRempl.qte_facturee = CDec(0)
                        rowFactureRempl.taux_remise = CDec(0)
                        rowFactureRempl.taux_escompte = CDec(0)


                        ' With an invoice line, the discount applies. For amount 200 and
                        ' TAUX_REMISE 10 on an invoice, rist = 1 × 10 × 200 / 100 = 20 and net =
                        ' 200 − 20 = 180. On a credit note, rist = −20 and net = −200 − (−20) =
                        ' −180, while both brut columns keep the unsigned 200.
                        If blnFactLigne Then
                            If Not Montantd.IsMontantNull() Then

                                rowFactureRempl.mtt_fac_brut_dev = CDec(Montantd.Montant)
                                rowFactureRempl.taux_remise = CDec(rowLigneFacture.TAUX_REMISE)
                                RaiseEvent Log(Me, New Reflex_Event("Quantités (blnFactLigne): " & iQte.ToString & " - " & FactMemo.Quantite.ToString))

                                rowFactureRempl.qte_facturee = CDec(FactMemo.Quantite)
                                rowFactureRempl.mtt_fac_rist_dev = CDec(lgSigne * (rowLigneFacture.TAUX_REMISE * Montantd.Montant) / 100)

                                rowFactureRempl.mtt_fac_net_dev = CDec(lgSigne * Montantd.Montant - rowFactureRempl.mtt_fac_rist_dev)
                                rowFactureRempl.mtt_fac_brut = CDec(Montantd.Montant)
                                rowFactureRempl.mtt_fac_rist = CDec(lgSigne * (rowLigneFacture.TAUX_REMISE * Montantd.Montant) / 100)
                                rowFactureRempl.mtt_fac_net = CDec(lgSigne * Montantd.Montant - rowFactureRempl.mtt_fac_rist_dev)
                            Else
                                RaiseEvent Log(Me, New Reflex_Event("Quantités (Else): " & iQte.ToString & " - " & FactMemo.Quantite.ToString))
                                rowFactureRempl.mtt_fac_brut_dev = CDec(0)
                                rowFactureRempl.taux_remise = CDec(0)
                                rowFactureRempl.qte_facturee = CDec(FactMemo.Quantite)
                                rowFactureRempl.mtt_fac_rist_dev = CDec(0)
                                rowFactureRempl.mtt_fac_net_dev = CDec(0)
                                rowFactureRempl.mtt_fac_brut = CDec(0)
                                rowFactureRempl.mtt_fac_rist = CDec(0)
                                rowFactureRempl.mtt_fac_net = CDec(0)
                            End If
                        Else

                            ' Without an invoice line there is no discount and every amount is
                            ' signed: a credit note amount of 200 gives brut and net of −200 and a
                            ' rist of 0.
                            If Not Montantd.IsMontantNull() Then

                                rowFactureRempl.mtt_fac_brut_dev = CDec(lgSigne * Montantd.Montant)

                                rowFactureRempl.taux_remise = CDec(0)

                                rowFactureRempl.qte_facturee = CDec(FactMemo.Quantite)

                                RaiseEvent Log(Me, New Reflex_Event("Quantités (rowMontant.IsMontantNull()): " & iQte.ToString & " - " & FactMemo.Quantite.ToString))

                                rowFactureRempl.mtt_fac_rist_dev = CDec(0)

                                rowFactureRempl.mtt_fac_net_dev = CDec(lgSigne * Montantd.Montant)

                                rowFactureRempl.mtt_fac_brut = CDec(lgSigne * Montantd.Montant)

                                rowFactureRempl.mtt_fac_rist = CDec(0)

                                rowFactureRempl.mtt_fac_net = CDec(lgSigne * Montantd.Montant)

                            Else
                                RaiseEvent Log(Me, New Reflex_Event("Quantités (Else): " & iQte.ToString & " - " & FactMemo.Quantite.ToString))
                                rowFactureRempl.mtt_fac_brut_dev = CDec(0)
                                rowFactureRempl.taux_remise = CDec(0)
                                rowFactureRempl.qte_facturee = CDec(0)
                                rowFactureRempl.mtt_fac_rist_dev = CDec(0)
                                rowFactureRempl.mtt_fac_net_dev = CDec(0)
                                rowFactureRempl.mtt_fac_brut = CDec(0)
                                rowFactureRempl.mtt_fac_rist = CDec(0)
                                rowFactureRempl.mtt_fac_net = CDec(0)

                            End If
                        End If ' End If blnFactLigne


                        rowFactureRempl.poids_uni_brut = CDec(0)
                        rowFactureRempl.poids_uni_net = CDec(0)
                        rowFactureRempl.surface_uni_brute = CDec(0)
                        rowFactureRempl.surface_uni_nette = CDec(0)

                        ' A commission is computed only when an imputation exists and its
                        ' CALCUL_COMMISSIONS is "0". The base is the memo line's Total_HT (0 when
                        ' null), and the rate comes from the quote when one was found, otherwise
                        ' from the invoice; a rate of 0.05 on 1000 gives 50. Every amount row of
                        ' the memo line repeats the same base.
                        If blnImputation Then
                            If rowImputation.CALCUL_COMMISSIONS = "0" Then
                                If blnDevis Then
                                    If FactMemo.IsTotal_HTNull Then
                                        rowFactureRempl.mtt_base_commis = CDec(0)
                                    Else
                                        rowFactureRempl.mtt_base_commis = CDec(FactMemo.Total_HT)
                                    End If
                                    rowFactureRempl.mtt_commission = CDec(rowDevisOpt.TAUX_DE_COMMISSION * rowFactureRempl.mtt_base_commis)
                                Else
                                    If FactMemo.IsTotal_HTNull Then
                                        rowFactureRempl.mtt_base_commis = CDec(0)
                                    Else
                                        rowFactureRempl.mtt_base_commis = CDec(FactMemo.Total_HT)
                                    End If
                                    rowFactureRempl.mtt_commission = CDec(rowFacture.TAUX_DE_COMMISSION * rowFactureRempl.mtt_base_commis)

                                End If
                            Else
                                rowFactureRempl.mtt_base_commis = CDec(0)
                                rowFactureRempl.mtt_commission = CDec(0)
                            End If
                        Else
                            rowFactureRempl.mtt_base_commis = CDec(0)
                            rowFactureRempl.mtt_commission = CDec(0)
                        End If

                        ' Reflex dimensions that have no Prosper source get M_NR for codes and
                        ' zero for measures.
                        rowFactureRempl.cod_groupe_erp = M_NR
                        rowFactureRempl.cod_sect_activite = M_NR
                        rowFactureRempl.cod_sect_geo = M_NR

                        rowFactureRempl.axe_conf_1 = M_NR
                        rowFactureRempl.axe_conf_2 = M_NR
                        rowFactureRempl.axe_conf_3 = M_NR
                        rowFactureRempl.axe_conf_4 = M_NR
                        rowFactureRempl.axe_conf_5 = M_NR
                        rowFactureRempl.cod_categorie = M_NR
                        rowFactureRempl.cod_cl_zpar1 = M_NR
                        rowFactureRempl.cod_zone_param_c1 = M_NR
                        rowFactureRempl.mesure_conf_1 = CDec(0)
                        rowFactureRempl.mesure_conf_2 = CDec(0)
                        rowFactureRempl.mesure_conf_3 = CDec(0)
                        rowFactureRempl.mesure_conf_4 = CDec(0)
                        rowFactureRempl.mesure_conf_5 = CDec(0)


                        ' The billing-side and customer-product columns get empty strings rather
                        ' than M_NR.
                        rowFactureRempl.cod_societe_fac = "" 'Utile pour le stepping
                        rowFactureRempl.cod_pays_fac = ""
                        rowFactureRempl.cod_postal_fr_fac = ""
                        rowFactureRempl.cod_sect_geo_fac = ""
                        rowFactureRempl.cod_commercial_cli = ""
                        rowFactureRempl.cod_qualite_mat = ""
                        rowFactureRempl.cod_fam_qual = ""
                        rowFactureRempl.cod_sous_fam_qual = ""
                        rowFactureRempl.ref_prod_client = ""
                        rowFactureRempl.lib_prod_client = ""

                        ' The row is only added to DsReflex here; nothing reaches Reflex until the
                        ' single Update after all invoices.
                        DsReflex.Tables("crmk_facture").Rows.Add(rowFactureRempl)

                    Next 'fin de boucle Montant_Regroupe

                    ' A fallback row is written when the memo line produced no row or when its
                    ' amounts sum to zero. In the second case the rows already added stay, so
                    ' amounts 100 and −100 give three rows. Its values come mostly from the
                    ' invoice header and the memo line total.
                    If Not blnAuMoinsRow Or dMontant_CumuleLigne = 0 Then
                        'on crée une ligne avec une facture provenant du memo corps avec un numero de ligne à 1

                        curs_rowEnreg = curs_rowEnreg + 1

                        ' The fallback row takes the next line number of the invoice, so it never
                        ' reuses a key produced above.
                        rowFactureRempl = DsReflex._crmk_facture.NewRow()

                        rowFactureRempl.id_env = 1
                        rowFactureRempl.num_facture = Trim(rowFacture.NUMERO_DE_FACTURE)
                        rowFactureRempl.lig_facture = CShort(curs_rowEnreg)

                        If Trim(rowFacture.NUMERO_DE_FACTURE).Length > 5 Then
                            rowFactureRempl.num_bloc_data = Trim(rowFacture.NUMERO_DE_FACTURE).Substring(0, 5)
                        Else
                            rowFactureRempl.num_bloc_data = Trim(rowFacture.NUMERO_DE_FACTURE)
                        End If

                        rowFactureRempl.date_maj_record = Date.Now

                        rowFactureRempl.facture_avoir = IIf(rowFacture.TYPE_PIECE = "A", "A", "F")

                        lgSigne = IIf(rowFacture.TYPE_PIECE = "A", -1, 1)

                        rowFactureRempl.cod_societe = Trim(rowFacture.CODE_CLIENT)
                        ' cod_naf defaults to "0" and is replaced only when a found client has an
                        ' APE code.
                        rowFactureRempl.cod_naf = "0"

                        If blnClient Then
                            If rowClient.CODE_PAYS.ToUpper.Trim = "AUC" Or rowClient.CODE_PAYS.ToUpper.Trim = M_NR Then
                                rowFactureRempl.cod_pays = 0
                            Else
                                rowFactureRempl.cod_pays = rowClient.CODE_PAYS
                            End If

                            If rowClient.CODE_APE.Trim.Length > 0 Then
                                rowFactureRempl.cod_naf = GetCodeNAF(rowClient.CODE_APE, GrfClient)
                            End If

                            rowFactureRempl.cod_postal_fr = rowClient.CODE_POSTAL_FACTURATION
                            rowFactureRempl.cod_stat_1 = IIf(Trim(rowClient.CRITERE_DE_GROUPEMENT_1) = "", M_NR, rowClient.CRITERE_DE_GROUPEMENT_1)
                            rowFactureRempl.cod_stat_2 = IIf(Trim(rowClient.CRITERE_DE_GROUPEMENT_2) = "", M_NR, rowClient.CRITERE_DE_GROUPEMENT_2)
                            rowFactureRempl.cod_stat_3 = IIf(Trim(rowClient.CRITERE_DE_GROUPEMENT_3) = "", M_NR, rowClient.CRITERE_DE_GROUPEMENT_3)
                        Else
                            rowFactureRempl.cod_pays = "0"
                            rowFactureRempl.cod_naf = "0"
                            rowFactureRempl.cod_postal_fr = M_NR
                            rowFactureRempl.cod_stat_1 = M_NR
                            rowFactureRempl.cod_stat_2 = M_NR
                            rowFactureRempl.cod_stat_3 = M_NR
                        End If

                        rowFactureRempl.date_facture = IIf(IsDate(rowFacture.JOUR), String.Format(rowFacture.JOUR, "YYYY/MM/DD"), "1900/01/01")

                        ' Unlike the main branch, the payment code is always re-read from the
                        ' invoice here. The value then stays in rowCodeRegl for later rows that do
                        ' not re-read it.
                        rowCodeRegl = rowFacture.CODEREGLRow
                        rowFactureRempl.cod_echeance = M_NR
                        rowFactureRempl.cod_mode_reglem = M_NR
                        If rowCodeRegl IsNot Nothing Then
                            If blnClient AndAlso Not IsDBNull(rowClient.CODE) Then
                                If rowCodeRegl.CODE_EXTERNE.Trim.Length > 0 Then
                                    rowFactureRempl.cod_mode_reglem = Left(rowCodeRegl.CODE_EXTERNE.Trim, 3)
                                End If

                                'Echéance règlement 
                                Dim strLib_echeance As String
                                If rowCodeRegl.REPORT_FIN_DE_MOIS = "O" Then
                                    If rowCodeRegl.DELAI_DE_REPORT > 0 Then
                                        strLib_echeance = rowCodeRegl.NOMBRE_DE_JOURS.ToString & " JOURS FIN MOIS LE " & rowCodeRegl.DELAI_DE_REPORT.ToString
                                    Else
                                        strLib_echeance = rowCodeRegl.NOMBRE_DE_JOURS.ToString & " JOURS FIN MOIS"
                                    End If
                                Else
                                    strLib_echeance = rowCodeRegl.NOMBRE_DE_JOURS.ToString & " JOURS"
                                End If

                                ' As in the main branch, the last matching payment term wins, and
                                ' no match leaves M_NR.
                                For Each rowDsReflex As dscrmk_echeance.crmk_echeanceRow In DsCRMK_Echeance.crmk_echeance.Select("lib_echeance = '" & strLib_echeance & "'")
                                    rowFactureRempl.cod_echeance = rowDsReflex.cod_echeance
                                Next
                            End If
                        End If

                        rowFactureRempl.date_echeance = IIf(IsDate(rowFacture.DATE_ECHEANCE), String.Format(rowFacture("DATE_ECHEANCE"), "YYYY/MM/DD"), "1900/01/01")

                        If blnDossier Then
                            rowFactureRempl.cod_suivi_affaire = rowDossier.CODE_FABRICANT
                        Else
                            rowFactureRempl.cod_suivi_affaire = M_NR
                        End If

                        ' The family coding matches the main branch, except that family 0 always
                        ' gets sous-famille "0" instead of the memo's Type_Fabrication_3.
                        If blnDevis Then
                            rowFactureRempl.cod_famille = rowDevisOpt.TFAB1
                            ' Les sous-familles sont maintenant FINS_FC donc packagees sur 2 chiffres
                            Dim CodeSsFamillePort As String = "0"
                            If Not myDetail Is Nothing Then CodeSsFamillePort = myDetail.Infos_Details.Type_Fabrication_3

                            Select Case rowDevisOpt.TFAB1
                                Case 0 : rowFactureRempl.cod_sous_famille = "0"
                                Case 1 : rowFactureRempl.cod_sous_famille = "1" & CodeSsFamillePort
                                Case 2 : rowFactureRempl.cod_sous_famille = "2" & CodeSsFamillePort
                                Case 4 : rowFactureRempl.cod_sous_famille = "4" & CodeSsFamillePort
                                Case 3
                                    Dim SsFamillePort As String = "0"

                                    Select Case rowDevisOpt.TFAB2
                                        Case 4 : SsFamillePort = "0"
                                        Case 5 : SsFamillePort = "1"
                                        Case 6 : SsFamillePort = "2"
                                        Case 7 : SsFamillePort = "3"
                                        Case 8 : SsFamillePort = "4"
                                        Case 9 : SsFamillePort = "5"
                                    End Select
                                    rowFactureRempl.cod_sous_famille = "3" & SsFamillePort
                                Case Else
                                    rowFactureRempl.cod_famille = M_NR
                                    rowFactureRempl.cod_sous_famille = M_NR
                            End Select
                        Else
                            rowFactureRempl.cod_famille = M_NR
                            rowFactureRempl.cod_sous_famille = M_NR
                        End If

                        ' The order number comes from the invoice header's NUMERO_DE_DOSSIER
                        ' rather than from the memo line, and the order line is fixed at 1.
                        If Trim(rowFacture.NUMERO_DE_DOSSIER) <> "" Then
                            rowFactureRempl.num_commande = Trim(rowFacture.NUMERO_DE_DOSSIER)
                        Else
                            rowFactureRempl.num_commande = M_NR
                        End If

                        rowFactureRempl.lig_commande = 1
                        If blnDossier Then
                            If rowDossier.CODE_PRODUIT <> "" Then
                                rowFactureRempl.cod_produit = rowDossier.CODE_PRODUIT
                            Else
                                rowFactureRempl.cod_produit = M_NR
                            End If
                        Else
                            If rowFacture.CODE_PRODUIT <> "" Then
                                rowFactureRempl.cod_produit = rowFacture.CODE_PRODUIT
                            Else
                                rowFactureRempl.cod_produit = M_NR
                            End If

                        End If
                        ' The line label is the invoice's first comment instead of the memo text.
                        rowFactureRempl.lib_lig_commande = rowFacture.COMMENTAIRE_1

                        If (rowFacture.CODE_REPRESENTANT.Length > M_MAX_CODE) Then
                            rowFactureRempl.cod_commercial = rowFacture.CODE_REPRESENTANT.Substring(0, M_MAX_CODE)
                        ElseIf (rowFacture.CODE_REPRESENTANT.Length > 0 And rowFacture.CODE_REPRESENTANT.Length <= M_MAX_CODE) Then
                            rowFactureRempl.cod_commercial = rowFacture.CODE_REPRESENTANT
                        Else
                            rowFactureRempl.cod_commercial = M_NR
                        End If

                        ' cod_stat_4 is M_NR because this row is not tied to any amount group.
                        rowFactureRempl.cod_stat_4 = M_NR
                        rowFactureRempl.cod_devise = GetSetting("PROSPER9", "Société active", "Devise", "EUR")
                        rowFactureRempl.prix_vente_dev = CDec(0)
                        rowFactureRempl.cod_unite_vente = M_NR
                        rowFactureRempl.mtt_fac_rist_dev = CDec(0)
                        rowFactureRempl.mtt_fac_rist = CDec(0)
                        rowFactureRempl.qte_facturee = CDec(0)
                        rowFactureRempl.taux_remise = CDec(0)
                        rowFactureRempl.qte_facturee = CDec(0)
                        rowFactureRempl.mtt_fac_rist_dev = CDec(0)
                        rowFactureRempl.Item("TAUX_ESCOMPTE") = 0
                        ' The quantity is the memo line's quantity, which overrides the zeros
                        ' assigned just above.
                        rowFactureRempl.qte_facturee = FactMemo.Quantite
                        ' Amounts come from the memo line's Total_HT. With TAUX_REMISE 10 and a
                        ' Total_HT of 500 on an invoice, brut is 500, net is 500 − 50 = 450 and
                        ' rist_dev is 50; a credit note negates all three. A null total gives
                        ' zeros.
                        If blnFactLigne Then
                            If FactMemo.IsTotal_HTNull Then
                                rowFactureRempl.mtt_fac_brut = CDec(0)
                                rowFactureRempl.mtt_fac_net = CDec(0)
                                rowFactureRempl.mtt_fac_rist_dev = CDec(0)
                            Else
                                rowFactureRempl.mtt_fac_brut = CDec(lgSigne * FactMemo.Total_HT)
                                rowFactureRempl.mtt_fac_net = CDec(lgSigne * (FactMemo.Total_HT - rowLigneFacture.TAUX_REMISE * FactMemo.Total_HT / 100))
                                rowFactureRempl.mtt_fac_rist_dev = CDec(lgSigne * rowLigneFacture.TAUX_REMISE * FactMemo.Total_HT / 100)
                            End If
                        Else
                            If FactMemo.IsTotal_HTNull Then
                                rowFactureRempl.mtt_fac_brut = CDec(0)
                                rowFactureRempl.mtt_fac_net = CDec(0)
                                rowFactureRempl.mtt_fac_rist_dev = CDec(0)
                            Else
                                rowFactureRempl.mtt_fac_brut = CDec(lgSigne * FactMemo.Total_HT)

                                rowFactureRempl.mtt_fac_net = CDec(lgSigne * FactMemo.Total_HT)

                                rowFactureRempl.mtt_fac_rist_dev = CDec(0)
                            End If
                        End If
                        ' The currency gross and net columns are always 0 on fallback rows; only
                        ' the base columns carry the amounts.
                        rowFactureRempl.Item("MTT_FAC_BRUT_DEV") = 0
                        rowFactureRempl.Item("MTT_FAC_NET_DEV") = 0
                        rowFactureRempl.poids_uni_brut = CDec(0)
                        rowFactureRempl.poids_uni_net = CDec(0)
                        rowFactureRempl.surface_uni_brute = CDec(0)
                        rowFactureRempl.surface_uni_nette = CDec(0)
                        ' Fallback rows never carry a commission, whatever the imputation says.
                        rowFactureRempl.mtt_base_commis = CDec(0)
                        rowFactureRempl.mtt_commission = CDec(0)
                        rowFactureRempl.cod_groupe_erp = M_NR
                        rowFactureRempl.cod_sect_activite = M_NR
                        rowFactureRempl.cod_sect_geo = M_NR
                        rowFactureRempl.axe_conf_1 = M_NR
                        rowFactureRempl.axe_conf_2 = M_NR
                        rowFactureRempl.axe_conf_3 = M_NR
                        rowFactureRempl.axe_conf_4 = M_NR
                        rowFactureRempl.axe_conf_5 = M_NR
                        rowFactureRempl.cod_categorie = M_NR
                        rowFactureRempl.cod_cl_zpar1 = M_NR
                        rowFactureRempl.cod_zone_param_c1 = M_NR
                        rowFactureRempl.mesure_conf_1 = CDec(0)
                        rowFactureRempl.mesure_conf_2 = CDec(0)
                        rowFactureRempl.mesure_conf_3 = CDec(0)
                        rowFactureRempl.mesure_conf_4 = CDec(0)
                        rowFactureRempl.mesure_conf_5 = CDec(0)
                        rowFactureRempl.cod_societe_fac = "" 'Utile pour le stepping
                        rowFactureRempl.cod_pays_fac = ""
                        rowFactureRempl.cod_postal_fr_fac = ""
                        rowFactureRempl.cod_sect_geo_fac = ""
                        rowFactureRempl.cod_commercial_cli = ""
                        rowFactureRempl.cod_qualite_mat = ""
                        rowFactureRempl.cod_fam_qual = ""
                        rowFactureRempl.cod_sous_fam_qual = ""
                        rowFactureRempl.ref_prod_client = ""
                        rowFactureRempl.lib_prod_client = ""
                        DsReflex.Tables("crmk_facture").Rows.Add(rowFactureRempl)

                    End If
                Next

                ' Progress events fire once per invoice, after all its memo lines are done.
                Compteur += 1
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                RaiseEvent End_Traitement(Me, New Reflex_Event(Compteur))

                ' Clearing A_TRANSFERER marks the invoice as transferred; the change stays in
                ' memory until DaFactures.Update below.
                rowFacture.A_TRANSFERER = False
            Next



            RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des factures : Enregistrement..."))
            Application.DoEvents()
            ' Reflex rows are saved first and Prosper flags second. If this save fails, the flags
            ' are never written, so with blnNouveauModifier the same invoices are selected again
            ' on the next run. The earlier deletions were already committed, so those invoices
            ' stay absent from Reflex until then.
            If Not Dacrmk_facture.Update(DsReflex) Then
                RaiseEvent Log(Me, New Reflex_Event("Erreur lors de l'enregistrement  des factures dans reflex : Detail(" & DirectCast(Dacrmk_facture, claDataAdapter).ErrorMsg & ")"))
                Throw New Exception("Erreur lors de l'enregistrement  des factures : Detail(" & DirectCast(Dacrmk_facture, claDataAdapter).ErrorMsg & ")")
            End If

            ' If this update fails after Reflex succeeded, the invoices stay flagged, and the next
            ' run's duplicate check deletes and rebuilds their Reflex lines.
            If Not DaFactures.Update(DsFACTURE) Then
                RaiseEvent Log(Me, New Reflex_Event("Erreur lors de l'enregistrement  des factures dans prosper : Detail(" & DirectCast(DaFactures, claDataAdapter).ErrorMsg & ")"))
                Throw New Exception("Erreur lors de l'enregistrement  des factures : Detail(" & DirectCast(DaFactures, claDataAdapter).ErrorMsg & ")")
            End If

        Catch ex As Exception
            ' Every failure ends here, including user abandon and exhausted retries. The original
            ' message and stack trace are kept in m_Message and m_Stack, and the caller receives a
            ' generic exception without the inner one.
            m_Message = ex.Message
            m_Stack = ex.StackTrace
            Throw New Exception("Erreur lors du transfert des factures")
        Finally
            ' The Finally runs on success and on failure; it releases the datasets and adapter
            ' references and always logs the end message.
            daDevisOpt = Nothing
            daDossier = Nothing
            DsFACTURE.Dispose()
            DsReflex.Dispose()
            Dacrmk_facture = Nothing
            DaFactures = Nothing
            GrfClient = Nothing
            GrfBase = Nothing
            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des factures"))
        End Try
    End Function

End Class
