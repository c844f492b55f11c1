Namespace Calrevo.Data

    ''' <summary>
    ''' Fabrique les adaptateurs des DataTables typées sur une connexion.
    ''' </summary>
    Public Class claDataObjectProvider

        Private m_Connexion As claSQLConnection

        Public Sub New(ByVal p_Connexion As claSQLConnection)
            m_Connexion = p_Connexion
        End Sub

        ''' <summary>
        ''' Adaptateur de la table de même nom que p_Table : il lit ses colonnes et y écrit les
        ''' changements de ses lignes.
        ''' </summary>
        Public Function NewGenericDataAdapter(ByVal p_Table As DataTable) As claDataAdapter
            Dim l_Adapter As New claSQLAdapter(m_Connexion)

            l_Adapter.Lier(p_Table)
            Return l_Adapter
        End Function

    End Class

End Namespace
