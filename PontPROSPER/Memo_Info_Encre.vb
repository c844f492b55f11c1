''' <summary>
''' Holds a table of 'Encre' rows. The constructor sizes the array from a constant. SetValeurEncre
''' then fills one cell at a time, choosing the row by Ligne and the column by Index from 1 to 9.
''' </summary>
Public Class Memo_Info_Encre
   Inherits Memo_Bloc


#Region "Informations sur les encres"

#Region "Attributs"
   <Attribut_Index(1, 1), Attribut_Longueur(9), Attribut_Propriete_Associee("SetValeurEncre", True), Attribut_Type_Champ(Type_Champ_Memo.Tableau_Repeter), Attribut_Condition_Repetition("Nb_Repetition")> Private m_Tab_Encre() As Struct_Encre
   ''' <summary>
   ''' Used as the upper bound in ReDim, so 5 gives six rows, 0 through 5. Nb_Repetition exposes the
   ''' value.
   ''' </summary>
   Private Const m_Nb_Repetition As Integer = 5
#End Region

#Region "Propriétés"
   Public ReadOnly Property Tableau_Encre() As Struct_Encre()
      Get
         Return Me.m_Tab_Encre
      End Get
   End Property
   Public ReadOnly Property Nb_Repetition() As Integer
      Get
         Return m_Nb_Repetition
      End Get
   End Property
#End Region

   Public Sub SetValeurEncre(ByVal value As String, ByVal Index As Integer, ByVal Ligne As Integer)
      ' An Index outside 1 to 9 matches no Case and is ignored, and a Ligne outside 0 to 5 throws.
      ' Indexes 1, 6, 7 and 8 are parsed as integers, 9 as a double, and 2 to 5 are kept as text.
      Select Case Index
         Case 1 : Integer.TryParse(value, Me.m_Tab_Encre(Ligne).Nombre_Couleurs)
         Case 2 : Me.m_Tab_Encre(Ligne).Code_Famille = value
         Case 3 : Me.m_Tab_Encre(Ligne).Libelle_Famille = value
         Case 4 : Me.m_Tab_Encre(Ligne).Code_Encre = value
         Case 5 : Me.m_Tab_Encre(Ligne).Libelle_Encre = value
         Case 6 : Integer.TryParse(value, Me.m_Tab_Encre(Ligne).Encrage_Couleur)
         Case 7 : Integer.TryParse(value, Me.m_Tab_Encre(Ligne).Encrage_Total)
         Case 8 : Integer.TryParse(value, Me.m_Tab_Encre(Ligne).Consommation)
         Case 9 : Double.TryParse(value, Me.m_Tab_Encre(Ligne).Prix)
      End Select
   End Sub
   Public Sub New()
      ' Must run before any call to SetValeurEncre, because the array is Nothing until this ReDim.
      ReDim m_Tab_Encre(m_Nb_Repetition)
   End Sub

#End Region

End Class
