Imports System.Data.SqlClient
Imports System.IO
Imports ADODB
Imports Calrevo.Data

Public Class frmPatch
    Dim l As New Lit_Client_Contacts
    Dim cnxProsper As claSQLConnection, cnxReflexClient As claSQLConnection
    Private WithEvents Reflex As New Reflex_Client
    Dim Start_Traitement As Date = Nothing
    Dim Fin_Traitement As Date = Nothing
    Dim iCptInterval As Integer = -1
    Dim seti As New Settings
    Private m_Log As Logs
    Private m_curTab As TabPage
    Private m_blnLock As Boolean
    Private strPwdProsper As String
    Private strPwdReflex As String
    Private strUserProsper As String
    Private strUserReflex As String
    Private dlg As dlgServeur = Nothing
    Private m_TypeAction As Integer
    Private Const M_MINI_VER_PROSPER As String = "172"
    Private Const M_MINI_VER_REFLEX As String = "2.3.1"
    Private TCOUTDEF() As Lecture_fichier_Opt.COUTDEF

    Public ReadOnly Property Log() As Logs
        Get
            Return m_Log
        End Get
    End Property

    Public ReadOnly Property Connection_Prosper() As claSQLConnection
        Get
            Return cnxProsper
        End Get
    End Property

    Public ReadOnly Property Connection_Reflex() As claSQLConnection
        Get
            Return cnxReflexClient
        End Get
    End Property

    Public ReadOnly Property GetReflex() As Reflex_Client
        Get
            Return Reflex
        End Get
    End Property

    Private Sub frmPatch_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not dlg Is Nothing Then
            dlg.Dispose()
            dlg = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Connection must run before ChargeInfoReflex, because ChargeInfoReflex creates its command on
    ''' cnxProsper.SQLConnection. When the form is hidden (console use), every failure is rethrown
    ''' rather than shown, so the caller that loaded the form receives the exception.
    ''' </summary>
    Private Sub frmPatch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' -1 means the link state has not been decided yet; ongGeneral_SelectedIndexChanged,
            ' ActualiseInfoBase and cmdEnrOptions_Click later set it to 0, 1 or 2.
            m_TypeAction = -1
            'récuperation des informations 
            Connection()
            ' Overwrites the Reflex server and base text boxes with the ERP_HOST and ERP_BASE
            ' values stored under the CUBE chapter of PARAMDIVERS.
            ChargeInfoReflex()


            ' Built only after ChargeInfoReflex so the label shows the Reflex base read from
            ' Prosper, not the one from the settings.
            lblDetailSynchro.Text = "Synchronisation de la base : " & txtBasePropser.Text & _
               " vers la base reflex client : " & txtBaseReflexClient.Text
            ' When the form is visible, a False result only shows a message and loading continues.
            ' When it is hidden, the Throw below is caught by this method's own Catch and rethrown
            ' with the same text.
            If Not ChargeConfiguration() Then
                Log.Add("Erreur lors du chargement de la configuration")

                If Me.Visible Then
                    MessageBox.Show("Erreur lors du chargement de la configuration")
                Else
                    Throw New Exception("Erreur lors du chargement de la configuration")
                End If

            End If
        Catch ex As Exception
            ' Any failure ends here, including a failed Connection or ChargeInfoReflex, and gets
            ' the same generic configuration message; the original exception text is not passed
            ' on.
            If Me.Visible Then
                MessageBox.Show("Erreur lors du chargement de la configuration")
            Else
                Throw New Exception("Erreur lors du chargement de la configuration")
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Advances the progress bar of the selected tab by fe.Value. An increment that would pass
    ''' Maximum is skipped, not clamped: with Value 8, Maximum 10 and fe.Value 3, the bar stays at
    ''' 8. In hidden mode each increment only prints a dot.
    ''' </summary>
    Private Sub Incremente_Compteur(ByVal sender As System.Object, ByVal fe As Reflex_Event) Handles Reflex.Incremente_Compteur
        If Not Me.Visible Then
            Console.Out.Write(".")
        Else

            If ongGeneral.SelectedTab.Name = Me.tabConfig.Name Then
                If prgConfig.Value + fe.Value <= prgConfig.Maximum Then
                    prgConfig.Value += fe.Value
                    txtCurCptConf.Text = prgConfig.Value.ToString

                End If
            Else 'tabUtilsation 

                If prgPatch.Value + fe.Value <= prgPatch.Maximum Then
                    prgPatch.Value += fe.Value
                    txtCurCpt.Text = prgPatch.Value.ToString
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets both bars, whatever tab is selected, so a new Reflex step starts from zero on either
    ''' screen.
    ''' </summary>
    Private Sub Raz_Compteur(ByVal sender As System.Object, ByVal fe As Reflex_Event) Handles Reflex.Raz_Compteur
        prgPatch.Maximum = 1
        prgPatch.Value = 0
        txtCurCpt.Text = "0"
        prgConfig.Maximum = 1
        prgConfig.Value = 0
        txtCurCptConf.Text = "0"
    End Sub

    ''' <summary>
    ''' Both bars get the same Maximum. End_Traitement relies on this when it reads prgPatch.Maximum
    ''' even while the configuration tab is shown.
    ''' </summary>
    Private Sub Set_Max_Compteur(ByVal sender As System.Object, ByVal fe As Reflex_Event) Handles Reflex.Set_Max_Compteur
        prgPatch.Maximum = fe.Value
        txtMaxCpt.Text = fe.Value.ToString
        prgConfig.Maximum = fe.Value
        txtMaxCptConf.Text = fe.Value.ToString
    End Sub

    ''' <summary>
    ''' Sends the current step text to the label of the active tab, or to the console when the form
    ''' is hidden.
    ''' </summary>
    Private Sub Affiche_Traitement(ByVal sender As System.Object, ByVal fe As Reflex_Event) Handles Reflex.Affiche_Traitement
        If Me.Visible Then
            If ongGeneral.SelectedTab.Name = Me.tabConfig.Name Then
                lblMessageConfig.Text = fe.Fonction
            Else
                lblMessage.Text = fe.Fonction

            End If
        Else
            Console.Out.WriteLine(fe.Fonction)

        End If

    End Sub

    ''' <summary>
    ''' The time stamp from which End_Traitement measures elapsed time; it is only reset when Reflex
    ''' raises Start_Traitement again.
    ''' </summary>
    Private Sub Traitement(ByVal sender As System.Object, ByVal fe As Reflex_Event) Handles Reflex.Start_Traitement
        Start_Traitement = Date.Now
    End Sub


    ''' <summary>
    ''' The estimate is only refreshed after a run of counter increments. From the initial -1, the
    ''' first refresh happens on the 12th qualifying event (eleven increments reach 10); the counter
    ''' then restarts at 1, so later refreshes come every 10th event.
    ''' </summary>
    Private Sub End_Traitement(ByVal sender As System.Object, ByVal fe As Reflex_Event) Handles Reflex.End_Traitement
        ' fe.Value > 0 prevents division by zero in the per-item time, and hidden mode skips the
        ' estimate altogether.
        If fe.Value > 0 And Me.Visible Then
            If iCptInterval >= 10 Then
                iCptInterval = 1
                Fin_Traitement = Date.Now
                Dim dblEstim As Double
                Dim tsTPasse As TimeSpan = Fin_Traitement.Subtract(Start_Traitement)
                ' Seconds per processed item, rounded to two decimals before being scaled to the
                ' total. Example: 100 s for 30 items gives 3.33, and 3.33 × 600 (Maximum) gives
                ' 1998 s, shown as 0 h 33 min 18 s.
                dblEstim = Math.Round(tsTPasse.TotalSeconds / fe.Value, 2) * prgPatch.Maximum
                Dim tsEstim As New TimeSpan
                tsEstim = TimeSpan.FromSeconds(dblEstim)


                If ongGeneral.SelectedTab.Name = Me.tabConfig.Name Then
                    Me.lblTemp_EcouleConfig.Text = "Temps écoulé : " & tsTPasse.Hours.ToString & " Heures " & tsTPasse.Minutes.ToString & " Minutes " & tsTPasse.Seconds.ToString & " Secondes "
                    Me.lblEstimationConfig.Text = "Estimation : " & tsEstim.Hours.ToString & " Heures " & tsEstim.Minutes.ToString & " Minutes " & tsEstim.Seconds.ToString & " Secondes "
                Else
                    Me.lblTemp_Ecoule.Text = "Temps écoulé : " & tsTPasse.Hours.ToString & " Heures " & tsTPasse.Minutes.ToString & " Minutes " & tsTPasse.Seconds.ToString & " Secondes "
                    Me.lblEstimation.Text = "Estimation : " & tsEstim.Hours.ToString & " Heures " & tsEstim.Minutes.ToString & " Minutes " & tsEstim.Seconds.ToString & " Secondes "
                End If

            Else
                iCptInterval = iCptInterval + 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Forwards every Reflex log message into the day's log held in m_Log.
    ''' </summary>
    Private Sub Logger(ByVal sender As System.Object, ByVal fe As Reflex_Event) Handles Reflex.Log
        m_Log.Add(fe.Fonction)
    End Sub

    ''' <summary>
    ''' Runs one full synchronisation from Prosper into Reflex client inside one transaction on each
    ''' base. Callers must call Connection again afterwards, because the Finally block closes both
    ''' connections and sets them to Nothing.
    ''' </summary>
    Private Sub MAJBase()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        lblMessage.Visible = True
        Me.Refresh()
        ' Cleared at the start so an abandon requested during a previous run does not stop this
        ' one at once.
        Reflex.Abandon = False

        Try
            Log.Add("Demarrage du Transfert")
            ' Connection first rolls back and closes anything still open, so each run starts on
            ' freshly opened connections.
            If Not Connection() Then
                Log.Add("Erreur lors de la connection aux bases", Date.Now, e_Type_Log.Critique)
                Throw New Exception("Erreur lors de la connection aux bases de données")
            End If
            'Transaction BDD 
            cnxProsper.BeginTransaction()
            ' Reflex receives both connections. Transaction is set only from the Reflex client
            ' side; the Prosper transaction stays inside cnxProsper.
            Reflex.CnxBase = cnxProsper
            cnxReflexClient.BeginTransaction()
            Reflex.CnxReflexClient = cnxReflexClient
            Reflex.Transaction = cnxReflexClient.SQLTransaction


            ' Runs inside the Prosper transaction just opened, so any columns it adds are rolled
            ' back if a later step fails. Its False result does not stop the run.
            If chkStructure.Checked Then
                Controle_Structure(cnxProsper)

            End If
            ' A full reload empties every table first. With chkNew (new records only) and no
            ' explicit erase, nothing is emptied here.
            If (chkTout.Checked And Not chkNew.Checked) Or chkEfface.Checked Then
                Reflex.MAJ_Vidage_Tables("", "", "")


            End If
            ' The parameter tables are emptied together, then reloaded one MAJ_ call after
            ' another, all within the same transactions.
            If chkParam.Checked Or chkTout.Checked Then


                Reflex.Vidage_Table_Parametres("")
                Log.Add("Transfert des paramètres")

                Reflex.MAJ_Categorie()
                Reflex.MAJ_Cl_Zpar1()
                Reflex.MAJ_Groupe_Erp()
                Reflex.MAJ_Secteur_Activite()
                Reflex.MAJ_Secteur_Geo()
                Reflex.MAJ_Stat_1()
                Reflex.MAJ_Stat_2()
                Reflex.MAJ_Stat_3()
                Reflex.MAJ_Stat_4()
                Reflex.MAJ_Zone_Param_C1()

                Reflex.MAJ_Commercial()
                Reflex.MAJ_Devise()
                Reflex.MAJ_Deviseur()
                Reflex.MAJ_Echeance()
                Reflex.MAJ_Etat_Devis()
                Reflex.MAJ_Fabricant()
                Reflex.MAJ_Familles()
                Reflex.MAJ_Mode_Reglement()
                Reflex.MAJ_Motif_Etat_Devis()
                Reflex.MAJ_Produits()
                Reflex.MAJ_Remise_Prix()
                Reflex.MAJ_Sous_Familles()
                Reflex.MAJ_Suivi_Affaire()
                Reflex.MAJ_Type_Commande()
                Reflex.MAJ_Type_Produit()
                Reflex.MAJ_Unite_Plus()
                Reflex.MAJ_Unite_Vente()

                Log.Add("Fin de transfert des paramètres")

            End If

            '*** TRANSACTION TOUCHANT LES TABLES : SOCIETES  
            If chkSociete.Checked Or chkTout.Checked Then
                ' The company table is emptied for the Societe scope before MAJ_Societe reloads
                ' it. chkNew is passed on so Reflex can limit the load.
                Reflex.MAJ_Vidage_Tables("Societe", "", "")
                Reflex.MAJ_Societe(chkNew.Checked, "")
            End If


            If chkFacture.Checked Or chkTout.Checked Then
                ' Each document type gets a filter built on its own number and date columns.
                ' ConstruireFiltre returns an empty string when no filter is active.
                Reflex.MAJ_Factures2(chkNew.Checked, ConstruireFiltre("NUMERO_DE_FACTURE", "JOUR"))
            End If

            If chkDevis.Checked Or chkTout.Checked Then
                Reflex.MAJ_Devis(chkNew.Checked, ConstruireFiltre("NUMERO_DE_DEVIS", "DATE_DU_DEVIS"))

            End If
            If chkCommande.Checked Or chkTout.Checked Then
                Reflex.MAJ_Commandes(chkNew.Checked, ConstruireFiltre("NUMERO_DOSSIER", "DATE_OUVERTURE"))

            End If


            ' Reached only when every selected step succeeded; any exception jumps to the Catch,
            ' which rolls both bases back.
            lblMessage.Text = "Traitement terminé"

            ' The Reflex client transaction commits first, then Prosper.
            cnxReflexClient.Commit()
            cnxProsper.Commit()
            Me.Cursor = Cursors.Default
            MsgBox("Le transfert est terminé !", MsgBoxStyle.Information, Me.Text)
            m_Log.Add("Transfert terminé")

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' The log receives Reflex's own last message and stack, not ex; ex.Message is only
            ' shown in the dialog.
            m_Log.Add(Reflex.Message & Chr(13) & Chr(10) & "Pile : " & Reflex.Stack)
            If MsgBox(ex.Message & Chr(13) & Chr(10) & "Desire-vous voir le message d'erreur complet ?", MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                MsgBox(Reflex.Message & Chr(13) & Chr(10) & "Pile : " & Reflex.Stack)
            End If

            ' Both transactions are undone, so neither base keeps part of a run.
            cnxReflexClient.Rollback()
            cnxProsper.Rollback()

        Finally
            ' Each connection is closed only if its inner SqlConnection exists and is open.
            ' Setting the field to Nothing makes the next Connection call build a new wrapper.
            If Not cnxProsper Is Nothing Then

                If Not cnxProsper.SQLConnection Is Nothing Then
                    If cnxProsper.SQLConnection.State = ConnectionState.Open Then
                        cnxProsper.Close()
                    End If
                End If
                cnxProsper = Nothing
            End If
            If Not cnxReflexClient Is Nothing Then

                If Not cnxReflexClient.SQLConnection Is Nothing Then
                    If cnxReflexClient.SQLConnection.State = ConnectionState.Open Then
                        cnxReflexClient.Close()
                    End If
                End If
                cnxReflexClient = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Loads one quote from DEVISOPT into the shared state of Lecture_fichier_Opt. It chooses the
    ''' detail text of the requested variant, parses it through a temporary file or the quote's .OPT
    ''' file, and lists the available variants. AJOUR = -1 tells callers the quote could not be
    ''' used.
    ''' </summary>
    Public Sub LitDevis(ByVal strDevis As String, ByVal lngVariante As Long, ByVal blnInformerVariante As Boolean, ByVal blnMessage As Boolean)
        Dim blnOK As Boolean
        Dim lngNbMéthodes As Integer
        Dim Nmémo As Long
        Dim Rst As Recordset
        Dim sDetailDevis As String = ""
        Dim sFichier As String
        Dim sVariante As String = ""
        Dim FMT As FileStream
        Dim DFMT As StreamWriter
        Dim FMT2 As FileStream
        Dim DFMT2 As StreamWriter

        sFichier = ""
        Rst = New Recordset
        ' Both sides are trimmed before comparing, so stored numbers padded with spaces still
        ' match; quotes in the number are doubled by SQLString.
        Rst.Open("SELECT * FROM [DEVISOPT] WHERE LTRIM(RTRIM([NUMERO_DE_DEVIS])) = '" & SQLString(Trim(strDevis)) & "'", cnxProsper, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockReadOnly)
        If Rst.EOF Then
            MsgBox("DEVIS INCONNU(S) : veuillez vérifier le(s) numéro(s)", MsgBoxStyle.Exclamation, Me.Text)

            ' No message about the variant is needed here; AJOUR = -1 is the only failure signal
            ' callers receive.
            Lecture_fichier_Opt.AJOUR = -1
        Else
            Select Case lngVariante
                Case 1
                    sDetailDevis = Rst.Fields("DETAIL_VARIANTE_1").Value
                Case 2
                    sDetailDevis = Rst.Fields("DETAIL_VARIANTE_2").Value
                Case 3
                    sDetailDevis = Rst.Fields("DETAIL_VARIANTE_3").Value
                Case 4
                    sDetailDevis = Rst.Fields("DETAIL_VARIANTE_4").Value
                Case 5
                    sDetailDevis = Rst.Fields("DETAIL_VARIANTE_5").Value
                Case 6
                    sDetailDevis = Rst.Fields("DETAIL_VARIANTE_6").Value
                Case Else
                    ' Any variant number outside 1 to 6, including 0 or a negative value, selects
                    ' the main detail and is normalised to 0, so the search below matches slot 0.
                    sDetailDevis = Rst.Fields("DETAIL_DU_DEVIS").Value
                    lngVariante = 0
            End Select

            ' It fails only when the stored detail is empty and Dir finds no .OPT file; Dir
            ' returns "" for a missing file.
            If sDetailDevis = "" And Dir(Chaînage.Rbase & "\" & Chaînage.Rfich & "\OPT\" & strDevis & ".OPT", FileAttribute.Normal) = "" Then
                MsgBox("Fichier " & Chaînage.Rbase & "\" & Chaînage.Rfich & "\OPT\" & strDevis & ".OPT introuvable", MsgBoxStyle.Exclamation, Me.Text)
                Lecture_fichier_Opt.AJOUR = -1
            Else
                Lecture_fichier_Opt.RazVarDevis()
                Lecture_fichier_Opt.NDEVIS = strDevis
                Lecture_fichier_Opt.NumDossier = Trim(Rst.Fields("NUMERO_DE_DOSSIER").Value)
                Lecture_fichier_Opt.DtOuvDossier = Rst.Fields("DATE_OUVERTURE_DOSSIER").Value

                ' Rebuilds the variant table: slot 0 is always the main quote, and each variant
                ' whose LireInfosVariante label is non-empty takes the next free slot with its
                ' memo number. Example: with only variants 2 and 5 filled, NbVariantes = 2 and
                ' NuméroMémoVariante = {0, 2, 5}.
                If blnInformerVariante Then
                    ReDim Lecture_fichier_Opt.LibVariante(6)
                    ReDim Lecture_fichier_Opt.NuméroMémoVariante(6)
                    Lecture_fichier_Opt.NbVariantes = 0
                    Lecture_fichier_Opt.NuméroMémoVariante(0) = 0
                    Lecture_fichier_Opt.LibVariante(0) = "Devis principal"
                    sVariante = Lecture_fichier_Opt.LireInfosVariante(Divers.DbTrim(Rst.Fields("DETAIL_VARIANTE_1").Value), 1)
                    If sVariante > "" Then
                        Lecture_fichier_Opt.NbVariantes = Lecture_fichier_Opt.NbVariantes + 1
                        Lecture_fichier_Opt.NuméroMémoVariante(Lecture_fichier_Opt.NbVariantes) = 1
                        Lecture_fichier_Opt.LibVariante(Lecture_fichier_Opt.NbVariantes) = sVariante
                    End If
                    sVariante = Lecture_fichier_Opt.LireInfosVariante(Divers.DbTrim(Rst.Fields("DETAIL_VARIANTE_2").Value), 1)
                    If sVariante > "" Then
                        Lecture_fichier_Opt.NbVariantes = Lecture_fichier_Opt.NbVariantes + 1
                        Lecture_fichier_Opt.NuméroMémoVariante(Lecture_fichier_Opt.NbVariantes) = 2
                        Lecture_fichier_Opt.LibVariante(Lecture_fichier_Opt.NbVariantes) = sVariante
                    End If
                    sVariante = Lecture_fichier_Opt.LireInfosVariante(Divers.DbTrim(Rst.Fields("DETAIL_VARIANTE_3").Value), 1)
                    If sVariante > "" Then
                        Lecture_fichier_Opt.NbVariantes = Lecture_fichier_Opt.NbVariantes + 1
                        Lecture_fichier_Opt.NuméroMémoVariante(Lecture_fichier_Opt.NbVariantes) = 3
                        Lecture_fichier_Opt.LibVariante(Lecture_fichier_Opt.NbVariantes) = sVariante
                    End If
                    sVariante = Lecture_fichier_Opt.LireInfosVariante(Divers.DbTrim(Rst.Fields("DETAIL_VARIANTE_4").Value), 1)
                    If sVariante > "" Then
                        Lecture_fichier_Opt.NbVariantes = Lecture_fichier_Opt.NbVariantes + 1
                        Lecture_fichier_Opt.NuméroMémoVariante(Lecture_fichier_Opt.NbVariantes) = 4
                        Lecture_fichier_Opt.LibVariante(Lecture_fichier_Opt.NbVariantes) = sVariante
                    End If
                    sVariante = Lecture_fichier_Opt.LireInfosVariante(Divers.DbTrim(Rst.Fields("DETAIL_VARIANTE_5").Value), 1)
                    If sVariante > "" Then
                        Lecture_fichier_Opt.NbVariantes = Lecture_fichier_Opt.NbVariantes + 1
                        Lecture_fichier_Opt.NuméroMémoVariante(Lecture_fichier_Opt.NbVariantes) = 5
                        Lecture_fichier_Opt.LibVariante(Lecture_fichier_Opt.NbVariantes) = sVariante
                    End If
                    sVariante = Lecture_fichier_Opt.LireInfosVariante(Divers.DbTrim(Rst.Fields("DETAIL_VARIANTE_6").Value), 1)
                    If sVariante > "" Then
                        Lecture_fichier_Opt.NbVariantes = Lecture_fichier_Opt.NbVariantes + 1
                        Lecture_fichier_Opt.NuméroMémoVariante(Lecture_fichier_Opt.NbVariantes) = 6
                        Lecture_fichier_Opt.LibVariante(Lecture_fichier_Opt.NbVariantes) = sVariante
                    End If
                End If

                'Déterminer si variante présente 
                For Nmémo = 0 To Lecture_fichier_Opt.NbVariantes
                    ' Finds the slot that holds the requested variant. With {0, 2, 5} and variant
                    ' 5 requested, VarianteChargée becomes 2. If no slot matches, VarianteChargée
                    ' keeps the value it already had.
                    If Lecture_fichier_Opt.NuméroMémoVariante(Nmémo) = lngVariante Then
                        Lecture_fichier_Opt.VarianteChargée = CShort(Nmémo)
                        Exit For
                    End If
                Next Nmémo

                ' METH is sized for 600 methods before reading; AJUSTMETH then receives the same
                ' count after LireOpt1 has filled it.
                lngNbMéthodes = 600
                ReDim Lecture_fichier_Opt.METH(lngNbMéthodes)

                ' Detail text stored in the database takes precedence over the file on disk. blnOK
                ' records that a temporary file was written, so it is deleted afterwards.
                If sDetailDevis > "" Then
                    'ouverture du fichier temporaire 
                    blnOK = True
                    sFichier = Divers.FichierTemporaire("")
                    FMT = File.Open(sFichier, FileMode.OpenOrCreate, FileAccess.Write)
                    DFMT = New StreamWriter(FMT)
                    DFMT.Write(sDetailDevis)
                    DFMT.Close()

                    Lecture_fichier_Opt.LireOpt1(sFichier)
                Else
                    blnOK = False
                    Lecture_fichier_Opt.LireOpt1(Chaînage.Rbase & "\" & Chaînage.Rfich & "\OPT\" & Lecture_fichier_Opt.NDEVIS & ".OPT")
                End If

                Lecture_fichier_Opt.AJUSTMETH(lngNbMéthodes)

                ' AJOUR = 1 means the quote's calculations are up to date. Only then are TCOUTDEF
                ' and SYNTHESE sized from CDEF and SYNT (at least 1) and filled by LireOpt2.
                If Lecture_fichier_Opt.AJOUR = 1 Then
                    Nmémo = Lecture_fichier_Opt.CDEF
                    If Nmémo = 0 Then Nmémo = 1
                    ReDim TCOUTDEF(Nmémo)
                    Nmémo = Lecture_fichier_Opt.SYNT
                    If Nmémo = 0 Then Nmémo = 1
                    ReDim Lecture_fichier_Opt.SYNTHESE(Nmémo)
                    Lecture_fichier_Opt.LireOpt2()

                Else
                    ' For a quote that is not up to date, the user may cancel, which turns AJOUR
                    ' into -1. OK keeps the outdated data, and without blnMessage no question is
                    ' asked.
                    If blnMessage Then
                        If MsgBox("ATTENTION: les calculs du devis n° " & Lecture_fichier_Opt.NDEVIS & " ne sont pas à jour." & Chr(13) & Chr(10) & _
                            "L'essai avec ce devis pourrait ne pas être concluant.", CType(MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, MsgBoxStyle), "Lecture d'un devis") _
                            = MsgBoxResult.Cancel Then
                            Lecture_fichier_Opt.AJOUR = -1
                        End If
                    End If
                End If
                If blnOK Then
                    Kill(sFichier)
                End If

                ' Quotes at version level 107 or above also carry DONNEES_DIVERSES, which is read
                ' through a second temporary file. If no temporary name can be obtained, the notes
                ' below are skipped.
                If Lecture_fichier_Opt.Niveau_Version >= 107 Then
                    sFichier = Divers.FichierTemporaire("")
                    If sFichier = "" Then GoTo FinLecture
                    FMT2 = File.Open(sFichier, FileMode.OpenOrCreate, FileAccess.Write)
                    DFMT2 = New StreamWriter(FMT2)
                    DFMT2.Write(Rst.Fields("DONNEES_DIVERSES").Value)
                    DFMT2.Close()
                    Lecture_fichier_Opt.LireOpt0(sFichier)
                    Kill(sFichier)
                End If

                ' Notes hold 600 characters per element: the first 300 go to column 0 and the next
                ' 300 to column 1. For element 1 these are characters 601–900 and 901–1200. Mid
                ' returns "" past the end of the text.
                For Nmémo = 0 To Lecture_fichier_Opt.NBCOMP
                    Lecture_fichier_Opt.CMT(Nmémo, 0) = Mid(Rst.Fields("Notes").Value, Nmémo * 600 + 1, 300)
                    Lecture_fichier_Opt.CMT(Nmémo, 1) = Mid(Rst.Fields("Notes").Value, Nmémo * 600 + 301, 300)
                Next Nmémo
            End If
        End If

' Every path, including the early jump, closes the recordset here.
FinLecture:
        Rst.Close()
        Rst = Nothing

    End Sub

    ''' <summary>
    ''' Loads one folder from DOSSIERS8 into the shared state of Lecture_Détail_Dossier, then its
    ''' delivery notes, its reservations and its purchase orders. It returns True only when the
    ''' folder exists. Errors are not caught here and reach the caller.
    ''' </summary>
    Private Function LitDossier(ByVal strDossier As String) As Boolean
        Dim rst As Recordset
        Dim lngI As Long
        Dim lngJ As Long
        Dim sFichier As String
        Dim FMT As FileStream
        Dim DFMT As StreamWriter

        ' Reset first, so an unknown folder leaves empty state rather than the previous folder's
        ' data.
        Lecture_Détail_Dossier.RazVarDossier()

        rst = New Recordset
        rst.Open("SELECT * FROM [DOSSIERS8] WHERE [NUMERO_DOSSIER] = '" & SQLString(strDossier) & "'", cnxProsper, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockReadOnly)

        If rst.RecordCount > 0 Then
            Lecture_Détail_Dossier.NumDoss = strDossier
            ' The folder's quote number is also written into Lecture_fichier_Opt, so a later
            ' LitDevis-style read can use it.
            Lecture_fichier_Opt.NDEVIS = Divers.DbTrim(rst.Fields("NUMERO_DEVIS").Value)
            Lecture_Détail_Dossier.DtOuv = Divers.DbTrim(rst.Fields("date_ouverture").Value)
            Lecture_Détail_Dossier.OrigineDevis = Divers.DbTrim(rst.Fields("ORIGINE_DEVIS").Value)
            Lecture_Détail_Dossier.CodeCliDoss = Divers.DbTrim(rst.Fields("CODE_CLIENT").Value)
            Lecture_Détail_Dossier.NomCliDoss = Divers.DbTrim(rst.Fields("raison_sociale").Value)
            Lecture_Détail_Dossier.LibDoss1 = Divers.DbTrim(rst.Fields("LIBELLE_1").Value)
            Lecture_Détail_Dossier.Date1 = Divers.DbTrim(rst.Fields("DATE_1").Value)
            Lecture_Détail_Dossier.Date2 = Divers.DbTrim(rst.Fields("DATE_2").Value)
            Lecture_Détail_Dossier.Date3 = Divers.DbTrim(rst.Fields("DATE_3").Value)
            Lecture_Détail_Dossier.Date4 = Divers.DbTrim(rst.Fields("DATE_4").Value)
            Lecture_Détail_Dossier.DateLivr = Divers.DbTrim(rst.Fields("DATE_LIVRAISON").Value)
            Lecture_Détail_Dossier.DtClot = Divers.DbTrim(rst.Fields("DATE_CLOTURE").Value)
            Lecture_Détail_Dossier.CodeRepresDoss = Divers.DbTrim(rst.Fields("CODE_REPRESENTANT").Value)
            Lecture_Détail_Dossier.CodeProdDoss = Divers.DbTrim(rst.Fields("CODE_PRODUIT").Value)
            Lecture_Détail_Dossier.CodeFabricant = Divers.DbTrim(rst.Fields("code_fabricant").Value)
            ' Notes are split at 300 characters, and each part is right-trimmed. Example: 450
            ' characters give Notes(1) = characters 1–300 and Notes(2) = characters 301–450; 300
            ' or fewer leave Notes(2) untouched.
            If RTrim(Divers.DbTrim(rst.Fields("Notes").Value)).Length > 300 Then
                Lecture_Détail_Dossier.Notes(1) = RTrim(Divers.DbTrim(rst.Fields("Notes").Value).Substring(0, 300))
            Else
                Lecture_Détail_Dossier.Notes(1) = RTrim(Divers.DbTrim(rst.Fields("Notes").Value))
            End If
            'Le champs notes peut contenir deux ligne si la longueur des caracaretes est supérieur à 300 on coupe 
            If RTrim(Divers.DbTrim(rst.Fields("Notes").Value)).Length > 300 Then
                Lecture_Détail_Dossier.Notes(2) = RTrim(Mid(Divers.DbTrim(rst.Fields("Notes").Value), 301, Divers.DbTrim(rst.Fields("Notes").Value).Length - 300))
            End If

            Lecture_Détail_Dossier.CouvFrais = rst.Fields("COUVERTURE_FRAIS").Value
            Lecture_Détail_Dossier.FraisComm = rst.Fields("FRAIS_COMM").Value
            ' Folder detail is parsed through a temporary file. If the parsed amount is below
            ' 0.01, the MONTANT_DEVISE column is used instead.
            If Divers.DbTrim(rst.Fields("DETAIL_DOSSIER").Value) > "" Then
                sFichier = Divers.FichierTemporaire("")
                If sFichier > "" Then
                    FMT = File.Open(sFichier, FileMode.OpenOrCreate, FileAccess.Write)
                    DFMT = New StreamWriter(FMT)
                    DFMT.Write(rst.Fields("DETAIL_DOSSIER").Value)
                    DFMT.Close()
                    Lecture_Détail_Dossier.LireDétailDossier(sFichier, False)
                    If Lecture_Détail_Dossier.Mdev < 0.01 Then Lecture_Détail_Dossier.Mdev = rst.Fields("MONTANT_DEVISE").Value
                    Kill(sFichier)
                End If
            End If
            rst.Close()

            'Bons livraison 
            rst.Open("SELECT * FROM [BONSLIVRAISON] WHERE [NUMERO_DU_DOSSIER] = '" & SQLString(strDossier) & "' ORDER BY [NUMERO_DU_BON]", cnxProsper, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockReadOnly)
            ' Rows are filled from index 1, because lngI starts at 0 and is incremented first.
            ' Filling stops at the last record or at the array's first upper bound, so extra
            ' delivery notes are dropped silently.
            Do Until rst.EOF Or lngI = UBound(Lecture_Détail_Dossier.LivrDoss)
                lngI = lngI + 1
                Lecture_Détail_Dossier.LivrDoss(lngI, 1) = Divers.DbTrim(rst.Fields("NUMERO_DU_DOSSIER").Value) & "-" & Divers.DbTrim(rst.Fields("numero_du_bon").Value)
                Lecture_Détail_Dossier.LivrDoss(lngI, 2) = Divers.DbTrim(rst.Fields("CODE_POSTAL").Value) & " " & Divers.DbTrim(rst.Fields("VILLE").Value)
                Lecture_Détail_Dossier.LivrDoss(lngI, 3) = String.Format(rst.Fields("QUANTITE").Value, "#######")
                Lecture_Détail_Dossier.LivrDoss(lngI, 7) = CStr(rst.Fields("POIDS").Value)
                If Divers.DbTrim(rst.Fields("code_fournisseur").Value) > "" Then
                    ' An empty supplier code marks the delivery as internal.
                    Lecture_Détail_Dossier.LivrDoss(lngI, 8) = CStr(rst.Fields("code_fournisseur").Value)
                Else
                    Lecture_Détail_Dossier.LivrDoss(lngI, 8) = "<Interne>"
                End If
                Lecture_Détail_Dossier.LivrDoss(lngI, 9) = Divers.DbTrim(rst.Fields("DATE_LIVRAISON").Value)
                Lecture_Détail_Dossier.LivrDoss(lngI, 10) = Divers.DbTrim(rst.Fields("HEURE_LIVRAISON").Value)
                ' The LIVRE and FACTURE flags are stored as the display words Oui/Non rather than
                ' Booleans.
                Lecture_Détail_Dossier.LivrDoss(lngI, 12) = CStr(IIf(CBool(rst.Fields("LIVRE").Value), "Oui", "Non"))
                Lecture_Détail_Dossier.LivrDoss(lngI, 13) = CStr(IIf(CBool(rst.Fields("FACTURE").Value), "Oui", "Non"))

                Lecture_Détail_Dossier.LivrDoss(lngI, 0) = Divers.DbTrim(rst.Fields("raison_sociale").Value)
                Lecture_Détail_Dossier.LivrDoss(lngI, 14) = Divers.DbTrim(rst.Fields("ADRESSE_1").Value)
                Lecture_Détail_Dossier.LivrDoss(lngI, 15) = Divers.DbTrim(rst.Fields("ADRESSE_2").Value)
                Lecture_Détail_Dossier.LivrDoss(lngI, 16) = Divers.DbTrim(rst.Fields("ADRESSE_3").Value)
                Lecture_Détail_Dossier.LivrDoss(lngI, 17) = Divers.DbTrim(rst.Fields("CODE_POSTAL").Value)
                Lecture_Détail_Dossier.LivrDoss(lngI, 18) = Divers.DbTrim(rst.Fields("VILLE").Value)
                Lecture_Détail_Dossier.LivrDoss(lngI, 19) = Divers.DbTrim(rst.Fields("PAYS").Value)
                Lecture_Détail_Dossier.LivrDoss(lngI, 4) = Divers.DbTrim(rst.Fields("COMMENTAIRES").Value)
                rst.MoveNext()
            Loop
            rst.Close()


            rst.Open("SELECT * FROM [RESERVATIONS] WHERE [NUMERO_DU_DOSSIER] = '" & SQLString(strDossier) & "' ORDER BY [MAGASIN],[REFERENCE]", cnxProsper, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockReadOnly)
            ' Same bounded fill as the delivery notes, ordered by shop then reference, using
            ' columns 1 to 6 of Réserv.
            Do Until rst.EOF Or lngJ = UBound(Lecture_Détail_Dossier.Réserv)
                lngJ = lngJ + 1
                Lecture_Détail_Dossier.Réserv(lngJ, 1) = Divers.DbTrim(rst.Fields("MAGASIN").Value)
                Lecture_Détail_Dossier.Réserv(lngJ, 2) = Divers.DbTrim(rst.Fields("REFERENCE").Value)
                Lecture_Détail_Dossier.Réserv(lngJ, 3) = String.Format(rst.Fields("QTE_PREVUE").Value, "#")
                Lecture_Détail_Dossier.Réserv(lngJ, 4) = Divers.DbTrim(rst.Fields("DATE_DE_BESOIN").Value)
                Lecture_Détail_Dossier.Réserv(lngJ, 5) = String.Format(rst.Fields("QTE_RESERVEE").Value, "#")
                Lecture_Détail_Dossier.Réserv(lngJ, 6) = Divers.DbTrim(rst.Fields("DATE_DE_RESERVATION").Value)
                rst.MoveNext()
            Loop

            rst.Close()
            'Liste Bon de commande : 
            Lecture_Détail_Dossier.LireBonsCommande(Lecture_Détail_Dossier.NumDoss)

            ' Set only after all three detail reads have finished. On the other branch the
            ' function keeps its default False.
            LitDossier = True
        Else

            rst.Close()
        End If

        rst = Nothing
    End Function

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a T-SQL literal: l'atelier becomes
    ''' l''atelier. Every query in this form that embeds a text value uses it, except the free
    ''' filter text in ConstruireFiltre.
    ''' </summary>
    Private Function SQLString(ByVal strMyString As String) As String
        SQLString = Replace(strMyString, "'", "''")
    End Function

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' The second Connection call reopens the connections that MAJBase released in its Finally
    ''' block.
    ''' </summary>
    Private Sub cmdMAJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MAJBase()
        Connection()
    End Sub

    ''' <summary>
    ''' Writes 101 entries (0 to 100) to a log named test1, loads them into a DataTable, then
    ''' disposes the log.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim l As Logs
        Dim i As Integer
        Dim dt As System.Data.DataTable
        l = New Logs("test1")
        For i = 0 To 100
            l.Add("test" & i.ToString)

        Next
        dt = New System.Data.DataTable
        l.Load(dt)
        l.Dispose()
    End Sub

    ''' <summary>
    ''' Settings are applied to the text boxes after InitializeComponent has wired the handlers. The
    ''' Prosper base is assigned after the server because txtServeurProsper_TextChanged clears
    ''' txtBasePropser; the reverse order would erase the base name.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        seti.Load()
        strPwdProsper = seti.Pwd_Prosper
        strPwdReflex = seti.Pwd_Reflex
        txtServeurProsper.Text = seti.Serveur_Prosper
        txtServeurReflex.Text = seti.Serveur_Reflex
        strUserProsper = seti.User_Prosper
        strUserReflex = seti.User_Reflex
        txtBasePropser.Text = seti.Base_Prosper
        txtBaseReflexClient.Text = seti.Base_Reflex


        ' The log file name is the current day as ddMMyyyy, so all runs on the same day share one
        ' log.
        Dim strfile As String = Date.Now.ToString("ddMMyyyy")
        m_Log = New Logs(strfile, "\Logs")

    End Sub

    ''' <summary>
    ''' Saves only the server and base names; users and passwords are not written back from this
    ''' form.
    ''' </summary>
    Private Sub btnEnrOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        seti.Serveur_Prosper = txtServeurProsper.Text
        seti.Serveur_Reflex = txtServeurReflex.Text
        seti.Base_Prosper = txtBasePropser.Text
        seti.Base_Reflex = txtBaseReflexClient.Text
        seti.Save()

    End Sub

    Private Sub txtServeurReflex_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Closes and reopens the Prosper connection, checks its version, reads the Reflex target from
    ''' PARAMDIVERS, then opens the Reflex client connection. pRet reports the last step reached: 1
    ''' open Prosper, 2 read CUBE, 3 read version, 4 version checked, 5 open Reflex. Callers read it
    ''' after a failure.
    ''' </summary>
    Public Function Connection(Optional ByRef pRet As Integer = 0) As Boolean
        Dim _sqlCmd As SqlCommand
        Dim _sBase As String
        Dim _sServeur As String
        Dim _RdrODBC As SqlDataReader = Nothing

        Dim _sVersionProsper As String
        Try

            ' The wrappers are created once and reused until MAJBase sets them to Nothing.
            If cnxProsper Is Nothing Then cnxProsper = New claSQLConnection
            If cnxReflexClient Is Nothing Then cnxReflexClient = New claSQLConnection

            'mise à jour de la connection 
            If Not cnxProsper.SQLConnection Is Nothing Then
                ' A connection still open is closed, after its pending transaction is rolled back,
                ' so calling Connection during unfinished work discards it.
                If cnxProsper.SQLConnection.State = ConnectionState.Open Then
                    If cnxProsper.TransactionStarted Then
                        cnxProsper.Rollback()
                    End If
                    cnxProsper.Close()
                End If
            End If
            If Not cnxReflexClient.SQLConnection Is Nothing Then
                If cnxReflexClient.SQLConnection.State = ConnectionState.Open Then
                    If cnxReflexClient.TransactionStarted Then
                        cnxReflexClient.Rollback()
                    End If
                    cnxReflexClient.Close()
                End If
            End If

            ' The Prosper connection is always rebuilt from the settings, never from the text
            ' boxes.
            cnxProsper.DataSourceName = seti.Serveur_Prosper
            cnxProsper.UserId = seti.User_Prosper
            cnxProsper.UserPassword = seti.Pwd_Prosper
            cnxProsper.DataBaseName = seti.Base_Prosper

            pRet = 1
            If Not cnxProsper.Open() Then

                Throw New Exception("Erreur lors de l'ouverture de la base Prosper")

            End If

            _sqlCmd = New SqlCommand
            _sqlCmd.Connection = cnxProsper.SQLConnection

            pRet = 2
            ' The ERP_BASE and ERP_HOST rows override the Reflex settings. The previous settings
            ' values are kept in _sServeur and _sBase for the fallback below.
            _sqlCmd.CommandText = "SELECT * FROM PARAMDIVERS WHERE CHAPITRE = 'CUBE'"
            _RdrODBC = _sqlCmd.ExecuteReader
            _sServeur = seti.Serveur_Reflex
            _sBase = seti.Base_Reflex
            While _RdrODBC.Read
                If _RdrODBC.Item("CLE") = "ERP_BASE" Then seti.Base_Reflex = _RdrODBC.Item("VALEUR")
                If _RdrODBC.Item("CLE") = "ERP_HOST" Then seti.Serveur_Reflex = _RdrODBC.Item("VALEUR")
            End While
            _RdrODBC.Close()

            'récuperation de la version de prosper 
            _sqlCmd.CommandText = "SELECT * FROM PARAMDIVERS WHERE CHAPITRE = 'Niveau de version' AND CLE = ''"

            pRet = 3
            ' If several rows match, the last one read wins; with none, the version stays "".
            _RdrODBC = _sqlCmd.ExecuteReader
            _sVersionProsper = ""
            While _RdrODBC.Read
                _sVersionProsper = _RdrODBC.Item("VALEUR").ToString
            End While
            _RdrODBC.Close()

            pRet = 4
            ' An empty or non-numeric version makes the Version constructor throw, which ends in
            ' the same Catch as a version that is too low.
            If Not CompareVersionProsper(_sVersionProsper) Then
                Log.Add("Le numéro de version de la base prosper ne correspond pas au minimum requis", Now, e_Type_Log.Erreur)
                Throw New Exception("Le numéro de version de la base prosper ne correspond pas au minimum requis")
            End If
            _RdrODBC = Nothing
            'Récupere base serveur bdd reflex 

            If seti.Base_Reflex = "" And seti.Serveur_Reflex = "" Then
                ' When PARAMDIVERS left both Reflex values empty, as after DetacheBase, the values
                ' the settings held before are restored. If those are incomplete too, the method
                ' returns True without opening Reflex, leaving pRet at 4.
                If _sServeur <> "" And _sBase <> "" Then
                    seti.Base_Reflex = _sBase
                    seti.Serveur_Reflex = _sServeur
                Else
                    Return True
                End If
            End If

            ' The Reflex client connection uses the values read from Prosper, so the PARAMDIVERS
            ' link wins over whatever was typed in the form.
            cnxReflexClient.DataSourceName = seti.Serveur_Reflex
            cnxReflexClient.DataBaseName = seti.Base_Reflex
            cnxReflexClient.UserId = seti.User_Reflex
            cnxReflexClient.UserPassword = seti.Pwd_Reflex

            pRet = 5
            If Not cnxReflexClient.Open() Then
                Log.Add("Connection à la base ReflexClient impossible", Now, e_Type_Log.Erreur)
                Throw New Exception("Connection à la base ReflexClient impossible")
            End If
            Return True
        Catch ex As Exception
            ' A visible form shows the error and returns False; a hidden form rethrows, so console
            ' callers never receive a False result.
            If Me.Visible Then

                MessageBox.Show("Une erreur est survenue lors de la connection aux bases." & _
                   ControlChars.NewLine & "Detail : " & ex.Message, _
                   "Erreur", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            Else
                Throw ex
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Ensures Prosper has the A_TRANSFERER tracking column. Only CLIENTS is checked; if it lacks
    ''' the column, all six statements run on CLIENTS, DEVISOPT, DOSSIERS8 and FACTURES. It returns
    ''' True when the column existed or was added, and False on any error. It runs on the caller's
    ''' transaction.
    ''' </summary>
    Public Function Controle_Structure(ByVal cnxBase As claSQLConnection) As Boolean
        Dim sqlCMD As SqlCommand = cnxBase.SQLConnection.CreateCommand
        ' SqlClient requires a command on a connection with a pending local transaction to be
        ' enlisted in it, hence the copy of SQLTransaction.
        sqlCMD.Transaction = cnxBase.SQLTransaction
        Dim blnExiste As Boolean = False
        Dim s As String

        Try
            ' The comparison is exact and case-sensitive on the name as information_schema returns
            ' it.
            For Each s In Me.GetChamps(cnxBase, "Clients")
                If s = "A_TRANSFERER" Then blnExiste = True
            Next

            If Not blnExiste Then
                ' New rows and existing rows both get 1 through the default, so every record
                ' counts as still to transfer after the column is added.
                sqlCMD.CommandText = "ALTER TABLE dbo.CLIENTS ADD A_TRANSFERER  bit NOT NULL  CONSTRAINT DF_CLIENTS_A_TRANSFERER DEFAULT 1"
                sqlCMD.ExecuteNonQuery()

                sqlCMD.CommandText = "ALTER TABLE dbo.DEVISOPT ADD A_TRANSFERER  bit NOT NULL  CONSTRAINT DF_DEVIS_A_TRANSFERER DEFAULT 1"
                sqlCMD.ExecuteNonQuery()

                ' DEVISOPT also receives an identity key with a unique clustered index on it,
                ' created in the same batch of statements.
                sqlCMD.CommandText = "ALTER TABLE dbo.DEVISOPT ADD  [Id] [bigint] IDENTITY(1,1) NOT NULL "
                sqlCMD.ExecuteNonQuery()

                sqlCMD.CommandText = "CREATE UNIQUE CLUSTERED INDEX  [IX_DEVISOPT] ON dbo.DEVISOPT " + _
                            "([Id] Asc " + _
                            ") ON [PRIMARY]"
                sqlCMD.ExecuteNonQuery()

                sqlCMD.CommandText = "ALTER TABLE dbo.DOSSIERS8 ADD A_TRANSFERER  bit NOT NULL  CONSTRAINT DF_DOSSIERS8_A_TRANSFERER DEFAULT 1"
                sqlCMD.ExecuteNonQuery()

                sqlCMD.CommandText = "ALTER TABLE dbo.FACTURES ADD A_TRANSFERER  bit NOT NULL  CONSTRAINT DF_FACTURES_A_TRANSFERER DEFAULT 1"
                sqlCMD.ExecuteNonQuery()


            End If
            blnExiste = True

        Catch ex As Exception
            blnExiste = False
        End Try
        Return blnExiste

    End Function

    ''' <summary>
    ''' Returns the column names of a table from information_schema.columns, using the caller's
    ''' transaction for the same reason as Controle_Structure. An unknown table gives an empty list.
    ''' The table is matched by name only, so same-named tables in several schemas all contribute
    ''' their columns.
    ''' </summary>
    Private Function GetChamps(ByVal cnxBase As claSQLConnection, ByVal sTable As String) As List(Of String)
        Dim lst As New List(Of String)

        Dim sqlCMD As SqlCommand = cnxBase.SQLConnection.CreateCommand
        sqlCMD.Transaction = cnxBase.SQLTransaction

        sqlCMD.CommandText = "select column_name, data_type, character_maximum_length " + _
                               "from information_schema.columns " + _
                               " where table_name = '" & SQLString(sTable) & "'"
        Dim sqlRDR As SqlDataReader = sqlCMD.ExecuteReader
        lst.Clear()
        While sqlRDR.Read

            lst.Add(sqlRDR(0).ToString) 'Colones 
        End While
        sqlRDR.Close()

        Return lst


    End Function


    Private Sub chkParam_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkParam.Checked Then
            chkTout.Checked = False
        End If
    End Sub

    Private Sub chkDevis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkDevis.Checked Then
            chkTout.Checked = False
        End If
    End Sub

    Private Sub chkCommande_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkCommande.Checked Then
            chkTout.Checked = False
        End If
    End Sub

    Private Sub chkFacture_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkFacture.Checked Then
            chkTout.Checked = False
        End If
    End Sub

    Private Sub chkNew_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkNew.Checked Then
            chkTout.Checked = False
        End If
    End Sub

    Private Sub chkSociete_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkSociete.Checked Then
            chkTout.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Checking "everything" clears every specific choice, including chkNew and chkSociete.
    ''' </summary>
    Private Sub chkTout_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkTout.Checked Then
            chkCommande.Checked = False
            chkDevis.Checked = False
            chkNew.Checked = False
            chkParam.Checked = False
            chkSociete.Checked = False
            chkFacture.Checked = False
        End If

    End Sub

    Private Sub chkStructure_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    ''' <summary>
    ''' Only sets the flag that Reflex checks; the current step finishes before the run stops.
    ''' </summary>
    Private Sub btnAbandon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MessageBox.Show("Etes vous-sur de vouloir abandonner", "Attention", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then

            Reflex.Abandon = True
        End If
    End Sub

    ''' <summary>
    ''' The day's log is disposed before FrmLog opens and recreated with the same day name
    ''' afterwards. While the dialog is open, the Log property returns Nothing.
    ''' </summary>
    Private Sub btnJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJournal.Click
        m_Log.Dispose()
        m_Log = Nothing

        Dim dlg As New FrmLog

        dlg.ShowDialog()


        'Mise à jours de l'instance si erreur lors résolution
        Dim strfile As String = Date.Now.ToString("ddMMyyyy")
        m_Log = New Logs(strfile, "\Logs")
    End Sub

    ''' <summary>
    ''' Empties all Reflex client tables and parameter tables in a single Reflex transaction after
    ''' confirmation, with No as the default button. No Prosper transaction is opened here. On error
    ''' the Reflex transaction is rolled back.
    ''' </summary>
    Private Sub cmdEfface_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEfface.Click
        If MessageBox.Show("Etes-vous sur de vouloir effacer l'ensembles des tables ?" & ControlChars.NewLine & _
               " Cette action est irréversible.", _
               "Attention", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Warning, _
               System.Windows.Forms.MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

            m_Log.Add("Début de suppression des données")
            btnAbandon.Enabled = True
            ' Reopens both connections before they are handed to Reflex.
            Connection()

            Reflex.CnxReflexClient = cnxReflexClient
            Reflex.CnxBase = cnxProsper

            cnxReflexClient.BeginTransaction()
            Try


                Reflex.MAJ_Vidage_Tables("", "", "")
                Reflex.Vidage_Table_Parametres("")
                cnxReflexClient.Commit()
            Catch ex As Exception
                MessageBox.Show(ex.Message & " (Detail : " & Reflex.Message & ")")
                m_Log.Add(ex.Message & " (Detail : " & Reflex.Message & ")", Date.Now, e_Type_Log.Erreur)
                cnxReflexClient.Rollback()

            End Try

            btnAbandon.Enabled = False
            m_Log.Add("Fin de suppression des données")
            MessageBox.Show("Suppression des données terminée")
        End If
    End Sub

    ''' <summary>
    ''' Main synchronisation button. The tabs are locked and both buttons disabled for the whole
    ''' run. Because of AndAlso, Connection runs only after the user answers Yes, and iCPt then
    ''' tells how far it got.
    ''' </summary>
    Private Sub cmdMAJ_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMAJ.Click
        Dim iCPt As Integer

        cmdMAJ.Enabled = False
        cmdEfface.Enabled = False
        Dim memBlnNew As Boolean
        m_blnLock = True
        m_curTab = ongGeneral.SelectedTab
        If MessageBox.Show("Confirmez-vous le lancement de la synchronisation des cubes ?", "Attention", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1) = DialogResult.Yes AndAlso Connection(iCPt) Then

            ' Reaching step 5 means Reflex was opened from the PARAMDIVERS link, so the form
            ' treats the bases as attached.
            If iCPt = 5 Then m_TypeAction = 2

            ' Any positive state runs. chkNew is forced on so this run transfers only new records,
            ' then restored to the user's choice.
            If m_TypeAction > 0 Then
                btnAbandon.Enabled = True
                memBlnNew = chkNew.Checked
                chkNew.Checked = True
                MAJBase()
                Connection()
                chkNew.Checked = memBlnNew
            End If

        End If
        m_blnLock = False
        cmdMAJ.Enabled = True
        cmdEfface.Enabled = True

    End Sub


    ''' <summary>
    ''' Filtered run from the configuration tab. The cancel button becomes an abort button, and the
    ''' progress group replaces the connection groups. Unlike cmdMAJ_Click_1 there is no
    ''' confirmation and chkNew is left as set.
    ''' </summary>
    Private Sub cmdMAJConf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMAJConf.Click
        m_blnLock = True
        m_curTab = ongGeneral.SelectedTab


        '## Code MAJ 
        cmdAnnulConfig.Enabled = True
        cmdAnnulConfig.Text = "Abandon"
        cmdMAJConf.Enabled = False
        cmdMAJConf.Visible = False
        cmdEffaceConf.Enabled = False
        cmdEffaceConf.Visible = False
        AfficheProgressBar(True)
        MAJBase()
        Connection()
        AfficheProgressBar(False)
        cmdEffaceConf.Enabled = True
        cmdEffaceConf.Visible = True
        cmdAnnulConfig.Text = "Quitter"
        cmdMAJConf.Enabled = True
        cmdMAJConf.Visible = True

        m_blnLock = False

    End Sub

    ''' <summary>
    ''' During a run it asks Reflex to abandon. Otherwise End stops the process at once, so
    ''' FormClosed handlers such as frmPatch_FormClosed do not run.
    ''' </summary>
    Private Sub cmdAnnulConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnnulConfig.Click
        If m_blnLock Then
            If System.Windows.Forms.MessageBox.Show("Désirez-vous abadndonner le traitement en cours ?", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Reflex.Abandon = True
            End If
        Else
            If System.Windows.Forms.MessageBox.Show("Désirez-vous quitter l'application?", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                End
            End If
        End If
    End Sub

    Private Sub chkFiltre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkFiltreDate.Checked Then

            dteStart.Enabled = True
            dteFin.Enabled = True
        Else
            dteStart.Enabled = False
            dteFin.Enabled = False


        End If
    End Sub

    Private Sub chkFiltres_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkFiltreNumero.Checked Then

            txtFiltreNumero.Enabled = True
        Else
            txtFiltreNumero.Enabled = False


        End If
    End Sub

    Private Sub chkAutreFiltre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        If chkAutreFiltre.Checked Then
            txtFiltreAutre.Enabled = True
        Else
            txtFiltreAutre.Enabled = False

        End If
    End Sub

    Private Sub blnSrvReflex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim re As DialogResult
        re = dlg.ShowDialog(Me)
        If re = Windows.Forms.DialogResult.OK Or re = Windows.Forms.DialogResult.Yes Then
            txtServeurReflex.Text = dlg.Serveur
            dlg.Hide()
        End If

    End Sub

    ''' <summary>
    ''' The server dialog is built on first use and then only hidden, so it keeps its state and its
    ''' server list between clicks until FormClosed disposes it. A blank choice leaves the text box
    ''' unchanged.
    ''' </summary>
    Private Sub btnSrvProsper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSrvProsper.Click
        Dim re As DialogResult
        If dlg Is Nothing Then
            Me.Cursor = Cursors.WaitCursor
            dlg = New dlgServeur
            Me.Cursor = Cursors.Default
        End If
        re = dlg.ShowDialog(Me)

        If re = Windows.Forms.DialogResult.OK Or re = Windows.Forms.DialogResult.Yes Then
            If Trim(dlg.Serveur) <> "" Then

                txtServeurProsper.Text = dlg.Serveur
            End If
            dlg.Hide()
        End If
    End Sub

    ''' <summary>
    ''' While a run is locked, the previous tab is put back. Otherwise each tab change reconnects
    ''' and re-derives the link state: 0 if Connection fails, 2 if PARAMDIVERS names a Reflex base
    ''' or host, else 1.
    ''' </summary>
    Private Sub ongGeneral_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ongGeneral.SelectedIndexChanged
        If m_blnLock Then 'Interdire le changement d'onglet si un traitement est lancé 
            ongGeneral.SelectedTab = m_curTab

        Else
            If Not Connection() Then
                m_TypeAction = 0 'Initialisation pas possible 
            Else

                If TestBaseAttacher() Then
                    cmdEnrOptions.Text = "Detacher"
                    m_TypeAction = 2
                    ActiveControles(True)

                Else
                    m_TypeAction = 1
                    cmdEnrOptions.Text = "Attacher"
                    ActiveControles(False)
                End If


                If ongGeneral.SelectedTab.Name = "tabConfig" Then


                End If
            End If

        End If
    End Sub

    Private Sub tabUtilisation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabUtilisation.Click

    End Sub

    ''' <summary>
    ''' True as soon as one CUBE row with key ERP_BASE or ERP_HOST has a non-blank value. After
    ''' DetacheBase blanks both rows, it returns False. It needs an open cnxProsper.
    ''' </summary>
    Private Function TestBaseAttacher() As Boolean
        Dim _Cmd As SqlClient.SqlCommand
        Dim _RdrODBC As SqlDataReader

        _Cmd = cnxProsper.SQLConnection.CreateCommand

        _Cmd.CommandText = "select * from PARAMDIVERS WHERE CHAPITRE = 'CUBE'"

        _RdrODBC = _Cmd.ExecuteReader
        While _RdrODBC.Read
            If _RdrODBC.Item("CLE").ToString = "ERP_BASE" Or _RdrODBC.Item("CLE").ToString = "ERP_HOST" Then
                If Trim(_RdrODBC.Item("VALEUR").ToString) <> "" Then
                    _RdrODBC.Close()
                    _Cmd = Nothing
                    _RdrODBC = Nothing
                    Return True
                End If
            End If
        End While
        _RdrODBC.Close()
        _RdrODBC = Nothing
        _Cmd = Nothing
        Return False
    End Function

    ''' <summary>
    ''' States 0 and 1 let the Reflex server and base be edited, while state 2 locks them. The
    ''' filter and selection groups follow p_Actif whatever the state. Other values, such as the
    ''' initial -1, leave the Reflex fields as they are.
    ''' </summary>
    Private Sub ActiveControles(ByVal p_Actif As Boolean)
        Select Case m_TypeAction

            Case 0
                grpReflex.Enabled = True
                txtServeurReflex.Enabled = True
                txtBaseReflexClient.Enabled = True
            Case 1
                grpReflex.Enabled = True
                txtServeurReflex.Enabled = True
                txtBaseReflexClient.Enabled = True
            Case 2
                grpReflex.Enabled = False
                txtServeurReflex.Enabled = False
                txtBaseReflexClient.Enabled = False
        End Select
        grpFiltres.Enabled = p_Actif
        grpSelection.Enabled = p_Actif

    End Sub

    ''' <summary>
    ''' Any server change invalidates the link state and clears the base name, so the next click on
    ''' cmdEnrOptions refreshes instead of attaching or detaching.
    ''' </summary>
    Private Sub txtServeurProsper_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtServeurProsper.TextChanged
        m_TypeAction = 0
        txtBasePropser.Text = ""
        cmdEnrOptions.Text = "Actualise"
    End Sub

    Private Sub txtBasePropser_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBasePropser.TextChanged
        m_TypeAction = 0

        cmdEnrOptions.Text = "Actualise"
    End Sub

    ''' <summary>
    ''' A three-way button driven by m_TypeAction: 0 refreshes the connection information, 1
    ''' attaches the Prosper base to the Reflex base, and 2 detaches them. The caption is updated to
    ''' match the next action.
    ''' </summary>
    Private Sub cmdEnrOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnrOptions.Click

        Select Case m_TypeAction
            Case 0
                cmdEfface.Enabled = False
                cmdMAJ.Enabled = False
                ActualiseInfoBase()

            Case 1
                If MessageBox.Show("Etes vous sur de vouloir attacher la fiche : " & txtBasePropser.Text & " à la base Reflex Client : " & txtBaseReflexClient.Text & " ? ", _
                    "Attention", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    'attacher base 
                    seti.Serveur_Reflex = txtServeurReflex.Text
                    seti.Base_Reflex = txtBaseReflexClient.Text

                    ' If no CUBE rows exist yet, Connection keeps the values just entered. If the
                    ' rows exist but are blank after a detach, Connection first copies the blanks
                    ' into the settings, then restores the entered values from its saved copy.
                    Connection()
                    If Not AttacheBase() Then
                        MessageBox.Show("Impossible d'attacher ces bases")
                        cmdEfface.Enabled = False
                        cmdMAJ.Enabled = False
                    Else
                        MessageBox.Show("Operation effectuée avec succès")
                        cmdEnrOptions.Text = "Détacher"
                        m_TypeAction = 2
                        ActiveControles(True)

                        ActualiseInfoBase()

                    End If

                End If
            Case 2
                If MessageBox.Show("Etes vous sur de vouloir dettacher la fiche : " & txtBasePropser.Text & _
                    " de la base Reflex Client : " & txtBaseReflexClient.Text & " ? " & ControlChars.NewLine _
                   & " Cette opération est irréversible .", _
                    "Attention", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    If Not DetacheBase() Then
                        MessageBox.Show("Une erreur est survenue lors de la suppression du lien")
                    Else
                        MessageBox.Show("Operation effectuée avec succès")
                        m_TypeAction = 0
                        cmdEnrOptions.Text = "Actualiser"
                        ActiveControles(False)
                        cmdEfface.Enabled = False
                        cmdMAJ.Enabled = False
                    End If
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Links the two bases. It refuses when the Reflex registry already names a cube base or host,
    ''' when cli_type is not prosper, or when the Reflex version is below the minimum. It then
    ''' records the Prosper base and server in crms_registre and the Reflex base and server in
    ''' PARAMDIVERS. Errors are logged and return False.
    ''' </summary>
    Private Function AttacheBase() As Boolean
        Dim _Cmd As SqlClient.SqlCommand
        Dim _RdrODBC2 As SqlDataReader = Nothing
        Dim _RdrODBC As SqlDataReader = Nothing

        Try
            Dim _blnExiste As Boolean = False

            _Cmd = cnxReflexClient.SQLConnection.CreateCommand
            _Cmd.CommandText = "SELECT * FROM crms_registre WHERE cle = 'cube_base' or cle = 'cube_host'"

            _RdrODBC = _Cmd.ExecuteReader
            ' Any matching row means this Reflex base is already linked, so nothing is written.
            While _RdrODBC.Read
                _RdrODBC.Close()
                _RdrODBC = Nothing
                Return False
            End While
            _RdrODBC.Close()

            'récuperation de la version de reflex 
            _Cmd.CommandText = "SELECT * FROM crms_registre WHERE cle = 'version_base_cube' or cle = 'cli_type' "
            _RdrODBC = _Cmd.ExecuteReader
            Dim _sVersionReflex As String = ""

            While _RdrODBC.Read
                If _RdrODBC.Item("cle").ToString = "version_base_cube" Then
                    _sVersionReflex = _RdrODBC.Item("valeur").ToString
                End If
                If _RdrODBC.Item("cle").ToString = "cli_type" Then
                    If _RdrODBC.Item("valeur").ToString <> "prosper" Then
                        Log.Add("Le type de la base Reflex ne correspond pas à celui attendu", Date.Now, e_Type_Log.Erreur)
                        _RdrODBC.Close()
                        Return False
                    End If
                End If

            End While
            ' If version_base_cube is missing, the version stays "", the Version constructor
            ' throws and the Catch returns False.
            If Not CompareVersionReflex(_sVersionReflex) Then
                Log.Add("le numéro de version de la base reflex, ne correspond pas au minimum requis", Date.Now, e_Type_Log.Erreur)
                Return False
            End If

            _RdrODBC.Close()
            _RdrODBC = Nothing
            _Cmd.CommandText = "INSERT INTO crms_registre" & _
                " (cle,valeur)" & _
                    " VALUES('cube_base','" & SQLString(txtBasePropser.Text) & "')"
            _Cmd.ExecuteNonQuery()

            _Cmd.CommandText = "INSERT INTO crms_registre" & _
                " (cle,valeur)" & _
                    " VALUES('cube_host','" & SQLString(txtServeurProsper.Text) & "')"
            _Cmd.ExecuteNonQuery()

            Dim _Cmd2 As SqlClient.SqlCommand
            _Cmd2 = cnxProsper.SQLConnection.CreateCommand

            _Cmd2.CommandText = "SELECT * FROM PARAMDIVERS WHERE CHAPITRE = 'CUBE'"
            _RdrODBC2 = _Cmd2.ExecuteReader
            ' Any CUBE row, including the OPTIONS row written by SauvegardeConfiguration, sends
            ' the code down the update path instead of the insert path.
            While _RdrODBC2.Read
                _blnExiste = True
                Exit While
            End While
            _RdrODBC2.Close()
            _RdrODBC2 = Nothing

            If Not _blnExiste Then
                ' ERP_INIT is only created on the insert path, always with the text 'False'.
                _Cmd2.CommandText = "INSERT INTO PARAMDIVERS" & _
                 " (CHAPITRE,CLE,VALEUR)" & _
                     " VALUES('CUBE','ERP_BASE','" & SQLString(txtBaseReflexClient.Text) & "')"
                _Cmd2.ExecuteNonQuery()
                _Cmd2.CommandText = "INSERT INTO PARAMDIVERS" & _
                 " (CHAPITRE,CLE,VALEUR)" & _
                     " VALUES('CUBE','ERP_HOST','" & SQLString(txtServeurReflex.Text) & "')"
                _Cmd2.ExecuteNonQuery()
                _Cmd2.CommandText = "INSERT INTO PARAMDIVERS" & _
                 " (CHAPITRE,CLE,VALEUR)" & _
                     " VALUES('CUBE','ERP_INIT','False')"
                _Cmd2.ExecuteNonQuery()

            Else
                _Cmd2.CommandText = "UPDATE PARAMDIVERS SET VALEUR = '" & SQLString(txtBaseReflexClient.Text) & "' WHERE CHAPITRE='CUBE' AND CLE='ERP_BASE'"
                _Cmd2.ExecuteNonQuery()
                _Cmd2.CommandText = "UPDATE PARAMDIVERS SET VALEUR = '" & SQLString(txtServeurReflex.Text) & "'  WHERE CHAPITRE='CUBE' AND CLE='ERP_HOST'"
                _Cmd2.ExecuteNonQuery()

            End If

            Return True
        Catch ex As Exception
            Log.Add("Une erreur est survenue lors de la déclaration de la base : " & ex.Message, Date.Now, e_Type_Log.Erreur)
            If Not _RdrODBC Is Nothing Then
                _RdrODBC.Close()
                _RdrODBC = Nothing
            End If
            If Not _RdrODBC2 Is Nothing Then
                _RdrODBC2.Close()
                _RdrODBC2 = Nothing
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Blanks the Reflex link in PARAMDIVERS and sets A_TRANSFERER back to 1 on every row of the
    ''' four tracked tables, so the next synchronisation sends everything again. It returns False on
    ''' the first failing statement, leaving earlier statements applied.
    ''' </summary>
    Private Function DetacheBase() As Boolean
        Dim _Cmd As SqlClient.SqlCommand

        Try


            _Cmd = cnxProsper.SQLConnection.CreateCommand

            _Cmd.CommandText = "UPDATE PARAMDIVERS SET VALEUR = '' WHERE CHAPITRE = 'CUBE' AND CLE = 'ERP_BASE'"
            _Cmd.ExecuteNonQuery()

            _Cmd.CommandText = "UPDATE PARAMDIVERS SET VALEUR = '' WHERE CHAPITRE = 'CUBE' AND CLE = 'ERP_HOST'"
            _Cmd.ExecuteNonQuery()

            _Cmd.CommandText = "UPDATE CLIENTS SET A_TRANSFERER = 1"
            _Cmd.ExecuteNonQuery()

            _Cmd.CommandText = "UPDATE DEVISOPT SET A_TRANSFERER = 1"
            _Cmd.ExecuteNonQuery()

            _Cmd.CommandText = "UPDATE DOSSIERS8 SET A_TRANSFERER = 1"
            _Cmd.ExecuteNonQuery()

            _Cmd.CommandText = "UPDATE FACTURES SET A_TRANSFERER = 1"
            _Cmd.ExecuteNonQuery()

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Copies the linked Reflex base and host into the text boxes. Any failure, including a Prosper
    ''' connection that was never opened, becomes one generic exception that frmPatch_Load catches.
    ''' </summary>
    Private Sub ChargeInfoReflex()
        Dim _Cmd As SqlClient.SqlCommand
        Dim _RdrODBC As SqlDataReader


        Try


            _Cmd = cnxProsper.SQLConnection.CreateCommand

            _Cmd.CommandText = "SELECT * FROM PARAMDIVERS WHERE CHAPITRE = 'CUBE'"
            _RdrODBC = _Cmd.ExecuteReader
            While _RdrODBC.Read
                If _RdrODBC.Item("CLE") = "ERP_BASE" Then txtBaseReflexClient.Text = _RdrODBC.Item("VALEUR").ToString
                If _RdrODBC.Item("CLE") = "ERP_HOST" Then txtServeurReflex.Text = _RdrODBC.Item("VALEUR").ToString
            End While


            _RdrODBC.Close()
            _RdrODBC = Nothing
            _Cmd = Nothing
        Catch ex As Exception
            Throw New Exception("Impossible d'initilaiser la base de données, Problème de paramètrage.")

        End Try
    End Sub

    Private Sub lblDetailSynchro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDetailSynchro.Click

    End Sub

    ''' <summary>
    ''' The progress group and the two connection groups are never visible at the same time.
    ''' </summary>
    Private Sub AfficheProgressBar(ByVal p_blnAffiche As Boolean)
        grpProsper.Visible = Not p_blnAffiche
        grpReflex.Visible = Not p_blnAffiche
        grpPrgBar.Visible = p_blnAffiche
    End Sub

    ''' <summary>
    ''' Builds a WHERE fragment, without the WHERE keyword, from the active filters joined by AND.
    ''' Example with number D100 and both date bounds checked: NUMERO_DE_DEVIS = 'D100' AND
    ''' DATE_DU_DEVIS &gt;= 'start' AND DATE_DU_DEVIS &lt;= 'end', where the dates are formatted
    ''' yyyy/MM/dd. The free filter text is appended as typed.
    ''' </summary>
    Private Function ConstruireFiltre(ByVal p_sCode As String, ByVal p_sDate As String) As String

        Dim _sCodeOK As String = ""
        Try
            'Construire le sql pour le filtre 
            If chkFiltreNumero.Checked AndAlso txtFiltreNumero.Text.Trim.Length > 0 Then
                _sCodeOK = p_sCode & " = '" & SQLString(Trim(txtFiltreNumero.Text)) & "'"

            End If

            If chkFiltreDate.Checked Then
                ' When a number filter is present, each date bound is added with AND. Otherwise
                ' the start bound opens the fragment and the end bound joins with AND only if a
                ' start bound exists.
                If _sCodeOK.Length > 0 Then

                    If chkDateDebut.Checked Then _sCodeOK = _sCodeOK & " AND " & p_sDate & " >= '" & dteStart.Value.ToString("yyyy/MM/dd") & "'"
                    If chkDateFin.Checked Then _sCodeOK = _sCodeOK & " AND " & p_sDate & " <= '" & dteFin.Value.ToString("yyyy/MM/dd") & "'"
                Else
                    If chkDateDebut.Checked Then _sCodeOK = _sCodeOK & p_sDate & " >= '" & dteStart.Value.ToString("yyyy/MM/dd") & "'"

                    If chkDateFin.Checked Then
                        If _sCodeOK.Length > 0 Then
                            _sCodeOK = _sCodeOK & " AND " & p_sDate & " <= '" & dteFin.Value.ToString("yyyy/MM/dd") & "'"
                        Else
                            _sCodeOK = p_sDate & " <= '" & dteFin.Value.ToString("yyyy/MM/dd") & "'"
                        End If

                    End If
                End If

            End If

            If chkAutreFiltre.Checked AndAlso txtFiltreAutre.Text.Length > 0 Then
                If _sCodeOK.Length > 0 Then
                    _sCodeOK = _sCodeOK & " AND " & txtFiltreAutre.Text
                Else
                    _sCodeOK = txtFiltreAutre.Text
                End If
            End If
        Catch ex As Exception
            ' Any exception yields "", which callers treat as no filter at all.
            Return ""
        End Try
        Return _sCodeOK

    End Function

    Private Sub lblDetailSynchroConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDetailSynchroConfig.Click

    End Sub

    ''' <summary>
    ''' Rebuilt each time the label becomes visible, so it shows the names currently in the text
    ''' boxes.
    ''' </summary>
    Private Sub lblDetailSynchroConfig_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDetailSynchroConfig.VisibleChanged
        Me.lblDetailSynchroConfig.Text = "Synchronisation de la base : " & txtBasePropser.Text & _
              " vers la base reflex client : " & txtBaseReflexClient.Text
    End Sub


    Private Sub chkAutreFiltre_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutreFiltre.CheckedChanged
        txtFiltreAutre.Enabled = chkAutreFiltre.Checked
        TestActivationBoutonUtilisation()
    End Sub

    ''' <summary>
    ''' Turning the date filter on enables it with the start bound checked; turning it off clears
    ''' both bounds, so ConstruireFiltre adds no date condition.
    ''' </summary>
    Private Sub chkFiltreDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFiltreDate.CheckedChanged
        dteFin.Enabled = chkFiltreDate.Checked
        dteStart.Enabled = chkFiltreDate.Checked
        chkDateFin.Enabled = chkFiltreDate.Checked
        chkDateDebut.Enabled = chkFiltreDate.Checked
        If chkFiltreDate.Checked Then
            chkDateDebut.Checked = True
        Else
            chkDateDebut.Checked = False
            chkDateFin.Checked = False
        End If
        TestActivationBoutonUtilisation()
    End Sub

    Private Sub chkFiltreNumero_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFiltreNumero.CheckedChanged
        Me.txtFiltreNumero.Enabled = Me.chkFiltreNumero.Checked

        TestActivationBoutonUtilisation()
    End Sub

    ''' <summary>
    ''' When any filter is active, only the filtered buttons of the configuration tab work. With no
    ''' filter, only the full synchronisation and erase buttons do.
    ''' </summary>
    Private Sub TestActivationBoutonUtilisation()
        If chkFiltreDate.Checked Or chkFiltreNumero.Checked Or chkAutreFiltre.Checked Then
            cmdMAJConf.Enabled = True
            cmdEffaceConf.Enabled = True
            cmdMAJ.Enabled = False
            cmdEfface.Enabled = False
        Else
            cmdMAJConf.Enabled = False
            cmdEffaceConf.Enabled = False
            cmdMAJ.Enabled = True
            cmdEfface.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Picking an end date turns the end bound on automatically.
    ''' </summary>
    Private Sub dteFin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dteFin.ValueChanged
        chkDateFin.Checked = True
    End Sub

    ''' <summary>
    ''' Devis, Commande and Facture exclude Tout. Unchecking the last of the three re-checks Tout,
    ''' so one of the four always stays selected.
    ''' </summary>
    Private Sub chkDevis_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDevis.CheckedChanged
        If chkDevis.Checked Then
            chkTout.Checked = False
        Else
            If Not chkFacture.Checked And Not chkCommande.Checked And Not chkDevis.Checked Then
                chkTout.Checked = True

            End If

        End If
    End Sub

    ''' <summary>
    ''' Checking Tout clears the three document choices. Their handlers then see all three unchecked
    ''' and set Tout, which is already checked, so the chain stops there.
    ''' </summary>
    Private Sub chkTout_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTout.CheckedChanged
        If chkTout.Checked Then
            chkDevis.Checked = False
            chkCommande.Checked = False
            chkFacture.Checked = False
        End If

    End Sub

    Private Sub chkCommande_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCommande.CheckedChanged
        If chkCommande.Checked Then
            chkTout.Checked = False
        Else
            If Not chkFacture.Checked And Not chkCommande.Checked And Not chkDevis.Checked Then
                chkTout.Checked = True

            End If

        End If
    End Sub

    Private Sub chkFacture_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFacture.CheckedChanged
        If chkFacture.Checked Then
            chkTout.Checked = False
        Else
            If Not chkFacture.Checked And Not chkCommande.Checked And Not chkDevis.Checked Then
                chkTout.Checked = True

            End If

        End If
    End Sub

    ''' <summary>
    ''' cmdMAJ disabled is taken to mean a run is in progress, so the button offers to abandon.
    ''' Filters also disable cmdMAJ through TestActivationBoutonUtilisation, and then it offers to
    ''' abandon too; otherwise it offers to quit via End.
    ''' </summary>
    Private Sub btnAbandon_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbandon.Click
        If Not cmdMAJ.Enabled Then

            If System.Windows.Forms.MessageBox.Show("Désirez-vous abadndonner le traitement en cours ?", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Reflex.Abandon = True
            End If
        Else
            If System.Windows.Forms.MessageBox.Show("Désirez-vous quitter l'application?", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                End
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies the Prosper server and base from the form into the settings without saving them,
    ''' clears the Reflex fields and re-derives the link. Missing Prosper values or any exception
    ''' give state 1. A Connection that fails before step 4 leaves the state unchanged.
    ''' </summary>
    Public Sub ActualiseInfoBase()

        Try

            Dim _iCpt As Integer
            seti.Serveur_Prosper = txtServeurProsper.Text
            seti.Base_Prosper = txtBasePropser.Text
            txtServeurReflex.Text = ""
            txtBaseReflexClient.Text = ""
            If seti.Serveur_Prosper = "" Or seti.Base_Prosper = "" Then
                m_TypeAction = 1
                cmdEnrOptions.Text = "Attacher"
                ActiveControles(False)
            Else
                'test si on est déjà attaché 

                If Connection(_iCpt) OrElse _iCpt >= 4 Then
                    txtServeurReflex.Text = seti.Serveur_Reflex
                    txtBaseReflexClient.Text = seti.Base_Reflex
                    lblDetailSynchro.Text = "Synchronisation de la base : " & txtBasePropser.Text & _
                       " vers la base reflex client : " & txtBaseReflexClient.Text
                    If TestBaseAttacher() Then
                        cmdEnrOptions.Text = "Detacher"
                        m_TypeAction = 2
                        ActiveControles(True)
                        cmdEfface.Enabled = True
                        cmdMAJ.Enabled = True

                    Else
                        m_TypeAction = 1
                        cmdEnrOptions.Text = "Attacher"
                        ActiveControles(False)
                    End If
                End If
            End If
        Catch ex As Exception
            m_TypeAction = 1
            cmdEnrOptions.Text = "Attacher"
            ActiveControles(False)
        End Try
    End Sub


    ''' <summary>
    ''' True when the version is at or above the minimum. Version compares each component as a
    ''' number, so 2.10 passes against 2.3.1 while 2.3.0 fails. Text that is not a valid version
    ''' throws to the caller.
    ''' </summary>
    Private Function CompareVersionReflex(ByVal p_version As String) As Boolean

        Dim _Vers As Version = New Version(M_MINI_VER_REFLEX)
        Dim _Vers2 As Version = New Version(p_version)
        If _Vers2.CompareTo(_Vers) < 0 Then Return False
        Return True
    End Function

    Private Function CompareVersionProsper(ByVal p_version As String) As Boolean
        Dim _Vers As Version = New Version(M_MINI_VER_PROSPER)
        Dim _Vers2 As Version = New Version(p_version)
        If _Vers2.CompareTo(_Vers) < 0 Then Return False
        Return True
    End Function



    ''' <summary>
    ''' State 0 means the connections were not refreshed since the server or base changed, so
    ''' cnxProsper may not match the form.
    ''' </summary>
    Private Sub cmdSauvegarde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSauvegarde.Click
        If m_TypeAction <> 0 Then
            If Not SauvegardeConfiguration() Then
                MessageBox.Show("Erreur lors de la sauvegarde de la configuration ", "Erreur", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            MessageBox.Show("Impossible de sauvegarder ces informations sans avoir actualiser les connections aux bases de données", "Attention", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Saves the Prosper server to the settings, then stores the document choices as a bit mask in
    ''' the CUBE/OPTIONS row, creating the row with 0 if it is missing. Tout gives -1 and Devis,
    ''' Commande and Facture add 2, 4 and 8: Devis with Facture gives 10. OR-ing into -1 keeps -1.
    ''' </summary>
    Private Function SauvegardeConfiguration() As Boolean
        Dim _RdrODBC As SqlClient.SqlDataReader = Nothing
        Dim _Cmd As SqlClient.SqlCommand = cnxProsper.SQLConnection.CreateCommand
        Dim _blnExiste As Boolean
        Try

            seti.Serveur_Prosper = txtServeurProsper.Text
            seti.Save()

            _Cmd.CommandText = "SELECT * FROM PARAMDIVERS WHERE CHAPITRE = 'CUBE' AND CLE ='OPTIONS'"
            _RdrODBC = _Cmd.ExecuteReader
            While _RdrODBC.Read
                _blnExiste = True
            End While
            _RdrODBC.Close()
            If Not _blnExiste Then
                _Cmd.CommandText = "INSERT INTO PARAMDIVERS ( CHAPITRE,CLE,VALEUR)" & _
                     " VALUES ('CUBE','OPTIONS',0)"
                _Cmd.ExecuteNonQuery()

            End If

            Dim _iValeur As Integer = 0

            If chkTout.Checked Then _iValeur = -1
            If chkDevis.Checked Then _iValeur = _iValeur Or 2
            If chkCommande.Checked Then _iValeur = _iValeur Or 4
            If chkFacture.Checked Then _iValeur = _iValeur Or 8

            _Cmd.CommandText = "UPDATE PARAMDIVERS SET VALEUR = " & _iValeur.ToString & " WHERE CHAPITRE = 'CUBE' AND CLE = 'OPTIONS'"
            _Cmd.ExecuteNonQuery()

            _Cmd = Nothing
            _RdrODBC = Nothing

            Return True
        Catch ex As Exception

            If Not _RdrODBC Is Nothing Then
                If Not _RdrODBC.IsClosed Then _RdrODBC.Close()
                _RdrODBC = Nothing
            End If
            _Cmd = Nothing
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Reads the CUBE/OPTIONS mask back into the check boxes. The last row read wins, and a missing
    ''' row counts as 0. A non-integer value returns False. Example: 10 checks Devis and Facture and
    ''' clears Commande and Tout; -1 checks Tout and clears all three.
    ''' </summary>
    Private Function ChargeConfiguration() As Boolean
        Dim _RdrODBC As SqlClient.SqlDataReader = Nothing
        Dim _Cmd As SqlClient.SqlCommand
        Dim _iValeur As Integer
        _Cmd = cnxProsper.SQLConnection.CreateCommand

        _iValeur = 0

        Try


            _Cmd.CommandText = "SELECT * FROM PARAMDIVERS WHERE CHAPITRE = 'CUBE' AND CLE ='OPTIONS'"
            _RdrODBC = _Cmd.ExecuteReader

            While _RdrODBC.Read
                If Not Integer.TryParse(_RdrODBC.Item("VALEUR").ToString, _iValeur) Then
                    Return False
                End If

            End While
            _RdrODBC.Close()


            If _iValeur = -1 Then

                chkTout.Checked = True
            End If
            If _iValeur <> -1 And (_iValeur And 2) = 2 Then
                chkTout.Checked = False
                chkDevis.Checked = True
            Else
                chkDevis.Checked = False
            End If

            If _iValeur <> -1 And (_iValeur And 4) = 4 Then
                chkTout.Checked = False
                chkCommande.Checked = True
            Else
                chkCommande.Checked = False
            End If

            If _iValeur <> -1 And (_iValeur And 8) = 8 Then
                chkTout.Checked = False
                chkFacture.Checked = True
            Else
                chkFacture.Checked = False
            End If

            _RdrODBC = Nothing
            _Cmd = Nothing
            Return True
        Catch ex As Exception


            If Not _RdrODBC Is Nothing Then
                If Not _RdrODBC.IsClosed Then _RdrODBC.Close()
                _RdrODBC = Nothing
            End If
            _Cmd = Nothing
            Return False
        End Try

    End Function

    Private Sub tabConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabConfig.Click

    End Sub

    ''' <summary>
    ''' Deletes only the filtered documents of the selected types, inside one transaction per base.
    ''' For each type, one filter uses the same Prosper column pair as MAJBase and the other uses a
    ''' num_/date_ column pair; both go to MAJ_Vidage_Tables.
    ''' </summary>
    Private Sub cmdEffaceConf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEffaceConf.Click
        Dim sFltrCode As String
        Dim sFltrDate As String
        Try

            Connection()

            Connection_Prosper.BeginTransaction()
            Connection_Reflex.BeginTransaction()

            Reflex.CnxBase = cnxProsper
            Reflex.CnxReflexClient = cnxReflexClient
            Reflex.Transaction = cnxReflexClient.SQLTransaction

            If chkDevis.Checked Or chkTout.Checked Then
                sFltrDate = ConstruireFiltre("num_devis", "date_modification")
                sFltrCode = ConstruireFiltre("NUMERO_DE_DEVIS", "DATE_DU_DEVIS")
                Reflex.MAJ_Vidage_Tables("Devis", sFltrCode, sFltrDate)
            End If

            If chkCommande.Checked Or chkTout.Checked Then
                sFltrDate = ConstruireFiltre("num_commande", "date_commande")
                sFltrCode = ConstruireFiltre("NUMERO_DOSSIER", "DATE_OUVERTURE")
                Reflex.MAJ_Vidage_Tables("Commande", sFltrCode, sFltrDate)
            End If

            If chkFacture.Checked Or chkTout.Checked Then
                sFltrDate = ConstruireFiltre("num_facture", "date_facture")
                sFltrCode = ConstruireFiltre("NUMERO_DE_FACTURE", "JOUR")
                Reflex.MAJ_Vidage_Tables("Facture", sFltrCode, sFltrDate)
            End If

            ' Here Prosper commits before Reflex, the opposite order from MAJBase.
            Connection_Prosper.Commit()
            Connection_Reflex.Commit()

            MessageBox.Show("Suppression effectuée")


        Catch ex As Exception
            Connection_Prosper.Rollback()
            Connection_Reflex.Rollback()
            MessageBox.Show("Suppression non effectuée")
        End Try
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub prgPatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prgPatch.Click

    End Sub

    ''' <summary>
    ''' Cancelling the selection during a run keeps the tab fixed; SelectedIndexChanged also puts
    ''' m_curTab back as a second guard.
    ''' </summary>
    Private Sub ongGeneral_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles ongGeneral.Selecting
        If m_blnLock Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Quit is ignored while a run holds the lock.
    ''' </summary>
    Private Sub ts_mnu_Quitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_mnu_Quitter.Click
        If Not m_blnLock Then Close()
    End Sub

    Private Sub ts_mnu_APropos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_mnu_APropos.Click
        Dim _frm As New frmAPropos
        ' The About form receives the current wrappers, which Connection has reopened after any
        ' MAJBase run.
        _frm.Formulaire_Configurer(Connection_Reflex, Connection_Prosper)

        _frm.ShowDialog()

    End Sub
End Class
