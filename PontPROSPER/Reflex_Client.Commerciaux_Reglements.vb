' Copies reference lists from the source base (CnxBase) into crmk_ tables on the Reflex client
' connection (CnxReflexClient). Each public routine follows the same steps. It fills a source
' dataset, if it has one, and then the matching target dataset. It adds a default row or fixed
' rows, converts each source row into a new target row, and pushes the added rows through the
' adapter in one Update. Progress and log text go out through the Affiche_Traitement, Log,
' Raz_Compteur, Set_Max_Compteur and Incremente_Compteur events. A failure is stored in m_Message
' and m_Stack and then rethrown with a fixed message.
Option Strict Off
Option Explicit On

Imports Calrevo.Data
Imports System.Data.OleDb

Partial Public Class Reflex_Client


    Public Function MAJ_Commercial() As Boolean
        ' CnxRef is the target side, wrapping the Reflex client connection; CnxBase is the source
        ' side, wrapping the class's own base connection.
        Dim CnxRef As New claDataObjectProvider(CnxReflexClient)
        Dim CnxBase As New claDataObjectProvider(Me.CnxBase)
        Dim Ada As claDataAdapter
        Dim ds_Perso As New dsRepresentants
        Dim ds_ref As New dscrmk_commercial
        Dim dr_ref As dscrmk_commercial.crmk_commercialRow
        Dim dr_perso As dsRepresentants.REPRESRow

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des commerciaux..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des commerciaux..."))

        Try
            Application.DoEvents()
            ' Ada is reused. It first fills the source dataset and is then replaced by the target
            ' adapter on the next line, so the final Ada.Update writes to crmk_commercial.
            ' Swapping these two lines would point Update at the source table instead.
            Ada = CnxBase.NewGenericDataAdapter(ds_Perso.REPRES) : Ada.Fill(ds_Perso)
            Ada = CnxRef.NewGenericDataAdapter(ds_ref.crmk_commercial) : Ada.Fill(ds_ref)

            ' Counter protocol used by every routine here: reset to zero, set the maximum, then
            ' raise one increment per processed source row.
            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(ds_Perso.REPRES.Rows.Count + 1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de commerciaux à transferer : " & ds_Perso.REPRES.Rows.Count.ToString))

            ' Before any copied row, a default entry coded M_NR and labelled M_LIB_NR is added.
            ' Every row written in this file carries id_env = 1.
            dr_ref = ds_ref.crmk_commercial.Newcrmk_commercialRow
            dr_ref.cod_commercial = M_NR
            dr_ref.date_maj_record = DateTime.Now
            dr_ref.id_env = 1
            dr_ref.lib_commercial = M_LIB_NR

            ds_ref.crmk_commercial.Rows.Add(dr_ref)

            For Each dr_perso In ds_Perso.REPRES.Rows
                ' DoEvents on each row lets the window process pending messages, so the progress
                ' events are drawn during a long copy.
                Application.DoEvents()
                dr_ref = ds_ref.crmk_commercial.Newcrmk_commercialRow
                ' The code is trimmed and then cut to its first M_MAX_CODE characters; a trimmed
                ' code no longer than M_MAX_CODE is kept whole.
                If Trim(dr_perso.CODE).Length > M_MAX_CODE Then
                    dr_ref.cod_commercial = Trim(dr_perso.CODE).Substring(0, M_MAX_CODE)
                Else
                    dr_ref.cod_commercial = Trim(dr_perso.CODE)
                End If
                dr_ref.date_maj_record = DateTime.Now
                dr_ref.id_env = 1
                ' Label rule: NOM "DUPONT" and PRENOM "JEAN" give "DUPONT JEAN", joined by one
                ' space with neither part trimmed. Only when both parts are blank after trimming
                ' does the trimmed CODE become the label.
                If Trim(dr_perso.NOM & dr_perso.PRENOM) = "" Then
                    dr_ref.lib_commercial = Trim(dr_perso.CODE)
                Else
                    dr_ref.lib_commercial = dr_perso.NOM & " " & dr_perso.PRENOM
                End If

                ds_ref.crmk_commercial.Rows.Add(dr_ref)
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
            Next

            ' Update sends rows in the Added state as inserts; rows loaded by Fill and left
            ' untouched are not written back. Nothing reaches the target before this call, so an
            ' error inside the loop writes no rows.
            Ada.Update(ds_ref)

        Catch exc As Exception
            ' The caller receives only a new exception with a fixed French text; the original
            ' message and stack trace remain available in m_Message and m_Stack.
            m_Message = exc.Message : m_Stack = exc.StackTrace

            Throw New Exception("Erreur lors de la création des commerciaux")
        Finally
            ' Finally runs after success and after the rethrow alike, so the datasets are disposed
            ' and the closing log line is always raised.
            ds_ref.Dispose()
            ds_Perso.Dispose()

            Ada = Nothing
            CnxRef = Nothing
            CnxBase = Nothing
            RaiseEvent Log(Me, New Reflex_Event("Fin de transfère des commerciaux"))
        End Try

    End Function

    Public Function MAJ_Suivi_Affaire() As Boolean
        Dim CnxRef As New claDataObjectProvider(CnxReflexClient)
        Dim CnxBase As New claDataObjectProvider(Me.CnxBase)
        Dim Ada As claDataAdapter
        Dim ds_Perso As New dsPersonnels
        Dim ds_ref As New dscrmk_suivi_affaire
        Dim dr_ref As dscrmk_suivi_affaire.crmk_suivi_affaireRow
        Dim dr_perso As dsPersonnels.PERSORow

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des suivis d'affaires..."))
        RaiseEvent Log(Me, New Reflex_Event("Fin de transfert des suivis d'affaire"))

        Try
            Application.DoEvents()
            ' Same adapter reuse as in MAJ_Commercial: the target adapter filled second is the one
            ' that performs the Update.
            Ada = CnxBase.NewGenericDataAdapter(ds_Perso.PERSO) : Ada.Fill(ds_Perso)
            Ada = CnxRef.NewGenericDataAdapter(ds_ref.crmk_suivi_affaire) : Ada.Fill(ds_ref)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            ' The counter maximum uses the filtered count, so it matches the number of increments
            ' raised in the loop below.
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(ds_Perso.PERSO.Select("FABRICANT = 'N'").Length))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de suivi d'affaire à tranferer : " & ds_Perso.PERSO.Rows.Count.ToString))

            dr_ref = ds_ref.crmk_suivi_affaire.Newcrmk_suivi_affaireRow
            dr_ref.cod_suivi_affaire = M_NR
            dr_ref.date_maj_record = DateTime.Now
            dr_ref.id_env = 1
            dr_ref.lib_suivi_affaire = M_LIB_NR

            ds_ref.crmk_suivi_affaire.Rows.Add(dr_ref)

            ' Only staff with FABRICANT = 'N' are copied, the rows the counter maximum above
            ' counts. Codes here are trimmed but not shortened.
            For Each dr_perso In ds_Perso.PERSO.Select("FABRICANT = 'N'")
                Application.DoEvents()
                dr_ref = ds_ref.crmk_suivi_affaire.Newcrmk_suivi_affaireRow
                dr_ref.cod_suivi_affaire = Trim(dr_perso.CODE)
                dr_ref.date_maj_record = DateTime.Now
                dr_ref.id_env = 1
                ' Same label rule as MAJ_Commercial: "NOM PRENOM" with one space, or the trimmed
                ' CODE when both names are blank.
                If Trim(dr_perso.NOM & dr_perso.PRENOM) = "" Then
                    dr_ref.lib_suivi_affaire = Trim(dr_perso.CODE)
                Else
                    dr_ref.lib_suivi_affaire = dr_perso.NOM & " " & dr_perso.PRENOM
                End If

                ds_ref.crmk_suivi_affaire.Rows.Add(dr_ref)
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
            Next

            ' Only the new rows added to crmk_suivi_affaire are inserted; the source PERSO rows
            ' are read and never written.
            Ada.Update(ds_ref)

        Catch exc As Exception
            m_Message = exc.Message : m_Stack = exc.StackTrace

            Throw New Exception("Erreur lors de la création des suivis d'affaires")
        Finally

            ds_ref.Dispose()
            ds_Perso.Dispose()

            Ada = Nothing
            CnxRef = Nothing
            CnxBase = Nothing
            RaiseEvent Log(Me, New Reflex_Event("Fin du tranfert des suivi d'affaire"))

        End Try
    End Function



    Public Function MAJ_Unite_Vente() As Boolean
        Dim CnxRef As New claDataObjectProvider(CnxReflexClient)
        Dim CnxBase As New claDataObjectProvider(Me.CnxBase)
        Dim Ada As claDataAdapter
        Dim ds_ref As New dscrmk_unite_vente
        Dim dr_ref As dscrmk_unite_vente.crmk_unite_venteRow

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des unités de vente..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des unités de vente"))

        Try
            Application.DoEvents()
            ' Only the target table is read here, with no source data, so the single default entry
            ' is the whole transfer and the maximum is 1.
            Ada = CnxRef.NewGenericDataAdapter(ds_ref.crmk_unite_vente) : Ada.Fill(ds_ref)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre d'unité de vente à transférer"))

            dr_ref = ds_ref.crmk_unite_vente.Newcrmk_unite_venteRow
            dr_ref.cod_unite_vente = M_NR
            dr_ref.date_maj_record = DateTime.Now
            dr_ref.id_env = 1
            dr_ref.lib_unite_vente = M_LIB_NR

            ds_ref.crmk_unite_vente.Rows.Add(dr_ref)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            Ada.Update(ds_ref)

        Catch exc As Exception
            m_Message = exc.Message : m_Stack = exc.StackTrace

            Throw New Exception("Erreur lors de la création des unités de vente")
        Finally

            ds_ref.Dispose()

            Ada = Nothing
            CnxRef = Nothing
            CnxBase = Nothing
            RaiseEvent Log(Me, New Reflex_Event("Fin du tranfert des unités de vente"))

        End Try
    End Function

    Public Function MAJ_Mode_Reglement() As Boolean
        Dim CnxRef As New claDataObjectProvider(CnxReflexClient)
        Dim CnxBase As New claDataObjectProvider(Me.CnxBase)
        Dim Ada As claDataAdapter
        Dim ds_Perso As New dsModeReglements
        Dim ds_ref As New dscrmk_mode_reglement
        Dim dr_ref As dscrmk_mode_reglement.crmk_mode_reglemRow
        Dim code As String
        Dim oldcode As String
        Dim dr_perso As dsModeReglements.CODEREGLRow


        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des modes de règlements..."))
        RaiseEvent Log(Me, New Reflex_Event("Tranfert des modes de règlement"))

        Try
            Application.DoEvents()
            ' The target adapter is again filled last, so the Update at the end of this routine
            ' writes to crmk_mode_reglem.
            Ada = CnxBase.NewGenericDataAdapter(ds_Perso.CODEREGL) : Ada.Fill(ds_Perso)
            Ada = CnxRef.NewGenericDataAdapter(ds_ref.crmk_mode_reglem) : Ada.Fill(ds_ref)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(ds_Perso.CODEREGL.Rows.Count + 1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de mode de règlement à transferer : " & ds_Perso.CODEREGL.Rows.Count.ToString))

            dr_ref = ds_ref.crmk_mode_reglem.Newcrmk_mode_reglemRow
            dr_ref.cod_mode_reglem = M_NR
            dr_ref.date_maj_record = DateTime.Now
            dr_ref.id_env = 1
            dr_ref.lib_mode_reglem = M_LIB_NR

            ds_ref.crmk_mode_reglem.Rows.Add(dr_ref)

            oldcode = ""
            code = ""

            ' An empty filter returns every row, here sorted ascending by CODE_EXTERNE.
            For Each dr_perso In ds_Perso.CODEREGL.Select("", "CODE_EXTERNE ASC")
                Application.DoEvents()
                ' The target code is the first three characters of the trimmed CODE_EXTERNE. For
                ' example, "CHQ30" gives "CHQ" and "VR" stays "VR".
                If dr_perso.CODE_EXTERNE.Trim.Length > 3 Then
                    code = dr_perso.CODE_EXTERNE.Trim.Substring(0, 3)
                Else
                    code = dr_perso.CODE_EXTERNE.Trim
                End If

                ' Each code is compared only with the previous one. The sort places codes that
                ' share a prefix next to each other, so each group yields one row. Its label is
                ' the untrimmed CODE_EXTERNE of the group's first row: "CHQ30" followed by "CHQ60"
                ' gives a single row coded "CHQ" and labelled "CHQ30".
                If code <> oldcode Then
                    oldcode = code
                    dr_ref = ds_ref.crmk_mode_reglem.Newcrmk_mode_reglemRow
                    dr_ref.cod_mode_reglem = code
                    dr_ref.date_maj_record = DateTime.Now
                    dr_ref.id_env = 1
                    dr_ref.lib_mode_reglem = dr_perso.CODE_EXTERNE

                    ds_ref.crmk_mode_reglem.Rows.Add(dr_ref)
                End If
                ' The counter advances for every source row, including rows merged into an earlier
                ' code.
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            Next

            Ada.Update(ds_ref)

        Catch exc As Exception
            m_Message = exc.Message : m_Stack = exc.StackTrace

            Throw New Exception("Erreur lors de la création des modes de règlement")
        Finally
            ds_ref.Dispose()
            ds_Perso.Dispose()

            Ada = Nothing
            CnxRef = Nothing
            CnxBase = Nothing
            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des modes de règlement"))

        End Try
    End Function

    Public Function MAJ_Echeance() As Boolean
        Dim CnxRef As New claDataObjectProvider(CnxReflexClient)
        Dim CnxBase As New claDataObjectProvider(Me.CnxBase)
        Dim Ada As claDataAdapter
        Dim ds_Perso As New dsModeReglements
        Dim ds_ref As New dscrmk_echeance
        Dim Ordre As Integer
        Dim dr_ref As dscrmk_echeance.crmk_echeanceRow
        ' libellesAjoutes tracks only labels added during this run; rows already loaded from
        ' crmk_echeance by Fill are not checked against it.
        Dim libellesAjoutes As New List(Of String)
        Dim dr_perso As dsModeReglements.CODEREGLRow

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des échéances..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des échéances"))

        Try
            Application.DoEvents()
            Ada = CnxBase.NewGenericDataAdapter(ds_Perso.CODEREGL) : Ada.Fill(ds_Perso)
            Ada = CnxRef.NewGenericDataAdapter(ds_ref.crmk_echeance) : Ada.Fill(ds_ref)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(ds_Perso.CODEREGL.Rows.Count + 1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre d'échéances à transférer : " & ds_Perso.CODEREGL.Rows.Count.ToString))

            dr_ref = ds_ref.crmk_echeance.Newcrmk_echeanceRow
            dr_ref.cod_echeance = M_NR
            dr_ref.date_maj_record = DateTime.Now
            dr_ref.id_env = 1
            dr_ref.lib_echeance = M_LIB_NR

            ds_ref.crmk_echeance.Rows.Add(dr_ref)

            Ordre = 1

            ' Rows are sorted by day count, then by carry-over delay, which sets the order in
            ' which the Ordre numbers are assigned.
            For Each dr_perso In ds_Perso.CODEREGL.Select("", "NOMBRE_DE_JOURS ASC,DELAI_DE_REPORT ASC")

                Application.DoEvents()
                dr_ref = ds_ref.crmk_echeance.Newcrmk_echeanceRow
                ' Ordre counts source rows, and "000" pads it to three digits: the first row gives
                ' "001" and the tenth "010", while 1000 prints as "1000". Ordre also advances on
                ' skipped rows, so codes can leave gaps: if row 2 repeats row 1's label, the added
                ' rows are "001" and "003".
                dr_ref.cod_echeance = Ordre.ToString("000")
                dr_ref.date_maj_record = DateTime.Now
                dr_ref.id_env = 1

                ' Example labels: REPORT_FIN_DE_MOIS "O" with 30 days and delay 10 gives "30 JOURS
                ' FIN MOIS LE 10", and with delay 0 gives "30 JOURS FIN MOIS". Without it, 30 days
                ' gives "30 JOURS", and a day count of zero or below gives "A RECEPTION " with a
                ' trailing space.
                If dr_perso.REPORT_FIN_DE_MOIS = "O" Then
                    If dr_perso.DELAI_DE_REPORT > 0 Then
                        dr_ref.lib_echeance = dr_perso.NOMBRE_DE_JOURS.ToString & " JOURS FIN MOIS LE " & dr_perso.DELAI_DE_REPORT.ToString
                    Else
                        dr_ref.lib_echeance = dr_perso.NOMBRE_DE_JOURS.ToString & " JOURS FIN MOIS"
                    End If
                Else
                    If dr_perso.NOMBRE_DE_JOURS > 0 Then
                        dr_ref.lib_echeance = dr_perso.NOMBRE_DE_JOURS.ToString & " JOURS"
                    Else
                        dr_ref.lib_echeance = "A RECEPTION "
                    End If
                End If

                ' A label already added earlier in this loop is skipped. The sort does not
                ' include REPORT_FIN_DE_MOIS, so labels such as "30 JOURS" and "30 JOURS FIN MOIS"
                ' can alternate, but each is added only once. A row that is not added is simply
                ' discarded.
                If Not libellesAjoutes.Contains(dr_ref.lib_echeance) Then
                    libellesAjoutes.Add(dr_ref.lib_echeance)
                    ds_ref.crmk_echeance.Rows.Add(dr_ref)
                End If

                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                ' Ordre is incremented whether or not the row was added, so numbering follows the
                ' sorted source position.
                Ordre = Ordre + 1
            Next

            Ada.Update(ds_ref)

        Catch exc As Exception
            m_Message = exc.Message : m_Stack = exc.StackTrace

            Throw New Exception("Erreur lors de la création des échéances")
        Finally
            ds_ref.Dispose()
            ds_Perso.Dispose()

            Ada = Nothing
            CnxRef = Nothing
            CnxBase = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des échéances"))

        End Try
    End Function


    Public Function MAJ_Devise() As Boolean
        Dim CnxRef As New claDataObjectProvider(CnxReflexClient)
        Dim CnxBase As New claDataObjectProvider(Me.CnxBase)
        Dim Ada As claDataAdapter
        Dim ds_ref As New dscrmk_devise
        Dim dr_ref As dscrmk_devise.crmk_deviseRow
        Dim strDevise As String

        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des devises..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des devises"))

        Try
            Application.DoEvents()
            ' No source table is read; the currency list is built from fixed values and one stored
            ' setting.
            Ada = CnxRef.NewGenericDataAdapter(ds_ref.crmk_devise) : Ada.Fill(ds_ref)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            ' The maximum of 2 covers the two fixed rows; the optional third row below raises no
            ' increment.
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(2))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de devises à tranférer : 2"))

            ' Unlike the other routines, there is no M_NR default row. FRF and then EUR are always
            ' added.
            dr_ref = ds_ref.crmk_devise.Newcrmk_deviseRow
            dr_ref.cod_devise = "FRF"
            dr_ref.date_maj_record = DateTime.Now
            dr_ref.id_env = 1
            dr_ref.lib_devise = "Franc"

            ds_ref.crmk_devise.Rows.Add(dr_ref)

            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            dr_ref = ds_ref.crmk_devise.Newcrmk_deviseRow
            dr_ref.cod_devise = "EUR"
            dr_ref.date_maj_record = DateTime.Now
            dr_ref.id_env = 1
            dr_ref.lib_devise = "Euro"

            ds_ref.crmk_devise.Rows.Add(dr_ref)

            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            ' GetSetting reads the Visual Basic application settings store for application
            ' "PROSPER9", section "Société active", key "Devise", returning "EUR" when the key is
            ' absent.
            strDevise = GetSetting("PROSPER9", "Société active", "Devise", "EUR")
            ' A third row is added only when the stored currency is neither EUR nor FRF. For
            ' example, "USD" adds a row coded USD and labelled "Devise Société".
            If strDevise <> "EUR" And strDevise <> "FRF" Then
                dr_ref = ds_ref.crmk_devise.Newcrmk_deviseRow
                dr_ref.cod_devise = strDevise
                dr_ref.date_maj_record = DateTime.Now
                dr_ref.id_env = 1
                dr_ref.lib_devise = "Devise Société"

                ds_ref.crmk_devise.Rows.Add(dr_ref)

            End If


            ' The two or three currency rows, which are in the Added state, are inserted together
            ' here.
            Ada.Update(ds_ref)

        Catch exc As Exception
            m_Message = exc.Message : m_Stack = exc.StackTrace

            Throw New Exception("Erreur lors de la création des devises")
        Finally
            ds_ref.Dispose()

            Ada = Nothing
            CnxRef = Nothing
            CnxBase = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des devises"))

        End Try


    End Function

    Public Function MAJ_Type_Commande() As Boolean
        Dim CnxRef As New claDataObjectProvider(CnxReflexClient)
        Dim CnxBase As New claDataObjectProvider(Me.CnxBase)
        Dim Ada As claDataAdapter
        Dim ds_ref As New dscrmk_type_commande
        Dim dr_ref As dscrmk_type_commande.crmk_type_commandeRow


        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Transfert des types de commande..."))
        RaiseEvent Log(Me, New Reflex_Event("Transfert des types de commande"))

        Try

            Application.DoEvents()
            ' As with sales units, only the target table is filled, and the single default row is
            ' the whole transfer.
            Ada = CnxRef.NewGenericDataAdapter(ds_ref.crmk_type_commande) : Ada.Fill(ds_ref)

            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(1))
            RaiseEvent Log(Me, New Reflex_Event("Nombre de types de commande à tranférer : 1"))

            dr_ref = ds_ref.crmk_type_commande.Newcrmk_type_commandeRow
            dr_ref.cod_type_commande = M_NR
            dr_ref.date_maj_record = DateTime.Now
            dr_ref.id_env = 1
            dr_ref.lib_type_commande = M_LIB_NR

            ds_ref.crmk_type_commande.Rows.Add(dr_ref)
            RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))

            ' Inserts the single M_NR row into crmk_type_commande; on error, the fixed message
            ' below replaces the original exception for the caller.
            Ada.Update(ds_ref)

        Catch exc As Exception
            m_Message = exc.Message : m_Stack = exc.StackTrace

            Throw New Exception("Erreur lors de la création des types de commande")
        Finally
            ds_ref.Dispose()

            Ada = Nothing
            CnxRef = Nothing
            CnxBase = Nothing

            RaiseEvent Log(Me, New Reflex_Event("Fin du transfère des types de commande"))

        End Try
    End Function


End Class
