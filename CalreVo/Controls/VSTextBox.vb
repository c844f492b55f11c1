Namespace CalreVo.Controls

    ''' <summary>
    ''' Zone de texte précédée de son libellé : le libellé occupe la gauche, la zone BoxWidth pixels à
    ''' droite.
    ''' </summary>
    Public Class VSTextBox
        Inherits UserControl

        Private m_Libelle As New Label
        Private m_Zone As New TextBox

        Public Sub New()
            m_Libelle.Dock = DockStyle.Fill
            m_Libelle.TextAlign = ContentAlignment.MiddleLeft
            m_Zone.Dock = DockStyle.Right
            m_Zone.Width = 100
            ' Ajoutée en dernier, la zone est placée à droite avant que le libellé ne prenne le reste.
            Controls.Add(m_Libelle)
            Controls.Add(m_Zone)
        End Sub

        Public Property LabelText() As String
            Get
                Return m_Libelle.Text
            End Get
            Set(ByVal Value As String)
                m_Libelle.Text = Value
            End Set
        End Property

        Public Property BoxText() As String
            Get
                Return m_Zone.Text
            End Get
            Set(ByVal Value As String)
                m_Zone.Text = Value
            End Set
        End Property

        Public Property BoxWidth() As Integer
            Get
                Return m_Zone.Width
            End Get
            Set(ByVal Value As Integer)
                m_Zone.Width = Value
            End Set
        End Property

        Public Property [ReadOnly]() As Boolean
            Get
                Return m_Zone.ReadOnly
            End Get
            Set(ByVal Value As Boolean)
                m_Zone.ReadOnly = Value
            End Set
        End Property

        Public Property TextAlign() As HorizontalAlignment
            Get
                Return m_Zone.TextAlign
            End Get
            Set(ByVal Value As HorizontalAlignment)
                m_Zone.TextAlign = Value
            End Set
        End Property

    End Class

End Namespace
