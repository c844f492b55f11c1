' Stand-ins for the Reflex host program's services that Frm_edtTransfert.vb calls. The host's
' settings are the two connection strings below, set by whoever plays the host (an example, a
' test): Store.ConnexionReflex (the host's own base) and dblmrxd_commun.ConnexionProsper.
Imports System.Data.SqlClient

Namespace Reflex.Data

    ''' <summary>A field of the row that SRetourneChampsDeLaStruct read.</summary>
    Public Class Champ
        Public Valeur As Object
    End Class

    Public Module Store

        Public ConnexionReflex As String

        ''' <summary>The host's parameters by name; a missing one reads Nothing.</summary>
        Public Parameter As New Hashtable(StringComparer.OrdinalIgnoreCase)

        Private m_Champs As New List(Of Champ)

        ''' <summary>The fields of the last row read, from 1; with no row, each is Nothing.</summary>
        Public ReadOnly Property Champs(ByVal index As Integer) As Champ
            Get
                Return m_Champs(index - 1)
            End Get
        End Property

        ''' <summary>Runs the SQL on the host's base and keeps the fields of its first row.</summary>
        Public Sub SRetourneChampsDeLaStruct(ByVal sql As String)
            m_Champs.Clear()
            Using cnx As New SqlConnection(ConnexionReflex)
                cnx.Open()
                Using rdr As SqlDataReader = New SqlCommand(sql, cnx).ExecuteReader
                    Dim ligne As Boolean = rdr.Read
                    For i As Integer = 0 To rdr.FieldCount - 1
                        m_Champs.Add(New Champ With {.Valeur = If(ligne, rdr(i), Nothing)})
                    Next
                End Using
            End Using
        End Sub

    End Module

End Namespace

Namespace Reflex

    Public Module Saisie
        ''' <summary>The identifier of the fiche being input, set by the host.</summary>
        Public IdentifiantForm As String = ""
    End Module

    Public Module dblm_commun
        ''' <summary>The host shows its own field labels here; nothing of the project's hangs on it.</summary>
        Public Sub CrmAfficheLibelleDef()
        End Sub
    End Module

    Public Module dblmrxd_commun

        Public ConnexionProsper As String

        ''' <summary>The PROSPER version level, from PARAMDIVERS of the PROSPER base ("" when none).</summary>
        Public Function versionPROSPER() As String
            Using cnx As New SqlConnection(ConnexionProsper)
                cnx.Open()
                Dim cmd As New SqlCommand("SELECT VALEUR FROM PARAMDIVERS WHERE CHAPITRE = @chapitre AND CLE = @cle", cnx)
                cmd.Parameters.AddWithValue("@chapitre", "Niveau de version")
                cmd.Parameters.AddWithValue("@cle", "")
                Dim valeur As Object = cmd.ExecuteScalar
                If valeur Is Nothing OrElse IsDBNull(valeur) Then Return ""
                Return valeur.ToString
            End Using
        End Function

    End Module

    Public Module PGL_ER_PRSVR
        ''' <summary>The transfer mode, taken from Store.Parameter("DO_TRANSF_PROS") by the form.</summary>
        Public DO_TRANSF_PROS As Object
    End Module

End Namespace

Namespace Reflex.Enumerations

    Public Module Constantes
        ''' <summary>The DO_TRANSF_PROS value that selects the light transfer.</summary>
        Public Const DoTransfertAvecLight As String = "LIGHT"
    End Module

End Namespace
