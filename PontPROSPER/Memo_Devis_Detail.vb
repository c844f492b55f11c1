''' <summary>
''' Holds one quote detail block as nested blocks, repeated lists and count fields, each tagged with
''' its position, separator, line type and the member that receives its text. Counts parsed from
''' earlier fields are exposed through properties whose names the repetition conditions of later
''' lists refer to. Each Set_* overload group either hands out a list item by numeric index (or a
''' fresh item for empty text) or inserts a built item at an index. Reset empties everything, and
''' the Lecture_Terminer handler copies the version into Numero_Version, which several validator
''' conditions name.
''' </summary>
Public Class Memo_Devis_Detail
    Inherits Memo_Bloc

#Region "Attributs"

    ''' <summary>
    ''' Tagged (1,1), ahead of every other field; its Lecture_Terminer event is handled below, and
    ''' its component count feeds the repetition of both m_info_Composantes and m_Solutions.
    ''' </summary>
    <Attribut_Separateur(Type_Champ_Separateur.Virgule), Attribut_Type_Champ(Type_Champ_Memo.Ligne), Attribut_Propriete_Associee("Compo_Version") _
        , Attribut_Index(1, 1)> _
    Private WithEvents m_compo_version As Memo_Devis_Compo_version

    ''' <summary>
    ''' This field and those at (1,3), (1,4) and (1,13) carry a "&gt;=" operator with a validator
    ''' condition on Numero_Version and "112", tying them to the version read from m_compo_version.
    ''' </summary>
    <Attribut_Separateur(Type_Champ_Separateur.Aucun) _
         , Attribut_Index(1, 2) _
         , Attribut_Type_Champ(Type_Champ_Memo.Ligne) _
         , Attribut_Operateur(">=") _
         , Attribut_Condition_Validateur("Numero_Version", "112")  _
        , Attribut_Propriete_Associee("Infos_Variante") _
         > _
    Private m_info_variantes As Memo_Devis_Info_Variante

    ''' <summary>
    ''' Multi-line block of length 8, under the same version condition as the previous field.
    ''' </summary>
    <Attribut_Index(1, 3) _
         , Attribut_Propriete_Associee("Infos_Details") _
         , Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne) _
         , Attribut_Longueur(8) _
         , Attribut_Separateur(Type_Champ_Separateur.Virgule) _
         , Attribut_Operateur(">=") _
         , Attribut_Condition_Validateur("Numero_Version", "112")  _
 > _
    Private m_info_detail As Memo_Devis_Info_Detail

    ''' <summary>
    ''' Its repetition condition names Nombre_Composantes, which reads the count held by
    ''' m_compo_version, and its items pass through the Set_Infos_Composante overloads.
    ''' </summary>
    <Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne) _
        , Attribut_Structure(GetType(Memo_Devis_Info_Composante)) _
        , Attribut_Propriete_Associee("Set_Infos_Composante") _
        , Attribut_Separateur(Type_Champ_Separateur.Virgule) _
        , Attribut_Longueur(-1) _
        , Attribut_Condition_Repetition("Nombre_Composantes") _
        , Attribut_Bloc(Type_Bloc_Memo.Repetable) _
        , Attribut_Index(1, 4)  _
         , Attribut_Operateur(">=") _
        , Attribut_Condition_Validateur("Numero_Version", "112")  _
 > _
    Private m_info_Composantes As List(Of Memo_Devis_Info_Composante)

    ''' <summary>
    ''' Parsed by SetNbOpDiverse and exposed as Nombre_Operations_Diverses, the name the repetition
    ''' condition of m_info_Op_Diverse refers to.
    ''' </summary>
    <Attribut_Index(1, 5) _
         , Attribut_Propriete_Associee("SetNbOpDiverse")> _
    Private m_Nb_Oper_Diverses As Integer

    <Attribut_Index(1, 6) _
        , Attribut_Longueur(-1) _
        , Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne) _
        , Attribut_Propriete_Associee("Set_Oper_Diverse") _
        , Attribut_Bloc(Type_Bloc_Memo.Repetable) _
        , Attribut_Structure(GetType(Memo_Devis_Oper_Diverses)) _
   , Attribut_Condition_Repetition("Nombre_Operations_Diverses")  _
   , Attribut_Separateur(Type_Champ_Separateur.Virgule) _
         > _
    Private m_info_Op_Diverse As List(Of Memo_Devis_Oper_Diverses)

    ''' <summary>
    ''' Same pattern as the operation count: SetNbLigneConditionnement fills it and
    ''' Nombre_Lignes_Conditionnement exposes it to the repetition condition of
    ''' m_info_Conditionnement.
    ''' </summary>
    <Attribut_Propriete_Associee("SetNbLigneConditionnement") _
         , Attribut_Index(1, 7)> _
    Private m_Nb_Ligne_Cond As Integer

    <Attribut_Longueur(-1) _
        , Attribut_Bloc(Type_Bloc_Memo.Repetable) _
        , Attribut_Propriete_Associee("Set_Ligne_Condi") _
 , Attribut_Separateur(Type_Champ_Separateur.Virgule) _
        , Attribut_Structure(GetType(Memo_Devis_Conditionement)) _
         , Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne) _
                , Attribut_Index(1, 8) _
        , Attribut_Condition_Repetition("Nombre_Lignes_Conditionnement")  _
         > _
    Private m_info_Conditionnement As List(Of Memo_Devis_Conditionement)

    <Attribut_Propriete_Associee("SetNbLigneLivraison") _
        , Attribut_Index(1, 9)> _
    Private m_Nb_Ligne_Livr As Integer

    ''' <summary>
    ''' Counted by Nombre_Lignes_Livraison, which holds what SetNbLigneLivraison parsed from the
    ''' field at (1,9).
    ''' </summary>
    <Attribut_Index(1, 10) _
        , Attribut_Bloc(Type_Bloc_Memo.Repetable) _
        , Attribut_Condition_Repetition("Nombre_Lignes_Livraison")  _
        , Attribut_Structure(GetType(Memo_Devis_Livraison)) _
        , Attribut_Longueur(-1) _
        , Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne) _
        , Attribut_Propriete_Associee("Set_Ligne_Livr") _
         , Attribut_Separateur(Type_Champ_Separateur.Virgule) _
        > _
    Private m_info_Livraison As List(Of Memo_Devis_Livraison)

    ''' <summary>
    ''' Single-line nested block, reset in place by Reset rather than replaced.
    ''' </summary>
    <Attribut_Type_Champ(Type_Champ_Memo.Ligne) _
        , Attribut_Separateur(Type_Champ_Separateur.Virgule) _
        , Attribut_Index(1, 11) _
        , Attribut_Propriete_Associee("Brochage")> _
    Private WithEvents m_Brochage As Memo_Devis_Brochage

    ''' <summary>
    ''' Unlike the other lists, this one is Repetable_Fixe with length 1000 and has no count field;
    ''' instead it carries a stop condition naming Compo_Couple, the value "0" and the "=" operator.
    ''' </summary>
    <Attribut_Bloc(Type_Bloc_Memo.Repetable_Fixe) _
        , Attribut_Longueur(1000) _
        , Attribut_Structure(GetType(Memo_Devis_Couple_Machine)) _
        , Attribut_Condition_Arret("Compo_Couple", "0", "=") _
        , Attribut_Propriete_Associee("Set_Couple_Machine") _
          , Attribut_Index(1, 12) _
    , Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne) _
   , Attribut_Separateur(Type_Champ_Separateur.Virgule)  _
        > _
    Private m_info_Couple_Machine As List(Of Memo_Devis_Couple_Machine)

    ''' <summary>
    ''' Uses Nombre_Composantes as its repetition count, the same count as m_info_Composantes.
    ''' </summary>
    <Attribut_Structure(GetType(Memo_Devis_Solution)) _
          , Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne) _
          , Attribut_Operateur(">=") _
          , Attribut_Condition_Validateur("Numero_Version", "112")  _
        , Attribut_Longueur(-1) _
        , Attribut_Separateur(Type_Champ_Separateur.Virgule) _
        , Attribut_Propriete_Associee("Set_Solutions") _
         , Attribut_Index(1, 13) _
          , Attribut_Condition_Repetition("Nombre_Composantes")  _
          , Attribut_Bloc(Type_Bloc_Memo.Repetable) _
        > _
    Private m_Solutions As List(Of Memo_Devis_Solution)

    ''' <summary>
    ''' The three fields at index 14 share one position, told apart by first values 1, 2 and 3 with
    ''' comma separators. The cost-line and summary-line counts parsed here drive m_Cout_Detailles
    ''' and m_Synthese through Nombre_Couts_Detailles and Nombre_Ligne_Synthese.
    ''' </summary>
    <Attribut_Propriete_Associee("SetNbLignesCoutDet") _
      , Attribut_Separateur(Type_Champ_Separateur.Virgule) _
      , Attribut_Index(1, 14)> _
    Private m_Nb_Lignes_Cout_Det As Integer

    <Attribut_Index(2, 14) _
     , Attribut_Propriete_Associee("SetNbLignesSynth") _
     , Attribut_Separateur(Type_Champ_Separateur.Virgule)> _
    Private m_Nb_Lignes_Synth As Integer

    <Attribut_Separateur(Type_Champ_Separateur.Virgule) _
    , Attribut_Propriete_Associee("SetInfoBrochage") _
   , Attribut_Index(3, 14)> _
    Private m_Infos_Brochage As String

    <Attribut_Structure(GetType(Memo_Devis_Cout_Detaille)) _
     , Attribut_Bloc(Type_Bloc_Memo.Repetable) _
     , Attribut_Propriete_Associee("Set_Cout_Detaille") _
     , Attribut_Condition_Repetition("Nombre_Couts_Detailles")  _
        , Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne) _
        , Attribut_Longueur(-1) _
         , Attribut_Separateur(Type_Champ_Separateur.Virgule) _
         , Attribut_Index(1, 15)> _
    Private m_Cout_Detailles As List(Of Memo_Devis_Cout_Detaille)

    ''' <summary>
    ''' Fields 16 to 18 are routed to SetVide, which ignores its argument, so these three fields
    ''' keep their default values.
    ''' </summary>
    <Attribut_Index(1, 16) _
    , Attribut_Propriete_Associee("SetVide")> _
    Private m_TxtSynthese As String

    <Attribut_Index(1, 17) _
    , Attribut_Propriete_Associee("SetVide")> _
    Private m_Vide_1 As Boolean

    <Attribut_Propriete_Associee("SetVide") _
    , Attribut_Index(1, 18)> _
    Private m_Vide_2 As Boolean

    ''' <summary>
    ''' Final field at (1,19); its count, Nombre_Ligne_Synthese, comes from the second value at
    ''' index 14.
    ''' </summary>
    <Attribut_Index(1, 19) _
        , Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne) _
        , Attribut_Structure(GetType(Memo_Devis_Synthese)) _
        , Attribut_Longueur(-1) _
        , Attribut_Separateur(Type_Champ_Separateur.Virgule) _
        , Attribut_Bloc(Type_Bloc_Memo.Repetable) _
        , Attribut_Propriete_Associee("Set_Synthese") _
        , Attribut_Condition_Repetition("Nombre_Ligne_Synthese")> _
    Private m_Synthese As List(Of Memo_Devis_Synthese)

#End Region

#Region "Propriete"

    ''' <summary>
    ''' Reading this property has a side effect: it copies the current version string into
    ''' Numero_Version before returning the block.
    ''' </summary>
    Public ReadOnly Property Compo_Version() As Memo_Devis_Compo_version
        Get
            Numero_Version = m_compo_version.Version
            Return m_compo_version
        End Get
    End Property

    ''' <summary>
    ''' Delegates to the nested block, so it stays 0 until SetComposante on m_compo_version has
    ''' parsed a count.
    ''' </summary>
    Public ReadOnly Property Nombre_Composantes() As Integer
        Get
            Return m_compo_version.Nombre_Composantes
        End Get
    End Property

    Public ReadOnly Property Infos_Variante() As Memo_Devis_Info_Variante
        Get
            Return m_info_variantes
        End Get
    End Property

    Public ReadOnly Property Infos_Details() As Memo_Devis_Info_Detail
        Get
            Return m_info_detail
        End Get
    End Property

    Public ReadOnly Property Infos_Composante() As List(Of Memo_Devis_Info_Composante)
        Get
            Return m_info_Composantes
        End Get
    End Property

    Public ReadOnly Property Operations_Diverse() As List(Of Memo_Devis_Oper_Diverses)
        Get
            Return m_info_Op_Diverse
        End Get
    End Property

    Public ReadOnly Property Conditionnements() As List(Of Memo_Devis_Conditionement)
        Get
            Return m_info_Conditionnement
        End Get
    End Property

    Public ReadOnly Property Livraisons() As List(Of Memo_Devis_Livraison)
        Get
            Return m_info_Livraison
        End Get
    End Property

    Public ReadOnly Property Brochage() As Memo_Devis_Brochage
        Get
            Return m_Brochage
        End Get
    End Property

    Public ReadOnly Property Solutions() As List(Of Memo_Devis_Solution)
        Get
            Return m_Solutions
        End Get
    End Property

    Public ReadOnly Property Couts_Detailles() As List(Of Memo_Devis_Cout_Detaille)
        Get
            Return m_Cout_Detailles
        End Get
    End Property

    Public ReadOnly Property Syntheses() As List(Of Memo_Devis_Synthese)
        Get
            Return m_Synthese
        End Get
    End Property

#Region "Setter"

    ''' <summary>
    ''' Read-side overload: an empty index yields a fresh detached item, otherwise the item at that
    ''' position, e.g. "0" returns the first element. A non-numeric index makes Integer.Parse throw,
    ''' and an index at or past Count makes Item throw.
    ''' </summary>
    Public Function Set_Infos_Composante(ByVal s As String) As Memo_Devis_Info_Composante
        If s = "" Then
            Return New Memo_Devis_Info_Composante
        Else
            Return m_info_Composantes.Item(Integer.Parse(s))
        End If
    End Function

    ''' <summary>
    ''' Write-side overload: inserts m at the parsed position and returns Nothing. With two items
    ''' present, "2" appends while "3" throws, because Insert accepts at most Count; an empty index
    ''' skips the insert.
    ''' </summary>
    Public Function Set_Infos_Composante(ByVal s As String, ByVal m As Memo_Devis_Info_Composante) As Memo_Devis_Info_Composante
        If s <> "" Then m_info_Composantes.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    ''' <summary>
    ''' Same as the typed overload, but m arrives as a Memo_Bloc and is converted to
    ''' Memo_Devis_Info_Composante on insert, so a block of another type fails at that conversion.
    ''' </summary>
    Public Function Set_Infos_Composante(ByVal s As String, ByVal m As Memo_Bloc) As Memo_Devis_Info_Composante
        If s <> "" Then m_info_Composantes.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    ''' <summary>
    ''' The remaining Set_* groups follow the same three-overload pattern as Set_Infos_Composante,
    ''' each on its own list.
    ''' </summary>
    Public Function Set_Oper_Diverse(ByVal s As String) As Memo_Devis_Oper_Diverses
        If s = "" Then
            Return New Memo_Devis_Oper_Diverses
        Else
            Return m_info_Op_Diverse.Item(Integer.Parse(s))
        End If
    End Function

    Public Function Set_Oper_Diverse(ByVal s As String, ByVal m As Memo_Devis_Oper_Diverses) As Memo_Devis_Oper_Diverses
        If s <> "" Then m_info_Op_Diverse.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    Public Function Set_Oper_Diverse(ByVal s As String, ByVal m As Memo_Bloc) As Memo_Devis_Oper_Diverses
        If s <> "" Then m_info_Op_Diverse.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    Public Function Set_Ligne_Condi(ByVal s As String) As Memo_Devis_Conditionement
        If s = "" Then
            Return New Memo_Devis_Conditionement
        Else
            Return m_info_Conditionnement.Item(Integer.Parse(s))
        End If
    End Function

    Public Function Set_Ligne_Condi(ByVal s As String, ByVal m As Memo_Devis_Conditionement) As Memo_Devis_Conditionement
        If s <> "" Then m_info_Conditionnement.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    Public Function Set_Ligne_Condi(ByVal s As String, ByVal m As Memo_Bloc) As Memo_Devis_Conditionement
        If s <> "" Then m_info_Conditionnement.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    Public Function Set_Ligne_Livr(ByVal s As String) As Memo_Devis_Livraison
        If s = "" Then
            Return New Memo_Devis_Livraison
        Else
            Return m_info_Livraison.Item(Integer.Parse(s))
        End If
    End Function

    Public Function Set_Ligne_Livr(ByVal s As String, ByVal m As Memo_Devis_Livraison) As Memo_Devis_Livraison
        If s <> "" Then m_info_Livraison.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    Public Function Set_Ligne_Livr(ByVal s As String, ByVal m As Memo_Bloc) As Memo_Devis_Livraison
        If s <> "" Then m_info_Livraison.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    ''' <summary>
    ''' Here the index addresses m_info_Couple_Machine, the list bounded by its Compo_Couple stop
    ''' condition rather than by a count.
    ''' </summary>
    Public Function Set_Couple_Machine(ByVal s As String) As Memo_Devis_Couple_Machine
        If s = "" Then
            Return New Memo_Devis_Couple_Machine
        Else
            Return m_info_Couple_Machine.Item(Integer.Parse(s))
        End If
    End Function

    Public Function Set_Couple_Machine(ByVal s As String, ByVal m As Memo_Devis_Couple_Machine) As Memo_Devis_Couple_Machine
        If s <> "" Then m_info_Couple_Machine.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    Public Function Set_Couple_Machine(ByVal s As String, ByVal m As Memo_Bloc) As Memo_Devis_Couple_Machine
        If s <> "" Then m_info_Couple_Machine.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

#End Region

    ''' <summary>
    ''' Same string as Compo_Version.Version, but without the Numero_Version side effect of the
    ''' Compo_Version getter.
    ''' </summary>
    Public ReadOnly Property Num_Version() As String
        Get
            Return m_compo_version.Version
        End Get
    End Property

    Public ReadOnly Property Nombre_Operations_Diverses() As Integer
        Get
            Return m_Nb_Oper_Diverses
        End Get
    End Property

    Public ReadOnly Property Nombre_Lignes_Conditionnement() As Integer
        Get
            Return m_Nb_Ligne_Cond
        End Get
    End Property

    Public ReadOnly Property Nombre_Lignes_Livraison() As Integer
        Get
            Return m_Nb_Ligne_Livr
        End Get
    End Property

    ''' <summary>
    ''' Solutions use the same read/insert overload pattern; Nombre_Solutions below reports how many
    ''' were inserted.
    ''' </summary>
    Public Function Set_Solutions(ByVal s As String) As Memo_Devis_Solution
        If s = "" Then
            Return New Memo_Devis_Solution
        Else
            Return m_Solutions.Item(Integer.Parse(s))
        End If
    End Function

    Public Function Set_Solutions(ByVal s As String, ByVal m As Memo_Devis_Solution) As Memo_Devis_Solution
        If s <> "" Then m_Solutions.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    Public Function Set_Solutions(ByVal s As String, ByVal m As Memo_Bloc) As Memo_Devis_Solution
        If s <> "" Then m_Solutions.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    ''' <summary>
    ''' Counts the items actually held in m_Solutions, not the Nombre_Composantes value named by its
    ''' repetition condition.
    ''' </summary>
    Public ReadOnly Property Nombre_Solutions() As Integer
        Get
            Return m_Solutions.Count
        End Get
    End Property

    ''' <summary>
    ''' Writable, unlike the other counts, so callers can change the value named by the repetition
    ''' condition of m_Synthese.
    ''' </summary>
    Public Property Nombre_Ligne_Synthese() As Integer
        Get
            Return m_Nb_Lignes_Synth
        End Get
        Set(ByVal value As Integer)
            m_Nb_Lignes_Synth = value
        End Set
    End Property

    ''' <summary>
    ''' Writable like Nombre_Ligne_Synthese; named by the repetition condition of m_Cout_Detailles.
    ''' </summary>
    Public Property Nombre_Couts_Detailles() As Integer
        Get
            Return m_Nb_Lignes_Cout_Det
        End Get
        Set(ByVal value As Integer)
            m_Nb_Lignes_Cout_Det = value
        End Set
    End Property

    Public Function Set_Cout_Detaille(ByVal s As String) As Memo_Devis_Cout_Detaille
        If s = "" Then
            Return New Memo_Devis_Cout_Detaille
        Else
            Return m_Cout_Detailles.Item(Integer.Parse(s))
        End If
    End Function

    Public Function Set_Cout_Detaille(ByVal s As String, ByVal m As Memo_Devis_Cout_Detaille) As Memo_Devis_Cout_Detaille
        If s <> "" Then m_Cout_Detailles.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    Public Function Set_Cout_Detaille(ByVal s As String, ByVal m As Memo_Bloc) As Memo_Devis_Cout_Detaille
        If s <> "" Then m_Cout_Detailles.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    Public Function Set_Synthese(ByVal s As String) As Memo_Devis_Synthese
        If s = "" Then
            Return New Memo_Devis_Synthese
        Else
            Return m_Synthese.Item(Integer.Parse(s))
        End If
    End Function

    Public Function Set_Synthese(ByVal s As String, ByVal m As Memo_Devis_Synthese) As Memo_Devis_Synthese
        If s <> "" Then m_Synthese.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

    Public Function Set_Synthese(ByVal s As String, ByVal m As Memo_Bloc) As Memo_Devis_Synthese
        If s <> "" Then m_Synthese.Insert(Integer.Parse(s), m)
        Return Nothing
    End Function

#Region "Setter"

    ''' <summary>
    ''' Each count setter uses TryParse, which writes 0 on failure: "4" gives 4, while "" or "x"
    ''' gives 0, so a bad count field leaves the count at 0 rather than throwing.
    ''' </summary>
    Public Sub SetNbOpDiverse(ByVal value As String)
        Integer.TryParse(value, m_Nb_Oper_Diverses)
    End Sub

    Public Sub SetNbLigneConditionnement(ByVal value As String)
        Integer.TryParse(value, m_Nb_Ligne_Cond)
    End Sub

    Public Sub SetNbLigneLivraison(ByVal value As String)
        Integer.TryParse(value, m_Nb_Ligne_Livr)
    End Sub

    Public Sub SetNbLignesCoutDet(ByVal value As String)
        Integer.TryParse(value, m_Nb_Lignes_Cout_Det)
    End Sub

    Public Sub SetNbLignesSynth(ByVal value As String)
        Integer.TryParse(value, m_Nb_Lignes_Synth)
    End Sub

    Public Sub SetInfoBrochage(ByVal value As String)
        m_Infos_Brochage = value
    End Sub

    Public Sub SetVide(ByVal value As String)
    End Sub


#End Region
#End Region

#Region "Methodes"

    ''' <summary>
    ''' Creates every nested block and list up front, so the Set_* overloads and count properties
    ''' can dereference them from the first read onward.
    ''' </summary>
    Public Sub New()
        m_compo_version = New Memo_Devis_Compo_version
        m_info_variantes = New Memo_Devis_Info_Variante
        m_info_detail = New Memo_Devis_Info_Detail

        m_info_Composantes = New List(Of Memo_Devis_Info_Composante)
        m_info_Op_Diverse = New List(Of Memo_Devis_Oper_Diverses)
        m_info_Conditionnement = New List(Of Memo_Devis_Conditionement)
        m_info_Livraison = New List(Of Memo_Devis_Livraison)
        m_Brochage = New Memo_Devis_Brochage
        m_info_Couple_Machine = New List(Of Memo_Devis_Couple_Machine)
        m_Solutions = New List(Of Memo_Devis_Solution)
        m_Cout_Detailles = New List(Of Memo_Devis_Cout_Detaille)
        m_Synthese = New List(Of Memo_Devis_Synthese)
    End Sub

    ''' <summary>
    ''' Each list is cleared before being replaced: the clear empties the old list for anyone still
    ''' holding it through a property such as Infos_Composante, and the new instance detaches this
    ''' object from that reference. Nested blocks are reset in place instead, so references to them
    ''' stay valid.
    ''' </summary>
    Public Overrides Sub Reset()
        MyBase.Reset()

        m_Synthese.Clear()
        m_Synthese = New List(Of Memo_Devis_Synthese)
        m_Cout_Detailles.Clear()
        m_Cout_Detailles = New List(Of Memo_Devis_Cout_Detaille)
        m_info_Composantes.Clear()
        m_info_Composantes = New List(Of Memo_Devis_Info_Composante)
        m_info_Conditionnement.Clear()
        m_info_Conditionnement = New List(Of Memo_Devis_Conditionement)
        m_info_Couple_Machine.Clear()
        m_info_Couple_Machine = New List(Of Memo_Devis_Couple_Machine)
        m_Solutions.Clear()
        m_Solutions = New List(Of Memo_Devis_Solution)
        m_info_Livraison.Clear()
        m_info_Livraison = New List(Of Memo_Devis_Livraison)
        m_info_Op_Diverse.Clear()
        m_info_Op_Diverse = New List(Of Memo_Devis_Oper_Diverses)
        ' Resetting m_compo_version also puts Nombre_Composantes back to 0.
        m_info_variantes.Reset()
        m_info_detail.Reset()
        m_compo_version.Reset()
        m_Brochage.Reset()
        ' Count fields return to 0, the same value TryParse leaves for an empty field.
        m_Nb_Ligne_Cond = 0
        m_Nb_Ligne_Livr = 0
        m_Nb_Lignes_Cout_Det = 0
        m_Nb_Lignes_Synth = 0
        m_Nb_Oper_Diverses = 0
    End Sub

    ''' <summary>
    ''' Copies the version of m_compo_version into Numero_Version, the value named by the "112"
    ''' validator conditions on the fields at (1,2), (1,3), (1,4) and (1,13).
    ''' </summary>
    Public Sub LectureTerminer() Handles m_compo_version.Lecture_Terminer
        Numero_Version = m_compo_version.Version
    End Sub

#End Region

End Class
