Option Strict Off
Option Explicit On

Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PRODUITSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnCRITERE_DE_GROUPEMENT_1 As Global.System.Data.DataColumn
        
        Private columnCRITERE_DE_GROUPEMENT_2 As Global.System.Data.DataColumn
        
        Private columnCRITERE_DE_GROUPEMENT_3 As Global.System.Data.DataColumn
        
        Private columnLIBELLE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnCRITERE_DE_GROUPEMENT_1 = New Global.System.Data.DataColumn("CRITERE_DE_GROUPEMENT_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRITERE_DE_GROUPEMENT_1)
            Me.columnCRITERE_DE_GROUPEMENT_2 = New Global.System.Data.DataColumn("CRITERE_DE_GROUPEMENT_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRITERE_DE_GROUPEMENT_2)
            Me.columnCRITERE_DE_GROUPEMENT_3 = New Global.System.Data.DataColumn("CRITERE_DE_GROUPEMENT_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRITERE_DE_GROUPEMENT_3)
            Me.columnLIBELLE = New Global.System.Data.DataColumn("LIBELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE)
            Me.columnCODE.AllowDBNull = false
            Me.columnCODE.MaxLength = 5
            Me.columnCRITERE_DE_GROUPEMENT_1.AllowDBNull = false
            Me.columnCRITERE_DE_GROUPEMENT_1.MaxLength = 1
            Me.columnCRITERE_DE_GROUPEMENT_2.AllowDBNull = false
            Me.columnCRITERE_DE_GROUPEMENT_2.MaxLength = 1
            Me.columnCRITERE_DE_GROUPEMENT_3.AllowDBNull = false
            Me.columnCRITERE_DE_GROUPEMENT_3.MaxLength = 1
            Me.columnLIBELLE.AllowDBNull = false
            Me.columnLIBELLE.MaxLength = 47
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPRODUITSRow() As PRODUITSRow
            Dim rowPRODUITSRow As PRODUITSRow = CType(Me.NewRow,PRODUITSRow)
            Return rowPRODUITSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PRODUITSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PRODUITSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PRODUITSRowChangedEvent) Is Nothing) Then
                RaiseEvent PRODUITSRowChanged(Me, New PRODUITSRowChangeEvent(CType(e.Row,PRODUITSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PRODUITSRowChangingEvent) Is Nothing) Then
                RaiseEvent PRODUITSRowChanging(Me, New PRODUITSRowChangeEvent(CType(e.Row,PRODUITSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PRODUITSRowDeletedEvent) Is Nothing) Then
                RaiseEvent PRODUITSRowDeleted(Me, New PRODUITSRowChangeEvent(CType(e.Row,PRODUITSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PRODUITSRowDeletingEvent) Is Nothing) Then
                RaiseEvent PRODUITSRowDeleting(Me, New PRODUITSRowChangeEvent(CType(e.Row,PRODUITSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePRODUITSRow(ByVal row As PRODUITSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsFacture = New dsFacture()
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
            attribute2.FixedValue = "PRODUITSDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DEVISOPTDataTable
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
        
        Private columnTAUX_REMISE As Global.System.Data.DataColumn
        
        Private columnMONTANT_REMISE As Global.System.Data.DataColumn
        
        Private columnTOTAL_A_TRANSMETTRE_REMISE As Global.System.Data.DataColumn
        
        Private columnDATE_TEMP As Global.System.Data.DataColumn
        
        Private columnTEST As Global.System.Data.DataColumn
        
        Private columnLIBELLE_DEVIS_1 As Global.System.Data.DataColumn
        
        Private columnLIBELLE_DEVIS_2 As Global.System.Data.DataColumn
        
        Private columnLIBELLE_DEVIS_3 As Global.System.Data.DataColumn
        
        Private columnETAT As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property TAUX_REMISEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAUX_REMISE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONTANT_REMISEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTANT_REMISE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_A_TRANSMETTRE_REMISEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_A_TRANSMETTRE_REMISE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_TEMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_TEMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TESTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEST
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
        
    End Class
    
End Class
