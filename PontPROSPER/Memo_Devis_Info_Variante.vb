''' <summary>
''' Holds one quote variant read as six fixed-width fields in index order: a 35-character label, two
''' 12-character prices, two 8-character quantities and an 8-character m_Prix_Ex, 83 characters in
''' all. Each field goes to a setter that stores or parses it; the properties only read back, and
''' Reset clears them.
''' </summary>
Public Class Memo_Devis_Info_Variante
    Inherits Memo_Bloc

#Region "Attributs"

    <Attribut_Longueur(35) _
    , Attribut_Index(1) _
    , Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe) _
    , Attribut_Propriete_Associee("SetLibelle", True)> _
    Private m_Libelle As String

    <Attribut_Longueur(12) _
    , Attribut_Index(2) _
    , Attribut_Propriete_Associee("SetPrixTrans", True) _
    , Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> _
    Private m_Prix_Trans As Double

    <Attribut_Propriete_Associee("SetPrixSup", True) _
    , Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe) _
    , Attribut_Index(3) _
    , Attribut_Longueur(12)> _
    Private m_Prix_Sup As Double

    <Attribut_Propriete_Associee("SetQte", True) _
    , Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe) _
    , Attribut_Index(4) _
    , Attribut_Longueur(8)> _
    Private m_Qte As Integer

    <Attribut_Longueur(8) _
    , Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe) _
    , Attribut_Index(5) _
    , Attribut_Propriete_Associee("SetQteSup", True)> _
    Private m_Qte_Sup As Integer

    <Attribut_Index(6) _
    , Attribut_Propriete_Associee("SetPrixEx", True) _
    , Attribut_Longueur(8) _
    , Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> _
    Private m_Prix_Ex As Double

#End Region

#Region "Propriete"

    Public ReadOnly Property Libelle() As String
        Get
            Return m_Libelle
        End Get
    End Property

    Public ReadOnly Property Prix_A_Transmettre() As Double
        Get
            Return m_Prix_Trans
        End Get
    End Property

    Public ReadOnly Property Prix_Exemplaire() As Double
        Get
            Return m_Prix_Ex
        End Get
    End Property

    Public ReadOnly Property Prix_Supplements() As Double
        Get
            Return m_Prix_Sup
        End Get
    End Property

    Public ReadOnly Property Quantite() As Integer
        Get
            Return m_Qte
        End Get
    End Property

    Public ReadOnly Property Quantite_Supplementaire() As Integer
        Get
            Return m_Qte_Sup
        End Get
    End Property

#End Region

#Region "Setter"

    Public Sub SetLibelle(ByVal s As String)
        m_Libelle = s
    End Sub

    Public Sub SetPrixTrans(ByVal s As String)
        ' Double.TryParse uses the current culture and tolerates the padding of fixed-width
        ' fields, so "      12.50" parses only where '.' is the decimal separator; on failure the
        ' field becomes 0.
        Double.TryParse(s, m_Prix_Trans)
    End Sub

    Public Sub SetPrixSup(ByVal s As String)
        Double.TryParse(s, m_Prix_Sup)
    End Sub

    Public Sub SetQte(ByVal s As String)
        ' Integer.TryParse accepts leading and trailing spaces, so "      25" gives 25, while a
        ' decimal such as "2.5" fails and leaves 0.
        Integer.TryParse(s, m_Qte)
    End Sub

    Public Sub SetQteSup(ByVal s As String)
        Integer.TryParse(s, m_Qte_Sup)
    End Sub

    Public Sub SetPrixEx(ByVal s As String)
        Double.TryParse(s, m_Prix_Ex)
    End Sub

#End Region

#Region "Methodes"

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Clears the label and sets every numeric field to 0, the same value a failed parse leaves.
    ''' </summary>
    Public Overrides Sub Reset()
        MyBase.Reset()
        m_Libelle = ""
        m_Prix_Ex = 0.0
        m_Prix_Sup = 0.0
        m_Prix_Trans = 0.0
        m_Qte = 0
        m_Qte_Sup = 0
    End Sub

#End Region

End Class
