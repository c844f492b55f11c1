Imports System.Data.SqlClient
Imports Calrevo.Data

Partial Public Class Reflex_Client

    Public Const M_NR As String = "n_r"
    Public Const M_LIB_NR As String = "[Non renseigné]"
    Public Const M_MAX_CODE As Int32 = 10
    ''' <summary>
    ''' Same name as the flag column that the UPDATE statements set to 1.
    ''' </summary>
    Public Const M_A_TRANSFERER As String = "A_TRANSFERER"
    Private m_Message As String
    Private m_Stack As String
    ''' <summary>
    ''' m_CnxReflexClient carries every DELETE on the CRMK_ exchange tables, while m_CnxBase carries
    ''' the A_TRANSFERER updates on the business tables, so both must be set before
    ''' MAJ_Vidage_Tables runs.
    ''' </summary>
    Private m_CnxReflexClient As claSQLConnection
    Private m_CnxBase As claSQLConnection
    ''' <summary>
    ''' Stored and returned through Transaction only; the commands built in this file are created
    ''' from a connection alone and are never handed this transaction.
    ''' </summary>
    Private m_trans As SqlTransaction
    Private TCOUTDEF() As Lecture_fichier_Opt.COUTDEF

    Private m_version_reflex As String

    ''' <summary>
    ''' In each clearing phase the counter events come in a fixed order: Raz_Compteur, then
    ''' Set_Max_Compteur with the maximum, then one Incremente_Compteur of 1 per table processed.
    ''' Affiche_Traitement carries status text and Log carries log lines.
    ''' </summary>
    Public Event Incremente_Compteur As Incremente_CompteurEventHandler

    Public Event Raz_Compteur As Raz_CompteurEventHandler

    Public Event Set_Max_Compteur As Set_Max_CompteurEventHandler

    Public Event Affiche_Traitement As Affiche_TraitementEventHandler

    Public Event Start_Traitement As Start_TraitementEventHandler

    Public Event End_Traitement As End_TraitementEventHandler

    Public Event Log As LogEventHandler

    ''' <summary>
    ''' Filled only by the Catch of MAJ_Vidage_Tables. A successful run does not clear it, so it can
    ''' still describe an earlier failure.
    ''' </summary>
    Public ReadOnly Property Message() As String
        Get
            Return m_Message
        End Get
    End Property

    Public ReadOnly Property Stack() As String
        Get
            Return m_Stack
        End Get
    End Property


    Public WriteOnly Property Abandon() As Boolean
        Set(ByVal Value As Boolean)
            m_Abandon = Value
        End Set
    End Property

    Public Property Transaction() As SqlTransaction
        Get
            Return Me.m_trans
        End Get
        Set(ByVal Value As SqlTransaction)
            Me.m_trans = Value
        End Set
    End Property

    ''' <summary>
    ''' Both clearing methods build their DELETE commands from this connection, so it must be
    ''' assigned before either is called.
    ''' </summary>
    Public Property CnxReflexClient() As claSQLConnection
        Get
            Return m_CnxReflexClient
        End Get
        Set(ByVal Value As claSQLConnection)
            ' Every assignment also runs Lit_VersionReflex, not only the first.
            m_CnxReflexClient = Value
            Lit_VersionReflex()
        End Set
    End Property

    ''' <summary>
    ''' Only MAJ_Vidage_Tables uses this connection, for the A_TRANSFERER updates;
    ''' Vidage_Table_Parametres needs only CnxReflexClient.
    ''' </summary>
    Public Property CnxBase() As claSQLConnection
        Get
            Return m_CnxBase
        End Get
        Set(ByVal Value As claSQLConnection)
            m_CnxBase = Value
        End Set
    End Property


    ''' <summary>
    ''' Clears exchange tables and flags the matching business rows for re-sending. An empty sTable
    ''' means every table. Both filters are appended verbatim after WHERE: p_sFiltreReflex on the
    ''' CRMK_ tables, p_sFiltreProsper on the business tables. The same text is reused for every
    ''' table in its group, so it may only name columns present in all of them.
    ''' </summary>
    Public Function MAJ_Vidage_Tables(Optional ByVal sTable As String = "", Optional ByVal p_sFiltreProsper As String = "", Optional ByVal p_sFiltreReflex As String = "") As Boolean
        ' Any exception in this block lands in the Catch below. That includes the ones thrown for
        ' a False result and any raised by Vidage_Table_Parametres. The groups after the failing
        ' statement are then skipped.
        Try
            ' Two commands are reused for the whole run: myCmd for every DELETE and cmd_base for
            ' every UPDATE. Each statement overwrites CommandText before it executes.
            Dim myCmd As New claSQLCommand(CnxReflexClient)
            Dim cmd_base As New claSQLCommand(CnxBase)

            RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Vidage des tables Principales"))
            RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
            ' Counter steps below: one each for quotes, invoices and customers, and two for orders
            ' because CRMK_COMMANDE_2 gets its own step.
            RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(6))

            ' Accepts the name with or without the prefix, in any case. For example, "crmk_Devis"
            ' becomes "Devis", which the ToUpper comparisons below then match.
            If InStr(sTable.ToUpper, "CRMK_", CompareMethod.Text) > 0 Then
                ' InStr only checks that CRMK_ occurs somewhere, while Substring always drops the
                ' first five characters, so the prefix must start the name. A Nothing sTable fails
                ' at ToUpper and is caught below.
                sTable = sTable.Substring(5, sTable.Length - 5)
            End If
            ' sTable here is already stripped of its prefix, or empty when all tables are
            ' processed.
            RaiseEvent Log(Me, New Reflex_Event("Vidage de la table : " & sTable))

            ' Each exchange table is emptied before its source rows are flagged with A_TRANSFERER
            ' = 1, so the next transfer sends those rows again.
            If sTable = "" Or sTable.ToUpper = "DEVIS" Then
                myCmd.CommandText = "DELETE FROM [CRMK_DEVIS]"
                ' With a filter such as "X = 1" the statement becomes DELETE FROM [CRMK_DEVIS]
                ' WHERE X = 1; with an empty filter every row is deleted.
                If p_sFiltreReflex.Length > 0 Then myCmd.CommandText &= " WHERE " & p_sFiltreReflex

                ' This ExecuteNonQuery is tested as a Boolean. False aborts the remaining tables
                ' through the Catch below, and the statement text goes into the message.
                If Not myCmd.ExecuteNonQuery() Then
                    Throw New Exception("Erreur lors du vidage de la table crmk_commande" & vbCrLf & " Detail : " & vbCrLf & myCmd.CommandText)
                End If

                ' The flag update runs only after the DELETE succeeded. A failed DELETE therefore
                ' never leaves business rows flagged for an exchange table that kept its rows.
                cmd_base.CommandText = "UPDATE DEVISOPT SET A_TRANSFERER = 1"
                If p_sFiltreProsper.Length > 0 Then cmd_base.CommandText &= " WHERE " & p_sFiltreProsper
                If Not cmd_base.ExecuteNonQuery() Then
                    Throw New Exception("Erreur lors du vidage de la table Dossiers8" & vbCrLf & " Detail : " & vbCrLf & cmd_base.CommandText)

                End If

                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                ' The work runs on the caller's thread, so this lets the progress display repaint
                ' between statements.
                Application.DoEvents()
            End If

            ' sTable is compared whole after the prefix is stripped, so "COMMANDE" selects both
            ' order tables and no name selects CRMK_COMMANDE_2 alone.
            If sTable = "" Or sTable.ToUpper = "COMMANDE" Then
                myCmd.CommandText = "DELETE FROM [CRMK_COMMANDE]"
                If p_sFiltreReflex.Length > 0 Then myCmd.CommandText &= " WHERE " & p_sFiltreReflex

                If Not myCmd.ExecuteNonQuery() Then
                    Throw New Exception("Erreur lors du vidage de la table crmk_commande" & vbCrLf & " Detail : " & vbCrLf & myCmd.CommandText)
                End If

                ' DOSSIERS8 is flagged before CRMK_COMMANDE_2 is emptied. If that last DELETE
                ' fails, the orders stay flagged while CRMK_COMMANDE_2 keeps its rows.
                cmd_base.CommandText = "UPDATE DOSSIERS8 SET A_TRANSFERER = 1"
                If p_sFiltreProsper.Length > 0 Then cmd_base.CommandText &= " WHERE " & p_sFiltreProsper
                If Not cmd_base.ExecuteNonQuery() Then
                    Throw New Exception("Erreur lors du vidage de la table Dossiers8" & vbCrLf & " Detail : " & vbCrLf & cmd_base.CommandText)

                End If

                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()

                ' CRMK_COMMANDE_2 is emptied with orders but has no flag of its own in the
                ' business database; it takes a second counter step.
                myCmd.CommandText = "DELETE FROM [CRMK_COMMANDE_2]"
                If p_sFiltreReflex.Length > 0 Then myCmd.CommandText &= " WHERE " & p_sFiltreReflex

                If Not myCmd.ExecuteNonQuery() Then
                    Throw New Exception("Erreur lors du vidage de la table crmk_commande_2" & vbCrLf & " Detail : " & vbCrLf & myCmd.CommandText)
                End If
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            ' Same sequence as for quotes: the invoice exchange rows are deleted with
            ' p_sFiltreReflex, then FACTURES rows matching p_sFiltreProsper are flagged.
            If sTable = "" Or sTable.ToUpper = "FACTURE" Then
                myCmd.CommandText = "DELETE FROM [CRMK_FACTURE]"
                If p_sFiltreReflex.Length > 0 Then myCmd.CommandText &= " WHERE " & p_sFiltreReflex

                If Not myCmd.ExecuteNonQuery() Then
                    Throw New Exception("Erreur lors du vidage de la table crmk_facture" & vbCrLf & " Detail : " & vbCrLf & myCmd.CommandText)
                End If

                cmd_base.CommandText = "UPDATE FACTURES SET A_TRANSFERER = 1"
                If p_sFiltreProsper.Length > 0 Then cmd_base.CommandText &= " WHERE " & p_sFiltreProsper
                If Not cmd_base.ExecuteNonQuery() Then
                    Throw New Exception("Erreur lors du vidage de la table Factures " & vbCrLf & " Detail : " & vbCrLf & cmd_base.CommandText)

                End If
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            ' Customers ignore both filters, so this always empties the whole table and flags
            ' every client. The results are not tested, so only a thrown exception stops the run
            ' here.
            If sTable = "" Or sTable.ToUpper = "SOCIETE" Then
                myCmd.CommandText = "DELETE FROM [CRMK_SOCIETE]"
                myCmd.ExecuteNonQuery()
                cmd_base.CommandText = "UPDATE CLIENTS SET A_TRANSFERER = 1"
                cmd_base.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If
            ' Raised for every call that gets this far, including calls whose sTable matched none
            ' of the groups above.
            RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Fin de vidage des tables Principales"))

            ' This starts a new counter phase; Vidage_Table_Parametres resets the counter and sets
            ' its own maximum.
            If sTable = "" Or sTable.ToUpper = "PARAMETRES" Then
                ' An empty sTable passed on here makes Vidage_Table_Parametres clear every
                ' reference table as well, after the main tables.
                Vidage_Table_Parametres(sTable)
            End If

            RaiseEvent Log(Me, New Reflex_Event("Vidage de la table : " & sTable))
            ' An unrecognised table name matches no group and still returns True. Failures never
            ' return False; they always end in the exception thrown by the Catch.
            Return True
        Catch ex As Exception
            ' The rethrown exception carries only a generic text and no inner exception, so
            ' callers read Message and Stack to learn the cause.
            m_Message = ex.Message
            m_Stack = ex.StackTrace
            Throw New Exception("Erreur lors du vidage des tables")
        End Try
    End Function

    ''' <summary>
    ''' Empties the reference tables, one per name, with no filter. An empty sTable clears them all.
    ''' The ExecuteNonQuery results are not tested, so only a thrown exception stops the sequence.
    ''' Message and Stack are not set here.
    ''' </summary>
    Public Sub Vidage_Table_Parametres(Optional ByVal sTable As String = "")
        ' Only the exchange connection is used here; no business-side flag is set for these
        ' reference tables.
        Dim myCmd As New claSQLCommand(CnxReflexClient)
        RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Vidage des tables Paramètres"))
        RaiseEvent Raz_Compteur(Me, New Reflex_Event(0))
        ' Each matched name below adds one step toward this maximum.
        RaiseEvent Set_Max_Compteur(Me, New Reflex_Event(28))
        RaiseEvent Log(Me, New Reflex_Event("Vidage des tables paramètres"))

        ' Same prefix handling as in MAJ_Vidage_Tables, so "CRMK_FAMILLE" and "famille" both
        ' select CRMK_FAMILLE.
        If InStr(sTable.ToUpper, "CRMK_", CompareMethod.Text) > 0 Then
            sTable = sTable.Substring(5, sTable.Length - 5)
        End If

        ' Tables are cleared in this fixed order. An exception stops the sequence at that table,
        ' leaving the earlier ones empty and the later ones untouched.
        Try
            If sTable = "" Or sTable.ToUpper = "FAMILLE" Then
                myCmd.CommandText = "DELETE FROM [CRMK_FAMILLE]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            ' Names are compared whole, so "FAMILLE" clears only CRMK_FAMILLE and not
            ' CRMK_SOUS_FAMILLE as well.
            If sTable = "" Or sTable.ToUpper = "SOUS_FAMILLE" Then
                myCmd.CommandText = "DELETE FROM [CRMK_SOUS_FAMILLE]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "PRODUIT" Then
                myCmd.CommandText = "DELETE FROM [CRMK_PRODUIT]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            ' Every name is upper-cased before comparison, so "commercial" and "Commercial" both
            ' select this table.
            If sTable = "" Or sTable.ToUpper = "COMMERCIAL" Then
                myCmd.CommandText = "DELETE FROM [CRMK_COMMERCIAL]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "SUIVI_AFFAIRE" Then
                myCmd.CommandText = "DELETE FROM [CRMK_SUIVI_AFFAIRE]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "UNITE_VENTE" Then
                myCmd.CommandText = "DELETE FROM [CRMK_UNITE_VENTE]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            ' Each DELETE runs without a WHERE clause, so a selected reference table is always
            ' emptied completely.
            If sTable = "" Or sTable.ToUpper = "MODE_REGLEM" Then
                myCmd.CommandText = "DELETE FROM [CRMK_MODE_REGLEM]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "ECHEANCE" Then
                myCmd.CommandText = "DELETE FROM [CRMK_ECHEANCE]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "DEVISE" Then
                myCmd.CommandText = "DELETE FROM [CRMK_DEVISE]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "TYPE_COMMANDE" Then
                myCmd.CommandText = "DELETE FROM [CRMK_TYPE_COMMANDE]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "FABRICANT" Then
                myCmd.CommandText = "DELETE FROM [CRMK_FABRICANT]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            ' DEVISEUR and DEVISE are distinct keys; an exact match on "DEVISE" never clears
            ' CRMK_DEVISEUR.
            If sTable = "" Or sTable.ToUpper = "DEVISEUR" Then
                myCmd.CommandText = "DELETE FROM [CRMK_DEVISEUR]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "TYPE_PRODUIT" Then
                myCmd.CommandText = "DELETE FROM [CRMK_TYPE_PRODUIT]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "ETAT_DEV" Then
                myCmd.CommandText = "DELETE FROM [CRMK_ETAT_DEV]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "MOTIF_ETA_DEV" Then
                myCmd.CommandText = "DELETE FROM [CRMK_MOTIF_ETA_DEV]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "REMISE_PRIX" Then
                myCmd.CommandText = "DELETE FROM [CRMK_REMISE_PRIX]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "UNITE_PLUS" Then
                myCmd.CommandText = "DELETE FROM [CRMK_UNITE_PLUS]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "CATEGORIE" Then
                myCmd.CommandText = "DELETE FROM [CRMK_CATEGORIE]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            ' The comparison key is upper case while the table is named CRMK_Cl_ZPAR1; they still
            ' match because only the input is upper-cased.
            If sTable = "" Or sTable.ToUpper = "CL_ZPAR1" Then
                myCmd.CommandText = "DELETE FROM [CRMK_Cl_ZPAR1]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "SECT_ACTIVITE" Then
                myCmd.CommandText = "DELETE FROM [CRMK_SECT_ACTIVITE]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "SECT_GEO" Then
                myCmd.CommandText = "DELETE FROM [CRMK_SECT_GEO]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            ' The four STAT_ tables are matched by their full names, so "STAT" alone selects none
            ' of them.
            If sTable = "" Or sTable.ToUpper = "STAT_1" Then
                myCmd.CommandText = "DELETE FROM [CRMK_STAT_1]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "STAT_2" Then
                myCmd.CommandText = "DELETE FROM [CRMK_STAT_2]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "STAT_3" Then
                myCmd.CommandText = "DELETE FROM [CRMK_STAT_3]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "STAT_4" Then
                myCmd.CommandText = "DELETE FROM [CRMK_STAT_4]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            If sTable = "" Or sTable.ToUpper = "ZONE_PARAM_C1" Then
                myCmd.CommandText = "DELETE FROM [CRMK_ZONE_PARAM_C1]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            ' This is the last table of a full run; the end messages follow only if no statement
            ' threw.
            If sTable = "" Or sTable.ToUpper = "GROUPE_ERP" Then
                myCmd.CommandText = "DELETE FROM [CRMK_GROUPE_ERP]"
                myCmd.ExecuteNonQuery()
                RaiseEvent Incremente_Compteur(Me, New Reflex_Event(1))
                Application.DoEvents()
            End If

            ' Also raised when sTable matched no name, in which case nothing was deleted and the
            ' counter never moved.
            RaiseEvent Affiche_Traitement(Me, New Reflex_Event("Fin de vidage des tables Paramètres"))
            RaiseEvent Log(Me, New Reflex_Event("Fin de vidage des tables paramètres"))
        Catch ex As Exception
            ' The original exception is not kept. MAJ_Vidage_Tables stores this generic message in
            ' Message when it calls this method.
            Throw New Exception("Erreur lors du vidage des tables de paramètre")
        End Try
    End Sub
End Class
