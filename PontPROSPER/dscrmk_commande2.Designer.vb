'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dscrmk_commande2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dscrmk_commande2
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_commande_2 As crmk_commande_2DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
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
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("crmk_commande_2")) Is Nothing) Then
                MyBase.Tables.Add(New crmk_commande_2DataTable(ds.Tables("crmk_commande_2")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property crmk_commande_2() As crmk_commande_2DataTable
        Get
            Return Me.tablecrmk_commande_2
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_commande2 = CType(MyBase.Clone,dscrmk_commande2)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("crmk_commande_2")) Is Nothing) Then
                MyBase.Tables.Add(New crmk_commande_2DataTable(ds.Tables("crmk_commande_2")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecrmk_commande_2 = CType(MyBase.Tables("crmk_commande_2"),crmk_commande_2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecrmk_commande_2) Is Nothing) Then
                Me.tablecrmk_commande_2.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_commande2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_commande2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecrmk_commande_2 = New crmk_commande_2DataTable
        MyBase.Tables.Add(Me.tablecrmk_commande_2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecrmk_commande_2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dscrmk_commande2 = New dscrmk_commande2
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class crmk_commande_2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columnnum_commande As Global.System.Data.DataColumn
        
        Private columnlig_commande As Global.System.Data.DataColumn
        
        Private columnnum_bloc_data As Global.System.Data.DataColumn
        
        Private columnannule As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        Private columnmesure_erp_001 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_002 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_003 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_004 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_005 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_006 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_007 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_008 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_009 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_010 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_011 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_012 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_013 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_014 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_015 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_016 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_017 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_018 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_019 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_020 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_021 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_022 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_023 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_024 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_025 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_026 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_027 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_028 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_029 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_030 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_031 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_032 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_033 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_034 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_035 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_036 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_037 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_038 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_039 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_040 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_041 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_042 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_043 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_044 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_045 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_046 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_047 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_048 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_049 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_050 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_051 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_052 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_053 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_054 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_055 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_056 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_057 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_058 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_059 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_060 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_061 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_062 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_063 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_064 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_065 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_066 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_067 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_068 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_069 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_070 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_071 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_072 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_073 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_074 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_075 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_076 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_077 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_078 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_079 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_080 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_081 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_082 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_083 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_084 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_085 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_086 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_087 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_088 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_089 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_090 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_091 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_092 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_093 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_094 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_095 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_096 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_097 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_098 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_099 As Global.System.Data.DataColumn
        
        Private columnmesure_erp_100 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_commande_2"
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
        Public ReadOnly Property id_envColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_env
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_commandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_commande
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lig_commandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlig_commande
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_bloc_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_bloc_data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property annuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnannule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_maj_recordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_maj_record
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_015
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_016Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_016
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_017Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_017
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_018Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_018
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_019Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_019
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_021Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_021
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_022Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_022
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_023Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_023
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_024Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_024
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_025Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_025
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_026Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_026
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_027Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_027
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_028Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_028
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_029Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_029
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_030Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_030
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_031Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_031
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_032Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_032
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_033Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_033
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_034Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_034
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_035Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_035
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_036Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_036
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_037Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_037
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_038Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_038
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_039Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_039
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_040Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_040
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_041Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_041
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_042Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_042
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_043Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_043
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_044Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_044
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_045Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_045
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_046Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_046
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_047Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_047
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_048Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_048
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_049Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_049
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_050Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_050
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_051Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_051
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_052Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_052
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_053Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_053
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_054Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_054
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_055Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_055
            End Get
        End Property
        
        Public Event crmk_commande_2RowChanging As crmk_commande_2RowChangeEventHandler
        
        Public Event crmk_commande_2RowChanged As crmk_commande_2RowChangeEventHandler
        
        Public Event crmk_commande_2RowDeleting As crmk_commande_2RowChangeEventHandler
        
        Public Event crmk_commande_2RowDeleted As crmk_commande_2RowChangeEventHandler
        
    End Class
    
End Class
