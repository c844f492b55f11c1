''' <summary>
''' Holds one 'Vernis' record of nine values read from text at indexes (1,1) to (1,9). The first
''' value, Numero, is kept as text. The other eight each carry the condition Numero "&gt;" "0", so
''' they all hang on that first value. The Set methods turn text into Booleans, doubles and
''' integers. Read-write properties give typed access to Numero, the flag, the code, both costs and
''' both pass counts. The recto and verso Booleans have no property here.
''' </summary>
Public Class Memo_Devis_Info_Vernis
   Inherits Memo_Bloc

#Region "Devis infos sur les Vernis"
#Region "Attributs"
   <Attribut_Index(1, 1), Attribut_Propriete_Associee("SetNumVernis", True)> Private m_Num_Vernis As String
   ''' <summary>
   ''' Compares the text property Numero with "0". The same condition repeats on every field through
   ''' (1,9).
   ''' </summary>
   <Attribut_Index(1, 2), Attribut_Propriete_Associee("SetVernisRecto", True), Attribut_Condition_Validateur("Numero", "0"), Attribut_Operateur(">")> Private m_Vernis_Recto As Boolean
   <Attribut_Index(1, 3), Attribut_Propriete_Associee("SetVernisVerso", True), Attribut_Condition_Validateur("Numero", "0"), Attribut_Operateur(">")> Private m_Vernis_Verso As Boolean
   <Attribut_Index(1, 4), Attribut_Propriete_Associee("SetVernisFlag", True), Attribut_Condition_Validateur("Numero", "0"), Attribut_Operateur(">")> Private m_Vernis_Flag As String
   <Attribut_Index(1, 5), Attribut_Propriete_Associee("SetVernisCode", True), Attribut_Condition_Validateur("Numero", "0"), Attribut_Operateur(">")> Private m_Vernis_Code As String
   <Attribut_Index(1, 6), Attribut_Propriete_Associee("SetVernisCoutFixe", True), Attribut_Condition_Validateur("Numero", "0"), Attribut_Operateur(">")> Private m_Vernis_Cout_Fixe As Double
   <Attribut_Index(1, 7), Attribut_Propriete_Associee("SetVernisCoutVar", True), Attribut_Condition_Validateur("Numero", "0"), Attribut_Operateur(">")> Private m_Vernis_Cout_Var As Double
   <Attribut_Index(1, 8), Attribut_Propriete_Associee("SetVernisPasseFixe", True), Attribut_Condition_Validateur("Numero", "0"), Attribut_Operateur(">")> Private m_Vernis_Passe_Fixe As Integer
   <Attribut_Index(1, 9), Attribut_Propriete_Associee("SetVernisPasseVar", True), Attribut_Condition_Validateur("Numero", "0"), Attribut_Operateur(">")> Private m_Vernis_Passe_Var As Integer
#End Region
#Region "Propriétés"
   ''' <summary>
   ''' The field conditions below refer to this property by the exact name Numero, so the name and
   ''' those attribute strings must change together.
   ''' </summary>
   Public Property Numero() As String
      Get
         Return Me.m_Num_Vernis
      End Get
      Set(ByVal value As String)
         Me.m_Num_Vernis = value
      End Set
   End Property
   ''' <summary>
   ''' These properties write the same fields the string setters fill, so a direct assignment and a
   ''' later Set call overwrite each other.
   ''' </summary>
   Public Property Flag() As String
      Get
         Return Me.m_Vernis_Flag
      End Get
      Set(ByVal value As String)
         Me.m_Vernis_Flag = value
      End Set
   End Property
   Public Property Code() As String
      Get
         Return Me.m_Vernis_Code
      End Get
      Set(ByVal value As String)
         Me.m_Vernis_Code = value
      End Set
   End Property
   Public Property Cout_Fixe() As Double
      Get
         Return Me.m_Vernis_Cout_Fixe
      End Get
      Set(ByVal value As Double)
         Me.m_Vernis_Cout_Fixe = value
      End Set
   End Property
   Public Property Cout_Variable() As Double
      Get
         Return Me.m_Vernis_Cout_Var
      End Get
      Set(ByVal value As Double)
         Me.m_Vernis_Cout_Var = value
      End Set
   End Property
   Public Property Passe_Fixe() As Integer
      Get
         Return Me.m_Vernis_Passe_Fixe
      End Get
      Set(ByVal value As Integer)
         Me.m_Vernis_Passe_Fixe = value
      End Set
   End Property
   Public Property Passe_Variable() As Integer
      Get
         Return Me.m_Vernis_Passe_Var
      End Get
      Set(ByVal value As Integer)
         Me.m_Vernis_Passe_Var = value
      End Set
   End Property
#End Region

#End Region

   Public Sub New()

   End Sub

#Region "Méthodes"
   Public Sub SetNumVernis(ByVal value As String)
      ' Kept as text. This is the value the ">" "0" conditions compare against.
      Me.m_Num_Vernis = value
   End Sub
   Public Sub SetVernisRecto(ByVal value As String)
      ' ParseBoolean is inherited from Memo_Bloc, and the result is stored but exposed by no
      ' property in this class.
      Me.m_Vernis_Recto = ParseBoolean(value)
   End Sub
   Public Sub SetVernisVerso(ByVal value As String)
      Me.m_Vernis_Verso = ParseBoolean(value)
   End Sub
   Public Sub SetVernisFlag(ByVal value As String)
      Me.m_Vernis_Flag = value
   End Sub
   Public Sub SetVernisCode(ByVal value As String)
      Me.m_Vernis_Code = value
   End Sub
   Public Sub SetVernisCoutFixe(ByVal value As String)
      ' A failed parse writes 0, and the decimal separator follows the current culture.
      Double.TryParse(value, Me.m_Vernis_Cout_Fixe)
   End Sub
   Public Sub SetVernisCoutVar(ByVal value As String)
      Double.TryParse(value, Me.m_Vernis_Cout_Var)
   End Sub
   Public Sub SetVernisPasseFixe(ByVal value As String)
      ' Whole numbers only: "4" gives 4, while "4,0" or "" give 0.
      Integer.TryParse(value, Me.m_Vernis_Passe_Fixe)
   End Sub
   Public Sub SetVernisPasseVar(ByVal value As String)
      Integer.TryParse(value, Me.m_Vernis_Passe_Var)
   End Sub
#End Region
End Class
