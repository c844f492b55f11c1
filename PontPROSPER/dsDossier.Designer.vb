'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDossier"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Private tableDOSSIERS8 As DOSSIERS8DataTable
    
    Private tableBONSLIVRAISON As BONSLIVRAISONDataTable
    
    Private tableCLIENTS As CLIENTSDataTable
    
    Private tableCODEREGL As CODEREGLDataTable
    
    Private tableFJ As FJDataTable
    
    Private tableBONS_COMMANDE As BONS_COMMANDEDataTable
    
    Private tableFACTCLI As FACTCLIDataTable
    
    Private tableFACTURES As FACTURESDataTable
    
    Private tableDEVISOPT As DEVISOPTDataTable
    
    Private tableCONSO As CONSODataTable
    
    Private tableOPER As OPERDataTable
    
    Private tableSECTIONS As SECTIONSDataTable
    
    Private tableMATIERES As MATIERESDataTable
    
    Private tableREGROUP_PR_LIEN As REGROUP_PR_LIENDataTable
    
    Private tablePARAMDIVERS As PARAMDIVERSDataTable
    
    Private relationDOSSIERS8_BONSLIVRAISON As Global.System.Data.DataRelation
    
    Private relationDOSSIERS8_CLIENTS As Global.System.Data.DataRelation
    
    Private relationCLIENTS_CODEREGL As Global.System.Data.DataRelation
    
    Private relationDOSSIERS8_FJ As Global.System.Data.DataRelation
    
    Private relationDOSSIERS8_BONS_COMMANDE As Global.System.Data.DataRelation
    
    Private relationDOSSIERS8_FACTCLI As Global.System.Data.DataRelation
    
    Private relationFACTURES_FACTCLI As Global.System.Data.DataRelation
    
    Private relationDOSSIERS8_CONSO As Global.System.Data.DataRelation
    
    Private relationSECTIONS_FJ As Global.System.Data.DataRelation
    
    Private relationMATIERES_OPER As Global.System.Data.DataRelation
    
    Private relationDEVISOPT_DOSSIERS8 As Global.System.Data.DataRelation
    
    Private relationOPER_FJ As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("DOSSIERS8")) Is Nothing) Then
                MyBase.Tables.Add(New DOSSIERS8DataTable(ds.Tables("DOSSIERS8")))
            End If
            If (Not (ds.Tables("BONSLIVRAISON")) Is Nothing) Then
                MyBase.Tables.Add(New BONSLIVRAISONDataTable(ds.Tables("BONSLIVRAISON")))
            End If
            If (Not (ds.Tables("CLIENTS")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTSDataTable(ds.Tables("CLIENTS")))
            End If
            If (Not (ds.Tables("CODEREGL")) Is Nothing) Then
                MyBase.Tables.Add(New CODEREGLDataTable(ds.Tables("CODEREGL")))
            End If
            If (Not (ds.Tables("FJ")) Is Nothing) Then
                MyBase.Tables.Add(New FJDataTable(ds.Tables("FJ")))
            End If
            If (Not (ds.Tables("BONS_COMMANDE")) Is Nothing) Then
                MyBase.Tables.Add(New BONS_COMMANDEDataTable(ds.Tables("BONS_COMMANDE")))
            End If
            If (Not (ds.Tables("FACTCLI")) Is Nothing) Then
                MyBase.Tables.Add(New FACTCLIDataTable(ds.Tables("FACTCLI")))
            End If
            If (Not (ds.Tables("FACTURES")) Is Nothing) Then
                MyBase.Tables.Add(New FACTURESDataTable(ds.Tables("FACTURES")))
            End If
            If (Not (ds.Tables("DEVISOPT")) Is Nothing) Then
                MyBase.Tables.Add(New DEVISOPTDataTable(ds.Tables("DEVISOPT")))
            End If
            If (Not (ds.Tables("CONSO")) Is Nothing) Then
                MyBase.Tables.Add(New CONSODataTable(ds.Tables("CONSO")))
            End If
            If (Not (ds.Tables("OPER")) Is Nothing) Then
                MyBase.Tables.Add(New OPERDataTable(ds.Tables("OPER")))
            End If
            If (Not (ds.Tables("SECTIONS")) Is Nothing) Then
                MyBase.Tables.Add(New SECTIONSDataTable(ds.Tables("SECTIONS")))
            End If
            If (Not (ds.Tables("MATIERES")) Is Nothing) Then
                MyBase.Tables.Add(New MATIERESDataTable(ds.Tables("MATIERES")))
            End If
            If (Not (ds.Tables("REGROUP_PR_LIEN")) Is Nothing) Then
                MyBase.Tables.Add(New REGROUP_PR_LIENDataTable(ds.Tables("REGROUP_PR_LIEN")))
            End If
            If (Not (ds.Tables("PARAMDIVERS")) Is Nothing) Then
                MyBase.Tables.Add(New PARAMDIVERSDataTable(ds.Tables("PARAMDIVERS")))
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
    Public ReadOnly Property DOSSIERS8() As DOSSIERS8DataTable
        Get
            Return Me.tableDOSSIERS8
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BONSLIVRAISON() As BONSLIVRAISONDataTable
        Get
            Return Me.tableBONSLIVRAISON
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
    Public ReadOnly Property CODEREGL() As CODEREGLDataTable
        Get
            Return Me.tableCODEREGL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FJ() As FJDataTable
        Get
            Return Me.tableFJ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BONS_COMMANDE() As BONS_COMMANDEDataTable
        Get
            Return Me.tableBONS_COMMANDE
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
    Public ReadOnly Property FACTURES() As FACTURESDataTable
        Get
            Return Me.tableFACTURES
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
    Public ReadOnly Property CONSO() As CONSODataTable
        Get
            Return Me.tableCONSO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OPER() As OPERDataTable
        Get
            Return Me.tableOPER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SECTIONS() As SECTIONSDataTable
        Get
            Return Me.tableSECTIONS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MATIERES() As MATIERESDataTable
        Get
            Return Me.tableMATIERES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property REGROUP_PR_LIEN() As REGROUP_PR_LIENDataTable
        Get
            Return Me.tableREGROUP_PR_LIEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PARAMDIVERS() As PARAMDIVERSDataTable
        Get
            Return Me.tablePARAMDIVERS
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
        Dim cln As dsDossier = CType(MyBase.Clone,dsDossier)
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
            If (Not (ds.Tables("DOSSIERS8")) Is Nothing) Then
                MyBase.Tables.Add(New DOSSIERS8DataTable(ds.Tables("DOSSIERS8")))
            End If
            If (Not (ds.Tables("BONSLIVRAISON")) Is Nothing) Then
                MyBase.Tables.Add(New BONSLIVRAISONDataTable(ds.Tables("BONSLIVRAISON")))
            End If
            If (Not (ds.Tables("CLIENTS")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTSDataTable(ds.Tables("CLIENTS")))
            End If
            If (Not (ds.Tables("CODEREGL")) Is Nothing) Then
                MyBase.Tables.Add(New CODEREGLDataTable(ds.Tables("CODEREGL")))
            End If
            If (Not (ds.Tables("FJ")) Is Nothing) Then
                MyBase.Tables.Add(New FJDataTable(ds.Tables("FJ")))
            End If
            If (Not (ds.Tables("BONS_COMMANDE")) Is Nothing) Then
                MyBase.Tables.Add(New BONS_COMMANDEDataTable(ds.Tables("BONS_COMMANDE")))
            End If
            If (Not (ds.Tables("FACTCLI")) Is Nothing) Then
                MyBase.Tables.Add(New FACTCLIDataTable(ds.Tables("FACTCLI")))
            End If
            If (Not (ds.Tables("FACTURES")) Is Nothing) Then
                MyBase.Tables.Add(New FACTURESDataTable(ds.Tables("FACTURES")))
            End If
            If (Not (ds.Tables("DEVISOPT")) Is Nothing) Then
                MyBase.Tables.Add(New DEVISOPTDataTable(ds.Tables("DEVISOPT")))
            End If
            If (Not (ds.Tables("CONSO")) Is Nothing) Then
                MyBase.Tables.Add(New CONSODataTable(ds.Tables("CONSO")))
            End If
            If (Not (ds.Tables("OPER")) Is Nothing) Then
                MyBase.Tables.Add(New OPERDataTable(ds.Tables("OPER")))
            End If
            If (Not (ds.Tables("SECTIONS")) Is Nothing) Then
                MyBase.Tables.Add(New SECTIONSDataTable(ds.Tables("SECTIONS")))
            End If
            If (Not (ds.Tables("MATIERES")) Is Nothing) Then
                MyBase.Tables.Add(New MATIERESDataTable(ds.Tables("MATIERES")))
            End If
            If (Not (ds.Tables("REGROUP_PR_LIEN")) Is Nothing) Then
                MyBase.Tables.Add(New REGROUP_PR_LIENDataTable(ds.Tables("REGROUP_PR_LIEN")))
            End If
            If (Not (ds.Tables("PARAMDIVERS")) Is Nothing) Then
                MyBase.Tables.Add(New PARAMDIVERSDataTable(ds.Tables("PARAMDIVERS")))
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
        Me.tableDOSSIERS8 = CType(MyBase.Tables("DOSSIERS8"),DOSSIERS8DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDOSSIERS8) Is Nothing) Then
                Me.tableDOSSIERS8.InitVars
            End If
        End If
        Me.tableBONSLIVRAISON = CType(MyBase.Tables("BONSLIVRAISON"),BONSLIVRAISONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBONSLIVRAISON) Is Nothing) Then
                Me.tableBONSLIVRAISON.InitVars
            End If
        End If
        Me.tableCLIENTS = CType(MyBase.Tables("CLIENTS"),CLIENTSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLIENTS) Is Nothing) Then
                Me.tableCLIENTS.InitVars
            End If
        End If
        Me.tableCODEREGL = CType(MyBase.Tables("CODEREGL"),CODEREGLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCODEREGL) Is Nothing) Then
                Me.tableCODEREGL.InitVars
            End If
        End If
        Me.tableFJ = CType(MyBase.Tables("FJ"),FJDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFJ) Is Nothing) Then
                Me.tableFJ.InitVars
            End If
        End If
        Me.tableBONS_COMMANDE = CType(MyBase.Tables("BONS_COMMANDE"),BONS_COMMANDEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBONS_COMMANDE) Is Nothing) Then
                Me.tableBONS_COMMANDE.InitVars
            End If
        End If
        Me.tableFACTCLI = CType(MyBase.Tables("FACTCLI"),FACTCLIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFACTCLI) Is Nothing) Then
                Me.tableFACTCLI.InitVars
            End If
        End If
        Me.tableFACTURES = CType(MyBase.Tables("FACTURES"),FACTURESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFACTURES) Is Nothing) Then
                Me.tableFACTURES.InitVars
            End If
        End If
        Me.tableDEVISOPT = CType(MyBase.Tables("DEVISOPT"),DEVISOPTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEVISOPT) Is Nothing) Then
                Me.tableDEVISOPT.InitVars
            End If
        End If
        Me.tableCONSO = CType(MyBase.Tables("CONSO"),CONSODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONSO) Is Nothing) Then
                Me.tableCONSO.InitVars
            End If
        End If
        Me.tableOPER = CType(MyBase.Tables("OPER"),OPERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPER) Is Nothing) Then
                Me.tableOPER.InitVars
            End If
        End If
        Me.tableSECTIONS = CType(MyBase.Tables("SECTIONS"),SECTIONSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSECTIONS) Is Nothing) Then
                Me.tableSECTIONS.InitVars
            End If
        End If
        Me.tableMATIERES = CType(MyBase.Tables("MATIERES"),MATIERESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMATIERES) Is Nothing) Then
                Me.tableMATIERES.InitVars
            End If
        End If
        Me.tableREGROUP_PR_LIEN = CType(MyBase.Tables("REGROUP_PR_LIEN"),REGROUP_PR_LIENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableREGROUP_PR_LIEN) Is Nothing) Then
                Me.tableREGROUP_PR_LIEN.InitVars
            End If
        End If
        Me.tablePARAMDIVERS = CType(MyBase.Tables("PARAMDIVERS"),PARAMDIVERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePARAMDIVERS) Is Nothing) Then
                Me.tablePARAMDIVERS.InitVars
            End If
        End If
        Me.relationDOSSIERS8_BONSLIVRAISON = Me.Relations("DOSSIERS8_BONSLIVRAISON")
        Me.relationDOSSIERS8_CLIENTS = Me.Relations("DOSSIERS8_CLIENTS")
        Me.relationCLIENTS_CODEREGL = Me.Relations("CLIENTS_CODEREGL")
        Me.relationDOSSIERS8_FJ = Me.Relations("DOSSIERS8_FJ")
        Me.relationDOSSIERS8_BONS_COMMANDE = Me.Relations("DOSSIERS8_BONS_COMMANDE")
        Me.relationDOSSIERS8_FACTCLI = Me.Relations("DOSSIERS8_FACTCLI")
        Me.relationFACTURES_FACTCLI = Me.Relations("FACTURES_FACTCLI")
        Me.relationDOSSIERS8_CONSO = Me.Relations("DOSSIERS8_CONSO")
        Me.relationSECTIONS_FJ = Me.Relations("SECTIONS_FJ")
        Me.relationMATIERES_OPER = Me.Relations("MATIERES_OPER")
        Me.relationDEVISOPT_DOSSIERS8 = Me.Relations("DEVISOPT_DOSSIERS8")
        Me.relationOPER_FJ = Me.Relations("OPER_FJ")
    End Sub
    
End Class
