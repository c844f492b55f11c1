''' <summary>
''' Holds one brochage costing record read field by field from text. Each private field carries an
''' index attribute and the exact name of the Set method that fills it. Each Set method converts its
''' string argument to the field's type, and the read-only properties are the only way the values
''' are read back. The indexes run from (1,1) to (6,1), varying the first coordinate, and follow the
''' numbered order in the comment above the fields.
''' </summary>
Public Class Memo_Devis_Brochage
   Inherits Memo_Bloc
   '1- Flag ,2 - Code  ,3 - coutfixe  4 - cout variable 5-passefixe,6-passe variable
#Region "Devis Brochage"
#Region "Attributes"
   <Attribut_Index(1, 1), Attribut_Propriete_Associee("SetFlag")> Private m_Flag As String
   <Attribut_Index(2, 1), Attribut_Propriete_Associee("SetCode")> Private m_Code As String
   <Attribut_Index(3, 1), Attribut_Propriete_Associee("SetCoutFixe")> Private m_Cout_Fixe As Double
   <Attribut_Index(4, 1), Attribut_Propriete_Associee("SetCoutVariable")> Private m_Cout_Variable As Double
   <Attribut_Index(5, 1), Attribut_Propriete_Associee("SetPasseFixe")> Private m_Passe_Fixe As Integer
   <Attribut_Index(6, 1), Attribut_Propriete_Associee("SetPasseVariable")> Private m_Passe_Variable As Integer
#End Region
#Region "Properties"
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
#End Region
#End Region
   Public Sub New()

   End Sub

#Region "Methodes"
   'methodes de set des valeurs
   Public Overrides Sub Reset()
      ' No field of this class is cleared here, so any clearing is left to the base reset.
      MyBase.Reset()
   End Sub

   Public Sub SetFlag(ByVal value As String)
      Me.m_Flag = value
   End Sub
   Public Sub SetCode(ByVal value As String)
      Me.m_Code = value
   End Sub
   Public Sub SetCoutFixe(ByVal value As String)
      ' Double.TryParse reads with the current culture and writes 0 into the field when the text
      ' does not parse, so "abc" replaces an earlier cost with 0.
      Double.TryParse(value, Me.m_Cout_Fixe)
   End Sub
   Public Sub SetCoutVariable(ByVal value As String)
      Double.TryParse(value, Me.m_Cout_Variable)
   End Sub
   Public Sub SetPasseFixe(ByVal value As String)
      ' Integer.TryParse accepts only whole numbers: "3" gives 3, while "3.0" or "" leave the
      ' field at 0.
      Integer.TryParse(value, Me.m_Passe_Fixe)
   End Sub
   Public Sub SetPasseVariable(ByVal value As String)
      Integer.TryParse(value, Me.m_Passe_Variable)
   End Sub
#End Region
End Class
