''' <summary>
''' Holds a component count and a version string, read as comma-separated fields that the attributes
''' pair with the setters parsing them; Reset returns both to 0 and empty.
''' </summary>
Public Class Memo_Devis_Compo_version
    Inherits Memo_Bloc

#Region "Attributs"

    <Attribut_Index(1) _
    , Attribut_Propriete_Associee("SetComposante", True) _
    , Attribut_Separateur(Type_Champ_Separateur.Virgule)> _
    Private m_nb_Composantes As Integer

    <Attribut_Index(2) _
        , Attribut_Separateur(Type_Champ_Separateur.Virgule) _
        , Attribut_Propriete_Associee("SetVersion", True)> _
    Private m_num_version As String

#End Region

#Region "Propriete"

    Public ReadOnly Property Nombre_Composantes() As Integer
        Get
            Return m_nb_Composantes
        End Get
    End Property

    Public ReadOnly Property Version() As String
        Get
            Return m_num_version
        End Get
    End Property

#End Region

#Region "Setter"

    Public Sub SetComposante(value As String)
        ' TryParse leaves 0 on failure, so "3" gives 3 while "abc" or an empty field gives 0
        ' components.
        Integer.TryParse(value, m_nb_Composantes)
    End Sub

    Public Sub SetVersion(value As String)
        m_num_version = value
    End Sub

#End Region

#Region "Methodes"

    Public Sub New()
    End Sub

    Public Overrides Sub Reset()
        MyBase.Reset()
        m_nb_Composantes = 0
        m_num_version = ""
    End Sub

#End Region

End Class
