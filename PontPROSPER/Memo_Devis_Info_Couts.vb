''' <summary>
''' Holds one cost record read from text at indexes (1,1) to (1,6). The flag and code pass through
''' the base class's ParseString. The fixed cost is parsed as a number. The variable cost and two
''' pass counts carry the condition Flag = "C". Each field names its Set method, and only Flag and
''' Code have public getters here.
''' </summary>
Public Class Memo_Devis_Info_Couts
   Inherits Memo_Bloc

#Region "Coûts devis"

#Region "Attributs"
   <Attribut_Index(1, 1), Attribut_Propriete_Associee("SetFlag", True)> Private m_Flag As String
   <Attribut_Index(1, 2), Attribut_Propriete_Associee("SetCode", True)> Private m_Code As String
   <Attribut_Index(1, 3), Attribut_Propriete_Associee("SetCoutFixe", True)> Private m_Cout_Fixe As Double
   ''' <summary>
   ''' Indexes (1,4) to (1,6) share the condition Flag "=" "C", which compares against the value
   ''' stored by SetFlag.
   ''' </summary>
   <Attribut_Index(1, 4), Attribut_Propriete_Associee("SetCoutVariable", True), Attribut_Condition_Validateur("Flag", "C"), Attribut_Operateur("=")> Private m_Cout_Variable As Double
   <Attribut_Index(1, 5), Attribut_Propriete_Associee("SetPasseFixe", True), Attribut_Condition_Validateur("Flag", "C"), Attribut_Operateur("=")> Private m_Passe_Fixe As Integer
   <Attribut_Index(1, 6), Attribut_Propriete_Associee("SetPasseVariable", True), Attribut_Condition_Validateur("Flag", "C"), Attribut_Operateur("=")> Private m_Passe_Variable As Integer
#End Region

#Region "Propriétés"
   Public ReadOnly Property Flag() As String
      Get
         Return Me.m_Flag
      End Get
   End Property
   Public ReadOnly Property Code() As String
      Get
         Return Me.m_Code
      End Get
   End Property

#End Region

#Region "Méthodes"
   Public Sub SetFlag(ByVal value As String)
      ' The text goes through ParseString, inherited from Memo_Bloc, instead of being stored raw
      ' as in the other blocks.
      Me.m_Flag = ParseString(value)
   End Sub
   Public Sub SetCode(ByVal value As String)
      Me.m_Code = ParseString(value)
   End Sub
   Public Sub SetCoutFixe(ByVal value As String)
      ' A failed parse stores 0, and the current culture decides the decimal separator.
      Double.TryParse(value, Me.m_Cout_Fixe)
   End Sub
   Public Sub SetCoutVariable(ByVal value As String)
      Double.TryParse(value, Me.m_Cout_Variable)
   End Sub
   Public Sub SetPasseFixe(ByVal value As String)
      ' Whole numbers only: "2" gives 2, and "2.5" gives 0.
      Integer.TryParse(value, Me.m_Passe_Fixe)
   End Sub
   Public Sub SetPasseVariable(ByVal value As String)
      Integer.TryParse(value, Me.m_Passe_Variable)
   End Sub

#End Region
#End Region

   Public Sub New()

   End Sub

End Class
