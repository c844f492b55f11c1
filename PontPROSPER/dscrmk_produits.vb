' Defines an in-memory DataSet holding one table, crmk_produit, whose four columns are a byte id,
' a product code of up to 15 characters, a label of up to 50 characters and an optional update
' date, together with typed row and event-argument classes. The outer class builds the table in
' InitClass, caches a typed reference to it, and refreshes that reference through InitVars after
' deserialization, merging, cloning or table removal. Deserialization reads either binary
' serialization info or XML; when the schema travels with the data, a plain DataSet reads it
' first, its table is rebuilt as the typed class, and the data is merged in. Typed rows reach
' their values through the table's cached column fields, so those caches must be set before any
' row accessor is used. Static schema-provider methods publish the dataset schema into an
' XmlSchemaSet and skip it when a byte-identical copy is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dscrmk_produits"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dscrmk_produits
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed reference to the single table. InitClass sets it on construction and InitVars re-reads
    ''' it from Tables afterwards, so it becomes Nothing once the table is removed.
    ''' </summary>
    Private tablecrmk_produit As crmk_produitDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema. InitClass assigns the same value again, and Clone copies it to the
    ''' copy because it lives only in this private field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' InitClass adds the typed table while initialization is in progress. The handlers are
        ' attached only afterwards, so that first Add does not reach SchemaChanged, which reacts
        ' only to removals anyway.
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary-serialized data already carries the tables, so only the cached table reference is
        ' re-read. InitVars(False) leaves the column caches alone, because the table's own
        ' serialization constructor sets them.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' For XML-based serialization the schema arrives as a string stored under the XmlSchema
        ' key.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first read into a plain DataSet, so the crmk_produit
        ' table can be recreated as the typed class. Adding the untyped table directly would make
        ' the casts in InitVars and in the row accessors fail.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table made from the schema copy starts without columns. The Merge below,
            ' with MissingSchemaAction.Add, supplies them, and InitVars then caches them.
            If Not (ds.Tables("crmk_produit") Is Nothing) Then
                MyBase.Tables.Add(New crmk_produitDataTable(ds.Tables("crmk_produit")))
            End If
            ' Dataset-level settings are taken from the schema copy, so this instance matches the
            ' serialized one in name, namespace, locale, case sensitivity and constraint
            ' enforcement.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False copies any missing schema from the copy into this
            ' instance. InitVars then re-reads both the table reference and its column references.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' In other modes the schema is read straight into this instance.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded from the serialization info only after the schema is in place,
        ' because the data needs its tables and columns to exist.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property crmk_produit() As crmk_produitDataTable
        Get
            Return Me.tablecrmk_produit
        End Get
    End Property
    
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
    ''' Hidden from designer serialization. Together with ShouldSerializeTables returning False,
    ''' this keeps the table collection from being persisted as content.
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
    ''' Repeats the constructor's table setup but attaches no schema-change handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema into a new instance of this class. The copy's cached
        ' table field must then be refreshed by InitVars before it is used.
        Dim cln As dscrmk_produits = CType(MyBase.Clone,dscrmk_produits)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer serialization from writing out the table collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer serialization from writing out the relation collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Runs when this DataSet is read through XML serialization. With IncludeSchema the
        ' contents are rebuilt from a plain DataSet, in the same way as in the serialization
        ' constructor.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the current tables, so the typed table added below does not clash by
            ' name. The removal fires SchemaChanged, which clears the cached reference until
            ' InitVars runs at the end.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' ReadXml on the plain DataSet loads both the inline schema and the rows.
            ds.ReadXml(reader)
            If Not (ds.Tables("crmk_produit") Is Nothing) Then
                MyBase.Tables.Add(New crmk_produitDataTable(ds.Tables("crmk_produit")))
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
            ' Otherwise the XML is read into the existing typed table, and the caches are
            ' refreshed afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing, or the XmlTextReader would start at the end
        ' and find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' Refreshes both the dataset's table reference and that table's column references.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' If no table has this name the field becomes Nothing. A table with this name that is not
        ' the typed class makes the cast throw.
        Me.tablecrmk_produit = CType(MyBase.Tables("crmk_produit"),crmk_produitDataTable)
        ' Passing False skips the column refresh, which the binary deserialization path relies on.
        If (initTable = true) Then
            If Not (Me.tablecrmk_produit Is Nothing) Then
                Me.tablecrmk_produit.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' The namespace set here is also used by both schema-provider methods, for their wildcard
        ' and fixed namespace attribute.
        Me.DataSetName = "dscrmk_produits"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_produits.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The new typed table creates its four columns in its own InitClass before it is added.
        Me.tablecrmk_produit = New crmk_produitDataTable
        MyBase.Tables.Add(Me.tablecrmk_produit)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecrmk_produit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter here. After a table is removed, InitVars resets the cached field to
        ' whatever table now has the name, or to Nothing, so a detached table is never used.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is created only to obtain its namespace and its serialized schema.
        Dim ds As dscrmk_produits = New dscrmk_produits
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        ' The returned type is a sequence with one wildcard element in the dataset namespace; the
        ' full schema itself goes into xs.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already holds schemas for this target namespace, each one is written out and
        ' compared byte for byte with this schema. An identical one means nothing needs to be
        ' added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 clears the previous candidate before the next one is written.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first, so the byte-by-byte loop runs only on schemas of
                    ' equal size.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop stops at the first differing byte, and reaching the end of s1
                        ' means every byte matched. For example, two 1200-byte schemas that differ
                        ' at index 40 leave Position at 41, so the next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed even when the method returns early from inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs had no schema for the namespace, or when every schema in it differed
        ' from this one.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events.
    ''' </summary>
    Public Delegate Sub crmk_produitRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_produitRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class crmk_produitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are set by InitClass on construction and re-read by InitVars after
        ''' cloning or deserialization. The row accessors depend on them being current.
        ''' </summary>
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_produit As Global.System.Data.DataColumn
        
        Private columnlib_produit As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name must match the one the dataset's InitVars looks up.
            Me.TableName = "crmk_produit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its own DataSet, so otherwise they are inherited from the DataSet this
            ' table joins. The source table must belong to a DataSet, because table.DataSet is
            ' read here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' No columns are created here; the outer class adds them afterwards by merging.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base serialization constructor restores the columns, and InitVars only caches
            ' them by name.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_envColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_env
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_produitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_produit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_produitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_produit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_maj_recordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_maj_record
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows that are marked deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_produitRow
            Get
                ' Follows the index range rules of Rows. The cast holds because NewRowFromBuilder
                ' creates every row as a crmk_produitRow.
                Return CType(Me.Rows(index),crmk_produitRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events. The On* overrides below raise them right
        ''' after the base handling runs.
        ''' </summary>
        Public Event crmk_produitRowChanging As crmk_produitRowChangeEventHandler
        
        Public Event crmk_produitRowChanged As crmk_produitRowChangeEventHandler
        
        Public Event crmk_produitRowDeleting As crmk_produitRowChangeEventHandler
        
        Public Event crmk_produitRowDeleted As crmk_produitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_produitRow(ByVal row As crmk_produitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_produitRow(ByVal id_env As Byte, ByVal cod_produit As String, ByVal lib_produit As String, ByVal date_maj_record As Date) As crmk_produitRow
            Dim rowcrmk_produitRow As crmk_produitRow = CType(Me.NewRow,crmk_produitRow)
            ' Values go in column order: id_env, cod_produit, lib_produit, date_maj_record.
            ' Assigning ItemArray checks them against column constraints, so for example a
            ' 16-character cod_produit is rejected because MaxLength is 15.
            Dim columnValuesArray() As Object = New Object() {id_env, cod_produit, lib_produit, date_maj_record}
            rowcrmk_produitRow.ItemArray = columnValuesArray
            ' The row is attached only after all its values are set, so handlers of the adding
            ' events see a complete row.
            Me.Rows.Add(rowcrmk_produitRow)
            Return rowcrmk_produitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows directly, so For Each over the table yields crmk_produitRow objects.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_produitDataTable = CType(MyBase.Clone,crmk_produitDataTable)
            ' Re-reads the column references by name from the copy's own Columns, so the copy's
            ' row accessors use the copy's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations that need a new table of the same kind produce this typed
            ' class.
            Return New crmk_produitDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' A name lookup returns Nothing for a missing column, which leaves the matching row
            ' accessor unusable.
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_produit = MyBase.Columns("cod_produit")
            Me.columnlib_produit = MyBase.Columns("lib_produit")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The columns are created in a fixed order, which the value array in
            ' Addcrmk_produitRow relies on.
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_produit = New Global.System.Data.DataColumn("cod_produit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_produit)
            Me.columnlib_produit = New Global.System.Data.DataColumn("lib_produit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_produit)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            ' date_maj_record is the only column left nullable, which is why only it has IsNull
            ' and SetNull helpers on the row.
            Me.columnid_env.AllowDBNull = false
            Me.columncod_produit.AllowDBNull = false
            ' MaxLength is checked whenever a string value is assigned to the cell.
            Me.columncod_produit.MaxLength = 15
            Me.columnlib_produit.AllowDBNull = false
            Me.columnlib_produit.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_produitRow() As crmk_produitRow
            ' Returns a detached typed row, which joins the table only once it is passed to
            ' Addcrmk_produitRow.
            Return CType(Me.NewRow,crmk_produitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates comes from here, which is what makes the casts to
            ' crmk_produitRow elsewhere valid.
            Return New crmk_produitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_produitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handling runs first, then the typed event is raised with the same row and
            ' action.
            MyBase.OnRowChanged(e)
            RaiseEvent crmk_produitRowChanged(Me, New crmk_produitRowChangeEvent(CType(e.Row,crmk_produitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handling runs first, then the typed changing event is raised with the same row
            ' and action.
            MyBase.OnRowChanging(e)
            RaiseEvent crmk_produitRowChanging(Me, New crmk_produitRowChangeEvent(CType(e.Row,crmk_produitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Base handling runs first, then the typed deleted event is raised with the same row
            ' and action.
            RaiseEvent crmk_produitRowDeleted(Me, New crmk_produitRowChangeEvent(CType(e.Row,crmk_produitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Base handling runs first, then the typed deleting event is raised with the same row
            ' and action.
            RaiseEvent crmk_produitRowDeleting(Me, New crmk_produitRowChangeEvent(CType(e.Row,crmk_produitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_produitRow(ByVal row As crmk_produitRow)
            ' Rows.Remove detaches the row at once rather than marking it deleted, so it is not
            ' kept as a pending deletion.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dscrmk_produits = New dscrmk_produits
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The type accepts any number of XML Schema elements, processed laxly, followed by one
            ' required diffgram element.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes record the dataset namespace and the table class name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "crmk_produitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here the method matches GetTypedDataSetSchema: the dataset schema is added to
            ' xs unless a byte-identical one is already present.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class crmk_produitRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached at construction so the accessors can reach its column
        ''' references.
        ''' </summary>
        Private tablecrmk_produit As crmk_produitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because rows are built only through the typed table's
            ' NewRowFromBuilder.
            Me.tablecrmk_produit = CType(Me.Table,crmk_produitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                ' On a new row whose id_env has not been assigned, the cell is DBNull and this
                ' cast throws InvalidCastException, which is not wrapped as it is for
                ' date_maj_record.
                Return CType(Me(Me.tablecrmk_produit.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_produit.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_produit() As String
            Get
                ' Not wrapped either, so an unassigned code on a new row surfaces as an
                ' InvalidCastException.
                Return CType(Me(Me.tablecrmk_produit.cod_produitColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_produit.cod_produitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_produit() As String
            Get
                Return CType(Me(Me.tablecrmk_produit.lib_produitColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_produit.lib_produitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                ' DBNull in this nullable column turns the InvalidCastException into a
                ' StrongTypingException; calling Isdate_maj_recordNull first avoids it.
                Try 
                    Return CType(Me(Me.tablecrmk_produit.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_produit' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_produit.date_maj_recordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdate_maj_recordNull() As Boolean
            Return Me.IsNull(Me.tablecrmk_produit.date_maj_recordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdate_maj_recordNull()
            ' DBNull is the only way to clear the date, because the property only accepts a
            ' non-nullable Date.
            Me(Me.tablecrmk_produit.date_maj_recordColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class crmk_produitRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are captured at construction and exposed read-only.
        ''' </summary>
        Private eventRow As crmk_produitRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_produitRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_produitRow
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
