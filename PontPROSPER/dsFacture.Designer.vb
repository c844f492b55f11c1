Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsFacture"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Private tableFACTURES As FACTURESDataTable
    
    Private tableMemo_corps As Memo_corpsDataTable
    
    Private tableDOSSIERS8 As DOSSIERS8DataTable
    
    Private tableFACTURES_LIGNE As FACTURES_LIGNEDataTable
    
    Private tablePRODUITS As PRODUITSDataTable
    
    Private tableDEVISOPT As DEVISOPTDataTable
    
    Private tableMontant_Regroupes As Montant_RegroupesDataTable
    
    Private tableFACTCLI As FACTCLIDataTable
    
    Private tableQuantites_Par_Devis As Quantites_Par_DevisDataTable
    
    Private tableCLIENTS As CLIENTSDataTable
    
    Private tableIMPUTATION As IMPUTATIONDataTable
    
    Private tableCODEREGL As CODEREGLDataTable
    
    Private relationFACTURES_Corps As Global.System.Data.DataRelation
    
    Private relationMemo_corps_FACTURES_LIGNE As Global.System.Data.DataRelation
    
    Private relationFACTURES_FACTURES_LIGNE As Global.System.Data.DataRelation
    
    Private relationMontant_Regroupes As Global.System.Data.DataRelation
    
    Private relationFACTURES_FACTCLI As Global.System.Data.DataRelation
    
    Private relationFACTCLI_DOSSIERS8 As Global.System.Data.DataRelation
    
    Private relationCORPS_DEVIS As Global.System.Data.DataRelation
    
    Private relationFACTURES_Qte_Devis As Global.System.Data.DataRelation
    
    Private relationCODEREGL_FACTURES As Global.System.Data.DataRelation
    
    Private relationMemo_corps_IMPUTATION As Global.System.Data.DataRelation
    
    Private relationFACTURES_CLIENTS As Global.System.Data.DataRelation
    
    Private relationFACTURES_DOSSIERS8 As Global.System.Data.DataRelation
    
    Private relationFACTURES_PRODUITS As Global.System.Data.DataRelation
    
    Private relationFACTURES_DEVISOPT As Global.System.Data.DataRelation
    
    Private relationCORPS_DOSSIERS As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("FACTURES")) Is Nothing) Then
                MyBase.Tables.Add(New FACTURESDataTable(ds.Tables("FACTURES")))
            End If
            If (Not (ds.Tables("Memo_corps")) Is Nothing) Then
                MyBase.Tables.Add(New Memo_corpsDataTable(ds.Tables("Memo_corps")))
            End If
            If (Not (ds.Tables("DOSSIERS8")) Is Nothing) Then
                MyBase.Tables.Add(New DOSSIERS8DataTable(ds.Tables("DOSSIERS8")))
            End If
            If (Not (ds.Tables("FACTURES_LIGNE")) Is Nothing) Then
                MyBase.Tables.Add(New FACTURES_LIGNEDataTable(ds.Tables("FACTURES_LIGNE")))
            End If
            If (Not (ds.Tables("PRODUITS")) Is Nothing) Then
                MyBase.Tables.Add(New PRODUITSDataTable(ds.Tables("PRODUITS")))
            End If
            If (Not (ds.Tables("DEVISOPT")) Is Nothing) Then
                MyBase.Tables.Add(New DEVISOPTDataTable(ds.Tables("DEVISOPT")))
            End If
            If (Not (ds.Tables("Montant_Regroupes")) Is Nothing) Then
                MyBase.Tables.Add(New Montant_RegroupesDataTable(ds.Tables("Montant_Regroupes")))
            End If
            If (Not (ds.Tables("FACTCLI")) Is Nothing) Then
                MyBase.Tables.Add(New FACTCLIDataTable(ds.Tables("FACTCLI")))
            End If
            If (Not (ds.Tables("Quantites_Par_Devis")) Is Nothing) Then
                MyBase.Tables.Add(New Quantites_Par_DevisDataTable(ds.Tables("Quantites_Par_Devis")))
            End If
            If (Not (ds.Tables("CLIENTS")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTSDataTable(ds.Tables("CLIENTS")))
            End If
            If (Not (ds.Tables("IMPUTATION")) Is Nothing) Then
                MyBase.Tables.Add(New IMPUTATIONDataTable(ds.Tables("IMPUTATION")))
            End If
            If (Not (ds.Tables("CODEREGL")) Is Nothing) Then
                MyBase.Tables.Add(New CODEREGLDataTable(ds.Tables("CODEREGL")))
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
    Public ReadOnly Property FACTURES() As FACTURESDataTable
        Get
            Return Me.tableFACTURES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Memo_corps() As Memo_corpsDataTable
        Get
            Return Me.tableMemo_corps
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DOSSIERS8() As DOSSIERS8DataTable
        Get
            Return Me.tableDOSSIERS8
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FACTURES_LIGNE() As FACTURES_LIGNEDataTable
        Get
            Return Me.tableFACTURES_LIGNE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PRODUITS() As PRODUITSDataTable
        Get
            Return Me.tablePRODUITS
        End Get
    End Property
    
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
    Public ReadOnly Property Montant_Regroupes() As Montant_RegroupesDataTable
        Get
            Return Me.tableMontant_Regroupes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FACTCLI() As FACTCLIDataTable
        Get
            Return Me.tableFACTCLI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Quantites_Par_Devis() As Quantites_Par_DevisDataTable
        Get
            Return Me.tableQuantites_Par_Devis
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IMPUTATION() As IMPUTATIONDataTable
        Get
            Return Me.tableIMPUTATION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CODEREGL() As CODEREGLDataTable
        Get
            Return Me.tableCODEREGL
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
        Dim cln As dsFacture = CType(MyBase.Clone,dsFacture)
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
            If (Not (ds.Tables("FACTURES")) Is Nothing) Then
                MyBase.Tables.Add(New FACTURESDataTable(ds.Tables("FACTURES")))
            End If
            If (Not (ds.Tables("Memo_corps")) Is Nothing) Then
                MyBase.Tables.Add(New Memo_corpsDataTable(ds.Tables("Memo_corps")))
            End If
            If (Not (ds.Tables("DOSSIERS8")) Is Nothing) Then
                MyBase.Tables.Add(New DOSSIERS8DataTable(ds.Tables("DOSSIERS8")))
            End If
            If (Not (ds.Tables("FACTURES_LIGNE")) Is Nothing) Then
                MyBase.Tables.Add(New FACTURES_LIGNEDataTable(ds.Tables("FACTURES_LIGNE")))
            End If
            If (Not (ds.Tables("PRODUITS")) Is Nothing) Then
                MyBase.Tables.Add(New PRODUITSDataTable(ds.Tables("PRODUITS")))
            End If
            If (Not (ds.Tables("DEVISOPT")) Is Nothing) Then
                MyBase.Tables.Add(New DEVISOPTDataTable(ds.Tables("DEVISOPT")))
            End If
            If (Not (ds.Tables("Montant_Regroupes")) Is Nothing) Then
                MyBase.Tables.Add(New Montant_RegroupesDataTable(ds.Tables("Montant_Regroupes")))
            End If
            If (Not (ds.Tables("FACTCLI")) Is Nothing) Then
                MyBase.Tables.Add(New FACTCLIDataTable(ds.Tables("FACTCLI")))
            End If
            If (Not (ds.Tables("Quantites_Par_Devis")) Is Nothing) Then
                MyBase.Tables.Add(New Quantites_Par_DevisDataTable(ds.Tables("Quantites_Par_Devis")))
            End If
            If (Not (ds.Tables("CLIENTS")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTSDataTable(ds.Tables("CLIENTS")))
            End If
            If (Not (ds.Tables("IMPUTATION")) Is Nothing) Then
                MyBase.Tables.Add(New IMPUTATIONDataTable(ds.Tables("IMPUTATION")))
            End If
            If (Not (ds.Tables("CODEREGL")) Is Nothing) Then
                MyBase.Tables.Add(New CODEREGLDataTable(ds.Tables("CODEREGL")))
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
        Me.tableFACTURES = CType(MyBase.Tables("FACTURES"),FACTURESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFACTURES) Is Nothing) Then
                Me.tableFACTURES.InitVars
            End If
        End If
        Me.tableMemo_corps = CType(MyBase.Tables("Memo_corps"),Memo_corpsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMemo_corps) Is Nothing) Then
                Me.tableMemo_corps.InitVars
            End If
        End If
        Me.tableDOSSIERS8 = CType(MyBase.Tables("DOSSIERS8"),DOSSIERS8DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDOSSIERS8) Is Nothing) Then
                Me.tableDOSSIERS8.InitVars
            End If
        End If
        Me.tableFACTURES_LIGNE = CType(MyBase.Tables("FACTURES_LIGNE"),FACTURES_LIGNEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFACTURES_LIGNE) Is Nothing) Then
                Me.tableFACTURES_LIGNE.InitVars
            End If
        End If
        Me.tablePRODUITS = CType(MyBase.Tables("PRODUITS"),PRODUITSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRODUITS) Is Nothing) Then
                Me.tablePRODUITS.InitVars
            End If
        End If
        Me.tableDEVISOPT = CType(MyBase.Tables("DEVISOPT"),DEVISOPTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEVISOPT) Is Nothing) Then
                Me.tableDEVISOPT.InitVars
            End If
        End If
        Me.tableMontant_Regroupes = CType(MyBase.Tables("Montant_Regroupes"),Montant_RegroupesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMontant_Regroupes) Is Nothing) Then
                Me.tableMontant_Regroupes.InitVars
            End If
        End If
        Me.tableFACTCLI = CType(MyBase.Tables("FACTCLI"),FACTCLIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFACTCLI) Is Nothing) Then
                Me.tableFACTCLI.InitVars
            End If
        End If
        Me.tableQuantites_Par_Devis = CType(MyBase.Tables("Quantites_Par_Devis"),Quantites_Par_DevisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQuantites_Par_Devis) Is Nothing) Then
                Me.tableQuantites_Par_Devis.InitVars
            End If
        End If
        Me.tableCLIENTS = CType(MyBase.Tables("CLIENTS"),CLIENTSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLIENTS) Is Nothing) Then
                Me.tableCLIENTS.InitVars
            End If
        End If
        Me.tableIMPUTATION = CType(MyBase.Tables("IMPUTATION"),IMPUTATIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIMPUTATION) Is Nothing) Then
                Me.tableIMPUTATION.InitVars
            End If
        End If
        Me.tableCODEREGL = CType(MyBase.Tables("CODEREGL"),CODEREGLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCODEREGL) Is Nothing) Then
                Me.tableCODEREGL.InitVars
            End If
        End If
        Me.relationFACTURES_Corps = Me.Relations("FACTURES_Corps")
        Me.relationMemo_corps_FACTURES_LIGNE = Me.Relations("Memo_corps_FACTURES_LIGNE")
        Me.relationFACTURES_FACTURES_LIGNE = Me.Relations("FACTURES_FACTURES_LIGNE")
        Me.relationMontant_Regroupes = Me.Relations("Montant_Regroupes")
        Me.relationFACTURES_FACTCLI = Me.Relations("FACTURES_FACTCLI")
        Me.relationFACTCLI_DOSSIERS8 = Me.Relations("FACTCLI_DOSSIERS8")
        Me.relationCORPS_DEVIS = Me.Relations("CORPS_DEVIS")
        Me.relationFACTURES_Qte_Devis = Me.Relations("FACTURES_Qte_Devis")
        Me.relationCODEREGL_FACTURES = Me.Relations("CODEREGL_FACTURES")
        Me.relationMemo_corps_IMPUTATION = Me.Relations("Memo_corps_IMPUTATION")
        Me.relationFACTURES_CLIENTS = Me.Relations("FACTURES_CLIENTS")
        Me.relationFACTURES_DOSSIERS8 = Me.Relations("FACTURES_DOSSIERS8")
        Me.relationFACTURES_PRODUITS = Me.Relations("FACTURES_PRODUITS")
        Me.relationFACTURES_DEVISOPT = Me.Relations("FACTURES_DEVISOPT")
        Me.relationCORPS_DOSSIERS = Me.Relations("CORPS_DOSSIERS")
    End Sub
    
End Class
