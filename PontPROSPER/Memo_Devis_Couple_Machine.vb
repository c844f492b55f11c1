''' <summary>
''' Holds a couple-machine choice read from text: an integer component value at (1,1) and two
''' machine codes at (1,2) and (1,3). Both machine fields carry a condition on this class's own
''' Compo_Couple property, compared with "0" by "&gt;". The machine codes therefore depend on the
''' value parsed first.
''' </summary>
Public Class Memo_Devis_Couple_Machine
   Inherits Memo_Bloc
   '1- Composante couple 2- machine 1  3-machine 2
#Region "Devis couple machine"
#Region "Attributs"
   <Attribut_Index(1, 1), Attribut_Propriete_Associee("Set_Compo_Couple")> Private m_Composante_Couple As Integer
   ''' <summary>
   ''' The condition names Compo_Couple, the property over m_Composante_Couple, with operator "&gt;"
   ''' and operand "0".
   ''' </summary>
   <Attribut_Index(1, 2), Attribut_Propriete_Associee("Set_Machine_1"), Attribut_Condition_Validateur("Compo_Couple", "0"), Attribut_Operateur(">")> Private m_Machine_1 As String
   <Attribut_Index(1, 3), Attribut_Propriete_Associee("Set_Machine_2"), Attribut_Condition_Validateur("Compo_Couple", "0"), Attribut_Operateur(">")> Private m_Machine_2 As String
#End Region
#Region "Propriétés"
   Public ReadOnly Property Compo_Couple() As Integer
      Get
         Return Me.m_Composante_Couple
      End Get
   End Property
   Public ReadOnly Property Machine_1() As String
      Get
         Return Me.m_Machine_1
      End Get
   End Property
   Public ReadOnly Property Machine_2() As String
      Get
         Return Me.m_Machine_2
      End Get
   End Property
#End Region
#End Region

   Public Sub New()

   End Sub

#Region "Methodes"
   'Methodes generales
   Public Overrides Sub Reset()
      ' The base reset runs, then both machine fields are cleared.
      MyBase.Reset()
      Me.m_Machine_1 = Nothing
      Me.m_Machine_2 = Nothing
   End Sub
   Public Sub Set_Compo_Couple(ByVal value As String)
      ' Non-numeric text leaves the component at 0. That value does not satisfy the ">" "0"
      ' condition carried by both machine fields.
      Integer.TryParse(value, Me.m_Composante_Couple)
   End Sub
   Public Sub Set_Machine_1(ByVal value As String)
      Me.m_Machine_1 = value
   End Sub
   Public Sub Set_Machine_2(ByVal value As String)
      Me.m_Machine_2 = value
   End Sub
#End Region
End Class
