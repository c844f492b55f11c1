' Holds three solution entries of a quote memo block, each a Memo_Devis_Solution_Int created with
' the object and exposed through a read-only property. The attributes on each field describe it to
' the reflection types imported here. Reset restores the base block and then swaps in new entries,
' so a caller still holding an old reference keeps the discarded instance.
Imports PontPROSPER.ReflexionObjetMetier.AttributsGenerationGUI
Imports PontPROSPER.ReflexionObjetMetier

Public Class Memo_Devis_Solution
    Inherits Memo_Bloc

    ''' <summary>
    ''' The three fields differ only in the second Attribut_Index argument (1, 2, 3) and the name
    ''' string, which matches the public property returning that field.
    ''' </summary>
    <Attribut_Longueur(-1)> _
    <Attribut_Index(1, 1)> _
    <Attribut_Propriete_Associee("Solution_1")> _
    <Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne)> _
    <Attribut_Structure(GetType(Memo_Devis_Solution_Int))> _
    Private m_Solution_1 As New Memo_Devis_Solution_Int

    <Attribut_Longueur(-1)> _
    <Attribut_Index(1, 2)> _
    <Attribut_Propriete_Associee("Solution_2")> _
    <Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne)> _
    <Attribut_Structure(GetType(Memo_Devis_Solution_Int))> _
    Private m_Solution_2 As New Memo_Devis_Solution_Int

    <Attribut_Longueur(-1)> _
    <Attribut_Index(1, 3)> _
    <Attribut_Propriete_Associee("Solution_3")> _
    <Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne)> _
    <Attribut_Structure(GetType(Memo_Devis_Solution_Int))> _
    Private m_Solution_3 As New Memo_Devis_Solution_Int


    Private Property Numero_1() As String
        Get
            ' "0" is returned only when the field is Nothing, which neither the initializers nor
            ' Reset ever leave it.
            If Not (m_Solution_1 Is Nothing) Then
                Return m_Solution_1.Numero
            Else
                Return "0"
            End If
        End Get
        Set(ByVal Value As String)

        End Set
    End Property


    Private Function Numero_2(ByVal s As String) As String
        If Not (m_Solution_2 Is Nothing) Then
            Return m_Solution_2.Numero
        Else
            Return "0"
        End If
    End Function

    Public ReadOnly Property Solution_1() As Memo_Devis_Solution_Int
        Get
            Return m_Solution_1
        End Get
    End Property

    Public ReadOnly Property Solution_2() As Memo_Devis_Solution_Int
        Get
            Return m_Solution_2
        End Get
    End Property

    Public ReadOnly Property Solution_3() As Memo_Devis_Solution_Int
        Get
            Return m_Solution_3
        End Get
    End Property

    Public Overrides Sub Reset()
        ' Base state is reset first, then the fresh instances drop all earlier solution contents.
        MyBase.Reset()
        m_Solution_1 = New Memo_Devis_Solution_Int
        m_Solution_2 = New Memo_Devis_Solution_Int
        m_Solution_3 = New Memo_Devis_Solution_Int

    End Sub

End Class
