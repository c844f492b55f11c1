' Copies reference codes into lookup tables of the client database, one function per table. Each
' function opens a provider on CnxReflexClient as target and on CnxBase as source, and loads the
' target table through a generic adapter. It then adds a placeholder row whose code and label are
' M_NR and M_LIB_NR. For statistics 1 to 4 it also adds one row per source code, then writes the
' table back with Update. Progress is reported through the Affiche_Traitement, Log, Raz_Compteur,
' Set_Max_Compteur and Incremente_Compteur events, and failures are recorded in the shared
' m_Message and m_Stack fields before a fixed-message exception is thrown.
Imports Calrevo.Data

Partial Public Class Reflex_Client

#Region " Variables privées "

#End Region

#Region "MAJ des différentes tables"

#Region " Secteur géographique "

    ''' <summary>
    ''' Inserts only the placeholder row into crmk_sect_geo; no source table is read, so the counter
    ''' maximum is fixed at 1.
    ''' </summary>
    Function MAJ_Secteur_Geo() As Boolean
        Dim dao_client As claDataObjectProvider
        Dim dao_sage As claDataObjectProvider
        Dim adp As claDataAdapter
        Dim dscrmk_sect_geo As dscrmk_secteur_geo
        Dim row As dscrmk_secteur_geo.crmk_sect_geoRow

        ' The target provider is the one whose adapter later runs Update, so the new row goes to
        ' the CnxReflexClient database.
        dao_client = New claDataObjectProvider(CnxReflexClient)
        dao_sage = New claDataObjectProvider(CnxBase)
        dscrmk_sect_geo = New dscrmk_secteur_geo

        ' Affiche_Traitement carries the text meant for display, Log the text for the trace;
        ' DoEvents inside the Try then lets the host process pending messages before the database
        ' work blocks.
        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des secteurs géographiques..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des secteurs géographiques"))

        Try
            'Traitement
            Application.DoEvents()

            ' Fill loads the rows already in the table, but nothing below compares against them,
            ' so each call adds the placeholder row again whatever was loaded.
            adp = dao_client.NewGenericDataAdapter(dscrmk_sect_geo.crmk_sect_geo)
            adp.Fill(dscrmk_sect_geo)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de secteurs géographiques à tranférer : 1"))

            ' Code M_NR with label M_LIB_NR is the value used when a code is not found, as the
            ' comment in the statistics functions states; id_env is always 1 and date_maj_record
            ' takes the current time.
            row = dscrmk_sect_geo.crmk_sect_geo.Newcrmk_sect_geoRow
            row.cod_sect_geo = M_NR
            row.date_maj_record = Date.Now
            row.id_env = 1
            row.lib_sect_geo = M_LIB_NR
            dscrmk_sect_geo.crmk_sect_geo.Rows.Add(row)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            ' Update is given the whole dataset; the row added above is the only change made since
            ' Fill.
            adp.Update(dscrmk_sect_geo)

        Catch oExcept As Exception
            ' The thrown exception holds only a fixed French message, so the cause's message and
            ' stack are kept in these fields for whoever catches it.
            m_Message = oExcept.Message
            m_Stack = oExcept.StackTrace
            Throw New Exception("Erreur lors de la création des secteurs géographiques")
        Finally
            ' Finally runs after the rethrow as well, so the dataset is disposed and the closing
            ' log line is raised on both success and failure.
            dscrmk_sect_geo.Dispose()

            adp = Nothing
            dao_client = Nothing
            dao_sage = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des secteurs géographiques"))
        End Try

    End Function

#End Region

#Region " Statistiques 1 "

    ''' <summary>
    ''' Copies criterion 1 codes from CGRCLI in the CnxBase database into crmk_stat_1, after the
    ''' placeholder row.
    ''' </summary>
    Function MAJ_Stat_1() As Boolean
        Dim dao_client As claDataObjectProvider
        Dim dao_sage As claDataObjectProvider
        Dim adp As claDataAdapter
        Dim dscrmk_stat_1 As dscrmk_stat_1
        Dim dsCgrCli As dsCgrCli

        Dim rows() As DataRow
        Dim rowSage As dscrmk_stat_1.crmk_stat_1Row
        Dim row As dsCgrCli.CGRCLIRow

        dao_client = New claDataObjectProvider(CnxReflexClient)
        dao_sage = New claDataObjectProvider(CnxBase)
        dsCgrCli = New dsCgrCli
        dscrmk_stat_1 = New dscrmk_stat_1

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des statistiques 1..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des statistiques 1"))

        Try
            'Traitement
            Application.DoEvents()

            ' adp first reads the source table, then is reassigned to the target adapter; that
            ' order must stay, because Update at the end runs on whatever adp holds last.
            adp = dao_sage.NewGenericDataAdapter(dsCgrCli.CGRCLI)
            adp.Fill(dsCgrCli)

            ' From here adp is bound to crmk_stat_1 on the client connection.
            adp = dao_client.NewGenericDataAdapter(dscrmk_stat_1.crmk_stat_1)
            adp.Fill(dscrmk_stat_1)

            ' Keeps rows of criterion '1' whose code sorts after the empty string, so rows with an
            ' empty code are left out; the filter runs in memory on the filled DataTable.
            rows = dsCgrCli.CGRCLI.Select("NUM_CRITERE = '1' AND CODE_DE_REGROUPEMENT > ''")
            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            ' The maximum counts the placeholder plus each selected row, matching the increments
            ' below: with 5 selected rows the maximum is 6 and 6 increments are raised.
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(rows.Length + 1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de statistiques 1 à tranférer : " & rows.Length.ToString))

            'Si pas trouvé dans l'ancienne application
            rowSage = dscrmk_stat_1.crmk_stat_1.Newcrmk_stat_1Row
            ' The placeholder is added first, even when Select returned no rows, so the table
            ' always receives at least this row.
            rowSage.cod_stat_1 = M_NR
            rowSage.date_maj_record = Date.Now
            rowSage.id_env = 1
            rowSage.lib_stat_1 = M_LIB_NR
            dscrmk_stat_1.crmk_stat_1.Rows.Add(rowSage)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            ' Each selected row becomes one target row, its code from CODE_DE_REGROUPEMENT and its
            ' label from LIBELLE; nothing prevents two source rows with the same code from both
            ' being added.
            For Each row In rows
                rowSage = dscrmk_stat_1.crmk_stat_1.Newcrmk_stat_1Row
                rowSage.cod_stat_1 = row.CODE_DE_REGROUPEMENT
                rowSage.date_maj_record = Date.Now
                rowSage.id_env = 1
                rowSage.lib_stat_1 = row.LIBELLE
                dscrmk_stat_1.crmk_stat_1.Rows.Add(rowSage)
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
            Next
            ' Saves the added rows through the client adapter chosen last.
            adp.Update(dscrmk_stat_1)

        Catch oExcept As Exception
            m_Message = oExcept.Message
            m_Stack = oExcept.StackTrace
            Throw New Exception("Erreur lors de la création des statistiques 1")
        Finally
            dscrmk_stat_1.Dispose()

            adp = Nothing
            dao_client = Nothing
            dao_sage = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des statistiques 1"))
        End Try

    End Function

#End Region

#Region " Statistiques 2 "

    ''' <summary>
    ''' Same steps as MAJ_Stat_1, reading criterion '2' of CGRCLI into crmk_stat_2.
    ''' </summary>
    Function MAJ_Stat_2() As Boolean
        Dim dao_client As claDataObjectProvider
        Dim dao_sage As claDataObjectProvider
        Dim adp As claDataAdapter
        Dim dscrmk_stat_2 As dscrmk_stat_2
        Dim dsCgrCli As dsCgrCli

        Dim rows() As DataRow
        Dim rowSage As dscrmk_stat_2.crmk_stat_2Row
        Dim row As dsCgrCli.CGRCLIRow

        dao_client = New claDataObjectProvider(CnxReflexClient)
        dao_sage = New claDataObjectProvider(CnxBase)
        dsCgrCli = New dsCgrCli
        dscrmk_stat_2 = New dscrmk_stat_2

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des statistiques 2..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des statistiques 2"))

        Try
            'Traitement
            Application.DoEvents()
            ' The source adapter is replaced two lines below; only the client adapter is used for
            ' Update.
            adp = dao_sage.NewGenericDataAdapter(dsCgrCli.CGRCLI)
            adp.Fill(dsCgrCli)

            adp = dao_client.NewGenericDataAdapter(dscrmk_stat_2.crmk_stat_2)
            adp.Fill(dscrmk_stat_2)

            ' Criterion '2' and a code after the empty string; the counter maximum below is again
            ' the selected count plus 1 for the placeholder.
            rows = dsCgrCli.CGRCLI.Select("NUM_CRITERE = '2' AND CODE_DE_REGROUPEMENT > ''")
            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(rows.Length + 1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de statistiques 2 à tranférer : " & rows.Length.ToString))

            'Si pas trouvé dans l'ancienne application
            rowsage = dscrmk_stat_2.crmk_stat_2.Newcrmk_stat_2Row
            rowsage.cod_stat_2 = M_NR
            rowsage.date_maj_record = Date.Now
            rowsage.id_env = 1
            rowsage.lib_stat_2 = M_LIB_NR
            dscrmk_stat_2.crmk_stat_2.Rows.Add(rowsage)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            ' One target row per selected source row, in the order Select returns them.
            For Each row In rows
                rowSage = dscrmk_stat_2.crmk_stat_2.Newcrmk_stat_2Row
                rowsage.cod_stat_2 = row.CODE_DE_REGROUPEMENT
                rowsage.date_maj_record = Date.Now
                rowsage.id_env = 1
                rowsage.lib_stat_2 = row.LIBELLE
                dscrmk_stat_2.crmk_stat_2.Rows.Add(rowsage)
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
            Next
            adp.Update(dscrmk_stat_2)

        Catch oExcept As Exception
            m_Message = oExcept.Message
            m_Stack = oExcept.StackTrace
            Throw New Exception("Erreur lors de la création des statistiques 2")
        Finally
            dscrmk_stat_2.Dispose()

            adp = Nothing
            dao_client = Nothing
            dao_sage = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des statistiques 2"))
        End Try

    End Function

#End Region

#Region " Statistiques 3 "

    ''' <summary>
    ''' Same steps as MAJ_Stat_1, reading criterion '3' of CGRCLI into crmk_stat_3.
    ''' </summary>
    Function MAJ_Stat_3() As Boolean
        Dim dao_client As claDataObjectProvider
        Dim dao_sage As claDataObjectProvider
        Dim adp As claDataAdapter
        Dim dscrmk_stat_3 As dscrmk_stat_3
        Dim dsCgrCli As dsCgrCli

        Dim rows() As DataRow
        Dim rowsage As dscrmk_stat_3.crmk_stat_3Row
        Dim row As dsCgrCli.CGRCLIRow

        dao_client = New claDataObjectProvider(CnxReflexClient)
        dao_sage = New claDataObjectProvider(CnxBase)
        dsCgrCli = New dsCgrCli
        dscrmk_stat_3 = New dscrmk_stat_3

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des statistiques 3..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des statistiques 3"))

        Try
            'Traitement
            Application.DoEvents()
            adp = dao_sage.NewGenericDataAdapter(dsCgrCli.CGRCLI)
            adp.Fill(dsCgrCli)

            adp = dao_client.NewGenericDataAdapter(dscrmk_stat_3.crmk_stat_3)
            adp.Fill(dscrmk_stat_3)

            ' Criterion '3' and a code after the empty string; an empty selection still leaves the
            ' placeholder row to save.
            rows = dsCgrCli.CGRCLI.Select("NUM_CRITERE = '3' AND CODE_DE_REGROUPEMENT > ''")
            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(rows.Length + 1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de statistiques 3 à tranférer : " & rows.Length.ToString))

            'Si pas trouvé dans l'ancienne application
            rowsage = dscrmk_stat_3.crmk_stat_3.Newcrmk_stat_3Row
            rowSage.cod_stat_3 = M_NR
            rowSage.date_maj_record = Date.Now
            rowSage.id_env = 1
            rowsage.lib_stat_3 = M_LIB_NR
            dscrmk_stat_3.crmk_stat_3.Rows.Add(rowsage)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            ' Code and label are copied unchanged from CODE_DE_REGROUPEMENT and LIBELLE.
            For Each row In rows
                rowSage = dscrmk_stat_3.crmk_stat_3.Newcrmk_stat_3Row
                rowsage.cod_stat_3 = row.CODE_DE_REGROUPEMENT
                rowSage.date_maj_record = Date.Now
                rowSage.id_env = 1
                rowsage.lib_stat_3 = row.LIBELLE
                dscrmk_stat_3.crmk_stat_3.Rows.Add(rowsage)
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
            Next
            adp.Update(dscrmk_stat_3)

        Catch oExcept As Exception
            m_Message = oExcept.Message
            m_Stack = oExcept.StackTrace
            Throw New Exception("Erreur lors de la création des statistiques 3")
        Finally
            dscrmk_stat_3.Dispose()

            adp = Nothing
            dao_client = Nothing
            dao_sage = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des statistiques 3"))
        End Try

    End Function

#End Region

#Region " Statistiques 4 "

    ''' <summary>
    ''' Fills crmk_stat_4 from REGROUP instead of CGRCLI, keeping one target row per distinct
    ''' CODE_GROUPEMENT.
    ''' </summary>
    Function MAJ_Stat_4() As Boolean
        Dim dao_client As claDataObjectProvider
        Dim dao_sage As claDataObjectProvider
        Dim adp As claDataAdapter
        Dim dscrmk_stat_4 As dscrmk_stat_4
        Dim dsRegroup As dsRegroup

        Dim rowSage As dscrmk_stat_4.crmk_stat_4Row
        Dim row As dsRegroup.REGROUPRow
        Dim code_groupement As String

        dao_client = New claDataObjectProvider(CnxReflexClient)
        dao_sage = New claDataObjectProvider(CnxBase)

        dsRegroup = New dsRegroup
        dscrmk_stat_4 = New dscrmk_stat_4

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des statistiques 4..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des statistiques 4"))


        Try
            'Traitement
            Application.DoEvents()
            ' Sorting in the source query puts equal codes next to each other, which the duplicate
            ' check in the loop depends on; it assumes the generated SelectText has no ORDER BY of
            ' its own.
            adp = dao_sage.NewGenericDataAdapter(dsRegroup.REGROUP)
            adp.SelectText = adp.SelectText + " ORDER BY CODE_GROUPEMENT"
            adp.Fill(dsRegroup)

            adp = dao_client.NewGenericDataAdapter(dscrmk_stat_4.crmk_stat_4)
            adp.Fill(dscrmk_stat_4)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            ' The maximum uses every REGROUP row plus the placeholder, not the number of distinct
            ' codes, because the loop increments once per source row.
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(dsRegroup.REGROUP.Rows.Count + 1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de statistiques 4 à tranférer : " & dsRegroup.REGROUP.Rows.Count.ToString))

            'Si pas trouvé dans l'ancienne application
            rowSage = dscrmk_stat_4.crmk_stat_4.Newcrmk_stat_4Row
            rowSage.cod_stat_4 = M_NR
            rowSage.date_maj_record = Date.Now
            rowSage.id_env = 1
            rowSage.lib_stat_4 = M_LIB_NR
            dscrmk_stat_4.crmk_stat_4.Rows.Add(rowSage)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            ' Starting from String.Empty means a first row whose code is empty matches and is
            ' skipped, as are any later empty codes that directly follow it.
            code_groupement = String.Empty
            For Each row In dsRegroup.REGROUP

                ' Only the first row of each run of equal codes is inserted, taking that row's
                ' LIBELLE: with sorted codes A, A, B the target gets NR, A and B, while the
                ' counter reaches 4 of 4.
                If code_groupement <> row.CODE_GROUPEMENT Then
                    code_groupement = row.CODE_GROUPEMENT
                    rowSage = dscrmk_stat_4.crmk_stat_4.Newcrmk_stat_4Row
                    rowSage.cod_stat_4 = row.CODE_GROUPEMENT
                    rowSage.date_maj_record = Date.Now
                    rowSage.id_env = 1
                    rowSage.lib_stat_4 = row.LIBELLE
                    dscrmk_stat_4.crmk_stat_4.Rows.Add(rowSage)

                End If
                ' Raised for skipped duplicates too, so the counter ends at its maximum.
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
            Next
            ' adp was reassigned to the client adapter after the sorted source fill, so this
            ' writes crmk_stat_4.
            adp.Update(dscrmk_stat_4)

        Catch oExcept As Exception
            m_Message = oExcept.Message
            m_Stack = oExcept.StackTrace
            Throw New Exception("Erreur lors de la création des statistiques 4")
        Finally

            dscrmk_stat_4.Dispose()

            adp = Nothing
            dao_client = Nothing
            dao_sage = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des statistiques 4"))
        End Try

    End Function

#End Region

#Region " Zones paramétrées C1 "

    ''' <summary>
    ''' Like MAJ_Secteur_Geo, inserts only the placeholder row, here into crmk_zone_param_c1, with a
    ''' fixed counter maximum of 1.
    ''' </summary>
    Function MAJ_Zone_Param_C1() As Boolean

        Dim dao_client As claDataObjectProvider
        Dim dao_sage As claDataObjectProvider
        Dim adp As claDataAdapter
        Dim dscrmk_zone_param_c1 As dscrmk_zone_param_c1

        Dim rowSage As dscrmk_zone_param_c1.crmk_zone_param_c1Row

        dao_client = New claDataObjectProvider(CnxReflexClient)
        dao_sage = New claDataObjectProvider(CnxBase)
        dscrmk_zone_param_c1 = New dscrmk_zone_param_c1

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des zones paramétrées C1..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des zones paramétrées C1"))

        Try
            'Traitement
            Application.DoEvents()
            adp = dao_client.NewGenericDataAdapter(dscrmk_zone_param_c1.crmk_zone_param_c1)
            adp.Fill(dscrmk_zone_param_c1)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de zones paramétrées C1 à tranférer : 1"))

            ' The existing rows loaded by Fill are not checked, so each call adds this row again.
            rowsage = dscrmk_zone_param_c1.crmk_zone_param_c1.Newcrmk_zone_param_c1Row
            rowsage.cod_zone_param_c1 = M_NR
            rowsage.date_maj_record = Date.Now
            rowsage.id_env = 1
            rowsage.lib_zone_param_c1 = M_LIB_NR
            dscrmk_zone_param_c1.crmk_zone_param_c1.Rows.Add(rowsage)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            adp.Update(dscrmk_zone_param_c1)
        Catch oExcept As Exception
            m_Message = oExcept.Message
            m_Stack = oExcept.StackTrace
            Throw New Exception("Erreur lors de la création des zones paramétrées C1")
        Finally
            dscrmk_zone_param_c1.Dispose()

            adp = Nothing
            dao_client = Nothing
            dao_sage = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des zones paramétrées C1"))
        End Try

    End Function

#End Region

#Region " Unités du plus "

    ''' <summary>
    ''' Inserts only the placeholder row into crmk_unite_plus; the source provider is created but
    ''' never read.
    ''' </summary>
    Function MAJ_Unite_Plus() As Boolean
        Dim dao_client As claDataObjectProvider
        Dim dao_sage As claDataObjectProvider
        Dim adp As claDataAdapter
        Dim dscrmk_unite_plus As dscrmk_unite_plus

        Dim rowSage As dscrmk_unite_plus.crmk_unite_plusRow

        dao_client = New claDataObjectProvider(CnxReflexClient)
        dao_sage = New claDataObjectProvider(CnxBase)
        dscrmk_unite_plus = New dscrmk_unite_plus

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des unités du plus..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des unités du plus"))

        Try

            Application.DoEvents()

            adp = dao_client.NewGenericDataAdapter(dscrmk_unite_plus.crmk_unite_plus)
            adp.Fill(dscrmk_unite_plus)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de unités du plus à tranférer : 1"))

            ' Same placeholder values as the other tables: code M_NR, label M_LIB_NR, id_env 1 and
            ' the current time.
            rowSage = dscrmk_unite_plus.crmk_unite_plus.Newcrmk_unite_plusRow
            rowSage.cod_unite_plus = M_NR
            rowSage.date_maj_record = Date.Now
            rowSage.id_env = 1
            rowSage.lib_unite_plus = M_LIB_NR
            dscrmk_unite_plus.crmk_unite_plus.Rows.Add(rowSage)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            adp.Update(dscrmk_unite_plus)

        Catch oExcept As Exception
            m_Message = oExcept.Message
            m_Stack = oExcept.StackTrace
            Throw New Exception("Erreur lors de la création des unités du plus")
        Finally

            ' Runs on both paths, after the rethrow in Catch on failure, before the closing log
            ' line is raised.
            dscrmk_unite_plus.Dispose()

            adp = Nothing
            dao_client = Nothing
            dao_sage = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des unités du plus"))
        End Try

    End Function

#End Region

#End Region

End Class
