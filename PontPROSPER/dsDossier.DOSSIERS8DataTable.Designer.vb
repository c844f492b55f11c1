Option Strict Off
Option Explicit On

Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDossier"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDossier.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDOSSIERS8 = New DOSSIERS8DataTable()
        MyBase.Tables.Add(Me.tableDOSSIERS8)
        Me.tableBONSLIVRAISON = New BONSLIVRAISONDataTable()
        MyBase.Tables.Add(Me.tableBONSLIVRAISON)
        Me.tableCLIENTS = New CLIENTSDataTable()
        MyBase.Tables.Add(Me.tableCLIENTS)
        Me.tableCODEREGL = New CODEREGLDataTable()
        MyBase.Tables.Add(Me.tableCODEREGL)
        Me.tableFJ = New FJDataTable()
        MyBase.Tables.Add(Me.tableFJ)
        Me.tableBONS_COMMANDE = New BONS_COMMANDEDataTable()
        MyBase.Tables.Add(Me.tableBONS_COMMANDE)
        Me.tableFACTCLI = New FACTCLIDataTable()
        MyBase.Tables.Add(Me.tableFACTCLI)
        Me.tableFACTURES = New FACTURESDataTable()
        MyBase.Tables.Add(Me.tableFACTURES)
        Me.tableDEVISOPT = New DEVISOPTDataTable()
        MyBase.Tables.Add(Me.tableDEVISOPT)
        Me.tableCONSO = New CONSODataTable()
        MyBase.Tables.Add(Me.tableCONSO)
        Me.tableOPER = New OPERDataTable()
        MyBase.Tables.Add(Me.tableOPER)
        Me.tableSECTIONS = New SECTIONSDataTable()
        MyBase.Tables.Add(Me.tableSECTIONS)
        Me.tableMATIERES = New MATIERESDataTable()
        MyBase.Tables.Add(Me.tableMATIERES)
        Me.tableREGROUP_PR_LIEN = New REGROUP_PR_LIENDataTable()
        MyBase.Tables.Add(Me.tableREGROUP_PR_LIEN)
        Me.tablePARAMDIVERS = New PARAMDIVERSDataTable()
        MyBase.Tables.Add(Me.tablePARAMDIVERS)
        Me.relationDOSSIERS8_BONSLIVRAISON = New Global.System.Data.DataRelation("DOSSIERS8_BONSLIVRAISON", New Global.System.Data.DataColumn() {Me.tableDOSSIERS8.NUMERO_DOSSIERColumn}, New Global.System.Data.DataColumn() {Me.tableBONSLIVRAISON.NUMERO_DU_DOSSIERColumn}, false)
        Me.Relations.Add(Me.relationDOSSIERS8_BONSLIVRAISON)
        Me.relationDOSSIERS8_CLIENTS = New Global.System.Data.DataRelation("DOSSIERS8_CLIENTS", New Global.System.Data.DataColumn() {Me.tableCLIENTS.CODEColumn}, New Global.System.Data.DataColumn() {Me.tableDOSSIERS8.CODE_CLIENTColumn}, false)
        Me.Relations.Add(Me.relationDOSSIERS8_CLIENTS)
        Me.relationCLIENTS_CODEREGL = New Global.System.Data.DataRelation("CLIENTS_CODEREGL", New Global.System.Data.DataColumn() {Me.tableCODEREGL.CODE_REGLEMENTColumn}, New Global.System.Data.DataColumn() {Me.tableCLIENTS.CODE_REGLEMENTColumn}, false)
        Me.Relations.Add(Me.relationCLIENTS_CODEREGL)
        Me.relationDOSSIERS8_FJ = New Global.System.Data.DataRelation("DOSSIERS8_FJ", New Global.System.Data.DataColumn() {Me.tableDOSSIERS8.NUMERO_DOSSIERColumn}, New Global.System.Data.DataColumn() {Me.tableFJ.DOSSIERColumn}, false)
        Me.Relations.Add(Me.relationDOSSIERS8_FJ)
        Me.relationDOSSIERS8_BONS_COMMANDE = New Global.System.Data.DataRelation("DOSSIERS8_BONS_COMMANDE", New Global.System.Data.DataColumn() {Me.tableDOSSIERS8.NUMERO_DOSSIERColumn}, New Global.System.Data.DataColumn() {Me.tableBONS_COMMANDE.NUMERO_DU_DOSSIERColumn}, false)
        Me.Relations.Add(Me.relationDOSSIERS8_BONS_COMMANDE)
        Me.relationDOSSIERS8_FACTCLI = New Global.System.Data.DataRelation("DOSSIERS8_FACTCLI", New Global.System.Data.DataColumn() {Me.tableDOSSIERS8.NUMERO_DOSSIERColumn}, New Global.System.Data.DataColumn() {Me.tableFACTCLI.NUM_DOSSIERColumn}, false)
        Me.Relations.Add(Me.relationDOSSIERS8_FACTCLI)
        Me.relationFACTURES_FACTCLI = New Global.System.Data.DataRelation("FACTURES_FACTCLI", New Global.System.Data.DataColumn() {Me.tableFACTURES.NUMERO_DE_FACTUREColumn}, New Global.System.Data.DataColumn() {Me.tableFACTCLI.NUM_FACTUREColumn}, false)
        Me.Relations.Add(Me.relationFACTURES_FACTCLI)
        Me.relationDOSSIERS8_CONSO = New Global.System.Data.DataRelation("DOSSIERS8_CONSO", New Global.System.Data.DataColumn() {Me.tableDOSSIERS8.NUMERO_DOSSIERColumn}, New Global.System.Data.DataColumn() {Me.tableCONSO.DOSSIERColumn}, false)
        Me.Relations.Add(Me.relationDOSSIERS8_CONSO)
        Me.relationSECTIONS_FJ = New Global.System.Data.DataRelation("SECTIONS_FJ", New Global.System.Data.DataColumn() {Me.tableSECTIONS.CODEColumn}, New Global.System.Data.DataColumn() {Me.tableFJ.CODE_SECTIONColumn}, false)
        Me.Relations.Add(Me.relationSECTIONS_FJ)
        Me.relationMATIERES_OPER = New Global.System.Data.DataRelation("MATIERES_OPER", New Global.System.Data.DataColumn() {Me.tableMATIERES.REFERENCEColumn, Me.tableMATIERES.MAGASINColumn}, New Global.System.Data.DataColumn() {Me.tableOPER.REFERENCE_MATIEREColumn, Me.tableOPER.MAGASINColumn}, false)
        Me.Relations.Add(Me.relationMATIERES_OPER)
        Me.relationDEVISOPT_DOSSIERS8 = New Global.System.Data.DataRelation("DEVISOPT_DOSSIERS8", New Global.System.Data.DataColumn() {Me.tableDOSSIERS8.NUMERO_DEVISColumn}, New Global.System.Data.DataColumn() {Me.tableDEVISOPT.NUMERO_DE_DEVISColumn}, false)
        Me.Relations.Add(Me.relationDEVISOPT_DOSSIERS8)
        Me.relationOPER_FJ = New Global.System.Data.DataRelation("OPER_FJ", New Global.System.Data.DataColumn() {Me.tableOPER.CODE_OPERATIONColumn, Me.tableOPER.CODE_SECTIONColumn}, New Global.System.Data.DataColumn() {Me.tableFJ.CODE_OPERATIONColumn, Me.tableFJ.CODE_SECTIONColumn}, false)
        Me.Relations.Add(Me.relationOPER_FJ)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDOSSIERS8() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBONSLIVRAISON() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCLIENTS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCODEREGL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFJ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBONS_COMMANDE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFACTCLI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFACTURES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDEVISOPT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCONSO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOPER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSECTIONS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMATIERES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeREGROUP_PR_LIEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePARAMDIVERS() As Boolean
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
        Dim ds As dsDossier = New dsDossier()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DOSSIERS8DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACOMPTE As Global.System.Data.DataColumn
        
        Private columnCODE_CLIENT As Global.System.Data.DataColumn
        
        Private columnCODE_FABRICANT As Global.System.Data.DataColumn
        
        Private columnCODE_PRODUIT As Global.System.Data.DataColumn
        
        Private columnCODE_REPRESENTANT As Global.System.Data.DataColumn
        
        Private columnCOUVERTURE_FRAIS As Global.System.Data.DataColumn
        
        Private columnDATE_1 As Global.System.Data.DataColumn
        
        Private columnDATE_2 As Global.System.Data.DataColumn
        
        Private columnDATE_3 As Global.System.Data.DataColumn
        
        Private columnDATE_4 As Global.System.Data.DataColumn
        
        Private columnDATE_CLOTURE As Global.System.Data.DataColumn
        
        Private columnDATE_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnDATE_OUVERTURE As Global.System.Data.DataColumn
        
        Private columnDETAIL_DOSSIER As Global.System.Data.DataColumn
        
        Private columnFRAIS_COMM As Global.System.Data.DataColumn
        
        Private columnLIVRE As Global.System.Data.DataColumn
        
        Private columnMARGE_BRUTE_DEVIS As Global.System.Data.DataColumn
        
        Private columnMONTANT_DEVISE As Global.System.Data.DataColumn
        
        Private columnNOTES As Global.System.Data.DataColumn
        
        Private columnNUMERO_DEVIS As Global.System.Data.DataColumn
        
        Private columnNUMERO_DOSSIER As Global.System.Data.DataColumn
        
        Private columnNUMERO_DOSSIER_RAPPEL As Global.System.Data.DataColumn
        
        Private columnORIGINE_DEVIS As Global.System.Data.DataColumn
        
        Private columnPLANIFIE As Global.System.Data.DataColumn
        
        Private columnPROVENANCE_V7 As Global.System.Data.DataColumn
        
        Private columnQUANTITE As Global.System.Data.DataColumn
        
        Private columnRAISON_SOCIALE As Global.System.Data.DataColumn
        
        Private columnMARGE_COMMERCIALE_DEVIS As Global.System.Data.DataColumn
        
        Private columnCLE_DE_DOSSIER As Global.System.Data.DataColumn
        
        Private columnCLICHE_NUMERO As Global.System.Data.DataColumn
        
        Private columnCLICHE_INDICE As Global.System.Data.DataColumn
        
        Private columnCLICHE_CLE As Global.System.Data.DataColumn
        
        Private columnLIBELLE_1 As Global.System.Data.DataColumn
        
        Private columnLIBELLE_2 As Global.System.Data.DataColumn
        
        Private columnLIBELLE_3 As Global.System.Data.DataColumn
        
        Private columnA_TRANSFERER As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DOSSIERS8"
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
        Public ReadOnly Property CODE_CLIENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_CLIENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_FABRICANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_FABRICANT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_PRODUITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_PRODUIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_REPRESENTANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_REPRESENTANT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COUVERTURE_FRAISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUVERTURE_FRAIS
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
        Public ReadOnly Property DATE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_CLOTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_CLOTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_OUVERTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_OUVERTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETAIL_DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETAIL_DOSSIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FRAIS_COMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRAIS_COMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIVREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIVRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MARGE_BRUTE_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARGE_BRUTE_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONTANT_DEVISEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTANT_DEVISE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMERO_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMERO_DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DOSSIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMERO_DOSSIER_RAPPELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DOSSIER_RAPPEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORIGINE_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIGINE_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLANIFIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLANIFIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROVENANCE_V7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROVENANCE_V7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAISON_SOCIALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAISON_SOCIALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MARGE_COMMERCIALE_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARGE_COMMERCIALE_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLE_DE_DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLE_DE_DOSSIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLICHE_NUMEROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLICHE_NUMERO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLICHE_INDICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLICHE_INDICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLICHE_CLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLICHE_CLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE_3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DOSSIERS8Row
            Get
                Return CType(Me.Rows(index),DOSSIERS8Row)
            End Get
        End Property
        
        Public Event DOSSIERS8RowChanging As DOSSIERS8RowChangeEventHandler
        
        Public Event DOSSIERS8RowChanged As DOSSIERS8RowChangeEventHandler
        
        Public Event DOSSIERS8RowDeleting As DOSSIERS8RowChangeEventHandler
        
        Public Event DOSSIERS8RowDeleted As DOSSIERS8RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDOSSIERS8Row(ByVal row As DOSSIERS8Row)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
