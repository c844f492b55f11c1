Imports System.ComponentModel
' Structures, délégués et énumérations communs au programme, déplacés tels quels de Reflex_Client.9.vb
' pour que les lecteurs de mémos (Memo_Bloc) se construisent sans Reflex_Client.

#Region "Structures et Delegues"
Public Structure Memo_Struct_Bloc_Repetable
    Public Ligne As Integer
    Public Nb_Saut As Integer
End Structure

Public Structure Memo_Struct_Index
    Public Index As Integer
    Public Ligne As Integer
    Public Type_Champ As Type_Champ_Memo
    Public Type_Bloc As Type_Bloc_Memo
    Public Nom_Champ As String
    Public Longueur As Integer
    Public Separateur As String
    Public Propritete_Associee As String
    Public Ecriture As Boolean
    Public Struct As System.Type
    Public Condition As String
    Public Validateur As String
    Public Operateur As String
    Public Condition_Validation As String
    Public Operateur_Arret As String
    Public Condition_Arret As String
    Public Valeur_Arret As String
    Public Condition_Objet As Boolean
End Structure

Public Structure Opt_Action
    Public Option_Action As Type_Option
    Public Valeur As String
End Structure

Public Structure Struct_Encre
    Public Nombre_Couleurs As Integer
    Public Code_Famille As String
    Public Libelle_Famille As String
    Public Code_Encre As String
    Public Libelle_Encre As String
    Public Encrage_Couleur As Integer
    Public Encrage_Total As Integer
    Public Consommation As Integer
    Public Prix As Double
End Structure

Friend Delegate Function Method(ByVal obj1 As Object, ByVal obj2 As Object) As Object
Friend Delegate Function MethodS(ByVal obj1 As String) As Object
Friend Delegate Function MethodSI(ByVal obj1 As String, ByVal obj2 As Integer) As Object
Friend Delegate Function MethodSM(ByVal obj1 As String, ByVal obj2 As Memo_Bloc) As Object
Friend Delegate Function Proper() As Object
Friend Delegate Function ProperI() As Integer
Friend Delegate Sub SubS(ByVal obj1 As String)
Friend Delegate Sub SubSI(ByVal obj1 As String, ByVal obj2 As Integer)
#End Region

#Region "Enumeration"
Public Enum Etat_Devis
    En_Attente = 0
    A_Relancer = 1
    Refuser = 2
    Accepter = 3
End Enum
Public Enum Type_Action
    Devis = 0
    Commande = 1
    Facture = 2
    Parametres = 3
    Suppression = 4
    Nouveau = 5
    Societes = 6
    Structures = 7
    Base = 8
    Serveur = 9
End Enum
Public Enum Type_Bloc_Memo
    Standard = 0
    Repetable = 1
    Repetable_Fixe = 2
End Enum
Public Enum Type_Champ_Memo
    Longueur_Fixe = 0
    Separateur = 1
    Ligne = 2
    Multi_Ligne = 3
    Tableau = 4
    Tableau_Ligne = 5
    Tableau_Repeter = 6
End Enum
Public Enum Type_Champ_Separateur
    ''' <summary>
    ''' The Description holds the separator character itself.
    ''' </summary>
    <Description("")> Aucun = -1
    <Description(",")> Virgule = 0
    <Description(";")> Point_Virgule = 1
    <Description("#")> Dieze = 2
    <Description("!")> Exclamation = 3
    <Description("?")> Integoration = 4
End Enum
Public Enum Type_Option
    Filtre = 0
    Table = 1
End Enum
''' <summary>
''' Each value from Devis to Prixrevient has an autosync key in Control_Cube.
''' </summary>
Public Enum eTypeCube As Short
    Aucun = 0
    Devis = 1
    Commande = 2
    Facture = 3
    Achat = 4
    Prixrevient = 5
End Enum
Public Enum e_Type_Journal
    Fichier
    EventViewer
End Enum
Public Enum e_Type_Log
    <Description("Evênement")> Evenement
    <Description("Avertissement")> Avertissement
    <Description("Erreur")> Erreur
    <Description("Critique")> Critique
End Enum
#End Region
