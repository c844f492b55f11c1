''' <summary>
''' Holds one 'Livraison' line of a quote read from text. A code and a label are kept as given. A
''' quantity, a variable cost, a weight and a total cost are parsed as numbers. From Numero_Version
''' 120 on, it also holds the Cout_Impose flag and the Cout_Imposition value. Each field names its
''' Set method in an attribute at indexes (1,1) to (1,8), and every field has a read-only property.
''' </summary>
Public Class Memo_Devis_Livraison
   Inherits Memo_Bloc
    '1- code 2- libelle 3- quantite 4-cout variable 5- poids 6- cout total 7 -cout impose 8-cout imposition
#Region "Attributes"
   <Attribut_Index(1, 1), Attribut_Propriete_Associee("SetCode")> Private m_Code As String
   <Attribut_Index(1, 2), Attribut_Propriete_Associee("SetLibelle")> Private m_Libelle As String
   <Attribut_Index(1, 3), Attribut_Propriete_Associee("SetQuantite")> Private m_Quantite As Integer
   <Attribut_Index(1, 4), Attribut_Propriete_Associee("SetCoutVariable")> Private m_Cout_Variable As Double
   <Attribut_Index(1, 5), Attribut_Propriete_Associee("SetPoids")> Private m_Poids As Double
   ''' <summary>
   ''' Cout_Total is taken as parsed from text; nothing in this class computes it from Quantite,
   ''' Cout_Variable or Poids.
   ''' </summary>
   <Attribut_Index(1, 6), Attribut_Propriete_Associee("SetCoutTotal")> Private m_Cout_Total As Double

   ''' <summary>
   ''' Indexes (1,7) and (1,8) share the condition Numero_Version "&gt;=" "120", the same threshold
   ''' used by the matching fields of Memo_Devis_Conditionement.
   ''' </summary>
   <Attribut_Index(1, 7), Attribut_Propriete_Associee("SetCoutImpose"), Attribut_Condition_Validateur("Numero_Version", "120"), Attribut_Operateur(">=")> Private m_Cout_Impose As Boolean
   <Attribut_Index(1, 8), Attribut_Propriete_Associee("SetCoutImposition"), Attribut_Condition_Validateur("Numero_Version", "120"), Attribut_Operateur(">=")> Private m_Cout_Imposition As Double
#End Region

#Region "Properties"
   Public ReadOnly Property Cout_Variable() As Double
      Get
         Return Me.m_Cout_Variable
      End Get
   End Property
   Public ReadOnly Property Code() As String
      Get
         Return Me.m_Code
      End Get
   End Property
   Public ReadOnly Property Libelle() As String
      Get
         Return Me.m_Libelle
      End Get
   End Property
   Public ReadOnly Property Quantite() As Integer
      Get
         Return Me.m_Quantite
      End Get
   End Property
   Public ReadOnly Property Poids() As Double
      Get
         Return Me.m_Poids
      End Get
   End Property
   Public ReadOnly Property Cout_Total() As Double
      Get
         Return Me.m_Cout_Total
      End Get
   End Property
   Public ReadOnly Property Cout_Impose() As Boolean
      Get
         Return m_Cout_Impose
      End Get
   End Property
   Public ReadOnly Property Cout_Imposition() As Double
      Get
         Return Me.m_Cout_Imposition
      End Get
   End Property
#End Region

   Public Sub New()

   End Sub

#Region "Methodes"
   Public Sub SetCoutVariable(ByVal value As String)
      ' A failed parse stores 0, which replaces any earlier cost.
      Double.TryParse(value, Me.m_Cout_Variable)
   End Sub
   Public Sub SetCode(ByVal value As String)
      Me.m_Code = value
   End Sub
   Public Sub SetLibelle(ByVal value As String)
      Me.m_Libelle = value
   End Sub
   Public Sub SetQuantite(ByVal value As String)
      ' Whole numbers only: "150" gives 150, while "150.0" or "" store 0.
      Integer.TryParse(value, Me.m_Quantite)
   End Sub
   Public Sub SetPoids(ByVal value As String)
      ' Double.TryParse follows the current culture, so the separator in "2,5" or "2.5" must match
      ' it; any failure stores 0.
      Double.TryParse(value, Me.m_Poids)
   End Sub
   Public Sub SetCoutTotal(ByVal value As String)
      Double.TryParse(value, Me.m_Cout_Total)
   End Sub
   Public Sub SetCoutImpose(ByVal value As String)
      ' ParseBoolean from Memo_Bloc turns the text into the flag. Unlike
      ' Memo_Devis_Conditionement.Nb_Paquet_Impose, the property here returns it as a Boolean.
      m_Cout_Impose = ParseBoolean(value)
   End Sub
   Public Sub SetCoutImposition(ByVal value As String)
      Double.TryParse(value, Me.m_Cout_Imposition)
   End Sub
#End Region
End Class
