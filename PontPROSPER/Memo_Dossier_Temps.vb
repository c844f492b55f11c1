''' <summary>
''' Un temps du dossier (mémo DETAIL_DOSSIER de DOSSIERS8, bloc répété Nombre_Temps fois à la ligne 43
''' de Memo_Dossier_Detail) : six lignes, une inutilisée, trois valeurs gardées telles quelles puis deux
''' inutilisées, comme Lecture_Détail_Dossier.LireDétailDossier les lit dans Temps(n, 1 à 3).
''' </summary>
Public Class Memo_Dossier_Temps
    Inherits Memo_Bloc

#Region "Attributs"
    <Attribut_Index(1, 1), Attribut_Propriete_Associee("SetVide")> Private m_Vide1 As Boolean
    <Attribut_Index(1, 2), Attribut_Propriete_Associee("SetTemps1")> Private m_Temps_1 As String
    <Attribut_Index(1, 3), Attribut_Propriete_Associee("SetTemps2")> Private m_Temps_2 As String
    <Attribut_Index(1, 4), Attribut_Propriete_Associee("SetTemps3")> Private m_Temps_3 As String
    <Attribut_Index(1, 5), Attribut_Propriete_Associee("SetVide")> Private m_Vide5 As Boolean
    <Attribut_Index(1, 6), Attribut_Propriete_Associee("SetVide")> Private m_Vide6 As Boolean
#End Region

#Region "Propriete"
    Public ReadOnly Property Temps_1() As String
        Get
            Return m_Temps_1
        End Get
    End Property
    Public ReadOnly Property Temps_2() As String
        Get
            Return m_Temps_2
        End Get
    End Property
    Public ReadOnly Property Temps_3() As String
        Get
            Return m_Temps_3
        End Get
    End Property
#End Region

#Region "Methodes"
    Public Sub New()
    End Sub

    ''' <summary>Ligne inutilisée : la valeur est ignorée.</summary>
    Public Sub SetVide(ByVal p_Val As String)
    End Sub
    Public Sub SetTemps1(ByVal p_Val As String)
        m_Temps_1 = p_Val
    End Sub
    Public Sub SetTemps2(ByVal p_Val As String)
        m_Temps_2 = p_Val
    End Sub
    Public Sub SetTemps3(ByVal p_Val As String)
        m_Temps_3 = p_Val
    End Sub
#End Region

End Class
