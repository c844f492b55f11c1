Imports Calrevo.Data

''' <summary>
''' Calrevo.Data comme Reflex_Client s'en sert, sur le serveur SQL Server de remplacement
''' (stubs/SqlServer, 127.0.0.1:1433), dans un catalogue propre à ces tests, avec la DataSet typée
''' dscrmk_categorie du programme.
''' </summary>
Public Class CalrevoDataTests

    ''' <summary>
    ''' Every call opens a new connection. Open reports success as a Boolean, so a failure is
    ''' asserted here rather than thrown.
    ''' </summary>
    Private Function Connexion() As claSQLConnection
        Dim cnx As New claSQLConnection
        cnx.DataSourceName = Banc.Serveur()
        cnx.DataBaseName = "CALREVO_TESTS"
        cnx.UserId = "tests"
        cnx.UserPassword = "tests"
        Assert.True(cnx.Open())
        Return cnx
    End Function

    ''' <summary>
    ''' Table crmk_categorie vide, avec les lignes données (id_env 1).
    ''' </summary>
    Private Function Preparer(ByVal ParamArray codes() As String) As claSQLConnection
        Dim cnx As claSQLConnection = Connexion()
        Dim cmd As New claSQLCommand(cnx)
        cmd.CommandText = "DROP TABLE [crmk_categorie]"
        cmd.ExecuteNonQuery()
        ' The key is the pair (id_env, cod_categorie). This is what makes the second row (1, "X")
        ' in EtapeEnEchec_TransactionAnnulee a duplicate.
        cmd.CommandText = "CREATE TABLE [crmk_categorie] ([id_env] tinyint NOT NULL, [cod_categorie] varchar(10) NOT NULL, " & _
            "[lib_categorie] varchar(50) NULL, [date_maj_record] datetime NULL, PRIMARY KEY ([id_env], [cod_categorie]))"
        Assert.True(cmd.ExecuteNonQuery())
        Dim ds As New dscrmk_categorie
        ' The adapter is built from the typed table alone. Its Update inserts each row added to
        ' the DataSet.
        Dim ada As claDataAdapter = New claDataObjectProvider(cnx).NewGenericDataAdapter(ds.crmk_categorie)
        For Each code As String In codes
            ds.crmk_categorie.Addcrmk_categorieRow(1, code, "lib " & code, New Date(2009, 1, 1))
        Next
        Assert.True(ada.Update(ds), ada.ErrorMsg)
        Return cnx
    End Function

    Private Function Lire(ByVal cnx As claSQLConnection) As dscrmk_categorie
        Dim ds As New dscrmk_categorie
        Dim ada As claDataAdapter = New claDataObjectProvider(cnx).NewGenericDataAdapter(ds.crmk_categorie)
        ' The ORDER BY fixes row order, so index 0 is "A" in every test that checks rows by
        ' position.
        ada.SelectText &= " ORDER BY cod_categorie"
        ada.Fill(ds)
        Return ds
    End Function

    <Fact()> _
    Public Sub Transfert_RemplitPuisEcritAjoutsModificationsEtSuppressions()
        Dim cnx As claSQLConnection = Preparer("A", "B")
        cnx.BeginTransaction()
        Dim ds As New dscrmk_categorie
        ' The DataSet gets a primary key because Rows.Find needs one on the DataTable. Without it,
        ' the lookups below would throw.
        ds.crmk_categorie.PrimaryKey = New DataColumn() {ds.crmk_categorie.id_envColumn, ds.crmk_categorie.cod_categorieColumn}
        Dim ada As claDataAdapter = New claDataObjectProvider(cnx).NewGenericDataAdapter(ds.crmk_categorie)
        Assert.Equal(2, ada.Fill(ds))
        ds.crmk_categorie.Rows.Find(New Object() {1, "A"})("lib_categorie") = "modifiée"
        ds.crmk_categorie.Rows.Find(New Object() {1, "B"}).Delete()
        ds.crmk_categorie.Addcrmk_categorieRow(1, "C", "ajoutée", Date.Now)
        ' A single Update writes all three changes: "A" modified, "B" deleted and "C" added.
        Assert.True(ada.Update(ds), ada.ErrorMsg)
        cnx.Commit()

        ' The rows are reread on a new connection, so only committed data is seen. From A and B, B
        ' is deleted and C added, which leaves A then C: 2 rows.
        Dim lu As dscrmk_categorie = Lire(Connexion())
        Assert.Equal(2, lu.crmk_categorie.Rows.Count)
        Assert.Equal("modifiée", lu.crmk_categorie(0).lib_categorie)
        Assert.Equal("C", lu.crmk_categorie(1).cod_categorie)
        Assert.Equal(1, lu.crmk_categorie(1).id_env)
    End Sub

    ''' <summary>
    ''' Sans clé primaire dans la DataSet : la clé donnée par AddWhereParameter (MAJ_Societe), sinon
    ''' l'échec rendu par Update ; la lecture paramétrée de MAJ_Factures2.
    ''' </summary>
    <Fact()> _
    Public Sub ParametresWhereEtSelection()
        Dim cnx As claSQLConnection = Preparer("A", "B")
        Dim ds As New dscrmk_categorie
        Dim ada As claDataAdapter = New claDataObjectProvider(cnx).NewGenericDataAdapter(ds.crmk_categorie)
        ada.Fill(ds)
        ds.crmk_categorie(0).lib_categorie = "sans clé"
        ' With no primary key on the DataSet, the adapter has no key for its UPDATE. Update
        ' returns False, and ErrorMsg names the UpdateCommand.
        Assert.False(ada.Update(ds))
        Assert.NotEqual("", ada.ErrorMsg)
        Assert.Contains("UpdateCommand", ada.ErrorMsg)

        ds = New dscrmk_categorie
        ada = New claDataObjectProvider(cnx).NewGenericDataAdapter(ds.crmk_categorie)
        ada.SelectText &= " WHERE cod_categorie = 'B'"
        ' The key column is declared for the write commands, which BuildWriteCommands builds after
        ' it is given.
        ada.AddWhereParameter("@cod", "cod_categorie", eDataType.varchar, True)
        ada.BuildWriteCommands()
        ada.Fill(ds)
        ds.crmk_categorie(0).lib_categorie = "par la clé where"
        Assert.True(ada.Update(ds), ada.ErrorMsg)

        Dim sel As New claSQLAdapter(cnx)
        sel.AddSelectParameter("@cod", "cod_categorie", eDataType.eString, True)
        sel.SelectText = "SELECT * FROM crmk_categorie WHERE cod_categorie = @Cod"
        ' Without this mapping, the SELECT result would not land in the typed crmk_categorie
        ' table.
        sel.AddTableMappings("crmk_categorie")
        ds = New dscrmk_categorie
        sel.SelectParameters("@cod") = "B"
        sel.Fill(ds)
        Assert.Equal(1, ds.crmk_categorie.Rows.Count)
        Assert.Equal("par la clé where", ds.crmk_categorie(0).lib_categorie)
        Assert.Equal("lib A", Lire(cnx).crmk_categorie(0).lib_categorie)
    End Sub

    ''' <summary>
    ''' Le UPDATE d'une ligne modifiée n'écrit que ses valeurs changées : dsDevis type
    ''' DEVISOPT.TAUX_DE_COMMISSION en Short, la base en float ; changer ETAT laisse 0,04 à la base.
    ''' </summary>
    <Fact()> _
    Public Sub Modification_NEcritQueLesValeursChangees()
        Dim cnx As claSQLConnection = Base("prosper.sql")
        Structure_Controlee(cnx)
        ' Only the named columns get values, so TAUX_DE_COMMISSION is stored in the float column
        ' as 0.04.
        Inserer(cnx, "DEVISOPT", "NUMERO_DE_DEVIS", "D1", "ETAT", 1, "TAUX_DE_COMMISSION", 0.04)
        Dim ds As New dsDevis
        Dim ada As claDataAdapter = New claDataObjectProvider(cnx).NewGenericDataAdapter(ds.DEVISOPT)
        ada.Fill(ds)
        ds.DEVISOPT(0).ETAT = 3
        Assert.True(ada.Update(ds), ada.ErrorMsg)
        ' Only ETAT changed, so only ETAT is written. The rate stays 0.04 in the base instead of
        ' the value held in the Short-typed column.
        Assert.Equal("3=0.04", Banc.Lire(cnx, "SELECT ETAT, TAUX_DE_COMMISSION FROM DEVISOPT"))
    End Sub

    ''' <summary>
    ''' Une étape échoue dans la transaction, qui est annulée ; ce qu'elle avait écrit disparaît.
    ''' </summary>
    <Fact()> _
    Public Sub EtapeEnEchec_TransactionAnnulee()
        Dim cnx As claSQLConnection = Preparer("A")
        cnx.BeginTransaction()
        Dim cmd As New claSQLCommand(cnx)
        ' Row "A" is deleted inside the transaction. The final read shows it back after the
        ' rollback.
        cmd.CommandText = "DELETE FROM [crmk_categorie]"
        Assert.True(cmd.ExecuteNonQuery())
        Dim ds As New dscrmk_categorie
        Dim ada As claDataAdapter = New claDataObjectProvider(cnx).NewGenericDataAdapter(ds.crmk_categorie)
        ds.crmk_categorie.Addcrmk_categorieRow(1, "X", "dans la transaction", Date.Now)
        Assert.True(ada.Update(ds), ada.ErrorMsg)
        ' doublon de clé : l'étape échoue
        ds.crmk_categorie.Addcrmk_categorieRow(1, "X", "doublon", Date.Now)
        Assert.False(ada.Update(ds))
        cmd.CommandText = "DELETE FROM [table_absente]"
        ' A failing command returns False here instead of throwing.
        Assert.False(cmd.ExecuteNonQuery())
        cnx.Rollback()
        Assert.False(cnx.TransactionStarted)

        ' The read runs on the same connection after the rollback. "A" is back and "X" is gone: 1
        ' row.
        Dim lu As dscrmk_categorie = Lire(cnx)
        Assert.Equal(1, lu.crmk_categorie.Rows.Count)
        Assert.Equal("A", lu.crmk_categorie(0).cod_categorie)
    End Sub

End Class
