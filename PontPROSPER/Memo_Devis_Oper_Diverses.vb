''' <summary>
''' Classe qui gere les operations diverses du devis Prosper
''' </summary>
''' <remarks></remarks>
Public Class Memo_Devis_Oper_Diverses
   Inherits Memo_Bloc

#Region "Attributes"
   ''' <summary>
   ''' Positions 1 to 10 are always read. Positions 11 to 16 are read only when Numero_Version is
   ''' 120 or more, so older memos leave the flags False and the amounts 0.
   ''' </summary>
   <Attribut_Index(1, 1), Attribut_Propriete_Associee("SetTauxHoraire")> Private m_Taux_Horaire As Double
   ''' <summary>
   ''' Each field here is private and is assigned only in the setter whose name appears in its
   ''' Attribut_Propriete_Associee string, so those strings must keep matching the method names in
   ''' the Methodes region.
   ''' </summary>
   <Attribut_Index(1, 2), Attribut_Propriete_Associee("SetOperation")> Private m_Operation As String
   <Attribut_Index(1, 3), Attribut_Propriete_Associee("SetCode")> Private m_Code As String
   <Attribut_Index(1, 4), Attribut_Propriete_Associee("SetLibelle")> Private m_Libelle As String
   ''' <summary>
   ''' Fixed, variable and total costs are three separate readings from the memo, and nothing in
   ''' this class adds fixed and variable to check or rebuild the total.
   ''' </summary>
   <Attribut_Index(1, 5), Attribut_Propriete_Associee("SetCoutFixe")> Private m_Cout_Fixe As Double
   <Attribut_Index(1, 6), Attribut_Propriete_Associee("SetCoutVariable")> Private m_Cout_Variable As Double
   <Attribut_Index(1, 7), Attribut_Propriete_Associee("SetCoutTotal")> Private m_Cout_Total As Double
   ''' <summary>
   ''' Pass counts are whole numbers, unlike the cost fields beside them, which are Double.
   ''' </summary>
   <Attribut_Index(1, 8), Attribut_Propriete_Associee("SetPasseFixe")> Private m_Passe_Fixe As Integer
   <Attribut_Index(1, 9), Attribut_Propriete_Associee("SetPasseVariable")> Private m_Passe_Variable As Integer
   ''' <summary>
   ''' The unit is kept as free text and is not checked against any list.
   ''' </summary>
   <Attribut_Index(1, 10), Attribut_Propriete_Associee("SetUnite")> Private m_Unite As String
   ''' <summary>
   ''' The three flags at 11 to 13 pair with the amounts at 14 to 16 in the order fixed, variable,
   ''' total.
   ''' </summary>
   <Attribut_Index(1, 11), Attribut_Propriete_Associee("SetCoutFixeImpose"), Attribut_Condition_Validateur("Numero_Version", "120"), Attribut_Operateur(">=")> Private m_Cout_Fixe_Impose As Boolean
   <Attribut_Index(1, 12), Attribut_Propriete_Associee("SetCoutVariableImpose"), Attribut_Condition_Validateur("Numero_Version", "120"), Attribut_Operateur(">=")> Private m_Cout_Variable_Impose As Boolean
   <Attribut_Index(1, 13), Attribut_Propriete_Associee("SetCoutTotalImpose"), Attribut_Condition_Validateur("Numero_Version", "120"), Attribut_Operateur(">=")> Private m_Cout_Total_Impose As Boolean
   ''' <summary>
   ''' A flag and its amount are independent fields, so a flag can be True while its amount stays 0
   ''' if the text at position 14 fails to parse.
   ''' </summary>
   <Attribut_Index(1, 14), Attribut_Propriete_Associee("SetCoutFixeImposition"), Attribut_Condition_Validateur("Numero_Version", "120"), Attribut_Operateur(">=")> Private m_Cout_Fixe_Imposition As Double
   <Attribut_Index(1, 15), Attribut_Propriete_Associee("SetCoutVariableImposition"), Attribut_Condition_Validateur("Numero_Version", "120"), Attribut_Operateur(">=")> Private m_Cout_Variable_Imposition As Double
   <Attribut_Index(1, 16), Attribut_Propriete_Associee("SetCoutTotalImposition"), Attribut_Condition_Validateur("Numero_Version", "120"), Attribut_Operateur(">=")> Private m_Cout_Total_Imposition As Double
#End Region

#Region "Properties"
   ''' <summary>
   ''' Each read-only property returns its field as last set, so before any setter runs the property
   ''' gives 0, Nothing or False.
   ''' </summary>
   Public ReadOnly Property Taux_Horaire() As Double
      Get
         Return Me.m_Taux_Horaire
      End Get
   End Property
   Public ReadOnly Property Operation() As String
      Get
         Return Me.m_Operation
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
   Public ReadOnly Property Cout_Total() As Double
      Get
         Return Me.m_Cout_Total
      End Get
   End Property
   Public ReadOnly Property Passe_Fixe() As Integer
      Get
         Return Me.m_Passe_Fixe
      End Get
   End Property
   Public ReadOnly Property Passe_Variable() As Integer
      Get
         Return Me.m_Passe_Variable
      End Get
   End Property
   Public ReadOnly Property Unite() As String
      Get
         Return Me.m_Unite
      End Get
   End Property
   Public ReadOnly Property Cout_Fixe_Impose() As Boolean
      Get
         Return m_Cout_Fixe_Impose
      End Get
   End Property
   Public ReadOnly Property Cout_Variable_Impose() As Boolean
      Get
         Return m_Cout_Variable_Impose
      End Get
   End Property
   Public ReadOnly Property Cout_Total_Impose() As Boolean
      Get
         Return m_Cout_Total_Impose
      End Get
   End Property
   ''' <summary>
   ''' Exposes the amount read at position 14. The variable and total versions expose positions 15
   ''' and 16.
   ''' </summary>
   Public ReadOnly Property Cout_Fixe_Avant_Imposition() As Double
      Get
         Return m_Cout_Fixe_Imposition
      End Get
   End Property
   Public ReadOnly Property Cout_Variable_Avant_Imposition() As Double
      Get
         Return m_Cout_Variable_Imposition
      End Get
   End Property
   Public ReadOnly Property Cout_Total_Avant_Imposition() As Double
      Get
         Return m_Cout_Total_Imposition
      End Get
   End Property
#End Region

   ''' <summary>
   ''' Nothing is initialised here, so every field keeps its type default until the matching setter
   ''' is called.
   ''' </summary>
   Public Sub New()

   End Sub

#Region "Methodes"
   ''' <summary>
   ''' Parsing follows the current culture. "45,50" gives 45.5 under French settings, but under
   ''' English settings the comma is read as a thousands separator and gives 4550.
   ''' </summary>
   Public Sub SetTauxHoraire(ByVal value As String)
      Double.TryParse(value, Me.m_Taux_Horaire)
   End Sub
   Public Sub SetOperation(ByVal value As String)
      ' Strings are stored exactly as passed, with no trimming, and Nothing or empty text is kept
      ' as it is.
      Me.m_Operation = value
   End Sub
   Public Sub SetCode(ByVal value As String)
      Me.m_Code = value
   End Sub
   Public Sub SetLibelle(ByVal value As String)
      Me.m_Libelle = value
   End Sub
   Public Sub SetCoutFixe(ByVal value As String)
      ' On a failed parse, such as empty or non-numeric text, TryParse writes 0 into the field, so
      ' any earlier value is lost rather than kept.
      Double.TryParse(value, Me.m_Cout_Fixe)
   End Sub
   Public Sub SetCoutVariable(ByVal value As String)
      Double.TryParse(value, Me.m_Cout_Variable)
   End Sub
   Public Sub SetCoutTotal(ByVal value As String)
      ' The total is parsed on its own and not derived from the other two costs, so a fixed 10 and
      ' a variable 5 can sit beside a total read as 20.
      Double.TryParse(value, Me.m_Cout_Total)
   End Sub
   ''' <summary>
   ''' Pass counts must be whole numbers. "2.5", or a value past Int32.MaxValue (2147483647), fails
   ''' and leaves 0.
   ''' </summary>
   Public Sub SetPasseFixe(ByVal value As String)
      Integer.TryParse(value, Me.m_Passe_Fixe)
   End Sub
   Public Sub SetPasseVariable(ByVal value As String)
      ' Leading and trailing spaces and a sign are accepted, so " -3 " gives -3, and negative
      ' counts are not rejected.
      Integer.TryParse(value, Me.m_Passe_Variable)
   End Sub
   Public Sub SetUnite(ByVal value As String)
      Me.m_Unite = value
   End Sub
   ''' <summary>
   ''' ParseBoolean converts the memo text. The result is what Cout_Fixe_Impose returns.
   ''' </summary>
   Public Sub SetCoutFixeImpose(ByVal value As String)
      m_Cout_Fixe_Impose = ParseBoolean(value)
   End Sub
   Public Sub SetCoutVariableImpose(ByVal value As String)
      m_Cout_Variable_Impose = ParseBoolean(value)
   End Sub
   Public Sub SetCoutTotalImpose(ByVal value As String)
      ' The field holds whatever ParseBoolean returns and is kept separate from the total amount
      ' that SetCoutTotalImposition sets.
      m_Cout_Total_Impose = ParseBoolean(value)
   End Sub
   Public Sub SetCoutFixeImposition(ByVal value As String)
      Double.TryParse(value, Me.m_Cout_Fixe_Imposition)
   End Sub
   Public Sub SetCoutVariableImposition(ByVal value As String)
      ' A 0 here can mean a real zero, text that failed to parse, or a position skipped for an
      ' older version, and the field alone does not tell these apart.
      Double.TryParse(value, Me.m_Cout_Variable_Imposition)
   End Sub
   Public Sub SetCoutTotalImposition(ByVal value As String)
      ' This setter parses with the current culture, like the other amount setters, so the decimal
      ' separator in the memo must match the regional settings where the code runs.
      Double.TryParse(value, Me.m_Cout_Total_Imposition)
   End Sub
#End Region
End Class
