Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CONSODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMERO_AUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_AUTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CONSORow
            Get
                Return CType(Me.Rows(index),CONSORow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCONSORow(ByVal row As CONSORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCONSORow(ByVal parentDOSSIERS8RowByDOSSIERS8_CONSO As DOSSIERS8Row, ByVal FIXE_VARIABLE As String, ByVal GROUPE As String, ByVal JOUR As String, ByVal MAGASIN As String, ByVal PRIX_UNITAIRE As Double, ByVal QUANTITE_NORMALE As Integer, ByVal QUANTITE_SUPPLEMENTAIRE As Integer, ByVal LIBELLE As String, ByVal CLE_DE_RESA As Integer, ByVal REFERENCE As String) As CONSORow
            Dim rowCONSORow As CONSORow = CType(Me.NewRow,CONSORow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FIXE_VARIABLE, GROUPE, JOUR, MAGASIN, PRIX_UNITAIRE, QUANTITE_NORMALE, QUANTITE_SUPPLEMENTAIRE, LIBELLE, CLE_DE_RESA, REFERENCE, Nothing}
            If (Not (parentDOSSIERS8RowByDOSSIERS8_CONSO) Is Nothing) Then
                columnValuesArray(0) = parentDOSSIERS8RowByDOSSIERS8_CONSO(20)
            End If
            rowCONSORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCONSORow)
            Return rowCONSORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNUMERO_AUTO(ByVal NUMERO_AUTO As Integer) As CONSORow
            Return CType(Me.Rows.Find(New Object() {NUMERO_AUTO}),CONSORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CONSODataTable = CType(MyBase.Clone,CONSODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CONSODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDOSSIER = MyBase.Columns("DOSSIER")
            Me.columnFIXE_VARIABLE = MyBase.Columns("FIXE_VARIABLE")
            Me.columnGROUPE = MyBase.Columns("GROUPE")
            Me.columnJOUR = MyBase.Columns("JOUR")
            Me.columnMAGASIN = MyBase.Columns("MAGASIN")
            Me.columnPRIX_UNITAIRE = MyBase.Columns("PRIX_UNITAIRE")
            Me.columnQUANTITE_NORMALE = MyBase.Columns("QUANTITE_NORMALE")
            Me.columnQUANTITE_SUPPLEMENTAIRE = MyBase.Columns("QUANTITE_SUPPLEMENTAIRE")
            Me.columnLIBELLE = MyBase.Columns("LIBELLE")
            Me.columnCLE_DE_RESA = MyBase.Columns("CLE_DE_RESA")
            Me.columnREFERENCE = MyBase.Columns("REFERENCE")
            Me.columnNUMERO_AUTO = MyBase.Columns("NUMERO_AUTO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDOSSIER = New Global.System.Data.DataColumn("DOSSIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOSSIER)
            Me.columnFIXE_VARIABLE = New Global.System.Data.DataColumn("FIXE_VARIABLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIXE_VARIABLE)
            Me.columnGROUPE = New Global.System.Data.DataColumn("GROUPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGROUPE)
            Me.columnJOUR = New Global.System.Data.DataColumn("JOUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOUR)
            Me.columnMAGASIN = New Global.System.Data.DataColumn("MAGASIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAGASIN)
            Me.columnPRIX_UNITAIRE = New Global.System.Data.DataColumn("PRIX_UNITAIRE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIX_UNITAIRE)
            Me.columnQUANTITE_NORMALE = New Global.System.Data.DataColumn("QUANTITE_NORMALE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITE_NORMALE)
            Me.columnQUANTITE_SUPPLEMENTAIRE = New Global.System.Data.DataColumn("QUANTITE_SUPPLEMENTAIRE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITE_SUPPLEMENTAIRE)
            Me.columnLIBELLE = New Global.System.Data.DataColumn("LIBELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE)
            Me.columnCLE_DE_RESA = New Global.System.Data.DataColumn("CLE_DE_RESA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLE_DE_RESA)
            Me.columnREFERENCE = New Global.System.Data.DataColumn("REFERENCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFERENCE)
            Me.columnNUMERO_AUTO = New Global.System.Data.DataColumn("NUMERO_AUTO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_AUTO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNUMERO_AUTO}, true))
            Me.columnDOSSIER.AllowDBNull = false
            Me.columnDOSSIER.MaxLength = 8
            Me.columnFIXE_VARIABLE.AllowDBNull = false
            Me.columnFIXE_VARIABLE.MaxLength = 1
            Me.columnGROUPE.AllowDBNull = false
            Me.columnGROUPE.MaxLength = 1
            Me.columnJOUR.AllowDBNull = false
            Me.columnJOUR.MaxLength = 10
            Me.columnMAGASIN.AllowDBNull = false
            Me.columnMAGASIN.MaxLength = 4
            Me.columnPRIX_UNITAIRE.AllowDBNull = false
            Me.columnQUANTITE_NORMALE.AllowDBNull = false
            Me.columnQUANTITE_SUPPLEMENTAIRE.AllowDBNull = false
            Me.columnLIBELLE.AllowDBNull = false
            Me.columnLIBELLE.MaxLength = 30
            Me.columnCLE_DE_RESA.AllowDBNull = false
            Me.columnREFERENCE.AllowDBNull = false
            Me.columnREFERENCE.MaxLength = 20
            Me.columnNUMERO_AUTO.AutoIncrement = true
            Me.columnNUMERO_AUTO.AllowDBNull = false
            Me.columnNUMERO_AUTO.ReadOnly = true
            Me.columnNUMERO_AUTO.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCONSORow() As CONSORow
            Return CType(Me.NewRow,CONSORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CONSORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CONSORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CONSORowChanged(Me, New CONSORowChangeEvent(CType(e.Row,CONSORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CONSORowChanging(Me, New CONSORowChangeEvent(CType(e.Row,CONSORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CONSORowDeleted(Me, New CONSORowChangeEvent(CType(e.Row,CONSORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CONSORowDeleting(Me, New CONSORowChangeEvent(CType(e.Row,CONSORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCONSORow(ByVal row As CONSORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsDossier = New dsDossier()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CONSODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OPERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODE_OPERATION As Global.System.Data.DataColumn
        
        Private columnCODE_SECTION As Global.System.Data.DataColumn
        
        Private columnFIXE_VARIABLE As Global.System.Data.DataColumn
        
        Private columnLIBELLE As Global.System.Data.DataColumn
        
        Private columnMAGASIN As Global.System.Data.DataColumn
        
        Private columnQUANTITE As Global.System.Data.DataColumn
        
        Private columnTEMPS_OU_QUANTITE_STANDARD As Global.System.Data.DataColumn
        
        Private columnUNITE As Global.System.Data.DataColumn
        
        Private columnCRITERE_DE_GROUPEMENT_1 As Global.System.Data.DataColumn
        
        Private columnCRITERE_DE_GROUPEMENT_2 As Global.System.Data.DataColumn
        
        Private columnCRITERE_DE_GROUPEMENT_3 As Global.System.Data.DataColumn
        
        Private columnREFERENCE_MATIERE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OPER"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_OPERATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_OPERATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_SECTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_SECTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIXE_VARIABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIXE_VARIABLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAGASINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAGASIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMPS_OU_QUANTITE_STANDARDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMPS_OU_QUANTITE_STANDARD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CRITERE_DE_GROUPEMENT_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRITERE_DE_GROUPEMENT_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CRITERE_DE_GROUPEMENT_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRITERE_DE_GROUPEMENT_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CRITERE_DE_GROUPEMENT_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRITERE_DE_GROUPEMENT_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REFERENCE_MATIEREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREFERENCE_MATIERE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OPERRow
            Get
                Return CType(Me.Rows(index),OPERRow)
            End Get
        End Property
        
        Public Event OPERRowChanging As OPERRowChangeEventHandler
        
        Public Event OPERRowChanged As OPERRowChangeEventHandler
        
        Public Event OPERRowDeleting As OPERRowChangeEventHandler
        
        Public Event OPERRowDeleted As OPERRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOPERRow(ByVal row As OPERRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOPERRow(ByVal CODE_OPERATION As String, ByVal CODE_SECTION As String, ByVal FIXE_VARIABLE As String, ByVal LIBELLE As String, ByVal MAGASIN As String, ByVal QUANTITE As Integer, ByVal TEMPS_OU_QUANTITE_STANDARD As Double, ByVal UNITE As Short, ByVal CRITERE_DE_GROUPEMENT_1 As String, ByVal CRITERE_DE_GROUPEMENT_2 As String, ByVal CRITERE_DE_GROUPEMENT_3 As String, ByVal REFERENCE_MATIERE As String) As OPERRow
            Dim rowOPERRow As OPERRow = CType(Me.NewRow,OPERRow)
            Dim columnValuesArray() As Object = New Object() {CODE_OPERATION, CODE_SECTION, FIXE_VARIABLE, LIBELLE, MAGASIN, QUANTITE, TEMPS_OU_QUANTITE_STANDARD, UNITE, CRITERE_DE_GROUPEMENT_1, CRITERE_DE_GROUPEMENT_2, CRITERE_DE_GROUPEMENT_3, REFERENCE_MATIERE}
            rowOPERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOPERRow)
            Return rowOPERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OPERDataTable = CType(MyBase.Clone,OPERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OPERDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE_OPERATION = MyBase.Columns("CODE_OPERATION")
            Me.columnCODE_SECTION = MyBase.Columns("CODE_SECTION")
            Me.columnFIXE_VARIABLE = MyBase.Columns("FIXE_VARIABLE")
            Me.columnLIBELLE = MyBase.Columns("LIBELLE")
            Me.columnMAGASIN = MyBase.Columns("MAGASIN")
            Me.columnQUANTITE = MyBase.Columns("QUANTITE")
            Me.columnTEMPS_OU_QUANTITE_STANDARD = MyBase.Columns("TEMPS_OU_QUANTITE_STANDARD")
            Me.columnUNITE = MyBase.Columns("UNITE")
            Me.columnCRITERE_DE_GROUPEMENT_1 = MyBase.Columns("CRITERE_DE_GROUPEMENT_1")
            Me.columnCRITERE_DE_GROUPEMENT_2 = MyBase.Columns("CRITERE_DE_GROUPEMENT_2")
            Me.columnCRITERE_DE_GROUPEMENT_3 = MyBase.Columns("CRITERE_DE_GROUPEMENT_3")
            Me.columnREFERENCE_MATIERE = MyBase.Columns("REFERENCE_MATIERE")
        End Sub
        
    End Class
    
End Class
