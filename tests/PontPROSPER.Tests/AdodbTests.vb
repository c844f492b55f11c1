Imports System.Data.SqlClient

''' <summary>
''' ADODB (stubs/) reading PARAMDIVERS the way Divers.GestionInterneEnEuros does, on the SQL Server
''' stand-in (Banc.Serveur), in a catalog of its own.
''' </summary>
Public Class AdodbTests

    <Fact()> _
    Public Sub Recordset_LitLesLignesDeParamDivers()
        Dim source As String = Banc.Serveur()
        ' A GUID makes the catalog name unique to this run, so the PARAMDIVERS created below
        ' starts empty and meets no table left by other tests.
        Dim base As String = "TestsAdodb" & Guid.NewGuid.ToString("N")

        Using cnx As New SqlConnection("Data Source=" & source & ";Initial Catalog=" & base & ";User ID=PROSPER;Password=x")
            cnx.Open()
            Call New SqlCommand("CREATE TABLE PARAMDIVERS (CHAPITRE varchar(40), CLE varchar(40), VALEUR varchar(255))", cnx).ExecuteNonQuery()
            ' The first VALEUR carries trailing spaces, which is why the field read back is
            ' trimmed before it is compared with "OUI".
            For Each ligne As String() In {New String() {"Société", "Gestion en Euros", "OUI   "}, New String() {"Société", "Devise", "EUR"}}
                Dim cmd As New SqlCommand("INSERT INTO PARAMDIVERS (CHAPITRE, CLE, VALEUR) VALUES (@chapitre, @cle, @valeur)", cnx)
                cmd.Parameters.AddWithValue("@chapitre", ligne(0))
                cmd.Parameters.AddWithValue("@cle", ligne(1))
                cmd.Parameters.AddWithValue("@valeur", ligne(2))
                cmd.ExecuteNonQuery()
            Next
        End Using

        Dim dbProsper As New ADODB.Connection
        dbProsper.Open("Provider=SQLOLEDB;Data Source=" & source & ";Initial Catalog=" & base & ";User ID=PROSPER;Password=x")
        Dim d_s As New ADODB.Recordset
        ' The WHERE clause matches only the first inserted row, so RecordCount is 1 and a single
        ' MoveNext reaches EOF; a static cursor is opened because ADO reports -1 for RecordCount
        ' on a forward-only cursor.
        d_s.Open("SELECT VALEUR FROM PARAMDIVERS WHERE CHAPITRE='Société' AND CLE='Gestion en Euros'", dbProsper, ADODB.CursorTypeEnum.adOpenStatic)
        Assert.False(d_s.EOF)
        Assert.Equal(1, d_s.RecordCount)
        Assert.Equal("OUI", RTrim(d_s.Fields("VALEUR").Value))
        d_s.MoveNext()
        Assert.True(d_s.EOF)
    End Sub

End Class
