' Copies quotes from the DEVISOPT table on the base connection into the crmk_devis table on the
' Reflex connection, producing one target row per quote. MAJ_Devis first checks that the quote
' cube is active. It then loads the clients and every existing crmk_devis row, and counts the
' quotes in each five-character number block. For each block it reloads the matching DEVISOPT rows
' and replaces any target row that has the same key. It parses two memo strings to fill the codes,
' labels, cost and price totals and margins, then clears A_TRANSFERER. Progress goes out through
' events, m_Abandon is polled to stop, and both datasets are saved at the end.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports Calrevo.Data

Partial Public Class Reflex_Client

#Region "Constantes Messages"

#End Region

#Region "Evenements"

    '----- traitement des devis
    '----- log
#End Region

#Region "Transfert des Devis REFLEX"
    ''' <summary>
    ''' With blnNouveauModifier set, only rows flagged A_TRANSFERER = 1 are taken. sFiltre is
    ''' appended after an AND, so it must be a bare SQL condition on DEVISOPT columns. The function
    ''' returns True both when the cube is inactive and when the transfer completes. Any failure,
    ''' including a user abandon, is rethrown as one generic exception, with the real message and
    ''' stack kept in m_Message and m_Stack.
    ''' </summary>
    Public Function MAJ_Devis(Optional ByVal blnNouveauModifier As Boolean = False, Optional ByVal sFiltre As String = "") As Boolean

        Dim Cnx_Ods As New claDataObjectProvider(CnxReflexClient)
        Dim Cnx_Client As New claDataObjectProvider(CnxBase)
        Dim dscrmk_devis As New dscrmk_devis
        Dim drow_Devis As dscrmk_devis.crmk_devisRow
        Dim DS_Devis As New dsDevis
        Dim Sql_odsDataAdapter_Devis As claDataAdapter
        Dim Sql_ClientDataAdapter As claDataAdapter
        Dim _IdModifié As Long = 0
        ' Three-part key in the order environment id, quote number, line number, matching the
        ' values written to id_env, num_devis and lig_devis below. It is passed to Rows.Contains
        ' and Rows.Find, which need it to follow the table's primary key order.
        Dim Val_Clé(2) As Object
        Dim _NumClient As String
        Dim _NumDossier As Long = 0
        Dim _Raison As String = ""
        Dim _CodeCommercial As String = ""
        Dim _CodeFabricant As String = ""
        Dim _cpt_total As Integer = 0
        Dim _InMAJ As Boolean
        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des devis : Collecte d'informations..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des devis"))
        RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))

        ' An inactive cube is reported in the log and treated as success, so the caller carries on
        ' with nothing written.
        If Control_Cube(eTypeCube.Devis) = False Then
            RaiseEvent Log(Me, New Reflex_Event("Le cube devis n'est pas actif, il ne sera pas généré"))
            Return True
        Else
            Try
                System.Windows.Forms.Application.DoEvents()
                ' CLIENTS is loaded into the same dataset first so that c_devisOpt.CLIENTSRow can
                ' resolve each quote's client through the dataset relation later on.
                Sql_ClientDataAdapter = Cnx_Client.NewGenericDataAdapter(DS_Devis.CLIENTS)
                Sql_ClientDataAdapter.Fill(DS_Devis)

                ' This adapter serves every later per-block Fill and both Updates that write
                ' A_TRANSFERER back. The select text built here is replaced at the start of each
                ' block, but the WHERE rules it sets out are repeated there.
                Sql_ClientDataAdapter = Cnx_Client.NewGenericDataAdapter(DS_Devis.DEVISOPT)
                If blnNouveauModifier Then
                    Sql_ClientDataAdapter.SelectText &= " WHERE  A_TRANSFERER = 1 AND LEFT(NUMERO_DE_DEVIS,1) <> '*' "
                    If sFiltre.Length > 0 Then
                        Sql_ClientDataAdapter.SelectText &= " AND " & sFiltre
                    End If
                Else
                    If sFiltre.Length > 0 Then
                        Sql_ClientDataAdapter.SelectText &= " WHERE LEFT(NUMERO_DE_DEVIS,1) <> '*' AND " & sFiltre
                    End If
                End If

                Sql_ClientDataAdapter.SelectText &= " ORDER BY Id"

                ' Every existing crmk_devis row is held in memory, so each quote can be matched by
                ' key and replaced without a query per quote.
                Sql_odsDataAdapter_Devis = Cnx_Ods.NewGenericDataAdapter(dscrmk_devis.crmk_devis)
                Sql_odsDataAdapter_Devis.Fill(dscrmk_devis)

                RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des devis : Traitement..."))

                Dim l_Devis_Detail As Memo_Devis_Detail = Nothing
                Dim l_Devis_Donnees_Diverses As Memo_Devis_Donnees_Diverses = Nothing

                ' The count query runs inside CnxBase's open transaction. SqlCommand requires
                ' Transaction to be set when its connection has a pending local transaction.
                Dim MyCmd As SqlCommand = CnxBase.SQLConnection.CreateCommand
                MyCmd.Transaction = CnxBase.SQLTransaction
                If blnNouveauModifier Then
                    ' Counts quotes per block, a block being the first five characters of the
                    ' left-trimmed quote number. For example, "12345-01" and "12345-02" give one
                    ' row with CNT 2 and BLOC "12345". Numbers starting with '*' are excluded here
                    ' and in every later load.
                    MyCmd.CommandText = "SELECT DISTINCT COUNT(*) AS CNT, SubString(LTRIM(NUMERO_DE_DEVIS),1,5) AS BLOC FROM DEVISOPT WHERE A_TRANSFERER = 1 AND LEFT(NUMERO_DE_DEVIS,1) <> '*' "
                    If sFiltre.Length > 0 Then
                        MyCmd.CommandText &= " AND " & sFiltre
                    End If
                    MyCmd.CommandText &= " GROUP BY SubString(LTRIM(NUMERO_De_DEVIS),1,5)"
                Else
                    MyCmd.CommandText = "SELECT DISTINCT COUNT(*) AS CNT, SubString(LTRIM(NUMERO_DE_DEVIS),1,5) AS BLOC FROM DEVISOPT WHERE LEFT(NUMERO_DE_DEVIS,1) <> '*' "
                    If sFiltre.Length > 0 Then
                        MyCmd.CommandText &= " AND  " & sFiltre
                    End If
                    MyCmd.CommandText &= " GROUP BY SubString(LTRIM(NUMERO_De_DEVIS),1,5)"
                End If
                Dim dto_reader As SqlDataReader = MyCmd.ExecuteReader

                Dim _nb_devis As Integer = 0

                Dim lstNumTousBlocs As New List(Of String)

                ' The sum of CNT gives the total used for the progress maximum. The BLOC values
                ' are kept in the order the reader returns them and drive the main loop.
                While dto_reader.Read
                    '
                    ' compteur des lignes récupérées avec la requete qui ramène la somme des nouveaux et modifiés
                    _nb_devis += dto_reader.Item("CNT")
                    '
                    ' code du bloc
                    lstNumTousBlocs.Add(CStr(dto_reader.Item("BLOC")))
                End While

                ' The reader is closed before the adapters issue further commands on the same
                ' connection, which SqlClient refuses while a reader is still open on it.
                dto_reader.Close()
                MyCmd.Dispose()

                ' The maximum is set one above the quote count.
                RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(_nb_devis + 1))
                RaiseEvent Log(Me, New Reflex_Event("Nombre de devis à tranférer : " & _nb_devis.ToString))

                If blnNouveauModifier And _nb_devis <= 1000 Then
                Else
                End If

                RaiseEvent Start_Traitement(Me, New Reflex_Event(0))

                Dim _bIs_Modifié As Boolean = False

                ' Loading block by block keeps only one block of DEVISOPT rows, with their memo
                ' columns, in memory at a time.
                For Each _NumBloc As String In lstNumTousBlocs

                    'Quitter le traitement
                    If m_Abandon Then
                        Throw New Exception("Abandon Utilisateur")
                    End If

                    ' Saves the A_TRANSFERER changes of the previous block before Clear discards
                    ' those rows. On the first block nothing is pending yet. Moving this after
                    ' Clear would lose the flags of every block except the last.
                    If Not Sql_ClientDataAdapter.Update(DS_Devis) Then
                        Throw New Exception("Erreur lors de la mise à jour dans prosper : Detail (" & Sql_ClientDataAdapter.ErrorMsg & ")")
                    End If
                    DS_Devis.DEVISOPT.Clear()
                    ' The block code has its quotes doubled and is matched as a prefix of the
                    ' left-trimmed number. The same '*', A_TRANSFERER and sFiltre conditions as
                    ' the count query are applied, so a block loads the rows that were counted for
                    ' it.
                    Sql_ClientDataAdapter.SelectText = "SELECT  * FROM DEVISOPT WHERE LEFT(NUMERO_DE_DEVIS,1) <> '*'  AND LTRIM(NUMERO_De_DEVIS) LIKE '" & _NumBloc.Replace("'", "''") & "%'"

                    If blnNouveauModifier Then
                        Sql_ClientDataAdapter.SelectText &= " AND A_TRANSFERER = 1 "
                    Else
                    End If

                    If sFiltre.Length > 0 Then
                        Sql_ClientDataAdapter.SelectText &= " AND " & sFiltre
                    End If
                    Sql_ClientDataAdapter.SelectText &= " ORDER BY Id"
                    RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des devis : Lecture du Bloc " & _NumBloc))
                    ' Charger le bloc en cours
                    Sql_ClientDataAdapter.Fill(DS_Devis)
                    RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des devis : Traitement..."))

                    ' A block that returns no rows is skipped, and the blocks after it are still
                    ' processed.
                    If DS_Devis.DEVISOPT.Rows.Count = 0 Then
                        Continue For
                    End If

                    ' Each DEVISOPT row yields exactly one crmk_devis row with line number 1.
                    For Each c_devisOpt As dsDevis.DEVISOPTRow In DS_Devis.DEVISOPT.Rows

                        RaiseEvent Log(Me, New Reflex_Event("Transfert du devis : " & c_devisOpt.NUMERO_DE_DEVIS))
                        System.Windows.Forms.Application.DoEvents()
                        _IdModifié = c_devisOpt.Id

                        ' TEST SI QUITTER
                        If m_Abandon Then
                            Throw New Exception("Abandon Utilisateur")
                        End If

                        ' The key ("1", number, 1) matches the row built below. An existing target
                        ' row is deleted and a new one is added, and Update turns this into a
                        ' delete plus an insert. If the same number comes twice in one run,
                        ' deleting the row added earlier removes it outright, so the later row
                        ' wins.
                        Val_Clé(0) = "1"
                        Val_Clé(1) = c_devisOpt.NUMERO_DE_DEVIS
                        Val_Clé(2) = 1

                        If dscrmk_devis.crmk_devis.Rows.Contains(Val_Clé) Then
                            dscrmk_devis.crmk_devis.Rows.Find(Val_Clé).Delete()
                        End If

                        ' Both memo parsers are created once and reused for every quote.
                        If l_Devis_Detail Is Nothing Then l_Devis_Detail = New Memo_Devis_Detail
                        If l_Devis_Donnees_Diverses Is Nothing Then l_Devis_Donnees_Diverses = New Memo_Devis_Donnees_Diverses

                        ' For each quote the order is Reset, then the memo text in Chaine, then
                        ' Lecture. The properties read below come from the parsed text.
                        l_Devis_Detail.Reset()
                        l_Devis_Detail.Chaine = c_devisOpt.DETAIL_DU_DEVIS
                        l_Devis_Detail.Lecture()

                        l_Devis_Donnees_Diverses.Reset()
                        l_Devis_Donnees_Diverses.Chaine = c_devisOpt.DONNEES_DIVERSES
                        l_Devis_Donnees_Diverses.Lecture()

                        If Trim(Lecture_fichier_Opt.NumDossier) > "" Then

                        End If

                        drow_Devis = dscrmk_devis.crmk_devis.Newcrmk_devisRow

                        drow_Devis.id_env = 1

                        drow_Devis.num_devis = c_devisOpt.NUMERO_DE_DEVIS
                        drow_Devis.lig_devis = 1

                        ' num_bloc_data takes the first five characters of the untrimmed number,
                        ' for example "123456" becomes "12345". A number of five characters or
                        ' fewer is kept whole.
                        If c_devisOpt.NUMERO_DE_DEVIS.Length > 5 Then
                            drow_Devis.num_bloc_data = c_devisOpt.NUMERO_DE_DEVIS.Substring(0, 5)
                        Else
                            drow_Devis.num_bloc_data = c_devisOpt.NUMERO_DE_DEVIS
                        End If

                        drow_Devis.annule = 0
                        drow_Devis.date_maj_record = Date.Now
                        drow_Devis.num_affaire = ""
                        drow_Devis.lig_affaire = 0
                        drow_Devis.lib_affaire = ""

                        drow_Devis.cod_commercial_cli = ""
                        drow_Devis.cod_societe = c_devisOpt.CODE_CLIENT

                        ' Text values are cut to fixed widths: 20 for the client reference, 15 for
                        ' the product, 50 for each label and 3 for the deviser, commercial and
                        ' maker codes.
                        If l_Devis_Donnees_Diverses.Raison_Sociale.Length > 20 Then
                            drow_Devis.reference_client = l_Devis_Donnees_Diverses.Raison_Sociale.Substring(0, 20)
                        Else
                            drow_Devis.reference_client = l_Devis_Donnees_Diverses.Raison_Sociale
                        End If

                        drow_Devis.cod_type_produit = M_NR

                        ' A blank product code is stored as M_NR rather than as an empty string.
                        If Trim(l_Devis_Donnees_Diverses.Code_Produit) = "" Then
                            drow_Devis.cod_produit = M_NR
                        ElseIf l_Devis_Donnees_Diverses.Code_Produit.Length > 15 Then
                            drow_Devis.cod_produit = l_Devis_Donnees_Diverses.Code_Produit.Substring(0, 15)
                        Else
                            drow_Devis.cod_produit = l_Devis_Donnees_Diverses.Code_Produit
                        End If

                        If l_Devis_Donnees_Diverses.Libelle_1.Length > 50 Then
                            drow_Devis.lib_devis_1 = l_Devis_Donnees_Diverses.Libelle_1.Substring(0, 50)
                        Else
                            drow_Devis.lib_devis_1 = l_Devis_Donnees_Diverses.Libelle_1

                        End If

                        If l_Devis_Donnees_Diverses.Libelle_2.Length > 50 Then
                            drow_Devis.lib_devis_2 = l_Devis_Donnees_Diverses.Libelle_2.Substring(0, 50)
                        Else
                            drow_Devis.lib_devis_2 = l_Devis_Donnees_Diverses.Libelle_2

                        End If

                        drow_Devis.zone_param_znum1 = 0
                        drow_Devis.zone_param_znum2 = 0.0
                        drow_Devis.zone_param_znum3 = 0.0

                        ' Date_Devis is used only when IsDate accepts it; otherwise the 1900/01/01
                        ' placeholder is stored. The other dates in the next lines are always
                        ' 1900/01/01.
                        drow_Devis.date_modification = CDate(IIf(IsDate(l_Devis_Donnees_Diverses.Date_Devis), String.Format(l_Devis_Donnees_Diverses.Date_Devis, "yyyy/MM/dd"), "1900/01/01"))
                        drow_Devis.date_fin_validite = Date.Parse("1900/01/01")
                        drow_Devis.date_decision = Date.Parse("1900/01/01")
                        drow_Devis.date_edition = Date.Parse("1900/01/01")
                        drow_Devis.date_remise_prix = Date.Parse("1900/01/01")

                        ' Lecture_fichier_Opt and Lecture_Détail_Dossier are not assigned in this
                        ' method, so these fields take whatever those members hold when the loop
                        ' reaches each quote.
                        If Not Lecture_fichier_Opt.DtOuvDossier Is Nothing Then
                            drow_Devis.date_commande = CDate(IIf(IsDate(Lecture_fichier_Opt.DtOuvDossier), String.Format(Lecture_fichier_Opt.DtOuvDossier, "yyyy/MM/dd"), "1900/01/01"))
                        Else
                            drow_Devis.date_commande = Date.Parse("1900/01/01")
                        End If

                        drow_Devis.num_dossier = Trim(c_devisOpt.NUMERO_DE_DOSSIER)

                        If l_Devis_Donnees_Diverses.Code_Deviseur.Length > 3 Then
                            drow_Devis.cod_deviseur = Trim(l_Devis_Donnees_Diverses.Code_Deviseur.Substring(0, 3))
                        Else
                            drow_Devis.cod_deviseur = Trim(l_Devis_Donnees_Diverses.Code_Deviseur)
                        End If

                        If l_Devis_Donnees_Diverses.Code_Representant.Length > 3 Then
                            drow_Devis.cod_commercial = Trim(l_Devis_Donnees_Diverses.Code_Representant.Substring(0, 3))
                        Else
                            drow_Devis.cod_commercial = Trim(l_Devis_Donnees_Diverses.Code_Representant)
                        End If

                        ' A null maker code gives M_NR for both the maker and the follow-up code.
                        ' Otherwise both get the same trimmed value of at most 3 characters.
                        If Not Lecture_Détail_Dossier.CodeFabricant Is Nothing Then
                            If Lecture_Détail_Dossier.CodeFabricant.Length > 3 Then
                                drow_Devis.cod_fabricant = Trim(Lecture_Détail_Dossier.CodeFabricant.Substring(0, 3))
                                drow_Devis.cod_suivi_affaire = Trim(Lecture_Détail_Dossier.CodeFabricant.Substring(0, 3))
                            Else
                                drow_Devis.cod_fabricant = Trim(Lecture_Détail_Dossier.CodeFabricant)
                                drow_Devis.cod_suivi_affaire = Trim(Lecture_Détail_Dossier.CodeFabricant)
                            End If
                        Else

                            drow_Devis.cod_fabricant = M_NR
                            drow_Devis.cod_suivi_affaire = M_NR
                        End If

                        drow_Devis.cod_etat_dev = M_NR
                        drow_Devis.cod_motif_eta_dev = M_NR

                        ' The currency is read from the per-user VB registry settings through
                        ' GetSetting, defaulting to "EUR". It is read again for every quote.
                        drow_Devis.cod_devise = GetSetting("PROSPER9", "Société active", "Devise", "EUR")

                        drow_Devis.cod_remise_prix = M_NR
                        drow_Devis.cod_unite_plus = "MIL"
                        drow_Devis.qte_devisee = c_devisOpt.QUANTITE_DEVISEE

                        drow_Devis.qte_remise_prix = 0.0
                        drow_Devis.qte_unite_plus = c_devisOpt.QUANTITE_SUPP
                        drow_Devis.p_rev_matiere = 0.0
                        drow_Devis.p_rev_fabrication = 0.0
                        drow_Devis.p_rev_total = 0.0
                        drow_Devis.p_rev_sous_trait = 0.0

                        ' Cost totals are computed only when the memo version is 119 or more;
                        ' older memos give a p_rev_total of 0. CDbl throws on a version that is
                        ' not numeric, and the outer Catch turns that into the generic error.
                        If CDbl(l_Devis_Detail.Numero_Version) >= 119 Then

                            ' When syntheses exist, the first character of Code_Regroupement picks
                            ' the cost bucket: 1 for material, 2 for manufacturing, 3 for
                            ' subcontracting. Every synthesis with a sale price adds its fixed
                            ' plus variable cost to the total. For example, fixed 10 and variable
                            ' 5 with code "2A" add 15 to fabrication and 15 to the total, while
                            ' code "9" adds 15 to the total only.
                            If l_Devis_Detail.Syntheses.Count > 0 Then
                                For Each Val As Memo_Devis_Synthese In l_Devis_Detail.Syntheses
                                    If Not IsDBNull(Val.Total_Prix_Vente) Then
                                        Dim _Flag As String = ""

                                        If Val.Code_Regroupement.Length > 0 Then
                                            _Flag = Val.Code_Regroupement.Substring(0, 1)
                                        End If

                                        Dim _CoutFixe As Double
                                        Dim _CoutVariable As Double

                                        If IsDBNull(Val.Couts_Fixe) Then
                                            _CoutFixe = 0.0
                                        Else
                                            _CoutFixe = Val.Couts_Fixe
                                        End If

                                        If IsDBNull(Val.Couts_Variable) Then
                                            _CoutVariable = 0.0
                                        Else
                                            _CoutVariable = Val.Couts_Variable
                                        End If

                                        Select Case _Flag
                                            Case "1"
                                                drow_Devis.p_rev_matiere += _CoutFixe + _CoutVariable
                                            Case "2"
                                                drow_Devis.p_rev_fabrication += _CoutFixe + _CoutVariable
                                            Case "3"
                                                drow_Devis.p_rev_sous_trait += _CoutFixe + _CoutVariable
                                            Case Else
                                                drow_Devis.p_rev_sous_trait = drow_Devis.p_rev_sous_trait
                                        End Select

                                        drow_Devis.p_rev_total += _CoutFixe + _CoutVariable
                                    End If
                                Next
                            Else

                                ' Without syntheses, only detailed costs whose Flag ends in "0"
                                ' add their Cout_Total to the total. For example, "10" and "0"
                                ' count while "01" does not. An empty Flag is skipped, and the
                                ' material and manufacturing buckets stay at 0 on this path.
                                For Each Val As Memo_Devis_Cout_Detaille In l_Devis_Detail.Couts_Detailles
                                    If Val.Flag.Length > 1 Then
                                        Select Case Val.Flag.Substring(Val.Flag.Length - 1, 1)
                                            Case "0"
                                                If Not IsDBNull(Val.Cout_Total) Then
                                                    drow_Devis.p_rev_total += Val.Cout_Total
                                                Else
                                                    drow_Devis.p_rev_total += 0
                                                End If
                                        End Select
                                    ElseIf Val.Flag.Length = 1 Then
                                        If Val.Flag = "0" Then
                                            If Not IsDBNull(Val.Cout_Total) Then
                                                drow_Devis.p_rev_total += Val.Cout_Total
                                            Else
                                                drow_Devis.p_rev_total += 0
                                            End If
                                        End If

                                    End If

                                Next
                            End If

                        Else
                            drow_Devis.p_rev_total = 0.0
                        End If

                        drow_Devis.p_rev_port = 0.0
                        drow_Devis.p_rev_frais = 0.0
                        drow_Devis.p_ven_matiere = 0.0
                        drow_Devis.p_ven_fabrication = 0.0
                        drow_Devis.p_ven_total = 0.0

                        ' The selling total is the variant's price to transmit when it is present,
                        ' and stays 0 otherwise.
                        If Not IsDBNull(l_Devis_Detail.Infos_Variante.Prix_A_Transmettre) Then
                            drow_Devis.p_ven_total = l_Devis_Detail.Infos_Variante.Prix_A_Transmettre
                        End If

                        drow_Devis.p_ven_sous_trait = 0.0
                        drow_Devis.p_ven_port = 0.0
                        drow_Devis.p_ven_marge_sup = 0.0
                        drow_Devis.p_remis_total = 0.0
                        drow_Devis.p_negocie_total = 0.0
                        drow_Devis.p_remis_qrp = 0.0
                        drow_Devis.p_negocie_qrp = 0.0
                        drow_Devis.mtt_commission = 0.0

                        ' Commission is the sum of its fixed and variable parts, and is set only
                        ' when both are present; otherwise it stays 0.
                        If Not IsDBNull(l_Devis_Detail.Infos_Details.Charges_Commission_Fixe) And Not IsDBNull(l_Devis_Detail.Infos_Details.Charges_Commission_Variable) Then
                            drow_Devis.mtt_commission = l_Devis_Detail.Infos_Details.Charges_Commission_Fixe + l_Devis_Detail.Infos_Details.Charges_Commission_Variable
                        End If


                        ' Worked example: sale 1000, cost total 700, commission 50 gives a
                        ' commercial margin of 250. With material 300 and subcontracting 100, the
                        ' gross margin is 1000 - 400 = 600. The gross margin ignores manufacturing
                        ' cost and commission.
                        drow_Devis.marge_ciale = 0.0
                        If Not IsDBNull(drow_Devis.p_ven_total) And Not IsDBNull(drow_Devis.p_rev_total) Then
                            drow_Devis.marge_ciale = drow_Devis.p_ven_total - (drow_Devis.p_rev_total + drow_Devis.mtt_commission)
                        End If

                        drow_Devis.marge_brute = 0.0
                        If Not IsDBNull(drow_Devis.p_ven_total) And Not IsDBNull(drow_Devis.p_rev_total) Then
                            drow_Devis.marge_brute = drow_Devis.p_ven_total - (drow_Devis.p_rev_matiere + drow_Devis.p_rev_sous_trait)
                        End If

                        ' p_ven_qplus is assigned only when a supplement price exists. Otherwise
                        ' the new row keeps that column's default.
                        If Not IsDBNull(l_Devis_Detail.Infos_Variante.Prix_Supplements) Then
                            drow_Devis.p_ven_qplus = l_Devis_Detail.Infos_Variante.Prix_Supplements
                        End If

                        drow_Devis.p_remis_qplus = 0
                        drow_Devis.p_negocie_qplus = 0
                        drow_Devis.p_rev_frais1 = 0
                        drow_Devis.p_ven_frais1 = 0
                        drow_Devis.p_remis_frais1 = 0
                        drow_Devis.p_negocie_frais1 = 0
                        drow_Devis.p_rev_frais2 = 0
                        drow_Devis.p_ven_frais2 = 0
                        drow_Devis.p_remis_frais2 = 0
                        drow_Devis.p_negocie_frais2 = 0
                        drow_Devis.axe_conf_1 = ""
                        drow_Devis.axe_conf_2 = ""
                        drow_Devis.axe_conf_3 = ""
                        drow_Devis.axe_conf_4 = ""
                        drow_Devis.axe_conf_5 = ""
                        drow_Devis.cod_cl_zpar1 = M_NR

                        drow_Devis.cod_naf = "0"
                        drow_Devis.representatif = 1
                        drow_Devis.renouvellement = 0
                        drow_Devis.cod_groupe_erp = M_NR
                        drow_Devis.cod_motif_eta_dev = M_NR
                        drow_Devis.cod_pays = "0"
                        drow_Devis.cod_postal_fr = M_NR


                        ' The client comes through the dataset relation. When there is none, the
                        ' defaults set just above stay in place: country "0", NAF "0" and postal
                        ' code M_NR.
                        Dim l_Client As dsDevis.CLIENTSRow = c_devisOpt.CLIENTSRow
                        If Not l_Client Is Nothing Then
                            With l_Client
                                ' The country codes "AUC" and M_NR, compared trimmed and
                                ' upper-cased, are both stored as "0". Any other code is stored as
                                ' given.
                                If .CODE_PAYS.ToUpper.Trim = "AUC" Or .CODE_PAYS.ToUpper.Trim = M_NR Then
                                    drow_Devis.cod_pays = "0"
                                Else
                                    drow_Devis.cod_pays = .CODE_PAYS
                                End If
                                If .CODE_APE.Trim.Length > 0 Then
                                    ' The APE code is converted to a NAF code through GetCodeNAF
                                    ' on the Reflex connection. A blank APE code keeps the default
                                    ' NAF "0".
                                    drow_Devis.cod_naf = GetCodeNAF(.CODE_APE, Cnx_Ods)
                                Else
                                    'le code ape peut être absent dans ce cas là on donne une valeur par défaut
                                End If
                                drow_Devis.cod_postal_fr = .CODE_POSTAL_FACTURATION
                            End With
                        End If

                        drow_Devis.cod_sect_activite = M_NR
                        drow_Devis.cod_sect_geo = M_NR
                        ' Only ETAT 3 marks the quote as accepted.
                        If c_devisOpt.ETAT = 3 Then
                            drow_Devis.devis_accepte = 1
                        Else
                            drow_Devis.devis_accepte = 0
                        End If
                        drow_Devis.mesure_conf_1 = 0
                        drow_Devis.mesure_conf_2 = 0
                        drow_Devis.mesure_conf_3 = 0
                        drow_Devis.mesure_conf_4 = 0
                        drow_Devis.mesure_conf_5 = 0
                        drow_Devis.cod_categorie = M_NR

                        ' Added rows stay in memory until the Update after the loop. The counters
                        ' advance once per quote, and End_Traitement receives the running total.
                        dscrmk_devis.crmk_devis.Addcrmk_devisRow(drow_Devis)
                        _cpt_total += 1
                        RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                        RaiseEvent End_Traitement(Me, New Reflex_Event(_cpt_total))

                        ' The flag is cleared only in DS_Devis. It reaches the database through
                        ' the Update at the start of the next block, or through the final Update
                        ' for the last block.
                        c_devisOpt.A_TRANSFERER = False

                    Next
                Next

                RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des devis : Enregistrement..."))
                System.Windows.Forms.Application.DoEvents()
                ' All crmk_devis deletes and inserts from every block are written in this single
                ' Update. The Update after it writes the flags of the last block.
                If Not Sql_odsDataAdapter_Devis.Update(dscrmk_devis) Then
                    Throw New Exception("Erreur lors de l'enregistrement des devis : Detail (" & Sql_odsDataAdapter_Devis.ErrorMsg & ")")
                End If

                If Not Sql_ClientDataAdapter.Update(DS_Devis) Then
                    Throw New Exception("Erreur lors de la mise à jour dans prosper : Detail (" & Sql_ClientDataAdapter.ErrorMsg & ")")
                End If


            Catch ex As Exception
                ' User abandons and data errors alike end here. The caller only sees the generic
                ' message, so the details must be read from m_Message and m_Stack.
                m_Message = ex.Message
                m_Stack = ex.StackTrace
                Throw New Exception("Erreur lors de la création des devis")
            Finally
                ' Runs on success and on failure alike: both datasets are disposed, the references
                ' are released and the end of the transfer is logged.
                DS_Devis.Dispose()
                dscrmk_devis.Dispose()
                Sql_odsDataAdapter_Devis = Nothing
                Cnx_Ods = Nothing
                Cnx_Client = Nothing
                RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des devis"))
            End Try
            ' Reached only when no exception was thrown, so True here means every block was
            ' processed and both saves succeeded.
            Return True
        End If
    End Function

#End Region
End Class
