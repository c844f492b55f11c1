' Declares custom attributes that hold column metadata: name, DbType, length, auto-increment and
' identifier flags, and a default value. Further attributes hold a primary-key flag, a nullability
' flag, a format string and links between source and destination fields, with an inner flag for
' each link. An EventArgs subclass carries either an integer or a string. Each class only stores
' the values its constructors or setters receive, and nothing here reads them back.
#Region "Attributs"

''' <summary>
''' AttributeUsage(AttributeTargets.All) lets this attribute be placed on any target. AllowMultiple
''' is not set, so it keeps its default of False and at most one instance fits each target.
''' </summary>
<AttributeUsage(AttributeTargets.All)> Public Class Attributs_Champs
    Inherits Attribute

#Region "Déclaration des variables"

    Private m_Nom As String
    Private m_Type As System.Data.DbType
    Private m_Longueur As Integer
    Private m_AutoIncrement As Boolean
    Private m_Identifiant As Boolean
    ''' <summary>
    ''' Only the six-argument constructor assigns m_Defaut, so the five-argument constructor leaves
    ''' it as Nothing.
    ''' </summary>
    Private m_Defaut As Object

#End Region

#Region " Déclaration des propriétés "

    Public Property Nom() As String
        Get
            Nom = m_Nom
        End Get
        Set(ByVal Valeur As String)
            m_Nom = Valeur
        End Set
    End Property

    Public Property Type() As DbType
        Get
            Type = m_Type
        End Get
        Set(ByVal Valeur As DbType)
            m_Type = Valeur
        End Set
    End Property

    Public Property Longueur() As Integer
        Get
            Longueur = m_Longueur
        End Get
        Set(ByVal Valeur As Integer)
            m_Longueur = Valeur
        End Set
    End Property

    Public Property AutoIncrement() As Boolean
        Get
            AutoIncrement = m_AutoIncrement
        End Get
        Set(ByVal Valeur As Boolean)
            m_AutoIncrement = Valeur
        End Set
    End Property

    Public Property Identifiant() As Boolean
        Get
            Identifiant = m_Identifiant
        End Get
        Set(ByVal Valeur As Boolean)
            m_Identifiant = Valeur
        End Set
    End Property

    Public Property Defaut() As Object
        Get
            Defaut = m_Defaut
        End Get
        Set(ByVal Valeur As Object)
            m_Defaut = Valeur
        End Set
    End Property

#End Region

#Region " Constructeurs "

    ''' <summary>
    ''' VB names are case-insensitive, so each parameter hides the property of the same name. The
    ''' Me. prefix is what routes each assignment to the property rather than back to the parameter.
    ''' </summary>
    Public Sub New(ByVal nom As String, ByVal type As System.Data.DbType, ByVal longueur As Integer, ByVal autoincrement As Boolean, ByVal identifiant As Boolean)

        Me.Nom = nom
        Me.Type = type
        Me.Longueur = longueur
        Me.AutoIncrement = autoincrement
        Me.Identifiant = identifiant

    End Sub

    ''' <summary>
    ''' The fifth argument, increment, is forwarded to the identifiant slot of the first
    ''' constructor, so it ends up in Identifiant.
    ''' </summary>
    Public Sub New(ByVal nom As String, ByVal type As System.Data.DbType, ByVal longueur As Integer, ByVal autoincrement As Boolean, ByVal increment As Boolean, ByVal defaut As Object)

        ' VB requires a call to another constructor to be the first statement. Defaut can only be
        ' assigned after the chained constructor has set the other five values.
        Me.New(nom, type, longueur, autoincrement, increment)
        Me.Defaut = defaut

    End Sub

#End Region

End Class

<AttributeUsage(AttributeTargets.All)> Public Class Cle_Primaire
    Inherits Attribute

#Region "Champs privés"

    Private m_pk As Boolean

#End Region

#Region "Propriétés"

    Public Property pk() As Boolean
        Get
            Return Me.m_pk
        End Get
        Set(ByVal Value As Boolean)
            Me.m_pk = Value
        End Set
    End Property

#End Region

#Region "Constructeur"

    Public Sub New(ByVal pk As Boolean)
        ' Without Me., pk would refer to the constructor parameter and the property setter would
        ' never run.
        Me.pk = pk
    End Sub

#End Region

End Class

<AttributeUsage(AttributeTargets.All)> Public Class Nullable
    Inherits Attribute

#Region "Champs privés"

    Private m_null As Boolean

#End Region

#Region "Propriétés"

    Public Property null() As Boolean
        Get
            Return Me.m_null
        End Get
        Set(ByVal Value As Boolean)
            Me.m_null = Value
        End Set
    End Property

#End Region

#Region "Constructeur"

    ''' <summary>
    ''' Nullable carries the same name as System.Nullable. Within this project, an unqualified use
    ''' of Nullable may resolve to this class, depending on imports.
    ''' </summary>
    Public Sub New(ByVal null As Boolean)
        Me.null = null
    End Sub

#End Region

End Class

''' <summary>
''' This class has no AttributeUsage, so it inherits the usage of Attribute, whose defaults are all
''' targets, one instance per target and inherited.
''' </summary>
Public Class Format
    Inherits Attribute

#Region "Champs privés"

    Private m_Format As String

#End Region

#Region "Propriétés"

    Public Property format() As String
        Get
            Return Me.m_Format
        End Get
        Set(ByVal Value As String)
            Me.m_Format = Value
        End Set
    End Property

#End Region

#Region "Constructeur"

    ''' <summary>
    ''' The parameter format hides the property format because case does not matter in VB, which is
    ''' why Me.format is needed for the assignment.
    ''' </summary>
    Public Sub New(ByVal format As String)
        Me.format = format
    End Sub

#End Region

End Class

''' <summary>
''' Describes up to two source/destination field pairs, each with an inner flag. The second pair is
''' filled only by the six-argument constructor; otherwise Champ_Source2 and Champ_Dest2 stay
''' Nothing and Inner2 stays False.
''' </summary>
<AttributeUsage(AttributeTargets.All)> Public Class Relation
    Inherits Attribute

#Region "Déclaration des variables"

    Private m_Champ_Source As String
    Private m_Champ_Dest As String
    Private m_Inner1 As Boolean

    Private m_Champ_Source2 As String
    Private m_Champ_Dest2 As String
    Private m_Inner2 As Boolean

#End Region

#Region "Déclaration des propriétés"

    Public Property Champ_Source() As String
        Get
            Champ_Source = m_Champ_Source
        End Get
        Set(ByVal Valeur As String)
            m_Champ_Source = Valeur
        End Set
    End Property

    Public Property Champ_Dest() As String
        Get
            Champ_Dest = m_Champ_Dest
        End Get
        Set(ByVal Valeur As String)
            m_Champ_Dest = Valeur
        End Set
    End Property

    Public Property Champ_Source2() As String
        Get
            Champ_Source2 = m_Champ_Source2
        End Get
        Set(ByVal Valeur As String)
            m_Champ_Source2 = Valeur
        End Set
    End Property

    Public Property Champ_Dest2() As String
        Get
            Champ_Dest2 = m_Champ_Dest2
        End Get
        Set(ByVal Valeur As String)
            m_Champ_Dest2 = Valeur
        End Set
    End Property

    Public Property Inner1() As Boolean
        Get
            Inner1 = m_Inner1
        End Get
        Set(ByVal Valeur As Boolean)
            m_Inner1 = Valeur
        End Set
    End Property

    Public Property Inner2() As Boolean
        Get
            Inner2 = m_Inner2
        End Get
        Set(ByVal Valeur As Boolean)
            m_Inner2 = Valeur
        End Set
    End Property

#End Region

#Region "Constructeur"

    Public Sub New(ByVal champ_source As String, ByVal champ_dest As String, ByVal inner1 As Boolean)

        Me.Champ_Source = champ_source
        Me.Champ_Dest = champ_dest
        Me.Inner1 = inner1

    End Sub

    Public Sub New(ByVal champ_source As String, ByVal champ_dest As String, ByVal inner1 As Boolean, ByVal champ_source2 As String, ByVal champ_dest2 As String, ByVal inner2 As Boolean)

        ' The first pair is set through the three-argument constructor before the second pair is
        ' assigned.
        Me.New(champ_source, champ_dest, inner1)
        Me.Champ_Source2 = champ_source2
        Me.Champ_Dest2 = champ_dest2
        Me.Inner2 = inner2

    End Sub

#End Region

End Class

''' <summary>
''' Each constructor fills only one of the two public fields. For example, New(5) leaves Fonction as
''' Nothing, and New("x") leaves Value at 0, so a handler cannot tell an integer argument of 0 from
''' a string-built instance by Value alone.
''' </summary>
Public Class Reflex_Event
    Inherits System.EventArgs
    Public Sub New(ByVal value As Integer)
        Me.Value = value
    End Sub
    Public Sub New(ByVal value As String)
        Me.Fonction = value
    End Sub
    Public Value As Integer
    Public Fonction As String
End Class
#End Region
