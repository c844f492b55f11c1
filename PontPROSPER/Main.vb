' Runs a data transfer between the Prosper database and the Reflex client connection, either from
' the command line or through the frmPatch dialog. With arguments, Main turns them into Action
' objects through Decompose_Args and takes the server and base names from them. It then opens both
' connections inside transactions and runs, in order, structure checks, the -sup dispatch in
' Suppressions, the parameter tables and the MAJ_Devis, MAJ_Commandes, MAJ_Factures2 and
' MAJ_Societe updates on the Reflex_Client. Both connections are committed at the end, and any
' exception rolls back the open ones. BaseClasse supplies a reflection-based Clone, and the two
' Lit_Memo subclasses define fixed-width layouts for CLIENTS memo fields read through the Prosper
' connection.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Module Main
    ''' <summary>
    ''' Entry point: with no arguments the dialog is shown modally and nothing else runs; with
    ''' arguments the whole console run sits inside one Try, so any exception from parsing through
    ''' the final commits ends in the Catch below.
    ''' </summary>
    <STAThread()> _
    Sub Main(ByVal args() As String)

        Dim args_texte As String = ""
        Dim tabAction As New List(Of Action)
        ' My.Forms.frmPatch is the default form instance; console mode uses its text boxes, log
        ' and connections as shared state without ever showing it.
        Dim frm As frmPatch = My.Forms.frmPatch
        Dim Sortie As String = ""
        Dim rex As Reflex_Client = Nothing
        If args.Length > 0 Then
            Try
                rex = frm.GetReflex
                frm.Log.Add("Demarrage en mode Console")

                Decompose_Args(args, tabAction, args_texte)
                Dim bln As Boolean = False
                ' Takes the value of each -host action; if several are given the last one wins. A
                ' -host without a value leaves tabOptions empty, so Item(0) throws and the Catch
                ' handles it.
                For Each act As Action In tabAction
                    If act.Fonction = Type_Action.Serveur Then
                        bln = True
                        frm.txtServeurProsper.Text = act.tabOptions.Item(0).Valeur
                    End If
                Next
                ' A missing server or base name ends the process with End right after logging,
                ' before any connection or transaction is opened.
                If bln = False Then
                    frm.Log.Add("Impossible de trouver le nom du serveur Prosper dans la ligne de commande", DateTime.Now, e_Type_Log.Erreur)
                    End
                End If

                bln = False
                For Each act As Action In tabAction
                    If act.Fonction = Type_Action.Base Then
                        bln = True
                        frm.txtBasePropser.Text = act.tabOptions.Item(0).Valeur
                    End If

                Next
                If bln = False Then
                    frm.Log.Add("Impossible de trouver le nom de la base Prosper dans la ligne de commande", DateTime.Now, e_Type_Log.Erreur)
                    End
                End If

                ' These two calls come after both text boxes are filled, and the connections
                ' handed to rex on the following lines are read from the form only after them.
                frm.ActualiseInfoBase()
                frm.Connection(0)
                ' The Reflex transaction is opened before the version check and the Prosper one
                ' after it; every update below runs inside both, and only the Commit calls at the
                ' end make the changes permanent.
                frm.Connection_Reflex.BeginTransaction()
                rex.CnxReflexClient = frm.Connection_Reflex
                rex.CnxBase = frm.Connection_Prosper

                ' The version is converted with CInt; a value below 171, e.g. 170, is only logged
                ' and the run goes on.
                If (CInt(rex.Lit_VersionProsper()) < 171) Then
                    frm.Log.Add("La version de Prosper n'est pas compatible avec le programme")
                End If
                frm.Connection_Prosper.BeginTransaction()

                ' args_texte holds every argument exactly as typed, including those Decompose_Args
                ' stopped at, each preceded by a space.
                frm.Log.Add("Avec les paramètres suivants : " & args_texte)
                ' Structure checks run first, once per -str argument, before the -sup dispatch and
                ' all updates.
                For Each act As Action In tabAction
                    If act.Fonction = Type_Action.Structures Then
                        frm.Controle_Structure(frm.Connection_Prosper)
                    End If
                Next
                Suppressions(rex, tabAction)
                ' A -new argument anywhere on the line sets nouveau, which is passed to every MAJ_
                ' call below and on its own also triggers MAJ_Societe.
                Dim nouveau As Boolean = False
                For Each act As Action In tabAction
                    If act.Fonction = Type_Action.Nouveau Then
                        nouveau = True
                    End If
                Next

                ' Each -par argument reruns the full list of parameter-table updates; its options
                ' are never read.
                For Each act As Action In tabAction
                    If act.Fonction = Type_Action.Parametres Then
                        frm.Log.Add("Début des tables Paramètres")
                        rex.MAJ_Categorie()
                        rex.MAJ_Cl_Zpar1()
                        rex.MAJ_Groupe_Erp()
                        rex.MAJ_Secteur_Activite()
                        rex.MAJ_Secteur_Geo()
                        rex.MAJ_Stat_1()
                        rex.MAJ_Stat_2()
                        rex.MAJ_Stat_3()
                        rex.MAJ_Stat_4()
                        rex.MAJ_Zone_Param_C1()

                        rex.MAJ_Commercial()
                        rex.MAJ_Devise()
                        rex.MAJ_Deviseur()
                        rex.MAJ_Echeance()
                        rex.MAJ_Etat_Devis()
                        rex.MAJ_Fabricant()
                        rex.MAJ_Familles()
                        rex.MAJ_Mode_Reglement()
                        rex.MAJ_Motif_Etat_Devis()
                        rex.MAJ_Produits()
                        rex.MAJ_Remise_Prix()
                        rex.MAJ_Sous_Familles()

                        rex.MAJ_Suivi_Affaire()
                        rex.MAJ_Type_Commande()
                        rex.MAJ_Type_Produit()
                        rex.MAJ_Unite_Plus()
                        rex.MAJ_Unite_Vente()
                        frm.Log.Add("Fin des tables Paramètres")
                    End If
                Next

                ' Options of every -dev argument are joined with AND into one filter string, e.g.
                ' -dev:A:B gives "A AND B", and a second -dev:C makes it "A AND B AND C"; with no
                ' options the string stays empty. The same pattern repeats for -cde, -fac and
                ' -soc, each resetting Sortie first.
                Sortie = ""
                Dim bln_dev As Boolean = False
                For Each act As Action In tabAction
                    If act.Fonction = Type_Action.Devis Then
                        bln_dev = True
                        For Each opt As Opt_Action In act.tabOptions
                            If Sortie.Length > 0 Then
                                Sortie = Sortie & " AND " & opt.Valeur
                            Else
                                Sortie = Sortie & opt.Valeur
                            End If
                        Next
                    End If
                Next
                If bln_dev = True Then
                    rex.MAJ_Devis(nouveau, Sortie)
                End If


                Sortie = ""
                Dim bln_cde As Boolean = False
                For Each act As Action In tabAction
                    If act.Fonction = Type_Action.Commande Then
                        bln_cde = True
                        For Each opt As Opt_Action In act.tabOptions
                            If Sortie.Length > 0 Then
                                Sortie = Sortie & " AND " & opt.Valeur
                            Else
                                Sortie = Sortie & opt.Valeur
                            End If
                        Next
                    End If
                Next
                If bln_cde = True Then
                    rex.MAJ_Commandes(nouveau, Sortie)
                End If

                Sortie = ""
                Dim bln_fac As Boolean = False
                For Each act As Action In tabAction
                    If act.Fonction = Type_Action.Facture Then
                        bln_fac = True
                        For Each opt As Opt_Action In act.tabOptions
                            If Sortie.Length > 0 Then
                                Sortie = Sortie & " AND " & opt.Valeur
                            Else
                                Sortie = Sortie & opt.Valeur
                            End If
                        Next
                    End If
                Next
                If bln_fac = True Then
                    rex.MAJ_Factures2(nouveau, Sortie)
                End If

                Sortie = ""
                Dim bln_soc As Boolean = False
                For Each act As Action In tabAction
                    If act.Fonction = Type_Action.Societes Then
                        bln_soc = True
                        For Each opt As Opt_Action In act.tabOptions
                            If Sortie.Length > 0 Then
                                Sortie = Sortie & " AND " & opt.Valeur
                            Else
                                Sortie = Sortie & opt.Valeur
                            End If
                        Next
                    End If
                Next
                ' Unlike the other three, MAJ_Societe also runs when only -new was given, then
                ' with an empty filter.
                If bln_soc = True Or nouveau = True Then
                    rex.MAJ_Societe(nouveau, Sortie)
                End If

                ' Reflex is committed before Prosper; both commits happen only when every earlier
                ' step returned without an exception.
                frm.Connection_Reflex.Commit()
                frm.Connection_Prosper.Commit()

                Console.Out.WriteLine("Fin de l'application")
                frm.Log.Add("Fin de l'application")
            Catch ex As Exception
                ' rex.Message and rex.Stack are logged only when both are set, ahead of the
                ' exception message itself.
                If Not rex Is Nothing Then
                    If Not rex.Message Is Nothing And Not rex.Stack Is Nothing Then
                        frm.Log.Add(rex.Message & rex.Stack)
                    End If
                End If
                ' Rollback is attempted only on a connection whose SQLConnection exists and is
                ' still open.
                If Not frm.Connection_Reflex.SQLConnection Is Nothing AndAlso frm.Connection_Reflex.SQLConnection.State = ConnectionState.Open Then
                    frm.Connection_Reflex.Rollback()
                End If
                If Not frm.Connection_Prosper.SQLConnection Is Nothing AndAlso frm.Connection_Prosper.SQLConnection.State = ConnectionState.Open Then
                    frm.Connection_Prosper.Rollback()
                End If
                frm.Log.Add(ex.Message)
                Console.Out.WriteLine(ex.Message)
            End Try
        Else
            frm.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Turns each argument of the form -code:value1:value2 into one Action: the part before the
    ''' first colon picks Fonction and the option type, and every later part becomes one option. For
    ''' example -sup:cde:fac gives a Suppression action with two Table options, cde and fac, in that
    ''' order. sSortie collects the raw arguments for logging.
    ''' </summary>
    Private Sub Decompose_Args(ByVal args() As String, ByRef tabAction As List(Of Action), ByRef sSortie As String)
        sSortie = ""

        For Each arg As String In args
            sSortie += " " + arg
            Dim commande() As String = Split(arg, ":")
            If commande.Length > 0 Then
                Dim act As New Action
                Dim optAction As Opt_Action
                Dim tp As Type_Option
                ' Codes are matched case-sensitively. An unrecognised code leaves the loop through
                ' Exit For, so it and every argument after it produce no Action, though it has
                ' already been appended to sSortie.
                Select Case commande(0)
                    Case "-sup"
                        act.Fonction = Type_Action.Suppression
                        tp = Type_Option.Table
                    Case "-dev"
                        act.Fonction = Type_Action.Devis
                        tp = Type_Option.Filtre
                    Case "-cde"
                        act.Fonction = Type_Action.Commande
                        tp = Type_Option.Filtre
                    Case "-fac"
                        act.Fonction = Type_Action.Facture
                        tp = Type_Option.Filtre
                    Case "-soc"
                        act.Fonction = Type_Action.Societes
                        tp = Type_Option.Filtre
                    Case "-par"
                        act.Fonction = Type_Action.Parametres
                        tp = Type_Option.Filtre
                    Case "-new"
                        act.Fonction = Type_Action.Nouveau
                        tp = Type_Option.Filtre
                    Case "-str"
                        act.Fonction = Type_Action.Structures
                        tp = Type_Option.Table
                    Case "-base"
                        act.Fonction = Type_Action.Base
                        tp = Type_Option.Table
                    Case "-host"
                        act.Fonction = Type_Action.Serveur
                        tp = Type_Option.Table
                    Case Else
                        Exit For
                End Select
                ' A code with no colon, such as -new or -par, yields an Action with an empty
                ' option list.
                If commande.Length > 1 Then

                    For num As Integer = 1 To commande.Length - 1
                        optAction.Option_Action = tp
                        optAction.Valeur = commande(num)
                        act.tabOptions.Add(optAction)
                    Next
                End If
                tabAction.Add(act)
            End If

        Next
    End Sub

    ''' <summary>
    ''' Maps each Table option of each -sup argument, in command-line order, to a call on rex: all
    ''' passes empty strings to MAJ_Vidage_Tables, par calls Vidage_Table_Parametres, the short
    ''' codes cde, fac, dev and soc become commande, facture, devis and societe, and any other value
    ''' is passed through unchanged as the first argument.
    ''' </summary>
    Private Sub Suppressions(ByRef rex As Reflex_Client, ByVal tabAction As List(Of Action))
        For Each act As Action In tabAction
            If act.Fonction = Type_Action.Suppression Then
                For Each opt As Opt_Action In act.tabOptions
                    If opt.Option_Action = Type_Option.Table Then
                        If opt.Valeur = "all" Then
                            rex.MAJ_Vidage_Tables("", "", "")
                        ElseIf opt.Valeur = "par" Then
                            rex.Vidage_Table_Parametres("")
                        ElseIf opt.Valeur = "cde" Then
                            rex.MAJ_Vidage_Tables("commande", "", "")
                        ElseIf opt.Valeur = "fac" Then
                            rex.MAJ_Vidage_Tables("facture", "", "")
                        ElseIf opt.Valeur = "dev" Then
                            rex.MAJ_Vidage_Tables("devis", "", "")
                        ElseIf opt.Valeur = "soc" Then
                            rex.MAJ_Vidage_Tables("societe", "", "")
                        Else
                            rex.MAJ_Vidage_Tables(opt.Valeur, "", "")
                        End If

                    End If
                Next
            End If
        Next

    End Sub

End Module

''' <summary>
''' One parsed command-line argument: the action chosen by its code and the values that followed it,
''' in order. Each instance gets its own option list.
''' </summary>
Public Class Action
    Public Fonction As Type_Action
    Public tabOptions As New List(Of Opt_Action)

End Class

''' <summary>
''' Gives derived classes a Clone that copies fields by reflection onto a new instance of the
''' runtime type, which therefore needs a parameterless constructor. Because of DeclaredOnly, only
''' fields declared on the runtime type itself are copied; inherited fields keep whatever the
''' constructor gave them.
''' </summary>
Public Class BaseClasse
    Implements ICloneable
    Public Function Clone() As Object Implements ICloneable.Clone
        Dim copie As Object = Activator.CreateInstance(Me.GetType)

        ' ***************************************************************************************
        ' Copie les champs
        ' ***************************************************************************************
        Dim clone_champs() As Reflection.FieldInfo = copie.GetType.GetFields(Reflection.BindingFlags.Instance Or _
                                                        Reflection.BindingFlags.NonPublic Or _
                                                        Reflection.BindingFlags.DeclaredOnly Or Reflection.BindingFlags.Public Or _
                                                        Reflection.BindingFlags.InvokeMethod)
        Dim champ_depart As Reflection.FieldInfo
        ' i pairs each source field with the field at the same position in clone_champs; both
        ' arrays come from GetFields with the same flags on the same type, and the pairing relies
        ' on their order matching.
        Dim i As Integer = 0
        For Each champ_depart In Me.GetType.GetFields(Reflection.BindingFlags.Instance Or _
                                                        Reflection.BindingFlags.NonPublic Or _
                                                        Reflection.BindingFlags.DeclaredOnly Or Reflection.BindingFlags.Public Or _
                                                        Reflection.BindingFlags.InvokeMethod)
            ' The ICloneable test looks at the field's declared type, not at the runtime type of
            ' the value it holds.
            Dim clone_Interface As Type = champ_depart.FieldType.GetInterface("ICloneable", True)
            ' A field whose type implements ICloneable receives a clone of its value. When that
            ' value is Nothing, the copy keeps its constructor default. Other fields are assigned
            ' as they are, so reference types other than lists and dictionaries end up shared
            ' between original and copy.
            If clone_Interface IsNot Nothing Then
                Dim icln As ICloneable = champ_depart.GetValue(Me)
                If icln IsNot Nothing Then clone_champs(i).SetValue(copie, icln.Clone())
            Else
                clone_champs(i).SetValue(copie, champ_depart.GetValue(Me))
            End If
            ' Variables collection
            Dim enum_Interface As Type = champ_depart.FieldType.GetInterface("IEnumerable", True)
            ' Second pass for fields holding collections, run after the assignment above. Strings
            ' also implement IEnumerable but are neither IList nor IDictionary, so nothing more
            ' happens for them.
            If enum_Interface IsNot Nothing Then
                Dim icln As ICloneable
                Dim enms As IEnumerable = champ_depart.GetValue(Me)
                Dim list_Interface As Type = clone_champs(i).FieldType.GetInterface("IList", True)
                Dim dic_Interface As Type = clone_champs(i).FieldType.GetInterface("IDictionary", True)
                Dim j As Integer = 0
                If list_Interface IsNot Nothing Then
                    Dim v As IList = clone_champs(i).GetValue(copie)
                    ' ajout is True when the copy still holds the very list of the original, e.g.
                    ' after the plain assignment above; a fresh list of the same type is then
                    ' built and every element inserted, cloned where it implements ICloneable.
                    ' Otherwise the copy already owns a list and only cloneable positions are
                    ' overwritten by index, so it must have at least as many items as the
                    ' original.
                    Dim ajout As Boolean = v Is enms
                    If ajout Then v = Activator.CreateInstance(clone_champs(i).FieldType)
                    For Each enm As Object In enms
                        clone_Interface = enm.GetType.GetInterface("ICloneable", True)
                        If clone_Interface IsNot Nothing Then
                            icln = enm
                            If ajout Then v.Insert(j, icln.Clone) Else v(j) = icln.Clone
                        ElseIf ajout Then
                            v.Insert(j, enm)
                        End If
                        j += 1
                    Next
                    clone_champs(i).SetValue(copie, v)

                Else
                    If dic_Interface IsNot Nothing Then
                        Dim k As IDictionary = clone_champs(i).GetValue(copie)
                        ' Same test for dictionaries: a shared instance is replaced by a new one
                        ' of the field's type, then every entry is written under its key, with a
                        ' cloned value where the value implements ICloneable; writing by key
                        ' replaces an existing entry rather than adding a second one.
                        If k Is enms Then k = Activator.CreateInstance(clone_champs(i).FieldType)
                        j = 0
                        For Each enm As DictionaryEntry In enms
                            clone_Interface = enm.Value.GetType.GetInterface("ICloneable", True)
                            If clone_Interface IsNot Nothing Then
                                icln = enm.Value
                                k(enm.Key) = icln.Clone
                            Else
                                k(enm.Key) = enm.Value
                            End If
                            j += 1
                        Next
                        clone_champs(i).SetValue(copie, k)
                    End If
                End If
            End If

            ' Variables collection
            ' ************************
            i += 1
        Next

        Return copie
    End Function
End Class

''' <summary>
''' Configures Lit_Memo for the ADRESSES_DE_LIVRAISON memo of the CLIENTS table with Filtre CODE, a
''' line length of 400 and the eleven-field layout built in Initialise_Format.
''' </summary>
Public Class Lit_Client_Adresses_Livraison
    Inherits Lit_Memo


    Private Tab_Format() As Memo.Info_Memo

    ''' <summary>
    ''' Returns True at once when GetDataTable is already set, without reading again. Otherwise it
    ''' reads through the Prosper connection of the default frmPatch instance and returns True
    ''' unless MyBase.Lecture gives -1; that case and any exception give False.
    ''' </summary>
    Public Overloads Function Lecture(ByVal filtre As String) As Boolean
        Try
            If Not GetDataTable Is Nothing Then Return True
            Me.Connection = frmPatch.Connection_Prosper
            If MyBase.Lecture(filtre) <> -1 Then Return True
        Catch ex As Exception
            Lecture = False
        End Try
    End Function

    Private Sub Initialise_Format()

        ' ReDim with upper bound 10 gives eleven entries. Their widths add up to the line length:
        ' 4×40 + 5 + 2×40 + 3×1 + 152 = 400, matching Long_Ligne.
        ReDim Tab_Format(10)

        Tab_Format(0).Long_Champ = 40
        Tab_Format(0).Nom_Champ = "Raison_Sociale"
        Tab_Format(0).Type_Champ = GetType(System.String)
        Tab_Format(0).blnFiltre = False

        Tab_Format(1).Long_Champ = 40
        Tab_Format(1).Nom_Champ = "Adresse_1"
        Tab_Format(1).Type_Champ = GetType(System.String)
        Tab_Format(1).blnFiltre = False

        Tab_Format(2).Long_Champ = 40
        Tab_Format(2).Nom_Champ = "Adresse_2"
        Tab_Format(2).Type_Champ = GetType(System.String)
        Tab_Format(2).blnFiltre = False

        Tab_Format(3).Long_Champ = 40
        Tab_Format(3).Nom_Champ = "Adresse_3"
        Tab_Format(3).Type_Champ = GetType(System.String)
        Tab_Format(3).blnFiltre = False

        Tab_Format(4).Long_Champ = 5
        Tab_Format(4).Nom_Champ = "Code_Postal"
        Tab_Format(4).Type_Champ = GetType(System.String)
        Tab_Format(4).blnFiltre = False

        Tab_Format(5).Long_Champ = 40
        Tab_Format(5).Nom_Champ = "Ville"
        Tab_Format(5).Type_Champ = GetType(System.String)
        Tab_Format(5).blnFiltre = False

        Tab_Format(6).Long_Champ = 40
        Tab_Format(6).Nom_Champ = "Pays"
        Tab_Format(6).Type_Champ = GetType(System.String)
        Tab_Format(6).blnFiltre = False

        ' Each Boolean flag takes a single character of the line.
        Tab_Format(7).Long_Champ = 1
        Tab_Format(7).Nom_Champ = "Adresse_Livraison"
        Tab_Format(7).Type_Champ = GetType(System.Boolean)
        Tab_Format(7).blnFiltre = False

        Tab_Format(8).Long_Champ = 1
        Tab_Format(8).Nom_Champ = "Adresse_Facturation"
        Tab_Format(8).Type_Champ = GetType(System.Boolean)
        Tab_Format(8).blnFiltre = False

        Tab_Format(9).Long_Champ = 1
        Tab_Format(9).Nom_Champ = "Toujours_Facturer"
        Tab_Format(9).Type_Champ = GetType(System.Boolean)
        Tab_Format(9).blnFiltre = False

        Tab_Format(10).Long_Champ = 152
        Tab_Format(10).Nom_Champ = "Libre"
        Tab_Format(10).Type_Champ = GetType(System.String)
        Tab_Format(10).blnFiltre = False
        ' The base receives the layout as an array produced by VB6.CopyArray and cast back to
        ' Info_Memo().
        MyBase.Set_Tab_Format = CType(VB6.CopyArray(Tab_Format), Memo.Info_Memo())

    End Sub

    ''' <summary>
    ''' Sets Champ, Table, Filtre and Long_Ligne on the base before building the layout; the
    ''' constructor calls it right after the base constructor.
    ''' </summary>
    Private Sub Class_Initialize_Renamed()
        MyBase.Champ = "ADRESSES_DE_LIVRAISON"
        MyBase.Table = "CLIENTS"
        MyBase.Filtre = "CODE"
        MyBase.Long_Ligne = 400
        Call Initialise_Format()
    End Sub

    Public Sub New()
        MyBase.New()
        Class_Initialize_Renamed()

    End Sub
End Class

''' <summary>
''' Same scheme as Lit_Client_Adresses_Livraison, applied to the CONTACTS memo of CLIENTS with
''' 300-character lines and eight fields.
''' </summary>
Public Class Lit_Client_Contacts
    Inherits Lit_Memo


    Private Tab_Format() As Memo.Info_Memo

    ''' <summary>
    ''' Same logic as Lit_Client_Adresses_Livraison.Lecture: an already set GetDataTable gives True
    ''' without reading, -1 from the base or an exception gives False.
    ''' </summary>
    Public Overloads Function Lecture(ByVal filtre As String) As Boolean
        Try
            If Not GetDataTable Is Nothing Then Return True
            Me.Connection = frmPatch.Connection_Prosper
            If MyBase.Lecture(filtre) <> -1 Then Return True
        Catch ex As Exception
            Lecture = False
        End Try
    End Function

    Private Sub Initialise_Format()

        ' Eight entries whose widths sum to 20 + 40 + 3×25 + 60 + 40 + 65 = 300, the Long_Ligne
        ' set in Class_Initialize_Renamed.
        ReDim Tab_Format(7)

        Tab_Format(0).Long_Champ = 20
        Tab_Format(0).Nom_Champ = "Civilité"
        Tab_Format(0).Type_Champ = GetType(System.String)
        Tab_Format(0).blnFiltre = False

        Tab_Format(1).Long_Champ = 40
        Tab_Format(1).Nom_Champ = "Nom"
        Tab_Format(1).Type_Champ = GetType(System.String)
        Tab_Format(1).blnFiltre = False

        Tab_Format(2).Long_Champ = 25
        Tab_Format(2).Nom_Champ = "Telephone"
        Tab_Format(2).Type_Champ = GetType(System.String)

        Tab_Format(3).Long_Champ = 25
        Tab_Format(3).Nom_Champ = "Telecopie"
        Tab_Format(3).Type_Champ = GetType(System.String)
        Tab_Format(3).blnFiltre = False

        Tab_Format(4).Long_Champ = 25
        Tab_Format(4).Nom_Champ = "Portable"
        Tab_Format(4).Type_Champ = GetType(System.String)
        Tab_Format(4).blnFiltre = False

        Tab_Format(5).Long_Champ = 60
        Tab_Format(5).Nom_Champ = "Email"
        Tab_Format(5).Type_Champ = GetType(System.String)
        Tab_Format(5).blnFiltre = False

        Tab_Format(6).Long_Champ = 40
        Tab_Format(6).Nom_Champ = "Remarques"
        Tab_Format(6).Type_Champ = GetType(System.String)
        Tab_Format(6).blnFiltre = False

        Tab_Format(7).Long_Champ = 65
        Tab_Format(7).Nom_Champ = "Libre"
        Tab_Format(7).Type_Champ = GetType(System.String)
        Tab_Format(7).blnFiltre = False

        MyBase.Set_Tab_Format = CType(VB6.CopyArray(Tab_Format), Memo.Info_Memo())

    End Sub

    ''' <summary>
    ''' Sets Champ, Table, Filtre and Long_Ligne, then the layout; runs once from the constructor.
    ''' </summary>
    Private Sub Class_Initialize_Renamed()
        MyBase.Champ = "CONTACTS"
        MyBase.Table = "CLIENTS"
        MyBase.Filtre = "CODE"
        MyBase.Long_Ligne = 300
        Call Initialise_Format()
    End Sub

    Public Sub New()
        MyBase.New()
        Class_Initialize_Renamed()

    End Sub

End Class
