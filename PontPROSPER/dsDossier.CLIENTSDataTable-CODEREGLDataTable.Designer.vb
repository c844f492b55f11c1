Option Strict Off
Option Explicit On

Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLIENTSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("CLIENTSKey1", New Global.System.Data.DataColumn() {Me.columnCLE, Me.columnCODE}, false))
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
            Me.columnCODE_PAYS.MaxLength = 3
            Me.columnCODE_APE.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCLIENTSRow() As CLIENTSRow
            Dim rowCLIENTSRow As CLIENTSRow = CType(Me.NewRow,CLIENTSRow)
            Return rowCLIENTSRow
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
            If (Not (Me.CLIENTSRowChangedEvent) Is Nothing) Then
                RaiseEvent CLIENTSRowChanged(Me, New CLIENTSRowChangeEvent(CType(e.Row,CLIENTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CLIENTSRowChangingEvent) Is Nothing) Then
                RaiseEvent CLIENTSRowChanging(Me, New CLIENTSRowChangeEvent(CType(e.Row,CLIENTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CLIENTSRowDeletedEvent) Is Nothing) Then
                RaiseEvent CLIENTSRowDeleted(Me, New CLIENTSRowChangeEvent(CType(e.Row,CLIENTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CLIENTSRowDeletingEvent) Is Nothing) Then
                RaiseEvent CLIENTSRowDeleting(Me, New CLIENTSRowChangeEvent(CType(e.Row,CLIENTSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCLIENTSRow(ByVal row As CLIENTSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsDossier = New dsDossier
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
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
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CLIENTSDataTable"
            type.Attributes.Add(attribute2)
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
        
        Private Sub CLIENTSDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.CODEColumn.ColumnName) Then
            End If
            
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CODEREGLDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODE_REGLEMENT As Global.System.Data.DataColumn
        
        Private columnCOMMENTAIRE_SUR_FACT_1 As Global.System.Data.DataColumn
        
        Private columnCOMMENTAIRE_SUR_FACT_2 As Global.System.Data.DataColumn
        
        Private columnDELAI_DE_REPORT As Global.System.Data.DataColumn
        
        Private columnLIBELLE As Global.System.Data.DataColumn
        
        Private columnNOMBRE_DE_JOURS As Global.System.Data.DataColumn
        
        Private columnREPORT_FIN_DE_MOIS As Global.System.Data.DataColumn
        
        Private columnCODE_EXTERNE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CODEREGL"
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
        Public ReadOnly Property CODE_REGLEMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_REGLEMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMENTAIRE_SUR_FACT_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRE_SUR_FACT_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMENTAIRE_SUR_FACT_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRE_SUR_FACT_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DELAI_DE_REPORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELAI_DE_REPORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMBRE_DE_JOURSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_DE_JOURS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REPORT_FIN_DE_MOISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREPORT_FIN_DE_MOIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_EXTERNEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_EXTERNE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CODEREGLRow
            Get
                Return CType(Me.Rows(index),CODEREGLRow)
            End Get
        End Property
        
        Public Event CODEREGLRowChanging As CODEREGLRowChangeEventHandler
        
        Public Event CODEREGLRowChanged As CODEREGLRowChangeEventHandler
        
        Public Event CODEREGLRowDeleting As CODEREGLRowChangeEventHandler
        
        Public Event CODEREGLRowDeleted As CODEREGLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCODEREGLRow(ByVal row As CODEREGLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCODEREGLRow(ByVal CODE_REGLEMENT As String, ByVal COMMENTAIRE_SUR_FACT_1 As String, ByVal COMMENTAIRE_SUR_FACT_2 As String, ByVal DELAI_DE_REPORT As Short, ByVal LIBELLE As String, ByVal NOMBRE_DE_JOURS As Short, ByVal REPORT_FIN_DE_MOIS As String, ByVal CODE_EXTERNE As String) As CODEREGLRow
            Dim rowCODEREGLRow As CODEREGLRow = CType(Me.NewRow,CODEREGLRow)
            Dim columnValuesArray() As Object = New Object() {CODE_REGLEMENT, COMMENTAIRE_SUR_FACT_1, COMMENTAIRE_SUR_FACT_2, DELAI_DE_REPORT, LIBELLE, NOMBRE_DE_JOURS, REPORT_FIN_DE_MOIS, CODE_EXTERNE}
            rowCODEREGLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCODEREGLRow)
            Return rowCODEREGLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCODE_REGLEMENT(ByVal CODE_REGLEMENT As String) As CODEREGLRow
            Return CType(Me.Rows.Find(New Object() {CODE_REGLEMENT}),CODEREGLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CODEREGLDataTable = CType(MyBase.Clone,CODEREGLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CODEREGLDataTable
        End Function
        
    End Class
    
End Class
