' Attributs d'auto-documentation des blocs mémo. Memo_Bloc.Lit_Attributs les lit sur chaque champ
' d'une classe Memo_* pour savoir où et comment le champ se lit dans le texte du mémo.
Namespace ReflexionObjetMetier.AttributsGenerationGUI

    ''' <summary>Type du bloc : standard (lu une fois), répétable (nombre donné par
    ''' Attribut_Condition_Repetition) ou répétable fixe (nombre donné par Attribut_Longueur).</summary>
    Public Class Attribut_Bloc
        Inherits Attribute

        Private m_Type As Type_Bloc_Memo

        Public Sub New(ByVal p_Type As Type_Bloc_Memo)
            m_Type = p_Type
        End Sub

        Public ReadOnly Property Type() As Type_Bloc_Memo
            Get
                Return m_Type
            End Get
        End Property
    End Class

    ''' <summary>Place du champ : Index est la colonne dans la ligne (à partir de 1), Ligne la ligne du
    ''' bloc (à partir de 1, 1 par défaut). Attribut_Index(3, 14) est la 3e valeur de la 14e ligne.</summary>
    Public Class Attribut_Index
        Inherits Attribute

        Private m_Index As Integer
        Private m_Ligne As Integer

        Public Sub New(ByVal p_Index As Integer, Optional ByVal p_Ligne As Integer = 1)
            m_Index = p_Index
            m_Ligne = p_Ligne
        End Sub

        Public ReadOnly Property Index() As Integer
            Get
                Return m_Index
            End Get
        End Property

        Public ReadOnly Property Ligne() As Integer
            Get
                Return m_Ligne
            End Get
        End Property
    End Class

    ''' <summary>Façon de lire le champ (longueur fixe, séparateur, ligne, tableau...).</summary>
    Public Class Attribut_Type_Champ
        Inherits Attribute

        Private m_Type As Type_Champ_Memo

        Public Sub New(ByVal p_Type As Type_Champ_Memo)
            m_Type = p_Type
        End Sub

        Public ReadOnly Property Type() As Type_Champ_Memo
            Get
                Return m_Type
            End Get
        End Property
    End Class

    ''' <summary>Longueur d'un champ de longueur fixe, nombre de colonnes d'un tableau ou nombre
    ''' d'occurrences d'un bloc répétable fixe.</summary>
    Public Class Attribut_Longueur
        Inherits Attribute

        Private m_Longueur As Integer

        Public Sub New(ByVal p_Longueur As Integer)
            m_Longueur = p_Longueur
        End Sub

        Public ReadOnly Property Longueur() As Integer
            Get
                Return m_Longueur
            End Get
        End Property
    End Class

    ''' <summary>Séparateur des valeurs de la ligne : le caractère donné, ou celui que porte la
    ''' Description de l'énumération (Virgule donne ",", Aucun donne "").</summary>
    Public Class Attribut_Separateur
        Inherits Attribute

        Private m_Separateur As String

        Public Sub New(ByVal p_Separateur As Type_Champ_Separateur)
            m_Separateur = Memo_Bloc.GetDescription(p_Separateur)
        End Sub

        Public Sub New(ByVal p_Separateur As String)
            m_Separateur = p_Separateur
        End Sub

        Public ReadOnly Property Separateur() As String
            Get
                Return m_Separateur
            End Get
        End Property
    End Class

    ''' <summary>Membre de la classe qui reçoit la valeur lue (ou qui donne le bloc à lire).
    ''' Ecriture indique une propriété à appeler avec une valeur plutôt qu'à lire.</summary>
    Public Class Attribut_Propriete_Associee
        Inherits Attribute

        Private m_Propriete As String
        Private m_Ecriture As Boolean

        Public Sub New(ByVal p_Propriete As String, Optional ByVal p_Ecriture As Boolean = False)
            m_Propriete = p_Propriete
            m_Ecriture = p_Ecriture
        End Sub

        Public ReadOnly Property Propriete() As String
            Get
                Return m_Propriete
            End Get
        End Property

        Public ReadOnly Property Ecriture() As Boolean
            Get
                Return m_Ecriture
            End Get
        End Property
    End Class

    ''' <summary>Classe (dérivée de Memo_Bloc) d'une occurrence du bloc.</summary>
    Public Class Attribut_Structure
        Inherits Attribute

        Private m_Type As System.Type

        Public Sub New(ByVal p_Type As System.Type)
            m_Type = p_Type
        End Sub

        Public ReadOnly Property Type() As System.Type
            Get
                Return m_Type
            End Get
        End Property
    End Class

    ''' <summary>Propriété entière qui donne le nombre de répétitions du bloc ou du tableau.</summary>
    Public Class Attribut_Condition_Repetition
        Inherits Attribute

        Private m_Propriete As String

        Public Sub New(ByVal p_Propriete As String)
            m_Propriete = p_Propriete
        End Sub

        Public ReadOnly Property Propriete() As String
            Get
                Return m_Propriete
            End Get
        End Property
    End Class

    ''' <summary>Le champ n'est lu que si la valeur de Propriete, comparée à Validateur par
    ''' l'opérateur d'Attribut_Operateur, est vraie (par exemple Numero_Version &gt;= "112").</summary>
    Public Class Attribut_Condition_Validateur
        Inherits Attribute

        Private m_Propriete As String
        Private m_Validateur As String

        Public Sub New(ByVal p_Propriete As String, ByVal p_Validateur As String)
            m_Propriete = p_Propriete
            m_Validateur = p_Validateur
        End Sub

        Public ReadOnly Property Propriete() As String
            Get
                Return m_Propriete
            End Get
        End Property

        Public ReadOnly Property Validateur() As String
            Get
                Return m_Validateur
            End Get
        End Property
    End Class

    ''' <summary>Opérateur de la condition de validation : "=", "&gt;", "&gt;=", "&lt;=", "&lt;&gt;".</summary>
    Public Class Attribut_Operateur
        Inherits Attribute

        Private m_Operateur As String

        Public Sub New(ByVal p_Operateur As String)
            m_Operateur = p_Operateur
        End Sub

        Public ReadOnly Property Operateur() As String
            Get
                Return m_Operateur
            End Get
        End Property
    End Class

    ''' <summary>Arrête la lecture d'un bloc répétable quand Propriete, comparée à Valeur par
    ''' Operateur, est vraie. Condition_Objet (par défaut) lit Propriete sur l'occurrence qui vient
    ''' d'être lue, sinon sur le bloc parent.</summary>
    Public Class Attribut_Condition_Arret
        Inherits Attribute

        Private m_Propriete As String
        Private m_Valeur As String
        Private m_Operateur As String
        Private m_Condition_Objet As Boolean

        Public Sub New(ByVal p_Propriete As String, ByVal p_Valeur As String, ByVal p_Operateur As String, _
                       Optional ByVal p_Condition_Objet As Boolean = True)
            m_Propriete = p_Propriete
            m_Valeur = p_Valeur
            m_Operateur = p_Operateur
            m_Condition_Objet = p_Condition_Objet
        End Sub

        Public ReadOnly Property Propriete() As String
            Get
                Return m_Propriete
            End Get
        End Property

        Public ReadOnly Property Valeur() As String
            Get
                Return m_Valeur
            End Get
        End Property

        Public ReadOnly Property Operateur() As String
            Get
                Return m_Operateur
            End Get
        End Property

        Public ReadOnly Property Condition_Objet() As Boolean
            Get
                Return m_Condition_Objet
            End Get
        End Property
    End Class

End Namespace
