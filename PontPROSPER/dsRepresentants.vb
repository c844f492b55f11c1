'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsRepresentants"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsRepresentants
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed reference to the single REPRES table, separate from the Tables collection. InitVars
    ''' rebinds it after every operation that can swap the table object: deserialization, Clone,
    ''' ReadXmlSerializable and removal through SchemaChanged. Code that replaces the table another
    ''' way must call InitVars, or this field keeps pointing at the old object.
    ''' </summary>
    Private tableREPRES As REPRESDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode, starting as IncludeSchema. Clone
    ''' copies it by hand, so a clone serializes in the same mode as its source.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the name, namespace and REPRES table are set
        ' up as one initialization.
        Me.BeginInit
        Me.InitClass
        ' One handler is shared by the Tables and Relations collections. SchemaChanged acts only
        ' on removals, so it reacts to nothing until a table or relation is later taken out of the
        ' set.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False tells the base DataSet not to build the schema itself, so the code below
        ' chooses how to rebuild it from the serialized payload.
        MyBase.New(info, context, false)
        ' In the binary format the base constructor has already restored the tables.
        ' InitVars(False) rebinds only tableREPRES, because REPRESDataTable's own serialization
        ' constructor already runs InitVars to bind its column fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returns early so the binary case never reaches the XML schema handling below.
            Return
        End If
        ' In the XML format the schema text is stored under the "XmlSchema" key, and the rows are
        ' restored later by GetSerializationData.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' In IncludeSchema mode the schema is first read into a plain DataSet, so that REPRES can
        ' be put into this set as a REPRESDataTable before Merge copies columns into it.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("REPRES")) Is Nothing) Then
                ' The copy constructor carries over only table-level settings and adds no columns,
                ' so the REPRES columns reach this typed table through the Merge below.
                MyBase.Tables.Add(New REPRESDataTable(ds.Tables("REPRES")))
            End If
            ' Set-level settings are copied before Merge, so the merge runs under the source's
            ' case sensitivity, locale and constraint enforcement.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is False, and MissingSchemaAction.Add creates the columns that the
            ' empty REPRESDataTable lacks, plus any other tables in the schema.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binds tableREPRES and every column field to the objects Merge just created. Without
            ' this call the typed row properties would read Nothing columns.
            Me.InitVars
        Else
            ' In ExcludeSchema mode the schema is read straight into this instance instead of
            ' going through a temporary set.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are restored only after the schema exists, because the row data needs the columns
        ' to be in place.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the table additions made during rebuilding do not
        ' pass through SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property REPRES() As REPRESDataTable
        Get
            ' Returns the cached field and does not look the table up. After the REPRES table is
            ' removed it returns Nothing, because SchemaChanged reran InitVars.
            Return Me.tableREPRES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Read by Clone and by the base serialization logic to choose between the
            ' IncludeSchema and ExcludeSchema paths.
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadowed only to hide the collection from designer serialization. It returns the
            ' same base collection, so callers see no change in behaviour.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base DataSet calls this to build the schema of a derived instance. It runs the same
        ' InitClass as the public constructor but attaches no CollectionChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema without the rows. The clone's typed fields must then be
        ' rebound to its own table objects, or they would point at nothing useful.
        Dim cln As dsRepresentants = CType(MyBase.Clone,dsRepresentants)
        cln.InitVars
        ' The mode lives in a private field that the base Clone does not know about, so it is
        ' copied explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from writing the Tables collection into code, because
        ' InitClass already rebuilds the table.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as ShouldSerializeTables. This set defines no relations, and InitClass rebuilds
        ' everything it needs.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' In the IncludeSchema path, Reset first clears the REPRES table that InitClass created,
        ' so the table added below does not collide with an existing table of the same name.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the temporary set reads both the inline schema and the data. Only then is
            ' the REPRES table moved over in typed form and filled by Merge.
            ds.ReadXml(reader)
            If (Not (ds.Tables("REPRES")) Is Nothing) Then
                MyBase.Tables.Add(New REPRESDataTable(ds.Tables("REPRES")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' In the ExcludeSchema path the data is read into the existing typed tables. InitVars
            ' then rebinds the fields in case reading changed the table objects.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Writes the schema to a memory stream and parses it back as an XmlSchema object for the
        ' XML serialization callers.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The position must go back to 0 after writing. Otherwise the reader starts at the end of
        ' the stream and finds no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form always rebinds the table's column fields as well.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType of a missing table yields Nothing. If a table named REPRES exists but is a plain
        ' DataTable, the cast throws InvalidCastException.
        Me.tableREPRES = CType(MyBase.Tables("REPRES"),REPRESDataTable)
        ' A False argument skips the column rebinding, for callers whose table has already bound
        ' its own columns.
        If (initTable = true) Then
            If (Not (Me.tableREPRES) Is Nothing) Then
                Me.tableREPRES.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' Sets the fixed identity of the set: its name, an empty prefix, its XML namespace and
        ' IncludeSchema. It then creates and adds the single REPRES table.
        Me.DataSetName = "dsRepresentants"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRepresentants.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is assigned before Tables.Add, so REPRES returns the same object that the
        ' collection holds.
        Me.tableREPRES = New REPRESDataTable()
        MyBase.Tables.Add(Me.tableREPRES)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeREPRES() As Boolean
        ' Returning False keeps the designer from serializing the REPRES property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter. For example, Tables.Remove("REPRES") leads to InitVars, which sets
        ' tableREPRES to Nothing, so the REPRES property stops returning the detached table.
        ' Additions are ignored.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsRepresentants = New dsRepresentants()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The namespace comes from a fresh instance, so it always matches the value InitClass
        ' assigns.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Duplicates are checked only when xs already has schemas for the same target namespace.
        ' Otherwise the schema is added directly below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The candidate schema is serialized once into s1, then each schema already
                ' registered is compared against it byte for byte.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated before each write, so bytes left over from a longer earlier
                    ' schema cannot distort the length check.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different length cannot match, so the byte loop runs only when
                    ' the lengths are equal.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Stops at the first differing byte or at the end of s1. For example, with
                        ' two 1200-byte schemas that differ at byte 300, the loop leaves s1 at
                        ' position 301, not 1200, so no match is reported.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched. The type is returned
                        ' without adding a duplicate schema to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on the early return and on exceptions too, so both memory streams are
                ' always closed.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no schema exists for the namespace or none matched byte for byte.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' One handler signature is shared by all four typed row events of REPRESDataTable.
    ''' </summary>
    Public Delegate Sub REPRESRowChangeEventHandler(ByVal sender As Object, ByVal e As REPRESRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class REPRESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The cached column objects are filled by InitClass for a new table, or by InitVars when
        ''' the columns were created elsewhere (Merge, a schema read, Clone or deserialization).
        ''' </summary>
        Private columnADRESSE_1 As Global.System.Data.DataColumn
        
        Private columnADRESSE_2 As Global.System.Data.DataColumn
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnCODE_POSTAL As Global.System.Data.DataColumn
        
        Private columnCOMMISSION_SUR_DEVIS As Global.System.Data.DataColumn
        
        Private columnCOMMISSION_SUR_DOSSIER As Global.System.Data.DataColumn
        
        Private columnE_MAIL As Global.System.Data.DataColumn
        
        Private columnNOM As Global.System.Data.DataColumn
        
        Private columnPORTABLE As Global.System.Data.DataColumn
        
        Private columnPRENOM As Global.System.Data.DataColumn
        
        Private columnRAISON_SOCIALE As Global.System.Data.DataColumn
        
        Private columnTAUX_DE_COMMISSION As Global.System.Data.DataColumn
        
        Private columnTAUX_DE_COUVERTURE_CHARGES As Global.System.Data.DataColumn
        
        Private columnTELECOPIE As Global.System.Data.DataColumn
        
        Private columnTELEPHONE As Global.System.Data.DataColumn
        
        Private columnVILLE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, so the columns are created in a table
            ' already called REPRES.
            Me.TableName = "REPRES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' overrides its DataSet. Otherwise they are left to come from the set this table
            ' joins. For example, an fr-FR table in an fr-FR set keeps its default locale.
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
            ' Copying MinimumCapacity keeps the row preallocation of the source table.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows. InitVars then binds the typed
            ' column fields by name, since the fields themselves are not serialized.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_1Column() As Global.System.Data.DataColumn
            Get
                ' All the column properties return the cached field. It is Nothing until InitClass
                ' or InitVars has run, and stays Nothing if InitVars finds no column with that
                ' name.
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
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_POSTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_POSTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMISSION_SUR_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMISSION_SUR_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMISSION_SUR_DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMISSION_SUR_DOSSIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PORTABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPORTABLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRENOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRENOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAISON_SOCIALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAISON_SOCIALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAUX_DE_COMMISSIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAUX_DE_COMMISSION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAUX_DE_COUVERTURE_CHARGESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAUX_DE_COUVERTURE_CHARGES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TELECOPIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTELECOPIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TELEPHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTELEPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VILLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVILLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted whose changes have not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As REPRESRow
            Get
                ' The cast succeeds for rows created by this table, because NewRowFromBuilder
                ' always builds REPRESRow instances.
                Return CType(Me.Rows(index),REPRESRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, and only when a handler
        ''' is attached.
        ''' </summary>
        Public Event REPRESRowChanging As REPRESRowChangeEventHandler
        
        Public Event REPRESRowChanged As REPRESRowChangeEventHandler
        
        Public Event REPRESRowDeleting As REPRESRowChangeEventHandler
        
        Public Event REPRESRowDeleted As REPRESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddREPRESRow(ByVal row As REPRESRow)
            ' The row should come from NewREPRESRow on this table. Rows.Add throws if the row
            ' belongs to another table or has already been added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddREPRESRow( _
                    ByVal ADRESSE_1 As String,  _
                    ByVal ADRESSE_2 As String,  _
                    ByVal CODE As String,  _
                    ByVal CODE_POSTAL As String,  _
                    ByVal COMMISSION_SUR_DEVIS As String,  _
                    ByVal COMMISSION_SUR_DOSSIER As String,  _
                    ByVal E_MAIL As String,  _
                    ByVal NOM As String,  _
                    ByVal PORTABLE As String,  _
                    ByVal PRENOM As String,  _
                    ByVal RAISON_SOCIALE As String,  _
                    ByVal TAUX_DE_COMMISSION As Short,  _
                    ByVal TAUX_DE_COUVERTURE_CHARGES As Short,  _
                    ByVal TELECOPIE As String,  _
                    ByVal TELEPHONE As String,  _
                    ByVal VILLE As String) As REPRESRow
            ' NewRow goes through NewRowFromBuilder, so the new row is a REPRESRow bound to this
            ' table's columns.
            Dim rowREPRESRow As REPRESRow = CType(Me.NewRow,REPRESRow)
            ' ItemArray assigns values by position, so this order must match the column order in
            ' InitClass. TAUX_DE_COMMISSION, at index 11, lands in the twelfth column, which holds
            ' Short. Swapping two parameters would silently store values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {ADRESSE_1, ADRESSE_2, CODE, CODE_POSTAL, COMMISSION_SUR_DEVIS, COMMISSION_SUR_DOSSIER, E_MAIL, NOM, PORTABLE, PRENOM, RAISON_SOCIALE, TAUX_DE_COMMISSION, TAUX_DE_COUVERTURE_CHARGES, TELECOPIE, TELEPHONE, VILLE}
            ' Assignment checks each value against its column's limits. For example, a
            ' 21-character NOM exceeds MaxLength 20 and throws before the row is added.
            rowREPRESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowREPRESRow)
            Return rowREPRESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Lets For Each run directly over the table. Items come back as Object, each a
            ' REPRESRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the columns without rows. InitVars binds the clone's fields to
            ' its own columns rather than leaving them Nothing.
            Dim cln As REPRESDataTable = CType(MyBase.Clone,REPRESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy logic create a REPRESDataTable instead of a plain
            ' DataTable.
            Return New REPRESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each column is looked up by name, so only the names must match, not the order. A
            ' missing name leaves the field Nothing, and row properties using that column then
            ' fail.
            Me.columnADRESSE_1 = MyBase.Columns("ADRESSE_1")
            Me.columnADRESSE_2 = MyBase.Columns("ADRESSE_2")
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnCODE_POSTAL = MyBase.Columns("CODE_POSTAL")
            Me.columnCOMMISSION_SUR_DEVIS = MyBase.Columns("COMMISSION_SUR_DEVIS")
            Me.columnCOMMISSION_SUR_DOSSIER = MyBase.Columns("COMMISSION_SUR_DOSSIER")
            Me.columnE_MAIL = MyBase.Columns("E_MAIL")
            Me.columnNOM = MyBase.Columns("NOM")
            Me.columnPORTABLE = MyBase.Columns("PORTABLE")
            Me.columnPRENOM = MyBase.Columns("PRENOM")
            Me.columnRAISON_SOCIALE = MyBase.Columns("RAISON_SOCIALE")
            Me.columnTAUX_DE_COMMISSION = MyBase.Columns("TAUX_DE_COMMISSION")
            Me.columnTAUX_DE_COUVERTURE_CHARGES = MyBase.Columns("TAUX_DE_COUVERTURE_CHARGES")
            Me.columnTELECOPIE = MyBase.Columns("TELECOPIE")
            Me.columnTELEPHONE = MyBase.Columns("TELEPHONE")
            Me.columnVILLE = MyBase.Columns("VILLE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The order of these Add calls sets the column order that AddREPRESRow relies on.
            ' MappingType.Element writes each value as a child element in XML.
            Me.columnADRESSE_1 = New Global.System.Data.DataColumn("ADRESSE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_1)
            Me.columnADRESSE_2 = New Global.System.Data.DataColumn("ADRESSE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_2)
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnCODE_POSTAL = New Global.System.Data.DataColumn("CODE_POSTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_POSTAL)
            Me.columnCOMMISSION_SUR_DEVIS = New Global.System.Data.DataColumn("COMMISSION_SUR_DEVIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMISSION_SUR_DEVIS)
            Me.columnCOMMISSION_SUR_DOSSIER = New Global.System.Data.DataColumn("COMMISSION_SUR_DOSSIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMISSION_SUR_DOSSIER)
            Me.columnE_MAIL = New Global.System.Data.DataColumn("E_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_MAIL)
            Me.columnNOM = New Global.System.Data.DataColumn("NOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOM)
            Me.columnPORTABLE = New Global.System.Data.DataColumn("PORTABLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPORTABLE)
            Me.columnPRENOM = New Global.System.Data.DataColumn("PRENOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRENOM)
            Me.columnRAISON_SOCIALE = New Global.System.Data.DataColumn("RAISON_SOCIALE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAISON_SOCIALE)
            Me.columnTAUX_DE_COMMISSION = New Global.System.Data.DataColumn("TAUX_DE_COMMISSION", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAUX_DE_COMMISSION)
            Me.columnTAUX_DE_COUVERTURE_CHARGES = New Global.System.Data.DataColumn("TAUX_DE_COUVERTURE_CHARGES", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAUX_DE_COUVERTURE_CHARGES)
            Me.columnTELECOPIE = New Global.System.Data.DataColumn("TELECOPIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELECOPIE)
            Me.columnTELEPHONE = New Global.System.Data.DataColumn("TELEPHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEPHONE)
            Me.columnVILLE = New Global.System.Data.DataColumn("VILLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVILLE)
            ' Every column rejects DBNull, so a new row must have all 16 values set before it is
            ' added. String lengths are capped here, for example CODE and CODE_POSTAL at 5, the
            ' two commission flags at 1 and E_MAIL at 60. The two Short columns have no length
            ' limit.
            Me.columnADRESSE_1.AllowDBNull = false
            Me.columnADRESSE_1.MaxLength = 40
            Me.columnADRESSE_2.AllowDBNull = false
            Me.columnADRESSE_2.MaxLength = 40
            Me.columnCODE.AllowDBNull = false
            Me.columnCODE.MaxLength = 5
            Me.columnCODE_POSTAL.AllowDBNull = false
            Me.columnCODE_POSTAL.MaxLength = 5
            Me.columnCOMMISSION_SUR_DEVIS.AllowDBNull = false
            Me.columnCOMMISSION_SUR_DEVIS.MaxLength = 1
            Me.columnCOMMISSION_SUR_DOSSIER.AllowDBNull = false
            Me.columnCOMMISSION_SUR_DOSSIER.MaxLength = 1
            Me.columnE_MAIL.AllowDBNull = false
            Me.columnE_MAIL.MaxLength = 60
            Me.columnNOM.AllowDBNull = false
            Me.columnNOM.MaxLength = 20
            Me.columnPORTABLE.AllowDBNull = false
            Me.columnPORTABLE.MaxLength = 25
            Me.columnPRENOM.AllowDBNull = false
            Me.columnPRENOM.MaxLength = 20
            Me.columnRAISON_SOCIALE.AllowDBNull = false
            Me.columnRAISON_SOCIALE.MaxLength = 40
            Me.columnTAUX_DE_COMMISSION.AllowDBNull = false
            Me.columnTAUX_DE_COUVERTURE_CHARGES.AllowDBNull = false
            Me.columnTELECOPIE.AllowDBNull = false
            Me.columnTELECOPIE.MaxLength = 14
            Me.columnTELEPHONE.AllowDBNull = false
            Me.columnTELEPHONE.MaxLength = 14
            Me.columnVILLE.AllowDBNull = false
            Me.columnVILLE.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewREPRESRow() As REPRESRow
            ' The row is returned detached, with DBNull in every column. Because no column allows
            ' DBNull, adding it before all 16 properties are set throws a NoNullAllowedException.
            Return CType(Me.NewRow,REPRESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base NewRow, so every row this table creates is a REPRESRow. Item, the
            ' row properties and the event casts depend on this.
            Return New REPRESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row type this table produces, in step with
            ' NewRowFromBuilder.
            Return GetType(REPRESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base is called first, so untyped RowChanged handlers run before the typed event.
            ' The typed argument object is built only when someone subscribes.
            MyBase.OnRowChanged(e)
            If (Not (Me.REPRESRowChangedEvent) Is Nothing) Then
                RaiseEvent REPRESRowChanged(Me, New REPRESRowChangeEvent(CType(e.Row,REPRESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, for the RowChanging event raised before a change is
            ' committed.
            MyBase.OnRowChanging(e)
            If (Not (Me.REPRESRowChangingEvent) Is Nothing) Then
                RaiseEvent REPRESRowChanging(Me, New REPRESRowChangeEvent(CType(e.Row,REPRESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern, for the RowDeleted event raised after a row is deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.REPRESRowDeletedEvent) Is Nothing) Then
                RaiseEvent REPRESRowDeleted(Me, New REPRESRowChangeEvent(CType(e.Row,REPRESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern, for the RowDeleting event raised before a row is deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.REPRESRowDeletingEvent) Is Nothing) Then
                RaiseEvent REPRESRowDeleting(Me, New REPRESRowChangeEvent(CType(e.Row,REPRESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveREPRESRow(ByVal row As REPRESRow)
            ' Rows.Remove takes the row out of the table entirely, unlike DataRow.Delete, which
            ' only marks it Deleted for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Schema provider for the table type. Its sequence holds any number of lax xs:any
            ' elements from the XML Schema namespace, followed by one required element from the
            ' DataSet DiffGram namespace.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsRepresentants = New dsRepresentants()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes record the set's namespace and the typed table name, so the
            ' schema identifies which table type it describes.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "REPRESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' As in GetTypedDataSetSchema, the schema of the whole set is added to xs only if no
            ' byte-identical schema is already registered for its namespace.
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
                        ' s2 is emptied before each candidate, for the same reason as in the
                        ' set-level comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first mismatch or at the end of s1. Only a full pass
                            ' through s1 counts as identical.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closes both streams on every exit path, including the early return above.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, so the set's schema becomes available to
            ' the serializer.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class REPRESRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached once in the constructor, so each property can reach the typed column objects
        ''' without casting Table again.
        ''' </summary>
        Private tableREPRES As REPRESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the row builder here, so the cast yields the owning
            ' REPRESDataTable.
            Me.tableREPRES = CType(Me.Table,REPRESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_1() As String
            Get
                ' Every getter casts the current value. A row still holding DBNull, such as a
                ' fresh NewREPRESRow, throws InvalidCastException, and a row marked Deleted throws
                ' when its current value is read.
                Return CType(Me(Me.tableREPRES.ADRESSE_1Column),String)
            End Get
            Set
                ' Every setter goes through the DataRow indexer, so MaxLength is checked on
                ' assignment. For an attached row outside BeginEdit, the change also raises the
                ' RowChanging and RowChanged events.
                Me(Me.tableREPRES.ADRESSE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_2() As String
            Get
                Return CType(Me(Me.tableREPRES.ADRESSE_2Column),String)
            End Get
            Set
                Me(Me.tableREPRES.ADRESSE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableREPRES.CODEColumn),String)
            End Get
            Set
                Me(Me.tableREPRES.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_POSTAL() As String
            Get
                ' CODE_POSTAL is capped at 5 characters, so a longer value throws here and does
                ' not truncate.
                Return CType(Me(Me.tableREPRES.CODE_POSTALColumn),String)
            End Get
            Set
                Me(Me.tableREPRES.CODE_POSTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMISSION_SUR_DEVIS() As String
            Get
                ' This column is capped at 1 character, so only single-character values or an
                ' empty string can be stored.
                Return CType(Me(Me.tableREPRES.COMMISSION_SUR_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableREPRES.COMMISSION_SUR_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMISSION_SUR_DOSSIER() As String
            Get
                Return CType(Me(Me.tableREPRES.COMMISSION_SUR_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableREPRES.COMMISSION_SUR_DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E_MAIL() As String
            Get
                Return CType(Me(Me.tableREPRES.E_MAILColumn),String)
            End Get
            Set
                Me(Me.tableREPRES.E_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOM() As String
            Get
                Return CType(Me(Me.tableREPRES.NOMColumn),String)
            End Get
            Set
                Me(Me.tableREPRES.NOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PORTABLE() As String
            Get
                Return CType(Me(Me.tableREPRES.PORTABLEColumn),String)
            End Get
            Set
                Me(Me.tableREPRES.PORTABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRENOM() As String
            Get
                Return CType(Me(Me.tableREPRES.PRENOMColumn),String)
            End Get
            Set
                Me(Me.tableREPRES.PRENOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAISON_SOCIALE() As String
            Get
                Return CType(Me(Me.tableREPRES.RAISON_SOCIALEColumn),String)
            End Get
            Set
                Me(Me.tableREPRES.RAISON_SOCIALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_DE_COMMISSION() As Short
            Get
                ' The column holds Short values, so unboxing the stored value to Short succeeds
                ' whenever the value is not DBNull.
                Return CType(Me(Me.tableREPRES.TAUX_DE_COMMISSIONColumn),Short)
            End Get
            Set
                ' Values outside the Short range cannot be passed, because the property type is
                ' Short.
                Me(Me.tableREPRES.TAUX_DE_COMMISSIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_DE_COUVERTURE_CHARGES() As Short
            Get
                Return CType(Me(Me.tableREPRES.TAUX_DE_COUVERTURE_CHARGESColumn),Short)
            End Get
            Set
                Me(Me.tableREPRES.TAUX_DE_COUVERTURE_CHARGESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELECOPIE() As String
            Get
                Return CType(Me(Me.tableREPRES.TELECOPIEColumn),String)
            End Get
            Set
                Me(Me.tableREPRES.TELECOPIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELEPHONE() As String
            Get
                Return CType(Me(Me.tableREPRES.TELEPHONEColumn),String)
            End Get
            Set
                Me(Me.tableREPRES.TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VILLE() As String
            Get
                Return CType(Me(Me.tableREPRES.VILLEColumn),String)
            End Get
            Set
                Me(Me.tableREPRES.VILLEColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class REPRESRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row whose change raised the event. It may be in the Deleted state when raised from
        ''' the deletion overrides.
        ''' </summary>
        Private eventRow As REPRESRow
        
        ''' <summary>
        ''' The DataRowAction passed through from the base event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As REPRESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Both values are stored as given and exposed read-only, so handlers cannot swap the
            ' row or the action.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As REPRESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
