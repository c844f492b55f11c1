Imports System.Data.SqlClient

Namespace Calrevo.Data

    ''' <summary>
    ''' Connexion SQL Server (System.Data.SqlClient) avec sa transaction locale : BeginTransaction
    ''' l'ouvre, Commit ou Rollback la ferme ; les commandes et adaptateurs de Calrevo.Data s'y joignent.
    ''' </summary>
    Public Class claSQLConnection
        Inherits claDataConnection

#Region " Membres "

        Private m_Connexion As SqlConnection
        Private m_Transaction As SqlTransaction

#End Region

#Region " Propriétés "

        ''' <summary>
        ''' Le serveur (Data Source) : le même que ServerName.
        ''' </summary>
        Public Property DataSourceName() As String
            Get
                Return ServerName
            End Get
            Set(ByVal Value As String)
                ServerName = Value
            End Set
        End Property

        ''' <summary>
        ''' Nothing tant que Open n'a pas été appelé.
        ''' </summary>
        Public ReadOnly Property SQLConnection() As SqlConnection
            Get
                Return m_Connexion
            End Get
        End Property

        ''' <summary>
        ''' La transaction ouverte, Nothing hors transaction.
        ''' </summary>
        Public ReadOnly Property SQLTransaction() As SqlTransaction
            Get
                Return m_Transaction
            End Get
        End Property

        Public ReadOnly Property TransactionStarted() As Boolean
            Get
                Return m_Transaction IsNot Nothing
            End Get
        End Property

#End Region

#Region " Méthodes "

        Public Overrides Function IsReady() As Boolean
            Return m_Connexion IsNot Nothing AndAlso m_Connexion.State = ConnectionState.Open
        End Function

        ''' <summary>
        ''' Ouvre la connexion sur DataSourceName, DataBaseName, UserId et UserPassword ; False si elle
        ''' ne s'ouvre pas.
        ''' </summary>
        Public Function Open() As Boolean
            Dim l_Chaine As New SqlConnectionStringBuilder

            l_Chaine.DataSource = ServerName
            l_Chaine.InitialCatalog = DataBaseName
            l_Chaine.UserID = UserId
            l_Chaine.Password = UserPassword
            Try
                m_Connexion = New SqlConnection(l_Chaine.ConnectionString)
                m_Connexion.Open()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Sub Close()
            m_Transaction = Nothing
            If m_Connexion IsNot Nothing Then m_Connexion.Close()
        End Sub

        Public Sub BeginTransaction()
            m_Transaction = m_Connexion.BeginTransaction()
        End Sub

        Public Sub Commit()
            m_Transaction.Commit()
            m_Transaction = Nothing
        End Sub

        ''' <summary>
        ''' Sans transaction ouverte, ne fait rien : le traitement d'erreur l'appelle aussi quand
        ''' l'échec est survenu avant BeginTransaction.
        ''' </summary>
        Public Sub Rollback()
            If m_Transaction Is Nothing Then Exit Sub
            Try
                m_Transaction.Rollback()
            Finally
                m_Transaction = Nothing
            End Try
        End Sub

#End Region

    End Class

End Namespace
