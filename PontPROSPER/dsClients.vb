'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClients"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsClients
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Holds CLIENTS and its two child tables, Memo_Contacts and Memo_Adresses, linked on CODE. The
    ''' fields below cache entries of the base collections, and InitVars rebinds them.
    ''' </summary>
    Private tableCLIENTS As CLIENTSDataTable
    
    Private tableMemo_Contacts As Memo_ContactsDataTable
    
    Private tableMemo_Adresses As Memo_AdressesDataTable
    
    Private relationCLIENTS_Contacts As Global.System.Data.DataRelation
    
    Private relationCLIENTS_Adresses As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' The schema is built between BeginInit and EndInit, and the removal handlers are attached
    ''' before EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit opens the initialization bracket that EndInit closes further down. InitClass
        ' runs inside it, so every table and relation is added while the dataset is still
        ' initializing.
        Me.BeginInit
        ' InitClass creates the tables and fills all three table fields and both relation fields
        ' itself. No InitVars call is needed on this path, unlike the serialization constructor
        ' and Clone.
        Me.InitClass
        ' A single delegate serves both collections. Removing a table or a relation therefore
        ' leads to the same InitVars rebind, and each cached field follows whichever object is
        ' gone.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Relation removals are watched as well, because InitVars reassigns both relation fields
        ' by name along with the tables.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit comes only after both handlers are attached, so the instance leaves the bracket
        ' fully bound and already listening for removals.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. A binary payload already holds typed tables. An XML payload
    ''' holds a schema string, which is turned into typed tables before the data is loaded.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' False keeps the base from building the schema itself, so the branches below decide how
        ' the tables are created.
        MyBase.New(info, context, false)
        ' IsBinarySerialized reads the remoting format recorded in the payload. The binary path
        ' ends at the Return below, and every other payload falls through to the schema-string
        ' path.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' False because the base has already restored each table through its own serialization
            ' constructor, which binds its column fields. Only the dataset's table and relation
            ' fields still need binding.
            Me.InitVars(false)
            ' The handler is attached after binding, as in the other constructors, so the binding
            ' step does not itself trigger a rebind.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' Me.Tables is the shadowed property and returns MyBase.Tables. This subscribes to the
            ' same base collection as the other two constructors.
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returning here skips the whole XML path. No schema string is read, and
            ' GetSerializationData is not called for a binary payload.
            Return
        End If
        ' The payload must contain "XmlSchema". GetValue throws SerializationException when the
        ' name is missing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The mode comes from the payload, not from this instance's SchemaSerializationMode
        ' property, so the sender's setting decides which branch runs.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A scratch DataSet receives the schema, so this instance never gets plain DataTables
            ' under the three known names. Those would fail the CType casts in InitVars.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXmlSchema builds tables, columns and relations only. ds holds no rows, so the
            ' later Merge moves schema into this instance and no data.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each known table is added as an empty typed shell before Merge, so Merge fills these
            ' instances by name. A plain DataTable created by Merge would make the CType in
            ' InitVars throw InvalidCastException. A table the schema lacks is skipped, and its
            ' field stays Nothing.
            If (Not (ds.Tables("CLIENTS")) Is Nothing) Then
                ' The shell takes its name and table-level settings from the scratch table. The
                ' scratch table stays in ds and is never added here.
                MyBase.Tables.Add(New CLIENTSDataTable(ds.Tables("CLIENTS")))
            End If
            If (Not (ds.Tables("Memo_Contacts")) Is Nothing) Then
                ' Same shell step for the contacts table. These three Adds run in the same order
                ' as in InitClass, so the order of Tables matches a dataset built by the default
                ' constructor.
                MyBase.Tables.Add(New Memo_ContactsDataTable(ds.Tables("Memo_Contacts")))
            End If
            If (Not (ds.Tables("Memo_Adresses")) Is Nothing) Then
                ' Memo_Adresses is added last. A payload whose schema lacks it leaves the
                ' Memo_Adresses property Nothing after InitVars.
                MyBase.Tables.Add(New Memo_AdressesDataTable(ds.Tables("Memo_Adresses")))
            End If
            ' Dataset-level settings come from the incoming schema and override the InitClass
            ' values. EnforceConstraints is copied before Merge, so the merge runs under the
            ' incoming setting.
            Me.DataSetName = ds.DataSetName
            ' Prefix and Namespace come from the incoming schema through ds. The namespace set in
            ' InitClass is replaced if the sender used another one.
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' Locale and CaseSensitive govern how this dataset compares strings, so they are taken
            ' from the sender before Merge brings in columns and relations.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings in the columns and relations the shells lack, plus
            ' any extra tables, as plain DataTables.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binding happens only after Merge, so the column and relation fields point at the
            ' merged objects.
            Me.InitVars
        Else
            ' The schema is read straight into this dataset when the payload does not ask for
            ' schema inclusion.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Data is loaded only now, once the schema exists to receive it.
        Me.GetSerializationData(info, context)
        ' Attached after setup. From here on, removing a table or relation rebinds the cached
        ' fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' MyBase.Tables is what the shadowed Tables property returns. Removals made through either
        ' one reach SchemaChanged.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Relation removals are handled too. The relation fields are rebound by name in InitVars,
        ' so a removed relation reads Nothing afterwards.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CLIENTS() As CLIENTSDataTable
        Get
            ' No lookup happens here. The field is whatever InitClass or the last InitVars stored,
            ' and it is Nothing when no table named CLIENTS was present at that moment.
            Return Me.tableCLIENTS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Memo_Contacts() As Memo_ContactsDataTable
        Get
            ' Nothing when the last InitVars found no table named Memo_Contacts, for example after
            ' the table was removed from Tables.
            Return Me.tableMemo_Contacts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Memo_Adresses() As Memo_AdressesDataTable
        Get
            ' Same cached-field rule as the two other table properties. A table added later under
            ' this name stays unseen until InitVars runs.
            Return Me.tableMemo_Adresses
        End Get
    End Property
    
    ''' <summary>
    ''' Stored per instance and copied by Clone. It defaults to IncludeSchema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The override keeps the value in a field of this class, so the value read here is the
            ' last one set by the field initializer, InitClass, Clone or a caller.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' No check is made on the value. Any SchemaSerializationMode member is stored and used
            ' later when the instance is serialized.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadowed only to carry the Hidden designer attribute. It returns the base collection
    ''' unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' The base collection is returned as is. Typed access goes through the CLIENTS,
            ' Memo_Contacts and Memo_Adresses properties, which read the cached fields instead.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' The same base collection that the constructors subscribe SchemaChanged to, so
            ' removing a relation through this property rebinds the relation fields.
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the schema through InitClass when the base DataSet asks for it. The SchemaChanged
    ''' handlers are not attached on this path.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The same BeginInit and EndInit bracket as the default constructor, around the same
        ' InitClass call.
        Me.BeginInit
        ' Besides creating the tables and relations, InitClass sets DataSetName, Prefix,
        ' Namespace, EnforceConstraints and SchemaSerializationMode back to their fixed values.
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Copies the schema only. InitVars points the clone's fields at its own tables rather than at
    ''' this instance's.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone creates a new instance of the runtime type and copies the schema without
        ' rows. The cast to dsClients relies on that.
        Dim cln As dsClients = CType(MyBase.Clone,dsClients)
        cln.InitVars
        ' Copied explicitly so the clone serializes with the same schema mode.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' False keeps the designer from persisting Tables and Relations. InitClass recreates them on
    ''' construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Called by XmlSerializer. With an inline schema, the dataset is rebuilt from what the XML
    ''' declares, so its tables can differ from InitClass. Without one, the data is read into the
    ''' current schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The reader is examined for an inline schema. If one is there, the dataset is rebuilt
        ' from it. If not, the data is read into the current schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the current tables and relations, and SchemaChanged sets the cached
            ' fields to Nothing until InitVars below.
            Me.Reset
            ' A scratch DataSet receives both schema and rows from the reader, unlike the
            ' deserialization constructor, where it only gets a schema.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The XML is read into a plain DataSet first, so the typed shells can be put in place
            ' before Merge, as in the deserialization constructor.
            ds.ReadXml(reader)
            ' A table present in the XML gets a typed shell. An absent one leaves its property
            ' Nothing after InitVars, because Reset already removed the InitClass tables.
            If (Not (ds.Tables("CLIENTS")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTSDataTable(ds.Tables("CLIENTS")))
            End If
            If (Not (ds.Tables("Memo_Contacts")) Is Nothing) Then
                MyBase.Tables.Add(New Memo_ContactsDataTable(ds.Tables("Memo_Contacts")))
            End If
            If (Not (ds.Tables("Memo_Adresses")) Is Nothing) Then
                MyBase.Tables.Add(New Memo_AdressesDataTable(ds.Tables("Memo_Adresses")))
            End If
            ' Dataset-level settings follow the XML and replace the values InitClass gave before
            ' Reset.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here ds holds rows, so this Merge copies data into the shells along with any missing
            ' columns, relations and extra tables.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' After Reset, SchemaChanged left every table and relation field Nothing. This call
            ' binds them, and each table's column fields, to the merged objects.
            Me.InitVars
        Else
            ' The data goes straight into the schema InitClass built, so the typed fields stay
            ' valid. Extra tables or columns in the document are added as plain objects.
            Me.ReadXml(reader)
            ' Rebinding is still needed, since ReadXml may add tables or columns declared in the
            ' document.
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written into memory and read back, which turns this dataset's schema into
        ' an XmlSchema object for the schema providers below.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' With a Nothing encoding, XmlTextWriter writes UTF-8 and omits the encoding attribute
        ' from the XML declaration.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound first. Otherwise XmlSchema.Read starts at the end of what was just
        ' written.
        stream.Position = 0
        ' XmlSchema.Read with a Nothing handler throws XmlSchemaException on a schema error
        ' instead of reporting it to a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' True also rebinds each table's column fields. SchemaChanged, Clone, ReadXmlSerializable
        ' and the XML branch of the deserialization constructor all use this form.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds the cached fields to whatever tables and relations the base collections now hold. A
    ''' missing name yields Nothing rather than an error. initTable False skips the per-table column
    ''' rebinding.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType throws InvalidCastException if a table named CLIENTS exists but is a plain
        ' DataTable.
        Me.tableCLIENTS = CType(MyBase.Tables("CLIENTS"),CLIENTSDataTable)
        ' The null check lets InitVars run with a table absent. Only tables that exist have their
        ' column fields rebound.
        If (initTable = true) Then
            If (Not (Me.tableCLIENTS) Is Nothing) Then
                Me.tableCLIENTS.InitVars
            End If
        End If
        ' Same CType rule as CLIENTS. A plain DataTable named Memo_Contacts throws
        ' InvalidCastException here and stops the rebind before the relations.
        Me.tableMemo_Contacts = CType(MyBase.Tables("Memo_Contacts"),Memo_ContactsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMemo_Contacts) Is Nothing) Then
                Me.tableMemo_Contacts.InitVars
            End If
        End If
        ' Each table is found by its name, so the order of these three blocks does not affect the
        ' result.
        Me.tableMemo_Adresses = CType(MyBase.Tables("Memo_Adresses"),Memo_AdressesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMemo_Adresses) Is Nothing) Then
                Me.tableMemo_Adresses.InitVars
            End If
        End If
        ' Relations are looked up by name, so renaming one here without renaming it in InitClass
        ' leaves the field Nothing.
        Me.relationCLIENTS_Contacts = Me.Relations("CLIENTS_Contacts")
        Me.relationCLIENTS_Adresses = Me.Relations("CLIENTS_Adresses")
    End Sub
    
    ''' <summary>
    ''' Defines the schema: three tables and the two relations on CODE. The order of tables and
    ''' columns fixes the positions used by the Add...Row methods.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' DataSetName also names the root element when the dataset is written as XML.
        Me.DataSetName = "dsClients"
        Me.Prefix = ""
        ' GetTypedDataSetSchema and the three GetTypedTableSchema methods read this namespace from
        ' a fresh instance for their schema types.
        Me.Namespace = "http://tempuri.org/dsClients.xsd"
        ' InitClass creates no unique or foreign key constraint. This setting therefore matters
        ' only for constraints that arrive later, for example with a merged schema.
        Me.EnforceConstraints = true
        ' Set through the property, which writes the same field the declaration initializes. Clone
        ' later copies that field.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The typed table constructor runs its own InitClass, so CODEColumn already exists when
        ' the relation below refers to it.
        Me.tableCLIENTS = New CLIENTSDataTable()
        ' Every table must be in the collection before the relations below are built on their CODE
        ' columns.
        MyBase.Tables.Add(Me.tableCLIENTS)
        Me.tableMemo_Contacts = New Memo_ContactsDataTable()
        MyBase.Tables.Add(Me.tableMemo_Contacts)
        Me.tableMemo_Adresses = New Memo_AdressesDataTable()
        MyBase.Tables.Add(Me.tableMemo_Adresses)
        ' The relation is created with createConstraints False. No UniqueConstraint goes on
        ' CLIENTS.CODE and no ForeignKeyConstraint on the child CODE, so clients may share a CODE
        ' and contacts may carry a CODE that no client has.
        Me.relationCLIENTS_Contacts = New Global.System.Data.DataRelation("CLIENTS_Contacts", New Global.System.Data.DataColumn() {Me.tableCLIENTS.CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMemo_Contacts.CODEColumn}, false)
        ' With the relation in place, GetChildRows on a client and GetParentRow on a contact match
        ' rows whose CODE values are equal.
        Me.Relations.Add(Me.relationCLIENTS_Contacts)
        ' No constraints either: duplicate client codes and orphan addresses are both accepted.
        Me.relationCLIENTS_Adresses = New Global.System.Data.DataRelation("CLIENTS_Adresses", New Global.System.Data.DataColumn() {Me.tableCLIENTS.CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMemo_Adresses.CODEColumn}, false)
        ' A second relation from the same CLIENTS.CODE column, so one client row can have both
        ' contacts and delivery addresses.
        Me.Relations.Add(Me.relationCLIENTS_Adresses)
    End Sub
    
    ''' <summary>
    ''' False keeps the designer from persisting the table's content. The table is created by
    ''' InitClass.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCLIENTS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMemo_Contacts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMemo_Adresses() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals trigger a rebind, so a removed table's property returns Nothing instead of a
    ''' detached object. Additions are not handled: a table added later under a known name is picked
    ''' up only when InitVars runs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Add and Refresh actions are ignored. Only Remove reaches InitVars, which keeps the
        ' properties from returning objects that no longer belong to the dataset.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' InitVars with True rebinds the three tables, their column fields and both relations.
            ' A removed relation also reads Nothing afterwards.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider for XmlSerializer. It returns a type whose content is any element of the
    ''' dataset namespace, and it adds the full dataset schema to xs only when no identical one is
    ''' already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A new dsClients is built only to read its namespace and schema. It runs the full default
        ' constructor, InitClass included, on every call.
        Dim ds As dsClients = New dsClients()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' This any-particle accepts any element from the dataset namespace, so the typed content
        ' is not described element by element in the returned type.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' GetSchemaSerializable writes this instance's schema into a MemoryStream and reads it
        ' back as an XmlSchema.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A schema already registered under the same target namespace is compared byte for byte
        ' with this one. If one of the same length matches, nothing is added and the type is
        ' returned.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 receives the new schema once. s2 is refilled for each registered candidate under
            ' the same target namespace.
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' Written once before the loop, because dsSchema does not change while the
                ' candidates are compared.
                dsSchema.Write(s1)
                ' Only schemas registered under the same target namespace as dsSchema are
                ' candidates. Others in xs are never written or compared.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated before each write. Otherwise the second candidate would be
                    ' appended after the first and the lengths could not match.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Checking the length first skips the byte scan for schemas that cannot match.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound, since writing left each one positioned at its
                        ' end.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each pass reads one byte from each stream. For two identical schemas of
                        ' 1200 bytes, the loop runs 1200 times and stops with s1.Position at 1200.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' The type is returned at once, and xs keeps only the schema already
                        ' registered.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed on every path, including the early Return inside the
                ' loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is new or no registered schema matched.
        xs.Add(dsSchema)
        ' Both paths return the same any-element type. They differ only in whether xs gained
        ' dsSchema.
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events of CLIENTSDataTable.
    ''' </summary>
    Public Delegate Sub CLIENTSRowChangeEventHandler(ByVal sender As Object, ByVal e As CLIENTSRowChangeEvent)
    
    ''' <summary>
    ''' Signature shared by the four typed row events of Memo_AdressesDataTable. The argument
    ''' carries a Memo_AdressesRow and its DataRowAction.
    ''' </summary>
    Public Delegate Sub Memo_AdressesRowChangeEventHandler(ByVal sender As Object, ByVal e As Memo_AdressesRowChangeEvent)
    
    ''' <summary>
    ''' Signature shared by the four typed row events of Memo_ContactsDataTable. The argument
    ''' carries a Memo_ContactsRow and its DataRowAction.
    ''' </summary>
    Public Delegate Sub Memo_ContactsRowChangeEventHandler(ByVal sender As Object, ByVal e As Memo_ContactsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CLIENTSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Client table with 47 columns. These fields cache the columns and are rebound by InitVars
        ''' after deserialization, Clone or a schema rebuild.
        ''' </summary>
        Private columnADRESSE1_FACTURATION As Global.System.Data.DataColumn
        
        Private columnADRESSE2_FACTURATION As Global.System.Data.DataColumn
        
        Private columnADRESSE3_FACTURATION As Global.System.Data.DataColumn
        
        Private columnADRESSES_DE_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnCESSION_CREANCES As Global.System.Data.DataColumn
        
        Private columnCLE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to the CODE column, the parent key of both relations that dsClients.InitClass
        ''' creates through CODEColumn.
        ''' </summary>
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnCODE_BANQUE As Global.System.Data.DataColumn
        
        Private columnCODE_COMPTABLE As Global.System.Data.DataColumn
        
        Private columnCODE_GUICHET As Global.System.Data.DataColumn
        
        Private columnCODE_POSTAL_FACTURATION As Global.System.Data.DataColumn
        
        Private columnCODE_REGLEMENT As Global.System.Data.DataColumn
        
        Private columnCODE_REPRESENTANT As Global.System.Data.DataColumn
        
        Private columnCODE_TVA As Global.System.Data.DataColumn
        
        Private columnCOMMENTAIRES As Global.System.Data.DataColumn
        
        Private columnCONTACTS As Global.System.Data.DataColumn
        
        Private columnCRITERE_DE_GROUPEMENT_1 As Global.System.Data.DataColumn
        
        Private columnCRITERE_DE_GROUPEMENT_2 As Global.System.Data.DataColumn
        
        Private columnCRITERE_DE_GROUPEMENT_3 As Global.System.Data.DataColumn
        
        Private columnDATE_1 As Global.System.Data.DataColumn
        
        Private columnDATE_2 As Global.System.Data.DataColumn
        
        Private columnDIVERS As Global.System.Data.DataColumn
        
        Private columnDOMICILIATION_1 As Global.System.Data.DataColumn
        
        Private columnDOMICILIATION_2 As Global.System.Data.DataColumn
        
        Private columnE_MAIL As Global.System.Data.DataColumn
        
        Private columnECART_MARGE_DEVIS As Global.System.Data.DataColumn
        
        Private columnEN_COURS_MAXI As Global.System.Data.DataColumn
        
        Private columnFLAG_ALERTE As Global.System.Data.DataColumn
        
        Private columnNUM_COMPTE As Global.System.Data.DataColumn
        
        Private columnPAYS As Global.System.Data.DataColumn
        
        Private columnPROSPECT As Global.System.Data.DataColumn
        
        Private columnRAISON_SOCIALE_FACTURATION As Global.System.Data.DataColumn
        
        Private columnTAUX_DE_COMMISSION As Global.System.Data.DataColumn
        
        Private columnTELECOPIE As Global.System.Data.DataColumn
        
        Private columnTELEPHONE As Global.System.Data.DataColumn
        
        Private columnTRANSFERE_EN_COMPTA As Global.System.Data.DataColumn
        
        Private columnVILLE_FACTURATION As Global.System.Data.DataColumn
        
        Private columnTAUX_REMISE As Global.System.Data.DataColumn
        
        Private columnSIRET As Global.System.Data.DataColumn
        
        Private columnOCTROI As Global.System.Data.DataColumn
        
        Private columnTTC As Global.System.Data.DataColumn
        
        Private columnCOMPTE_IMPUTATION As Global.System.Data.DataColumn
        
        Private columnADRESSE_FACTURATION As Global.System.Data.DataColumn
        
        Private columnADRESSE_TOUJOURS_FACTURER As Global.System.Data.DataColumn
        
        Private columnADRESSE_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnA_TRANSFERER As Global.System.Data.DataColumn
        
        Private columnCODE_PAYS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The base constructor gives an empty table. TableName is set before InitClass, so the
            ' columns are created in a table already named CLIENTS.
            MyBase.New
            Me.TableName = "CLIENTS"
            ' BeginInit and EndInit bracket the creation of the 47 columns in InitClass.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty typed shell from a schema-only table. Table-level settings are copied
        ''' but no columns, which Merge adds afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' No columns are created here. The shell gets its columns and rows only from the Merge
            ' that dsClients runs afterwards.
            MyBase.New
            ' The name must equal the source's, because Merge fills an existing table only when
            ' the names match.
            Me.TableName = table.TableName
            ' table must belong to a DataSet, or this line throws NullReferenceException.
            ' CaseSensitive, Locale and Namespace are set only where the source differs from its
            ' dataset, so otherwise they follow dsClients.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, so two CultureInfo objects
            ' for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above, which are copied only when they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base restores columns and rows, and InitVars binds the column fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base deserialization constructor rebuilds the columns and rows from the payload.
            MyBase.New(info, context)
            ' InitClass never runs on this path, so the column fields are still Nothing until
            ' InitVars binds them to the restored columns.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE1_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field bound by InitClass or InitVars. It is Nothing if the current
                ' schema has no column of this name.
                Return Me.columnADRESSE1_FACTURATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE2_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE2_FACTURATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE3_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE3_FACTURATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSES_DE_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSES_DE_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CESSION_CREANCESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCESSION_CREANCES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLEColumn() As Global.System.Data.DataColumn
            Get
                ' CLE is String with MaxLength 2, and DBNull is not allowed.
                Return Me.columnCLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                ' Used by dsClients.InitClass as the parent column of both relations, so it must
                ' already be bound when the dataset builds them.
                Return Me.columnCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_BANQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_BANQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_COMPTABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_COMPTABLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_GUICHETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_GUICHET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_POSTAL_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                ' CODE_POSTAL_FACTURATION is String limited to 5 characters. A 6-character value
                ' is rejected on assignment.
                Return Me.columnCODE_POSTAL_FACTURATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_REGLEMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_REGLEMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_REPRESENTANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_REPRESENTANT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_TVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_TVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMENTAIRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACTS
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
        Public ReadOnly Property DATE_1Column() As Global.System.Data.DataColumn
            Get
                ' DATE_1 is text of at most 10 characters. DATE_2 follows the same rule.
                Return Me.columnDATE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIVERSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVERS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOMICILIATION_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOMICILIATION_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOMICILIATION_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOMICILIATION_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ECART_MARGE_DEVISColumn() As Global.System.Data.DataColumn
            Get
                ' ECART_MARGE_DEVIS is the only Short column. EN_COURS_MAXI and TAUX_DE_COMMISSION
                ' are Integer.
                Return Me.columnECART_MARGE_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EN_COURS_MAXIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEN_COURS_MAXI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FLAG_ALERTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLAG_ALERTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM_COMPTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_COMPTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROSPECTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROSPECT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAISON_SOCIALE_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAISON_SOCIALE_FACTURATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAUX_DE_COMMISSIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAUX_DE_COMMISSION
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
        Public ReadOnly Property TRANSFERE_EN_COMPTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSFERE_EN_COMPTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VILLE_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVILLE_FACTURATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAUX_REMISEColumn() As Global.System.Data.DataColumn
            Get
                ' TAUX_REMISE is the only Double column of CLIENTS.
                Return Me.columnTAUX_REMISE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIRETColumn() As Global.System.Data.DataColumn
            Get
                ' SIRET is String with MaxLength 14 and no DBNull.
                Return Me.columnSIRET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OCTROIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCTROI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMPTE_IMPUTATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPTE_IMPUTATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_FACTURATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_TOUJOURS_FACTURERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_TOUJOURS_FACTURER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_TRANSFERERColumn() As Global.System.Data.DataColumn
            Get
                ' A_TRANSFERER is a Boolean column that accepts DBNull. Rows test it with
                ' IsA_TRANSFERERNull before reading.
                Return Me.columnA_TRANSFERER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_PAYSColumn() As Global.System.Data.DataColumn
            Get
                ' CODE_PAYS is the last column, at index 46, and the only nullable String column
                ' of CLIENTS.
                Return Me.columnCODE_PAYS
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows in the Deleted state until AcceptChanges, as Rows.Count does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Same index space as Rows. A deleted row is returned, and reading its fields throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CLIENTSRow
            Get
                ' An index outside 0 to Count − 1 throws IndexOutOfRangeException. The cast holds
                ' because NewRowFromBuilder makes every row a CLIENTSRow.
                Return CType(Me.Rows(index),CLIENTSRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base event. An exception thrown by a handler
        ''' propagates out of the change that raised it.
        ''' </summary>
        Public Event CLIENTSRowChanging As CLIENTSRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once the change is in place, after the untyped RowChanged
        ''' handlers have run.
        ''' </summary>
        Public Event CLIENTSRowChanged As CLIENTSRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still read
        ''' its values.
        ''' </summary>
        Public Event CLIENTSRowDeleting As CLIENTSRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted, after the deletion. The row's current values may no longer be
        ''' readable.
        ''' </summary>
        Public Event CLIENTSRowDeleted As CLIENTSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCLIENTSRow(ByVal row As CLIENTSRow)
            ' The row should come from NewCLIENTSRow of this table. Rows.Add refuses a row that
            ' already belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCLIENTSRow( _
                    ByVal ADRESSE1_FACTURATION As String,  _
                    ByVal ADRESSE2_FACTURATION As String,  _
                    ByVal ADRESSE3_FACTURATION As String,  _
                    ByVal ADRESSES_DE_LIVRAISON As String,  _
                    ByVal CESSION_CREANCES As Boolean,  _
                    ByVal CLE As String,  _
                    ByVal CODE As String,  _
                    ByVal CODE_BANQUE As String,  _
                    ByVal CODE_COMPTABLE As String,  _
                    ByVal CODE_GUICHET As String,  _
                    ByVal CODE_POSTAL_FACTURATION As String,  _
                    ByVal CODE_REGLEMENT As String,  _
                    ByVal CODE_REPRESENTANT As String,  _
                    ByVal CODE_TVA As String,  _
                    ByVal COMMENTAIRES As String,  _
                    ByVal CONTACTS As String,  _
                    ByVal CRITERE_DE_GROUPEMENT_1 As String,  _
                    ByVal CRITERE_DE_GROUPEMENT_2 As String,  _
                    ByVal CRITERE_DE_GROUPEMENT_3 As String,  _
                    ByVal DATE_1 As String,  _
                    ByVal DATE_2 As String,  _
                    ByVal DIVERS As String,  _
                    ByVal DOMICILIATION_1 As String,  _
                    ByVal DOMICILIATION_2 As String,  _
                    ByVal E_MAIL As String,  _
                    ByVal ECART_MARGE_DEVIS As Short,  _
                    ByVal EN_COURS_MAXI As Integer,  _
                    ByVal FLAG_ALERTE As String,  _
                    ByVal NUM_COMPTE As String,  _
                    ByVal PAYS As String,  _
                    ByVal PROSPECT As Boolean,  _
                    ByVal RAISON_SOCIALE_FACTURATION As String,  _
                    ByVal TAUX_DE_COMMISSION As Integer,  _
                    ByVal TELECOPIE As String,  _
                    ByVal TELEPHONE As String,  _
                    ByVal TRANSFERE_EN_COMPTA As Boolean,  _
                    ByVal VILLE_FACTURATION As String,  _
                    ByVal TAUX_REMISE As Double,  _
                    ByVal SIRET As String,  _
                    ByVal OCTROI As Boolean,  _
                    ByVal TTC As Boolean,  _
                    ByVal COMPTE_IMPUTATION As String,  _
                    ByVal ADRESSE_FACTURATION As Boolean,  _
                    ByVal ADRESSE_TOUJOURS_FACTURER As Boolean,  _
                    ByVal ADRESSE_LIVRAISON As Boolean,  _
                    ByVal A_TRANSFERER As Boolean,  _
                    ByVal CODE_PAYS As String) As CLIENTSRow
            ' NewRow goes through NewRowFromBuilder, so the cast holds. The row is detached at
            ' this point and takes part in no relation yet.
            Dim rowCLIENTSRow As CLIENTSRow = CType(Me.NewRow,CLIENTSRow)
            ' ItemArray assigns by position, so the 47 values must follow exactly the order in
            ' which InitClass adds the columns. A Nothing string gives no value, and among the
            ' string columns only CODE_PAYS accepts that. A string longer than its column's
            ' MaxLength is rejected as well.
            Dim columnValuesArray() As Object = New Object() {ADRESSE1_FACTURATION, ADRESSE2_FACTURATION, ADRESSE3_FACTURATION, ADRESSES_DE_LIVRAISON, CESSION_CREANCES, CLE, CODE, CODE_BANQUE, CODE_COMPTABLE, CODE_GUICHET, CODE_POSTAL_FACTURATION, CODE_REGLEMENT, CODE_REPRESENTANT, CODE_TVA, COMMENTAIRES, CONTACTS, CRITERE_DE_GROUPEMENT_1, CRITERE_DE_GROUPEMENT_2, CRITERE_DE_GROUPEMENT_3, DATE_1, DATE_2, DIVERS, DOMICILIATION_1, DOMICILIATION_2, E_MAIL, ECART_MARGE_DEVIS, EN_COURS_MAXI, FLAG_ALERTE, NUM_COMPTE, PAYS, PROSPECT, RAISON_SOCIALE_FACTURATION, TAUX_DE_COMMISSION, TELECOPIE, TELEPHONE, TRANSFERE_EN_COMPTA, VILLE_FACTURATION, TAUX_REMISE, SIRET, OCTROI, TTC, COMPTE_IMPUTATION, ADRESSE_FACTURATION, ADRESSE_TOUJOURS_FACTURER, ADRESSE_LIVRAISON, A_TRANSFERER, CODE_PAYS}
            ' ItemArray converts each value to its column type. A value that fails conversion or a
            ' length check makes this line throw, and nothing is added.
            rowCLIENTSRow.ItemArray = columnValuesArray
            ' The row joins the table only here. This fires CLIENTSRowChanging and
            ' CLIENTSRowChanged with the Add action, if they have handlers.
            Me.Rows.Add(rowCLIENTSRow)
            ' The returned row is the one now in the table. It can be passed as parent to
            ' AddMemo_ContactsRow or AddMemo_AdressesRow.
            Return rowCLIENTSRow
        End Function
        
        ''' <summary>
        ''' Enumerates untyped DataRow objects, deleted ones included, so each needs a cast to
        ''' CLIENTSRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinds the column fields to the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The copy is created through CreateInstance and receives the columns but no rows.
            Dim cln As CLIENTSDataTable = CType(MyBase.Clone,CLIENTSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy produce a CLIENTSDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The default constructor runs InitClass, so the new instance starts with the 47
            ' columns.
            Return New CLIENTSDataTable()
        End Function
        
        ''' <summary>
        ''' Each field is rebound by column name. A column missing from the current schema leaves
        ''' its field Nothing, and the typed accessors for it then fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnADRESSE1_FACTURATION = MyBase.Columns("ADRESSE1_FACTURATION")
            Me.columnADRESSE2_FACTURATION = MyBase.Columns("ADRESSE2_FACTURATION")
            Me.columnADRESSE3_FACTURATION = MyBase.Columns("ADRESSE3_FACTURATION")
            Me.columnADRESSES_DE_LIVRAISON = MyBase.Columns("ADRESSES_DE_LIVRAISON")
            Me.columnCESSION_CREANCES = MyBase.Columns("CESSION_CREANCES")
            Me.columnCLE = MyBase.Columns("CLE")
            ' CODE is rebound here too. The dsClients relations hold the column object itself, not
            ' this field.
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnCODE_BANQUE = MyBase.Columns("CODE_BANQUE")
            Me.columnCODE_COMPTABLE = MyBase.Columns("CODE_COMPTABLE")
            Me.columnCODE_GUICHET = MyBase.Columns("CODE_GUICHET")
            Me.columnCODE_POSTAL_FACTURATION = MyBase.Columns("CODE_POSTAL_FACTURATION")
            Me.columnCODE_REGLEMENT = MyBase.Columns("CODE_REGLEMENT")
            Me.columnCODE_REPRESENTANT = MyBase.Columns("CODE_REPRESENTANT")
            Me.columnCODE_TVA = MyBase.Columns("CODE_TVA")
            Me.columnCOMMENTAIRES = MyBase.Columns("COMMENTAIRES")
            Me.columnCONTACTS = MyBase.Columns("CONTACTS")
            Me.columnCRITERE_DE_GROUPEMENT_1 = MyBase.Columns("CRITERE_DE_GROUPEMENT_1")
            Me.columnCRITERE_DE_GROUPEMENT_2 = MyBase.Columns("CRITERE_DE_GROUPEMENT_2")
            Me.columnCRITERE_DE_GROUPEMENT_3 = MyBase.Columns("CRITERE_DE_GROUPEMENT_3")
            Me.columnDATE_1 = MyBase.Columns("DATE_1")
            Me.columnDATE_2 = MyBase.Columns("DATE_2")
            Me.columnDIVERS = MyBase.Columns("DIVERS")
            Me.columnDOMICILIATION_1 = MyBase.Columns("DOMICILIATION_1")
            Me.columnDOMICILIATION_2 = MyBase.Columns("DOMICILIATION_2")
            Me.columnE_MAIL = MyBase.Columns("E_MAIL")
            Me.columnECART_MARGE_DEVIS = MyBase.Columns("ECART_MARGE_DEVIS")
            Me.columnEN_COURS_MAXI = MyBase.Columns("EN_COURS_MAXI")
            Me.columnFLAG_ALERTE = MyBase.Columns("FLAG_ALERTE")
            Me.columnNUM_COMPTE = MyBase.Columns("NUM_COMPTE")
            Me.columnPAYS = MyBase.Columns("PAYS")
            Me.columnPROSPECT = MyBase.Columns("PROSPECT")
            Me.columnRAISON_SOCIALE_FACTURATION = MyBase.Columns("RAISON_SOCIALE_FACTURATION")
            Me.columnTAUX_DE_COMMISSION = MyBase.Columns("TAUX_DE_COMMISSION")
            Me.columnTELECOPIE = MyBase.Columns("TELECOPIE")
            Me.columnTELEPHONE = MyBase.Columns("TELEPHONE")
            Me.columnTRANSFERE_EN_COMPTA = MyBase.Columns("TRANSFERE_EN_COMPTA")
            Me.columnVILLE_FACTURATION = MyBase.Columns("VILLE_FACTURATION")
            Me.columnTAUX_REMISE = MyBase.Columns("TAUX_REMISE")
            Me.columnSIRET = MyBase.Columns("SIRET")
            Me.columnOCTROI = MyBase.Columns("OCTROI")
            Me.columnTTC = MyBase.Columns("TTC")
            Me.columnCOMPTE_IMPUTATION = MyBase.Columns("COMPTE_IMPUTATION")
            Me.columnADRESSE_FACTURATION = MyBase.Columns("ADRESSE_FACTURATION")
            Me.columnADRESSE_TOUJOURS_FACTURER = MyBase.Columns("ADRESSE_TOUJOURS_FACTURER")
            Me.columnADRESSE_LIVRAISON = MyBase.Columns("ADRESSE_LIVRAISON")
            Me.columnA_TRANSFERER = MyBase.Columns("A_TRANSFERER")
            ' Last of the 47 lookups. None of them adds a column, so InitVars never changes the
            ' schema.
            Me.columnCODE_PAYS = MyBase.Columns("CODE_PAYS")
        End Sub
        
        ''' <summary>
        ''' Column order here is the ItemArray order used by AddCLIENTSRow and by the index 6 in the
        ''' two child Add methods. New columns belong at the end.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The Nothing expression makes this a stored column, not a computed one, and
            ' MappingType.Element writes it as an XML element.
            Me.columnADRESSE1_FACTURATION = New Global.System.Data.DataColumn("ADRESSE1_FACTURATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE1_FACTURATION)
            Me.columnADRESSE2_FACTURATION = New Global.System.Data.DataColumn("ADRESSE2_FACTURATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE2_FACTURATION)
            Me.columnADRESSE3_FACTURATION = New Global.System.Data.DataColumn("ADRESSE3_FACTURATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE3_FACTURATION)
            Me.columnADRESSES_DE_LIVRAISON = New Global.System.Data.DataColumn("ADRESSES_DE_LIVRAISON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSES_DE_LIVRAISON)
            ' First Boolean column. AddCLIENTSRow takes it as a Boolean, so rows added there
            ' always get a value.
            Me.columnCESSION_CREANCES = New Global.System.Data.DataColumn("CESSION_CREANCES", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCESSION_CREANCES)
            Me.columnCLE = New Global.System.Data.DataColumn("CLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLE)
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnCODE_BANQUE = New Global.System.Data.DataColumn("CODE_BANQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_BANQUE)
            Me.columnCODE_COMPTABLE = New Global.System.Data.DataColumn("CODE_COMPTABLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_COMPTABLE)
            Me.columnCODE_GUICHET = New Global.System.Data.DataColumn("CODE_GUICHET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_GUICHET)
            Me.columnCODE_POSTAL_FACTURATION = New Global.System.Data.DataColumn("CODE_POSTAL_FACTURATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_POSTAL_FACTURATION)
            Me.columnCODE_REGLEMENT = New Global.System.Data.DataColumn("CODE_REGLEMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_REGLEMENT)
            Me.columnCODE_REPRESENTANT = New Global.System.Data.DataColumn("CODE_REPRESENTANT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_REPRESENTANT)
            Me.columnCODE_TVA = New Global.System.Data.DataColumn("CODE_TVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_TVA)
            Me.columnCOMMENTAIRES = New Global.System.Data.DataColumn("COMMENTAIRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTAIRES)
            Me.columnCONTACTS = New Global.System.Data.DataColumn("CONTACTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACTS)
            Me.columnCRITERE_DE_GROUPEMENT_1 = New Global.System.Data.DataColumn("CRITERE_DE_GROUPEMENT_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRITERE_DE_GROUPEMENT_1)
            Me.columnCRITERE_DE_GROUPEMENT_2 = New Global.System.Data.DataColumn("CRITERE_DE_GROUPEMENT_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRITERE_DE_GROUPEMENT_2)
            Me.columnCRITERE_DE_GROUPEMENT_3 = New Global.System.Data.DataColumn("CRITERE_DE_GROUPEMENT_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRITERE_DE_GROUPEMENT_3)
            Me.columnDATE_1 = New Global.System.Data.DataColumn("DATE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_1)
            Me.columnDATE_2 = New Global.System.Data.DataColumn("DATE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_2)
            Me.columnDIVERS = New Global.System.Data.DataColumn("DIVERS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIVERS)
            Me.columnDOMICILIATION_1 = New Global.System.Data.DataColumn("DOMICILIATION_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMICILIATION_1)
            Me.columnDOMICILIATION_2 = New Global.System.Data.DataColumn("DOMICILIATION_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOMICILIATION_2)
            Me.columnE_MAIL = New Global.System.Data.DataColumn("E_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_MAIL)
            ' ECART_MARGE_DEVIS is Short, and AddCLIENTSRow passes a Short, so no narrowing
            ' happens when the row is filled.
            Me.columnECART_MARGE_DEVIS = New Global.System.Data.DataColumn("ECART_MARGE_DEVIS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECART_MARGE_DEVIS)
            ' EN_COURS_MAXI holds a 32-bit Integer, from −2147483648 to 2147483647.
            Me.columnEN_COURS_MAXI = New Global.System.Data.DataColumn("EN_COURS_MAXI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN_COURS_MAXI)
            Me.columnFLAG_ALERTE = New Global.System.Data.DataColumn("FLAG_ALERTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLAG_ALERTE)
            Me.columnNUM_COMPTE = New Global.System.Data.DataColumn("NUM_COMPTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_COMPTE)
            Me.columnPAYS = New Global.System.Data.DataColumn("PAYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYS)
            Me.columnPROSPECT = New Global.System.Data.DataColumn("PROSPECT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROSPECT)
            Me.columnRAISON_SOCIALE_FACTURATION = New Global.System.Data.DataColumn("RAISON_SOCIALE_FACTURATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAISON_SOCIALE_FACTURATION)
            Me.columnTAUX_DE_COMMISSION = New Global.System.Data.DataColumn("TAUX_DE_COMMISSION", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAUX_DE_COMMISSION)
            Me.columnTELECOPIE = New Global.System.Data.DataColumn("TELECOPIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELECOPIE)
            Me.columnTELEPHONE = New Global.System.Data.DataColumn("TELEPHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEPHONE)
            Me.columnTRANSFERE_EN_COMPTA = New Global.System.Data.DataColumn("TRANSFERE_EN_COMPTA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANSFERE_EN_COMPTA)
            Me.columnVILLE_FACTURATION = New Global.System.Data.DataColumn("VILLE_FACTURATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVILLE_FACTURATION)
            ' TAUX_REMISE is a Double, the only floating-point column of CLIENTS.
            Me.columnTAUX_REMISE = New Global.System.Data.DataColumn("TAUX_REMISE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAUX_REMISE)
            Me.columnSIRET = New Global.System.Data.DataColumn("SIRET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIRET)
            Me.columnOCTROI = New Global.System.Data.DataColumn("OCTROI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCTROI)
            Me.columnTTC = New Global.System.Data.DataColumn("TTC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC)
            Me.columnCOMPTE_IMPUTATION = New Global.System.Data.DataColumn("COMPTE_IMPUTATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPTE_IMPUTATION)
            Me.columnADRESSE_FACTURATION = New Global.System.Data.DataColumn("ADRESSE_FACTURATION", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_FACTURATION)
            Me.columnADRESSE_TOUJOURS_FACTURER = New Global.System.Data.DataColumn("ADRESSE_TOUJOURS_FACTURER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_TOUJOURS_FACTURER)
            Me.columnADRESSE_LIVRAISON = New Global.System.Data.DataColumn("ADRESSE_LIVRAISON", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_LIVRAISON)
            ' A_TRANSFERER comes after ADRESSE_LIVRAISON and before CODE_PAYS. These last two
            ' columns are the nullable ones.
            Me.columnA_TRANSFERER = New Global.System.Data.DataColumn("A_TRANSFERER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_TRANSFERER)
            ' CODE_PAYS is the 47th column, at index 46, and the last value of the array in
            ' AddCLIENTSRow.
            Me.columnCODE_PAYS = New Global.System.Data.DataColumn("CODE_PAYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_PAYS)
            ' Every CLIENTS column gets AllowDBNull False except A_TRANSFERER and CODE_PAYS. Only
            ' those two have Is...Null and Set...Null helpers and a getter that wraps a DBNull
            ' failure.
            Me.columnADRESSE1_FACTURATION.AllowDBNull = false
            ' MaxLength is checked on every assignment, and a longer string is rejected rather
            ' than truncated. Example: a 41-character billing address line fails against this 40.
            Me.columnADRESSE1_FACTURATION.MaxLength = 40
            Me.columnADRESSE2_FACTURATION.AllowDBNull = false
            Me.columnADRESSE2_FACTURATION.MaxLength = 40
            Me.columnADRESSE3_FACTURATION.AllowDBNull = false
            Me.columnADRESSE3_FACTURATION.MaxLength = 40
            Me.columnADRESSES_DE_LIVRAISON.AllowDBNull = false
            ' 1073741823 is 2^30 − 1. It leaves the memo columns ADRESSES_DE_LIVRAISON,
            ' COMMENTAIRES, CONTACTS and DIVERS practically unbounded.
            Me.columnADRESSES_DE_LIVRAISON.MaxLength = 1073741823
            Me.columnCESSION_CREANCES.AllowDBNull = false
            Me.columnCLE.AllowDBNull = false
            ' CLE holds at most 2 characters. A 3-character value fails on assignment.
            Me.columnCLE.MaxLength = 2
            Me.columnCODE.AllowDBNull = false
            ' CODE is the key of both relations. The child CODE columns have no length limit, so a
            ' child value longer than 5 characters can never match a client.
            Me.columnCODE.MaxLength = 5
            Me.columnCODE_BANQUE.AllowDBNull = false
            ' CODE_BANQUE and CODE_GUICHET share the 5-character limit of CODE.
            Me.columnCODE_BANQUE.MaxLength = 5
            Me.columnCODE_COMPTABLE.AllowDBNull = false
            ' CODE_COMPTABLE allows up to 16 characters.
            Me.columnCODE_COMPTABLE.MaxLength = 16
            Me.columnCODE_GUICHET.AllowDBNull = false
            Me.columnCODE_GUICHET.MaxLength = 5
            Me.columnCODE_POSTAL_FACTURATION.AllowDBNull = false
            Me.columnCODE_POSTAL_FACTURATION.MaxLength = 5
            Me.columnCODE_REGLEMENT.AllowDBNull = false
            ' CODE_REGLEMENT allows up to 8 characters.
            Me.columnCODE_REGLEMENT.MaxLength = 8
            Me.columnCODE_REPRESENTANT.AllowDBNull = false
            Me.columnCODE_REPRESENTANT.MaxLength = 5
            Me.columnCODE_TVA.AllowDBNull = false
            ' CODE_TVA allows up to 20 characters.
            Me.columnCODE_TVA.MaxLength = 20
            Me.columnCOMMENTAIRES.AllowDBNull = false
            Me.columnCOMMENTAIRES.MaxLength = 1073741823
            Me.columnCONTACTS.AllowDBNull = false
            Me.columnCONTACTS.MaxLength = 1073741823
            Me.columnCRITERE_DE_GROUPEMENT_1.AllowDBNull = false
            ' The three grouping criteria each hold one character. A two-letter value such as AB
            ' is rejected.
            Me.columnCRITERE_DE_GROUPEMENT_1.MaxLength = 1
            Me.columnCRITERE_DE_GROUPEMENT_2.AllowDBNull = false
            Me.columnCRITERE_DE_GROUPEMENT_2.MaxLength = 1
            Me.columnCRITERE_DE_GROUPEMENT_3.AllowDBNull = false
            Me.columnCRITERE_DE_GROUPEMENT_3.MaxLength = 1
            Me.columnDATE_1.AllowDBNull = false
            ' DATE_1 and DATE_2 are plain text of at most 10 characters. Nothing in this class
            ' parses or checks them as dates.
            Me.columnDATE_1.MaxLength = 10
            Me.columnDATE_2.AllowDBNull = false
            Me.columnDATE_2.MaxLength = 10
            Me.columnDIVERS.AllowDBNull = false
            Me.columnDIVERS.MaxLength = 1073741823
            Me.columnDOMICILIATION_1.AllowDBNull = false
            Me.columnDOMICILIATION_1.MaxLength = 20
            Me.columnDOMICILIATION_2.AllowDBNull = false
            Me.columnDOMICILIATION_2.MaxLength = 20
            Me.columnE_MAIL.AllowDBNull = false
            ' E_MAIL allows 60 characters, the longest limit among the non-memo columns.
            Me.columnE_MAIL.MaxLength = 60
            Me.columnECART_MARGE_DEVIS.AllowDBNull = false
            ' Numeric and Boolean columns get AllowDBNull False but no MaxLength, which applies to
            ' string columns only.
            Me.columnEN_COURS_MAXI.AllowDBNull = false
            Me.columnFLAG_ALERTE.AllowDBNull = false
            Me.columnFLAG_ALERTE.MaxLength = 1
            Me.columnNUM_COMPTE.AllowDBNull = false
            ' NUM_COMPTE allows up to 11 characters.
            Me.columnNUM_COMPTE.MaxLength = 11
            Me.columnPAYS.AllowDBNull = false
            Me.columnPAYS.MaxLength = 25
            Me.columnPROSPECT.AllowDBNull = false
            Me.columnRAISON_SOCIALE_FACTURATION.AllowDBNull = false
            Me.columnRAISON_SOCIALE_FACTURATION.MaxLength = 40
            Me.columnTAUX_DE_COMMISSION.AllowDBNull = false
            Me.columnTELECOPIE.AllowDBNull = false
            ' TELECOPIE and TELEPHONE share the 25-character limit of PAYS.
            Me.columnTELECOPIE.MaxLength = 25
            Me.columnTELEPHONE.AllowDBNull = false
            Me.columnTELEPHONE.MaxLength = 25
            Me.columnTRANSFERE_EN_COMPTA.AllowDBNull = false
            Me.columnVILLE_FACTURATION.AllowDBNull = false
            Me.columnVILLE_FACTURATION.MaxLength = 40
            Me.columnTAUX_REMISE.AllowDBNull = false
            Me.columnSIRET.AllowDBNull = false
            ' SIRET allows 14 characters. Nothing here checks that they are digits.
            Me.columnSIRET.MaxLength = 14
            Me.columnOCTROI.AllowDBNull = false
            Me.columnTTC.AllowDBNull = false
            Me.columnCOMPTE_IMPUTATION.AllowDBNull = false
            ' COMPTE_IMPUTATION allows up to 3 characters.
            Me.columnCOMPTE_IMPUTATION.MaxLength = 3
            Me.columnADRESSE_FACTURATION.AllowDBNull = false
            Me.columnADRESSE_TOUJOURS_FACTURER.AllowDBNull = false
            Me.columnADRESSE_LIVRAISON.AllowDBNull = false
            ' CODE_PAYS keeps AllowDBNull True, unlike every other column with a MaxLength.
            ' A_TRANSFERER, the other nullable column, has no setting here at all.
            Me.columnCODE_PAYS.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCLIENTSRow() As CLIENTSRow
            ' The new row is detached and every column starts as DBNull. Each non-nullable column
            ' must be set before the row is added.
            Return CType(Me.NewRow,CLIENTSRow)
        End Function
        
        ''' <summary>
        ''' Every row this table creates is a CLIENTSRow, which the casts in Item, NewCLIENTSRow and
        ''' the row events rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CLIENTSRow(builder)
        End Function
        
        ''' <summary>
        ''' Makes arrays from Select and GetChildRows typed as CLIENTSRow().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CLIENTSRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, then the typed event, raised only when it has subscribers.
        ''' The cast assumes e.Row came from this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Calling the base first lets the untyped RowChanged handlers run before the typed
            ' ones.
            MyBase.OnRowChanged(e)
            ' CLIENTSRowChangedEvent is the hidden delegate field that VB creates for the event.
            ' The test avoids building an event argument when nobody listens.
            If (Not (Me.CLIENTSRowChangedEvent) Is Nothing) Then
                RaiseEvent CLIENTSRowChanged(Me, New CLIENTSRowChangeEvent(CType(e.Row,CLIENTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order as in OnRowChanged: base handlers first, then the typed event.
            MyBase.OnRowChanging(e)
            If (Not (Me.CLIENTSRowChangingEvent) Is Nothing) Then
                RaiseEvent CLIENTSRowChanging(Me, New CLIENTSRowChangeEvent(CType(e.Row,CLIENTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CLIENTSRowDeletedEvent) Is Nothing) Then
                RaiseEvent CLIENTSRowDeleted(Me, New CLIENTSRowChangeEvent(CType(e.Row,CLIENTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A typed Deleting handler that throws propagates its exception out of the deletion,
            ' after the base handlers have already run.
            MyBase.OnRowDeleting(e)
            If (Not (Me.CLIENTSRowDeletingEvent) Is Nothing) Then
                RaiseEvent CLIENTSRowDeleting(Me, New CLIENTSRowChangeEvent(CType(e.Row,CLIENTSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step. The row leaves no Deleted state behind, and
        ''' GetChanges will not report it. Delete keeps the deletion pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCLIENTSRow(ByVal row As CLIENTSRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same registration as dsClients.GetTypedDataSetSchema. The returned type describes one
        ''' table in diffgram form, marked with the dataset namespace and the table's type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A whole dsClients is built only to obtain its namespace and schema.
            Dim ds As dsClients = New dsClients()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first any-particle accepts elements from the XML Schema namespace, where an
            ' inline schema appears.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs stands for an unbounded count of XML Schema elements.
            ' MinOccurs 0 makes them optional.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only where a schema for them is known.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second particle accepts the diffgram element that holds the table's rows.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, since MaxOccurs keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue ties the namespace attribute to the namespace set in dsClients.InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed tableTypeName names this table class. The two other table classes put
            ' their own names here.
            attribute2.FixedValue = "CLIENTSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The registered schema covers the whole dataset, not just CLIENTS.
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
                        ' s2 is truncated for each candidate, as in GetTypedDataSetSchema, so each
                        ' comparison sees one schema only.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A full match returns at once and leaves xs unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs when Write or the enumerator throws inside the
                    ' loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no candidate matched byte for byte, including when xs has no schema
            ' under this namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Memo_ContactsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' One row per contact of a client, filled from the CONTACTS memo by
        ''' CLIENTSRow.GetMemo_Contact or added with AddMemo_ContactsRow. CODE ties each row to its
        ''' client.
        ''' </summary>
        Private columnCivilité As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to Nom. Like every column of this table, it is String and accepts DBNull.
        ''' </summary>
        Private columnNom As Global.System.Data.DataColumn
        
        Private columnTelephone As Global.System.Data.DataColumn
        
        Private columnTelecopie As Global.System.Data.DataColumn
        
        Private columnPortable As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnRemarques As Global.System.Data.DataColumn
        
        Private columnLibre As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Child key of CLIENTS_Contacts and the last column of this table.
        ''' </summary>
        Private columnCODE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass adds the nine columns.
            Me.TableName = "Memo_Contacts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings equal to the source dataset's are not copied, so this table follows the
            ' dsClients it joins.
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
            ' InitClass does not run on this path, so InitVars binds the nine fields to the
            ' restored columns.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CivilitéColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing when the current schema has no Civilité column, for example after
                ' ReadXmlSerializable rebuilt the table from an XML schema without it.
                Return Me.columnCivilité
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelephone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelecopieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelecopie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemarquesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarques
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LibreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                ' Passed to dsClients.InitClass as the child column of CLIENTS_Contacts.
                Return Me.columnCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row, including contacts of other clients and rows in the Deleted
                ' state.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Memo_ContactsRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row a Memo_ContactsRow.
                Return CType(Me.Rows(index),Memo_ContactsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised after the base RowChanging event, and only when a handler is attached.
        ''' </summary>
        Public Event Memo_ContactsRowChanging As Memo_ContactsRowChangeEventHandler
        
        Public Event Memo_ContactsRowChanged As Memo_ContactsRowChangeEventHandler
        
        Public Event Memo_ContactsRowDeleting As Memo_ContactsRowChangeEventHandler
        
        Public Event Memo_ContactsRowDeleted As Memo_ContactsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMemo_ContactsRow(ByVal row As Memo_ContactsRow)
            ' Accepts a row from NewMemo_ContactsRow. A row already in a table is refused.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMemo_ContactsRow( _
                    ByVal Civilité As String,  _
                    ByVal Nom As String,  _
                    ByVal Telephone As String,  _
                    ByVal Telecopie As String,  _
                    ByVal Portable As String,  _
                    ByVal Email As String,  _
                    ByVal Remarques As String,  _
                    ByVal Libre As String,  _
                    ByVal parentCLIENTSRowByCLIENTS_Contacts As CLIENTSRow) As Memo_ContactsRow
            ' A detached typed row whose nine columns all start as DBNull.
            Dim rowMemo_ContactsRow As Memo_ContactsRow = CType(Me.NewRow,Memo_ContactsRow)
            ' Values follow the column order of InitClass. The trailing Nothing leaves CODE
            ' without a value when no parent is given, and such a contact belongs to no client.
            Dim columnValuesArray() As Object = New Object() {Civilité, Nom, Telephone, Telecopie, Portable, Email, Remarques, Libre, Nothing}
            If (Not (parentCLIENTSRowByCLIENTS_Contacts) Is Nothing) Then
                ' Index 6 is CODE in the CLIENTS column order (ADRESSE1_FACTURATION is 0, CLE is
                ' 5). Inserting or moving a CLIENTS column before CODE would link the contact to
                ' another value. Index 8 is this table's CODE, the last of its nine columns.
                columnValuesArray(8) = parentCLIENTSRowByCLIENTS_Contacts(6)
            End If
            ' A Nothing entry leaves its column at DBNull. A call with Nothing for Nom gives a
            ' contact whose IsNomNull returns True.
            rowMemo_ContactsRow.ItemArray = columnValuesArray
            ' Joining the table fires Memo_ContactsRowChanging and Memo_ContactsRowChanged with
            ' the Add action.
            Me.Rows.Add(rowMemo_ContactsRow)
            Return rowMemo_ContactsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates untyped rows, deleted ones included, so each one needs a cast to
            ' Memo_ContactsRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The copy is made through CreateInstance with the nine columns and no rows. InitVars
            ' then rebinds its fields.
            Dim cln As Memo_ContactsDataTable = CType(MyBase.Clone,Memo_ContactsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Memo_ContactsDataTable()
        End Function
        
        ''' <summary>
        ''' A column missing from the current schema leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' The lookup uses the exact name with its accented letter. A column named without the
            ' accent leaves this field Nothing.
            Me.columnCivilité = MyBase.Columns("Civilité")
            Me.columnNom = MyBase.Columns("Nom")
            Me.columnTelephone = MyBase.Columns("Telephone")
            Me.columnTelecopie = MyBase.Columns("Telecopie")
            Me.columnPortable = MyBase.Columns("Portable")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnRemarques = MyBase.Columns("Remarques")
            Me.columnLibre = MyBase.Columns("Libre")
            ' CODE is bound last, matching its place in InitClass.
            Me.columnCODE = MyBase.Columns("CODE")
        End Sub
        
        ''' <summary>
        ''' No AllowDBNull or MaxLength is set, so every column accepts DBNull and any length. CODE
        ''' is added last, at index 8, which AddMemo_ContactsRow fills by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Civilité is column 0. The positions set here are the ones AddMemo_ContactsRow fills
            ' from its array.
            Me.columnCivilité = New Global.System.Data.DataColumn("Civilité", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCivilité)
            Me.columnNom = New Global.System.Data.DataColumn("Nom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom)
            Me.columnTelephone = New Global.System.Data.DataColumn("Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelephone)
            Me.columnTelecopie = New Global.System.Data.DataColumn("Telecopie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelecopie)
            Me.columnPortable = New Global.System.Data.DataColumn("Portable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortable)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnRemarques = New Global.System.Data.DataColumn("Remarques", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarques)
            Me.columnLibre = New Global.System.Data.DataColumn("Libre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibre)
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMemo_ContactsRow() As Memo_ContactsRow
            ' A detached row with every column DBNull. It joins the table only through
            ' AddMemo_ContactsRow or Rows.Add.
            Return CType(Me.NewRow,Memo_ContactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Memo_ContactsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' With this type, GetChildRows from a client returns a Memo_ContactsRow array, which
            ' the casts in CLIENTSRow rely on.
            Return GetType(Memo_ContactsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run before the typed event, as in CLIENTSDataTable.
            MyBase.OnRowChanged(e)
            ' The hidden event field stays Nothing until a handler is attached, and then no event
            ' argument is built.
            If (Not (Me.Memo_ContactsRowChangedEvent) Is Nothing) Then
                RaiseEvent Memo_ContactsRowChanged(Me, New Memo_ContactsRowChangeEvent(CType(e.Row,Memo_ContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Memo_ContactsRowChangingEvent) Is Nothing) Then
                RaiseEvent Memo_ContactsRowChanging(Me, New Memo_ContactsRowChangeEvent(CType(e.Row,Memo_ContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Memo_ContactsRowDeletedEvent) Is Nothing) Then
                RaiseEvent Memo_ContactsRowDeleted(Me, New Memo_ContactsRowChangeEvent(CType(e.Row,Memo_ContactsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Memo_ContactsRowDeletingEvent) Is Nothing) Then
                RaiseEvent Memo_ContactsRowDeleting(Me, New Memo_ContactsRowChangeEvent(CType(e.Row,Memo_ContactsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes outright, so the removal is not tracked as a pending deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMemo_ContactsRow(ByVal row As Memo_ContactsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same as CLIENTSDataTable.GetTypedTableSchema, with the type name of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A whole dsClients, with all three tables, is built just to read its namespace and
            ' schema.
            Dim ds As dsClients = New dsClients()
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
            ' This type name is the only value that differs from the CLIENTS version.
            attribute2.FixedValue = "Memo_ContactsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' All three table classes register the same whole-dataset schema. A later call finds
            ' the identical copy and adds nothing.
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
                            ' Reaching the end of s1 means every compared byte matched.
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
            ' Added only when no registered schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Memo_AdressesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' One row per delivery address of a client, filled from the ADRESSES_DE_LIVRAISON memo by
        ''' CLIENTSRow.GetMemo_Adresse or added with AddMemo_AdressesRow. CODE ties each row to its
        ''' client.
        ''' </summary>
        Private columnRaison_Sociale As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to Adresse_1. The three address lines are separate String columns with no length
        ''' limit.
        ''' </summary>
        Private columnAdresse_1 As Global.System.Data.DataColumn
        
        Private columnAdresse_2 As Global.System.Data.DataColumn
        
        Private columnAdresse_3 As Global.System.Data.DataColumn
        
        Private columnCode_Postal As Global.System.Data.DataColumn
        
        Private columnVille As Global.System.Data.DataColumn
        
        Private columnPays As Global.System.Data.DataColumn
        
        Private columnAdresse_Livraison As Global.System.Data.DataColumn
        
        Private columnAdresse_Facturation As Global.System.Data.DataColumn
        
        Private columnToujours_Facturer As Global.System.Data.DataColumn
        
        Private columnLibre As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Child key of CLIENTS_Adresses, at index 11.
        ''' </summary>
        Private columnCODE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass adds the twelve columns.
            Me.TableName = "Memo_Adresses"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the source dataset's value.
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
            ' InitVars binds the twelve fields, since InitClass does not run on this path.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Raison_SocialeColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing when the current schema has no Raison_Sociale column.
                Return Me.columnRaison_Sociale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Adresse_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Adresse_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Adresse_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Code_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode_Postal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VilleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVille
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Adresse_LivraisonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse_Livraison
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Adresse_FacturationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse_Facturation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Toujours_FacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToujours_Facturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LibreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                ' Passed to dsClients.InitClass as the child column of CLIENTS_Adresses.
                Return Me.columnCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every address, for any client and in any row state.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Memo_AdressesRow
            Get
                ' An index outside 0 to Count − 1 throws. The cast holds because every row here is
                ' built by NewRowFromBuilder.
                Return CType(Me.Rows(index),Memo_AdressesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised after the base RowChanging event, and only when a handler is attached.
        ''' </summary>
        Public Event Memo_AdressesRowChanging As Memo_AdressesRowChangeEventHandler
        
        Public Event Memo_AdressesRowChanged As Memo_AdressesRowChangeEventHandler
        
        Public Event Memo_AdressesRowDeleting As Memo_AdressesRowChangeEventHandler
        
        Public Event Memo_AdressesRowDeleted As Memo_AdressesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMemo_AdressesRow(ByVal row As Memo_AdressesRow)
            ' Accepts a row from NewMemo_AdressesRow. A row already in a table is refused.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMemo_AdressesRow( _
                    ByVal Raison_Sociale As String,  _
                    ByVal Adresse_1 As String,  _
                    ByVal Adresse_2 As String,  _
                    ByVal Adresse_3 As String,  _
                    ByVal Code_Postal As String,  _
                    ByVal Ville As String,  _
                    ByVal Pays As String,  _
                    ByVal Adresse_Livraison As String,  _
                    ByVal Adresse_Facturation As String,  _
                    ByVal Toujours_Facturer As String,  _
                    ByVal Libre As String,  _
                    ByVal parentCLIENTSRowByCLIENTS_Adresses As CLIENTSRow) As Memo_AdressesRow
            ' A detached typed row whose twelve columns start as DBNull.
            Dim rowMemo_AdressesRow As Memo_AdressesRow = CType(Me.NewRow,Memo_AdressesRow)
            ' When the parent is Nothing, CODE stays unset and the address is returned by no
            ' client.
            Dim columnValuesArray() As Object = New Object() {Raison_Sociale, Adresse_1, Adresse_2, Adresse_3, Code_Postal, Ville, Pays, Adresse_Livraison, Adresse_Facturation, Toujours_Facturer, Libre, Nothing}
            If (Not (parentCLIENTSRowByCLIENTS_Adresses) Is Nothing) Then
                ' Index 6 is CODE in CLIENTS, and index 11 is this table's CODE, the last of its
                ' twelve columns. Both depend on the column order of the two InitClass methods.
                columnValuesArray(11) = parentCLIENTSRowByCLIENTS_Adresses(6)
            End If
            ' Nothing entries leave their columns at DBNull. A call that gives only Adresse_1
            ' yields an address whose other Is...Null tests return True.
            rowMemo_AdressesRow.ItemArray = columnValuesArray
            ' Joining the table fires the typed Changing and Changed events with the Add action.
            Me.Rows.Add(rowMemo_AdressesRow)
            Return rowMemo_AdressesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The copy is made through CreateInstance with the twelve columns and no rows.
            Dim cln As Memo_AdressesDataTable = CType(MyBase.Clone,Memo_AdressesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Memo_AdressesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' The names must match InitClass exactly. A mismatch leaves the field Nothing, and the
            ' typed accessors then fail.
            Me.columnRaison_Sociale = MyBase.Columns("Raison_Sociale")
            Me.columnAdresse_1 = MyBase.Columns("Adresse_1")
            Me.columnAdresse_2 = MyBase.Columns("Adresse_2")
            Me.columnAdresse_3 = MyBase.Columns("Adresse_3")
            Me.columnCode_Postal = MyBase.Columns("Code_Postal")
            Me.columnVille = MyBase.Columns("Ville")
            Me.columnPays = MyBase.Columns("Pays")
            Me.columnAdresse_Livraison = MyBase.Columns("Adresse_Livraison")
            Me.columnAdresse_Facturation = MyBase.Columns("Adresse_Facturation")
            Me.columnToujours_Facturer = MyBase.Columns("Toujours_Facturer")
            Me.columnLibre = MyBase.Columns("Libre")
            ' CODE is bound last, as in InitClass.
            Me.columnCODE = MyBase.Columns("CODE")
        End Sub
        
        ''' <summary>
        ''' No AllowDBNull or MaxLength is set, so every column accepts DBNull and any length. CODE
        ''' is added last, at index 11, which AddMemo_AdressesRow fills by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Raison_Sociale is column 0 of the twelve.
            Me.columnRaison_Sociale = New Global.System.Data.DataColumn("Raison_Sociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaison_Sociale)
            Me.columnAdresse_1 = New Global.System.Data.DataColumn("Adresse_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse_1)
            Me.columnAdresse_2 = New Global.System.Data.DataColumn("Adresse_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse_2)
            Me.columnAdresse_3 = New Global.System.Data.DataColumn("Adresse_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse_3)
            Me.columnCode_Postal = New Global.System.Data.DataColumn("Code_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode_Postal)
            Me.columnVille = New Global.System.Data.DataColumn("Ville", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVille)
            Me.columnPays = New Global.System.Data.DataColumn("Pays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPays)
            Me.columnAdresse_Livraison = New Global.System.Data.DataColumn("Adresse_Livraison", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse_Livraison)
            Me.columnAdresse_Facturation = New Global.System.Data.DataColumn("Adresse_Facturation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse_Facturation)
            ' Toujours_Facturer, Adresse_Livraison and Adresse_Facturation are text here, while
            ' the matching CLIENTS columns are Boolean.
            Me.columnToujours_Facturer = New Global.System.Data.DataColumn("Toujours_Facturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToujours_Facturer)
            Me.columnLibre = New Global.System.Data.DataColumn("Libre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibre)
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMemo_AdressesRow() As Memo_AdressesRow
            ' The new row is detached and all DBNull until it is added.
            Return CType(Me.NewRow,Memo_AdressesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Memo_AdressesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' With this type, GetChildRows from a client returns a Memo_AdressesRow array.
            Return GetType(Memo_AdressesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first, then the typed event.
            MyBase.OnRowChanged(e)
            If (Not (Me.Memo_AdressesRowChangedEvent) Is Nothing) Then
                RaiseEvent Memo_AdressesRowChanged(Me, New Memo_AdressesRowChangeEvent(CType(e.Row,Memo_AdressesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Memo_AdressesRowChangingEvent) Is Nothing) Then
                RaiseEvent Memo_AdressesRowChanging(Me, New Memo_AdressesRowChangeEvent(CType(e.Row,Memo_AdressesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Memo_AdressesRowDeletedEvent) Is Nothing) Then
                RaiseEvent Memo_AdressesRowDeleted(Me, New Memo_AdressesRowChangeEvent(CType(e.Row,Memo_AdressesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Memo_AdressesRowDeletingEvent) Is Nothing) Then
                RaiseEvent Memo_AdressesRowDeleting(Me, New Memo_AdressesRowChangeEvent(CType(e.Row,Memo_AdressesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes outright, so the removal is not tracked as a pending deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMemo_AdressesRow(ByVal row As Memo_AdressesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same as CLIENTSDataTable.GetTypedTableSchema, with the type name of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A full dsClients is built for its namespace and schema.
            Dim ds As dsClients = New dsClients()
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
            ' Only this type name differs from the two other table classes.
            attribute2.FixedValue = "Memo_AdressesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The same whole-dataset schema is compared and registered as by the other table
            ' classes.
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
                        ' s2 is truncated for each candidate before it is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every compared byte matched.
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
            ' Added only when no registered schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CLIENTSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached at construction, so each typed accessor reaches its column without a table
        ''' lookup.
        ''' </summary>
        Private tableCLIENTS As CLIENTSDataTable
        
        ''' <summary>
        ''' Each reader is created at most once per row object, together with the flags below, and
        ''' it is kept after the load.
        ''' </summary>
        Private m_Lit_Memo_Contact As Lit_Client_Contacts
        
        ''' <summary>
        ''' The address reader. GetMemo_Adresse creates it and reads its datSortie right after
        ''' Lecture_Direct.
        ''' </summary>
        Private m_Lit_Memo_Adresses As Lit_Client_Adresses_Livraison
        
        ''' <summary>
        ''' True once the CONTACTS memo has been imported for this row object. It keeps
        ''' GetMemo_Contact from importing the same contacts twice through this object.
        ''' </summary>
        Private m_Memo_Contact_Lu As Boolean
        
        ''' <summary>
        ''' Loaded flag for the address memo, the counterpart of m_Memo_Contact_Lu. Only
        ''' GetMemo_Adresse sets it.
        ''' </summary>
        Private m_Memo_Adresses_Lu As Boolean
        
        ''' <summary>
        ''' The cast requires the row to be built by a CLIENTSDataTable through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor ties the row to the table that created it through the builder.
            MyBase.New(rb)
            Me.tableCLIENTS = CType(Me.Table,CLIENTSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE1_FACTURATION() As String
            Get
                ' Columns with AllowDBNull False have no try around the cast. A DBNull reaching
                ' one of these getters surfaces as a bare InvalidCastException, not
                ' StrongTypingException.
                Return CType(Me(Me.tableCLIENTS.ADRESSE1_FACTURATIONColumn),String)
            End Get
            Set
                ' The value goes through the row indexer, so MaxLength 40 and the no-null rule
                ' apply here as in AddCLIENTSRow.
                Me(Me.tableCLIENTS.ADRESSE1_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE2_FACTURATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.ADRESSE2_FACTURATIONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.ADRESSE2_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE3_FACTURATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.ADRESSE3_FACTURATIONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.ADRESSE3_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSES_DE_LIVRAISON() As String
            Get
                ' Memo text that GetMemo_Adresse passes to Lecture_Direct on its first run for
                ' this row object.
                Return CType(Me(Me.tableCLIENTS.ADRESSES_DE_LIVRAISONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.ADRESSES_DE_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CESSION_CREANCES() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.CESSION_CREANCESColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.CESSION_CREANCESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CLEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                ' The key that GetChildRows matches and that the child Add methods copy through
                ' index 6.
                Return CType(Me(Me.tableCLIENTS.CODEColumn),String)
            End Get
            Set
                ' Changing CODE does not change the CODE of existing contacts or addresses,
                ' because the relations carry no constraints to cascade. Those children then no
                ' longer come back from this row's child lookups.
                Me(Me.tableCLIENTS.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_BANQUE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_BANQUEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_BANQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_COMPTABLE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_COMPTABLEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_COMPTABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_GUICHET() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_GUICHETColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_GUICHETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_POSTAL_FACTURATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_POSTAL_FACTURATIONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_POSTAL_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_REGLEMENT() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_REGLEMENTColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_REGLEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_REPRESENTANT() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_REPRESENTANTColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_REPRESENTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_TVA() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_TVAColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_TVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTAIRES() As String
            Get
                Return CType(Me(Me.tableCLIENTS.COMMENTAIRESColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.COMMENTAIRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACTS() As String
            Get
                ' Memo text that GetMemo_Contact passes to Lecture_Direct. A change made after the
                ' first GetMemo_Contact call on this row object is not imported again, because the
                ' loaded flag blocks a second read.
                Return CType(Me(Me.tableCLIENTS.CONTACTSColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CONTACTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_DE_GROUPEMENT_1() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CRITERE_DE_GROUPEMENT_1Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CRITERE_DE_GROUPEMENT_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_DE_GROUPEMENT_2() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CRITERE_DE_GROUPEMENT_2Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CRITERE_DE_GROUPEMENT_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_DE_GROUPEMENT_3() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CRITERE_DE_GROUPEMENT_3Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CRITERE_DE_GROUPEMENT_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_1() As String
            Get
                Return CType(Me(Me.tableCLIENTS.DATE_1Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.DATE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_2() As String
            Get
                Return CType(Me(Me.tableCLIENTS.DATE_2Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.DATE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVERS() As String
            Get
                Return CType(Me(Me.tableCLIENTS.DIVERSColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.DIVERSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMICILIATION_1() As String
            Get
                Return CType(Me(Me.tableCLIENTS.DOMICILIATION_1Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.DOMICILIATION_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMICILIATION_2() As String
            Get
                Return CType(Me(Me.tableCLIENTS.DOMICILIATION_2Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.DOMICILIATION_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E_MAIL() As String
            Get
                Return CType(Me(Me.tableCLIENTS.E_MAILColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.E_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ECART_MARGE_DEVIS() As Short
            Get
                ' The column is Short, so values outside -32768 to 32767 cannot be stored through
                ' this property.
                Return CType(Me(Me.tableCLIENTS.ECART_MARGE_DEVISColumn),Short)
            End Get
            Set
                ' The value is a Short, so anything this property accepts fits the column.
                Me(Me.tableCLIENTS.ECART_MARGE_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EN_COURS_MAXI() As Integer
            Get
                Return CType(Me(Me.tableCLIENTS.EN_COURS_MAXIColumn),Integer)
            End Get
            Set
                Me(Me.tableCLIENTS.EN_COURS_MAXIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAG_ALERTE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.FLAG_ALERTEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.FLAG_ALERTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_COMPTE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.NUM_COMPTEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.NUM_COMPTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYS() As String
            Get
                Return CType(Me(Me.tableCLIENTS.PAYSColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.PAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROSPECT() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.PROSPECTColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.PROSPECTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAISON_SOCIALE_FACTURATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.RAISON_SOCIALE_FACTURATIONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.RAISON_SOCIALE_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_DE_COMMISSION() As Integer
            Get
                Return CType(Me(Me.tableCLIENTS.TAUX_DE_COMMISSIONColumn),Integer)
            End Get
            Set
                Me(Me.tableCLIENTS.TAUX_DE_COMMISSIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELECOPIE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.TELECOPIEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.TELECOPIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELEPHONE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.TELEPHONEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSFERE_EN_COMPTA() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.TRANSFERE_EN_COMPTAColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.TRANSFERE_EN_COMPTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VILLE_FACTURATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.VILLE_FACTURATIONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.VILLE_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_REMISE() As Double
            Get
                ' Double column. A DBNull value makes the cast throw InvalidCastException.
                Return CType(Me(Me.tableCLIENTS.TAUX_REMISEColumn),Double)
            End Get
            Set
                Me(Me.tableCLIENTS.TAUX_REMISEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIRET() As String
            Get
                Return CType(Me(Me.tableCLIENTS.SIRETColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.SIRETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OCTROI() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.OCTROIColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.OCTROIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTC() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.TTCColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.TTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPTE_IMPUTATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.COMPTE_IMPUTATIONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.COMPTE_IMPUTATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_FACTURATION() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.ADRESSE_FACTURATIONColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.ADRESSE_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_TOUJOURS_FACTURER() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.ADRESSE_TOUJOURS_FACTURERColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.ADRESSE_TOUJOURS_FACTURERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_LIVRAISON() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.ADRESSE_LIVRAISONColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.ADRESSE_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_TRANSFERER() As Boolean
            Get
                Try 
                    ' A_TRANSFERER allows DBNull. Casting a DBNull fails, and the failure is
                    ' rethrown as StrongTypingException with the cast error inside. Test
                    ' IsA_TRANSFERERNull first.
                    Return CType(Me(Me.tableCLIENTS.A_TRANSFERERColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A_TRANSFERER' dans la table 'CLIENTS' est DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Boolean always stores a value. SetA_TRANSFERERNull is the way back
                ' to DBNull.
                Me(Me.tableCLIENTS.A_TRANSFERERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_PAYS() As String
            Get
                Try 
                    ' CODE_PAYS allows DBNull. Read it only after IsCODE_PAYSNull returns False,
                    ' or the cast failure surfaces as StrongTypingException.
                    Return CType(Me(Me.tableCLIENTS.CODE_PAYSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CODE_PAYS' dans la table 'CLIENTS' est DBNull.", e)
                End Try
            End Get
            Set
                ' Stored as given, up to the 5-character limit. SetCODE_PAYSNull returns it to
                ' DBNull.
                Me(Me.tableCLIENTS.CODE_PAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_TRANSFERERNull() As Boolean
            ' True for DBNull, the only case in which the A_TRANSFERER getter throws.
            Return Me.IsNull(Me.tableCLIENTS.A_TRANSFERERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_TRANSFERERNull()
            ' Convert.DBNull is the same object as DBNull.Value.
            Me(Me.tableCLIENTS.A_TRANSFERERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODE_PAYSNull() As Boolean
            ' Call this before reading CODE_PAYS to avoid StrongTypingException.
            Return Me.IsNull(Me.tableCLIENTS.CODE_PAYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODE_PAYSNull()
            Me(Me.tableCLIENTS.CODE_PAYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns only rows already present in Memo_Contacts. Unlike GetMemo_Contact, it never
        ''' reads the CONTACTS memo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMemo_ContactsRows() As Memo_ContactsRow()
            ' The relation is looked up by name on each call, so this works even when the
            ' dsClients relation fields are Nothing.
            If (Me.Table.ChildRelations("CLIENTS_Contacts") Is Nothing) Then
                ' An upper bound of -1 gives an empty array, so callers get zero rows rather than
                ' Nothing when the relation has been removed.
                Return New Memo_ContactsRow(-1) {}
            Else
                ' The cast to Memo_ContactsRow() holds because GetChildRows builds its array
                ' through the child table's GetRowType.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CLIENTS_Contacts")),Memo_ContactsRow())
            End If
        End Function
        
        ''' <summary>
        ''' Returns only addresses already in Memo_Adresses and never reads the
        ''' ADRESSES_DE_LIVRAISON memo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMemo_AdressesRows() As Memo_AdressesRow()
            ' Checked by name, as in GetMemo_ContactsRows.
            If (Me.Table.ChildRelations("CLIENTS_Adresses") Is Nothing) Then
                ' An empty array, not Nothing, when the relation is missing.
                Return New Memo_AdressesRow(-1) {}
            Else
                ' The cast holds because Memo_AdressesDataTable reports Memo_AdressesRow as its
                ' row type.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CLIENTS_Adresses")),Memo_AdressesRow())
            End If
        End Function
        
        ''' <summary>
        ''' Loads the contacts held in the CONTACTS memo into Memo_Contacts the first time it is
        ''' called on this row object, then returns the contact rows linked to this client through
        ''' CLIENTS_Contacts.
        ''' </summary>
        Public Function GetMemo_Contact() As Memo_ContactsRow()
            ' The loaded flag is a plain field of this row object, not a column. It is not
            ' serialized, and a row produced by Clone, Copy, Merge or deserialization starts with
            ' it False, so the memo is imported again for that row.
            If Not m_Memo_Contact_Lu Then
                ' A new reader is made each time the import runs, including a retry after a
                ' failure, and it replaces any earlier one in the field.
                m_Lit_Memo_Contact = New Lit_Client_Contacts
                ' CONTACTS and CODE are non-nullable columns read through typed getters without a
                ' try. A DBNull in either throws InvalidCastException here, before anything is
                ' imported.
                m_Lit_Memo_Contact.Lecture_Direct(CONTACTS, True, CODE)
                ' datSortie is read right after Lecture_Direct, and its rows are imported one at a
                ' time.
                For Each l_Resultat As Data.DataRow In m_Lit_Memo_Contact.datSortie.Rows
                    ' The relation is looked up by name with no check, so this line throws if
                    ' CLIENTS_Contacts is absent. GetMemo_ContactsRows returns an empty array in
                    ' that case instead. ImportRow keeps each source row's RowState and original
                    ' values, so imported contacts are not necessarily marked Added.
                    Me.Table.ChildRelations("CLIENTS_Contacts").ChildTable.ImportRow(l_Resultat)
                Next
                ' The flag is set only after every row has been imported. If Lecture_Direct or an
                ' import throws, it stays False and the next call reads the memo again, appending
                ' to any rows imported before the failure.
                m_Memo_Contact_Lu = True
            End If
            ' Only rows whose CODE matches this client's CODE are returned. Imported rows with
            ' another or a null CODE stay in Memo_Contacts but never come back from this call.
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CLIENTS_Contacts")), Memo_ContactsRow())
        End Function
        
        ''' <summary>
        ''' Same scheme as GetMemo_Contact, for the ADRESSES_DE_LIVRAISON memo and the Memo_Adresses
        ''' table through CLIENTS_Adresses.
        ''' </summary>
        Public Function GetMemo_Adresse() As Memo_AdressesRow()
            ' The flag is per row object, not a column. Copies and deserialized rows start False
            ' and import again.
            If Not m_Memo_Adresses_Lu Then
                ' A new reader is made each time the import runs, including a retry after a
                ' failure.
                m_Lit_Memo_Adresses = New Lit_Client_Adresses_Livraison
                ' ADRESSES_DE_LIVRAISON and CODE are non-nullable columns read without a try. A
                ' DBNull in either throws InvalidCastException before anything is imported.
                m_Lit_Memo_Adresses.Lecture_Direct(ADRESSES_DE_LIVRAISON, True, CODE)
                ' datSortie is read right after Lecture_Direct, and each of its rows is imported
                ' into the child table of CLIENTS_Adresses.
                For Each l_Resultat As Data.DataRow In m_Lit_Memo_Adresses.datSortie.Rows
                    ' This throws if CLIENTS_Adresses is absent, since the lookup is unchecked.
                    ' Each import appends with the source RowState kept, and existing rows are not
                    ' checked for.
                    Me.Table.ChildRelations("CLIENTS_Adresses").ChildTable.ImportRow(l_Resultat)
                Next
                ' The flag is set only after the whole import. After a failure the next call reads
                ' the memo again.
                m_Memo_Adresses_Lu = True
            End If
            ' Only rows whose CODE equals this client's CODE are returned, however many rows the
            ' import added.
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CLIENTS_Adresses")), Memo_AdressesRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Memo_ContactsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' One contact of a client, linked by CODE to CLIENTS.CODE.
        ''' </summary>
        Private tableMemo_Contacts As Memo_ContactsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the row to be built by a Memo_ContactsDataTable through
            ' NewRowFromBuilder.
            Me.tableMemo_Contacts = CType(Me.Table,Memo_ContactsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Civilité() As String
            Get
                ' Every column of this table allows DBNull. A DBNull value is rethrown as
                ' StrongTypingException, so test IsCivilitéNull first.
                Try 
                    Return CType(Me(Me.tableMemo_Contacts.CivilitéColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Civilité' dans la table 'Memo_Contacts' est DBNull.", e)
                End Try
            End Get
            Set
                ' No MaxLength is set on this table, so a value of any length is stored.
                Me(Me.tableMemo_Contacts.CivilitéColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nom() As String
            Get
                Try 
                    ' Same DBNull rule as Civilité. IsNomNull tells beforehand.
                    Return CType(Me(Me.tableMemo_Contacts.NomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Nom' dans la table 'Memo_Contacts' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Contacts.NomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_Contacts.TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Telephone' dans la table 'Memo_Contacts' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Contacts.TelephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telecopie() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_Contacts.TelecopieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Telecopie' dans la table 'Memo_Contacts' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Contacts.TelecopieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Portable() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_Contacts.PortableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Portable' dans la table 'Memo_Contacts' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Contacts.PortableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    ' Email has no length limit here, unlike CLIENTS.E_MAIL at 60 characters.
                    Return CType(Me(Me.tableMemo_Contacts.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Email' dans la table 'Memo_Contacts' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Contacts.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remarques() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_Contacts.RemarquesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Remarques' dans la table 'Memo_Contacts' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Contacts.RemarquesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Libre() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_Contacts.LibreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Libre' dans la table 'Memo_Contacts' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Contacts.LibreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Try 
                    ' CODE may be DBNull, for example when the row was added without a parent.
                    ' Test IsCODENull before reading.
                    Return CType(Me(Me.tableMemo_Contacts.CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CODE' dans la table 'Memo_Contacts' est DBNull.", e)
                End Try
            End Get
            Set
                ' Setting CODE directly relinks the contact. The client whose CODE equals the new
                ' value will return it from GetChildRows.
                Me(Me.tableMemo_Contacts.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLIENTSRow() As CLIENTSRow
            Get
                ' The client is found by this row's CODE, and Nothing comes back when no client
                ' has it. CODE is not unique in CLIENTS, so GetParentRow throws when several
                ' clients share it.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CLIENTS_Contacts")),CLIENTSRow)
            End Get
            Set
                ' SetParentRow copies the client's CODE into this row's CODE. The client must be a
                ' row of this dataset's CLIENTS table.
                Me.SetParentRow(value, Me.Table.ParentRelations("CLIENTS_Contacts"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCivilitéNull() As Boolean
            ' True when Civilité is DBNull, for example after AddMemo_ContactsRow was given
            ' Nothing for it.
            Return Me.IsNull(Me.tableMemo_Contacts.CivilitéColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCivilitéNull()
            ' Stores DBNull, which every column of this table allows.
            Me(Me.tableMemo_Contacts.CivilitéColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Contacts.NomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomNull()
            Me(Me.tableMemo_Contacts.NomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelephoneNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Contacts.TelephoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelephoneNull()
            Me(Me.tableMemo_Contacts.TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelecopieNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Contacts.TelecopieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelecopieNull()
            Me(Me.tableMemo_Contacts.TelecopieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPortableNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Contacts.PortableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPortableNull()
            Me(Me.tableMemo_Contacts.PortableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Contacts.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableMemo_Contacts.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarquesNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Contacts.RemarquesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarquesNull()
            Me(Me.tableMemo_Contacts.RemarquesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLibreNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Contacts.LibreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLibreNull()
            Me(Me.tableMemo_Contacts.LibreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODENull() As Boolean
            ' True for a contact added without a parent. No client's GetChildRows returns it.
            Return Me.IsNull(Me.tableMemo_Contacts.CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODENull()
            ' A DBNull CODE detaches the contact from every client without removing it from the
            ' table.
            Me(Me.tableMemo_Contacts.CODEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Memo_AdressesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' One delivery address of a client, linked by CODE to CLIENTS.CODE.
        ''' </summary>
        Private tableMemo_Adresses As Memo_AdressesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the row to be built by a Memo_AdressesDataTable through
            ' NewRowFromBuilder.
            Me.tableMemo_Adresses = CType(Me.Table,Memo_AdressesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Raison_Sociale() As String
            Get
                Try 
                    ' Every column of this table allows DBNull. A DBNull value is rethrown as
                    ' StrongTypingException, so test IsRaison_SocialeNull first.
                    Return CType(Me(Me.tableMemo_Adresses.Raison_SocialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Raison_Sociale' dans la table 'Memo_Adresses' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                ' A value of any length is stored, since no MaxLength is set.
                Me(Me.tableMemo_Adresses.Raison_SocialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adresse_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_Adresses.Adresse_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Adresse_1' dans la table 'Memo_Adresses' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Adresses.Adresse_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adresse_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_Adresses.Adresse_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Adresse_2' dans la table 'Memo_Adresses' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Adresses.Adresse_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adresse_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_Adresses.Adresse_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Adresse_3' dans la table 'Memo_Adresses' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Adresses.Adresse_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code_Postal() As String
            Get
                Try 
                    ' Code_Postal has no length limit, unlike CLIENTS.CODE_POSTAL_FACTURATION at 5
                    ' characters.
                    Return CType(Me(Me.tableMemo_Adresses.Code_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Code_Postal' dans la table 'Memo_Adresses' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Adresses.Code_PostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ville() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_Adresses.VilleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Ville' dans la table 'Memo_Adresses' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Adresses.VilleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pays() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_Adresses.PaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pays' dans la table 'Memo_Adresses' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Adresses.PaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adresse_Livraison() As String
            Get
                Try 
                    ' A text value. Nothing converts it to or from the Boolean of
                    ' CLIENTS.ADRESSE_LIVRAISON.
                    Return CType(Me(Me.tableMemo_Adresses.Adresse_LivraisonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Adresse_Livraison' dans la table 'Memo_Adresses' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Adresses.Adresse_LivraisonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adresse_Facturation() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_Adresses.Adresse_FacturationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Adresse_Facturation' dans la table 'Memo_Adresses' e"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Adresses.Adresse_FacturationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Toujours_Facturer() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_Adresses.Toujours_FacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Toujours_Facturer' dans la table 'Memo_Adresses' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Adresses.Toujours_FacturerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Libre() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_Adresses.LibreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Libre' dans la table 'Memo_Adresses' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_Adresses.LibreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Try 
                    ' CODE may be DBNull when the address was added without a parent. Test
                    ' IsCODENull before reading.
                    Return CType(Me(Me.tableMemo_Adresses.CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CODE' dans la table 'Memo_Adresses' est DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning CODE relinks the address to whichever client has that CODE.
                Me(Me.tableMemo_Adresses.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLIENTSRow() As CLIENTSRow
            Get
                ' Returns Nothing when no client has this CODE. GetParentRow throws when several
                ' clients share it, because CLIENTS.CODE carries no unique constraint.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CLIENTS_Adresses")),CLIENTSRow)
            End Get
            Set
                ' The client's CODE is copied into this address's CODE, and the client must belong
                ' to this dataset's CLIENTS table.
                Me.SetParentRow(value, Me.Table.ParentRelations("CLIENTS_Adresses"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaison_SocialeNull() As Boolean
            ' True when Raison_Sociale is DBNull.
            Return Me.IsNull(Me.tableMemo_Adresses.Raison_SocialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaison_SocialeNull()
            Me(Me.tableMemo_Adresses.Raison_SocialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresse_1Null() As Boolean
            Return Me.IsNull(Me.tableMemo_Adresses.Adresse_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresse_1Null()
            Me(Me.tableMemo_Adresses.Adresse_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresse_2Null() As Boolean
            Return Me.IsNull(Me.tableMemo_Adresses.Adresse_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresse_2Null()
            Me(Me.tableMemo_Adresses.Adresse_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresse_3Null() As Boolean
            Return Me.IsNull(Me.tableMemo_Adresses.Adresse_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresse_3Null()
            Me(Me.tableMemo_Adresses.Adresse_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCode_PostalNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Adresses.Code_PostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCode_PostalNull()
            Me(Me.tableMemo_Adresses.Code_PostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVilleNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Adresses.VilleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVilleNull()
            Me(Me.tableMemo_Adresses.VilleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaysNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Adresses.PaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaysNull()
            Me(Me.tableMemo_Adresses.PaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresse_LivraisonNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Adresses.Adresse_LivraisonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresse_LivraisonNull()
            Me(Me.tableMemo_Adresses.Adresse_LivraisonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresse_FacturationNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Adresses.Adresse_FacturationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresse_FacturationNull()
            Me(Me.tableMemo_Adresses.Adresse_FacturationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToujours_FacturerNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Adresses.Toujours_FacturerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToujours_FacturerNull()
            Me(Me.tableMemo_Adresses.Toujours_FacturerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLibreNull() As Boolean
            Return Me.IsNull(Me.tableMemo_Adresses.LibreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLibreNull()
            Me(Me.tableMemo_Adresses.LibreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODENull() As Boolean
            ' True for an address added without a parent, which no client returns.
            Return Me.IsNull(Me.tableMemo_Adresses.CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODENull()
            ' A DBNull CODE keeps the row in Memo_Adresses but links it to no client.
            Me(Me.tableMemo_Adresses.CODEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CLIENTSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries the typed row and the action passed by the table's OnRow... overrides.
        ''' </summary>
        Private eventRow As CLIENTSRow
        
        ''' <summary>
        ''' The DataRowAction from the base event, such as Add for a new row or Change for an edited
        ''' one.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CLIENTSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the reference passed in, so Row gives the live row, not a snapshot of its
            ' values.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CLIENTSRow
            Get
                ' The same row object the table raised the event for.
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Memo_ContactsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries the typed contact row and the action from Memo_ContactsDataTable's OnRow...
        ''' overrides.
        ''' </summary>
        Private eventRow As Memo_ContactsRow
        
        ''' <summary>
        ''' The DataRowAction taken from the base event argument by the table's OnRow... overrides.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Memo_ContactsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the reference passed in, so Row gives the live contact row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Memo_ContactsRow
            Get
                ' The same contact row the table raised the event for.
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Memo_AdressesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries the typed address row and the action from Memo_AdressesDataTable's OnRow...
        ''' overrides.
        ''' </summary>
        Private eventRow As Memo_AdressesRow
        
        ''' <summary>
        ''' The DataRowAction taken from the base event argument by the table's OnRow... overrides.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Memo_AdressesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the reference passed in, so Row gives the live address row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Memo_AdressesRow
            Get
                ' The same address row the table raised the event for.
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
