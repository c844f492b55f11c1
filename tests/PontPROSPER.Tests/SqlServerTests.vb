Imports System.Data.SqlClient

''' <summary>
''' Le remplaçant de SQL Server (stubs/SqlServer, démarré par test.sh sur 127.0.0.1:1433), par le
''' SqlClient de Mono, dans un catalogue propre à chaque test.
''' </summary>
Public Class SqlServerTests

    Private Function Connexion() As SqlConnection
        Dim cn As New SqlConnection("Data Source=" & Banc.Serveur() & ";Initial Catalog=TEST_" & Guid.NewGuid.ToString("N") & ";User ID=sa;Password=x")
        cn.Open()
        Dim cmd As New SqlCommand("CREATE TABLE [dbo].[CLIENTS] ([Id] [int] IDENTITY(1,1) NOT NULL, [CODE] [nvarchar](10) NOT NULL, " & _
            "[SOLDE] [decimal](10, 2) NULL, [JOUR] [datetime] NULL, [ACTIF] [bit] NOT NULL CONSTRAINT [DF_ACTIF] DEFAULT ((1))) ON [PRIMARY]", cn)
        cmd.ExecuteNonQuery()
        Return cn
    End Function

    <Fact()> _
    Public Sub Lot_PlusieursInstructionsEtResultats()
        Using cn As SqlConnection = Connexion()
            Dim cmd As New SqlCommand("INSERT INTO CLIENTS (CODE, SOLDE) VALUES (N'A1', 10.5) INSERT INTO CLIENTS (CODE) VALUES ('b2');" & _
                "SELECT TOP 1 [CODE], LEFT(CODE, 1) + '-' AS P, ISNULL(SOLDE, 0) AS S FROM dbo.CLIENTS WITH (NOLOCK) WHERE CODE = 'B2' ORDER BY Id", cn)
            Using rdr As SqlDataReader = cmd.ExecuteReader
                Assert.True(rdr.Read)
                Assert.Equal("b2", rdr.GetString(0))
                Assert.Equal("b-", rdr("P"))
                Assert.Equal(0L, rdr("S"))
                Assert.False(rdr.Read)
            End Using
            cmd.CommandText = "UPDATE CLIENTS SET ACTIF = 0; SELECT @@IDENTITY"
            Assert.Equal(2L, cmd.ExecuteScalar)
            cmd.CommandText = "DELETE FROM [CLIENTS] WHERE ACTIF = 0"
            Assert.Equal(2, cmd.ExecuteNonQuery)
            cmd.CommandText = "SELECT * FROM absente"
            Assert.Throws(Of SqlException)(Sub() cmd.ExecuteNonQuery())
        End Using
    End Sub

    <Fact()> _
    Public Sub Commande_ParametresTypes()
        Using cn As SqlConnection = Connexion()
            Dim cmd As New SqlCommand("INSERT INTO [CLIENTS] ([CODE], [SOLDE], [JOUR], [ACTIF]) VALUES (@code, @solde, @jour, @actif)", cn)
            cmd.Parameters.AddWithValue("@code", "C1")
            cmd.Parameters.AddWithValue("@solde", -1234.56D)
            cmd.Parameters.AddWithValue("@jour", New Date(2021, 5, 6, 7, 8, 9))
            cmd.Parameters.AddWithValue("@actif", False)
            Assert.Equal(1, cmd.ExecuteNonQuery)
            Dim lecture As New SqlCommand("SELECT SOLDE, JOUR, ACTIF FROM CLIENTS WHERE CODE = @code AND JOUR >= '2021/05/06'", cn)
            lecture.Parameters.AddWithValue("@code", "c1")
            Using rdr As SqlDataReader = lecture.ExecuteReader
                Assert.True(rdr.Read)
                Assert.Equal(-1234.56D, rdr("SOLDE"))
                Assert.Equal(New Date(2021, 5, 6, 7, 8, 9), rdr("JOUR"))
                Assert.Equal(False, rdr("ACTIF"))
            End Using
        End Using
    End Sub

    <Fact()> _
    Public Sub Adaptateur_RemplitEtMetAJour()
        Using cn As SqlConnection = Connexion()
            Call New SqlCommand("INSERT INTO CLIENTS (CODE, SOLDE) VALUES ('D1', 1)", cn).ExecuteNonQuery()
            Dim da As New SqlDataAdapter("SELECT * FROM [CLIENTS]", cn)
            da.UpdateCommand = New SqlCommand("UPDATE [CLIENTS] SET [SOLDE] = @SOLDE, [JOUR] = @JOUR WHERE [Id] = @Id", cn)
            da.UpdateCommand.Parameters.Add("@SOLDE", SqlDbType.Decimal, 0, "SOLDE")
            da.UpdateCommand.Parameters.Add("@JOUR", SqlDbType.DateTime, 0, "JOUR")
            da.UpdateCommand.Parameters.Add("@Id", SqlDbType.Int, 0, "Id")
            Dim ds As New DataSet
            da.Fill(ds, "CLIENTS")
            Dim t As DataTable = ds.Tables("CLIENTS")
            Assert.Equal(GetType(Integer), t.Columns("Id").DataType)
            Assert.Equal(GetType(Decimal), t.Columns("SOLDE").DataType)
            Assert.Equal(GetType(Date), t.Columns("JOUR").DataType)
            Assert.Equal(GetType(Boolean), t.Columns("ACTIF").DataType)
            Assert.Equal(True, t.Rows(0)("ACTIF"))
            t.Rows(0)("SOLDE") = 99.95D
            t.Rows(0)("JOUR") = New Date(2020, 1, 2)
            Assert.Equal(1, da.Update(ds, "CLIENTS"))
            ds.Clear()
            da.Fill(ds, "CLIENTS")
            Assert.Equal(99.95D, t.Rows(0)("SOLDE"))
            Assert.Equal(New Date(2020, 1, 2), t.Rows(0)("JOUR"))
        End Using
    End Sub

    <Fact()> _
    Public Sub Transaction_AnnuleeNeLaisseRien()
        Using cn As SqlConnection = Connexion()
            Dim tr As SqlTransaction = cn.BeginTransaction
            Dim cmd As New SqlCommand("INSERT INTO CLIENTS (CODE) VALUES ('T1')", cn, tr)
            cmd.ExecuteNonQuery()
            cmd.CommandText = "SELECT COUNT(*) FROM CLIENTS"
            Assert.Equal(1L, cmd.ExecuteScalar)
            tr.Rollback()
            Assert.Equal(0L, New SqlCommand("SELECT COUNT(*) FROM CLIENTS", cn).ExecuteScalar)
        End Using
    End Sub

End Class
