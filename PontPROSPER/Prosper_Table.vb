Imports Microsoft.VisualBasic
Imports System.Data



''' <summary>
''' Classe contenant le schéma de toutes le tables de PROSPER
''' 
''' Possibilite de tagger:
'''    -Longueur des champs
'''    -Null
'''    -format Date/Time
'''    -format Number
''' Possiblite de definir les relations
'''    
''' Possibilite de definir les relations. La [relation] se definie au niveau des champs.
''' Elle doit comprendre:
'''    -Le chemin de la table
'''    -Le champs de la relation
'''    -Si c'est l'étude ou l'agence principal qui  est utilise
''' 
''' </summary>
''' <remarks></remarks>
''' 
''' 
<System.ComponentModel.Bindable(True)> _
Public Class Prosper_Table

  ''' <summary>
  ''' Passed on to related tables, so linked rows are read through the same connection.
  ''' </summary>
  Protected m_DAL As Calrevo.Data.claDataConnection

  Sub New(ByVal dal As Calrevo.Data.claDataConnection)

    m_DAL = dal
  End Sub


  Public Function Load(ByVal Id As String) As Boolean


  End Function

End Class

Public Class Prosper_Facture_Cli
  Inherits Prosper_Table


  ''' <summary>
  ''' Matched by value against NUMERO_DE_FACTURE, so keep both lengths in step.
  ''' </summary>
  <Attributs_Champs("NUM_FACTURE", System.Data.DbType.String, 8, False, False)> <Nullable(False)> _
  Private m_Numero_Facture As String


  <Attributs_Champs("JOUR", System.Data.DbType.String, 10, False, False)> <Nullable(False)> _
  Private m_Jour As String


  <Attributs_Champs("MONTANT", System.Data.DbType.Double, 0, False, False)> <Nullable(False)> _
  Private m_Montant As Double


  <Attributs_Champs("NUM_DOSSIER", System.Data.DbType.String, 8, False, False)> <Nullable(False)> _
  Private m_Dossier As String


  ''' <summary>
  ''' Joins this table's NUM_FACTURE to NUMERO_DE_FACTURE in the invoice table.
  ''' </summary>
  <Relation("NUM_FACTURE", "NUMERO_DE_FACTURE", True)> _
  Private m_Prosper_Facture As Prosper_Facture

  ''' <summary>
  ''' Facture Associée à la facture Client.
  ''' Attention dans Prosper c'est le numéro de facture qui sert de référence à FACTURE et 
  ''' FACTURE-CLI donc pas de clef primaire!!!
  ''' </summary>
  ''' <value></value>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public ReadOnly Property Facture() As Prosper_Facture
    Get
      ' Lazy load: the invoice is read only on the first access, then cached, so later reads
      ' return the same instance.
      If m_Prosper_Facture Is Nothing Then
        m_Prosper_Facture = New Prosper_Facture(m_DAL)
        ' Looked up by invoice number, because FACTURE and FACTURE-CLI share that number instead
        ' of a primary key.
        m_Prosper_Facture.Load(m_Numero_Facture)
      End If
      Return m_Prosper_Facture
    End Get

  End Property

  Sub New(ByVal dal As Calrevo.Data.claDataConnection)

    MyBase.New(dal)
    ' Must start as Nothing so the first read of Facture triggers the load.
    Me.m_Prosper_Facture = Nothing
  End Sub



End Class



Public Class Prosper_Facture
  Inherits Prosper_Table

  <Attributs_Champs("NUMERO_DE_FACTURE", System.Data.DbType.String, 8, False, False)> <Nullable(False)> _
  Private m_Numero_Facture As String

  <Attributs_Champs("NUMERO_DE_DOSSIER", System.Data.DbType.String, 8, False, False)> <Nullable(False)> _
  Private m_Dossier As String

  <Attributs_Champs("NUMERO_DE_DEVIS", System.Data.DbType.String, 8, False, False)> <Nullable(False)> _
  Private m_Devis As Double


  <Attributs_Champs("DATE_ECHEANCE", System.Data.DbType.String, 8, False, False)> <Nullable(False)> <Format("yyyy/MM/dd")> _
  Private m_Date_echeance As Date


  Sub New(ByVal dal As Calrevo.Data.claDataConnection)
    MyBase.New(dal)
  End Sub

End Class
