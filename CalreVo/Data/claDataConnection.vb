Namespace Calrevo.Data

    ''' <summary>
    ''' Connexion à une base : serveur, base et compte. claSQLConnection la réalise pour SQL Server ;
    ''' les lecteurs (Lit_Memo, Prosper_Table) ne demandent que IsReady.
    ''' </summary>
    Public MustInherit Class claDataConnection

#Region " Membres "

        Private m_ServerName As String = ""
        Private m_DataBaseName As String = ""
        Private m_UserId As String = ""
        Private m_UserPassword As String = ""

#End Region

#Region " Propriétés "

        Public Property ServerName() As String
            Get
                Return m_ServerName
            End Get
            Set(ByVal Value As String)
                m_ServerName = Value
            End Set
        End Property

        Public Property DataBaseName() As String
            Get
                Return m_DataBaseName
            End Get
            Set(ByVal Value As String)
                m_DataBaseName = Value
            End Set
        End Property

        Public Property UserId() As String
            Get
                Return m_UserId
            End Get
            Set(ByVal Value As String)
                m_UserId = Value
            End Set
        End Property

        Public Property UserPassword() As String
            Get
                Return m_UserPassword
            End Get
            Set(ByVal Value As String)
                m_UserPassword = Value
            End Set
        End Property

#End Region

        ''' <summary>
        ''' True quand la connexion est ouverte.
        ''' </summary>
        Public MustOverride Function IsReady() As Boolean

    End Class

End Namespace
