''' <summary>
''' Holds one record of thirteen values read from text, addressed by index attributes (1,1) to
''' (1,13) that vary the second coordinate. Each field names the Set method that fills it. The Set
''' methods parse strings into doubles, integers or Booleans, or keep them as text. Read-only
''' properties expose the results, some under names that differ from their fields. The last five
''' fields carry a condition on Numero_Version with "&gt;=", four against "120" and one against
''' "125".
''' </summary>
Public Class Memo_Devis_Conditionement
   Inherits Memo_Bloc
   '1-Taux horaire. 2-Volume utile et nb ex/ut. 3- Code ,4 - Libelle ,5 - coutfixe,6-nb exemplaires -7 nb paquets -8 cout variable 

#Region "Attributes"
   <Attribut_Index(1, 1), Attribut_Propriete_Associee("SetTauxHoraire")> Private m_Taux_Horaire As Double
   ''' <summary>
   ''' Kept as raw text, not parsed, unlike the numeric fields around it.
   ''' </summary>
   <Attribut_Index(1, 2), Attribut_Propriete_Associee("SetVolumeUtile")> Private m_Volume_Utile As String
   <Attribut_Index(1, 3), Attribut_Propriete_Associee("SetCode")> Private m_Code As String
   <Attribut_Index(1, 4), Attribut_Propriete_Associee("SetLibelle")> Private m_Libelle As String
   <Attribut_Index(1, 5), Attribut_Propriete_Associee("SetCoutFixe")> Private m_Cout_Fixe As Double
   <Attribut_Index(1, 6), Attribut_Propriete_Associee("SetNbExemplaires")> Private m_Nb_Exemplaires As Integer
   <Attribut_Index(1, 7), Attribut_Propriete_Associee("SetNbPaquets")> Private m_Nb_Paquets As Integer
   <Attribut_Index(1, 8), Attribut_Propriete_Associee("SetCoutVariable")> Private m_Cout_Variable As Double
   ''' <summary>
   ''' Indexes (1,9) to (1,12) share the condition Numero_Version "&gt;=" "120", and (1,13) raises
   ''' the threshold to "125".
   ''' </summary>
   <Attribut_Index(1, 9), Attribut_Propriete_Associee("SetNbPaquetImpose"), Attribut_Condition_Validateur("Numero_Version", "120"), Attribut_Operateur(">=")> Private m_Nb_Paquet_Impose As Boolean
   <Attribut_Index(1, 10), Attribut_Propriete_Associee("SetCoutImpose"), Attribut_Condition_Validateur("Numero_Version", "120"), Attribut_Operateur(">=")> Private m_Cout_Impose As Boolean
   <Attribut_Index(1, 11), Attribut_Propriete_Associee("SetNbPaquetImposition"), Attribut_Condition_Validateur("Numero_Version", "120"), Attribut_Operateur(">=")> Private m_Nb_Paquets_Imposition As Integer
   <Attribut_Index(1, 12), Attribut_Propriete_Associee("SetCoutImposition"), Attribut_Condition_Validateur("Numero_Version", "120"), Attribut_Operateur(">=")> Private m_Cout_Imposition As Double
   <Attribut_Index(1, 13), Attribut_Propriete_Associee("SetNbExemplairesCond"), Attribut_Condition_Validateur("Numero_Version", "125"), Attribut_Operateur(">=")> Private m_Nb_Exemplaires_Cond As Integer
#End Region

#Region "Properties"

   Public ReadOnly Property Taux_Horaire() As Double
      Get
         Return Me.m_Taux_Horaire
      End Get
   End Property
   Public ReadOnly Property Volume_Utile() As String
      Get
         Return Me.m_Volume_Utile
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
   Public ReadOnly Property Cout_Fixe() As Double
      Get
         Return Me.m_Cout_Fixe
      End Get
   End Property
   Public ReadOnly Property Cout_Variable() As Double
      Get
         Return Me.m_Cout_Variable
      End Get
   End Property
   Public ReadOnly Property Nb_Exemplaires() As Integer
      Get
         Return Me.m_Nb_Exemplaires
      End Get
   End Property
   Public ReadOnly Property Nb_Exemplaires_Cond() As Integer
      Get
         Return Me.m_Nb_Exemplaires_Cond
      End Get
   End Property
   Public ReadOnly Property Nb_Paquets() As Integer
      Get
         Return Me.m_Nb_Paquets
      End Get
   End Property
   Public ReadOnly Property Nb_Paquet_Impose() As Integer
      Get
         ' CInt on a Boolean gives -1 for True and 0 for False, so callers should compare the
         ' result against 0, not against 1.
         Return CInt(Me.m_Nb_Paquet_Impose)
      End Get
   End Property
   Public ReadOnly Property Nb_Paquet_Avant_Imposition() As Integer
      Get
         ' Exposes m_Nb_Paquets_Imposition, the value filled at index (1,11) by
         ' SetNbPaquetImposition.
         Return m_Nb_Paquets_Imposition
      End Get
   End Property
   Public ReadOnly Property Cout_Impose() As Boolean
      Get
         ' Unlike Nb_Paquet_Impose, this flag is returned as a Boolean with no conversion.
         Return m_Cout_Impose
      End Get
   End Property
   Public ReadOnly Property Cout_Avant_Imposition() As Double
      Get
         ' Exposes m_Cout_Imposition, filled at index (1,12) by SetCoutImposition.
         Return Me.m_Cout_Imposition
      End Get
   End Property

#End Region


   Public Sub New()

   End Sub

#Region "Methodes"
   Public Sub SetTauxHoraire(ByVal value As String)
      ' Parsing follows the current culture, and a failed parse stores 0, so bad text overwrites
      ' an earlier rate with 0.
      Double.TryParse(value, Me.m_Taux_Horaire)
   End Sub
   Public Sub SetVolumeUtile(ByVal value As String)
      ' Stored exactly as received; no trimming or parsing takes place.
      Me.m_Volume_Utile = value
   End Sub
   Public Sub SetCode(ByVal value As String)
      Me.m_Code = value
   End Sub
   Public Sub SetLibelle(ByVal value As String)
      Me.m_Libelle = value
   End Sub
   Public Sub SetCoutFixe(ByVal value As String)
      Double.TryParse(value, Me.m_Cout_Fixe)
   End Sub
   Public Sub SetCoutVariable(ByVal value As String)
      Double.TryParse(value, Me.m_Cout_Variable)
   End Sub
   Public Sub SetNbExemplaires(ByVal value As String)
      Integer.TryParse(value, Me.m_Nb_Exemplaires)
   End Sub
   Public Sub SetNbExemplairesCond(ByVal value As String)
      ' Filled only from index (1,13), the one field whose condition uses version "125".
      Integer.TryParse(value, Me.m_Nb_Exemplaires_Cond)
   End Sub
   Public Sub SetNbPaquets(ByVal value As String)
      Integer.TryParse(value, Me.m_Nb_Paquets)
   End Sub
   Public Sub SetNbPaquetImpose(ByVal value As String)
      ' ParseBoolean comes from Memo_Bloc. Its result feeds this field and, through CInt, the
      ' Nb_Paquet_Impose property.
      m_Nb_Paquet_Impose = ParseBoolean(value)
   End Sub
   Public Sub SetCoutImpose(ByVal value As String)
      m_Cout_Impose = ParseBoolean(value)
   End Sub
   Public Sub SetNbPaquetImposition(ByVal value As String)
      ' A failed parse writes 0, the same as the other integer setters.
      Integer.TryParse(value, Me.m_Nb_Paquets_Imposition)
   End Sub
   Public Sub SetCoutImposition(ByVal value As String)
      Double.TryParse(value, Me.m_Cout_Imposition)
   End Sub
#End Region
End Class
