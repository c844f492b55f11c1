Namespace Calrevo.Data

    ''' <summary>
    ''' Adaptateur SQL Server : celui que rend claDataObjectProvider.NewGenericDataAdapter, ou, créé
    ''' seul, une lecture dont on donne SelectText, ses paramètres et sa table (AddTableMappings).
    ''' </summary>
    Public Class claSQLAdapter
        Inherits claDataAdapter

        Public Sub New(ByVal p_Connexion As claSQLConnection)
            MyBase.New(p_Connexion)
        End Sub

    End Class

End Namespace
