' Fills reference tables of the destination database on the CnxReflexClient connection, one public
' method per table, and reports progress through the class's Affiche_Traitement, Log and counter
' events. MAJ_Fabricant and MAJ_Deviseur read the PERSO staff table on CnxBase, keep the rows
' flagged 'O' in the FABRICANT or DEVISEUR column, and turn each one into a code and label row.
' The other methods write a single row. Every method first adds a default row built from M_NR and
' M_LIB_NR, then calls Update on the adapter bound to the destination table. All share one error
' path: the cause is kept in m_Message and m_Stack and a new exception with a French message is
' thrown, while the Finally block disposes the datasets and logs the end of the step.
Imports Calrevo.Data

Partial Public Class Reflex_Client

#Region " Déclarations "


#End Region

#Region " Membres "

    ''' <summary>
    ''' Adds a default row to crmk_fabricant, plus one row per staff member whose FABRICANT column
    ''' is 'O'. For example, two flagged PERSO rows give three new rows, and the counter runs from 0
    ''' to 2 because the default row does not advance it.
    ''' </summary>
    Public Function MAJ_Fabricant() As Boolean

        Dim dtaData As claDataAdapter
        ' The destination provider on CnxReflexClient receives the rows; the source provider on
        ' CnxBase supplies PERSO.
        Dim dopDestData As New claDataObjectProvider(CnxReflexClient)
        Dim dopSrceData As New claDataObjectProvider(CnxBase)

        Dim dstReflex As dscrmk_fabricant
        Dim dstReflexRow As dscrmk_fabricant.crmk_fabricantRow

        Dim dstVolumax As New dsPersonnels
        Dim dtrVolumax As dsPersonnels.PERSORow

        Dim aExc As Exception

        ' The dataset is created before the Try, so the Dispose in Finally always has an object,
        ' even when the first Fill fails.
        dstReflex = New dscrmk_fabricant

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des fabricants.."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des fabricants"))
        Try

            ' Lets the Windows Forms message loop handle pending messages, such as repainting the
            ' label set by Affiche_Traitement, before the database work blocks the thread.
            System.Windows.Forms.Application.DoEvents()

            ' The adapter serves the source read first; the same variable is then pointed at the
            ' destination adapter.
            dtaData = dopSrceData.NewGenericDataAdapter(dstVolumax.PERSO)

            dtaData.Fill(dstVolumax)

            ' Reassigning dtaData here matters because the final Update uses whatever adapter this
            ' variable holds. If these steps were swapped, Update would run on the PERSO adapter
            ' instead.
            dtaData = dopDestData.NewGenericDataAdapter(dstReflex.crmk_fabricant)

            ' Loads the rows already in the destination. If the typed table defines a key on
            ' cod_fabricant, adding a code already loaded makes Rows.Add throw, and the Catch
            ' turns that into the generic error.
            dtaData.Fill(dstReflex)

            ' The counter is reset before its maximum is set, so a listener starts from zero for
            ' each step.
            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            ' The maximum counts only the staff rows passing the FABRICANT filter, which are the
            ' rows that advance the counter.
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(dstVolumax.PERSO.Select("FABRICANT = 'O'").Length))

            RaiseEvent Log(Me, New Reflex_Event("Nombre de fabricants à tranférer : " & dstVolumax.PERSO.Rows.Count.ToString))

            ' Every method in this file writes this default row, built from M_NR and M_LIB_NR. It
            ' is added before the staff rows and does not advance the counter.
            dstReflexRow = dstReflex.crmk_fabricant.Newcrmk_fabricantRow

            dstReflexRow.cod_fabricant = M_NR
            ' The timestamp is taken for each row, so the rows of one run can carry slightly
            ' different times.
            dstReflexRow.date_maj_record = Date.Now
            dstReflexRow.id_env = 1
            dstReflexRow.lib_fabricant = M_LIB_NR

            dstReflex.crmk_fabricant.Rows.Add(dstReflexRow)

            ' Select returns the filtered DataRow array, and For Each casts each element to
            ' PERSORow. Rows not matching the FABRICANT filter never reach the loop body.
            For Each dtrVolumax In dstVolumax.PERSO.Select("FABRICANT = 'O'")

                ' Yields to the message loop once per staff row, so counter updates stay visible
                ' during long loops.
                System.Windows.Forms.Application.DoEvents()

                dstReflexRow = dstReflex.crmk_fabricant.Newcrmk_fabricantRow

                ' Cuts the trimmed code to M_MAX_CODE characters. For example, with a limit of 5,
                ' "  ABCDEFG " trims to "ABCDEFG" (7 characters) and is stored as "ABCDE", while
                ' "ABC" is stored unchanged.
                If Trim(dtrVolumax.CODE).Length > M_MAX_CODE Then
                    dstReflexRow.cod_fabricant = Trim(dtrVolumax.CODE).Substring(0, M_MAX_CODE)
                Else
                    dstReflexRow.cod_fabricant = Trim(dtrVolumax.CODE)
                End If

                dstReflexRow.date_maj_record = Date.Now
                dstReflexRow.id_env = 1

                ' When both name parts are blank, the label falls back to the raw CODE, which is
                ' neither trimmed nor cut. Otherwise the parts are joined untrimmed: NOM "DUPONT"
                ' with PRENOM "Jean" gives "DUPONT Jean", and NOM "DUPONT" with an empty PRENOM
                ' gives "DUPONT " with a trailing space.
                If Trim(dtrVolumax.NOM & dtrVolumax.PRENOM) = "" Then
                    dstReflexRow.lib_fabricant = dtrVolumax.CODE
                Else
                    dstReflexRow.lib_fabricant = dtrVolumax.NOM & " " & dtrVolumax.PRENOM
                End If

                dstReflex.crmk_fabricant.Rows.Add(dstReflexRow)

                ' One increment per flagged staff row, so the counter ends at the maximum set
                ' above.
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            Next

            ' Update runs only after the whole loop. Any exception earlier skips it, so none of
            ' this step's rows reach the destination.
            dtaData.Update(dstReflex)

        Catch aExc
            ' The cause survives only in m_Message and m_Stack. The exception thrown next carries
            ' just a French message and no inner exception, so callers must read these fields to
            ' learn what failed.
            m_Message = aExc.Message
            m_Stack = aExc.StackTrace
            Throw New Exception("Erreur lors de la création des fabricants")
        Finally

            ' Finally runs on success and on failure, so both datasets are disposed and the
            ' end-of-step message is logged even when the error is rethrown.
            dstReflex.Dispose()
            dstVolumax.Dispose()

            dtaData = Nothing
            dopDestData = Nothing
            dopSrceData = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des fabricants"))

        End Try

    End Function
    ''' <summary>
    ''' Follows the same flow as MAJ_Fabricant, filtered on the DEVISEUR column, with two
    ''' differences: the code is trimmed but not cut to M_MAX_CODE, and the fallback label is the
    ''' trimmed code.
    ''' </summary>
    Public Function MAJ_Deviseur() As Boolean

        Dim dtaData As claDataAdapter
        Dim dopDestData As New claDataObjectProvider(CnxReflexClient)
        Dim dopSrceData As New claDataObjectProvider(CnxBase)

        Dim dstReflex As dscrmk_deviseur
        Dim dstReflexRow As dscrmk_deviseur.crmk_deviseurRow

        Dim dstVolumax As New dsPersonnels
        Dim dtrVolumax As dsPersonnels.PERSORow

        Dim aExc As Exception

        dstReflex = New dscrmk_deviseur

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des deviseurs.."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des deviseurs"))
        Try

            System.Windows.Forms.Application.DoEvents()

            ' The staff table is read again here rather than shared with MAJ_Fabricant, because
            ' each method builds and disposes its own dsPersonnels.
            dtaData = dopSrceData.NewGenericDataAdapter(dstVolumax.PERSO)

            dtaData.Fill(dstVolumax)

            dtaData = dopDestData.NewGenericDataAdapter(dstReflex.crmk_deviseur)

            dtaData.Fill(dstReflex)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            ' The maximum counts only the staff rows passing the DEVISEUR filter, which are the
            ' rows that advance the counter.
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(dstVolumax.PERSO.Select("DEVISEUR = 'O'").Length))

            RaiseEvent Log(Me, New Reflex_Event("Nombre de deviseurs à tranférer : " & dstVolumax.PERSO.Rows.Count.ToString))

            dstReflexRow = dstReflex.crmk_deviseur.Newcrmk_deviseurRow

            dstReflexRow.cod_deviseur = M_NR
            dstReflexRow.date_maj_record = Date.Now
            dstReflexRow.id_env = 1
            dstReflexRow.lib_deviseur = M_LIB_NR

            dstReflex.crmk_deviseur.Rows.Add(dstReflexRow)

            For Each dtrVolumax In dstVolumax.PERSO.Select("DEVISEUR = 'O'")

                System.Windows.Forms.Application.DoEvents()

                dstReflexRow = dstReflex.crmk_deviseur.Newcrmk_deviseurRow

                ' The code is trimmed only; no length cut is applied, unlike cod_fabricant.
                dstReflexRow.cod_deviseur = Trim(dtrVolumax.CODE)
                dstReflexRow.date_maj_record = Date.Now
                dstReflexRow.id_env = 1

                ' Example: NOM "" and PRENOM " " join to " ", which trims to empty, so the label
                ' becomes the trimmed CODE.
                If Trim(dtrVolumax.NOM & dtrVolumax.PRENOM) = "" Then
                    dstReflexRow.lib_deviseur = Trim(dtrVolumax.CODE)
                Else
                    dstReflexRow.lib_deviseur = dtrVolumax.NOM & " " & dtrVolumax.PRENOM
                End If

                dstReflex.crmk_deviseur.Rows.Add(dstReflexRow)

                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            Next

            ' This is a single write for the whole step; a failure on any staff row before it
            ' leaves crmk_deviseur without this run's rows.
            dtaData.Update(dstReflex)

        Catch aExc
            m_Message = aExc.Message
            m_Stack = aExc.StackTrace
            Throw New Exception("Erreur lors de la création des deviseurs")
        Finally

            dstReflex.Dispose()
            ' dstVolumax is created at its declaration, so it is never Nothing when disposed here.
            dstVolumax.Dispose()

            dtaData = Nothing
            dopDestData = Nothing
            dopSrceData = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des deviseurs"))

        End Try

    End Function
    ''' <summary>
    ''' Writes only the default M_NR/M_LIB_NR row into crmk_type_produit. The counter maximum is
    ''' fixed at 1 and reached by the single increment.
    ''' </summary>
    Public Function MAJ_Type_Produit() As Boolean

        Dim dtaData As claDataAdapter
        Dim dopDestData As New claDataObjectProvider(CnxReflexClient)
        Dim dopSrceData As New claDataObjectProvider(CnxBase)

        Dim dstReflex As New dscrmk_type_produit
        Dim dstReflexRow As dscrmk_type_produit.crmk_type_produitRow

        Dim aExc As Exception

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des types de produit..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des types de produit"))
        Try

            System.Windows.Forms.Application.DoEvents()

            ' Only the destination table is opened. Its existing rows are loaded before the
            ' default row is added, as in the staff-based methods.
            dtaData = dopDestData.NewGenericDataAdapter(dstReflex.crmk_type_produit)

            dtaData.Fill(dstReflex)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(1))

            ' The logged count is a literal 1, matching the one row written below.
            RaiseEvent Log(Me, New Reflex_Event("Nombre de types de produit à tranférer : 1"))

            dstReflexRow = dstReflex.crmk_type_produit.Newcrmk_type_produitRow

            dstReflexRow.cod_type_produit = M_NR
            dstReflexRow.date_maj_record = Date.Now
            dstReflexRow.id_env = 1
            dstReflexRow.lib_type_produit = M_LIB_NR

            dstReflex.crmk_type_produit.Rows.Add(dstReflexRow)

            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            ' A failure in Fill, Rows.Add or Update goes to the Catch, which records the cause and
            ' rethrows with a French message.
            dtaData.Update(dstReflex)

        Catch aExc
            m_Message = aExc.Message
            m_Stack = aExc.StackTrace
            Throw New Exception("Erreur lors de la création des types de produis")
        Finally

            dstReflex.Dispose()

            dtaData = Nothing
            dopDestData = Nothing
            dopSrceData = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des types de produit"))

        End Try

    End Function
    ''' <summary>
    ''' Same single-row pattern for crmk_etat_dev: reset the counter, set the maximum to 1, add the
    ''' default row, increment once, call Update, then dispose and log in Finally.
    ''' </summary>
    Public Function MAJ_Etat_Devis() As Boolean

        Dim dtaData As claDataAdapter
        Dim dopDestData As New claDataObjectProvider(CnxReflexClient)
        Dim dopSrceData As New claDataObjectProvider(CnxBase)

        Dim dstReflex As New dscrmk_etat_devis
        ' The dataset type is dscrmk_etat_devis, but its table and row use the shorter etat_dev
        ' name, so both forms appear in this method.
        Dim dstReflexRow As dscrmk_etat_devis.crmk_etat_devRow

        Dim aExc As Exception

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des états de devis..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des états de devis"))
        Try

            System.Windows.Forms.Application.DoEvents()

            dtaData = dopDestData.NewGenericDataAdapter(dstReflex.crmk_etat_dev)

            dtaData.Fill(dstReflex)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(1))

            RaiseEvent Log(Me, New Reflex_Event("Nombre de états de devis à tranférer : 1"))

            dstReflexRow = dstReflex.crmk_etat_dev.Newcrmk_etat_devRow

            dstReflexRow.cod_etat_dev = M_NR
            dstReflexRow.date_maj_record = Date.Now
            dstReflexRow.id_env = 1
            dstReflexRow.lib_etat_dev = M_LIB_NR

            dstReflex.crmk_etat_dev.Rows.Add(dstReflexRow)

            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            ' Runs after the increment, so a failing Update leaves the counter already at its
            ' maximum when the error is raised.
            dtaData.Update(dstReflex)

        Catch aExc
            m_Message = aExc.Message
            m_Stack = aExc.StackTrace
            Throw New Exception("Erreur lors de la création des états de devis")
        Finally

            dstReflex.Dispose()

            dtaData = Nothing
            dopDestData = Nothing
            dopSrceData = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des états de devis"))

        End Try

    End Function
    ''' <summary>
    ''' Same single-row pattern for crmk_motif_eta_dev. The dataset dscrmk_motif_etat_devis names
    ''' its table and row with the shorter motif_eta_dev form.
    ''' </summary>
    Public Function MAJ_Motif_Etat_Devis() As Boolean

        Dim dtaData As claDataAdapter
        Dim dopDestData As New claDataObjectProvider(CnxReflexClient)
        Dim dopSrceData As New claDataObjectProvider(CnxBase)

        Dim dstReflex As New dscrmk_motif_etat_devis
        Dim dstReflexRow As dscrmk_motif_etat_devis.crmk_motif_eta_devRow

        Dim aExc As Exception

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des motifs états de devis..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des motifs états de devis"))
        Try

            System.Windows.Forms.Application.DoEvents()

            dtaData = dopDestData.NewGenericDataAdapter(dstReflex.crmk_motif_eta_dev)

            dtaData.Fill(dstReflex)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(1))

            RaiseEvent Log(Me, New Reflex_Event("Nombre de motifs états de devis à tranférer : 1"))

            dstReflexRow = dstReflex.crmk_motif_eta_dev.Newcrmk_motif_eta_devRow

            dstReflexRow.cod_motif_eta_dev = M_NR
            dstReflexRow.date_maj_record = Date.Now
            dstReflexRow.id_env = 1
            dstReflexRow.lib_motif_eta_dev = M_LIB_NR

            dstReflex.crmk_motif_eta_dev.Rows.Add(dstReflexRow)

            ' The single increment matches the maximum of 1 set above.
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            dtaData.Update(dstReflex)

        Catch aExc
            m_Message = aExc.Message
            m_Stack = aExc.StackTrace
            Throw New Exception("Erreur lors de la création des motifs états de devis")
        Finally

            dstReflex.Dispose()

            dtaData = Nothing
            dopDestData = Nothing
            dopSrceData = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des motifs états de devis"))

        End Try

    End Function
    ''' <summary>
    ''' Same single-row pattern for crmk_remise_prix: code M_NR, label M_LIB_NR, id_env 1 and the
    ''' current time.
    ''' </summary>
    Public Function MAJ_Remise_Prix() As Boolean

        Dim dtaData As claDataAdapter
        Dim dopDestData As New claDataObjectProvider(CnxReflexClient)
        Dim dopSrceData As New claDataObjectProvider(CnxBase)

        Dim dstReflex As New dscrmk_remise_prix
        Dim dstReflexRow As dscrmk_remise_prix.crmk_remise_prixRow

        Dim aExc As Exception

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des remises de prix..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des remises de prix"))
        Try

            System.Windows.Forms.Application.DoEvents()

            dtaData = dopDestData.NewGenericDataAdapter(dstReflex.crmk_remise_prix)

            dtaData.Fill(dstReflex)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(1))

            RaiseEvent Log(Me, New Reflex_Event("Nombre de remises de prix à tranférer : 1"))

            dstReflexRow = dstReflex.crmk_remise_prix.Newcrmk_remise_prixRow

            dstReflexRow.cod_remise_prix = M_NR
            dstReflexRow.date_maj_record = Date.Now
            dstReflexRow.id_env = 1
            dstReflexRow.lib_remise_prix = M_LIB_NR

            dstReflex.crmk_remise_prix.Rows.Add(dstReflexRow)

            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            ' Update receives the whole dataset, including the rows loaded by Fill; the default
            ' row added above is the one change this method makes to it.
            dtaData.Update(dstReflex)

        Catch aExc
            m_Message = aExc.Message
            m_Stack = aExc.StackTrace
            Throw New Exception("Erreur lors de la création des remises de prix")
        Finally

            dstReflex.Dispose()

            dtaData = Nothing
            dopDestData = Nothing
            dopSrceData = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des remises de prix"))

        End Try

    End Function
    ''' <summary>
    ''' Same single-row pattern for crmk_categorie, writing only the default row.
    ''' </summary>
    Public Function MAJ_Categorie() As Boolean

        Dim dtaData As claDataAdapter
        Dim dopDestData As New claDataObjectProvider(CnxReflexClient)
        Dim dopSrceData As New claDataObjectProvider(CnxBase)

        Dim dstReflex As New dscrmk_categorie
        Dim dstReflexRow As dscrmk_categorie.crmk_categorieRow

        Dim aExc As Exception

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des categories..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des categories"))
        Try

            System.Windows.Forms.Application.DoEvents()

            dtaData = dopDestData.NewGenericDataAdapter(dstReflex.crmk_categorie)

            dtaData.Fill(dstReflex)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(1))

            RaiseEvent Log(Me, New Reflex_Event("Nombre de catégories à tranférer : 1"))

            dstReflexRow = dstReflex.crmk_categorie.Newcrmk_categorieRow

            dstReflexRow.cod_categorie = M_NR
            dstReflexRow.date_maj_record = Date.Now
            dstReflexRow.id_env = 1
            dstReflexRow.lib_categorie = M_LIB_NR

            dstReflex.crmk_categorie.Rows.Add(dstReflexRow)

            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            ' As in the other single-row methods, the write happens once, after the counter has
            ' been advanced.
            dtaData.Update(dstReflex)

        Catch aExc
            m_Message = aExc.Message
            m_Stack = aExc.StackTrace
            Throw New Exception("Erreur lors de la création des categories")
        Finally

            dstReflex.Dispose()

            dtaData = Nothing
            dopDestData = Nothing
            dopSrceData = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des categories"))

        End Try

    End Function
    ''' <summary>
    ''' Same single-row pattern for crmk_cl_zpar1, writing only the default row.
    ''' </summary>
    Public Function MAJ_Cl_Zpar1() As Boolean

        Dim dtaData As claDataAdapter
        Dim dopDestData As New claDataObjectProvider(CnxReflexClient)
        Dim dopSrceData As New claDataObjectProvider(CnxBase)

        Dim dstReflex As New dscrmk_cl_zpar1
        Dim dstReflexRow As dscrmk_cl_zpar1.crmk_cl_zpar1Row

        Dim aExc As Exception

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des zones paramètrées..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des zones paramètrées"))
        Try

            System.Windows.Forms.Application.DoEvents()

            dtaData = dopDestData.NewGenericDataAdapter(dstReflex.crmk_cl_zpar1)

            dtaData.Fill(dstReflex)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(1))

            RaiseEvent Log(Me, New Reflex_Event("Nombre de zones paramètrées à tranférer : 1"))

            dstReflexRow = dstReflex.crmk_cl_zpar1.Newcrmk_cl_zpar1Row

            dstReflexRow.cod_cl_zpar1 = M_NR
            dstReflexRow.date_maj_record = Date.Now
            dstReflexRow.id_env = 1
            dstReflexRow.lib_cl_zpar1 = M_LIB_NR

            dstReflex.crmk_cl_zpar1.Rows.Add(dstReflexRow)

            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            dtaData.Update(dstReflex)

        Catch aExc
            m_Message = aExc.Message
            m_Stack = aExc.StackTrace
            ' This thrown message spells "paramétrées", while the progress and log messages of
            ' this method spell "paramètrées", so a text search must allow for both.
            Throw New Exception("Erreur lors de la création des zones paramétrées")
        Finally

            dstReflex.Dispose()

            dtaData = Nothing
            dopDestData = Nothing
            dopSrceData = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des zones paramètrées"))

        End Try

    End Function
    ''' <summary>
    ''' Same single-row pattern for crmk_groupe_erp, writing only the default row.
    ''' </summary>
    Public Function MAJ_Groupe_Erp() As Boolean

        Dim dtaData As claDataAdapter
        Dim dopDestData As New claDataObjectProvider(CnxReflexClient)
        Dim dopSrceData As New claDataObjectProvider(CnxBase)

        Dim dstReflex As New dscrmk_groupe_erp
        Dim dstReflexRow As dscrmk_groupe_erp.crmk_groupe_erpRow

        Dim aExc As Exception

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des groupes erp..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des groupes erp"))
        Try

            System.Windows.Forms.Application.DoEvents()

            dtaData = dopDestData.NewGenericDataAdapter(dstReflex.crmk_groupe_erp)

            dtaData.Fill(dstReflex)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(1))

            RaiseEvent Log(Me, New Reflex_Event("Nombre de groupes erp à tranférer : 1"))

            dstReflexRow = dstReflex.crmk_groupe_erp.Newcrmk_groupe_erpRow

            dstReflexRow.cod_groupe_erp = M_NR
            dstReflexRow.date_maj_record = Date.Now
            dstReflexRow.id_env = 1
            dstReflexRow.lib_groupe_erp = M_LIB_NR

            dstReflex.crmk_groupe_erp.Rows.Add(dstReflexRow)

            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            dtaData.Update(dstReflex)

        Catch aExc
            m_Message = aExc.Message
            m_Stack = aExc.StackTrace
            ' The caller sees only this message; the cause remains in m_Message and m_Stack.
            Throw New Exception("Erreur lors de la création des groupes erp")
        Finally

            dstReflex.Dispose()

            dtaData = Nothing
            dopDestData = Nothing
            dopSrceData = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des groupes erp"))

        End Try

    End Function
    ''' <summary>
    ''' Same single-row pattern for crmk_sect_activite. The dataset type dscrmk_secteur_activite
    ''' holds a table named crmk_sect_activite.
    ''' </summary>
    Public Function MAJ_Secteur_Activite() As Boolean

        Dim dtaData As claDataAdapter
        Dim dopDestData As New claDataObjectProvider(CnxReflexClient)
        Dim dopSrceData As New claDataObjectProvider(CnxBase)

        Dim dstReflex As New dscrmk_secteur_activite
        Dim dstReflexRow As dscrmk_secteur_activite.crmk_sect_activiteRow

        Dim aExc As Exception

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des secteurs d'activité..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des secteurs d'activité"))
        Try

            System.Windows.Forms.Application.DoEvents()

            dtaData = dopDestData.NewGenericDataAdapter(dstReflex.crmk_sect_activite)

            dtaData.Fill(dstReflex)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(1))

            RaiseEvent Log(Me, New Reflex_Event("Nombre de secteurs d'activité à tranférer : 1"))

            dstReflexRow = dstReflex.crmk_sect_activite.Newcrmk_sect_activiteRow

            dstReflexRow.cod_sect_activite = M_NR
            dstReflexRow.date_maj_record = Date.Now
            dstReflexRow.id_env = 1
            dstReflexRow.lib_sect_activite = M_LIB_NR

            dstReflex.crmk_sect_activite.Rows.Add(dstReflexRow)

            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            dtaData.Update(dstReflex)

        Catch aExc
            m_Message = aExc.Message
            m_Stack = aExc.StackTrace
            Throw New Exception("Erreur lors de la création des secteurs d'activité")
        Finally

            dstReflex.Dispose()

            dtaData = Nothing
            dopDestData = Nothing
            dopSrceData = Nothing

            ' Logged from Finally, so the end of the step is recorded whether Update succeeded or
            ' the error was rethrown.
            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des secteurs d'activité"))

        End Try

    End Function


#End Region

End Class
