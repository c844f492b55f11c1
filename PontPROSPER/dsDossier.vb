' Holds a typed DataSet whose tables give strongly typed access to dossier and delivery-note data.
' The DOSSIERS8 table builds its 36 columns, their length and non-null rules and a two-column
' primary key in InitClass. Rows enter through AddDOSSIERS8Row, which fills values by position in
' that same column order, and are looked up through that key. Clone and the schema provider depend
' on InitVars rebinding the typed column fields to whichever column objects the table instance
' holds. The BONSLIVRAISON table's constructors set its name and schema, and its properties expose
' the columns held in its fields.
Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DOSSIERS8DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds a row from one argument per column and adds it to the table. The values go into
        ''' an array in exactly the order InitClass adds the columns, so reordering either side
        ''' silently shifts values into the wrong columns. Slot 1 (CODE_CLIENT) is not taken from an
        ''' argument but from the parent client row. A key pair already present makes Rows.Add throw
        ''' a ConstraintException, and a string longer than its column's MaxLength throws on
        ''' assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDOSSIERS8Row(ByVal ACOMPTE As Double, ByVal parentCLIENTSRowByDOSSIERS8_CLIENTS As CLIENTSRow, ByVal CODE_FABRICANT As String, ByVal CODE_PRODUIT As String, ByVal CODE_REPRESENTANT As String, ByVal COUVERTURE_FRAIS As Double, ByVal DATE_1 As String, ByVal DATE_2 As String, ByVal DATE_3 As String, ByVal DATE_4 As String, ByVal DATE_CLOTURE As String, ByVal DATE_LIVRAISON As String, ByVal DATE_OUVERTURE As String, ByVal DETAIL_DOSSIER As String, ByVal FRAIS_COMM As Decimal, ByVal LIVRE As Boolean, ByVal MARGE_BRUTE_DEVIS As Double, ByVal MONTANT_DEVISE As Double, ByVal NOTES As String, ByVal NUMERO_DEVIS As String, ByVal NUMERO_DOSSIER As String, ByVal NUMERO_DOSSIER_RAPPEL As String, ByVal ORIGINE_DEVIS As String, ByVal PLANIFIE As Boolean, ByVal PROVENANCE_V7 As Boolean, ByVal QUANTITE As Integer, ByVal RAISON_SOCIALE As String, ByVal MARGE_COMMERCIALE_DEVIS As Double, ByVal CLE_DE_DOSSIER As Integer, ByVal CLICHE_NUMERO As String, ByVal CLICHE_INDICE As String, ByVal CLICHE_CLE As Integer, ByVal LIBELLE_1 As String, ByVal LIBELLE_2 As String, ByVal LIBELLE_3 As String, ByVal A_TRANSFERER As Boolean) As DOSSIERS8Row
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds
            ' here.
            Dim rowDOSSIERS8Row As DOSSIERS8Row = CType(Me.NewRow,DOSSIERS8Row)
            ' Position matters: ACOMPTE is index 0, the Nothing placeholder at index 1 is
            ' CODE_CLIENT, NUMERO_DOSSIER is index 20 and CLE_DE_DOSSIER is index 28, matching the
            ' column order in InitClass.
            Dim columnValuesArray() As Object = New Object() {ACOMPTE, Nothing, CODE_FABRICANT, CODE_PRODUIT, CODE_REPRESENTANT, COUVERTURE_FRAIS, DATE_1, DATE_2, DATE_3, DATE_4, DATE_CLOTURE, DATE_LIVRAISON, DATE_OUVERTURE, DETAIL_DOSSIER, FRAIS_COMM, LIVRE, MARGE_BRUTE_DEVIS, MONTANT_DEVISE, NOTES, NUMERO_DEVIS, NUMERO_DOSSIER, NUMERO_DOSSIER_RAPPEL, ORIGINE_DEVIS, PLANIFIE, PROVENANCE_V7, QUANTITE, RAISON_SOCIALE, MARGE_COMMERCIALE_DEVIS, CLE_DE_DOSSIER, CLICHE_NUMERO, CLICHE_INDICE, CLICHE_CLE, LIBELLE_1, LIBELLE_2, LIBELLE_3, A_TRANSFERER}
            ' With no parent, slot 1 stays Nothing, and ItemArray treats Nothing as "use the
            ' column default", which is DBNull here. Because CODE_CLIENT disallows nulls, Rows.Add
            ' then throws, so in practice a parent row is required. The same applies to any string
            ' argument passed as Nothing.
            If (Not (parentCLIENTSRowByDOSSIERS8_CLIENTS) Is Nothing) Then
                ' Copies the value at column index 6 of the parent client row into CODE_CLIENT,
                ' which ties this row to that client.
                columnValuesArray(1) = parentCLIENTSRowByDOSSIERS8_CLIENTS(6)
            End If
            ' Assigning the whole array at once sets every column in one step; values are
            ' converted to each column's type here, and an unconvertible value throws before the
            ' row is added.
            rowDOSSIERS8Row.ItemArray = columnValuesArray
            ' Adding attaches the row, fires the RowChanging and RowChanged overrides below and
            ' checks the primary key and the non-null rules.
            Me.Rows.Add(rowDOSSIERS8Row)
            Return rowDOSSIERS8Row
        End Function
        
        ''' <summary>
        ''' Looks up a row by the primary key set in InitClass, passing the values in key column
        ''' order: NUMERO_DOSSIER first, then CLE_DE_DOSSIER. It returns Nothing when no row
        ''' matches, for example ("00001234", 7) when only ("00001234", 8) exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNUMERO_DOSSIERCLE_DE_DOSSIER(ByVal NUMERO_DOSSIER As String, ByVal CLE_DE_DOSSIER As Integer) As DOSSIERS8Row
            Return CType(Me.Rows.Find(New Object() {NUMERO_DOSSIER, CLE_DE_DOSSIER}),DOSSIERS8Row)
        End Function
        
        ''' <summary>
        ''' Lets callers run For Each directly over the table; it yields the same objects as Rows,
        ''' typed as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the table schema without data. The base Clone creates the new instance through
        ''' CreateInstance, so the result is a DOSSIERS8DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DOSSIERS8DataTable = CType(MyBase.Clone,DOSSIERS8DataTable)
            ' Without this call the clone's typed column fields would not point to the clone's own
            ' columns, and column accessors on the copy would not match its schema.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs a fresh instance of this table (Clone, for
        ''' example), so copies keep the derived type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DOSSIERS8DataTable
        End Function
        
        ''' <summary>
        ''' Rebinds each typed column field by looking the column up by name in the current Columns
        ''' collection. A name that is absent yields Nothing for that field, so renaming a column in
        ''' InitClass without updating this list leaves a null field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACOMPTE = MyBase.Columns("ACOMPTE")
            Me.columnCODE_CLIENT = MyBase.Columns("CODE_CLIENT")
            Me.columnCODE_FABRICANT = MyBase.Columns("CODE_FABRICANT")
            Me.columnCODE_PRODUIT = MyBase.Columns("CODE_PRODUIT")
            Me.columnCODE_REPRESENTANT = MyBase.Columns("CODE_REPRESENTANT")
            Me.columnCOUVERTURE_FRAIS = MyBase.Columns("COUVERTURE_FRAIS")
            Me.columnDATE_1 = MyBase.Columns("DATE_1")
            Me.columnDATE_2 = MyBase.Columns("DATE_2")
            Me.columnDATE_3 = MyBase.Columns("DATE_3")
            Me.columnDATE_4 = MyBase.Columns("DATE_4")
            Me.columnDATE_CLOTURE = MyBase.Columns("DATE_CLOTURE")
            Me.columnDATE_LIVRAISON = MyBase.Columns("DATE_LIVRAISON")
            Me.columnDATE_OUVERTURE = MyBase.Columns("DATE_OUVERTURE")
            Me.columnDETAIL_DOSSIER = MyBase.Columns("DETAIL_DOSSIER")
            Me.columnFRAIS_COMM = MyBase.Columns("FRAIS_COMM")
            Me.columnLIVRE = MyBase.Columns("LIVRE")
            Me.columnMARGE_BRUTE_DEVIS = MyBase.Columns("MARGE_BRUTE_DEVIS")
            Me.columnMONTANT_DEVISE = MyBase.Columns("MONTANT_DEVISE")
            Me.columnNOTES = MyBase.Columns("NOTES")
            Me.columnNUMERO_DEVIS = MyBase.Columns("NUMERO_DEVIS")
            Me.columnNUMERO_DOSSIER = MyBase.Columns("NUMERO_DOSSIER")
            Me.columnNUMERO_DOSSIER_RAPPEL = MyBase.Columns("NUMERO_DOSSIER_RAPPEL")
            Me.columnORIGINE_DEVIS = MyBase.Columns("ORIGINE_DEVIS")
            Me.columnPLANIFIE = MyBase.Columns("PLANIFIE")
            Me.columnPROVENANCE_V7 = MyBase.Columns("PROVENANCE_V7")
            Me.columnQUANTITE = MyBase.Columns("QUANTITE")
            Me.columnRAISON_SOCIALE = MyBase.Columns("RAISON_SOCIALE")
            Me.columnMARGE_COMMERCIALE_DEVIS = MyBase.Columns("MARGE_COMMERCIALE_DEVIS")
            Me.columnCLE_DE_DOSSIER = MyBase.Columns("CLE_DE_DOSSIER")
            Me.columnCLICHE_NUMERO = MyBase.Columns("CLICHE_NUMERO")
            Me.columnCLICHE_INDICE = MyBase.Columns("CLICHE_INDICE")
            Me.columnCLICHE_CLE = MyBase.Columns("CLICHE_CLE")
            Me.columnLIBELLE_1 = MyBase.Columns("LIBELLE_1")
            Me.columnLIBELLE_2 = MyBase.Columns("LIBELLE_2")
            Me.columnLIBELLE_3 = MyBase.Columns("LIBELLE_3")
            Me.columnA_TRANSFERER = MyBase.Columns("A_TRANSFERER")
        End Sub
        
        ''' <summary>
        ''' Defines the table's schema: it creates and adds each column with its type, then sets the
        ''' key and the per-column rules. The order of the Add calls sets each column's ordinal,
        ''' which AddDOSSIERS8Row's value array relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACOMPTE = New Global.System.Data.DataColumn("ACOMPTE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACOMPTE)
            Me.columnCODE_CLIENT = New Global.System.Data.DataColumn("CODE_CLIENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_CLIENT)
            Me.columnCODE_FABRICANT = New Global.System.Data.DataColumn("CODE_FABRICANT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_FABRICANT)
            Me.columnCODE_PRODUIT = New Global.System.Data.DataColumn("CODE_PRODUIT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_PRODUIT)
            Me.columnCODE_REPRESENTANT = New Global.System.Data.DataColumn("CODE_REPRESENTANT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_REPRESENTANT)
            Me.columnCOUVERTURE_FRAIS = New Global.System.Data.DataColumn("COUVERTURE_FRAIS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUVERTURE_FRAIS)
            Me.columnDATE_1 = New Global.System.Data.DataColumn("DATE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_1)
            Me.columnDATE_2 = New Global.System.Data.DataColumn("DATE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_2)
            Me.columnDATE_3 = New Global.System.Data.DataColumn("DATE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_3)
            Me.columnDATE_4 = New Global.System.Data.DataColumn("DATE_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_4)
            Me.columnDATE_CLOTURE = New Global.System.Data.DataColumn("DATE_CLOTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_CLOTURE)
            Me.columnDATE_LIVRAISON = New Global.System.Data.DataColumn("DATE_LIVRAISON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_LIVRAISON)
            Me.columnDATE_OUVERTURE = New Global.System.Data.DataColumn("DATE_OUVERTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_OUVERTURE)
            Me.columnDETAIL_DOSSIER = New Global.System.Data.DataColumn("DETAIL_DOSSIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETAIL_DOSSIER)
            Me.columnFRAIS_COMM = New Global.System.Data.DataColumn("FRAIS_COMM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRAIS_COMM)
            Me.columnLIVRE = New Global.System.Data.DataColumn("LIVRE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIVRE)
            Me.columnMARGE_BRUTE_DEVIS = New Global.System.Data.DataColumn("MARGE_BRUTE_DEVIS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARGE_BRUTE_DEVIS)
            Me.columnMONTANT_DEVISE = New Global.System.Data.DataColumn("MONTANT_DEVISE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTANT_DEVISE)
            Me.columnNOTES = New Global.System.Data.DataColumn("NOTES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTES)
            Me.columnNUMERO_DEVIS = New Global.System.Data.DataColumn("NUMERO_DEVIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DEVIS)
            Me.columnNUMERO_DOSSIER = New Global.System.Data.DataColumn("NUMERO_DOSSIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DOSSIER)
            Me.columnNUMERO_DOSSIER_RAPPEL = New Global.System.Data.DataColumn("NUMERO_DOSSIER_RAPPEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DOSSIER_RAPPEL)
            Me.columnORIGINE_DEVIS = New Global.System.Data.DataColumn("ORIGINE_DEVIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORIGINE_DEVIS)
            Me.columnPLANIFIE = New Global.System.Data.DataColumn("PLANIFIE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLANIFIE)
            Me.columnPROVENANCE_V7 = New Global.System.Data.DataColumn("PROVENANCE_V7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROVENANCE_V7)
            Me.columnQUANTITE = New Global.System.Data.DataColumn("QUANTITE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITE)
            Me.columnRAISON_SOCIALE = New Global.System.Data.DataColumn("RAISON_SOCIALE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAISON_SOCIALE)
            Me.columnMARGE_COMMERCIALE_DEVIS = New Global.System.Data.DataColumn("MARGE_COMMERCIALE_DEVIS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARGE_COMMERCIALE_DEVIS)
            Me.columnCLE_DE_DOSSIER = New Global.System.Data.DataColumn("CLE_DE_DOSSIER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLE_DE_DOSSIER)
            Me.columnCLICHE_NUMERO = New Global.System.Data.DataColumn("CLICHE_NUMERO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLICHE_NUMERO)
            Me.columnCLICHE_INDICE = New Global.System.Data.DataColumn("CLICHE_INDICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLICHE_INDICE)
            Me.columnCLICHE_CLE = New Global.System.Data.DataColumn("CLICHE_CLE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLICHE_CLE)
            Me.columnLIBELLE_1 = New Global.System.Data.DataColumn("LIBELLE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE_1)
            Me.columnLIBELLE_2 = New Global.System.Data.DataColumn("LIBELLE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE_2)
            Me.columnLIBELLE_3 = New Global.System.Data.DataColumn("LIBELLE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE_3)
            Me.columnA_TRANSFERER = New Global.System.Data.DataColumn("A_TRANSFERER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_TRANSFERER)
            ' The final True makes this two-column unique constraint the table's primary key,
            ' which Rows.Find in FindByNUMERO_DOSSIERCLE_DE_DOSSIER uses. The same NUMERO_DOSSIER
            ' may appear several times as long as each CLE_DE_DOSSIER differs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNUMERO_DOSSIER, Me.columnCLE_DE_DOSSIER}, true))
            ' Every column in this table is set to reject DBNull, so each row must have a value in
            ' all 36 columns before it can be added.
            Me.columnACOMPTE.AllowDBNull = false
            Me.columnCODE_CLIENT.AllowDBNull = false
            ' String columns get length limits. Assigning a longer value throws, so a 6-character
            ' code in a 5-character column such as CODE_CLIENT fails at assignment.
            Me.columnCODE_CLIENT.MaxLength = 5
            Me.columnCODE_FABRICANT.AllowDBNull = false
            Me.columnCODE_FABRICANT.MaxLength = 5
            Me.columnCODE_PRODUIT.AllowDBNull = false
            Me.columnCODE_PRODUIT.MaxLength = 5
            Me.columnCODE_REPRESENTANT.AllowDBNull = false
            Me.columnCODE_REPRESENTANT.MaxLength = 5
            Me.columnCOUVERTURE_FRAIS.AllowDBNull = false
            Me.columnDATE_1.AllowDBNull = false
            Me.columnDATE_1.MaxLength = 10
            Me.columnDATE_2.AllowDBNull = false
            Me.columnDATE_2.MaxLength = 10
            Me.columnDATE_3.AllowDBNull = false
            Me.columnDATE_3.MaxLength = 10
            Me.columnDATE_4.AllowDBNull = false
            Me.columnDATE_4.MaxLength = 10
            Me.columnDATE_CLOTURE.AllowDBNull = false
            Me.columnDATE_CLOTURE.MaxLength = 10
            Me.columnDATE_LIVRAISON.AllowDBNull = false
            Me.columnDATE_LIVRAISON.MaxLength = 10
            Me.columnDATE_OUVERTURE.AllowDBNull = false
            Me.columnDATE_OUVERTURE.MaxLength = 10
            Me.columnDETAIL_DOSSIER.AllowDBNull = false
            ' DETAIL_DOSSIER and NOTES get a very large limit, so in practice only the short code
            ' and date columns have tight bounds.
            Me.columnDETAIL_DOSSIER.MaxLength = 1073741823
            Me.columnFRAIS_COMM.AllowDBNull = false
            Me.columnLIVRE.AllowDBNull = false
            Me.columnMARGE_BRUTE_DEVIS.AllowDBNull = false
            Me.columnMONTANT_DEVISE.AllowDBNull = false
            Me.columnNOTES.AllowDBNull = false
            Me.columnNOTES.MaxLength = 1073741823
            Me.columnNUMERO_DEVIS.AllowDBNull = false
            Me.columnNUMERO_DEVIS.MaxLength = 8
            Me.columnNUMERO_DOSSIER.AllowDBNull = false
            Me.columnNUMERO_DOSSIER.MaxLength = 8
            Me.columnNUMERO_DOSSIER_RAPPEL.AllowDBNull = false
            Me.columnNUMERO_DOSSIER_RAPPEL.MaxLength = 8
            Me.columnORIGINE_DEVIS.AllowDBNull = false
            ' ORIGINE_DEVIS and CLICHE_INDICE accept at most one character.
            Me.columnORIGINE_DEVIS.MaxLength = 1
            Me.columnPLANIFIE.AllowDBNull = false
            Me.columnPROVENANCE_V7.AllowDBNull = false
            Me.columnQUANTITE.AllowDBNull = false
            Me.columnRAISON_SOCIALE.AllowDBNull = false
            Me.columnRAISON_SOCIALE.MaxLength = 40
            Me.columnMARGE_COMMERCIALE_DEVIS.AllowDBNull = false
            Me.columnCLE_DE_DOSSIER.AllowDBNull = false
            Me.columnCLICHE_NUMERO.AllowDBNull = false
            Me.columnCLICHE_NUMERO.MaxLength = 8
            Me.columnCLICHE_INDICE.AllowDBNull = false
            Me.columnCLICHE_INDICE.MaxLength = 1
            Me.columnCLICHE_CLE.AllowDBNull = false
            Me.columnLIBELLE_1.AllowDBNull = false
            ' The three label columns share the same 139-character limit.
            Me.columnLIBELLE_1.MaxLength = 139
            Me.columnLIBELLE_2.AllowDBNull = false
            Me.columnLIBELLE_2.MaxLength = 139
            Me.columnLIBELLE_3.AllowDBNull = false
            Me.columnLIBELLE_3.MaxLength = 139
            Me.columnA_TRANSFERER.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with default values. The caller must fill every non-null
        ''' column and then add it through Rows.Add for it to join the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDOSSIERS8Row() As DOSSIERS8Row
            Return CType(Me.NewRow,DOSSIERS8Row)
        End Function
        
        ''' <summary>
        ''' NewRow calls this to build the row object, which is why rows from this table are always
        ''' DOSSIERS8Row instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DOSSIERS8Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type the table holds, so typed row arrays are created
        ''' with the right element type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DOSSIERS8Row)
        End Function
        
        ''' <summary>
        ''' Calls the base first so handlers of the plain RowChanged event run before the typed
        ''' DOSSIERS8RowChanged event. It raises the typed event only when someone has subscribed,
        ''' which avoids allocating the event argument otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing when there are no subscribers.
            If (Not (Me.DOSSIERS8RowChangedEvent) Is Nothing) Then
                RaiseEvent DOSSIERS8RowChanged(Me, New DOSSIERS8RowChangeEvent(CType(e.Row,DOSSIERS8Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, so a handler that throws here stops the change. The
        ''' base call runs first, as in OnRowChanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DOSSIERS8RowChangingEvent) Is Nothing) Then
                RaiseEvent DOSSIERS8RowChanging(Me, New DOSSIERS8RowChangeEvent(CType(e.Row,DOSSIERS8Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern for deletions. The row passed on is already marked deleted, so
        ''' reading its current values throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DOSSIERS8RowDeletedEvent) Is Nothing) Then
                RaiseEvent DOSSIERS8RowDeleted(Me, New DOSSIERS8RowChangeEvent(CType(e.Row,DOSSIERS8Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a row is deleted. Base handlers run first, then the typed event if it has
        ''' subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DOSSIERS8RowDeletingEvent) Is Nothing) Then
                RaiseEvent DOSSIERS8RowDeleting(Me, New DOSSIERS8RowChangeEvent(CType(e.Row,DOSSIERS8Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so a later adapter
        ''' update will not see it as a deletion. Use the row's Delete method when the deletion must
        ''' be saved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDOSSIERS8Row(ByVal row As DOSSIERS8Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Gives XML serialization the schema type for this table. It describes the content as any
        ''' XML Schema elements (zero or more) followed by a required diffgram element, and it tags
        ''' the type with the dataset namespace and the table type name. It adds the dataset's
        ''' schema to xs unless a matching one is already registered under the same target
        ''' namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A throwaway dataset is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsDossier = New dsDossier
            ' This wildcard admits any number of elements, including none, from the XML Schema
            ' namespace. Lax means they are validated only when a matching declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' This wildcard admits exactly one diffgram element, since MinOccurs is 1 and
            ' MaxOccurs keeps its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes let a reader identify the dataset namespace and the table type from
            ' the schema alone.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DOSSIERS8DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Registers the dataset schema at most once per set. When schemas already exist under
            ' that namespace, each one is compared with this one before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Each schema is serialized to a memory stream so the two can be compared byte
                    ' for byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 before writing each candidate so that bytes from the previous
                        ' candidate do not remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length check first rules out most non-matching schemas without reading
                        ' any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 reaches its end or a pair of
                            ' bytes differs. The loop body is empty because the comparison in the
                            ' condition does all the work.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The schemas count as matching when s1 was read to the end. Returning
                            ' here skips the Add at the bottom, while the Finally block still
                            ' closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' This runs on every path, including the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Runs when no matching schema was found, or when the namespace was not yet present in
            ' the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BONSLIVRAISONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Creates an empty BONSLIVRAISON table. BeginInit and EndInit bracket InitClass so that
        ''' schema work done while the columns are being defined is deferred until the schema is
        ''' complete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BONSLIVRAISON"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only where the source differs from its
        ''' own dataset, so otherwise this table follows the dataset it joins. The source table must
        ''' belong to a DataSet, because table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two culture objects with the same
            ' name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized. The base constructor restores the schema and data,
        ''' and only then can InitVars bind the typed column fields to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes each DataColumn so callers can refer to a column without a string name. Each
        ''' property returns the field set during construction or by InitVars, and it is Nothing
        ''' until one of those has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_FOURNISSEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_FOURNISSEUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_POSTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_POSTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMENTAIRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FACTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFACTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEURE_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEURE_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIVREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIVRE
            End Get
        End Property
        
        ''' <summary>
        ''' This is the last column accessor here; like the others it simply returns its field and
        ''' does no lookup of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NB_EX_DERNIER_PAQUETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNB_EX_DERNIER_PAQUET
            End Get
        End Property
        
    End Class
    
End Class
