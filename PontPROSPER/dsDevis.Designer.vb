'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDevis"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsDevis
    Inherits Global.System.Data.DataSet
    
    Private tableDEVISOPT As DEVISOPTDataTable
    
    Private tableCLIENTS As CLIENTSDataTable
    
    Private relationDEVISOPT_CLIENTS As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DEVISOPT")) Is Nothing) Then
                MyBase.Tables.Add(New DEVISOPTDataTable(ds.Tables("DEVISOPT")))
            End If
            If (Not (ds.Tables("CLIENTS")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTSDataTable(ds.Tables("CLIENTS")))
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
    Public ReadOnly Property DEVISOPT() As DEVISOPTDataTable
        Get
            Return Me.tableDEVISOPT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CLIENTS() As CLIENTSDataTable
        Get
            Return Me.tableCLIENTS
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
        Dim cln As dsDevis = CType(MyBase.Clone,dsDevis)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("DEVISOPT")) Is Nothing) Then
                MyBase.Tables.Add(New DEVISOPTDataTable(ds.Tables("DEVISOPT")))
            End If
            If (Not (ds.Tables("CLIENTS")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTSDataTable(ds.Tables("CLIENTS")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableDEVISOPT = CType(MyBase.Tables("DEVISOPT"),DEVISOPTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEVISOPT) Is Nothing) Then
                Me.tableDEVISOPT.InitVars
            End If
        End If
        Me.tableCLIENTS = CType(MyBase.Tables("CLIENTS"),CLIENTSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLIENTS) Is Nothing) Then
                Me.tableCLIENTS.InitVars
            End If
        End If
        Me.relationDEVISOPT_CLIENTS = Me.Relations("DEVISOPT_CLIENTS")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDevis"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDevis.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDEVISOPT = New DEVISOPTDataTable()
        MyBase.Tables.Add(Me.tableDEVISOPT)
        Me.tableCLIENTS = New CLIENTSDataTable()
        MyBase.Tables.Add(Me.tableCLIENTS)
        Me.relationDEVISOPT_CLIENTS = New Global.System.Data.DataRelation("DEVISOPT_CLIENTS", New Global.System.Data.DataColumn() {Me.tableCLIENTS.CODEColumn}, New Global.System.Data.DataColumn() {Me.tableDEVISOPT.CODE_CLIENTColumn}, false)
        Me.Relations.Add(Me.relationDEVISOPT_CLIENTS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDEVISOPT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCLIENTS() As Boolean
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
        Dim ds As dsDevis = New dsDevis()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub CLIENTSRowChangeEventHandler(ByVal sender As Object, ByVal e As CLIENTSRowChangeEvent)
    
    Public Delegate Sub DEVISOPTRowChangeEventHandler(ByVal sender As Object, ByVal e As DEVISOPTRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DEVISOPTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnADRESSE_1 As Global.System.Data.DataColumn
        
        Private columnADRESSE_2 As Global.System.Data.DataColumn
        
        Private columnCODE_CLIENT As Global.System.Data.DataColumn
        
        Private columnCODE_DEVISEUR As Global.System.Data.DataColumn
        
        Private columnCODE_POSTAL As Global.System.Data.DataColumn
        
        Private columnCODE_PRODUIT As Global.System.Data.DataColumn
        
        Private columnCODE_USINE As Global.System.Data.DataColumn
        
        Private columnCONTACT As Global.System.Data.DataColumn
        
        Private columnCRITERE_1 As Global.System.Data.DataColumn
        
        Private columnCRITERE_2 As Global.System.Data.DataColumn
        
        Private columnCRITERE_3 As Global.System.Data.DataColumn
        
        Private columnDATE_DU_DEVIS As Global.System.Data.DataColumn
        
        Private columnDATE_OUVERTURE_DOSSIER As Global.System.Data.DataColumn
        
        Private columnDELAI As Global.System.Data.DataColumn
        
        Private columnDETAIL_DU_DEVIS As Global.System.Data.DataColumn
        
        Private columnDETAIL_VARIANTE_1 As Global.System.Data.DataColumn
        
        Private columnDETAIL_VARIANTE_2 As Global.System.Data.DataColumn
        
        Private columnDETAIL_VARIANTE_3 As Global.System.Data.DataColumn
        
        Private columnDETAIL_VARIANTE_4 As Global.System.Data.DataColumn
        
        Private columnDETAIL_VARIANTE_5 As Global.System.Data.DataColumn
        
        Private columnDETAIL_VARIANTE_6 As Global.System.Data.DataColumn
        
        Private columnDEVISE As Global.System.Data.DataColumn
        
        Private columnDONNEES_DIVERSES As Global.System.Data.DataColumn
        
        Private columnECART_MARGE As Global.System.Data.DataColumn
        
        Private columnFORMAT_FINI_X As Global.System.Data.DataColumn
        
        Private columnFORMAT_FINI_Y As Global.System.Data.DataColumn
        
        Private columnLIBELLE_PRODUIT As Global.System.Data.DataColumn
        
        Private columnMARGE_GLOBALE As Global.System.Data.DataColumn
        
        Private columnMONTANT As Global.System.Data.DataColumn
        
        Private columnNOM_DU_REPRESENTANT As Global.System.Data.DataColumn
        
        Private columnNOTES As Global.System.Data.DataColumn
        
        Private columnNUMERO_DE_DEVIS As Global.System.Data.DataColumn
        
        Private columnNUMERO_DE_DOSSIER As Global.System.Data.DataColumn
        
        Private columnPRESENTATION As Global.System.Data.DataColumn
        
        Private columnPRIX_CONCURRENCE As Global.System.Data.DataColumn
        
        Private columnPRIX_POUR_QTE_SUPP As Global.System.Data.DataColumn
        
        Private columnQUANTITE_COMMANDEE As Global.System.Data.DataColumn
        
        Private columnQUANTITE_DEVISEE As Global.System.Data.DataColumn
        
        Private columnRAISON_SOCIALE As Global.System.Data.DataColumn
        
        Private columnREPERTOIRE_OPT As Global.System.Data.DataColumn
        
        Private columnREPRESENTANT As Global.System.Data.DataColumn
        
        Private columnTAUX_DE_COMMISSION As Global.System.Data.DataColumn
        
        Private columnTELECOPIE As Global.System.Data.DataColumn
        
        Private columnTELEPHONE As Global.System.Data.DataColumn
        
        Private columnTFAB1 As Global.System.Data.DataColumn
        
        Private columnTFAB2 As Global.System.Data.DataColumn
        
        Private columnTOTAL_A_TRANSMETTRE As Global.System.Data.DataColumn
        
        Private columnVILLE As Global.System.Data.DataColumn
        
        Private columnQUANTITE_SUPP As Global.System.Data.DataColumn
        
        Private columnDATE_TEMP As Global.System.Data.DataColumn
        
        Private columnLIBELLE_DEVIS_1 As Global.System.Data.DataColumn
        
        Private columnLIBELLE_DEVIS_2 As Global.System.Data.DataColumn
        
        Private columnLIBELLE_DEVIS_3 As Global.System.Data.DataColumn
        
        Private columnETAT As Global.System.Data.DataColumn
        
        Private columnA_TRANSFERER As Global.System.Data.DataColumn
        
        Private columnId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DEVISOPT"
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
        Public ReadOnly Property CODE_CLIENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_CLIENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_DEVISEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_DEVISEUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_POSTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_POSTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_PRODUITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_PRODUIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_USINEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_USINE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CRITERE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRITERE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CRITERE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRITERE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CRITERE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRITERE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_DU_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_DU_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_OUVERTURE_DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_OUVERTURE_DOSSIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DELAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELAI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETAIL_DU_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETAIL_DU_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETAIL_VARIANTE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETAIL_VARIANTE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETAIL_VARIANTE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETAIL_VARIANTE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETAIL_VARIANTE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETAIL_VARIANTE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETAIL_VARIANTE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETAIL_VARIANTE_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETAIL_VARIANTE_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETAIL_VARIANTE_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETAIL_VARIANTE_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETAIL_VARIANTE_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEVISEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEVISE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DONNEES_DIVERSESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDONNEES_DIVERSES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ECART_MARGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnECART_MARGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FORMAT_FINI_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORMAT_FINI_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FORMAT_FINI_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORMAT_FINI_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLE_PRODUITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE_PRODUIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MARGE_GLOBALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARGE_GLOBALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONTANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTANT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOM_DU_REPRESENTANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOM_DU_REPRESENTANT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMERO_DE_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DE_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMERO_DE_DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DE_DOSSIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRESENTATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRESENTATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRIX_CONCURRENCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIX_CONCURRENCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRIX_POUR_QTE_SUPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIX_POUR_QTE_SUPP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITE_COMMANDEEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITE_COMMANDEE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITE_DEVISEEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITE_DEVISEE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAISON_SOCIALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAISON_SOCIALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REPERTOIRE_OPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREPERTOIRE_OPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REPRESENTANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREPRESENTANT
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
        Public ReadOnly Property TFAB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTFAB1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TFAB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTFAB2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_A_TRANSMETTREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_A_TRANSMETTRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VILLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVILLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITE_SUPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITE_SUPP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_TEMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_TEMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLE_DEVIS_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE_DEVIS_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLE_DEVIS_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE_DEVIS_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLE_DEVIS_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE_DEVIS_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ETATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnETAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_TRANSFERERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_TRANSFERER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DEVISOPTRow
            Get
                Return CType(Me.Rows(index),DEVISOPTRow)
            End Get
        End Property
        
        Public Event DEVISOPTRowChanging As DEVISOPTRowChangeEventHandler
        
        Public Event DEVISOPTRowChanged As DEVISOPTRowChangeEventHandler
        
        Public Event DEVISOPTRowDeleting As DEVISOPTRowChangeEventHandler
        
        Public Event DEVISOPTRowDeleted As DEVISOPTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDEVISOPTRow(ByVal row As DEVISOPTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDEVISOPTRow( _
                    ByVal ADRESSE_1 As String,  _
                    ByVal ADRESSE_2 As String,  _
                    ByVal parentCLIENTSRowByDEVISOPT_CLIENTS As CLIENTSRow,  _
                    ByVal CODE_DEVISEUR As String,  _
                    ByVal CODE_POSTAL As String,  _
                    ByVal CODE_PRODUIT As String,  _
                    ByVal CODE_USINE As String,  _
                    ByVal CONTACT As String,  _
                    ByVal CRITERE_1 As String,  _
                    ByVal CRITERE_2 As String,  _
                    ByVal CRITERE_3 As String,  _
                    ByVal DATE_DU_DEVIS As String,  _
                    ByVal DATE_OUVERTURE_DOSSIER As String,  _
                    ByVal DELAI As String,  _
                    ByVal DETAIL_DU_DEVIS As String,  _
                    ByVal DETAIL_VARIANTE_1 As String,  _
                    ByVal DETAIL_VARIANTE_2 As String,  _
                    ByVal DETAIL_VARIANTE_3 As String,  _
                    ByVal DETAIL_VARIANTE_4 As String,  _
                    ByVal DETAIL_VARIANTE_5 As String,  _
                    ByVal DETAIL_VARIANTE_6 As String,  _
                    ByVal DEVISE As Byte,  _
                    ByVal DONNEES_DIVERSES As String,  _
                    ByVal ECART_MARGE As Short,  _
                    ByVal FORMAT_FINI_X As Short,  _
                    ByVal FORMAT_FINI_Y As Short,  _
                    ByVal LIBELLE_PRODUIT As String,  _
                    ByVal MARGE_GLOBALE As Short,  _
                    ByVal MONTANT As Double,  _
                    ByVal NOM_DU_REPRESENTANT As String,  _
                    ByVal NOTES As String,  _
                    ByVal NUMERO_DE_DEVIS As String,  _
                    ByVal NUMERO_DE_DOSSIER As String,  _
                    ByVal PRESENTATION As String,  _
                    ByVal PRIX_CONCURRENCE As Double,  _
                    ByVal PRIX_POUR_QTE_SUPP As Double,  _
                    ByVal QUANTITE_COMMANDEE As Integer,  _
                    ByVal QUANTITE_DEVISEE As Integer,  _
                    ByVal RAISON_SOCIALE As String,  _
                    ByVal REPERTOIRE_OPT As String,  _
                    ByVal REPRESENTANT As String,  _
                    ByVal TAUX_DE_COMMISSION As Short,  _
                    ByVal TELECOPIE As String,  _
                    ByVal TELEPHONE As String,  _
                    ByVal TFAB1 As String,  _
                    ByVal TFAB2 As String,  _
                    ByVal TOTAL_A_TRANSMETTRE As Double,  _
                    ByVal VILLE As String,  _
                    ByVal QUANTITE_SUPP As Integer,  _
                    ByVal DATE_TEMP As String,  _
                    ByVal LIBELLE_DEVIS_1 As String,  _
                    ByVal LIBELLE_DEVIS_2 As String,  _
                    ByVal LIBELLE_DEVIS_3 As String,  _
                    ByVal ETAT As Integer,  _
                    ByVal A_TRANSFERER As Boolean,  _
                    ByVal Id As Long) As DEVISOPTRow
            Dim rowDEVISOPTRow As DEVISOPTRow = CType(Me.NewRow,DEVISOPTRow)
            Dim columnValuesArray() As Object = New Object() {ADRESSE_1, ADRESSE_2, Nothing, CODE_DEVISEUR, CODE_POSTAL, CODE_PRODUIT, CODE_USINE, CONTACT, CRITERE_1, CRITERE_2, CRITERE_3, DATE_DU_DEVIS, DATE_OUVERTURE_DOSSIER, DELAI, DETAIL_DU_DEVIS, DETAIL_VARIANTE_1, DETAIL_VARIANTE_2, DETAIL_VARIANTE_3, DETAIL_VARIANTE_4, DETAIL_VARIANTE_5, DETAIL_VARIANTE_6, DEVISE, DONNEES_DIVERSES, ECART_MARGE, FORMAT_FINI_X, FORMAT_FINI_Y, LIBELLE_PRODUIT, MARGE_GLOBALE, MONTANT, NOM_DU_REPRESENTANT, NOTES, NUMERO_DE_DEVIS, NUMERO_DE_DOSSIER, PRESENTATION, PRIX_CONCURRENCE, PRIX_POUR_QTE_SUPP, QUANTITE_COMMANDEE, QUANTITE_DEVISEE, RAISON_SOCIALE, REPERTOIRE_OPT, REPRESENTANT, TAUX_DE_COMMISSION, TELECOPIE, TELEPHONE, TFAB1, TFAB2, TOTAL_A_TRANSMETTRE, VILLE, QUANTITE_SUPP, DATE_TEMP, LIBELLE_DEVIS_1, LIBELLE_DEVIS_2, LIBELLE_DEVIS_3, ETAT, A_TRANSFERER, Id}
            If (Not (parentCLIENTSRowByDEVISOPT_CLIENTS) Is Nothing) Then
                columnValuesArray(2) = parentCLIENTSRowByDEVISOPT_CLIENTS(6)
            End If
            rowDEVISOPTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDEVISOPTRow)
            Return rowDEVISOPTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindById(ByVal Id As Long) As DEVISOPTRow
            Return CType(Me.Rows.Find(New Object() {Id}),DEVISOPTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DEVISOPTDataTable = CType(MyBase.Clone,DEVISOPTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DEVISOPTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnADRESSE_1 = MyBase.Columns("ADRESSE_1")
            Me.columnADRESSE_2 = MyBase.Columns("ADRESSE_2")
            Me.columnCODE_CLIENT = MyBase.Columns("CODE_CLIENT")
            Me.columnCODE_DEVISEUR = MyBase.Columns("CODE_DEVISEUR")
            Me.columnCODE_POSTAL = MyBase.Columns("CODE_POSTAL")
            Me.columnCODE_PRODUIT = MyBase.Columns("CODE_PRODUIT")
            Me.columnCODE_USINE = MyBase.Columns("CODE_USINE")
            Me.columnCONTACT = MyBase.Columns("CONTACT")
            Me.columnCRITERE_1 = MyBase.Columns("CRITERE_1")
            Me.columnCRITERE_2 = MyBase.Columns("CRITERE_2")
            Me.columnCRITERE_3 = MyBase.Columns("CRITERE_3")
            Me.columnDATE_DU_DEVIS = MyBase.Columns("DATE_DU_DEVIS")
            Me.columnDATE_OUVERTURE_DOSSIER = MyBase.Columns("DATE_OUVERTURE_DOSSIER")
            Me.columnDELAI = MyBase.Columns("DELAI")
            Me.columnDETAIL_DU_DEVIS = MyBase.Columns("DETAIL_DU_DEVIS")
            Me.columnDETAIL_VARIANTE_1 = MyBase.Columns("DETAIL_VARIANTE_1")
            Me.columnDETAIL_VARIANTE_2 = MyBase.Columns("DETAIL_VARIANTE_2")
            Me.columnDETAIL_VARIANTE_3 = MyBase.Columns("DETAIL_VARIANTE_3")
            Me.columnDETAIL_VARIANTE_4 = MyBase.Columns("DETAIL_VARIANTE_4")
            Me.columnDETAIL_VARIANTE_5 = MyBase.Columns("DETAIL_VARIANTE_5")
            Me.columnDETAIL_VARIANTE_6 = MyBase.Columns("DETAIL_VARIANTE_6")
            Me.columnDEVISE = MyBase.Columns("DEVISE")
            Me.columnDONNEES_DIVERSES = MyBase.Columns("DONNEES_DIVERSES")
            Me.columnECART_MARGE = MyBase.Columns("ECART_MARGE")
            Me.columnFORMAT_FINI_X = MyBase.Columns("FORMAT_FINI_X")
            Me.columnFORMAT_FINI_Y = MyBase.Columns("FORMAT_FINI_Y")
            Me.columnLIBELLE_PRODUIT = MyBase.Columns("LIBELLE_PRODUIT")
            Me.columnMARGE_GLOBALE = MyBase.Columns("MARGE_GLOBALE")
            Me.columnMONTANT = MyBase.Columns("MONTANT")
            Me.columnNOM_DU_REPRESENTANT = MyBase.Columns("NOM_DU_REPRESENTANT")
            Me.columnNOTES = MyBase.Columns("NOTES")
            Me.columnNUMERO_DE_DEVIS = MyBase.Columns("NUMERO_DE_DEVIS")
            Me.columnNUMERO_DE_DOSSIER = MyBase.Columns("NUMERO_DE_DOSSIER")
            Me.columnPRESENTATION = MyBase.Columns("PRESENTATION")
            Me.columnPRIX_CONCURRENCE = MyBase.Columns("PRIX_CONCURRENCE")
            Me.columnPRIX_POUR_QTE_SUPP = MyBase.Columns("PRIX_POUR_QTE_SUPP")
            Me.columnQUANTITE_COMMANDEE = MyBase.Columns("QUANTITE_COMMANDEE")
            Me.columnQUANTITE_DEVISEE = MyBase.Columns("QUANTITE_DEVISEE")
            Me.columnRAISON_SOCIALE = MyBase.Columns("RAISON_SOCIALE")
            Me.columnREPERTOIRE_OPT = MyBase.Columns("REPERTOIRE_OPT")
            Me.columnREPRESENTANT = MyBase.Columns("REPRESENTANT")
            Me.columnTAUX_DE_COMMISSION = MyBase.Columns("TAUX_DE_COMMISSION")
            Me.columnTELECOPIE = MyBase.Columns("TELECOPIE")
            Me.columnTELEPHONE = MyBase.Columns("TELEPHONE")
            Me.columnTFAB1 = MyBase.Columns("TFAB1")
            Me.columnTFAB2 = MyBase.Columns("TFAB2")
            Me.columnTOTAL_A_TRANSMETTRE = MyBase.Columns("TOTAL_A_TRANSMETTRE")
            Me.columnVILLE = MyBase.Columns("VILLE")
            Me.columnQUANTITE_SUPP = MyBase.Columns("QUANTITE_SUPP")
            Me.columnDATE_TEMP = MyBase.Columns("DATE_TEMP")
            Me.columnLIBELLE_DEVIS_1 = MyBase.Columns("LIBELLE_DEVIS_1")
            Me.columnLIBELLE_DEVIS_2 = MyBase.Columns("LIBELLE_DEVIS_2")
            Me.columnLIBELLE_DEVIS_3 = MyBase.Columns("LIBELLE_DEVIS_3")
            Me.columnETAT = MyBase.Columns("ETAT")
            Me.columnA_TRANSFERER = MyBase.Columns("A_TRANSFERER")
            Me.columnId = MyBase.Columns("Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnADRESSE_1 = New Global.System.Data.DataColumn("ADRESSE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_1)
            Me.columnADRESSE_2 = New Global.System.Data.DataColumn("ADRESSE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_2)
            Me.columnCODE_CLIENT = New Global.System.Data.DataColumn("CODE_CLIENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_CLIENT)
            Me.columnCODE_DEVISEUR = New Global.System.Data.DataColumn("CODE_DEVISEUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_DEVISEUR)
            Me.columnCODE_POSTAL = New Global.System.Data.DataColumn("CODE_POSTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_POSTAL)
            Me.columnCODE_PRODUIT = New Global.System.Data.DataColumn("CODE_PRODUIT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_PRODUIT)
            Me.columnCODE_USINE = New Global.System.Data.DataColumn("CODE_USINE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_USINE)
            Me.columnCONTACT = New Global.System.Data.DataColumn("CONTACT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT)
            Me.columnCRITERE_1 = New Global.System.Data.DataColumn("CRITERE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRITERE_1)
            Me.columnCRITERE_2 = New Global.System.Data.DataColumn("CRITERE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRITERE_2)
            Me.columnCRITERE_3 = New Global.System.Data.DataColumn("CRITERE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRITERE_3)
            Me.columnDATE_DU_DEVIS = New Global.System.Data.DataColumn("DATE_DU_DEVIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_DU_DEVIS)
            Me.columnDATE_OUVERTURE_DOSSIER = New Global.System.Data.DataColumn("DATE_OUVERTURE_DOSSIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_OUVERTURE_DOSSIER)
            Me.columnDELAI = New Global.System.Data.DataColumn("DELAI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELAI)
            Me.columnDETAIL_DU_DEVIS = New Global.System.Data.DataColumn("DETAIL_DU_DEVIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETAIL_DU_DEVIS)
            Me.columnDETAIL_VARIANTE_1 = New Global.System.Data.DataColumn("DETAIL_VARIANTE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETAIL_VARIANTE_1)
            Me.columnDETAIL_VARIANTE_2 = New Global.System.Data.DataColumn("DETAIL_VARIANTE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETAIL_VARIANTE_2)
            Me.columnDETAIL_VARIANTE_3 = New Global.System.Data.DataColumn("DETAIL_VARIANTE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETAIL_VARIANTE_3)
            Me.columnDETAIL_VARIANTE_4 = New Global.System.Data.DataColumn("DETAIL_VARIANTE_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETAIL_VARIANTE_4)
            Me.columnDETAIL_VARIANTE_5 = New Global.System.Data.DataColumn("DETAIL_VARIANTE_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETAIL_VARIANTE_5)
            Me.columnDETAIL_VARIANTE_6 = New Global.System.Data.DataColumn("DETAIL_VARIANTE_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETAIL_VARIANTE_6)
            Me.columnDEVISE = New Global.System.Data.DataColumn("DEVISE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEVISE)
            Me.columnDONNEES_DIVERSES = New Global.System.Data.DataColumn("DONNEES_DIVERSES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDONNEES_DIVERSES)
            Me.columnECART_MARGE = New Global.System.Data.DataColumn("ECART_MARGE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECART_MARGE)
            Me.columnFORMAT_FINI_X = New Global.System.Data.DataColumn("FORMAT_FINI_X", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMAT_FINI_X)
            Me.columnFORMAT_FINI_Y = New Global.System.Data.DataColumn("FORMAT_FINI_Y", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMAT_FINI_Y)
            Me.columnLIBELLE_PRODUIT = New Global.System.Data.DataColumn("LIBELLE_PRODUIT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE_PRODUIT)
            Me.columnMARGE_GLOBALE = New Global.System.Data.DataColumn("MARGE_GLOBALE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARGE_GLOBALE)
            Me.columnMONTANT = New Global.System.Data.DataColumn("MONTANT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTANT)
            Me.columnNOM_DU_REPRESENTANT = New Global.System.Data.DataColumn("NOM_DU_REPRESENTANT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOM_DU_REPRESENTANT)
            Me.columnNOTES = New Global.System.Data.DataColumn("NOTES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTES)
            Me.columnNUMERO_DE_DEVIS = New Global.System.Data.DataColumn("NUMERO_DE_DEVIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DE_DEVIS)
            Me.columnNUMERO_DE_DOSSIER = New Global.System.Data.DataColumn("NUMERO_DE_DOSSIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DE_DOSSIER)
            Me.columnPRESENTATION = New Global.System.Data.DataColumn("PRESENTATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRESENTATION)
            Me.columnPRIX_CONCURRENCE = New Global.System.Data.DataColumn("PRIX_CONCURRENCE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIX_CONCURRENCE)
            Me.columnPRIX_POUR_QTE_SUPP = New Global.System.Data.DataColumn("PRIX_POUR_QTE_SUPP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIX_POUR_QTE_SUPP)
            Me.columnQUANTITE_COMMANDEE = New Global.System.Data.DataColumn("QUANTITE_COMMANDEE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITE_COMMANDEE)
            Me.columnQUANTITE_DEVISEE = New Global.System.Data.DataColumn("QUANTITE_DEVISEE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITE_DEVISEE)
            Me.columnRAISON_SOCIALE = New Global.System.Data.DataColumn("RAISON_SOCIALE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAISON_SOCIALE)
            Me.columnREPERTOIRE_OPT = New Global.System.Data.DataColumn("REPERTOIRE_OPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREPERTOIRE_OPT)
            Me.columnREPRESENTANT = New Global.System.Data.DataColumn("REPRESENTANT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREPRESENTANT)
            Me.columnTAUX_DE_COMMISSION = New Global.System.Data.DataColumn("TAUX_DE_COMMISSION", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAUX_DE_COMMISSION)
            Me.columnTELECOPIE = New Global.System.Data.DataColumn("TELECOPIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELECOPIE)
            Me.columnTELEPHONE = New Global.System.Data.DataColumn("TELEPHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEPHONE)
            Me.columnTFAB1 = New Global.System.Data.DataColumn("TFAB1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTFAB1)
            Me.columnTFAB2 = New Global.System.Data.DataColumn("TFAB2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTFAB2)
            Me.columnTOTAL_A_TRANSMETTRE = New Global.System.Data.DataColumn("TOTAL_A_TRANSMETTRE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_A_TRANSMETTRE)
            Me.columnVILLE = New Global.System.Data.DataColumn("VILLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVILLE)
            Me.columnQUANTITE_SUPP = New Global.System.Data.DataColumn("QUANTITE_SUPP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITE_SUPP)
            Me.columnDATE_TEMP = New Global.System.Data.DataColumn("DATE_TEMP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_TEMP)
            Me.columnLIBELLE_DEVIS_1 = New Global.System.Data.DataColumn("LIBELLE_DEVIS_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE_DEVIS_1)
            Me.columnLIBELLE_DEVIS_2 = New Global.System.Data.DataColumn("LIBELLE_DEVIS_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE_DEVIS_2)
            Me.columnLIBELLE_DEVIS_3 = New Global.System.Data.DataColumn("LIBELLE_DEVIS_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE_DEVIS_3)
            Me.columnETAT = New Global.System.Data.DataColumn("ETAT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETAT)
            Me.columnA_TRANSFERER = New Global.System.Data.DataColumn("A_TRANSFERER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_TRANSFERER)
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnADRESSE_1.AllowDBNull = false
            Me.columnADRESSE_1.MaxLength = 40
            Me.columnADRESSE_2.AllowDBNull = false
            Me.columnADRESSE_2.MaxLength = 40
            Me.columnCODE_CLIENT.AllowDBNull = false
            Me.columnCODE_CLIENT.MaxLength = 5
            Me.columnCODE_DEVISEUR.AllowDBNull = false
            Me.columnCODE_DEVISEUR.MaxLength = 5
            Me.columnCODE_POSTAL.AllowDBNull = false
            Me.columnCODE_POSTAL.MaxLength = 5
            Me.columnCODE_PRODUIT.AllowDBNull = false
            Me.columnCODE_PRODUIT.MaxLength = 5
            Me.columnCODE_USINE.AllowDBNull = false
            Me.columnCODE_USINE.MaxLength = 4
            Me.columnCONTACT.AllowDBNull = false
            Me.columnCONTACT.MaxLength = 40
            Me.columnCRITERE_1.AllowDBNull = false
            Me.columnCRITERE_1.MaxLength = 2
            Me.columnCRITERE_2.AllowDBNull = false
            Me.columnCRITERE_2.MaxLength = 2
            Me.columnCRITERE_3.AllowDBNull = false
            Me.columnCRITERE_3.MaxLength = 2
            Me.columnDATE_DU_DEVIS.AllowDBNull = false
            Me.columnDATE_DU_DEVIS.MaxLength = 10
            Me.columnDATE_OUVERTURE_DOSSIER.AllowDBNull = false
            Me.columnDATE_OUVERTURE_DOSSIER.MaxLength = 10
            Me.columnDELAI.AllowDBNull = false
            Me.columnDELAI.MaxLength = 10
            Me.columnDETAIL_DU_DEVIS.AllowDBNull = false
            Me.columnDETAIL_DU_DEVIS.MaxLength = 1073741823
            Me.columnDETAIL_VARIANTE_1.AllowDBNull = false
            Me.columnDETAIL_VARIANTE_1.MaxLength = 1073741823
            Me.columnDETAIL_VARIANTE_2.AllowDBNull = false
            Me.columnDETAIL_VARIANTE_2.MaxLength = 1073741823
            Me.columnDETAIL_VARIANTE_3.AllowDBNull = false
            Me.columnDETAIL_VARIANTE_3.MaxLength = 1073741823
            Me.columnDETAIL_VARIANTE_4.AllowDBNull = false
            Me.columnDETAIL_VARIANTE_4.MaxLength = 1073741823
            Me.columnDETAIL_VARIANTE_5.AllowDBNull = false
            Me.columnDETAIL_VARIANTE_5.MaxLength = 1073741823
            Me.columnDETAIL_VARIANTE_6.AllowDBNull = false
            Me.columnDETAIL_VARIANTE_6.MaxLength = 1073741823
            Me.columnDEVISE.AllowDBNull = false
            Me.columnDONNEES_DIVERSES.AllowDBNull = false
            Me.columnDONNEES_DIVERSES.MaxLength = 1073741823
            Me.columnECART_MARGE.AllowDBNull = false
            Me.columnFORMAT_FINI_X.AllowDBNull = false
            Me.columnFORMAT_FINI_Y.AllowDBNull = false
            Me.columnLIBELLE_PRODUIT.AllowDBNull = false
            Me.columnLIBELLE_PRODUIT.MaxLength = 30
            Me.columnMARGE_GLOBALE.AllowDBNull = false
            Me.columnMONTANT.AllowDBNull = false
            Me.columnNOM_DU_REPRESENTANT.AllowDBNull = false
            Me.columnNOM_DU_REPRESENTANT.MaxLength = 20
            Me.columnNOTES.AllowDBNull = false
            Me.columnNOTES.MaxLength = 1073741823
            Me.columnNUMERO_DE_DEVIS.AllowDBNull = false
            Me.columnNUMERO_DE_DEVIS.MaxLength = 8
            Me.columnNUMERO_DE_DOSSIER.AllowDBNull = false
            Me.columnNUMERO_DE_DOSSIER.MaxLength = 8
            Me.columnPRESENTATION.AllowDBNull = false
            Me.columnPRESENTATION.MaxLength = 14
            Me.columnPRIX_CONCURRENCE.AllowDBNull = false
            Me.columnPRIX_POUR_QTE_SUPP.AllowDBNull = false
            Me.columnQUANTITE_COMMANDEE.AllowDBNull = false
            Me.columnQUANTITE_DEVISEE.AllowDBNull = false
            Me.columnRAISON_SOCIALE.AllowDBNull = false
            Me.columnRAISON_SOCIALE.MaxLength = 40
            Me.columnREPERTOIRE_OPT.AllowDBNull = false
            Me.columnREPERTOIRE_OPT.MaxLength = 8
            Me.columnREPRESENTANT.AllowDBNull = false
            Me.columnREPRESENTANT.MaxLength = 5
            Me.columnTAUX_DE_COMMISSION.AllowDBNull = false
            Me.columnTELECOPIE.AllowDBNull = false
            Me.columnTELECOPIE.MaxLength = 15
            Me.columnTELEPHONE.AllowDBNull = false
            Me.columnTELEPHONE.MaxLength = 15
            Me.columnTFAB1.AllowDBNull = false
            Me.columnTFAB1.MaxLength = 1
            Me.columnTFAB2.AllowDBNull = false
            Me.columnTFAB2.MaxLength = 1
            Me.columnTOTAL_A_TRANSMETTRE.AllowDBNull = false
            Me.columnVILLE.AllowDBNull = false
            Me.columnVILLE.MaxLength = 40
            Me.columnQUANTITE_SUPP.AllowDBNull = false
            Me.columnDATE_TEMP.AllowDBNull = false
            Me.columnDATE_TEMP.MaxLength = 10
            Me.columnLIBELLE_DEVIS_1.AllowDBNull = false
            Me.columnLIBELLE_DEVIS_1.MaxLength = 139
            Me.columnLIBELLE_DEVIS_2.AllowDBNull = false
            Me.columnLIBELLE_DEVIS_2.MaxLength = 139
            Me.columnLIBELLE_DEVIS_3.AllowDBNull = false
            Me.columnLIBELLE_DEVIS_3.MaxLength = 139
            Me.columnETAT.AllowDBNull = false
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDEVISOPTRow() As DEVISOPTRow
            Return CType(Me.NewRow,DEVISOPTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DEVISOPTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DEVISOPTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DEVISOPTRowChanged(Me, New DEVISOPTRowChangeEvent(CType(e.Row,DEVISOPTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DEVISOPTRowChanging(Me, New DEVISOPTRowChangeEvent(CType(e.Row,DEVISOPTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DEVISOPTRowDeleted(Me, New DEVISOPTRowChangeEvent(CType(e.Row,DEVISOPTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DEVISOPTRowDeleting(Me, New DEVISOPTRowChangeEvent(CType(e.Row,DEVISOPTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDEVISOPTRow(ByVal row As DEVISOPTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsDevis = New dsDevis()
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
            attribute2.FixedValue = "DEVISOPTDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CLIENTSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnADRESSE1_FACTURATION As Global.System.Data.DataColumn
        
        Private columnADRESSE2_FACTURATION As Global.System.Data.DataColumn
        
        Private columnADRESSE3_FACTURATION As Global.System.Data.DataColumn
        
        Private columnADRESSES_DE_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnCESSION_CREANCES As Global.System.Data.DataColumn
        
        Private columnCLE As Global.System.Data.DataColumn
        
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
        
        Private columnCODE_APE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CLIENTS"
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
        Public ReadOnly Property ADRESSE1_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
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
                Return Me.columnCLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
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
                Return Me.columnTAUX_REMISE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIRETColumn() As Global.System.Data.DataColumn
            Get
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
                Return Me.columnA_TRANSFERER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_PAYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_PAYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_APEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_APE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CLIENTSRow
            Get
                Return CType(Me.Rows(index),CLIENTSRow)
            End Get
        End Property
        
        Public Event CLIENTSRowChanging As CLIENTSRowChangeEventHandler
        
        Public Event CLIENTSRowChanged As CLIENTSRowChangeEventHandler
        
        Public Event CLIENTSRowDeleting As CLIENTSRowChangeEventHandler
        
        Public Event CLIENTSRowDeleted As CLIENTSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCLIENTSRow(ByVal row As CLIENTSRow)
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
                    ByVal TAUX_DE_COMMISSION As Decimal,  _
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
                    ByVal CODE_PAYS As String,  _
                    ByVal CODE_APE As String) As CLIENTSRow
            Dim rowCLIENTSRow As CLIENTSRow = CType(Me.NewRow,CLIENTSRow)
            Dim columnValuesArray() As Object = New Object() {ADRESSE1_FACTURATION, ADRESSE2_FACTURATION, ADRESSE3_FACTURATION, ADRESSES_DE_LIVRAISON, CESSION_CREANCES, CLE, CODE, CODE_BANQUE, CODE_COMPTABLE, CODE_GUICHET, CODE_POSTAL_FACTURATION, CODE_REGLEMENT, CODE_REPRESENTANT, CODE_TVA, COMMENTAIRES, CONTACTS, CRITERE_DE_GROUPEMENT_1, CRITERE_DE_GROUPEMENT_2, CRITERE_DE_GROUPEMENT_3, DATE_1, DATE_2, DIVERS, DOMICILIATION_1, DOMICILIATION_2, E_MAIL, ECART_MARGE_DEVIS, EN_COURS_MAXI, FLAG_ALERTE, NUM_COMPTE, PAYS, PROSPECT, RAISON_SOCIALE_FACTURATION, TAUX_DE_COMMISSION, TELECOPIE, TELEPHONE, TRANSFERE_EN_COMPTA, VILLE_FACTURATION, TAUX_REMISE, SIRET, OCTROI, TTC, COMPTE_IMPUTATION, ADRESSE_FACTURATION, ADRESSE_TOUJOURS_FACTURER, ADRESSE_LIVRAISON, A_TRANSFERER, CODE_PAYS, CODE_APE}
            rowCLIENTSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCLIENTSRow)
            Return rowCLIENTSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CLIENTSDataTable = CType(MyBase.Clone,CLIENTSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CLIENTSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnADRESSE1_FACTURATION = MyBase.Columns("ADRESSE1_FACTURATION")
            Me.columnADRESSE2_FACTURATION = MyBase.Columns("ADRESSE2_FACTURATION")
            Me.columnADRESSE3_FACTURATION = MyBase.Columns("ADRESSE3_FACTURATION")
            Me.columnADRESSES_DE_LIVRAISON = MyBase.Columns("ADRESSES_DE_LIVRAISON")
            Me.columnCESSION_CREANCES = MyBase.Columns("CESSION_CREANCES")
            Me.columnCLE = MyBase.Columns("CLE")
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
            Me.columnCODE_PAYS = MyBase.Columns("CODE_PAYS")
            Me.columnCODE_APE = MyBase.Columns("CODE_APE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnADRESSE1_FACTURATION = New Global.System.Data.DataColumn("ADRESSE1_FACTURATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE1_FACTURATION)
            Me.columnADRESSE2_FACTURATION = New Global.System.Data.DataColumn("ADRESSE2_FACTURATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE2_FACTURATION)
            Me.columnADRESSE3_FACTURATION = New Global.System.Data.DataColumn("ADRESSE3_FACTURATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE3_FACTURATION)
            Me.columnADRESSES_DE_LIVRAISON = New Global.System.Data.DataColumn("ADRESSES_DE_LIVRAISON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSES_DE_LIVRAISON)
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
            Me.columnECART_MARGE_DEVIS = New Global.System.Data.DataColumn("ECART_MARGE_DEVIS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECART_MARGE_DEVIS)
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
            Me.columnTAUX_DE_COMMISSION = New Global.System.Data.DataColumn("TAUX_DE_COMMISSION", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAUX_DE_COMMISSION)
            Me.columnTELECOPIE = New Global.System.Data.DataColumn("TELECOPIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELECOPIE)
            Me.columnTELEPHONE = New Global.System.Data.DataColumn("TELEPHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEPHONE)
            Me.columnTRANSFERE_EN_COMPTA = New Global.System.Data.DataColumn("TRANSFERE_EN_COMPTA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANSFERE_EN_COMPTA)
            Me.columnVILLE_FACTURATION = New Global.System.Data.DataColumn("VILLE_FACTURATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVILLE_FACTURATION)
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
            Me.columnA_TRANSFERER = New Global.System.Data.DataColumn("A_TRANSFERER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_TRANSFERER)
            Me.columnCODE_PAYS = New Global.System.Data.DataColumn("CODE_PAYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_PAYS)
            Me.columnCODE_APE = New Global.System.Data.DataColumn("CODE_APE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_APE)
            Me.columnADRESSE1_FACTURATION.AllowDBNull = false
            Me.columnADRESSE1_FACTURATION.MaxLength = 40
            Me.columnADRESSE2_FACTURATION.AllowDBNull = false
            Me.columnADRESSE2_FACTURATION.MaxLength = 40
            Me.columnADRESSE3_FACTURATION.AllowDBNull = false
            Me.columnADRESSE3_FACTURATION.MaxLength = 40
            Me.columnADRESSES_DE_LIVRAISON.AllowDBNull = false
            Me.columnADRESSES_DE_LIVRAISON.MaxLength = 1073741823
            Me.columnCESSION_CREANCES.AllowDBNull = false
            Me.columnCLE.AllowDBNull = false
            Me.columnCLE.MaxLength = 2
            Me.columnCODE.AllowDBNull = false
            Me.columnCODE.MaxLength = 5
            Me.columnCODE_BANQUE.AllowDBNull = false
            Me.columnCODE_BANQUE.MaxLength = 5
            Me.columnCODE_COMPTABLE.AllowDBNull = false
            Me.columnCODE_COMPTABLE.MaxLength = 16
            Me.columnCODE_GUICHET.AllowDBNull = false
            Me.columnCODE_GUICHET.MaxLength = 5
            Me.columnCODE_POSTAL_FACTURATION.AllowDBNull = false
            Me.columnCODE_POSTAL_FACTURATION.MaxLength = 5
            Me.columnCODE_REGLEMENT.AllowDBNull = false
            Me.columnCODE_REGLEMENT.MaxLength = 8
            Me.columnCODE_REPRESENTANT.AllowDBNull = false
            Me.columnCODE_REPRESENTANT.MaxLength = 5
            Me.columnCODE_TVA.AllowDBNull = false
            Me.columnCODE_TVA.MaxLength = 20
            Me.columnCOMMENTAIRES.AllowDBNull = false
            Me.columnCOMMENTAIRES.MaxLength = 1073741823
            Me.columnCONTACTS.AllowDBNull = false
            Me.columnCONTACTS.MaxLength = 1073741823
            Me.columnCRITERE_DE_GROUPEMENT_1.AllowDBNull = false
            Me.columnCRITERE_DE_GROUPEMENT_1.MaxLength = 1
            Me.columnCRITERE_DE_GROUPEMENT_2.AllowDBNull = false
            Me.columnCRITERE_DE_GROUPEMENT_2.MaxLength = 1
            Me.columnCRITERE_DE_GROUPEMENT_3.AllowDBNull = false
            Me.columnCRITERE_DE_GROUPEMENT_3.MaxLength = 1
            Me.columnDATE_1.AllowDBNull = false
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
            Me.columnE_MAIL.MaxLength = 60
            Me.columnECART_MARGE_DEVIS.AllowDBNull = false
            Me.columnEN_COURS_MAXI.AllowDBNull = false
            Me.columnFLAG_ALERTE.AllowDBNull = false
            Me.columnFLAG_ALERTE.MaxLength = 1
            Me.columnNUM_COMPTE.AllowDBNull = false
            Me.columnNUM_COMPTE.MaxLength = 11
            Me.columnPAYS.AllowDBNull = false
            Me.columnPAYS.MaxLength = 25
            Me.columnPROSPECT.AllowDBNull = false
            Me.columnRAISON_SOCIALE_FACTURATION.AllowDBNull = false
            Me.columnRAISON_SOCIALE_FACTURATION.MaxLength = 40
            Me.columnTAUX_DE_COMMISSION.AllowDBNull = false
            Me.columnTELECOPIE.AllowDBNull = false
            Me.columnTELECOPIE.MaxLength = 25
            Me.columnTELEPHONE.AllowDBNull = false
            Me.columnTELEPHONE.MaxLength = 25
            Me.columnTRANSFERE_EN_COMPTA.AllowDBNull = false
            Me.columnVILLE_FACTURATION.AllowDBNull = false
            Me.columnVILLE_FACTURATION.MaxLength = 40
            Me.columnTAUX_REMISE.AllowDBNull = false
            Me.columnSIRET.AllowDBNull = false
            Me.columnSIRET.MaxLength = 14
            Me.columnOCTROI.AllowDBNull = false
            Me.columnTTC.AllowDBNull = false
            Me.columnCOMPTE_IMPUTATION.AllowDBNull = false
            Me.columnCOMPTE_IMPUTATION.MaxLength = 3
            Me.columnADRESSE_FACTURATION.AllowDBNull = false
            Me.columnADRESSE_TOUJOURS_FACTURER.AllowDBNull = false
            Me.columnADRESSE_LIVRAISON.AllowDBNull = false
            Me.columnA_TRANSFERER.AllowDBNull = false
            Me.columnCODE_PAYS.AllowDBNull = false
            Me.columnCODE_PAYS.MaxLength = 3
            Me.columnCODE_APE.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCLIENTSRow() As CLIENTSRow
            Return CType(Me.NewRow,CLIENTSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CLIENTSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CLIENTSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CLIENTSRowChanged(Me, New CLIENTSRowChangeEvent(CType(e.Row,CLIENTSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CLIENTSRowChanging(Me, New CLIENTSRowChangeEvent(CType(e.Row,CLIENTSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CLIENTSRowDeleted(Me, New CLIENTSRowChangeEvent(CType(e.Row,CLIENTSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CLIENTSRowDeleting(Me, New CLIENTSRowChangeEvent(CType(e.Row,CLIENTSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCLIENTSRow(ByVal row As CLIENTSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsDevis = New dsDevis()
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
            attribute2.FixedValue = "CLIENTSDataTable"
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
    Public Class DEVISOPTRow
        Inherits Global.System.Data.DataRow
        
        Private tableDEVISOPT As DEVISOPTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDEVISOPT = CType(Me.Table,DEVISOPTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_1() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.ADRESSE_1Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.ADRESSE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_2() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.ADRESSE_2Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.ADRESSE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_CLIENT() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CODE_CLIENTColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_CLIENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_DEVISEUR() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CODE_DEVISEURColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_DEVISEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_POSTAL() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CODE_POSTALColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_POSTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_PRODUIT() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CODE_PRODUITColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_PRODUITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_USINE() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CODE_USINEColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_USINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACT() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CONTACTColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CONTACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_1() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CRITERE_1Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CRITERE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_2() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CRITERE_2Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CRITERE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_3() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CRITERE_3Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CRITERE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_DU_DEVIS() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DATE_DU_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DATE_DU_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_OUVERTURE_DOSSIER() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DATE_OUVERTURE_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DATE_OUVERTURE_DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DELAI() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DELAIColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DELAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_DU_DEVIS() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DETAIL_DU_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_DU_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_VARIANTE_1() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DETAIL_VARIANTE_1Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_VARIANTE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_VARIANTE_2() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DETAIL_VARIANTE_2Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_VARIANTE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_VARIANTE_3() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DETAIL_VARIANTE_3Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_VARIANTE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_VARIANTE_4() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DETAIL_VARIANTE_4Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_VARIANTE_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_VARIANTE_5() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DETAIL_VARIANTE_5Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_VARIANTE_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_VARIANTE_6() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DETAIL_VARIANTE_6Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_VARIANTE_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEVISE() As Byte
            Get
                Return CType(Me(Me.tableDEVISOPT.DEVISEColumn),Byte)
            End Get
            Set
                Me(Me.tableDEVISOPT.DEVISEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DONNEES_DIVERSES() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DONNEES_DIVERSESColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DONNEES_DIVERSESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ECART_MARGE() As Short
            Get
                Return CType(Me(Me.tableDEVISOPT.ECART_MARGEColumn),Short)
            End Get
            Set
                Me(Me.tableDEVISOPT.ECART_MARGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMAT_FINI_X() As Short
            Get
                Return CType(Me(Me.tableDEVISOPT.FORMAT_FINI_XColumn),Short)
            End Get
            Set
                Me(Me.tableDEVISOPT.FORMAT_FINI_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMAT_FINI_Y() As Short
            Get
                Return CType(Me(Me.tableDEVISOPT.FORMAT_FINI_YColumn),Short)
            End Get
            Set
                Me(Me.tableDEVISOPT.FORMAT_FINI_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_PRODUIT() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.LIBELLE_PRODUITColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.LIBELLE_PRODUITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARGE_GLOBALE() As Short
            Get
                Return CType(Me(Me.tableDEVISOPT.MARGE_GLOBALEColumn),Short)
            End Get
            Set
                Me(Me.tableDEVISOPT.MARGE_GLOBALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTANT() As Double
            Get
                Return CType(Me(Me.tableDEVISOPT.MONTANTColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.MONTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOM_DU_REPRESENTANT() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.NOM_DU_REPRESENTANTColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.NOM_DU_REPRESENTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTES() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.NOTESColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_DEVIS() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.NUMERO_DE_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.NUMERO_DE_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_DOSSIER() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.NUMERO_DE_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.NUMERO_DE_DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRESENTATION() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.PRESENTATIONColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.PRESENTATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIX_CONCURRENCE() As Double
            Get
                Return CType(Me(Me.tableDEVISOPT.PRIX_CONCURRENCEColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.PRIX_CONCURRENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIX_POUR_QTE_SUPP() As Double
            Get
                Return CType(Me(Me.tableDEVISOPT.PRIX_POUR_QTE_SUPPColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.PRIX_POUR_QTE_SUPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITE_COMMANDEE() As Integer
            Get
                Return CType(Me(Me.tableDEVISOPT.QUANTITE_COMMANDEEColumn),Integer)
            End Get
            Set
                Me(Me.tableDEVISOPT.QUANTITE_COMMANDEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITE_DEVISEE() As Integer
            Get
                Return CType(Me(Me.tableDEVISOPT.QUANTITE_DEVISEEColumn),Integer)
            End Get
            Set
                Me(Me.tableDEVISOPT.QUANTITE_DEVISEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAISON_SOCIALE() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.RAISON_SOCIALEColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.RAISON_SOCIALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REPERTOIRE_OPT() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.REPERTOIRE_OPTColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.REPERTOIRE_OPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REPRESENTANT() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.REPRESENTANTColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.REPRESENTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_DE_COMMISSION() As Short
            Get
                Return CType(Me(Me.tableDEVISOPT.TAUX_DE_COMMISSIONColumn),Short)
            End Get
            Set
                Me(Me.tableDEVISOPT.TAUX_DE_COMMISSIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELECOPIE() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.TELECOPIEColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.TELECOPIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELEPHONE() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.TELEPHONEColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TFAB1() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.TFAB1Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.TFAB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TFAB2() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.TFAB2Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.TFAB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_A_TRANSMETTRE() As Double
            Get
                Return CType(Me(Me.tableDEVISOPT.TOTAL_A_TRANSMETTREColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.TOTAL_A_TRANSMETTREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VILLE() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.VILLEColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.VILLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITE_SUPP() As Integer
            Get
                Return CType(Me(Me.tableDEVISOPT.QUANTITE_SUPPColumn),Integer)
            End Get
            Set
                Me(Me.tableDEVISOPT.QUANTITE_SUPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_TEMP() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DATE_TEMPColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DATE_TEMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_DEVIS_1() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.LIBELLE_DEVIS_1Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.LIBELLE_DEVIS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_DEVIS_2() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.LIBELLE_DEVIS_2Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.LIBELLE_DEVIS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_DEVIS_3() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.LIBELLE_DEVIS_3Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.LIBELLE_DEVIS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ETAT() As Integer
            Get
                Return CType(Me(Me.tableDEVISOPT.ETATColumn),Integer)
            End Get
            Set
                Me(Me.tableDEVISOPT.ETATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_TRANSFERER() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDEVISOPT.A_TRANSFERERColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A_TRANSFERER' dans la table 'DEVISOPT' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEVISOPT.A_TRANSFERERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Long
            Get
                Return CType(Me(Me.tableDEVISOPT.IdColumn),Long)
            End Get
            Set
                Me(Me.tableDEVISOPT.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLIENTSRow() As CLIENTSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DEVISOPT_CLIENTS")),CLIENTSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DEVISOPT_CLIENTS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_TRANSFERERNull() As Boolean
            Return Me.IsNull(Me.tableDEVISOPT.A_TRANSFERERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_TRANSFERERNull()
            Me(Me.tableDEVISOPT.A_TRANSFERERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CLIENTSRow
        Inherits Global.System.Data.DataRow
        
        Private tableCLIENTS As CLIENTSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCLIENTS = CType(Me.Table,CLIENTSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE1_FACTURATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.ADRESSE1_FACTURATIONColumn),String)
            End Get
            Set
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
                Return CType(Me(Me.tableCLIENTS.CODEColumn),String)
            End Get
            Set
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
                Return CType(Me(Me.tableCLIENTS.ECART_MARGE_DEVISColumn),Short)
            End Get
            Set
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
        Public Property TAUX_DE_COMMISSION() As Decimal
            Get
                Return CType(Me(Me.tableCLIENTS.TAUX_DE_COMMISSIONColumn),Decimal)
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
                Return CType(Me(Me.tableCLIENTS.A_TRANSFERERColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.A_TRANSFERERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_PAYS() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_PAYSColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_PAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_APE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLIENTS.CODE_APEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CODE_APE' dans la table 'CLIENTS' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_APEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODE_APENull() As Boolean
            Return Me.IsNull(Me.tableCLIENTS.CODE_APEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODE_APENull()
            Me(Me.tableCLIENTS.CODE_APEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDEVISOPTRows() As DEVISOPTRow()
            If (Me.Table.ChildRelations("DEVISOPT_CLIENTS") Is Nothing) Then
                Return New DEVISOPTRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DEVISOPT_CLIENTS")),DEVISOPTRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DEVISOPTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DEVISOPTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DEVISOPTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DEVISOPTRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CLIENTSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CLIENTSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CLIENTSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CLIENTSRow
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
