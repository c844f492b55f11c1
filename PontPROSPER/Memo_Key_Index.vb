''' <summary>
''' Clef d'un champ de bloc mémo : sa ligne puis sa colonne (Index). Les SortedList de Memo_Bloc
''' rangent les champs dans cet ordre, ligne par ligne puis colonne par colonne.
''' </summary>
Public Class Memo_Key_Index
    Implements IComparable

#Region "Attributs"
    Private m_Ligne As Integer
    Private m_Index As Integer
#End Region

#Region "Propriete"
    Public Property Ligne() As Integer
        Get
            Return m_Ligne
        End Get
        Set(ByVal value As Integer)
            m_Ligne = value
        End Set
    End Property

    Public Property Index() As Integer
        Get
            Return m_Index
        End Get
        Set(ByVal value As Integer)
            m_Index = value
        End Set
    End Property
#End Region

#Region "Methodes"
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        Dim l_Clef As Memo_Key_Index = CType(obj, Memo_Key_Index)

        If m_Ligne <> l_Clef.Ligne Then Return m_Ligne.CompareTo(l_Clef.Ligne)
        Return m_Index.CompareTo(l_Clef.Index)
    End Function
#End Region

End Class
