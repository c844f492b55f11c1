Option Strict Off
Option Explicit On

Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsFacture"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsFacture.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFACTURES = New FACTURESDataTable()
        MyBase.Tables.Add(Me.tableFACTURES)
        Me.tableMemo_corps = New Memo_corpsDataTable()
        MyBase.Tables.Add(Me.tableMemo_corps)
        Me.tableDOSSIERS8 = New DOSSIERS8DataTable()
        MyBase.Tables.Add(Me.tableDOSSIERS8)
        Me.tableFACTURES_LIGNE = New FACTURES_LIGNEDataTable()
        MyBase.Tables.Add(Me.tableFACTURES_LIGNE)
        Me.tablePRODUITS = New PRODUITSDataTable()
        MyBase.Tables.Add(Me.tablePRODUITS)
        Me.tableDEVISOPT = New DEVISOPTDataTable()
        MyBase.Tables.Add(Me.tableDEVISOPT)
        Me.tableMontant_Regroupes = New Montant_RegroupesDataTable()
        MyBase.Tables.Add(Me.tableMontant_Regroupes)
        Me.tableFACTCLI = New FACTCLIDataTable()
        MyBase.Tables.Add(Me.tableFACTCLI)
        Me.tableQuantites_Par_Devis = New Quantites_Par_DevisDataTable()
        MyBase.Tables.Add(Me.tableQuantites_Par_Devis)
        Me.tableCLIENTS = New CLIENTSDataTable()
        MyBase.Tables.Add(Me.tableCLIENTS)
        Me.tableIMPUTATION = New IMPUTATIONDataTable()
        MyBase.Tables.Add(Me.tableIMPUTATION)
        Me.tableCODEREGL = New CODEREGLDataTable()
        MyBase.Tables.Add(Me.tableCODEREGL)
        Me.relationFACTURES_Corps = New Global.System.Data.DataRelation("FACTURES_Corps", New Global.System.Data.DataColumn() {Me.tableFACTURES.NUMERO_DE_FACTUREColumn}, New Global.System.Data.DataColumn() {Me.tableMemo_corps.Numero_de_FactureColumn}, false)
        Me.Relations.Add(Me.relationFACTURES_Corps)
        Me.relationMemo_corps_FACTURES_LIGNE = New Global.System.Data.DataRelation("Memo_corps_FACTURES_LIGNE", New Global.System.Data.DataColumn() {Me.tableMemo_corps.Numero_de_FactureColumn, Me.tableMemo_corps.Numero_LigneColumn}, New Global.System.Data.DataColumn() {Me.tableFACTURES_LIGNE.NUMERO_DE_FACTUREColumn, Me.tableFACTURES_LIGNE.NUMERO_DE_LIGNEColumn}, false)
        Me.Relations.Add(Me.relationMemo_corps_FACTURES_LIGNE)
        Me.relationFACTURES_FACTURES_LIGNE = New Global.System.Data.DataRelation("FACTURES_FACTURES_LIGNE", New Global.System.Data.DataColumn() {Me.tableFACTURES.NUMERO_DE_FACTUREColumn}, New Global.System.Data.DataColumn() {Me.tableFACTURES_LIGNE.NUMERO_DE_FACTUREColumn}, false)
        Me.Relations.Add(Me.relationFACTURES_FACTURES_LIGNE)
        Me.relationMontant_Regroupes = New Global.System.Data.DataRelation("Montant_Regroupes", New Global.System.Data.DataColumn() {Me.tableMemo_corps.Numero_de_FactureColumn, Me.tableMemo_corps.Numero_LigneColumn}, New Global.System.Data.DataColumn() {Me.tableMontant_Regroupes.NUMERO_DE_FACTUREColumn, Me.tableMontant_Regroupes.Numero_LigneColumn}, false)
        Me.Relations.Add(Me.relationMontant_Regroupes)
        Me.relationFACTURES_FACTCLI = New Global.System.Data.DataRelation("FACTURES_FACTCLI", New Global.System.Data.DataColumn() {Me.tableFACTURES.NUMERO_DE_FACTUREColumn}, New Global.System.Data.DataColumn() {Me.tableFACTCLI.NUM_FACTUREColumn}, false)
        Me.Relations.Add(Me.relationFACTURES_FACTCLI)
        Me.relationFACTCLI_DOSSIERS8 = New Global.System.Data.DataRelation("FACTCLI_DOSSIERS8", New Global.System.Data.DataColumn() {Me.tableFACTCLI.NUM_DOSSIERColumn}, New Global.System.Data.DataColumn() {Me.tableDOSSIERS8.NUMERO_DOSSIERColumn}, false)
        Me.Relations.Add(Me.relationFACTCLI_DOSSIERS8)
        Me.relationCORPS_DEVIS = New Global.System.Data.DataRelation("CORPS_DEVIS", New Global.System.Data.DataColumn() {Me.tableMemo_corps.Numero_DevisColumn}, New Global.System.Data.DataColumn() {Me.tableDEVISOPT.NUMERO_DE_DEVISColumn}, false)
        Me.Relations.Add(Me.relationCORPS_DEVIS)
        Me.relationFACTURES_Qte_Devis = New Global.System.Data.DataRelation("FACTURES_Qte_Devis", New Global.System.Data.DataColumn() {Me.tableFACTURES.NUMERO_DE_FACTUREColumn}, New Global.System.Data.DataColumn() {Me.tableQuantites_Par_Devis.NUMERO_DE_FACTUREColumn}, false)
        Me.Relations.Add(Me.relationFACTURES_Qte_Devis)
        Me.relationCODEREGL_FACTURES = New Global.System.Data.DataRelation("CODEREGL_FACTURES", New Global.System.Data.DataColumn() {Me.tableCODEREGL.CODE_REGLEMENTColumn}, New Global.System.Data.DataColumn() {Me.tableFACTURES.CODE_REGLEMENTColumn}, false)
        Me.Relations.Add(Me.relationCODEREGL_FACTURES)
        Me.relationMemo_corps_IMPUTATION = New Global.System.Data.DataRelation("Memo_corps_IMPUTATION", New Global.System.Data.DataColumn() {Me.tableIMPUTATION.CODEColumn}, New Global.System.Data.DataColumn() {Me.tableMemo_corps.Code_ImputationColumn}, false)
        Me.Relations.Add(Me.relationMemo_corps_IMPUTATION)
        Me.relationFACTURES_CLIENTS = New Global.System.Data.DataRelation("FACTURES_CLIENTS", New Global.System.Data.DataColumn() {Me.tableCLIENTS.CODEColumn}, New Global.System.Data.DataColumn() {Me.tableFACTURES.CODE_CLIENTColumn}, false)
        Me.Relations.Add(Me.relationFACTURES_CLIENTS)
        Me.relationFACTURES_DOSSIERS8 = New Global.System.Data.DataRelation("FACTURES_DOSSIERS8", New Global.System.Data.DataColumn() {Me.tableDOSSIERS8.NUMERO_DOSSIERColumn}, New Global.System.Data.DataColumn() {Me.tableFACTURES.NUMERO_DE_DOSSIERColumn}, false)
        Me.Relations.Add(Me.relationFACTURES_DOSSIERS8)
        Me.relationFACTURES_PRODUITS = New Global.System.Data.DataRelation("FACTURES_PRODUITS", New Global.System.Data.DataColumn() {Me.tablePRODUITS.CODEColumn}, New Global.System.Data.DataColumn() {Me.tableFACTURES.CODE_PRODUITColumn}, false)
        Me.Relations.Add(Me.relationFACTURES_PRODUITS)
        Me.relationFACTURES_DEVISOPT = New Global.System.Data.DataRelation("FACTURES_DEVISOPT", New Global.System.Data.DataColumn() {Me.tableDEVISOPT.NUMERO_DE_DEVISColumn}, New Global.System.Data.DataColumn() {Me.tableFACTURES.NUMERO_DE_DEVISColumn}, false)
        Me.Relations.Add(Me.relationFACTURES_DEVISOPT)
        Me.relationCORPS_DOSSIERS = New Global.System.Data.DataRelation("CORPS_DOSSIERS", New Global.System.Data.DataColumn() {Me.tableDOSSIERS8.NUMERO_DOSSIERColumn}, New Global.System.Data.DataColumn() {Me.tableMemo_corps.Numero_DossierColumn}, false)
        Me.Relations.Add(Me.relationCORPS_DOSSIERS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFACTURES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMemo_corps() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDOSSIERS8() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFACTURES_LIGNE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePRODUITS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDEVISOPT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMontant_Regroupes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFACTCLI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQuantites_Par_Devis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCLIENTS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIMPUTATION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCODEREGL() As Boolean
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
        Dim ds As dsFacture = New dsFacture()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FACTURESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACOMPTE As Global.System.Data.DataColumn
        
        Private columnADRESSE_1 As Global.System.Data.DataColumn
        
        Private columnADRESSE_2 As Global.System.Data.DataColumn
        
        Private columnADRESSE_3 As Global.System.Data.DataColumn
        
        Private columnCODE_CLIENT As Global.System.Data.DataColumn
        
        Private columnCODE_POSTAL As Global.System.Data.DataColumn
        
        Private columnCODE_PRODUIT As Global.System.Data.DataColumn
        
        Private columnCODE_REGLEMENT As Global.System.Data.DataColumn
        
        Private columnCODE_REPRESENTANT As Global.System.Data.DataColumn
        
        Private columnCOMMENTAIRE_1 As Global.System.Data.DataColumn
        
        Private columnCOMMENTAIRE_2 As Global.System.Data.DataColumn
        
        Private columnCOMMENTAIRE_3 As Global.System.Data.DataColumn
        
        Private columnCORPS As Global.System.Data.DataColumn
        
        Private columnCTVA1 As Global.System.Data.DataColumn
        
        Private columnCTVA2 As Global.System.Data.DataColumn
        
        Private columnCTVA3 As Global.System.Data.DataColumn
        
        Private columnCTVA4 As Global.System.Data.DataColumn
        
        Private columnCTVA5 As Global.System.Data.DataColumn
        
        Private columnDATE_DE_REGLEMENT As Global.System.Data.DataColumn
        
        Private columnDATE_ECHEANCE As Global.System.Data.DataColumn
        
        Private columnFACTURE_EN_EUROS As Global.System.Data.DataColumn
        
        Private columnFACTURE_SOLDEE As Global.System.Data.DataColumn
        
        Private columnFLAG_BAREME As Global.System.Data.DataColumn
        
        Private columnFLAG_DIVERS As Global.System.Data.DataColumn
        
        Private columnHT1 As Global.System.Data.DataColumn
        
        Private columnHT2 As Global.System.Data.DataColumn
        
        Private columnHT3 As Global.System.Data.DataColumn
        
        Private columnHT4 As Global.System.Data.DataColumn
        
        Private columnHT5 As Global.System.Data.DataColumn
        
        Private columnJOUR As Global.System.Data.DataColumn
        
        Private columnMONTANTS_REGROUPES As Global.System.Data.DataColumn
        
        Private columnNREF As Global.System.Data.DataColumn
        
        Private columnNUMERO_DE_DEVIS As Global.System.Data.DataColumn
        
        Private columnNUMERO_DE_DOSSIER As Global.System.Data.DataColumn
        
        Private columnNUMERO_DE_FACTURE As Global.System.Data.DataColumn
        
        Private columnPAYS As Global.System.Data.DataColumn
        
        Private columnQUANTITES_PAR_DEVIS As Global.System.Data.DataColumn
        
        Private columnRAISON_SOCIALE As Global.System.Data.DataColumn
        
        Private columnTAUX_DE_COMMISSION As Global.System.Data.DataColumn
        
        Private columnTAUX_OCTROI As Global.System.Data.DataColumn
        
        Private columnTRANSFERT_COMPTA As Global.System.Data.DataColumn
        
        Private columnTTC As Global.System.Data.DataColumn
        
        Private columnTYPE_PIECE As Global.System.Data.DataColumn
        
        Private columnVILLE As Global.System.Data.DataColumn
        
        Private columnVREF As Global.System.Data.DataColumn
        
        Private columnCLE_DE_FACTURE As Global.System.Data.DataColumn
        
        Private columnOCTROI As Global.System.Data.DataColumn
        
        Private columnAVOIR_SUR_FACTURE As Global.System.Data.DataColumn
        
        Private columnTRANSFERT_FACTOR As Global.System.Data.DataColumn
        
        Private columnA_TRANSFERER As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FACTURES"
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
        Public ReadOnly Property ACOMPTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACOMPTE
            End Get
        End Property
        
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
        Public ReadOnly Property CODE_CLIENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_CLIENT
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
        Public ReadOnly Property COMMENTAIRE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMENTAIRE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMENTAIRE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CORPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCORPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTVA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTVA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTVA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTVA4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTVA5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_DE_REGLEMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_DE_REGLEMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_ECHEANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_ECHEANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FACTURE_EN_EUROSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFACTURE_EN_EUROS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FACTURE_SOLDEEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFACTURE_SOLDEE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FLAG_BAREMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLAG_BAREME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FLAG_DIVERSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLAG_DIVERS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HT4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHT4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HT5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHT5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JOURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONTANTS_REGROUPESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTANTS_REGROUPES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NREFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNREF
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
        Public ReadOnly Property NUMERO_DE_FACTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DE_FACTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITES_PAR_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITES_PAR_DEVIS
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
        Public ReadOnly Property TAUX_OCTROIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAUX_OCTROI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANSFERT_COMPTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSFERT_COMPTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TYPE_PIECEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_PIECE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VILLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVILLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VREFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVREF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLE_DE_FACTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLE_DE_FACTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OCTROIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCTROI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AVOIR_SUR_FACTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVOIR_SUR_FACTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANSFERT_FACTORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSFERT_FACTOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_TRANSFERERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_TRANSFERER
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FACTURESRow
            Get
                Return CType(Me.Rows(index),FACTURESRow)
            End Get
        End Property
        
        Public Event FACTURESRowChanging As FACTURESRowChangeEventHandler
        
    End Class
    
End Class
