Option Explicit On
Imports System.Reflection
Imports System.ComponentModel

''' <summary>
''' Classe permettant d'auto-documenter les fichiers memos en utilisant des attributs sur
''' les différents attributs des class. Ainsi sur cette class les attibuts indiquent dans un
''' fichier memo à quelle place se situe chaque attribut de la class.
''' </summary>
Public Class Memo_Bloc
    Inherits BaseClasse
    Implements System.IConvertible

    Public Event Lecture_Terminer()

    Private m_tabIndex As New SortedList
    Private m_Chaine As String
    Private m_Est_Initialiser As Boolean = False
    Private m_tabChampLigne(0) As Integer
    ''' <summary>
    ''' Maps a line number to the number of text lines that line used; see
    ''' get_NombreLigne_Saut_Precedent.
    ''' </summary>
    Private m_tabSautLigne As New SortedList(Of Integer, Memo_Struct_Bloc_Repetable)
    Private m_NbLignesLues As Integer = 0
    Private m_mem_Info() As System.Reflection.MemberInfo = Nothing
    ' Numéro de version du document bâtonnet
    Private m_Numero_Version As String

    ''' <summary>
    ''' Character position where the last get_Chaine_Restant call left the cursor.
    ''' </summary>
    Private m_Ix_Depart As Integer = 0
    ''' <summary>
    ''' Line whose text Affecte_Valeurs_Element currently holds; 0 before the first field.
    ''' </summary>
    Private m_Ligne_Cur_Valeur As Integer = 0

    Private m_Type As Type

    ' Pointeur de fonctions de lecture
    Private m_tabFunc As SortedList(Of Memo_Key_Index, [Method]) = Nothing
    Private m_tabProp As SortedList(Of Memo_Key_Index, Proper) = Nothing
    Private m_tabPropI As SortedList(Of Memo_Key_Index, ProperI) = Nothing
    Private m_tabSI As SortedList(Of Memo_Key_Index, MethodSI) = Nothing
    Private m_tabSubSI As SortedList(Of Memo_Key_Index, SubSI) = Nothing
    Private m_tabSubS As SortedList(Of Memo_Key_Index, SubS) = Nothing
    Private m_tabS As SortedList(Of Memo_Key_Index, MethodS) = Nothing


    Private m_DelNumVersion As Proper = Nothing
    Private m_DelCondArret As Proper = Nothing

    ''' <summary>Proprieté publique retournant la chaîne de caractères initialisant cet objet.</summary>
    Public Property Chaine() As String
        Get
            Chaine = m_Chaine
        End Get

        Set(ByVal Value As String)
            ' Setting the text does not move m_Ix_Depart. Lit_Champ_Memo calls Reset first so that
            ' reading starts at position 0.
            m_Chaine = Value
        End Set
    End Property ' Chaine

    ''' <summary>Proprieté publique retournant un booléen indiquant si cet objet est correctement initialisé.</summary>
    Public ReadOnly Property Initialiser() As Boolean
        Get
            Initialiser = m_Est_Initialiser
        End Get
    End Property ' Initialiser

    ''' <summary>Proprieté publique retournant le nombre de lignes lues lors de la lecture de la chaîne de caractère.</summary>
    Public ReadOnly Property Nombre_Lignes_Lues() As Integer
        Get
            Nombre_Lignes_Lues = m_NbLignesLues
        End Get
    End Property ' Nombre_Lignes_Lues

    ''' <summary>Proprieté publique permettant d'obtenir le numero de version du bloc mémo en cours d'interprètation.</summary>
    Public Property Numero_Version() As String
        Get
            Numero_Version = m_Numero_Version
        End Get

        Set(ByVal Value As String)
            m_Numero_Version = Value
        End Set
    End Property

    ''' <date>JANVIER 2005</date>
    ''' <summary>Constructeur de la classe Memo_Bloc, lit la structure de la classe la rangeant dans
    ''' un détionnaire interne pour traitement postèrieur. Tous les attibuts relatifs à l'auto-documantation
    ''' sont lu lors de la construction.</summary>
    Public Sub New()
        ' Me.GetType is the runtime subclass, so the layout read below belongs to the subclass.
        ' Initialise only reads attributes, so it does not depend on the subclass's field
        ' initialisers, which run after this constructor.
        m_Est_Initialiser = False

        ' Garde en mémoire le type de l'objet en cours de construction
        m_Type = Me.GetType

        ' Initialise les tableaux des pointeurs de fonctions
        m_tabFunc = New SortedList(Of Memo_Key_Index, [Method])
        m_tabProp = New SortedList(Of Memo_Key_Index, Proper)
        m_tabPropI = New SortedList(Of Memo_Key_Index, ProperI)
        m_tabSI = New SortedList(Of Memo_Key_Index, MethodSI)
        m_tabSubSI = New SortedList(Of Memo_Key_Index, SubSI)
        m_tabSubS = New SortedList(Of Memo_Key_Index, SubS)
        m_tabS = New SortedList(Of Memo_Key_Index, MethodS)

        ' Initialise la class en scannant les attibuts de celle-ci
        If Initialise() = True Then m_Est_Initialiser = True
    End Sub

    ''' <summary>
    ''' This clears the reading state only. m_tabIndex and the delegate caches stay, so the same
    ''' instance can read another text. Initialiser reports False afterwards, but Lecture does not
    ''' test it.
    ''' </summary>
    Public Overridable Sub Reset()
        ' Réinitialise la liste des lignes sautées
        m_NbLignesLues = 0
        ' Clear this before every reuse, because the step table is keyed by line number and Add
        ' throws on a line already present.
        m_tabSautLigne.Clear()
        m_Ix_Depart = 0
        m_Ligne_Cur_Valeur = 0
        m_Chaine = ""
        m_Est_Initialiser = False
    End Sub

    ''' <date>JANVIER 2005</date>
    ''' <summary>
    ''' Function de lecture de la chaine de caractère. Si aucun paramètre n'est passé, Lecture va lire
    ''' tous les champs de l'objet. Dans le cas ou des champs sont soumis à condition d'affichage,
    ''' Lecture va construire dynamiquement la structure du fichier mémo permettant au paramètre 
    ''' Struct_Element de prendre en compte les champs conditionnels. Le nombre de lignes lues
    ''' (y compris les lignes vides) sera alors retourné.
    ''' </summary>
    ''' <param name="Struct_Element">Structure permettant de lire la chaine de caractère. Si aucune
    ''' structure n'est passée elle est construite dynamiquement pour l'ensemble des champs à lire.
    ''' Permet par exemple de gérer les bloc verrouillés pour ne pas afficher une partie des données.</param>
    ''' <returns> Nombre de lignes lues. Une ligne vide est également comptabilisée. </returns>
    ''' <history>
    ''' 07/02/2007 Utilisation d'un SortedList pour parcourir le fichier mémo.
    ''' </history>
    Public Function Lecture(Optional ByVal p_Struct_Element As Object = Nothing, _
                            Optional ByVal Libere_Ressource As Boolean = False) As Boolean
        Dim i As Integer
        Dim j As Integer
        Dim c_temp As New Memo_Key_Index
        Dim Nb_Lu As Integer

        Try
            ' m_tabChampLigne(j - 1) holds the highest Index declared on line j. Every position is
            ' visited in line order, then column order, and gaps are skipped by the ContainsKey
            ' test.
            For j = 1 To m_tabChampLigne.Length

                For i = 1 To m_tabChampLigne(j - 1)
                    c_temp.Ligne = j
                    c_temp.Index = i

                    If m_tabIndex.ContainsKey(c_temp) Then
                        ' p_Struct_Element is the entry a parent block holds for this block. Its
                        ' Separateur, when not empty, overrides the separator of every field read
                        ' below.
                        Nb_Lu = Lit_Element(CType(p_Struct_Element, Memo_Struct_Index), c_temp)
                    End If

                    If Nb_Lu > 0 Then
                        m_NbLignesLues += Nb_Lu
                    End If

                Next

                ' Nb_Lu still holds the result of the last element read on this line. If the line
                ' has no element, it holds the result from an earlier line. Only that value
                ' decides whether a one-line step is recorded. A -1 from a hidden element neither
                ' counts the line nor records a step.
                If Nb_Lu = 0 Then
                    ' Si aucuns éléments n'ont été trouvé pour la ligne n on la comptabilise quant même
                    ' comme une ligne lue, on garde en mémoire tous les sauts de lignes
                    ' Permet la gestion dans les bloc multiples.
                    m_NbLignesLues += 1
                    Dim smbr As Memo_Struct_Bloc_Repetable
                    smbr.Ligne = j
                    smbr.Nb_Saut = 1
                    ' A line that already has an entry keeps it. Reset empties the table before a
                    ' new read.
                    If Not m_tabSautLigne.ContainsKey(j) Then m_tabSautLigne.Add(j, smbr)
                End If
            Next

            If Libere_Ressource Then
                'empêche que les données mnésiques du bloc se conservent => permet de passer d'un figaro à un autre
                'sans que le bloc ainsi créé lise un 2ème figaro s'il y en a un. Sinon le jeu de case à cocher est affecté.
                m_tabFunc.Clear()
                m_tabProp.Clear()
                m_tabSI.Clear()
                m_tabSubSI.Clear()
                m_tabSubS.Clear()
                m_tabS.Clear()
                m_Chaine = String.Empty
                m_mem_Info = Nothing
                m_tabSautLigne.Clear()
                m_tabIndex.Clear()
            End If
            Lecture = True
            ' Handlers run before Lecture returns. An exception from a handler is caught below and
            ' makes Lecture return False even though every field was assigned.
            RaiseEvent Lecture_Terminer()

        Catch ex As Exception
            Lecture = False
        End Try

    End Function ' Lecture

    ''' <summary>
    ''' Lit un élément de la chaîne de caractère à partir de la structure de lecture passée en paramètre
    ''' ainsi que de l'index de l'élément à lire.
    ''' </summary>
    ''' <param name="p_Struct_Element">Structure de lecture des éléments</param>
    ''' <param name="p_Key_Element">Index indiquant l'élément à lire.</param>
    Private Function Lit_Element(ByVal p_Struct_Element As Memo_Struct_Index, _
                                 ByVal p_Key_Element As Memo_Key_Index) As Integer

        Dim Nb_Lig_lues_local As Integer = 0
        Dim o As Object

        Try
            ' get_ObjetMembre runs before the validation test. A method-backed handler is
            ' therefore already called with an empty value, even for an element that is then
            ' hidden.
            o = get_ObjetMembre(CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index), p_Key_Element)

            If Condition_Validation(CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index), p_Key_Element) Then
                ' L'objet est interprèté comme un sous-bloc ou un membre publique de la classe

                If Not o Is Nothing Then
                    ' Only an instance whose direct base type is Memo_Bloc is read as a sub-block.
                    ' A class deriving from such a subclass falls through to the field-type tests.
                    If o.GetType.BaseType Is GetType(Memo_Bloc) Then
                        ' C'est une propriete dont la séparation est propre à l'objet qu'elle définit
                        Nb_Lig_lues_local = Lit_Champ_Memo(CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index), p_Key_Element)
                    ElseIf CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index).Type_Champ = Type_Champ_Memo.Tableau Then
                        ' C'est une propriete dont la séparation est donnée par le paramètre de la structure
                        Nb_Lig_lues_local = Lit_Tableau(CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index), p_Key_Element, p_Struct_Element.Separateur)
                    ElseIf CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index).Type_Champ = Type_Champ_Memo.Tableau_Ligne Then
                        Nb_Lig_lues_local = Lit_Tableau_Ligne(CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index), p_Key_Element)
                    ElseIf CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index).Type_Champ = Type_Champ_Memo.Tableau_Repeter Then
                        Nb_Lig_lues_local = Lit_Tableau_Repeter(CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index), p_Key_Element, p_Struct_Element.Separateur)
                    Else
                        If Not Affecte_Valeurs_Element(CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index), p_Key_Element, p_Struct_Element.Separateur) Then
                            Throw New Exception("Erreur lors de l'enregistrement de la valeur de l'élément : " & p_Key_Element.Ligne & "," & p_Key_Element.Index)
                        End If
                        Nb_Lig_lues_local = 0
                    End If

                ElseIf CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index).Type_Champ = Type_Champ_Memo.Tableau Then
                    Nb_Lig_lues_local = Lit_Tableau(CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index), _
                                                    p_Key_Element, p_Struct_Element.Separateur)
                ElseIf CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index).Type_Champ = Type_Champ_Memo.Tableau_Ligne Then
                    Nb_Lig_lues_local = Lit_Tableau_Ligne(CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index), p_Key_Element)
                ElseIf CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index).Type_Champ = Type_Champ_Memo.Tableau_Repeter Then
                    Nb_Lig_lues_local = Lit_Tableau_Repeter(CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index), p_Key_Element, p_Struct_Element.Separateur)
                Else
                    ' Simple propriete
                    If Not Affecte_Valeurs_Element(CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(p_Key_Element)), Memo_Struct_Index), p_Key_Element, p_Struct_Element.Separateur) Then
                        Throw New Exception("Erreur lors de l'enregistrement de la valeur de l'élément : " & p_Key_Element.Ligne.ToString & "," & p_Key_Element.Index.ToString)
                    End If
                    Nb_Lig_lues_local = 0
                End If
            Else
                ' La condition de validation n'est pas remplie : l'élément n'est pas affiché
                Nb_Lig_lues_local = -1
            End If

            ' Return values are -1 for a hidden element, 0 for a plain field or a failed read, 1
            ' for a single-line table, and n for the lines taken by a block or a line table. Only
            ' the hidden case and counts above 1 are recorded, and the first record for a line is
            ' kept.
            If Nb_Lig_lues_local > 1 Then
                Dim str As Memo_Struct_Bloc_Repetable
                str.Ligne = p_Key_Element.Ligne
                str.Nb_Saut = Nb_Lig_lues_local
                If Not m_tabSautLigne.ContainsKey(p_Key_Element.Ligne) Then m_tabSautLigne.Add(p_Key_Element.Ligne, str)
            ElseIf Nb_Lig_lues_local = -1 Then
                Dim str As Memo_Struct_Bloc_Repetable
                str.Ligne = p_Key_Element.Ligne
                str.Nb_Saut = 0
                If Not m_tabSautLigne.ContainsKey(p_Key_Element.Ligne) Then m_tabSautLigne.Add(p_Key_Element.Ligne, str)
            End If
        Catch ex As Exception
            ' Any failure reports 0, including a False from Affecte_Valeurs_Element turned into
            ' the exception above. Lecture treats 0 like a plain field, so one bad value does not
            ' stop the record.
            Lit_Element = 0
            Exit Function
        End Try

        Lit_Element = Nb_Lig_lues_local

    End Function ' Lit_Element

    ''' <summary>
    ''' Lit les champs en tableau. Attention la séparation des champs dans le tableau est soit
    ''' une propriete de l'attribut Separateur.Separateur des champs, soit le paramètre p_Separateur
    ''' </summary>
    ''' <param name="p_Struct_Element">Structure de la classe lue en tableau</param>
    ''' <param name="p_Key_Element">Clef de l'élément de la classe lue en tableau.</param>
    ''' <param name="p_Separateur">Séparateur des champs du tableau.</param>
    ''' <returns>Integer indiquant le nombre de ligne lues.</returns>
    Private Function Lit_Tableau(ByVal p_Struct_Element As Memo_Struct_Index, _
                                 ByVal p_Key_Element As Memo_Key_Index, _
                                 ByVal p_Separateur As String) As Integer

        Dim iDx As Integer
        Dim Chaine_Travail As String
        Dim temp() As String
        Dim o() As Object
        Dim Nb_ligne_Lue As Integer

        Try
            ' Traite le cas particulier ou l'objet est un tableau, il y a deux possibilités :
            ' 1. Le tableau est implémenté comme un délégué permettant de sauvegarder l'information
            ' 2. Le tableau est implémenté comme une propriété
            ' Dans ce cas on utilise le délégué pour affecter l'information
            Nb_ligne_Lue = 0
            Nb_ligne_Lue = get_NombreLigne_Saut_Precedent(p_Key_Element.Ligne)
            ' Only the current line is split, so a table read this way cannot continue on the next
            ' line.
            Chaine_Travail = get_Chaine_Restant(m_Chaine, Nb_ligne_Lue, True, True)

            If p_Separateur <> "" Then
                temp = Split(Chaine_Travail, p_Separateur)
            Else
                temp = Split(Chaine_Travail, p_Struct_Element.Separateur)
            End If

            Dim proper As SubSI
            proper = Nothing

            If m_tabSubSI.ContainsKey(p_Key_Element) Then
                m_tabSubSI.TryGetValue(p_Key_Element, proper)
            End If

            ' The handler gets each piece with its 1-based position: "A;B;C" split on ";" gives
            ' ("A", 1), ("B", 2), ("C", 3). The handler is taken from m_tabSubSI when cached;
            ' otherwise it is called by name, and private methods are included.
            For iDx = 1 To temp.Length
                ReDim o(1)
                o(0) = temp(iDx - 1)
                o(1) = iDx
                If Not proper Is Nothing Then
                    proper.Invoke(temp(iDx - 1), iDx)
                Else
                    m_Type.InvokeMember(p_Struct_Element.Propritete_Associee, BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.InvokeMethod, Nothing, Me, o)
                End If
            Next

        Catch ex As Exception
            ' The original exception is replaced by one naming the field. Lit_Element catches it
            ' and returns 0.
            Throw New Exception("Erreur lors du traitement du tableau :  " & p_Struct_Element.Nom_Champ)
        End Try

        ' The table counts as one line whatever its number of pieces.
        Lit_Tableau = 1

    End Function ' Lit_Tableau

    ''' <summary>
    ''' Lit les champs en tableau. La séparation des champs dans le tableau est soit
    ''' une propriete de l'attribut Separateur.Separateur des champs, soit le paramètre p_Separateur.
    ''' Le nombre de répétitions est donné par la propriété de condition.
    ''' </summary>
    ''' <param name="p_Struct_Element">Structure de la classe lue en tableau</param>
    ''' <param name="p_Key_Element">Clef de l'élément de la classe lue en tableau.</param>
    ''' <param name="p_Separateur">Séparateur des champs du tableau.</param>
    ''' <returns>Integer indiquant le nombre de ligne lues.</returns>
    Private Function Lit_Tableau_Repeter(ByVal p_Struct_Element As Memo_Struct_Index, _
                                         ByVal p_Key_Element As Memo_Key_Index, _
                                         ByVal p_Separateur As String) As Integer

        Dim Chaine_Travail As String
        Dim iDx As Integer
        Dim jDx As Integer = 1
        Dim Nb_Repet As Integer = 0
        Dim Nb_ligne_Lue As Integer
        Dim temp() As String
        Dim tabl_temp() As Object
        Dim resultat As Object
        Dim o() As Object

        Try
            ' Traite le cas particulier ou l'objet est un tableau, il y a deux possibilités :
            ' 1. Le tableau est implémenté comme un délégué permettant de sauvegarder l'information
            ' 2. Le tableau est implémenté comme une propriété
            ' Dans ce cas on utilise le délégué pour affecter l'information
            Nb_ligne_Lue = get_NombreLigne_Saut_Precedent(p_Key_Element.Ligne)
            Chaine_Travail = get_Chaine_Restant(m_Chaine, Nb_ligne_Lue, True, True)

            ' Récupère le nombre de répétition du tableau.
            ReDim o(-1)
            ' The repeat count comes from a public property or parameterless function. Any result
            ' that is not an Integer leaves the count at 0, and nothing is assigned.
            resultat = m_Type.InvokeMember(p_Struct_Element.Condition, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.InvokeMethod Or BindingFlags.GetProperty, Nothing, Me, Nothing)

            If Not resultat Is Nothing AndAlso TypeOf resultat Is Integer Then
                Nb_Repet = CType(resultat, Integer)
            End If

            If p_Separateur <> "" Then
                temp = Split(Chaine_Travail, p_Separateur)
            Else
                temp = Split(Chaine_Travail, p_Struct_Element.Separateur)
            End If

            For jDx = 1 To Nb_Repet

                For iDx = 1 To p_Struct_Element.Longueur

                    ReDim tabl_temp(2)
                    ' Pieces are taken in groups of Longueur per repetition. Example: with
                    ' Longueur 3, the first column of the second repetition is piece 3, counting
                    ' from 0. The handler gets (value, column 1 to Longueur, repetition 1 to
                    ' Nb_Repet). A line with fewer than Nb_Repet times Longueur pieces throws,
                    ' which surfaces as the error below.
                    tabl_temp(0) = temp(iDx - 1 + (jDx - 1) * p_Struct_Element.Longueur)
                    tabl_temp(1) = iDx
                    tabl_temp(2) = jDx

                    m_Type.InvokeMember(p_Struct_Element.Propritete_Associee, BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.InvokeMethod, Nothing, Me, tabl_temp)
                Next
            Next

        Catch ex As Exception
            Throw New Exception("Erreur lors du traitement du tableau :  " & p_Struct_Element.Nom_Champ)
        End Try

        Lit_Tableau_Repeter = 1

    End Function ' Lit_Tableau_Repeter

    ''' <summary>permet de lire un tableau ligne par ligne</summary>
    ''' <remarks>
    ''' chaque fois donc que l'on évalue un bloc à lire, on souhaite calculer la
    ''' différence avec l'index de la ligne précédente soit un premier ecart (e1) s'il n'y a pas de 
    ''' blocs répétables avant? si les blocs précédents sont sur une ligne chacun les uns
    ''' après les autres alors (e1=1)
    ''' </remarks>
    Private Function Lit_Tableau_Ligne(ByVal p_Struct_Element As Memo_Struct_Index, _
                                       ByVal p_Key_Element As Memo_Key_Index) As Integer

        Dim iDx As Integer
        Dim Chaine_Travail As String
        Dim ligne_Traitee As String = ""
        Dim retour_ligne As Integer
        Dim Nb_Repet_Local As Integer = 0
        Dim tabl_temp() As Object
        Dim resultat As Object
        Dim Nb_ligne_Lue As Integer
        Dim ChaineRestante As String

        Try
            ' Traite le cas particulier ou l'objet est un tableau, il y a deux possibilités :
            ' 1. Le tableau est implémenté comme un délégué permettant de sauvegarder l'information
            ' 2. Le tableau est implémenté comme une propriété
            ' Dans ce cas on utilise le délégué pour affecter l'information
            Nb_ligne_Lue = 0

            ' Lit la ligne n+1, les lignes n+1...n+x peuvent être des lignes de poursuivre utilisées
            ' pour des affichages conditionnels ou pour simplifier les sauts de page de impression donc
            ' il faut intégrer toute la partie de la ligne comme cela le prochaine saut correspondra à la ligne
            ' courante
            Nb_ligne_Lue = get_NombreLigne_Saut_Precedent(p_Key_Element.Ligne)
            ' Unlike the other tables, the text runs from the current line to the end of the
            ' record, with one row per line.
            Chaine_Travail = get_Chaine_Restant(m_Chaine, Nb_ligne_Lue, True, False)

            ' The row count is the Integer returned by Condition when that is set, and 0 if the
            ' member returns anything else. Otherwise the count is Longueur. Longueur stays at -1
            ' when no Attribut_Longueur was given, and then no row is read.
            If p_Struct_Element.Condition <> "" Then
                ' Récupère le nombre de répétition du tableau.
                tabl_temp = New Object() {}

                resultat = m_Type.InvokeMember(p_Struct_Element.Condition, BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.GetProperty, Nothing, Me, Nothing)

                If Not resultat Is Nothing Then
                    If TypeOf resultat Is Integer Then Nb_Repet_Local = CType(resultat, Integer)
                End If
            Else
                ' Pas de condition donc pas de ligne répétable, le tableau a donc la dimension du membre
                ' de l'objet
                Nb_Repet_Local = p_Struct_Element.Longueur
            End If

            Dim proper As SubSI
            proper = Nothing

            If m_tabSubSI.ContainsKey(p_Key_Element) Then
                m_tabSubSI.TryGetValue(p_Key_Element, proper)
            End If

            ChaineRestante = Chaine_Travail

            For iDx = 0 To Nb_Repet_Local - 1
                retour_ligne = ChaineRestante.IndexOf(CChar(vbCr), 0)

                If retour_ligne >= 0 Then
                    'c'est la ligne en cours de traitement dans le tableau
                    ligne_Traitee = ChaineRestante.Substring(0, retour_ligne)
                Else
                    ligne_Traitee = ChaineRestante
                End If

                'Enregistre la valeur
                tabl_temp = New Object() {ligne_Traitee, iDx}

                ' Rows are numbered from 0 here, while Lit_Tableau numbers pieces from 1.
                If Not proper Is Nothing Then
                    proper.Invoke(ligne_Traitee, iDx)
                Else
                    m_Type.InvokeMember(p_Struct_Element.Propritete_Associee, BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.InvokeMethod, Nothing, Me, tabl_temp)
                End If

                ' This moves past the CR and the character after it, so each row is expected to
                ' end with CR LF.
                ChaineRestante = ChaineRestante.Substring(retour_ligne + 2, ChaineRestante.Length - retour_ligne - 2)
            Next

        Catch ex As Exception
            Throw New Exception("Erreur lors du traitement du tableau :  " & p_Struct_Element.Nom_Champ)
        End Try

        ' The row count is returned as the number of lines used. Lit_Element records it as the
        ' step to the next line when it is above 1.
        Lit_Tableau_Ligne = Nb_Repet_Local

    End Function ' Lit_Tableau_Ligne

    ''' <summary>
    ''' Returns False only when Condition_Validation and Validateur are both set, the member returns
    ''' a value, and the comparison named by Operateur fails. A member returning Nothing, an empty
    ''' attribute, or any other operator, including "&lt;", lets the element through.
    ''' </summary>
    Private Function Condition_Validation(ByVal p_Struct_Element As Memo_Struct_Index, _
                                          ByVal p_Key_Element As Memo_Key_Index) As Boolean

        If p_Struct_Element.Condition_Validation <> "" AndAlso p_Struct_Element.Validateur <> "" Then

            Dim propV As Object
            Dim valeur As String
            Dim strTemp As Memo_Struct_Index

            strTemp = New Memo_Struct_Index
            strTemp.Propritete_Associee = p_Struct_Element.Condition_Validation
            strTemp.Type_Champ = Type_Champ_Memo.Multi_Ligne
            ' The member is looked up as Multi_Ligne. When it is a method, it is called with an
            ' empty string and cached in m_tabS under this element's key.
            propV = get_ObjetMembre(strTemp, p_Key_Element)

            If Not propV Is Nothing Then

                valeur = propV.ToString
                ' Left-padding with zeros makes the string comparisons order numbers up to the
                ' length of Validateur. For example, value 7 against "10" compares "07" with "10".
                ' A value longer than Validateur gives StrDup a negative count, which throws;
                ' Lit_Element then returns 0.
                valeur = StrDup(p_Struct_Element.Validateur.Length - valeur.Length, "0") & valeur

                If p_Struct_Element.Operateur = "=" Then
                    If valeur <> p_Struct_Element.Validateur Then Return False
                ElseIf p_Struct_Element.Operateur = ">" Then
                    If valeur <= p_Struct_Element.Validateur Then Return False
                ElseIf p_Struct_Element.Operateur = ">=" Then
                    If valeur < p_Struct_Element.Validateur Then Return False
                ElseIf p_Struct_Element.Operateur = "<=" Then
                    If valeur > p_Struct_Element.Validateur Then Return False
                ElseIf p_Struct_Element.Operateur = "<>" Then
                    If valeur = p_Struct_Element.Validateur Then Return False
                End If
            End If

        End If

        Return True

    End Function

    ''' <summary>
    ''' Teste la condition d'arret de la lecture des blocs répétables.
    ''' </summary>
    ''' <param name="p_Struct_Element">Structure lue</param>
    ''' <param name="p_Memo">Bloc memo</param>
    ''' <returns>True si la condition d'arret est vrai False sinon.</returns>
    Private Function Condition_Arret(ByVal p_Struct_Element As Memo_Struct_Index, ByVal p_Memo As Memo_Bloc) As Boolean

        ' Returns True only when Condition_Arret and Valeur_Arret are both set and the member
        ' value matches Operateur_Arret. With Condition_Objet the member is read from the
        ' occurrence just read (p_Memo); otherwise it is read from this block.
        Dim result As Object = Nothing
        Dim propI As System.Reflection.PropertyInfo

        ' Si l'attribut existe
        If p_Struct_Element.Condition_Arret <> "" And p_Struct_Element.Valeur_Arret <> "" Then

            ' Test si la proprite en cours est une methode bien formée ou si elle est dans une table
            ' de fonctions.
            ' Le délégué en cache n'est réutilisé que s'il est lié à l'objet à tester.
            If Not m_DelCondArret Is Nothing AndAlso Not m_DelCondArret.Target Is If(p_Struct_Element.Condition_Objet, p_Memo, Me) Then
                m_DelCondArret = Nothing
            End If
            If m_DelCondArret Is Nothing Then
                ' Test sur la validite de la methode
                If p_Struct_Element.Condition_Objet Then
                    ' C'est l'objet du bloc itérable qui doit accéder à la condition d'arret

                    If Not m_DelCondArret Is Nothing Then
                        result = m_DelCondArret.Invoke
                    Else
                        Try
                            Dim type() As Type = {}
                            propI = p_Memo.GetType.GetProperty(p_Struct_Element.Condition_Arret, _
                                               BindingFlags.DeclaredOnly Or _
                                               BindingFlags.Instance Or _
                                               BindingFlags.Public Or _
                                               BindingFlags.NonPublic Or _
                                               BindingFlags.GetProperty)

                            ' Test le type de la proprieté
                            If propI.PropertyType Is GetType(System.Int32) Then
                                ' Int32 properties are read by reflection on each call. Other
                                ' property types are bound once into m_DelCondArret.
                                result = p_Memo.GetType.InvokeMember(p_Struct_Element.Condition_Arret, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.InvokeMethod Or BindingFlags.GetProperty, Nothing, p_Memo, Nothing)
                            Else
                                ' Cree le delegue permettant d'acceder à la condition d'arret
                                m_DelCondArret = CType([Delegate].CreateDelegate(GetType(Proper), p_Memo, propI.GetGetMethod()), Proper)
                                result = Me.m_DelCondArret.Invoke()
                            End If

                        Catch ex As Exception
                            ' Ce doit etre une methode c'est donc assez lent.
                            result = p_Memo.GetType.InvokeMember(p_Struct_Element.Condition_Arret, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.InvokeMethod Or BindingFlags.GetProperty, Nothing, p_Memo, Nothing)
                        End Try

                    End If
                Else
                    ' C'est sur l'objet courant que doit se faire la condition d'arret
                    ' Pour augmenter les perf. de lecture de longs fichiers les conditions sont stockées
                    ' dans une table d'objet Delegate.
                    If Not m_DelCondArret Is Nothing Then
                        result = m_DelCondArret
                    Else
                        Try
                            Dim type() As Type = {}

                            propI = m_Type.GetProperty(p_Struct_Element.Condition_Arret, _
                                               BindingFlags.DeclaredOnly Or _
                                               BindingFlags.Instance Or _
                                               BindingFlags.Public Or _
                                               BindingFlags.NonPublic Or _
                                               BindingFlags.GetProperty)

                            ' Test le type de la proprieté
                            If propI.PropertyType Is GetType(System.Int32) Then
                                result = m_Type.InvokeMember(p_Struct_Element.Condition_Arret, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.InvokeMethod Or BindingFlags.GetProperty, Nothing, Me, Nothing)
                            Else
                                ' Cree le délégué permettant d'acceder à la condition d'arret
                                m_DelCondArret = CType([Delegate].CreateDelegate(GetType(Proper), Me, propI.GetGetMethod()), Proper)
                                result = m_DelCondArret.Invoke()
                            End If

                        Catch ex As Exception
                            ' Ce doit etre une methode c'est donc assez lent
                            result = m_Type.InvokeMember(p_Struct_Element.Condition_Arret, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.InvokeMethod Or BindingFlags.GetProperty, Nothing, Me, Nothing)
                        End Try
                    End If
                End If
            Else
                result = m_DelCondArret.Invoke()
            End If

            ' All comparisons are on strings, so numbers compare by their characters: "10" < "9"
            ' is True. An operator not listed below never stops the loop.
            If Not result Is Nothing Then

                ' Type de la proprieté associee par rapport à la valeur arrêt
                Select Case p_Struct_Element.Operateur_Arret
                    Case "="
                        If result.ToString = p_Struct_Element.Valeur_Arret Then Return True
                    Case "<"
                        If result.ToString < p_Struct_Element.Valeur_Arret Then Return True
                    Case ">"
                        If result.ToString > p_Struct_Element.Valeur_Arret Then Return True
                    Case "<="
                        If result.ToString <= p_Struct_Element.Valeur_Arret Then Return True
                    Case ">="
                        If result.ToString >= p_Struct_Element.Valeur_Arret Then Return True
                    Case "<>"
                        If result.ToString <> p_Struct_Element.Valeur_Arret Then Return True
                End Select

            End If

        End If

        Return False

    End Function ' Condition_Arret

    ''' <summary>
    ''' Lit une sous-class. Les étapes de la lecture sont :
    ''' - Créer une nouvelle instance de l'objet.
    ''' - X1 = Calcul du nombre de ligne à lire
    ''' - Si X1 = 0 alors retour d'un code d'erreur
    ''' - Sinon X2 = INF ( X1 / Taille_Bloc )
    ''' - Pour I = 1 -> X2
    ''' - Calcul du nombre de lignes de l'occurance du bloc.
    ''' - Test de la condition d'arrêt
    ''' - Si condition d'arret vrai alors return SuccÈs
    ''' - Affecte la ligne n + Nombre de lignes de l'occurence du bloc.
    ''' - Lecture de la ligne de l'instance du bloc.
    ''' - Affection du délégué de propriétés ( resultat de la lecture )
    ''' - n = nombre de lignes de l'instance courante
    ''' - Fin Boucle
    ''' </summary>
    ''' <param name="p_Struct_Element">Structure de la sous-class à lire.</param>
    ''' <param name="p_Key_Element">Clef de l'élément de la class lu.</param>
    ''' <returns>Integer indiquant le nombre de lignes lus.</returns>
    Private Function Lit_Champ_Memo(ByVal p_Struct_Element As Memo_Struct_Index, _
                                    ByVal p_Key_Element As Memo_Key_Index) As Integer

        Dim iDx As Integer ' iDx premier incrémental de boucle
        Dim jDx As Integer ' jDx deuxième incrémental de boucle
        Dim Nb_ligne_lues As Integer
        Dim Chaine_Locale As String
        Dim temp As Memo_Bloc   ' variable temporaire de lecture
        Dim Nbb_Repet As Integer
        Dim resultat As Object
        Dim p As Object

        p = get_ObjetMembre(p_Struct_Element, p_Key_Element)

        ' Convert.ChangeType calls this class's IConvertible.ToType, which returns Me. A Standard
        ' block declared with an instance is therefore filled in place. Otherwise a new instance
        ' of the type from Attribut_Structure is created. With And, both sides are evaluated, so a
        ' Nothing member throws here and Lit_Element returns 0.
        If p.GetType.BaseType Is GetType(Memo_Bloc) And p_Struct_Element.Type_Bloc = Type_Bloc_Memo.Standard Then
            'ligne suivante permet de garder l'identité d'un bloc déclaré instancié
            temp = DirectCast(System.Convert.ChangeType(p, p.GetType()), Memo_Bloc)
        Else
            temp = DirectCast(Activator.CreateInstance(p_Struct_Element.Struct), Memo_Bloc)
        End If

        If p_Struct_Element.Type_Bloc = Type_Bloc_Memo.Standard Then
            'gère le bloc standard seul=> ajoute1 ligne à la ligne du bloc
            Nb_ligne_lues = 0
            Nb_ligne_lues = get_NombreLigne_Saut_Precedent(p_Key_Element.Ligne)
            ' The child gets the text from the current line to the end, and its own cursor starts
            ' at 0. Only its Nombre_Lignes_Lues tells this block how far it went.
            temp.Reset()
            temp.m_Chaine = get_Chaine_Restant(m_Chaine, Nb_ligne_lues, True, False)

            temp.Numero_Version = Numero_Version
            ' This field's entry is passed down, so its Separateur overrides the separators of the
            ' child's fields.
            temp.Lecture(p_Struct_Element, False)
            iDx = iDx + temp.Nombre_Lignes_Lues
            ' Uniquement gardé pour la gestion des blocs standard dans les blocs repetables
            If temp.Nombre_Lignes_Lues > 1 Then

                Dim str As Memo_Struct_Bloc_Repetable
                str.Ligne = p_Struct_Element.Ligne
                str.Nb_Saut = temp.Nombre_Lignes_Lues
                ' This record lets the next line of this block step past every line the child
                ' used. For example, a child that read 3 lines records 3, and the next line starts
                ' 3 lines further on.
                m_tabSautLigne.Add(p_Key_Element.Ligne, str)
            End If
        Else
            ' C'est un Bloc_Répétable
            'Un bloc répétable (soit une ligne ou+), mesuré par son nombre d'occurences
            If p_Struct_Element.Type_Bloc = Type_Bloc_Memo.Repetable_Fixe Then
                'Les bloc répétable à taille fixe ont un nombre d'occurences donné par la longueur
                Nbb_Repet = p_Struct_Element.Longueur
            ElseIf p_Struct_Element.Type_Bloc = Type_Bloc_Memo.Repetable Then
                'Les blocs répétable à taille variable ont en plus la condition de répétition dans leur Paramètre "condition"
                resultat = m_Type.InvokeMember(p_Struct_Element.Condition, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.GetProperty, Nothing, Me, Nothing)

                ' Repetable reads its count from a public Integer property named by
                ' Attribut_Condition_Repetition, while Repetable_Fixe takes Longueur. Any other
                ' Type_Bloc, or a result that is not an Integer, leaves the count at 0.
                If Not resultat Is Nothing AndAlso TypeOf resultat Is Integer Then
                    Nbb_Repet = CType(resultat, Integer)
                End If
            End If
            iDx = 0

            ' A count of 0 returns -1, which Lit_Element records as a step of 0, so the block
            ' takes no text.
            If Nbb_Repet = 0 Then
                'Nb d'occurences = 0, on arrête de traiter les occurences suivantes du bloc
                Return -1
            End If

            'traitement des blocs répétables
            Dim C As MethodSM = Nothing
            Dim temp2 As Memo_Bloc = Nothing
            ' One reader instance is reused for every occurrence and Reset before each one. It has
            ' the runtime type of the declared member, not the type from Attribut_Structure.
            temp2 = DirectCast(Activator.CreateInstance(p.GetType()), Memo_Bloc)
            Dim nbl_lues As Integer = 0
            Dim ligne_init As Integer = 0
            ligne_init = get_NombreLigne_Saut_Precedent(p_Key_Element.Ligne)
            ' Moving ligne_init lines from the saved cursor brings this block's text to its first
            ' occurrence.
            Chaine_Locale = get_Chaine_Restant(m_Chaine, ligne_init, True, False)

            For jDx = 0 To Nbb_Repet - 1

                ' Running out of text ends the block with -1, even when fewer than Nbb_Repet
                ' occurrences were read. Occurrences already handed over stay assigned.
                If Chaine_Locale.Trim.Length = 0 Then
                    Return -1
                End If

                temp2.Reset()
                temp2.Chaine = Chaine_Locale
                temp2.Numero_Version = Numero_Version
                temp2.Lecture(p_Struct_Element, False)
                'test de la condition d'arret
                If Condition_Arret(p_Struct_Element, temp2) Then
                    ' The stop test runs on the occurrence just read, so the occurrence that meets
                    ' the condition is never handed to the handler.
                    Return 0
                End If

                ' Each occurrence is handed over as a shallow MemberwiseClone, so the next Reset and
                ' Lecture on temp2 do not overwrite the fields it holds.
                Dim occurrence As Memo_Bloc = CType(temp2.MemberwiseClone, Memo_Bloc)
                'on passe la valeur de l'index de traitement en plus de l'objet
                Dim paramIndexedLect As Object
                paramIndexedLect = New Object() {jDx.ToString, occurrence}

                'la première fois on crée le délégué
                If C Is Nothing Then
                    Try
                        Dim types(1) As Type
                        types(0) = GetType(String) : types(1) = GetType(Memo_Bloc)
                        Dim method As MethodInfo = m_Type.GetMethod(p_Struct_Element.Propritete_Associee,
                            BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.InvokeMethod Or BindingFlags.GetProperty, Nothing,
                            CallingConventions.HasThis Or CallingConventions.Standard, types, Nothing)

                        ' Copie l'objet, attention une instance de delegue ne peut etre copié.
                        C = CType([Delegate].CreateDelegate(GetType(MethodSM), Me, method), MethodSM)
                        ' Collections held in the occurrence's fields stay shared with temp2. The
                        ' first argument is the 0-based occurrence number as text, such as "0" or "1".
                        C.Invoke(jDx.ToString, occurrence)

                    Catch ex As Exception
                        ' When the handler cannot be bound as MethodSM, C stays Nothing. Every
                        ' later occurrence then tries the bind again before calling by name.
                        m_Type.InvokeMember(p_Struct_Element.Propritete_Associee, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.InvokeMethod Or BindingFlags.GetProperty, Nothing, Me, paramIndexedLect)
                    End Try
                Else
                    C.Invoke(jDx.ToString, occurrence)
                End If

                iDx += temp2.Nombre_Lignes_Lues
                nbl_lues = temp2.Nombre_Lignes_Lues

                ' Each call starts from the cursor left by the previous one, so passing the last
                ' occurrence's line count moves to the next occurrence. Example: occurrences of 2
                ' and 3 lines start at offsets 0, 2 and 5 from the block's first line.
                If jDx < Nbb_Repet - 1 Then
                    'les sauts de ligne sont comptabilisés
                    Chaine_Locale = get_Chaine_Restant(m_Chaine, nbl_lues, True, False)
                Else
                    'dernier tour
                    If nbl_lues > 0 Then
                        Dim str As Memo_Struct_Bloc_Repetable
                        str.Ligne = p_Struct_Element.Ligne
                        str.Nb_Saut = nbl_lues
                        m_tabSautLigne.Add(p_Key_Element.Ligne, str)
                    End If
                End If
            Next
        End If

        ' La lecture a simule la structure du fichier memo en cours.
        Lit_Champ_Memo = iDx

    End Function ' Lit_Champ_Memo

    ''' <summary>
    ''' Permet de compter le nombre de lignes véritables contenu dans le fichier
    ''' après la p_Nb_Lignes à un fichier mémo et retourne le 
    ''' complément de la chaine de caractère en supprimant le premier bout, et le retour.
    ''' </summary>
    ''' <param name="p_Chaine">Chaine de caractère contenant le fichier du bloc mémo.</param>
    ''' <param name="p_Nb_Lignes">Nombre de lignes véritables restant dans la chaine
    ''' de caractères non lue par le fichier mémo.</param>
    ''' <param name="p_Bln_Depart">True : la recherche commence à partir de l'index de
    ''' départ. False : la recherche commence au début de la chaine.</param>
    ''' <param name="p_Ligne_Unique">Default False.<br/>
    ''' - Si True : la chaine de caractère renvoyée s'arrete à la fin de la ligne<br/>
    ''' - Si False : les p_Nb_Lignes sont retournées</param>
    ''' <returns>Chaine de caractère contenant le reste du fichier mémo.</returns>
    Private Function get_Chaine_Restant(ByVal p_Chaine As String, _
                                        ByVal p_Nb_Lignes As Integer, _
                                        Optional ByVal p_Bln_Depart As Boolean = False, _
                                        Optional ByVal p_Ligne_Unique As Boolean = False) As String

        Dim i_Ix_locale As Integer
        Dim i_Lig As Integer
        Dim i_Ix_Retour As Integer
        Dim s_Chaine_Retour As String

        ' This reads with a cursor. m_Ix_Depart keeps the position where the previous call
        ' stopped. With p_Bln_Depart True, p_Nb_Lignes counts line ends from that position, not
        ' from the start of the text. Fields must therefore be read in increasing line order, and
        ' every call moves the cursor for all later reads on this instance.
        If p_Bln_Depart Then
            i_Ix_locale = m_Ix_Depart
        Else
            i_Ix_locale = 0
        End If

        If i_Ix_locale < 0 Then i_Ix_locale = 0
        i_Ix_Retour = 0
        s_Chaine_Retour = ""

        Try
            ' Each pass moves past one line end. CR LF is an ordinary end and puts the position
            ' after the LF. An LF just before the CR leaves the position on that CR. Example: in
            ' "A" CR LF "B" CR LF "C", starting at 0 with one line, the position becomes 3. With
            ' p_Ligne_Unique the result is "B"; without it the result is "B" CR LF "C".
            For i_Lig = 0 To p_Nb_Lignes - 1

                i_Ix_Retour = p_Chaine.IndexOf(CChar(vbCr), i_Ix_locale)

                If i_Ix_Retour >= 0 Then

                    If p_Chaine.Length > i_Ix_Retour + 1 Then

                        If p_Chaine.Substring(i_Ix_Retour + 1).ToCharArray()(0) = ControlChars.Lf Then

                            s_Chaine_Retour = p_Chaine.Substring(i_Ix_locale, i_Ix_Retour - i_Ix_locale) & " "
                            ' On supprime le premier caractère autre que le vbLf (qui est une suite conditionnelle)
                            i_Ix_locale = i_Ix_Retour + 2

                        ElseIf i_Ix_Retour > 0 Then

                            If m_Chaine.Substring(i_Ix_Retour - 1).ToCharArray()(0) = ControlChars.Lf Then
                                ' Dans le cas ou on a directement LfCr c'est un commentaire multi ligne
                                s_Chaine_Retour = p_Chaine.Substring(i_Ix_locale, i_Ix_Retour - i_Ix_locale - 1) & " "
                                i_Ix_locale = i_Ix_Retour
                            End If
                        End If
                    ElseIf i_Ix_Retour > 0 Then
                        If p_Chaine.Substring(i_Ix_Retour - 1).ToCharArray()(0) = ControlChars.Lf Then
                            s_Chaine_Retour = p_Chaine.Substring(i_Ix_locale, i_Ix_Retour - i_Ix_locale - 1) & " "
                            ' The loop variable is assigned below, which ends the For loop after
                            ' this pass. An LF CR at the very end of the text therefore stops the
                            ' walk.
                            i_Ix_locale = i_Ix_Retour
                            ' Ligne forcee à etre la derniere
                            i_Lig = p_Nb_Lignes
                        End If
                    End If
                Else 'plus aucun carriage return
                    ' With no line end left, the position stays where it is. Asking for more lines
                    ' than remain leaves the cursor on the last line.
                    s_Chaine_Retour = p_Chaine.Substring(i_Ix_locale, p_Chaine.Length - i_Ix_locale)
                End If
            Next

            ' The cursor is saved before the single-line cut. The next call therefore starts at
            ' the beginning of the line returned here, not after it.
            m_Ix_Depart = i_Ix_locale

            If p_Ligne_Unique Then ' Si Unique alors on analyse que la ligne
                i_Ix_Retour = p_Chaine.IndexOf(CChar(vbCr), i_Ix_locale)

                If i_Ix_Retour >= 0 Then
                    s_Chaine_Retour = p_Chaine.Substring(i_Ix_locale, i_Ix_Retour - i_Ix_locale)
                Else
                    s_Chaine_Retour = p_Chaine.Substring(i_Ix_locale, p_Chaine.Length - i_Ix_locale)
                End If
                ' Retour des données en fonction du type du paramètre
                Return s_Chaine_Retour
            Else
                ' Retour des données en fonction du type du paramètre
                Return p_Chaine.Substring(i_Ix_locale, p_Chaine.Length - i_Ix_locale)
            End If
        Catch ex As Exception
            ' Any exception, such as a start position beyond the end of p_Chaine, returns an empty
            ' string.
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Affecte des valeurs à un élément
    ''' </summary>
    ''' <param name="p_Struct_Element">Structure permettant de lire la chaîne de caractère.</param>
    ''' <param name="p_Key_Element">Index le de l'élément à lire.</param>
    ''' <param name="p_Separateur">Chaine de caractère permettant de définir un séparateur momentanée
    ''' spécifique de cet élément. Le séparateur p_Separateur est support parapport au séparateur
    ''' définie par l'attribut Separateur.</param>
    ''' <history>
    ''' 07/12/2005 Ajout de la structure pour les sous-class.
    ''' 24/03/2008 Correction du bug au niveau du test du nombre de colonne pour le champ de longueur fixe.
    ''' Test sur la longueur de la chaîne de caractère remplacé par le nombre colonne restant dans l'enregistrement.
    ''' ATTENTION le traitement est associé au traitement de la fonction Chaine_Restante. Chaque saut de ligne
    ''' inutilisé ou conditionnel est compté de façon à équarir chaque enregistrement à la dernière colonne de la
    ''' ligne principale.
    ''' </history>
    ''' <remarks>
    ''' Si le champ de longueur fixe est situé sur une ligne d'affichage conditionnel et 
    ''' que la valeur affichée est vide alors la chaine lue est plus courte. Du coup l'erreur est renvoyée.
    ''' </remarks>
    Private Function Affecte_Valeurs_Element(ByVal p_Struct_Element As Memo_Struct_Index, _
                                             ByVal p_Key_Element As Memo_Key_Index, _
                                             ByVal p_Separateur As String) As Boolean

        Dim iDx As Integer
        Dim Valeur_String_Locale As String
        Dim tem() As String
        Dim o As Object
        Dim s_Str_Idx As Memo_Struct_Index
        Dim i_Idx_Str As Integer
        Dim Ligne_un_Element_Prec As Integer = m_Ligne_Cur_Valeur
        Dim nb_ligne_lues As Integer
        ' A Static local in an instance method is kept per instance between calls. It holds the
        ' current line's text and is replaced only when the line changes, so all fields of one
        ' line share one cursor move.
        Static chaine_Travail As String

        Try
            ' La chaine de travail n'est recalculée que lorsque la ligne change.
            If Ligne_un_Element_Prec <> p_Key_Element.Ligne Then   'si oui alors on met à jour la liste
                ' Reset sets m_Ligne_Cur_Valeur to 0, so the first field of a new read always
                ' fetches its line.
                m_Ligne_Cur_Valeur = p_Key_Element.Ligne
                Ligne_un_Element_Prec = m_Ligne_Cur_Valeur
                'met à jour la ligne en cours
                nb_ligne_lues = 0
                nb_ligne_lues = get_NombreLigne_Saut_Precedent(p_Key_Element.Ligne)
                chaine_Travail = get_Chaine_Restant(m_Chaine, nb_ligne_lues, True, True)
            End If

            ' Appel des procedures d'affectation
            If p_Struct_Element.Type_Champ = Type_Champ_Memo.Longueur_Fixe Then

                ' Fixed-length fields are cut by position, ignoring separators. The line must reach
                ' at least the offset plus Longueur. When it does not, nothing is assigned and
                ' the function still returns True.
                Dim i_Str_key_Idx As New Memo_Key_Index
                i_Idx_Str = 0

                i_Str_key_Idx.Ligne = p_Key_Element.Ligne

                ' The start offset is the sum of the Longueur of every fixed-length field before
                ' this one on the line. For example, fields 1 and 2 of lengths 3 and 5 put field 3
                ' at offset 8. Every Index from 1 up to this one must be declared on the line; a
                ' missing one makes the lookup throw, and the function returns False.
                For iDx = 1 To p_Key_Element.Index - 1

                    i_Str_key_Idx.Index = iDx

                    s_Str_Idx = CType(m_tabIndex.GetByIndex(m_tabIndex.IndexOfKey(i_Str_key_Idx)), Memo_Struct_Index)

                    If s_Str_Idx.Type_Champ = Type_Champ_Memo.Longueur_Fixe Then i_Idx_Str += s_Str_Idx.Longueur

                Next

                ' 24/03/2008 Test remplacé parce que erroné sur la longueur
                If chaine_Travail.Length >= i_Idx_Str + p_Struct_Element.Longueur Then

                    If i_Idx_Str < 0 Then i_Idx_Str = i_Idx_Str
                    ' Récupère la chaine de caractère correspondant à la longueur fixe
                    Valeur_String_Locale = chaine_Travail.Substring(i_Idx_Str, p_Struct_Element.Longueur)

                    o = New Object
                    Dim deleguale As SubS
                    deleguale = Nothing

                    If m_tabSubS.ContainsKey(p_Key_Element) Then
                        m_tabSubS.TryGetValue(p_Key_Element, deleguale)
                    End If

                    ' With Propritete_Associee set, the value goes to a handler, either cached in
                    ' m_tabSubS or called by name. Without it, the non-public field named
                    ' Nom_Champ is set directly.
                    If p_Struct_Element.Propritete_Associee <> Nothing Then
                        ' Si le bloc est de type tableau
                        If p_Struct_Element.Type_Champ <> Type_Champ_Memo.Tableau Then
                            o = New Object() {Valeur_String_Locale}

                            If Not deleguale Is Nothing Then
                                deleguale.Invoke(CStr(o(0)))
                            Else
                                m_Type.InvokeMember(p_Struct_Element.Propritete_Associee, BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.InvokeMethod, Nothing, Me, CType(o, Object()))
                            End If
                        End If
                    Else
                        o = New Object() {Valeur_String_Locale}
                        If Not deleguale Is Nothing Then
                            deleguale.Invoke(CStr(o(0)))
                        Else
                            ' Affecte directement le champ
                            m_Type.InvokeMember(p_Struct_Element.Nom_Champ, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.SetField, Nothing, Me, CType(o, Object()))
                        End If
                    End If
                End If
            Else
                If p_Separateur <> "" Then
                    tem = Split(chaine_Travail, p_Separateur)
                Else
                    tem = Split(chaine_Travail, p_Struct_Element.Separateur)
                End If

                ' Cas où le séparateur est un espace.
                ' bug du délimiteur ' ', 2 espaces collés réduits à un
                If p_Struct_Element.Separateur = " " Then
                    ' When the field's own Separateur is a single space, non-blank pieces are
                    ' moved to the front so that runs of spaces count as one. Example: "A  B"
                    ' splits into "A", "", "B", and then "A" and "B" sit at positions 1 and 2. The
                    ' test looks at the field's Separateur, not at p_Separateur.
                    Dim y As Integer = 0
                    For x As Integer = 0 To tem.Length - 1
                        If Trim(tem(x)) <> "" Then
                            tem(y) = tem(x)
                            y += 1
                        End If
                    Next
                End If

                ' un p_Key_Element.Index peut etre plus grand que le nombre d'élément de tem()
                If tem.Length > 0 And p_Key_Element.Index <= tem.Length Then
                    ' Le n ème element de la ligne correspond à l'index contenu dans la clef.
                    ' On récupére l'élément de la ligne puis on lui affecte.
                    o = New Object

                    Dim deleguale As SubS
                    deleguale = Nothing

                    If m_tabSubS.ContainsKey(p_Key_Element) Then
                        m_tabSubS.TryGetValue(p_Key_Element, deleguale)
                    End If

                    If p_Struct_Element.Propritete_Associee <> Nothing Then
                        ' Si le bloc est de type tableau
                        If p_Struct_Element.Type_Champ <> Type_Champ_Memo.Tableau Then
                            ' Pieces are trimmed before assignment.
                            o = New Object() {tem(p_Key_Element.Index - 1).Trim}

                            If Not deleguale Is Nothing Then
                                deleguale.Invoke(CStr(o(0)))
                            Else
                                m_Type.InvokeMember(p_Struct_Element.Propritete_Associee, BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.InvokeMethod, Nothing, Me, CType(o, Object()))
                            End If
                        End If
                    Else
                        o = New Object() {tem(p_Key_Element.Index - 1).Trim}
                        If Not deleguale Is Nothing Then
                            deleguale.Invoke(CStr(o(0)))
                        Else
                            ' Affecte directement le champ
                            m_Type.InvokeMember(p_Struct_Element.Nom_Champ, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.SetField, Nothing, Me, CType(o, Object()))
                        End If
                    End If
                Else
                    ' An Index beyond the piece count returns False, which Lit_Element turns into
                    ' 0 for this field.
                    Return False
                End If
            End If
        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function


    ''' <summary>
    ''' Reçoit un membre du fichier mémo par l'intermédiaire de la structure de définition et
    ''' retourne sa valeur, qu'il s'agisse d'un champ, d'une propriété ou d'une méthode.
    ''' </summary>
    ''' <remarks>La structure de définition du membre est transmise et on détermine de quelle nature
    ''' est l'objet : variable, fonction, propriété, procédure...</remarks>
    Private Function get_ObjetMembre(ByVal stemp As Memo_Struct_Index, _
                                     ByVal iDx As Memo_Key_Index) As Object

        Dim prperm As Proper = Nothing
        Dim fonctionPropriete As [Method]
        Dim proper_Index As ProperI = Nothing
        Dim method As MemberInfo
        Dim ObjetMembre As Object

        fonctionPropriete = Nothing
        ' Initialise l'objet.
        ObjetMembre = Nothing
        ' Récupère tous les membres si ce n'est pas encore fait.
        If m_mem_Info Is Nothing Then
            ' Retourne la liste des membres lié a la classe.
            m_mem_Info = m_Type.GetMembers(BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        End If

        ' Numero_Version is declared on Memo_Bloc, so it is looked up on the base type with
        ' DeclaredOnly. That finds it only when the concrete class inherits Memo_Bloc directly.
        ' The getter is bound once and cached in m_DelNumVersion.
        If stemp.Propritete_Associee = "Numero_Version" Then
            If Not m_DelNumVersion Is Nothing Then
                ObjetMembre = m_DelNumVersion.Invoke()
                Return ObjetMembre
            Else
                Dim idx_Types As Type() = New Type() {}
                Dim prope As PropertyInfo = m_Type.BaseType.GetProperty(stemp.Propritete_Associee,
                    BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.GetProperty)
                m_DelNumVersion = CType([Delegate].CreateDelegate(GetType(Proper), Me, prope.GetGetMethod()), Proper)
                ObjetMembre = m_DelNumVersion.Invoke()
                Return ObjetMembre
            End If
        Else
            ' Boucle pour le traitement suivant chaque membres.
            For Each method In m_mem_Info
                ' Members are matched by name only, and the first member with that name is used.
                ' Overloads, or a field and a method sharing a name, are not told apart.
                If method.Name = stemp.Propritete_Associee Then

                    Select Case method.MemberType

                        Case MemberTypes.Property
                            If Not stemp.Ecriture Then
                                ' Si le délégué est déjà crée :
                                If Existe_Dans_Tableau_Prop(iDx) Then
                                    ' Delegates are cached per element key, not per member name,
                                    ' so two elements using the same property each bind their own.
                                    prperm = m_tabProp.Item(iDx)
                                    ObjetMembre = prperm.Invoke()
                                Else
                                    ' La proprieté n'est pas en cache
                                    Dim type() As Type = {}

                                    Dim tempIdxErr As New Memo_Key_Index
                                    tempIdxErr.Index = iDx.Index
                                    tempIdxErr.Ligne = iDx.Ligne

                                    Dim prope As PropertyInfo

                                    Try
                                        prope = m_Type.GetProperty(stemp.Propritete_Associee,
                                            BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.GetProperty)

                                        ' Test le type de la proprieté
                                        If prope.PropertyType Is GetType(System.Int32) Then
                                            ' Int32 properties are read by reflection every time.
                                            ' Other property types are bound once to a Proper
                                            ' delegate.
                                            ObjetMembre = m_Type.InvokeMember(stemp.Propritete_Associee,
                                                BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.GetProperty, Nothing, Me, Nothing)
                                        Else
                                            ' Met en cache la proprieté sous la forme d'un délégué.
                                            prperm = CType([Delegate].CreateDelegate(GetType(Proper), Me, prope.GetGetMethod()), Proper)
                                            ' A separate key with the same Ligne and Index is
                                            ' stored, so later changes to the caller's key object
                                            ' leave this entry where it is.
                                            m_tabProp.Add(tempIdxErr, CType(prperm, Proper)) 'on conserve en mémoire le délégué prop affecté à la clef
                                            ' Récupère l'objet de la proprieté par exécution du délégué
                                            ObjetMembre = prperm.Invoke()
                                        End If
                                    Catch ex As Exception
                                        ' c'est alors une méthode
                                        ObjetMembre = m_Type.InvokeMember(stemp.Propritete_Associee,
                                            BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.GetProperty, Nothing, Me, Nothing)
                                    End Try

                                End If
                            Else
                                ' Propriété en écriture
                                If Existe_Dans_Tableau_Func(iDx) Then
                                    m_tabFunc.TryGetValue(iDx, fonctionPropriete)
                                    ObjetMembre = fonctionPropriete.Invoke(Nothing, Nothing)
                                Else
                                    Dim param_String_Locale As Object = New Object
                                    param_String_Locale = New Object() {""}

                                    Dim type() As Type = {GetType(System.String)}
                                    Dim method_Base As MethodInfo
                                    method_Base = m_Type.BaseType.GetMethod(stemp.Propritete_Associee,
                                        BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.GetProperty)
                                    ' With Ecriture set, the member is called with an empty string
                                    ' argument, and its return value is used.
                                    ObjetMembre = m_Type.InvokeMember(stemp.Propritete_Associee,
                                        BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.InvokeMethod,
                                        Nothing, Me, CType(param_String_Locale, Object()))
                                End If
                            End If
                        ' Fields are read by reflection on every call, and no delegate is cached
                        ' for them.
                        Case MemberTypes.Field
                            ' Récupère la valeur de l'instance du champ.
                            ObjetMembre = m_Type.InvokeMember(stemp.Propritete_Associee,
                                BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.GetField,
                                Nothing, Me, Nothing)
                        Case MemberTypes.Method
                            ' C'EST UNE FONCTION OU BIEN UNE PROCEDURE
                            ' Créer un objet permettant de construire le tableau de param

                            Dim param_Ix_Str As Object = New Object

                            ' For a Tableau method, the handler itself is called here with an
                            ' empty value and the column index, so it receives this call before
                            ' the real pieces. Nothing is returned.
                            If stemp.Type_Champ = Type_Champ_Memo.Tableau Then
                                param_Ix_Str = New Object() {"", iDx.Index}

                                Dim proper_Index_Sub As SubSI
                                proper_Index_Sub = Nothing
                                ' la clef est elle déjà dans le tableau de méthode
                                If Existe_Dans_Tableau_Sub_SI(iDx) Then
                                    m_tabSubSI.TryGetValue(iDx, proper_Index_Sub)
                                    proper_Index_Sub.Invoke("", iDx.Index)
                                Else
                                    ' Clef de la méthode : Ligne + Index de la colonne
                                    Dim types() As Type = {GetType(System.String), GetType(System.Int32)}
                                    Dim tempIdx As New Memo_Key_Index

                                    tempIdx.Index = iDx.Index
                                    tempIdx.Ligne = iDx.Ligne

                                    Dim method_Tableau As MethodInfo = m_Type.GetMethod(stemp.Propritete_Associee,
                                                                                        BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.InvokeMethod,
                                        Nothing, CallingConventions.VarArgs Or CallingConventions.HasThis,
                                        types, Nothing)

                                    proper_Index_Sub = CType([Delegate].CreateDelegate(GetType(SubSI),
                                        Me, method_Tableau), SubSI)

                                    m_tabSubSI.Add(tempIdx, proper_Index_Sub)

                                    proper_Index_Sub.Invoke("", iDx.Index)

                                End If
                            ElseIf stemp.Type_Champ = Type_Champ_Memo.Tableau_Ligne And Not stemp.Type_Bloc = Type_Bloc_Memo.Standard Then
                                param_Ix_Str = New Object() {""}

                                Dim prperm_Index As MethodS

                                prperm_Index = Nothing

                                If Existe_Dans_Tableau_S(iDx) Then
                                    m_tabS.TryGetValue(iDx, prperm_Index)
                                    ObjetMembre = prperm_Index.Invoke("")
                                Else
                                    Dim types() As Type = {GetType(System.String)}
                                    Dim tempIdx As New Memo_Key_Index

                                    tempIdx.Index = iDx.Index
                                    tempIdx.Ligne = iDx.Ligne

                                    Dim method_Tableau As MethodInfo = m_Type.GetMethod(stemp.Propritete_Associee,
                                                                                    BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.InvokeMethod,
                                                                                    Nothing, CallingConventions.VarArgs Or CallingConventions.HasThis,
                                                                                    types, Nothing)

                                    prperm_Index = CType([Delegate].CreateDelegate(GetType(MethodS),
                                                                                    Me, method_Tableau), MethodS)

                                    m_tabS.Add(tempIdx, prperm_Index)

                                    ObjetMembre = prperm_Index.Invoke("")
                                End If
                            ElseIf stemp.Type_Champ = Type_Champ_Memo.Tableau_Ligne And stemp.Type_Bloc = Type_Bloc_Memo.Standard Then
                                Dim proper_Index_Sub As SubSI

                                proper_Index_Sub = Nothing
                                param_Ix_Str = New Object() {"", iDx.Index}

                                If Existe_Dans_Tableau_Sub_SI(iDx) Then
                                    m_tabSubSI.TryGetValue(iDx, proper_Index_Sub)
                                    proper_Index_Sub.Invoke("", iDx.Index)
                                Else
                                    Dim types() As Type = {GetType(System.String), GetType(System.Int32)}
                                    Dim tempIdx As New Memo_Key_Index

                                    tempIdx.Index = iDx.Index
                                    tempIdx.Ligne = iDx.Ligne

                                    Dim method_Tableau As MethodInfo = m_Type.GetMethod(stemp.Propritete_Associee,
                                                                                        BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.InvokeMethod,
                                                                                        Nothing, CallingConventions.VarArgs Or CallingConventions.HasThis,
                                                                                        types, Nothing)

                                    proper_Index_Sub = CType([Delegate].CreateDelegate(GetType(SubSI),
                                                                                        Me, method_Tableau), SubSI)


                                    m_tabSubSI.Add(tempIdx, proper_Index_Sub)
                                    proper_Index_Sub.Invoke("", iDx.Index)
                                End If

                            ElseIf stemp.Type_Champ = Type_Champ_Memo.Multi_Ligne Then
                                param_Ix_Str = New Object() {""}

                                Dim AssignSubM As MethodS
                                AssignSubM = Nothing

                                If Existe_Dans_Tableau_S(iDx) Then
                                    m_tabS.TryGetValue(iDx, AssignSubM)
                                    ObjetMembre = AssignSubM.Invoke("")
                                Else
                                    ' Any failure to bind or call leaves the result as Nothing,
                                    ' which Condition_Validation treats as a pass.
                                    Try
                                        Dim types() As Type = {GetType(System.String)}
                                        Dim tempIdx As New Memo_Key_Index
                                        tempIdx.Index = iDx.Index
                                        tempIdx.Ligne = iDx.Ligne

                                        Dim method_Tableau As MethodInfo = m_Type.GetMethod(stemp.Propritete_Associee,
                                                                                            BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.InvokeMethod,
                                                                                            Nothing, CallingConventions.VarArgs Or CallingConventions.HasThis,
                                                                                            types, Nothing)

                                        AssignSubM = CType([Delegate].CreateDelegate(GetType(MethodS),
                                                                                    Me, method_Tableau), MethodS)
                                        m_tabS.Add(tempIdx, AssignSubM)
                                        ObjetMembre = AssignSubM.Invoke("")

                                    Catch ex As Exception
                                        ' Erreur ignorée volontairement
                                    End Try

                                End If
                            Else
                                ' Methods of other field types are not called here, and the result
                                ' is Nothing.
                                ObjetMembre = Nothing
                            End If
                    End Select

                    Exit For
                End If
            Next
        End If
        Return ObjetMembre
    End Function ' get_ObjetMembre

    ''' <summary>
    ''' Lit les attributs de la class en cours et remplit les différents tableaux
    ''' d'auto-documentation.
    ''' </summary>
    ''' <returns>True si d'initialisation a réussi, False sinon.</returns>
    ''' <remarks>
    ''' Lecture des attibuts de la class en cours et remplissage des différents tableaux
    ''' d'auto-documentation
    ''' </remarks>
    Private Function Initialise() As Boolean

        Dim m As MemberInfo

        Try

            ' Retourne la liste des membres lié a la class
            If m_mem_Info Is Nothing Then
                m_mem_Info = m_Type.GetMembers(BindingFlags.DeclaredOnly Or BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            End If

            ' Boucle pour le traitement suivant chaque membres.
            For Each m In m_mem_Info

                ' Test si le membre est un field
                If m.MemberType = MemberTypes.Field Then
                    ' Lecture des attributs présent dans le membre.
                    Lit_Attributs(m)
                End If

            Next
        Catch ex As Exception
            Initialise = False
            Exit Function
        End Try

        ' A field whose Lit_Attributs fails, such as a duplicate Ligne and Index, is left out
        ' without making Initialise return False.
        Initialise = True

    End Function ' Initialise

    ''' <summary>
    ''' Lit les attributs d'un membre donné et place la documentation dans le tableau idoine.
    ''' </summary>
    ''' <param name="m">Membre dont les attributs sont lus.</param>
    Private Function Lit_Attributs(ByVal m As System.Reflection.MemberInfo) As Boolean

        Dim iDx As Memo_Key_Index
        Dim p() As Object
        Dim Member_Struct As Memo_Struct_Index

        Member_Struct = New Memo_Struct_Index
        Member_Struct.Type_Bloc = Type_Bloc_Memo.Standard ' valeur par défaut
        Member_Struct.Type_Champ = Type_Champ_Memo.Ligne
        ' The value -1 marks a missing Attribut_Longueur. A Tableau_Ligne without a Condition then
        ' reads no row.
        Member_Struct.Longueur = -1
        Member_Struct.Nom_Champ = m.Name

        ' Demande tout les attibuts.

        p = m.GetCustomAttributes(False)

        For Each att As System.Attribute In p

            ' Attribute types are matched exactly with Is, so a class derived from one of these
            ' attributes is ignored. A second attribute of the same kind overwrites the first.
            If att.GetType Is GetType(Attribut_Bloc) Then
                Dim attrib_Bloc As Attribut_Bloc = CType(att, Attribut_Bloc)
                Member_Struct.Type_Bloc = attrib_Bloc.Type
            End If
            If att.GetType Is GetType(Attribut_Index) Then
                Dim attrib_Index As Attribut_Index = CType(att, Attribut_Index)
                Member_Struct.Index = attrib_Index.Index
                Member_Struct.Ligne = attrib_Index.Ligne
            End If
            If att.GetType Is GetType(Attribut_Type_Champ) Then
                Dim attrib_Type_Champ As Attribut_Type_Champ = CType(att, Attribut_Type_Champ)
                Member_Struct.Type_Champ = attrib_Type_Champ.Type
            End If
            If att.GetType Is GetType(Attribut_Longueur) Then
                Dim attrib_Longueur As Attribut_Longueur = CType(att, Attribut_Longueur)
                Member_Struct.Longueur = attrib_Longueur.Longueur
            End If
            If att.GetType Is GetType(Attribut_Separateur) Then
                Dim attrib_Separateur As Attribut_Separateur = CType(att, Attribut_Separateur)
                Member_Struct.Separateur = attrib_Separateur.Separateur
            End If
            If att.GetType Is GetType(Attribut_Propriete_Associee) Then
                Dim attrib_Propriete As Attribut_Propriete_Associee = CType(att, Attribut_Propriete_Associee)
                Member_Struct.Propritete_Associee = attrib_Propriete.Propriete
                Member_Struct.Ecriture = CBool(attrib_Propriete.Ecriture)
            End If
            If att.GetType Is GetType(Attribut_Structure) Then
                Dim attrib_Structure As Attribut_Structure = CType(att, Attribut_Structure)
                Member_Struct.Struct = attrib_Structure.Type
            End If
            If att.GetType Is GetType(Attribut_Condition_Repetition) Then
                Dim attrib_Repetition As Attribut_Condition_Repetition = CType(att, Attribut_Condition_Repetition)
                Member_Struct.Condition = attrib_Repetition.Propriete
            End If
            If att.GetType Is GetType(Attribut_Condition_Validateur) Then
                Dim attrib_Validateur As Attribut_Condition_Validateur = CType(att, Attribut_Condition_Validateur)
                Member_Struct.Condition_Validation = attrib_Validateur.Propriete
                Member_Struct.Validateur = attrib_Validateur.Validateur
            End If
            If att.GetType Is GetType(Attribut_Operateur) Then
                Dim attrib_Operateur As Attribut_Operateur = CType(att, Attribut_Operateur)
                Member_Struct.Operateur = attrib_Operateur.Operateur
            End If
            If att.GetType Is GetType(Attribut_Condition_Arret) Then
                Dim attrib As Attribut_Condition_Arret = CType(att, Attribut_Condition_Arret)
                Member_Struct.Operateur_Arret = attrib.Operateur
                Member_Struct.Valeur_Arret = attrib.Valeur
                Member_Struct.Condition_Arret = attrib.Propriete
                Member_Struct.Condition_Objet = attrib.Condition_Objet
            End If
        Next

        iDx = New Memo_Key_Index
        iDx.Ligne = Member_Struct.Ligne

        iDx.Index = Member_Struct.Index

        Try

            ' Ligne and Index must be unique within the class, because Add throws on a duplicate
            ' and the field is left out. The keys must implement IComparable for the SortedList.
            m_tabIndex.Add(iDx, Member_Struct)
            ' Remplit le tableau temporaire contenant les nombre de colonne par ligne.
            ' Le tableau contient le nombre de colonnes par ligne, l'élément (0) correspond à la ligne 1.
            ' Mise à jour de la longueur de la ligne.
            If m_tabChampLigne.Length < Member_Struct.Ligne Then
                Array.Resize(m_tabChampLigne, Member_Struct.Ligne)
            End If

            ' Affectation des longueur de lignes.
            If m_tabChampLigne(Member_Struct.Ligne - 1) < iDx.Index Then
                m_tabChampLigne(Member_Struct.Ligne - 1) = iDx.Index
            End If

        Catch ex As Exception

            Return False

        End Try

        Return True

    End Function

    ''' <summary>Permet de detecter la présence d'un champ dans le tableau des méthodes.</summary>
    ''' <param name="iFind">Element a rechercher dans le tableau de methode.</param>
    ''' <returns>True si iFind a ete trouve, False sinon.</returns>
    ''' <remarks>Ce traitement permet de stocker un objet par clef. Cela permet de garder les information dans
    ''' les fichiers memo repetable. Correspond à un traitement de type clef unique</remarks>
    Private Function Existe_Dans_Tableau_S(ByVal iFind As Memo_Key_Index) As Boolean

        ' Comparer needs the keys to implement IComparable, and it uses the culture only when both
        ' values are strings. The culture therefore has no effect on Memo_Key_Index keys. A match
        ' means Compare returns 0, the same rule SortedList applies to its keys.
        Dim Comparateur As New Comparer(System.Globalization.CultureInfo.CurrentCulture)
        Dim Current_Key As Memo_Key_Index

        For Each Current_Key In m_tabS.Keys
            If Comparateur.Compare(Current_Key, iFind) = 0 Then Return True
        Next

        ' Non trouve
        Return False

    End Function ' Existe_Dans_Tableau_S

    ''' <summary>Permet de detecter la présence d'un champ dans le tableau des méthodes.</summary>
    ''' <param name="iFind">Element a rechercher dans le tableau de methode.</param>
    ''' <returns>True si iFind a ete trouve, False sinon.</returns>
    Private Function Existe_Dans_Tableau_SI(ByVal iFind As Memo_Key_Index) As Boolean
        Dim Comparateur As New Comparer(System.Globalization.CultureInfo.CurrentCulture)
        Dim Current_Key As Memo_Key_Index
        For Each Current_Key In m_tabSI.Keys
            If Comparateur.Compare(Current_Key, iFind) = 0 Then Return True
        Next
        ' Non trouve
        Return False
    End Function ' Existe_Dans_Tableau_SI

    ''' <summary>Permet de detecter la présence d'un champ dans le tableau de sub.</summary>
    ''' <param name="iFind">Element a rechercher dans le tableau de methode.</param>
    ''' <returns>True si iFind a ete trouve, False sinon.</returns>
    Private Function Existe_Dans_Tableau_Sub_SI(ByVal iFind As Memo_Key_Index) As Boolean
        Dim Comparateur As New Comparer(System.Globalization.CultureInfo.CurrentCulture)
        Dim Current_Key As Memo_Key_Index
        For Each Current_Key In m_tabSubSI.Keys
            If Comparateur.Compare(Current_Key, iFind) = 0 Then Return True
        Next
        ' Non trouve
        Return False
    End Function ' Existe_Dans_Tableau_Sub_SI

    ''' <summary>Detecte la présence d'un champ dans le tableau des proprietés.</summary>
    ''' <param name="iFind">Element a detecter.</param>
    ''' <returns>True si l'element rechercher a ete trouve, False sinon.</returns>
    Private Function Existe_Dans_Tableau_Prop(ByVal iFind As Memo_Key_Index) As Boolean
        Dim Comparateur As New Comparer(System.Globalization.CultureInfo.CurrentCulture)
        Dim Current_Key As Memo_Key_Index
        For Each Current_Key In m_tabProp.Keys
            If Comparateur.Compare(Current_Key, iFind) = 0 Then Return True
        Next
        ' Non trouve
        Return False
    End Function ' Existe_Dans_Tableau_Prop

    ''' <summary>Detecte la présence d'un champ dans le tableau des fonctions.</summary>
    ''' <param name="iFind">Index à evaluer.</param>
    Private Function Existe_Dans_Tableau_Func(ByVal iFind As Memo_Key_Index) As Boolean
        Dim Comparateur As New Comparer(System.Globalization.CultureInfo.CurrentCulture)
        Dim Current_Key As Memo_Key_Index
        For Each Current_Key In m_tabFunc.Keys
            If Comparateur.Compare(Current_Key, iFind) = 0 Then Return True
        Next
        ' Non trouve
        Return False
    End Function ' Existe_Dans_Tableau_Func

    ''' <summary>Retourne le nombre de ligne sautée.</summary>
    ''' <param name="p_Index">Ligne précédente</param>
    ''' <returns>Integer</returns>
    ''' <remarks>
    ''' Retourne le nombre de lignes sautées en comptant d'abord la ligne p_Index -1 puis p_Index - 2....
    ''' </remarks>
    Private Function get_NombreLigne_Saut_Precedent(ByVal p_Index As Integer) As Integer

        Dim i As Integer = 0

        ' La trouve t'elle ?
        If m_tabSautLigne.ContainsKey(p_Index - 1) Then
            i = m_tabSautLigne.Values.Item(m_tabSautLigne.IndexOfKey(p_Index - 1)).Nb_Saut

            ' Si la ligne précédente n'a pas de saut, on remonte les lignes précédentes
            ' tant qu'elles existent et qu'aucun saut n'est trouvé.
            If i = 0 Then
                Dim j As Integer = 2
                ' The walk stops at the first line not in the table. If every line passed holds 0,
                ' the result is 0 and the cursor does not move, so a hidden line takes no text.
                While m_tabSautLigne.ContainsKey(p_Index - j) And (i = 0)
                    i = m_tabSautLigne.Values.Item(m_tabSautLigne.IndexOfKey(p_Index - j)).Nb_Saut
                    j += 1
                End While
            End If

        ElseIf p_Index > 1 Then
            i = 1
        End If

        Return i

    End Function ' get_NombreLigne_Saut_Precedent

    Public Shared Function GetDescription(ByVal e As System.Enum) As String
        Try
            ' A value that is not a single named member, such as combined flags whose ToString is
            ' "A, B", has no field. The resulting exception gives an empty string, as does a
            ' member without DescriptionAttribute.
            Dim fi As FieldInfo = e.GetType.GetField(e.ToString())
            ' Retourne le resultat
            Dim attributes() As DescriptionAttribute = CType(fi.GetCustomAttributes(GetType(DescriptionAttribute), False), DescriptionAttribute())
            If attributes.Length = 0 Then Return "" Else Return attributes(0).Description
        Catch ex As Exception
            Return ""
        End Try

    End Function

    ' Fonctions permettant de simplifier l'accès à l'objet Description.
    Public Shared Function ParseString(ByVal value As String) As String
        ' Retourne le résultat
        Return value.Replace("""", "")
    End Function

    Public Shared Function ParseBoolean(ByVal value As String) As Boolean
        Dim res As Boolean = False
        ' Only the exact strings "#TRUE#", "1" and "O" give True. "0", an empty string and Nothing
        ' all give False.
        If value = "#TRUE#" Or value = "1" Or value = "O" Then res = True
        Return res
    End Function

    Public Function GetTypeCode() As System.TypeCode Implements System.IConvertible.GetTypeCode
        Return TypeCode.Object
    End Function

    ''' <summary>
    ''' This and the other conversions with empty bodies return the default of their type, such as
    ''' False or 0.
    ''' </summary>
    Public Function ToBoolean(ByVal provider As System.IFormatProvider) As Boolean Implements System.IConvertible.ToBoolean
    End Function

    Public Function ToByte(ByVal provider As System.IFormatProvider) As Byte Implements System.IConvertible.ToByte

    End Function

    Public Function ToChar(ByVal provider As System.IFormatProvider) As Char Implements System.IConvertible.ToChar

    End Function

    Public Function ToDateTime(ByVal provider As System.IFormatProvider) As Date Implements System.IConvertible.ToDateTime

    End Function

    Public Function ToDecimal(ByVal provider As System.IFormatProvider) As Decimal Implements System.IConvertible.ToDecimal

    End Function

    Public Function ToDouble(ByVal provider As System.IFormatProvider) As Double Implements System.IConvertible.ToDouble

    End Function

    Public Function ToInt16(ByVal provider As System.IFormatProvider) As Short Implements System.IConvertible.ToInt16

    End Function

    Public Function ToInt32(ByVal provider As System.IFormatProvider) As Integer Implements System.IConvertible.ToInt32

    End Function

    Public Function ToInt64(ByVal provider As System.IFormatProvider) As Long Implements System.IConvertible.ToInt64

    End Function

    Public Function ToSByte(ByVal provider As System.IFormatProvider) As SByte Implements System.IConvertible.ToSByte

    End Function

    Public Function ToSingle(ByVal provider As System.IFormatProvider) As Single Implements System.IConvertible.ToSingle

    End Function

    Public Overloads Function ToString(ByVal provider As System.IFormatProvider) As String Implements System.IConvertible.ToString
        Return ""
    End Function

    Public Function ToType(ByVal conversionType As System.Type, ByVal provider As System.IFormatProvider) As Object Implements System.IConvertible.ToType
        ' Returns this instance for every target type. Lit_Champ_Memo relies on this when it calls
        ' Convert.ChangeType to keep a declared block instance.
        Return Me
    End Function

    Public Function ToUInt16(ByVal provider As System.IFormatProvider) As UShort Implements System.IConvertible.ToUInt16

    End Function

    Public Function ToUInt32(ByVal provider As System.IFormatProvider) As UInteger Implements System.IConvertible.ToUInt32

    End Function

    Public Function ToUInt64(ByVal provider As System.IFormatProvider) As ULong Implements System.IConvertible.ToUInt64

    End Function
End Class
