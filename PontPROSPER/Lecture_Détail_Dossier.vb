' Holds one print job file ("dossier") in public module fields and arrays, so every part of the
' program reads the same state. RazVarDossier blanks that state. LireDétailDossier fills most of
' it from a sequential text file, and LireBonsCommande fills the purchase order table from SQL
' Server through ADODB, using CommandeParamétrée for its single-value queries. LireDétailDossier
' writes only the rows the file lists and does not clear anything itself, so RazVarDossier should
' run before it, or rows from a larger earlier file will remain.
Imports ADODB
Imports VB = Microsoft.VisualBasic
Module Lecture_Détail_Dossier

    ''' <summary>
    ''' Format level of the dossier file, read as its first value. When it is 2 or more, one extra
    ''' delimited value comes before most sections, and LireDétailDossier skips it.
    ''' </summary>
    Public Niveau_Version_Dossier As Short

    ''' <summary>
    ''' The element arrays are declared with upper bound MaxElem, giving rows 0 to 9. The reader
    ''' fills rows from 1 upward.
    ''' </summary>
    Public Const MaxElem As Short = 9
    ''' <summary>
    ''' The reader sets only column 1 (the element's label line), so column 0 stays empty.
    ''' </summary>
    Public ListeEléments(MaxElem, 1) As String
    '
    Public FabPap(MaxElem, 17) As String
    Public FabImpos(MaxElem, 10) As String
    Public FabImp(MaxElem, 17) As String
    Public FabPliage(MaxElem, 11) As String
    Public FabTypo(MaxElem, 10) As String
    Public FabVernis(MaxElem, 7) As String
    Public FabOpdiv(MaxElem, 10) As String
    Public LivrDoss(99, 19) As String
    ''' <summary>
    ''' LireBonsCommande fills rows 1 to 40 with columns 1 to 5 and 7 to 10. Column 6 is not set in
    ''' this module.
    ''' </summary>
    Public BonsCommande(40, 10) As String
    Public Réserv(MaxElem, 9) As String
    ''' <summary>
    ''' LireDétailDossier fills columns 1 to 3 of each time row and leaves column 4 untouched.
    ''' </summary>
    Public Temps(40, 4) As String
    Public NumDoss As String, OrigineDevis As String
    Public LibDoss1 As String, LibDoss2 As String, LibDoss3 As String, LibDoss4 As String, LibDoss5 As String, LibDoss6 As String
    Public CodeCliDoss As String, NomCliDoss As String, Adr1Doss As String, Adr2Doss As String, Adr3Doss As String
    Public CodePostDoss As String, VilleDoss As String, TelephCliDoss As String, TelecopCliDoss As String
    Public CodeRepresDoss As String, TelephContactDoss As String, NomContactDoss As String, CivilitéDoss As String, TelecopContactDoss As String, EmailContact As String
    Public TauxCommRepres As Single
    Public CodeProdDoss As String
    Public XfiniDoss As Short, YfiniDoss As Short
    Public PoidsExemplaire As Single
    Public CodeCliFac As String, NomCliFac As String, Adr1Fac As String, Adr2Fac As String, Adr3Fac As String
    Public CodePostFac As String, VilleFac As String
    Public RefCommande As String
    Public CodeRegl As String, RefInterne As String, Vref As String
    Public Notes(3) As String
    Public CodeFabricant As String
    Public Acompte As Double
    Public QtéDoss As Integer
    Public PrixMille As Double, Mdev As Double, MargeBruteDevis As Double, MillePlus As Double, CouvFrais As Double
    Public FraisComm As Single
    Public Planifié As Boolean, Livré As Boolean
    Public DateLivr As String
    Public DtOuv As String
    Public Date1 As String, Date2 As String, Date3 As String, Date4 As String
    Public DtClot As String
    ' Rappel quantité devis
    Public strDossierRappel As String
    Public dblMargeCommercialeDevis As Double
    Public blnRecuperationEditions As Boolean

    ''' <summary>
    ''' Resets the dossier state before another one is loaded. NumDoss, MargeBruteDevis,
    ''' dblMargeCommercialeDevis and Niveau_Version_Dossier are not reset here and keep their
    ''' values.
    ''' </summary>
    Sub RazVarDossier()
        ''    --------------
        Array.Clear(ListeEléments, 0, ListeEléments.Length) : Array.Clear(FabImpos, 0, FabImpos.Length) : Array.Clear(FabPap, 0, FabPap.Length) : Array.Clear(FabImp, 0, FabImp.Length)
        Array.Clear(FabPliage, 0, FabPliage.Length) : Array.Clear(FabTypo, 0, FabTypo.Length) : Array.Clear(FabVernis, 0, FabVernis.Length) : Array.Clear(FabOpdiv, 0, FabOpdiv.Length)
        Array.Clear(LivrDoss, 0, LivrDoss.Length) : Array.Clear(Réserv, 0, Réserv.Length) : Array.Clear(Temps, 0, Temps.Length)
        Array.Clear(Notes, 0, Notes.Length) : Array.Clear(BonsCommande, 0, BonsCommande.Length)
        LibDoss1 = "" : LibDoss2 = "" : LibDoss3 = "" : LibDoss4 = "" : LibDoss5 = "" : LibDoss6 = ""
        CodeCliDoss = "" : NomCliDoss = "" : Adr1Doss = "" : Adr2Doss = "" : Adr3Doss = ""
        CodePostDoss = "" : VilleDoss = "" : TelephCliDoss = "" : TelecopCliDoss = ""
        NomContactDoss = "" : CivilitéDoss = "" : TelephContactDoss = "" : TelecopContactDoss = "" : CodeRepresDoss = "" : TauxCommRepres = 0 : EmailContact = ""
        CodeProdDoss = "" : XfiniDoss = 0 : YfiniDoss = 0 : PoidsExemplaire = 0
        CodeCliFac = "" : NomCliFac = "" : Adr1Fac = "" : Adr2Fac = "" : Adr3Fac = "" : CodePostFac = "" : VilleFac = "" : CodeRegl = "" : RefInterne = "" : Vref = "" : RefCommande = ""
        CodeFabricant = ""
        QtéDoss = 0 : Mdev = 0 : MillePlus = 0 : PrixMille = 0 : CouvFrais = 0 : FraisComm = 0 : Planifié = False : Livré = False : DateLivr = "" : Acompte = 0
        NDEVIS = ""
        OrigineDevis = ""
        Dim NumMateriel As String = ""
        Date1 = "" : Date2 = "" : Date3 = "" : Date4 = ""
        DtOuv = "" : DtClot = ""
        ' Rappel quantité devis
        strDossierRappel = ""
        blnRecuperationEditions = False
    End Sub

    ''' <summary>
    ''' Reads the file at path tmp strictly in order. Input reads one comma-delimited value and
    ''' LineInput reads one whole line, so every read, kept or discarded, must stay in this order,
    ''' or all later fields shift. When blnRappel is True, the three reference lines are skipped, so
    ''' the current values are kept.
    ''' </summary>
    Sub LireDétailDossier(ByRef tmp As String, Optional ByVal blnRappel As Boolean = False)
        '   -------------------------------------------------------------------------
        Dim NumElem As Short, JJ As Short, NumArt2, Wnbarticle As Short, NR As String, N As Short
        ' Any failure, such as a missing file, a truncated file or a non-numeric count, jumps to
        ' TraiteErreur. Fields already read keep their new values and later ones keep their old
        ' values.
        On Error GoTo TraiteErreur
        ' File number 9 is used by every read below and is released at FinLecture.
        FileOpen(9, tmp, OpenMode.Input)
        '
        Input(9, Niveau_Version_Dossier)
        ' LibDoss1 is not read from the file; the text begins with LibDoss2.
        LibDoss2 = LineInput(9)
        LibDoss3 = LineInput(9)
        LibDoss4 = LineInput(9)
        LibDoss5 = LineInput(9)
        LibDoss6 = LineInput(9)
        Adr1Doss = LineInput(9) : Adr2Doss = LineInput(9) : Adr3Doss = LineInput(9)
        CodePostDoss = LineInput(9) : VilleDoss = LineInput(9)
        TelephCliDoss = LineInput(9) : TelecopCliDoss = LineInput(9)
        NomContactDoss = LineInput(9) : CivilitéDoss = LineInput(9)
        ' NR acts as a throwaway target that only advances the read position.
        NR = LineInput(9)
        Input(9, XfiniDoss)   ' Idem Tarif nouveau format
        Input(9, YfiniDoss)
        Input(9, QtéDoss) : Input(9, Mdev) : Input(9, MillePlus) : Input(9, PrixMille) : Input(9, PoidsExemplaire)
        Input(9, TauxCommRepres)   ' Repres
        ' Eleven numeric values are read into N and discarded to reach the billing address.
        Input(9, N) : Input(9, N) : Input(9, N) : Input(9, N) : Input(9, N)
        Input(9, N) : Input(9, N) : Input(9, N) : Input(9, N) : Input(9, N) : Input(9, N)
        CodeCliFac = LineInput(9)
        NomCliFac = LineInput(9)
        Adr1Fac = LineInput(9) : Adr2Fac = LineInput(9) : Adr3Fac = LineInput(9)
        CodePostFac = LineInput(9) : VilleFac = LineInput(9)
        CodeRegl = LineInput(9)
        If Not blnRappel Then
            ' On ne copie pas ces informations du dossier en cours vers le dossier qui est copié
            RefInterne = LineInput(9)
            Vref = LineInput(9)
            RefCommande = LineInput(9)
        Else
            NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9)
        End If
        ' Seven delimited values are consumed and discarded.
        Input(9, NR) : Input(9, NR) : Input(9, NR) : Input(9, NR) : Input(9, NR) : Input(9, NR) : Input(9, NR)
        TelephContactDoss = LineInput(9) : TelecopContactDoss = LineInput(9) : EmailContact = LineInput(9)
        NR = LineInput(9)                      ' Recup. champ non utilisé
        NR = LineInput(9)                      ' Recup. champ non utilisé
        If Niveau_Version_Dossier >= 2 Then
            Input(9, NR)                       ' Recup. champ non utilisé
        End If
        '
        Input(9, NumElem)
        ' A count of 0 skips the loop and leaves all element rows as they were.
        For JJ = 1 To NumElem
            ListeEléments(JJ, 1) = LineInput(9)
            If Niveau_Version_Dossier >= 2 Then
                Input(9, NR)                   ' Recup. champ non utilisé
            End If
            For NumArt2 = 1 To 17
                FabPap(JJ, NumArt2) = LineInput(9)
            Next
            NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9)
            If Niveau_Version_Dossier >= 2 Then
                Input(9, NR)                   ' Recup. champ non utilisé
            End If
            For NumArt2 = 1 To 10
                FabImpos(JJ, NumArt2) = LineInput(9)
            Next
            NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9)
            If Niveau_Version_Dossier >= 2 Then
                Input(9, NR)                   ' Recup. champ non utilisé
            End If
            For NumArt2 = 1 To 17
                FabImp(JJ, NumArt2) = LineInput(9)
            Next
            NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9)
            If Niveau_Version_Dossier >= 2 Then
                Input(9, NR)                   ' Recup. champ non utilisé
            End If
            For NumArt2 = 1 To 11
                FabPliage(JJ, NumArt2) = LineInput(9)
            Next
            NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9)
            If Niveau_Version_Dossier >= 2 Then
                Input(9, NR)                   ' Recup. champ non utilisé
            End If
            For NumArt2 = 1 To 10
                FabTypo(JJ, NumArt2) = LineInput(9)
            Next
            NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9)
            If Niveau_Version_Dossier >= 2 Then
                Input(9, NR)                  ' Recup. champ non utilisé
            End If
            For NumArt2 = 1 To 7
                FabVernis(JJ, NumArt2) = LineInput(9)
            Next
            NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9)
        Next
        '
        If Niveau_Version_Dossier >= 2 Then
            Input(9, NR)                      ' Recup. champ non utilisé
        End If
        ' Number of miscellaneous operation rows, each made of 10 kept lines and 5 skipped lines.
        Input(9, Wnbarticle)
        For JJ = 1 To Wnbarticle
            For NumArt2 = 1 To 10
                FabOpdiv(JJ, NumArt2) = LineInput(9)
            Next
            NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9) : NR = LineInput(9)
        Next

        If Niveau_Version_Dossier >= 2 Then
            Input(9, NR)                      ' Recup. champ non utilisé
        End If
        ' NumElem is reused here as the number of time rows. Each row uses 6 lines: 1 skipped, 3
        ' kept and 2 skipped.
        Input(9, NumElem)
        For JJ = 1 To NumElem
            NR = LineInput(9)
            Temps(JJ, 1) = LineInput(9) : Temps(JJ, 2) = LineInput(9) : Temps(JJ, 3) = LineInput(9)
            NR = LineInput(9) : NR = LineInput(9)
        Next
        '
FinLecture:
        ' Reached both at the normal end and through Resume after an error, so the file is closed
        ' in both cases.
        FileClose(9)
        Exit Sub
TraiteErreur:
        ' Chr(10) splits the message over three lines.
        MsgBox("Anomalie durant la lecture de ce dossier." & Chr(10) & "Le fichier est peut-être endommagé." & Chr(10) & _
               "Certaines données pourraient être incomplètes ou perdues.", MsgBoxStyle.Critical, "Rappel d'un dossier")
        Resume FinLecture
    End Sub

    ''' <summary>
    ''' Loads the purchase orders of dossier N (trimmed before querying), sorted by order number. It
    ''' opens its own connection on each call, using the server, database and credentials held by
    ''' frmPatch.Connection_Prosper.
    ''' </summary>
    Sub LireBonsCommande(ByRef N As String)
        '   --------------------------------
        Dim i As Short
        Dim rs4 As Recordset, rs5 As Recordset
        Dim cn As Connection
        '
        Array.Clear(BonsCommande, 0, BonsCommande.Length)
        rs4 = New Recordset : rs5 = New Recordset
        cn = New Connection

        With cn
            .Provider = "SQLOLEDB"
            .CursorLocation = ADODB.CursorLocationEnum.adUseClient
            .ConnectionTimeout = 10
            .CommandTimeout = 120
            .Properties("DATA SOURCE").Value = frmPatch.Connection_Prosper.ServerName
            .Properties("INITIAL CATALOG").Value = frmPatch.Connection_Prosper.DataBaseName
            ' The connection string is empty because the provider and the server properties were
            ' set above. Only the user and password are passed here.
            .Open("", frmPatch.Connection_Prosper.UserId, frmPatch.Connection_Prosper.UserPassword)
        End With

        ' Finally closes the connection even when a query throws. With no Catch, the exception
        ' still reaches the caller.
        Try
        With rs4
            .Open(CommandeParamétrée(cn, "SELECT * FROM Bons_Commande WHERE numero_du_dossier=? ORDER BY numero_du_bon", Trim(N)), , CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockUnspecified)
            i = 0
            ' Stops at the end of the recordset or after 40 rows, the first bound of BonsCommande.
            ' Any further orders are ignored.
            Do While Not (.EOF Or i = UBound(BonsCommande))
                i = i + 1
                BonsCommande(i, 1) = .Fields!code_fournisseur.Value.ToString
                With rs5
                    ' For each order, the supplier's label is looked up with a second query on the
                    ' same connection, and rs5 is closed after each row so it can be reopened.
                    .Open(CommandeParamétrée(cn, "SELECT libelle FROM strait WHERE code_fournisseur=?", Trim(BonsCommande(i, 1))), , CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockUnspecified)
                    ' The supplier code is padded or cut to 7 characters, then the label is
                    ' appended. For example, code F12 with a found label gives "F12    " followed
                    ' by the label. If no label is found, the bare code stays.
                    If Not .EOF Then BonsCommande(i, 1) = Microsoft.VisualBasic.Left(BonsCommande(i, 1) & "       ", 7) & Trim(.Fields!libelle.Value.ToString)
                    .Close()
                End With
                BonsCommande(i, 2) = Trim(.Fields!code_groupe.Value.ToString)
                BonsCommande(i, 3) = Trim(.Fields!numero_du_bon.Value.ToString)
                BonsCommande(i, 4) = Trim(.Fields!fixe_variable.Value.ToString)
                ' Amounts whose absolute value is above 0.001 are formatted with two decimals, for
                ' example 12.5 becomes "12.50". Smaller amounts, such as 0.0004, give an empty
                ' cell.
                BonsCommande(i, 5) = IIf(Math.Abs(.Fields!montant.Value) > 0.001, Microsoft.VisualBasic.Compatibility.VB6.Format(rs4.Fields!montant.Value, "#####0.00"), "")
                BonsCommande(i, 7) = Trim(.Fields!num_facture.Value.ToString)
                BonsCommande(i, 8) = DateEnSensNormal(Trim(.Fields!date_facture.Value.ToString))
                BonsCommande(i, 9) = IIf(Math.Abs(.Fields!montant_normal.Value) > 0.001, Microsoft.VisualBasic.Compatibility.VB6.Format(rs4.Fields!montant_normal.Value, "#####0.00"), "")
                BonsCommande(i, 10) = IIf(Math.Abs(.Fields!montant_supp.Value) > 0.001, Microsoft.VisualBasic.Compatibility.VB6.Format(rs4.Fields!montant_supp.Value, "#####0.00"), "")
                .MoveNext()
            Loop
            .Close()
        End With
        Finally
            cn.Close()
        End Try
        rs4 = Nothing : rs5 = Nothing
    End Sub

    ''' <summary>
    ''' Builds a command with a single varchar input parameter bound to the ? placeholder, so the
    ''' value never becomes part of the SQL text. The size is at least 1, so an empty value still
    ''' gets a positive size.
    ''' </summary>
    Private Function CommandeParamétrée(ByVal cn As Connection, ByVal sql As String, ByVal valeur As String) As Command
        Dim cmd As New Command
        cmd.ActiveConnection = cn
        cmd.CommandText = sql
        cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, Math.Max(1, Len(valeur)), valeur))
        Return cmd
    End Function

End Module
