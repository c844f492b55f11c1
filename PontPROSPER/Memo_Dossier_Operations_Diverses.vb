''' <summary>
''' Une opération diverse du dossier (mémo DETAIL_DOSSIER de DOSSIERS8, bloc répété Nombre_OpeDiv fois à
''' la ligne 40 de Memo_Dossier_Detail) : quinze lignes, dix valeurs gardées telles quelles puis cinq
''' lignes inutilisées, comme Lecture_Détail_Dossier.LireDétailDossier les lit dans FabOpdiv(n, 1 à 10).
''' </summary>
Public Class Memo_Dossier_Operations_Diverses
    Inherits Memo_Bloc

#Region "Attributs"
    <Attribut_Index(1, 1), Attribut_Propriete_Associee("SetOpdiv1")> Private m_Opdiv_1 As String
    <Attribut_Index(1, 2), Attribut_Propriete_Associee("SetOpdiv2")> Private m_Opdiv_2 As String
    <Attribut_Index(1, 3), Attribut_Propriete_Associee("SetOpdiv3")> Private m_Opdiv_3 As String
    <Attribut_Index(1, 4), Attribut_Propriete_Associee("SetOpdiv4")> Private m_Opdiv_4 As String
    <Attribut_Index(1, 5), Attribut_Propriete_Associee("SetOpdiv5")> Private m_Opdiv_5 As String
    <Attribut_Index(1, 6), Attribut_Propriete_Associee("SetOpdiv6")> Private m_Opdiv_6 As String
    <Attribut_Index(1, 7), Attribut_Propriete_Associee("SetOpdiv7")> Private m_Opdiv_7 As String
    <Attribut_Index(1, 8), Attribut_Propriete_Associee("SetOpdiv8")> Private m_Opdiv_8 As String
    <Attribut_Index(1, 9), Attribut_Propriete_Associee("SetOpdiv9")> Private m_Opdiv_9 As String
    <Attribut_Index(1, 10), Attribut_Propriete_Associee("SetOpdiv10")> Private m_Opdiv_10 As String
    ''' <summary>
    ''' Indexes 11 to 15 all name SetVide, which drops its argument, so these Boolean fields keep
    ''' their default False.
    ''' </summary>
    <Attribut_Index(1, 11), Attribut_Propriete_Associee("SetVide")> Private m_Vide11 As Boolean
    <Attribut_Index(1, 12), Attribut_Propriete_Associee("SetVide")> Private m_Vide12 As Boolean
    <Attribut_Index(1, 13), Attribut_Propriete_Associee("SetVide")> Private m_Vide13 As Boolean
    <Attribut_Index(1, 14), Attribut_Propriete_Associee("SetVide")> Private m_Vide14 As Boolean
    <Attribut_Index(1, 15), Attribut_Propriete_Associee("SetVide")> Private m_Vide15 As Boolean
#End Region

#Region "Propriete"
    ''' <summary>
    ''' The ten properties are read-only. A value changes only through its SetOpdiv method, and
    ''' before that call the property returns Nothing.
    ''' </summary>
    Public ReadOnly Property Opdiv_1() As String
        Get
            Return m_Opdiv_1
        End Get
    End Property
    Public ReadOnly Property Opdiv_2() As String
        Get
            Return m_Opdiv_2
        End Get
    End Property
    Public ReadOnly Property Opdiv_3() As String
        Get
            Return m_Opdiv_3
        End Get
    End Property
    Public ReadOnly Property Opdiv_4() As String
        Get
            Return m_Opdiv_4
        End Get
    End Property
    Public ReadOnly Property Opdiv_5() As String
        Get
            Return m_Opdiv_5
        End Get
    End Property
    Public ReadOnly Property Opdiv_6() As String
        Get
            Return m_Opdiv_6
        End Get
    End Property
    Public ReadOnly Property Opdiv_7() As String
        Get
            Return m_Opdiv_7
        End Get
    End Property
    Public ReadOnly Property Opdiv_8() As String
        Get
            Return m_Opdiv_8
        End Get
    End Property
    Public ReadOnly Property Opdiv_9() As String
        Get
            Return m_Opdiv_9
        End Get
    End Property
    Public ReadOnly Property Opdiv_10() As String
        Get
            Return m_Opdiv_10
        End Get
    End Property
#End Region

#Region "Methodes"
    ''' <summary>
    ''' The constructor sets nothing, so a new instance holds Nothing in all ten strings until the
    ''' setters run.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>Ligne inutilisée : la valeur est ignorée.</summary>
    Public Sub SetVide(ByVal p_Val As String)
    End Sub
    ''' <summary>
    ''' Each setter stores the string exactly as given, with no trimming, conversion or check, so an
    ''' empty or Nothing value is kept as it is.
    ''' </summary>
    Public Sub SetOpdiv1(ByVal p_Val As String)
        m_Opdiv_1 = p_Val
    End Sub
    Public Sub SetOpdiv2(ByVal p_Val As String)
        m_Opdiv_2 = p_Val
    End Sub
    Public Sub SetOpdiv3(ByVal p_Val As String)
        m_Opdiv_3 = p_Val
    End Sub
    Public Sub SetOpdiv4(ByVal p_Val As String)
        m_Opdiv_4 = p_Val
    End Sub
    Public Sub SetOpdiv5(ByVal p_Val As String)
        m_Opdiv_5 = p_Val
    End Sub
    Public Sub SetOpdiv6(ByVal p_Val As String)
        m_Opdiv_6 = p_Val
    End Sub
    Public Sub SetOpdiv7(ByVal p_Val As String)
        m_Opdiv_7 = p_Val
    End Sub
    Public Sub SetOpdiv8(ByVal p_Val As String)
        m_Opdiv_8 = p_Val
    End Sub
    Public Sub SetOpdiv9(ByVal p_Val As String)
        m_Opdiv_9 = p_Val
    End Sub
    ''' <summary>
    ''' SetOpdiv10 fills the last kept value, paired with Attribut_Index(1, 10). Any index after it
    ''' goes to SetVide.
    ''' </summary>
    Public Sub SetOpdiv10(ByVal p_Val As String)
        m_Opdiv_10 = p_Val
    End Sub
#End Region

End Class
