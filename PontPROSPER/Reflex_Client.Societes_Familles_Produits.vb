' Copies reference data from the Prosper database (CnxBase) into Reflex tables (CnxReflexClient):
' companies from client rows, a hard-coded set of families and sub-families, and products. Each
' method loads source and target tables into typed datasets through claDataObjectProvider
' adapters, builds or updates target rows in memory, pushes them with Update, then disposes the
' datasets in Finally. Progress goes out through the Affiche_Traitement, Log and counter events so
' a caller can drive a display. Every target row gets id_env 1, and each table also receives a
' placeholder row coded M_NR with label M_LIB_NR. On any error the original message and stack are
' kept in m_Message and m_Stack and a generic exception is rethrown.
Imports Calrevo.Data
Imports System.Data.SqlClient
Partial Public Class Reflex_Client

#Region "Transferts Prosper-Reflex"

    ''' <summary>
    ''' Upserts crmk_societe rows from Prosper CLIENTS, matching on the pair (id_env, CODE). With
    ''' blnNouveauModifier True only clients flagged A_TRANSFERER = 1 are read, and the flag is
    ''' cleared on each one read. The Reflex table is saved first and the Prosper flags second, so
    ''' if the Reflex save throws, the flags stay set and the same clients are picked up again on
    ''' the next run. The method returns True or throws; it has no path that returns False.
    ''' </summary>
    Public Function MAJ_Societe(Optional ByVal blnNouveauModifier As Boolean = False, Optional ByVal sFiltre As String = "") As Boolean

        Dim daListe As claDataAdapter
        Dim daConnexion As claDataAdapter
        Dim oObjectProviderConnexion As New claDataObjectProvider(CnxReflexClient)
        Dim oObjectProviderListe As New claDataObjectProvider(CnxBase)

        Dim DsPROSPER As New dsClients
        Dim DsReflex As New dscrmk_societe
        Dim oLigneReflex As dscrmk_societe.crmk_societeRow
        Dim oEnregPROSPER As dsClients.CLIENTSRow
        Dim object_reflex() As Object
        Dim nbEnregTraite As Integer

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des societés : Collecte d'information..."))
        RaiseEvent Log(Me, New Reflex_Event("Début de transfert des societés"))
        RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
        nbEnregTraite = 0

        Try
            Application.DoEvents()
            daListe = oObjectProviderListe.NewGenericDataAdapter(DsPROSPER.CLIENTS)
            If blnNouveauModifier Then
                ' sFiltre is appended as a raw SQL fragment. With blnNouveauModifier True and
                ' sFiltre "X", the select ends in "WHERE A_TRANSFERER = 1 AND X"; with it False it
                ' ends in "WHERE X". An empty sFiltre adds nothing.
                daListe.SelectText &= " WHERE A_TRANSFERER = 1"
                If sFiltre.Length > 0 Then
                    daListe.SelectText &= " AND " & sFiltre
                End If
            Else
                If sFiltre.Length > 0 Then
                    daListe.SelectText &= " WHERE " & sFiltre
                End If

            End If
            ' The write commands are built on this adapter because it is used again at the end of
            ' the method to save the cleared A_TRANSFERER flags back to Prosper.
            daListe.AddWhereParameter("@code_client", "CODE", eDataType.varchar, True)
            daListe.BuildWriteCommands()
            daListe.Fill(DsPROSPER)

            ' The whole crmk_societe table is loaded without a filter, so the Contains and Find
            ' lookups below see every existing company, not only those being transferred.
            daConnexion = oObjectProviderConnexion.NewGenericDataAdapter(DsReflex.crmk_societe)
            daConnexion.Fill(DsReflex)

            ' The counter maximum is the number of clients plus one; for example, 10 clients give
            ' a maximum of 11.
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(DsPROSPER.CLIENTS.Rows.Count + 1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de sociétés à transferer : " & DsPROSPER.CLIENTS.Rows.Count.ToString))

            ' The key array must list values in the order of the table's primary key columns
            ' (id_env, then code). DataRowCollection.Contains and Find throw if the DataTable has
            ' no primary key defined.
            object_reflex = New Object() {1, M_NR}
            ' The placeholder company is inserted only when it is missing, so repeated runs do not
            ' add it twice.
            If Not DsReflex.crmk_societe.Rows.Contains(object_reflex) Then
                oLigneReflex = DsReflex.crmk_societe.Newcrmk_societeRow

                oLigneReflex.cod_societe = M_NR
                oLigneReflex.lib_societe = M_LIB_NR
                oLigneReflex.id_env = 1
                oLigneReflex.date_maj_record = Date.Now

                DsReflex.crmk_societe.Rows.Add(oLigneReflex)
            End If

            RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des societés : Traitement..."))
            RaiseEvent Start_Traitement(Me, New Reflex_Event(1))
            For Each oEnregPROSPER In DsPROSPER.CLIENTS
                Application.DoEvents()

                object_reflex = New Object() {1, oEnregPROSPER.CODE}
                ' Contains also sees rows added earlier in this loop. If CLIENTS holds the same
                ' CODE twice, the second occurrence updates the row the first one created, and the
                ' later RAISON_SOCIALE_FACTURATION wins.
                If DsReflex.crmk_societe.Rows.Contains(object_reflex) Then
                    ' For an existing company only the label and update date change; its other
                    ' columns keep their loaded values.
                    oLigneReflex = DsReflex.crmk_societe.Rows.Find(object_reflex)
                    oLigneReflex.lib_societe = oEnregPROSPER.RAISON_SOCIALE_FACTURATION
                    oLigneReflex.date_maj_record = Date.Now
                Else
                    oLigneReflex = DsReflex.crmk_societe.Newcrmk_societeRow

                    oLigneReflex.id_env = 1
                    oLigneReflex.cod_societe = oEnregPROSPER.CODE
                    oLigneReflex.lib_societe = oEnregPROSPER.RAISON_SOCIALE_FACTURATION
                    oLigneReflex.date_maj_record = Date.Now

                    DsReflex.crmk_societe.Rows.Add(oLigneReflex)
                End If
                nbEnregTraite += 1
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                ' End_Traitement is raised on every iteration and carries the running total, so
                ' after the third client it reports 3.
                RaiseEvent End_Traitement(Me, New Reflex_Event(nbEnregTraite))
                ' The flag is cleared in memory only; it reaches the database when daListe.Update
                ' runs after the Reflex save succeeds.
                oEnregPROSPER.A_TRANSFERER = False
            Next
            RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des societés : Enregistrement Reflex..."))
            Application.DoEvents()
            ' The Reflex side is saved before Prosper so that flags are cleared only once the
            ' companies are stored.
            If Not daConnexion.Update(DsReflex) Then
                Throw New Exception("Impossible de valider les modifications dans la table crmk_societe")
            End If
            RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des societés : Enregistrement Prosper..."))
            Application.DoEvents()
            If Not daListe.Update(DsPROSPER) Then
                Throw New Exception("Impossible de valider les modifications dans la table Prosper Client")
            End If

            Return True
        Catch ex As Exception
            ' The caller only sees the generic message thrown below; the underlying cause has to
            ' be read from m_Message and m_Stack.
            m_Message = ex.Message
            m_Stack = ex.StackTrace
            Throw New Exception("Erreur lors de la création des sociétés")
        Finally
            ' Finally runs on success and on failure, so the end log entry is written even after
            ' an error.
            RaiseEvent Log(Me, New Reflex_Event("Fin de transfert des sociétés"))
            DsPROSPER.Dispose()
            DsReflex.Dispose()
            daConnexion = Nothing
            oObjectProviderConnexion = Nothing
            oObjectProviderListe = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Writes the fixed family list to crmk_famille: the placeholder followed by codes "0" to "4".
    ''' The rows are always added as new rows, with no Contains check as in MAJ_Societe. Throws when
    ''' Update reports failure.
    ''' </summary>
    Public Function MAJ_Familles() As Boolean
        Dim daConnexion As claDataAdapter
        Dim oObjectProviderConnexion As New claDataObjectProvider(CnxReflexClient)
        Dim oObjectProviderListe As New claDataObjectProvider(CnxBase)

        Dim DsPROSPER As New dsCgrPro
        Dim DsReflex As New dscrmk_famille
        Dim OLigneReflex As dscrmk_famille.crmk_familleRow
        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des familles..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des familles..."))
        Try
            Application.DoEvents()
            ' daConnexion first reads Prosper CGRPRO and is then replaced by the Reflex adapter,
            ' so the Update at the end targets crmk_famille only.
            daConnexion = oObjectProviderListe.NewGenericDataAdapter(DsPROSPER.CGRPRO)
            daConnexion.Fill(DsPROSPER)
            daConnexion = oObjectProviderConnexion.NewGenericDataAdapter(DsReflex.crmk_famille)
            daConnexion.Fill(DsReflex)
            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            ' The maximum is fixed at 6 because the list below is hard-coded to six rows rather
            ' than counted from data.
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(6))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de Familles à transferer : " & 6))


            ' The placeholder row is added without an Incremente_Compteur event; the five coded
            ' families each raise one.
            OLigneReflex = DsReflex.crmk_famille.Newcrmk_familleRow
            OLigneReflex.cod_famille = M_NR
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_famille = M_LIB_NR

            DsReflex.crmk_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_famille.Newcrmk_familleRow
            ' Family codes are strings. The sub-family method reuses these same values "0" to "4"
            ' in cod_famille, so changing a code here means changing it there too.
            OLigneReflex.cod_famille = "0"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_famille = "Affiches, fiches, dépliants"

            DsReflex.crmk_famille.Rows.Add(OLigneReflex)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            OLigneReflex = DsReflex.crmk_famille.Newcrmk_familleRow
            OLigneReflex.cod_famille = "1"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_famille = "Enveloppes, étiquettes, rames"

            DsReflex.crmk_famille.Rows.Add(OLigneReflex)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            OLigneReflex = DsReflex.crmk_famille.Newcrmk_familleRow
            OLigneReflex.cod_famille = "2"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_famille = "Liasses"

            DsReflex.crmk_famille.Rows.Add(OLigneReflex)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            OLigneReflex = DsReflex.crmk_famille.Newcrmk_familleRow
            OLigneReflex.cod_famille = "3"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_famille = "Brochures"

            DsReflex.crmk_famille.Rows.Add(OLigneReflex)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            OLigneReflex = DsReflex.crmk_famille.Newcrmk_familleRow
            OLigneReflex.cod_famille = "4"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_famille = "Carnets, blocs"

            DsReflex.crmk_famille.Rows.Add(OLigneReflex)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            ' Update sends all rows added in memory; a False result becomes an exception and is
            ' reported through the Catch below.
            If Not daConnexion.Update(DsReflex) Then
                Throw New Exception("Impossible de valider les modifications dans la table crmk_famille")
            End If

            Return True

        Catch ex As Exception
            m_Message = ex.Message
            m_Stack = ex.StackTrace
            Throw New Exception("Erreur lors de la création des Familles")
        Finally
            ' Disposal happens in Finally so the datasets are released on both the success and
            ' error paths.
            DsPROSPER.Dispose()
            DsReflex.Dispose()
            daConnexion = Nothing
            oObjectProviderConnexion = Nothing
            oObjectProviderListe = Nothing
            RaiseEvent Log(Me, New Reflex_Event("Fin du Transfert des Familles"))
        End Try
    End Function
    ''' <summary>
    ''' Writes the fixed sub-family list to crmk_sous_famille, keyed by family code plus sub-family
    ''' code. Family 0 uses codes "0" to "3", and families 1 to 4 use the family digit followed by a
    ''' second digit ("1" gives "10", "2" gives "20" to "24"). Family 1 also gets its own M_NR
    ''' sub-family. Like MAJ_Familles, every row is added as new.
    ''' </summary>
    Public Function MAJ_Sous_Familles() As Boolean
        Dim daConnexion As claDataAdapter
        Dim oObjectProviderConnexion As New claDataObjectProvider(CnxReflexClient)
        Dim oObjectProviderListe As New claDataObjectProvider(CnxBase)
        'Chargement des datasets
        Dim DsPROSPER As New dsCgrPro
        Dim DsReflex As New dscrmk_sousfamille
        Dim OLigneReflex As dscrmk_sousfamille.crmk_sous_familleRow
        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des sous familles..."))
        Try
            Application.DoEvents()
            ' As in MAJ_Familles, the adapter variable is reassigned, and the final Update goes to
            ' the Reflex sub-family table.
            daConnexion = oObjectProviderListe.NewGenericDataAdapter(DsPROSPER.CGRPRO)
            daConnexion.Fill(DsPROSPER)
            daConnexion = oObjectProviderConnexion.NewGenericDataAdapter(DsReflex.crmk_sous_famille)
            daConnexion.Fill(DsReflex)


            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            ' Six is the number of groups (the placeholder and families 0 to 4). The counter is
            ' incremented once per group, not once per row, so it reaches 6 after the last group.
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(6))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de sous familles à transferer : " & 6))

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            ' The placeholder uses M_NR as both family and sub-family code, pairing it with the
            ' placeholder family written by MAJ_Familles.
            OLigneReflex.cod_famille = M_NR
            OLigneReflex.cod_sous_famille = M_NR
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = M_LIB_NR
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "0"
            OLigneReflex.cod_sous_famille = "0"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Pas d'assemblage"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "0"
            OLigneReflex.cod_sous_famille = "1"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Assemblage seul"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "0"
            OLigneReflex.cod_sous_famille = "2"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Assemblage et collage"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "0"
            OLigneReflex.cod_sous_famille = "3"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Assemblage et piquage"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "1"
            ' This row uses M_NR as the code within family 1, so a (cod_famille, M_NR) pair exists
            ' for family 1 as well as for the placeholder family.
            OLigneReflex.cod_sous_famille = M_NR
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = M_NR
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "1"
            OLigneReflex.cod_sous_famille = "10"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Enveloppe"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "2"
            OLigneReflex.cod_sous_famille = "20"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Pas d'assemblage"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "2"
            OLigneReflex.cod_sous_famille = "21"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Assemblage seul"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "2"
            OLigneReflex.cod_sous_famille = "22"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Assemblage et collage"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "2"
            OLigneReflex.cod_sous_famille = "23"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Assemblage et piquage"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "2"
            OLigneReflex.cod_sous_famille = "24"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Assemblage et piquage"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "3"
            OLigneReflex.cod_sous_famille = "30"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Encartée piquée"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "3"
            OLigneReflex.cod_sous_famille = "31"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Couture fil"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "3"
            OLigneReflex.cod_sous_famille = "32"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Dos carré collé"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "3"
            OLigneReflex.cod_sous_famille = "33"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Assemblée piquée"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "3"
            OLigneReflex.cod_sous_famille = "34"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Impression et pliage"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "3"
            OLigneReflex.cod_sous_famille = "35"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Impression seule"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "4"
            OLigneReflex.cod_sous_famille = "40"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Pas d'assemblage"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "4"
            OLigneReflex.cod_sous_famille = "41"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Assemblage seul"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "4"
            OLigneReflex.cod_sous_famille = "42"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Assemblage et collage"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "4"
            OLigneReflex.cod_sous_famille = "43"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Assemblage et piquage"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "4"
            OLigneReflex.cod_sous_famille = "44"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Assemblage, collage et piquage"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)

            OLigneReflex = DsReflex.crmk_sous_famille.Newcrmk_sous_familleRow
            OLigneReflex.cod_famille = "4"
            OLigneReflex.cod_sous_famille = "45"
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_sous_famille = "Assemblage, piquage et pose de dos"
            DsReflex.crmk_sous_famille.Rows.Add(OLigneReflex)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            ' The Boolean returned by Update is not checked here, so this method fails only if
            ' Update throws.
            daConnexion.Update(DsReflex)

            Return True

        Catch ex As Exception
            m_Message = ex.Message
            m_Stack = ex.StackTrace
            ' Any error is wrapped the same way as in the other methods, keeping the detail in
            ' m_Message and m_Stack.
            Throw New Exception("Erreur lors de la création des Familles")
        Finally
            DsPROSPER.Dispose()
            DsReflex.Dispose()
            daConnexion = Nothing
            oObjectProviderConnexion = Nothing
            oObjectProviderListe = Nothing
            RaiseEvent Log(Me, New Reflex_Event("Fin du transfert des sous Familles"))
        End Try
    End Function
    ''' <summary>
    ''' Copies every Prosper PRODUITS row into crmk_produit as a new row, after a placeholder
    ''' product. No existing Reflex row is looked up or updated. Codes longer than M_MAX_CODE are
    ''' cut to fit before insertion.
    ''' </summary>
    Public Function MAJ_Produits() As Boolean
        Dim daConnexion As claDataAdapter
        Dim oObjectProviderConnexion As New claDataObjectProvider(CnxReflexClient)
        Dim oObjectProviderListe As New claDataObjectProvider(CnxBase)
        Dim DsPROSPER As New dsProduits
        Dim DsReflex As New dscrmk_produits
        Dim OLigneReflex As dscrmk_produits.crmk_produitRow
        Dim oLigneProsper As dsProduits.PRODUITSRow
        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des produits..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des produits "))
        Try
            Application.DoEvents()
            daConnexion = oObjectProviderListe.NewGenericDataAdapter(DsPROSPER.PRODUITS)
            daConnexion.Fill(DsPROSPER)
            ' The loaded crmk_produit rows are not consulted below; the table is filled before new
            ' rows are added, and Update then sends only the added rows.
            daConnexion = oObjectProviderConnexion.NewGenericDataAdapter(DsReflex.crmk_produit)
            daConnexion.Fill(DsReflex)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            ' The maximum is the product count plus one; for example, 50 products give 51. Only
            ' the loop below raises increments.
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(DsPROSPER.PRODUITS.Rows.Count + 1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de produits à transferer"))

            ' The placeholder is added on every run, like the family tables and unlike the checked
            ' insert in MAJ_Societe.
            OLigneReflex = DsReflex.crmk_produit.Newcrmk_produitRow
            OLigneReflex.cod_produit = M_NR
            OLigneReflex.date_maj_record = Date.Now
            OLigneReflex.id_env = 1
            OLigneReflex.lib_produit = M_LIB_NR
            DsReflex.crmk_produit.Rows.Add(OLigneReflex)
            ' For Each casts each DataRow of the collection to the typed PRODUITSRow.
            For Each oLigneProsper In DsPROSPER.PRODUITS.Rows
                Application.DoEvents()
                OLigneReflex = DsReflex.crmk_produit.Newcrmk_produitRow

                'Cas d'un code avec une longueur supérieure à M_MAX_CODE : impossible de faire la MAJ chez Reflex.
                'Dans ce cas, il faut extraire les M_MAX_CODE premiers caractéres pour potentiellement éviter le plantage lors du transfert de données
                If oLigneProsper.CODE.Length > M_MAX_CODE Then
                    ' Example: if M_MAX_CODE were 10, a code "ABCDEFGHIJKL" would be stored as
                    ' "ABCDEFGHIJ". Two Prosper codes that share their first M_MAX_CODE characters
                    ' therefore become the same cod_produit.
                    OLigneReflex.cod_produit = oLigneProsper.CODE.Substring(0, M_MAX_CODE)
                Else
                    OLigneReflex.cod_produit = oLigneProsper.CODE
                End If

                OLigneReflex.date_maj_record = Date.Now
                OLigneReflex.id_env = 1
                OLigneReflex.lib_produit = oLigneProsper.LIBELLE
                DsReflex.crmk_produit.Rows.Add(OLigneReflex)
                ' One increment per product, so the counter reaches the product count, one below
                ' the maximum set above.
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
            Next

            ' As in MAJ_Sous_Familles, the result of Update is not checked, so only an exception
            ' from it makes the method fail.
            daConnexion.Update(DsReflex)

            Return True

        Catch ex As Exception
            m_Message = ex.Message
            m_Stack = ex.StackTrace
            Throw New Exception("Erreur lors de la création des produits")
        Finally
            ' Both datasets are disposed in Finally whatever the outcome, and the end log entry
            ' follows.
            DsReflex.Dispose()
            DsPROSPER.Dispose()
            daConnexion = Nothing
            oObjectProviderConnexion = Nothing
            oObjectProviderListe = Nothing
            RaiseEvent Log(Me, New Reflex_Event("Fin de transfère des produits"))
        End Try
    End Function

#End Region


End Class

#Region "Event"
Partial Public Class Reflex_Client
End Class
#End Region
