''' <summary>
''' Groups the component section of a quote memo into eleven sub-blocks: opening info, numbering,
''' folding, perforation, cutting, creasing, offset, varnish, machines, and front and back ink. Each
''' sub-block lives in a private field whose attributes give its position (index 1, 1 through 1,
''' 11), field kind, comma separator, length and associated property name. The Memo_Bloc machinery
''' presumably reads these attributes to fill or write the fields. Each public property is read-only
''' and hands out the instance created when the object is built, so callers edit sub-block contents
''' in place but never replace them. Reset clears the base block and then every sub-block.
''' </summary>
Public Class Memo_Devis_Info_Composante
    Inherits Memo_Bloc

    ''' <summary>
    ''' Only the opening block has a length other than 6, 9, 1 or -1; it is declared as the sum 100
    ''' + 5, giving 105.
    ''' </summary>
    <Attribut_Index(1, 1)> _
    <Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne)> _
    <Attribut_Propriete_Associee("Infos_Composante_Debut")> _
    <Attribut_Separateur(Type_Champ_Separateur.Virgule)> _
    <Attribut_Longueur(100 + 5)> _
    Private m_info_Composante_Debut As New Memo_Devis_Info_Composante_Debut

    ''' <summary>
    ''' Returns the same instance on every call, so changes made through it persist until Reset.
    ''' </summary>
    Public ReadOnly Property Infos_Composante_Debut() As Memo_Devis_Info_Composante_Debut
        Get
            Return m_info_Composante_Debut
        End Get
    End Property

    ''' <summary>
    ''' Numbering uses the same Memo_Devis_Info_Couts type and length 6 as the folding, perforation,
    ''' cutting, creasing and offset blocks.
    ''' </summary>
    <Attribut_Index(1, 2)> _
<Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne)> _
<Attribut_Propriete_Associee("Infos_Numerotation")> _
<Attribut_Separateur(Type_Champ_Separateur.Virgule)> _
<Attribut_Longueur(6)> _
Private m_Info_Numerotation As New Memo_Devis_Info_Couts

    Public ReadOnly Property Infos_Numerotation() As Memo_Devis_Info_Couts
        Get
            Return Me.m_Info_Numerotation
        End Get
    End Property


    <Attribut_Index(1, 3)> _
    <Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne)> _
    <Attribut_Propriete_Associee("Infos_Pliage")> _
    <Attribut_Separateur(Type_Champ_Separateur.Virgule)> _
    <Attribut_Longueur(6)> _
    Private m_Info_Pliage As New Memo_Devis_Info_Couts

    Public ReadOnly Property Infos_Pliage() As Memo_Devis_Info_Couts
        Get
            Return Me.m_Info_Pliage
        End Get
    End Property

    <Attribut_Index(1, 4)> _
    <Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne)> _
    <Attribut_Propriete_Associee("Infos_Perforation")> _
    <Attribut_Separateur(Type_Champ_Separateur.Virgule)> _
    <Attribut_Longueur(6)> _
    Private m_Info_Perforation As New Memo_Devis_Info_Couts

    Public ReadOnly Property Infos_Perforation() As Memo_Devis_Info_Couts
        Get
            Return Me.m_Info_Perforation
        End Get
    End Property

    <Attribut_Index(1, 5)> _
    <Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne)> _
    <Attribut_Propriete_Associee("Infos_Decoupe")> _
    <Attribut_Separateur(Type_Champ_Separateur.Virgule)> _
    <Attribut_Longueur(6)> _
    Private m_Info_Decoupe As New Memo_Devis_Info_Couts

    Public ReadOnly Property Infos_Decoupe() As Memo_Devis_Info_Couts
        Get
            Return Me.m_Info_Decoupe
        End Get
    End Property

    <Attribut_Index(1, 6)> _
<Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne)> _
<Attribut_Propriete_Associee("Infos_Rainage")> _
<Attribut_Separateur(Type_Champ_Separateur.Virgule)> _
<Attribut_Longueur(6)> _
Private m_Info_Rainage As New Memo_Devis_Info_Couts

    Public ReadOnly Property Infos_Rainage() As Memo_Devis_Info_Couts
        Get
            Return Me.m_Info_Rainage
        End Get
    End Property

    '//////////////// Infos Couts pour l'offset ///////////////////
    <Attribut_Index(1, 7)> _
<Attribut_Condition_Validateur("Numero_Version", "123")> _
<Attribut_Operateur(">=")> _
<Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne)> _
<Attribut_Propriete_Associee("Infos_Offset")> _
<Attribut_Separateur(Type_Champ_Separateur.Virgule)> _
<Attribut_Longueur(6)> _
Private m_Info_Offset As New Memo_Devis_Info_Couts

    ''' <summary>
    ''' The offset block is the only cost block carrying a condition, Numero_Version compared with
    ''' "&gt;=" against "123".
    ''' </summary>
    Public ReadOnly Property Infos_Offset() As Memo_Devis_Info_Couts
        Get
            Return Me.m_Info_Offset
        End Get
    End Property

    ''' <summary>
    ''' The varnish length is written as 6 + 1 + 1 + 1, which is 9, three more than the plain cost
    ''' blocks.
    ''' </summary>
    <Attribut_Index(1, 8)> _
<Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne)> _
<Attribut_Propriete_Associee("Infos_Vernis")> _
<Attribut_Separateur(Type_Champ_Separateur.Virgule)> _
<Attribut_Longueur(6 + 1 + 1 + 1)> _
Private m_Info_Vernis As New Memo_Devis_Info_Vernis

    Public ReadOnly Property Infos_Vernis() As Memo_Devis_Info_Vernis
        Get
            Return Me.m_Info_Vernis
        End Get
    End Property

    ''' <summary>
    ''' Machines is the only sub-block declared as a single Ligne field rather than Multi_Ligne, and
    ''' its length is 1.
    ''' </summary>
    <Attribut_Index(1, 9)> _
<Attribut_Type_Champ(Type_Champ_Memo.Ligne)> _
<Attribut_Propriete_Associee("Infos_Machines")> _
<Attribut_Separateur(Type_Champ_Separateur.Virgule)> _
<Attribut_Longueur(1)> _
Private m_Info_Machine As New Memo_Devis_Info_Machines

    Public ReadOnly Property Infos_Machines() As Memo_Devis_Info_Machines
        Get
            Return Me.m_Info_Machine
        End Get
    End Property


    ''' <summary>
    ''' The front-ink block has its own condition, Numero_Version "&gt;=" "118", which differs from
    ''' the offset threshold of 123. Its length is -1, unlike the fixed lengths used elsewhere.
    ''' </summary>
    <Attribut_Index(1, 10)> _
<Attribut_Condition_Validateur("Numero_Version", "118")> _
<Attribut_Operateur(">=")> _
<Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne)> _
<Attribut_Propriete_Associee("Info_Encre_Recto")> _
<Attribut_Separateur(Type_Champ_Separateur.Virgule)> _
<Attribut_Longueur(-1)> _
Private m_Info_Encre_Recto As New Memo_Info_Encre

    Public ReadOnly Property Info_Encre_Recto() As Memo_Info_Encre
        Get
            Return Me.m_Info_Encre_Recto
        End Get
    End Property


    ''' <summary>
    ''' Same attributes as the front-ink block except for index 1, 11 and the property name.
    ''' </summary>
    <Attribut_Index(1, 11)> _
<Attribut_Condition_Validateur("Numero_Version", "118")> _
<Attribut_Operateur(">=")> _
<Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne)> _
<Attribut_Propriete_Associee("Info_Encre_Verso")> _
<Attribut_Separateur(Type_Champ_Separateur.Virgule)> _
<Attribut_Longueur(-1)> _
Private m_Info_Encre_Verso As New Memo_Info_Encre

    Public ReadOnly Property Info_Encre_Verso() As Memo_Info_Encre
        Get
            Return Me.m_Info_Encre_Verso
        End Get
    End Property


    ''' <summary>
    ''' The fields are read-only references that are never recreated, so a sub-block left out of
    ''' this list would keep its old values after a reset.
    ''' </summary>
    Public Overrides Sub Reset()
        ' The base block is cleared before the sub-blocks, then each of the eleven fields is reset
        ' in index order.
        MyBase.Reset()

        Me.m_info_Composante_Debut.Reset()
        Me.m_Info_Numerotation.Reset()
        Me.m_Info_Pliage.Reset()
        Me.m_Info_Perforation.Reset()
        Me.m_Info_Decoupe.Reset()
        Me.m_Info_Rainage.Reset()
        Me.m_Info_Offset.Reset()
        Me.m_Info_Vernis.Reset()
        Me.m_Info_Machine.Reset()
        Me.m_Info_Encre_Recto.Reset()
        Me.m_Info_Encre_Verso.Reset()
    End Sub
End Class
