' Defines a typed DataSet that holds one table, crmk_unite_plus, with four columns, along with the
' typed row class and the row-change event argument class for that table. Construction and
' deserialization both end with the table registered in the base Tables collection and its column
' fields cached through InitVars. A SchemaChanged handler re-caches those fields whenever a table
' or relation is removed. Rows come from the table's NewRowFromBuilder, so each row is a
' crmk_unite_plusRow whose properties read and write through the cached columns. Schema provider
' methods let XML serialization describe both the set and the table; they add the set's schema to
' a schema set unless a schema already in that namespace passes a byte-by-byte comparison with it.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dscrmk_unite_plus"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dscrmk_unite_plus
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle to the table inside MyBase.Tables. InitClass and InitVars reassign it, and it
    ''' is Nothing if a deserialized schema had no table of that name.
    ''' </summary>
    Private tablecrmk_unite_plus As crmk_unite_plusDataTable
    
    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. It starts as IncludeSchema and
    ''' InitClass sets the same value again.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the schema from scratch between BeginInit and EndInit, so the table and its columns
    ''' are added as one initialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table. SchemaChanged acts on
        ' removals only, so adding the table during setup never re-runs InitVars.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema so the table is the typed class, then
    ''' loads the data into it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base constructor not to build the schema itself; the branches
        ' below build it.
        MyBase.New(info, context, false)
        ' On the binary path, InitVars(false) only re-fetches the table reference without
        ' re-caching column fields. The table's own serialization constructor does that caching
        ' through its InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path reads the schema text stored under the key XmlSchema. The mode check below
        ' decides whether that schema is rebuilt into the typed table or read straight into this
        ' set.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The schema is loaded into a plain DataSet first. Only its table's settings are
            ' copied into a new typed table, so the typed class, not a plain DataTable, ends up
            ' holding the columns.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("crmk_unite_plus")) Is Nothing) Then
                ' The copy constructor copies table-level settings only and no columns. The Merge
                ' below supplies the columns.
                MyBase.Tables.Add(New crmk_unite_plusDataTable(ds.Tables("crmk_unite_plus")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges false and MissingSchemaAction.Add brings the columns, and
            ' any other tables, from ds into this set. It must come after the typed table is
            ' added, so the columns land in that table rather than in a plain one.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Caches the column references that Merge has just created.
            Me.InitVars
        Else
            ' In ExcludeSchema mode the schema text is read directly into this set.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized data last, once a schema exists to receive it.
        Me.GetSerializationData(info, context)
        ' Attached at the end so the schema rebuild above never triggers InitVars partway through.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed accessor for the single table. It returns the cached field, which can be Nothing after
    ''' deserialization if the schema lacked the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property crmk_unite_plus() As crmk_unite_plusDataTable
        Get
            Return Me.tablecrmk_unite_plus
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden to keep the mode in this class's own field. Clone copies this field to the copy
    ''' explicitly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadowed only to hide the collection from designer serialization; it still returns the base
    ''' collection unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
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
    
    ''' <summary>
    ''' Called by the base class when it needs the typed schema. It rebuilds the table and columns
    ''' as the parameterless constructor does, but does not attach SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type. The copy's cached table
    ''' field must therefore be re-bound with InitVars before use, and the mode is copied across
    ''' from this instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_unite_plus = CType(MyBase.Clone,dscrmk_unite_plus)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps designers from persisting the Tables collection, since InitClass
    ''' recreates it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, but for Relations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' XML read path for the set. It mirrors the deserialization constructor, except that the
    ''' reader carries the data as well as the schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the table built by the constructor. Without it, adding a second table
            ' named crmk_unite_plus below would fail as a duplicate name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ds.ReadXml loads both the schema and the rows, and the Merge below carries those
            ' rows into the typed table.
            ds.ReadXml(reader)
            If (Not (ds.Tables("crmk_unite_plus")) Is Nothing) Then
                MyBase.Tables.Add(New crmk_unite_plusDataTable(ds.Tables("crmk_unite_plus")))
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
            ' In ExcludeSchema mode the reader's content goes straight into the existing typed
            ' schema. Afterwards the field references are re-cached.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the set's schema as an XmlSchema by writing it to memory and parsing it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream so XmlSchema.Read starts at the first byte. Otherwise it would start
        ' at the end, where the writer left it.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Re-caches both the table reference and its column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name and casts it. The result is Nothing if no such table exists, and
    ''' the cast throws if a plain DataTable has that name. With initTable False, the column fields
    ''' are left as they are.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecrmk_unite_plus = CType(MyBase.Tables("crmk_unite_plus"),crmk_unite_plusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecrmk_unite_plus) Is Nothing) Then
                Me.tablecrmk_unite_plus.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the set-level name, prefix, namespace and constraint flag, then creates and registers
    ''' the one typed table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_unite_plus"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_unite_plus.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecrmk_unite_plus = New crmk_unite_plusDataTable()
        ' A fresh table instance is needed on each call, because a DataTable can belong to only
        ' one DataSet.
        MyBase.Tables.Add(Me.tablecrmk_unite_plus)
    End Sub
    
    ''' <summary>
    ''' Keeps designers from persisting the crmk_unite_plus property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecrmk_unite_plus() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Runs only for removals. After a removal, InitVars looks the table up again, so the
    ''' crmk_unite_plus property returns Nothing instead of a detached table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named by XmlSchemaProviderAttribute on the class. It returns a complex type whose content is
    ''' a single any element in the set's namespace, and it makes sure xs can resolve that
    ''' namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the full schema.
        Dim ds As dscrmk_unite_plus = New dscrmk_unite_plus()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The comparison runs only when xs already holds schemas for the same target namespace.
        ' Otherwise the code goes straight to the Add below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The set's own schema is serialized once into s1. Each existing candidate is
                ' written into s2, which SetLength(0) clears first, and then compared.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Comparing lengths first rules out unequal schemas cheaply. For example, a
                    ' 1200-byte s1 against a 1180-byte s2 skips the byte loop entirely.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams are rewound above and then read in step, one byte at a
                        ' time, while the bytes agree.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match. The type is returned at once,
                        ' and dsSchema is not added a second time.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on every path, including the early Return, so both memory streams are
                ' closed.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was new or no candidate matched. The set's schema is added so
        ' the any element can be resolved.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events on the table.
    ''' </summary>
    Public Delegate Sub crmk_unite_plusRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_unite_plusRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class crmk_unite_plusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references. InitClass sets them for a new table, and InitVars sets them
        ''' after a clone or deserialization.
        ''' </summary>
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_unite_plus As Global.System.Data.DataColumn
        
        Private columnlib_unite_plus As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, so the columns are built on an already named table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_unite_plus"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from a table read out of a schema, but never its columns or rows. The
        ''' source table must belong to a DataSet, because table.DataSet is read here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source overrides its
            ' set's value. Otherwise this table keeps inheriting them from whichever set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, not by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base restores the columns and rows, and InitVars then re-binds the cached column
        ''' fields to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the cached fields, which stay Nothing until InitClass or
        ''' InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_envColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_env
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_unite_plusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_unite_plus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_unite_plusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_unite_plus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_maj_recordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_maj_record
            End Get
        End Property
        
        ''' <summary>
        ''' Equals Rows.Count, which also counts rows marked Deleted until their changes are
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the index to the typed row. An index outside 0 to Count minus 1 throws
        ''' from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As crmk_unite_plusRow
            Get
                Return CType(Me.Rows(index),crmk_unite_plusRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, after the base handlers
        ''' have run.
        ''' </summary>
        Public Event crmk_unite_plusRowChanging As crmk_unite_plusRowChangeEventHandler
        
        Public Event crmk_unite_plusRowChanged As crmk_unite_plusRowChangeEventHandler
        
        Public Event crmk_unite_plusRowDeleting As crmk_unite_plusRowChangeEventHandler
        
        Public Event crmk_unite_plusRowDeleted As crmk_unite_plusRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from this table's Newcrmk_unite_plusRow, because Rows.Add rejects a
        ''' row created by another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_unite_plusRow(ByVal row As crmk_unite_plusRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed by position, so the array order must match the column order built in
        ''' InitClass: id_env, cod_unite_plus, lib_unite_plus, date_maj_record.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_unite_plusRow(ByVal id_env As Byte, ByVal cod_unite_plus As String, ByVal lib_unite_plus As String, ByVal date_maj_record As Date) As crmk_unite_plusRow
            Dim rowcrmk_unite_plusRow As crmk_unite_plusRow = CType(Me.NewRow,crmk_unite_plusRow)
            Dim columnValuesArray() As Object = New Object() {id_env, cod_unite_plus, lib_unite_plus, date_maj_record}
            ' Setting ItemArray checks each value against its column before the row is added. For
            ' example, a 4-character cod_unite_plus exceeds MaxLength 3 and throws.
            rowcrmk_unite_plusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_unite_plusRow)
            Return rowcrmk_unite_plusRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, so items come back typed as DataRow and callers cast them to
        ''' crmk_unite_plusRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the columns, and InitVars re-binds the copy's cached fields to
        ''' those columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_unite_plusDataTable = CType(MyBase.Clone,crmk_unite_plusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this method, so their results are instances of the typed
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_unite_plusDataTable()
        End Function
        
        ''' <summary>
        ''' Columns are found by name, and a name that is missing leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_unite_plus = MyBase.Columns("cod_unite_plus")
            Me.columnlib_unite_plus = MyBase.Columns("lib_unite_plus")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        ''' <summary>
        ''' Creates the four typed columns in the order Addcrmk_unite_plusRow relies on, then sets
        ''' their constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_unite_plus = New Global.System.Data.DataColumn("cod_unite_plus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_unite_plus)
            Me.columnlib_unite_plus = New Global.System.Data.DataColumn("lib_unite_plus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_unite_plus)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            ' Only date_maj_record stays nullable, which is why the row class has null helpers for
            ' that column alone.
            Me.columnid_env.AllowDBNull = false
            Me.columncod_unite_plus.AllowDBNull = false
            ' MaxLength limits string values: cod_unite_plus accepts at most 3 characters and
            ' lib_unite_plus at most 50.
            Me.columncod_unite_plus.MaxLength = 3
            Me.columnlib_unite_plus.AllowDBNull = false
            Me.columnlib_unite_plus.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row, which joins the table only when passed to
        ''' Addcrmk_unite_plusRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_unite_plusRow() As crmk_unite_plusRow
            Return CType(Me.NewRow,crmk_unite_plusRow)
        End Function
        
        ''' <summary>
        ''' Makes every NewRow call return a crmk_unite_plusRow, which all the CType casts in this
        ''' class rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_unite_plusRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_unite_plusRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so subscribers to the plain RowChanged event fire before
        ''' the typed event. The typed event is raised, and its argument allocated, only when it has
        ''' subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.crmk_unite_plusRowChangedEvent) Is Nothing) Then
                RaiseEvent crmk_unite_plusRowChanged(Me, New crmk_unite_plusRowChangeEvent(CType(e.Row,crmk_unite_plusRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, for changes that are about to be applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.crmk_unite_plusRowChangingEvent) Is Nothing) Then
                RaiseEvent crmk_unite_plusRowChanging(Me, New crmk_unite_plusRowChangeEvent(CType(e.Row,crmk_unite_plusRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, raised after a row has been deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.crmk_unite_plusRowDeletedEvent) Is Nothing) Then
                RaiseEvent crmk_unite_plusRowDeleted(Me, New crmk_unite_plusRowChangeEvent(CType(e.Row,crmk_unite_plusRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, raised before a row is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.crmk_unite_plusRowDeletingEvent) Is Nothing) Then
                RaiseEvent crmk_unite_plusRowDeleting(Me, New crmk_unite_plusRowChangeEvent(CType(e.Row,crmk_unite_plusRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely, unlike row.Delete, which only marks
        ''' it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_unite_plusRow(ByVal row As crmk_unite_plusRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds a complex type made of any number of XML Schema elements followed by exactly one
        ''' diffgram element. Two fixed attributes name the set's namespace and the table type. The
        ''' set's schema is then added to xs using the same comparison as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dscrmk_unite_plus = New dscrmk_unite_plus()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make the first any element optional and
            ' unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            ' Lax processing validates matching content when a schema for it is known and skips it
            ' otherwise.
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "crmk_unite_plusDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class crmk_unite_plusRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, captured once from the builder so each property can reach its
        ''' cached columns.
        ''' </summary>
        Private tablecrmk_unite_plus As crmk_unite_plusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_unite_plus = CType(Me.Table,crmk_unite_plusDataTable)
        End Sub
        
        ''' <summary>
        ''' Has no DBNull check because the column disallows null. Reading the property on a new row
        ''' before a value is set still throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_unite_plus.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_unite_plus.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_unite_plus() As String
            Get
                Return CType(Me(Me.tablecrmk_unite_plus.cod_unite_plusColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_unite_plus.cod_unite_plusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_unite_plus() As String
            Get
                Return CType(Me(Me.tablecrmk_unite_plus.lib_unite_plusColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_unite_plus.lib_unite_plusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter turns the InvalidCastException caused by a DBNull value into a
        ''' StrongTypingException whose message says the column is DBNull. Callers should check
        ''' Isdate_maj_recordNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_unite_plus.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_unite_plus' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_unite_plus.date_maj_recordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdate_maj_recordNull() As Boolean
            Return Me.IsNull(Me.tablecrmk_unite_plus.date_maj_recordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdate_maj_recordNull()
            ' Writing DBNull is accepted only because this column keeps the default AllowDBNull.
            Me(Me.tablecrmk_unite_plus.date_maj_recordColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class crmk_unite_plusRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once by the constructor and exposed read-only through Row and Action.
        ''' </summary>
        Private eventRow As crmk_unite_plusRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_unite_plusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_unite_plusRow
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
