''' <summary>
''' Holds one summary line of a quote, keyed by a group code: a label, fixed and variable time,
''' cost, margin and selling price, the two selling prices from before modification, a total, and a
''' flag per quantity telling whether it was modified. Text reaches each field through the public
''' setter named in its attribute, which uses TryParse for numbers and the inherited ParseString and
''' ParseBoolean for text and flags. Public properties read and write the same fields. The two time
''' flags are stored as Double and become Boolean by comparison with zero, while the other flags are
''' plain Boolean.
''' </summary>
Public Class Memo_Devis_Synthese
    Inherits Memo_Bloc

#Region "Déclarations"
    <Attribut_Propriete_Associee("SetCodeGroupe"), Attribut_Index(1, 1)> Private m_Code_Grp As String
    <Attribut_Propriete_Associee("SetLibelle"), Attribut_Index(1, 2)> Private m_Libelle As String
    ''' <summary>
    ''' Index pairs follow the same scheme as the cost line: (1, n) holds the current value and (2,
    ''' n) the before-modification value. That pairing appears only on the two selling prices, at n
    ''' = 9 and 10, both with fixed length 12.
    ''' </summary>
    <Attribut_Propriete_Associee("SetTempsFixe"), Attribut_Index(1, 3)> Private m_Temps_Fixe As Double
    <Attribut_Propriete_Associee("SetTempsVariable"), Attribut_Index(1, 4)> Private m_Temps_Variable As Double
    <Attribut_Propriete_Associee("SetCoutsFixe"), Attribut_Index(1, 5)> Private m_Couts_Fixe As Double
    ''' <summary>
    ''' The setter is spelled SrtCoutsVariable both here and on the method below; the two strings
    ''' must stay identical for the link to hold.
    ''' </summary>
    <Attribut_Propriete_Associee("SrtCoutsVariable"), Attribut_Index(1, 6)> Private m_Couts_Variable As Double
    <Attribut_Propriete_Associee("SetMargeFixe"), Attribut_Index(1, 7)> Private m_Marge_Fixe As Double
    <Attribut_Propriete_Associee("SetMargeVariable"), Attribut_Index(1, 8)> Private m_Marge_Variable As Double
    <Attribut_Propriete_Associee("SetPrixVenteFixe"), Attribut_Index(1, 9), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Prix_Vente_Fixe As Double
    <Attribut_Propriete_Associee("SetPrixVenteFAvModif"), Attribut_Index(2, 9), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Prix_Vente_F_Av_Modif As Double
    <Attribut_Propriete_Associee("SetPrixVenteVar"), Attribut_Index(1, 10), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Prix_Vente_Variable As Double
    <Attribut_Propriete_Associee("SetPrixVenteVarAvModif"), Attribut_Index(2, 10), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Prix_Vente_Var_Av_Modif As Double
    ''' <summary>
    ''' The total selling price is stored as parsed; this class does not compute it from the fixed
    ''' and variable prices.
    ''' </summary>
    <Attribut_Propriete_Associee("SetTotalPrixVente"), Attribut_Index(1, 11)> Private m_Total_Prix_Vente As Double
    ''' <summary>
    ''' The two time flags are Doubles, not Booleans like the flags after them, and the Est_
    ''' properties treat any nonzero value as modified.
    ''' </summary>
    <Attribut_Propriete_Associee("setTempsFixeModif"), Attribut_Index(1, 12)> Private m_Temps_Fixe_Modif As Double
    <Attribut_Propriete_Associee("SetTempsVerModif"), Attribut_Index(1, 13)> Private m_Temp_Var_Modif As Double
    <Attribut_Propriete_Associee("SetCoutsFixeModif"), Attribut_Index(1, 14)> Private m_Cout_Fixe_Modif As Boolean
    <Attribut_Propriete_Associee("SetCoutsVarModif"), Attribut_Index(1, 15)> Private m_Cout_Var_Modif As Boolean
    <Attribut_Propriete_Associee("SetMargeFixeModif"), Attribut_Index(1, 16)> Private m_Marge_Fixe_Modif As Boolean
    <Attribut_Propriete_Associee("SetMargeVarModif"), Attribut_Index(1, 17)> Private m_Marge_Var_Modif As Boolean
    <Attribut_Propriete_Associee("SetPrixVenteFixeModif"), Attribut_Index(1, 18)> Private m_Prix_Vente_F_Modif As Boolean
    <Attribut_Propriete_Associee("SetPrixVenteVarModif"), Attribut_Index(1, 19)> Private m_Prix_Vente_V_Modif As Boolean
#End Region 'Déclarations

#Region "Propriétés Publiques"
    Public Property Code_Regroupement() As String
        Get
            Return m_Code_Grp
        End Get
        Set(ByVal value As String)
            m_Code_Grp = value
        End Set
    End Property

    Public Property Libelle() As String
        Get
            Return m_Libelle
        End Get
        Set(ByVal value As String)
            m_Libelle = value
        End Set
    End Property

    Public Property Temps_Fixe() As Double
        Get
            Return m_Temps_Fixe
        End Get
        Set(ByVal value As Double)
            m_Temps_Fixe = value
        End Set
    End Property

    Public Property Temps_Variable() As Double
        Get
            Return m_Temps_Variable
        End Get
        Set(ByVal value As Double)
            m_Temps_Variable = value
        End Set
    End Property

    Public Property Couts_Fixe() As Double
        Get
            Return m_Couts_Fixe
        End Get
        Set(ByVal value As Double)
            m_Couts_Fixe = value
        End Set
    End Property

    Public Property Couts_Variable() As Double
        Get
            Return m_Couts_Variable
        End Get
        Set(ByVal value As Double)
            m_Couts_Variable = value
        End Set
    End Property

    Public Property Marge_Fixe() As Double
        Get
            Return m_Marge_Fixe
        End Get
        Set(ByVal value As Double)
            m_Marge_Fixe = value
        End Set
    End Property

    Public Property Marge_Variable() As Double
        Get
            Return m_Marge_Variable
        End Get
        Set(ByVal value As Double)
            m_Marge_Variable = value
        End Set
    End Property

    Public Property Prix_Vente_Fixe() As Double
        Get
            Return m_Prix_Vente_Fixe
        End Get
        Set(ByVal value As Double)
            m_Prix_Vente_Fixe = value
        End Set
    End Property

    Public Property Prix_Vente_Fixe_Avant_Modification() As Double
        Get
            Return m_Prix_Vente_F_Av_Modif
        End Get
        Set(ByVal value As Double)
            m_Prix_Vente_F_Av_Modif = value
        End Set
    End Property

    Public Property Prix_Vente_Variable() As Double
        Get
            Return m_Prix_Vente_Variable
        End Get
        Set(ByVal value As Double)
            m_Prix_Vente_Variable = value
        End Set
    End Property

    Public Property Prix_Vente_Variable_Avant_Modification() As Double
        Get
            Return m_Prix_Vente_Var_Av_Modif
        End Get
        Set(ByVal value As Double)
            m_Prix_Vente_Var_Av_Modif = value
        End Set
    End Property

    Public Property Total_Prix_Vente() As Double
        Get
            Return m_Total_Prix_Vente
        End Get
        Set(ByVal value As Double)
            m_Total_Prix_Vente = value
        End Set
    End Property

    ''' <summary>
    ''' Reads true for any nonzero value. Writing goes through CDbl, which turns True into -1 and
    ''' False into 0, so a round trip returns the same Boolean even though the stored number is -1.
    ''' </summary>
    Public Property Est_Temps_Fixe_Modifier() As Boolean
        Get
            Return m_Temps_Fixe_Modif <> 0
        End Get
        Set(ByVal value As Boolean)
            m_Temps_Fixe_Modif = CDbl(value)
        End Set
    End Property

    Public Property Est_Temps_Variable_Modifier() As Boolean
        Get
            Return m_Temp_Var_Modif <> 0
        End Get
        Set(ByVal value As Boolean)
            m_Temp_Var_Modif = CDbl(value)
        End Set
    End Property

    ''' <summary>
    ''' The remaining flags are stored as Boolean and returned unchanged.
    ''' </summary>
    Public Property Est_Couts_Fixe_Modifier() As Boolean
        Get
            Return m_Cout_Fixe_Modif
        End Get
        Set(ByVal value As Boolean)
            m_Cout_Fixe_Modif = value
        End Set
    End Property

    Public Property Est_Couts_Variable_Modifier() As Boolean
        Get
            Return m_Cout_Var_Modif
        End Get
        Set(ByVal value As Boolean)
            m_Cout_Var_Modif = value
        End Set
    End Property

    Public Property Est_Marge_Fixe_Modifier() As Boolean
        Get
            Return m_Marge_Fixe_Modif
        End Get
        Set(ByVal value As Boolean)
            m_Marge_Fixe_Modif = value
        End Set
    End Property

    Public Property Est_Marge_Variable_Modifier() As Boolean
        Get
            Return m_Marge_Var_Modif
        End Get
        Set(ByVal value As Boolean)
            m_Marge_Var_Modif = value
        End Set
    End Property

    Public Property Est_Prix_Vente_Fixe_Modifier() As Boolean
        Get
            Return m_Prix_Vente_F_Modif
        End Get
        Set(ByVal value As Boolean)
            m_Prix_Vente_F_Modif = value
        End Set
    End Property

    Public Property Est_Prix_Vente_Variable_Modifier() As Boolean
        Get
            Return m_Prix_Vente_V_Modif
        End Get
        Set(ByVal value As Boolean)
            m_Prix_Vente_V_Modif = value
        End Set
    End Property
#End Region 'Propriétés Publiques

#Region "Sub New"
    Public Sub New()

    End Sub
#End Region 'Sub New

#Region "Méthodes Privées"
    ''' <summary>
    ''' These setters are Public despite the region name, so callers can feed raw text to a field
    ''' directly as well as through the attribute names.
    ''' </summary>
    Public Sub SetCodeGroupe(ByVal value As String)
        m_Code_Grp = ParseString(value)
    End Sub

    Public Sub SetLibelle(ByVal value As String)
        m_Libelle = ParseString(value)
    End Sub

    ''' <summary>
    ''' A failed Double.TryParse stores 0 in the field and its Boolean result is dropped; numbers
    ''' are read in the current culture's format.
    ''' </summary>
    Public Sub SetTempsFixe(ByVal value As String)
        Double.TryParse(value, m_Temps_Fixe)
    End Sub

    Public Sub SetTempsVariable(ByVal value As String)
        Double.TryParse(value, m_Temps_Variable)
    End Sub

    Public Sub SetCoutsFixe(ByVal value As String)
        Double.TryParse(value, m_Couts_Fixe)
    End Sub

    Public Sub SrtCoutsVariable(ByVal value As String)
        Double.TryParse(value, m_Couts_Variable)
    End Sub

    Public Sub SetMargeFixe(ByVal value As String)
        Double.TryParse(value, m_Marge_Fixe)
    End Sub

    Public Sub SetMargeVariable(ByVal value As String)
        Double.TryParse(value, m_Marge_Variable)
    End Sub

    Public Sub SetPrixVenteFixe(ByVal value As String)
        Double.TryParse(value, m_Prix_Vente_Fixe)
    End Sub

    Public Sub SetPrixVenteFAvModif(ByVal value As String)
        Double.TryParse(value, m_Prix_Vente_F_Av_Modif)
    End Sub

    Public Sub SetPrixVenteVar(ByVal value As String)
        Double.TryParse(value, m_Prix_Vente_Variable)
    End Sub

    Public Sub SetPrixVenteVarAvModif(ByVal value As String)
        Double.TryParse(value, m_Prix_Vente_Var_Av_Modif)
    End Sub

    Public Sub SetTotalPrixVente(ByVal value As String)
        Double.TryParse(value, m_Total_Prix_Vente)
    End Sub

    ''' <summary>
    ''' This flag is parsed as a number: "1" or "-1" sets it, while "0", "" and non-numeric text
    ''' such as "True" fail or give zero and clear it.
    ''' </summary>
    Public Sub setTempsFixeModif(ByVal value As String)
        Double.TryParse(value, m_Temps_Fixe_Modif)
    End Sub

    ''' <summary>
    ''' This flag goes through ParseBoolean and then CDbl, so True is stored as -1 and False as 0,
    ''' which Est_Temps_Variable_Modifier reads back as true and false.
    ''' </summary>
    Public Sub SetTempsVerModif(ByVal value As String)
        m_Temp_Var_Modif = CDbl(ParseBoolean(value))
    End Sub

    ''' <summary>
    ''' The Boolean flags keep ParseBoolean's result as is, with no numeric step.
    ''' </summary>
    Public Sub SetCoutsFixeModif(ByVal value As String)
        m_Cout_Fixe_Modif = ParseBoolean(value)
    End Sub

    Public Sub SetCoutsVarModif(ByVal value As String)
        m_Cout_Var_Modif = ParseBoolean(value)
    End Sub

    Public Sub SetMargeFixeModif(ByVal value As String)
        m_Marge_Fixe_Modif = ParseBoolean(value)
    End Sub

    Public Sub SetMargeVarModif(ByVal value As String)
        m_Marge_Var_Modif = ParseBoolean(value)
    End Sub

    Public Sub SetPrixVenteFixeModif(ByVal value As String)
        m_Prix_Vente_F_Modif = ParseBoolean(value)
    End Sub

    Public Sub SetPrixVenteVarModif(ByVal value As String)
        m_Prix_Vente_V_Modif = ParseBoolean(value)
    End Sub
#End Region 'Méthodes Privées

End Class 'Memo_Devis_Synthese
