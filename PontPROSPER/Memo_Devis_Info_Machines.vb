''' <summary>
''' Holds eight values read from text at indexes (1,1) to (8,1), varying the first coordinate. Four
''' machine codes are kept as given, and one Boolean comes from SetGestPalCube. Two slots have
''' setters that ignore their input. From Numero_Version 116 on, Machine_Optim is also filled. Every
''' exposed value has a read-write property, so code can change a value after it is parsed: the Set
''' methods take text, and the properties take typed values.
''' </summary>
Public Class Memo_Devis_Info_Machines
   Inherits Memo_Bloc
#Region "Devis infos machines"
#Region "Attributs"
   <Attribut_Index(1, 1), Attribut_Propriete_Associee("SetMachineImpose", True)> Private m_Machine_Imposee As String
   <Attribut_Index(2, 1), Attribut_Propriete_Associee("SetMachineInterdite", True)> Private m_Machine_Interdite As String
   <Attribut_Index(3, 1), Attribut_Propriete_Associee("SetMachineCombiImpos", True)> Private m_Machine_Combi_Impose As String
   <Attribut_Index(4, 1), Attribut_Propriete_Associee("SetMachineCombiInterdit", True)> Private m_Machine_Combi_Interdit As String
   <Attribut_Index(5, 1), Attribut_Propriete_Associee("SetGestPalCube", True)> Private m_Gest_Pal_Cube As Boolean
   ''' <summary>
   ''' Indexes (6,1) and (7,1) are filled by setters that discard their argument and store an empty
   ''' string. No property exposes either slot.
   ''' </summary>
   <Attribut_Index(6, 1), Attribut_Propriete_Associee("SetVide1", True)> Private m_Vide1 As String
   <Attribut_Index(7, 1), Attribut_Propriete_Associee("SetVide2", True)> Private m_Vide2 As String
   ''' <summary>
   ''' The only field here with a version condition: Numero_Version "&gt;=" "116".
   ''' </summary>
   <Attribut_Index(8, 1), Attribut_Propriete_Associee("SetMachineOptim", True), Attribut_Condition_Validateur("Numero_Version", "116"), Attribut_Operateur(">=")> Private m_Machine_Optim As String
#End Region

#Region "Properties"
   Public Property Machine_Imposee() As String
      Get
         Return Me.m_Machine_Imposee
      End Get
      Set(ByVal value As String)
         Me.m_Machine_Imposee = value
      End Set
   End Property
   ''' <summary>
   ''' The property is spelled Machine_Intedite, and callers must use that exact spelling.
   ''' </summary>
   Public Property Machine_Intedite() As String
      Get
         Return Me.m_Machine_Interdite
      End Get
      Set(ByVal value As String)
         Me.m_Machine_Interdite = value
      End Set
   End Property
   Public Property Machine_Combinaison_Imposee() As String
      Get
         Return Me.m_Machine_Combi_Impose
      End Get
      Set(ByVal value As String)
         Me.m_Machine_Combi_Impose = value
      End Set
   End Property
   Public Property Machine_Combinaison_Interdite() As String
      Get
         Return Me.m_Machine_Combi_Interdit
      End Get
      Set(ByVal value As String)
         Me.m_Machine_Combi_Interdit = value
      End Set
   End Property
   Public Property Gestion_Palette_Cube() As Boolean
      Get
         Return Me.m_Gest_Pal_Cube
      End Get
      Set(ByVal value As Boolean)
         Me.m_Gest_Pal_Cube = value
      End Set
   End Property
   Public Property Machine_Optimisee() As String
      Get
         Return m_Machine_Optim
      End Get
      Set(ByVal Value As String)
         m_Machine_Optim = Value
      End Set
   End Property

#End Region

#Region "Methodes"
   Public Sub SetMachineImpose(ByVal value As String)
      Me.m_Machine_Imposee = value
   End Sub
   Public Sub SetMachineInterdite(ByVal value As String)
      Me.m_Machine_Interdite = value
   End Sub
   Public Sub SetMachineCombiImpos(ByVal value As String)
      Me.m_Machine_Combi_Impose = value
   End Sub
   Public Sub SetMachineCombiInterdit(ByVal value As String)
      Me.m_Machine_Combi_Interdit = value
   End Sub
   Public Sub SetGestPalCube(ByVal value As String)
      Me.m_Gest_Pal_Cube = ParseBoolean(value)
   End Sub
   Public Sub SetVide1(ByVal value As String)
      ' The value argument is ignored, so whatever text sits at (6,1), the field ends up empty.
      m_Vide1 = ""
   End Sub
   Public Sub SetVide2(ByVal value As String)
      m_Vide2 = ""
   End Sub
   Public Sub SetMachineOptim(ByVal value As String)
      ' Stored as received, with no parsing.
      m_Machine_Optim = value
   End Sub

#End Region
#End Region

   Public Sub New()

   End Sub

End Class
