Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet

    Partial Public Class FACTCLIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsDossier = New dsDossier()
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
            attribute2.FixedValue = "FACTCLIDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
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

        Private columnEST_VERROU As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "FACTURES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ACOMPTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACOMPTE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ADRESSE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ADRESSE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ADRESSE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CODE_CLIENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_CLIENT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CODE_POSTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_POSTAL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CODE_PRODUITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_PRODUIT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CODE_REGLEMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_REGLEMENT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CODE_REPRESENTANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_REPRESENTANT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property COMMENTAIRE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRE_1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property COMMENTAIRE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRE_2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property COMMENTAIRE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRE_3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CORPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCORPS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CTVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTVA1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CTVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTVA2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CTVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTVA3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CTVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTVA4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CTVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTVA5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DATE_DE_REGLEMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_DE_REGLEMENT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DATE_ECHEANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_ECHEANCE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FACTURE_EN_EUROSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFACTURE_EN_EUROS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FACTURE_SOLDEEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFACTURE_SOLDEE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FLAG_BAREMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLAG_BAREME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FLAG_DIVERSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLAG_DIVERS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property HT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHT1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property HT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHT2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property HT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHT3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property HT4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHT4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property HT5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHT5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property JOURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOUR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MONTANTS_REGROUPESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTANTS_REGROUPES
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NREFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNREF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NUMERO_DE_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DE_DEVIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NUMERO_DE_DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DE_DOSSIER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NUMERO_DE_FACTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DE_FACTURE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PAYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property QUANTITES_PAR_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITES_PAR_DEVIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RAISON_SOCIALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAISON_SOCIALE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TAUX_DE_COMMISSIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAUX_DE_COMMISSION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TAUX_OCTROIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAUX_OCTROI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TRANSFERT_COMPTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSFERT_COMPTA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TYPE_PIECEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_PIECE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VILLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVILLE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VREFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVREF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CLE_DE_FACTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLE_DE_FACTURE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OCTROIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCTROI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AVOIR_SUR_FACTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVOIR_SUR_FACTURE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TRANSFERT_FACTORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSFERT_FACTOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property A_TRANSFERERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_TRANSFERER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EST_VERROUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEST_VERROU
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As FACTURESRow
            Get
                Return CType(Me.Rows(index),FACTURESRow)
            End Get
        End Property

        Public Event FACTURESRowChanging As FACTURESRowChangeEventHandler

        Public Event FACTURESRowChanged As FACTURESRowChangeEventHandler

        Public Event FACTURESRowDeleting As FACTURESRowChangeEventHandler

        Public Event FACTURESRowDeleted As FACTURESRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddFACTURESRow(ByVal row As FACTURESRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddFACTURESRow( _
                    ByVal ACOMPTE As Double,  _
                    ByVal ADRESSE_1 As String,  _
                    ByVal ADRESSE_2 As String,  _
                    ByVal ADRESSE_3 As String,  _
                    ByVal CODE_CLIENT As String,  _
                    ByVal CODE_POSTAL As String,  _
                    ByVal CODE_PRODUIT As String,  _
                    ByVal CODE_REGLEMENT As String,  _
                    ByVal CODE_REPRESENTANT As String,  _
                    ByVal COMMENTAIRE_1 As String,  _
                    ByVal COMMENTAIRE_2 As String,  _
                    ByVal COMMENTAIRE_3 As String,  _
                    ByVal CORPS As String,  _
                    ByVal CTVA1 As String,  _
                    ByVal CTVA2 As String,  _
                    ByVal CTVA3 As String,  _
                    ByVal CTVA4 As String,  _
                    ByVal CTVA5 As String,  _
                    ByVal DATE_DE_REGLEMENT As String,  _
                    ByVal DATE_ECHEANCE As String,  _
                    ByVal FACTURE_EN_EUROS As Boolean,  _
                    ByVal FACTURE_SOLDEE As Boolean,  _
                    ByVal FLAG_BAREME As String,  _
                    ByVal FLAG_DIVERS As String,  _
                    ByVal HT1 As Double,  _
                    ByVal HT2 As Double,  _
                    ByVal HT3 As Double,  _
                    ByVal HT4 As Double,  _
                    ByVal HT5 As Double,  _
                    ByVal JOUR As String,  _
                    ByVal MONTANTS_REGROUPES As String,  _
                    ByVal NREF As String,  _
                    ByVal NUMERO_DE_DEVIS As String,  _
                    ByVal NUMERO_DE_DOSSIER As String,  _
                    ByVal NUMERO_DE_FACTURE As String,  _
                    ByVal PAYS As String,  _
                    ByVal QUANTITES_PAR_DEVIS As String,  _
                    ByVal RAISON_SOCIALE As String,  _
                    ByVal TAUX_DE_COMMISSION As Double,  _
                    ByVal TAUX_OCTROI As Double,  _
                    ByVal TRANSFERT_COMPTA As Boolean,  _
                    ByVal TTC As Double,  _
                    ByVal TYPE_PIECE As String,  _
                    ByVal VILLE As String,  _
                    ByVal VREF As String,  _
                    ByVal CLE_DE_FACTURE As Integer,  _
                    ByVal OCTROI As Boolean,  _
                    ByVal AVOIR_SUR_FACTURE As String,  _
                    ByVal TRANSFERT_FACTOR As Boolean,  _
                    ByVal A_TRANSFERER As Boolean,  _
                    ByVal EST_VERROU As String) As FACTURESRow
            Dim rowFACTURESRow As FACTURESRow = CType(Me.NewRow,FACTURESRow)
            Dim columnValuesArray() As Object = New Object() {ACOMPTE, ADRESSE_1, ADRESSE_2, ADRESSE_3, CODE_CLIENT, CODE_POSTAL, CODE_PRODUIT, CODE_REGLEMENT, CODE_REPRESENTANT, COMMENTAIRE_1, COMMENTAIRE_2, COMMENTAIRE_3, CORPS, CTVA1, CTVA2, CTVA3, CTVA4, CTVA5, DATE_DE_REGLEMENT, DATE_ECHEANCE, FACTURE_EN_EUROS, FACTURE_SOLDEE, FLAG_BAREME, FLAG_DIVERS, HT1, HT2, HT3, HT4, HT5, JOUR, MONTANTS_REGROUPES, NREF, NUMERO_DE_DEVIS, NUMERO_DE_DOSSIER, NUMERO_DE_FACTURE, PAYS, QUANTITES_PAR_DEVIS, RAISON_SOCIALE, TAUX_DE_COMMISSION, TAUX_OCTROI, TRANSFERT_COMPTA, TTC, TYPE_PIECE, VILLE, VREF, CLE_DE_FACTURE, OCTROI, AVOIR_SUR_FACTURE, TRANSFERT_FACTOR, A_TRANSFERER, EST_VERROU}
            rowFACTURESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFACTURESRow)
            Return rowFACTURESRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByNUMERO_DE_FACTURECLE_DE_FACTURE(ByVal NUMERO_DE_FACTURE As String, ByVal CLE_DE_FACTURE As Integer) As FACTURESRow
            Return CType(Me.Rows.Find(New Object() {NUMERO_DE_FACTURE, CLE_DE_FACTURE}),FACTURESRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FACTURESDataTable = CType(MyBase.Clone,FACTURESDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FACTURESDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnACOMPTE = MyBase.Columns("ACOMPTE")
            Me.columnADRESSE_1 = MyBase.Columns("ADRESSE_1")
            Me.columnADRESSE_2 = MyBase.Columns("ADRESSE_2")
            Me.columnADRESSE_3 = MyBase.Columns("ADRESSE_3")
            Me.columnCODE_CLIENT = MyBase.Columns("CODE_CLIENT")
            Me.columnCODE_POSTAL = MyBase.Columns("CODE_POSTAL")
            Me.columnCODE_PRODUIT = MyBase.Columns("CODE_PRODUIT")
            Me.columnCODE_REGLEMENT = MyBase.Columns("CODE_REGLEMENT")
            Me.columnCODE_REPRESENTANT = MyBase.Columns("CODE_REPRESENTANT")
            Me.columnCOMMENTAIRE_1 = MyBase.Columns("COMMENTAIRE_1")
            Me.columnCOMMENTAIRE_2 = MyBase.Columns("COMMENTAIRE_2")
            Me.columnCOMMENTAIRE_3 = MyBase.Columns("COMMENTAIRE_3")
            Me.columnCORPS = MyBase.Columns("CORPS")
            Me.columnCTVA1 = MyBase.Columns("CTVA1")
            Me.columnCTVA2 = MyBase.Columns("CTVA2")
            Me.columnCTVA3 = MyBase.Columns("CTVA3")
            Me.columnCTVA4 = MyBase.Columns("CTVA4")
            Me.columnCTVA5 = MyBase.Columns("CTVA5")
            Me.columnDATE_DE_REGLEMENT = MyBase.Columns("DATE_DE_REGLEMENT")
            Me.columnDATE_ECHEANCE = MyBase.Columns("DATE_ECHEANCE")
            Me.columnFACTURE_EN_EUROS = MyBase.Columns("FACTURE_EN_EUROS")
            Me.columnFACTURE_SOLDEE = MyBase.Columns("FACTURE_SOLDEE")
            Me.columnFLAG_BAREME = MyBase.Columns("FLAG_BAREME")
            Me.columnFLAG_DIVERS = MyBase.Columns("FLAG_DIVERS")
            Me.columnHT1 = MyBase.Columns("HT1")
            Me.columnHT2 = MyBase.Columns("HT2")
            Me.columnHT3 = MyBase.Columns("HT3")
            Me.columnHT4 = MyBase.Columns("HT4")
            Me.columnHT5 = MyBase.Columns("HT5")
            Me.columnJOUR = MyBase.Columns("JOUR")
            Me.columnMONTANTS_REGROUPES = MyBase.Columns("MONTANTS_REGROUPES")
            Me.columnNREF = MyBase.Columns("NREF")
            Me.columnNUMERO_DE_DEVIS = MyBase.Columns("NUMERO_DE_DEVIS")
            Me.columnNUMERO_DE_DOSSIER = MyBase.Columns("NUMERO_DE_DOSSIER")
            Me.columnNUMERO_DE_FACTURE = MyBase.Columns("NUMERO_DE_FACTURE")
            Me.columnPAYS = MyBase.Columns("PAYS")
            Me.columnQUANTITES_PAR_DEVIS = MyBase.Columns("QUANTITES_PAR_DEVIS")
            Me.columnRAISON_SOCIALE = MyBase.Columns("RAISON_SOCIALE")
            Me.columnTAUX_DE_COMMISSION = MyBase.Columns("TAUX_DE_COMMISSION")
            Me.columnTAUX_OCTROI = MyBase.Columns("TAUX_OCTROI")
            Me.columnTRANSFERT_COMPTA = MyBase.Columns("TRANSFERT_COMPTA")
            Me.columnTTC = MyBase.Columns("TTC")
            Me.columnTYPE_PIECE = MyBase.Columns("TYPE_PIECE")
            Me.columnVILLE = MyBase.Columns("VILLE")
            Me.columnVREF = MyBase.Columns("VREF")
            Me.columnCLE_DE_FACTURE = MyBase.Columns("CLE_DE_FACTURE")
            Me.columnOCTROI = MyBase.Columns("OCTROI")
            Me.columnAVOIR_SUR_FACTURE = MyBase.Columns("AVOIR_SUR_FACTURE")
            Me.columnTRANSFERT_FACTOR = MyBase.Columns("TRANSFERT_FACTOR")
            Me.columnA_TRANSFERER = MyBase.Columns("A_TRANSFERER")
            Me.columnEST_VERROU = MyBase.Columns("EST_VERROU")
        End Sub

    End Class

End Class
