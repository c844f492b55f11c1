Imports System.Data.SqlClient

Namespace Calrevo.Data

    ''' <summary>
    ''' Instruction SQL exécutée sur une claSQLConnection, dans sa transaction ouverte.
    ''' </summary>
    Public Class claSQLCommand

        ''' <summary>
        ''' Only the connection object is kept, so each execution reads the SqlConnection and
        ''' transaction current at that moment.
        ''' </summary>
        Private m_Connexion As claSQLConnection
        Private m_CommandText As String = ""

        Public Sub New(ByVal p_Connexion As claSQLConnection)
            m_Connexion = p_Connexion
        End Sub

        Public Property CommandText() As String
            Get
                Return m_CommandText
            End Get
            Set(ByVal Value As String)
                m_CommandText = Value
            End Set
        End Property

        ''' <summary>
        ''' Exécute CommandText ; False si l'instruction échoue.
        ''' </summary>
        Public Function ExecuteNonQuery() As Boolean
            Try
                ' SQLConnection is Nothing until Open succeeds; the exception this raises is
                ' caught and gives False.
                Using l_Cmd As SqlCommand = m_Connexion.SQLConnection.CreateCommand
                    ' Nothing here runs the statement outside any transaction.
                    l_Cmd.Transaction = m_Connexion.SQLTransaction
                    l_Cmd.CommandText = m_CommandText
                    l_Cmd.ExecuteNonQuery()
                End Using
                Return True
            Catch ex As Exception
                ' The exception message is dropped, so callers learn only that the statement
                ' failed.
                Return False
            End Try
        End Function

    End Class

End Namespace
