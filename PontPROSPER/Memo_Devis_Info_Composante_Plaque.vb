''' <summary>
''' Holds one row of text values for the 'Plaque' component. SetInfoPlaque fills it one cell at a
''' time using a column index, and the whole array is exposed at once.
''' </summary>
Public Class Memo_Devis_Info_Composante_Plaque
   Inherits Memo_Bloc


#Region "Informations sur la composante 'Plaque'"
#Region "Attributs"
   ''' <summary>
   ''' Declared with upper bound 9, so indexes 0 through 9 exist.
   ''' </summary>
   <Attribut_Type_Champ(Type_Champ_Memo.Tableau_Ligne), Attribut_Index(1, 1), Attribut_Longueur(9), Attribut_Propriete_Associee("SetInfoPlaque", True)> Private m_Info_Plaque(9) As String '0- Code charge,1-Code Unite,2-Code famille,3-Libelle article,4-Quantite,5-P.Achat,6-Roue dentee,7-P.col moyen,8-Montant Total
#End Region

#Region "Propriétés"
   Public ReadOnly Property Info_Plaque() As String()
      Get
         ' Returns the array itself, so a caller's changes show up in this object.
         Return Me.m_Info_Plaque
      End Get
   End Property
#End Region

#Region "Méthodes"
   Public Sub SetInfoPlaque(ByVal value As String, ByVal i As Integer)
      ' Every double quote is removed, so "\"ABC\"" becomes ABC. The value must not be Nothing,
      ' and i must be 0 to 9.
      Me.m_Info_Plaque(i) = value.Replace(Chr(34), "")
   End Sub
#End Region

#End Region

   Public Sub New()

   End Sub

End Class
