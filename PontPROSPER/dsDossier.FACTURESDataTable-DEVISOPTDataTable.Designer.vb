Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FACTURESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACOMPTE = New Global.System.Data.DataColumn("ACOMPTE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACOMPTE)
            Me.columnADRESSE_1 = New Global.System.Data.DataColumn("ADRESSE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_1)
            Me.columnADRESSE_2 = New Global.System.Data.DataColumn("ADRESSE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_2)
            Me.columnADRESSE_3 = New Global.System.Data.DataColumn("ADRESSE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_3)
            Me.columnCODE_CLIENT = New Global.System.Data.DataColumn("CODE_CLIENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_CLIENT)
            Me.columnCODE_POSTAL = New Global.System.Data.DataColumn("CODE_POSTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_POSTAL)
            Me.columnCODE_PRODUIT = New Global.System.Data.DataColumn("CODE_PRODUIT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_PRODUIT)
            Me.columnCODE_REGLEMENT = New Global.System.Data.DataColumn("CODE_REGLEMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_REGLEMENT)
            Me.columnCODE_REPRESENTANT = New Global.System.Data.DataColumn("CODE_REPRESENTANT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_REPRESENTANT)
            Me.columnCOMMENTAIRE_1 = New Global.System.Data.DataColumn("COMMENTAIRE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTAIRE_1)
            Me.columnCOMMENTAIRE_2 = New Global.System.Data.DataColumn("COMMENTAIRE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTAIRE_2)
            Me.columnCOMMENTAIRE_3 = New Global.System.Data.DataColumn("COMMENTAIRE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTAIRE_3)
            Me.columnCORPS = New Global.System.Data.DataColumn("CORPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCORPS)
            Me.columnCTVA1 = New Global.System.Data.DataColumn("CTVA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTVA1)
            Me.columnCTVA2 = New Global.System.Data.DataColumn("CTVA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTVA2)
            Me.columnCTVA3 = New Global.System.Data.DataColumn("CTVA3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTVA3)
            Me.columnCTVA4 = New Global.System.Data.DataColumn("CTVA4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTVA4)
            Me.columnCTVA5 = New Global.System.Data.DataColumn("CTVA5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTVA5)
            Me.columnDATE_DE_REGLEMENT = New Global.System.Data.DataColumn("DATE_DE_REGLEMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_DE_REGLEMENT)
            Me.columnDATE_ECHEANCE = New Global.System.Data.DataColumn("DATE_ECHEANCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_ECHEANCE)
            Me.columnFACTURE_EN_EUROS = New Global.System.Data.DataColumn("FACTURE_EN_EUROS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACTURE_EN_EUROS)
            Me.columnFACTURE_SOLDEE = New Global.System.Data.DataColumn("FACTURE_SOLDEE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACTURE_SOLDEE)
            Me.columnFLAG_BAREME = New Global.System.Data.DataColumn("FLAG_BAREME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLAG_BAREME)
            Me.columnFLAG_DIVERS = New Global.System.Data.DataColumn("FLAG_DIVERS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLAG_DIVERS)
            Me.columnHT1 = New Global.System.Data.DataColumn("HT1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHT1)
            Me.columnHT2 = New Global.System.Data.DataColumn("HT2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHT2)
            Me.columnHT3 = New Global.System.Data.DataColumn("HT3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHT3)
            Me.columnHT4 = New Global.System.Data.DataColumn("HT4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHT4)
            Me.columnHT5 = New Global.System.Data.DataColumn("HT5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHT5)
            Me.columnJOUR = New Global.System.Data.DataColumn("JOUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOUR)
            Me.columnMONTANTS_REGROUPES = New Global.System.Data.DataColumn("MONTANTS_REGROUPES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTANTS_REGROUPES)
            Me.columnNREF = New Global.System.Data.DataColumn("NREF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNREF)
            Me.columnNUMERO_DE_DEVIS = New Global.System.Data.DataColumn("NUMERO_DE_DEVIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DE_DEVIS)
            Me.columnNUMERO_DE_DOSSIER = New Global.System.Data.DataColumn("NUMERO_DE_DOSSIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DE_DOSSIER)
            Me.columnNUMERO_DE_FACTURE = New Global.System.Data.DataColumn("NUMERO_DE_FACTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DE_FACTURE)
            Me.columnPAYS = New Global.System.Data.DataColumn("PAYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYS)
            Me.columnQUANTITES_PAR_DEVIS = New Global.System.Data.DataColumn("QUANTITES_PAR_DEVIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITES_PAR_DEVIS)
            Me.columnRAISON_SOCIALE = New Global.System.Data.DataColumn("RAISON_SOCIALE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAISON_SOCIALE)
            Me.columnTAUX_DE_COMMISSION = New Global.System.Data.DataColumn("TAUX_DE_COMMISSION", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAUX_DE_COMMISSION)
            Me.columnTAUX_OCTROI = New Global.System.Data.DataColumn("TAUX_OCTROI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAUX_OCTROI)
            Me.columnTRANSFERT_COMPTA = New Global.System.Data.DataColumn("TRANSFERT_COMPTA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANSFERT_COMPTA)
            Me.columnTTC = New Global.System.Data.DataColumn("TTC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTC)
            Me.columnTYPE_PIECE = New Global.System.Data.DataColumn("TYPE_PIECE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_PIECE)
            Me.columnVILLE = New Global.System.Data.DataColumn("VILLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVILLE)
            Me.columnVREF = New Global.System.Data.DataColumn("VREF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVREF)
            Me.columnCLE_DE_FACTURE = New Global.System.Data.DataColumn("CLE_DE_FACTURE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLE_DE_FACTURE)
            Me.columnOCTROI = New Global.System.Data.DataColumn("OCTROI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCTROI)
            Me.columnAVOIR_SUR_FACTURE = New Global.System.Data.DataColumn("AVOIR_SUR_FACTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVOIR_SUR_FACTURE)
            Me.columnTRANSFERT_FACTOR = New Global.System.Data.DataColumn("TRANSFERT_FACTOR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANSFERT_FACTOR)
            Me.columnA_TRANSFERER = New Global.System.Data.DataColumn("A_TRANSFERER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_TRANSFERER)
            Me.columnEST_VERROU = New Global.System.Data.DataColumn("EST_VERROU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEST_VERROU)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNUMERO_DE_FACTURE, Me.columnCLE_DE_FACTURE}, true))
            Me.columnACOMPTE.AllowDBNull = false
            Me.columnADRESSE_1.AllowDBNull = false
            Me.columnADRESSE_1.MaxLength = 40
            Me.columnADRESSE_2.AllowDBNull = false
            Me.columnADRESSE_2.MaxLength = 40
            Me.columnADRESSE_3.AllowDBNull = false
            Me.columnADRESSE_3.MaxLength = 40
            Me.columnCODE_CLIENT.AllowDBNull = false
            Me.columnCODE_CLIENT.MaxLength = 5
            Me.columnCODE_POSTAL.AllowDBNull = false
            Me.columnCODE_POSTAL.MaxLength = 5
            Me.columnCODE_PRODUIT.AllowDBNull = false
            Me.columnCODE_PRODUIT.MaxLength = 5
            Me.columnCODE_REGLEMENT.AllowDBNull = false
            Me.columnCODE_REGLEMENT.MaxLength = 8
            Me.columnCODE_REPRESENTANT.AllowDBNull = false
            Me.columnCODE_REPRESENTANT.MaxLength = 5
            Me.columnCOMMENTAIRE_1.AllowDBNull = false
            Me.columnCOMMENTAIRE_1.MaxLength = 40
            Me.columnCOMMENTAIRE_2.AllowDBNull = false
            Me.columnCOMMENTAIRE_2.MaxLength = 40
            Me.columnCOMMENTAIRE_3.AllowDBNull = false
            Me.columnCOMMENTAIRE_3.MaxLength = 40
            Me.columnCORPS.AllowDBNull = false
            Me.columnCORPS.MaxLength = 1073741823
            Me.columnCTVA1.AllowDBNull = false
            Me.columnCTVA1.MaxLength = 1
            Me.columnCTVA2.AllowDBNull = false
            Me.columnCTVA2.MaxLength = 1
            Me.columnCTVA3.AllowDBNull = false
            Me.columnCTVA3.MaxLength = 1
            Me.columnCTVA4.AllowDBNull = false
            Me.columnCTVA4.MaxLength = 1
            Me.columnCTVA5.AllowDBNull = false
            Me.columnCTVA5.MaxLength = 1
            Me.columnDATE_DE_REGLEMENT.AllowDBNull = false
            Me.columnDATE_DE_REGLEMENT.MaxLength = 10
            Me.columnDATE_ECHEANCE.AllowDBNull = false
            Me.columnDATE_ECHEANCE.MaxLength = 10
            Me.columnFACTURE_EN_EUROS.AllowDBNull = false
            Me.columnFACTURE_SOLDEE.AllowDBNull = false
            Me.columnFLAG_BAREME.AllowDBNull = false
            Me.columnFLAG_BAREME.MaxLength = 1
            Me.columnFLAG_DIVERS.AllowDBNull = false
            Me.columnFLAG_DIVERS.MaxLength = 1
            Me.columnHT1.AllowDBNull = false
            Me.columnHT2.AllowDBNull = false
            Me.columnHT3.AllowDBNull = false
            Me.columnHT4.AllowDBNull = false
            Me.columnHT5.AllowDBNull = false
            Me.columnJOUR.AllowDBNull = false
            Me.columnJOUR.MaxLength = 10
            Me.columnMONTANTS_REGROUPES.AllowDBNull = false
            Me.columnMONTANTS_REGROUPES.MaxLength = 1073741823
            Me.columnNREF.AllowDBNull = false
            Me.columnNREF.MaxLength = 40
            Me.columnNUMERO_DE_DEVIS.AllowDBNull = false
            Me.columnNUMERO_DE_DEVIS.MaxLength = 8
            Me.columnNUMERO_DE_DOSSIER.AllowDBNull = false
            Me.columnNUMERO_DE_DOSSIER.MaxLength = 8
            Me.columnNUMERO_DE_FACTURE.AllowDBNull = false
            Me.columnNUMERO_DE_FACTURE.MaxLength = 8
            Me.columnPAYS.AllowDBNull = false
            Me.columnPAYS.MaxLength = 25
            Me.columnQUANTITES_PAR_DEVIS.AllowDBNull = false
            Me.columnQUANTITES_PAR_DEVIS.MaxLength = 1073741823
            Me.columnRAISON_SOCIALE.AllowDBNull = false
            Me.columnRAISON_SOCIALE.MaxLength = 40
            Me.columnTAUX_DE_COMMISSION.AllowDBNull = false
            Me.columnTAUX_OCTROI.AllowDBNull = false
            Me.columnTRANSFERT_COMPTA.AllowDBNull = false
            Me.columnTTC.AllowDBNull = false
            Me.columnTYPE_PIECE.AllowDBNull = false
            Me.columnTYPE_PIECE.MaxLength = 1
            Me.columnVILLE.AllowDBNull = false
            Me.columnVILLE.MaxLength = 40
            Me.columnVREF.AllowDBNull = false
            Me.columnVREF.MaxLength = 40
            Me.columnCLE_DE_FACTURE.AllowDBNull = false
            Me.columnOCTROI.AllowDBNull = false
            Me.columnAVOIR_SUR_FACTURE.AllowDBNull = false
            Me.columnAVOIR_SUR_FACTURE.MaxLength = 8
            Me.columnTRANSFERT_FACTOR.AllowDBNull = false
            Me.columnA_TRANSFERER.AllowDBNull = false
            Me.columnEST_VERROU.AllowDBNull = false
            Me.columnEST_VERROU.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFACTURESRow() As FACTURESRow
            Dim rowFACTURESRow As FACTURESRow = CType(Me.NewRow,FACTURESRow)
            Return rowFACTURESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FACTURESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FACTURESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FACTURESRowChanged(Me, New FACTURESRowChangeEvent(CType(e.Row,FACTURESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FACTURESRowChanging(Me, New FACTURESRowChangeEvent(CType(e.Row,FACTURESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FACTURESRowDeleted(Me, New FACTURESRowChangeEvent(CType(e.Row,FACTURESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FACTURESRowDeleting(Me, New FACTURESRowChangeEvent(CType(e.Row,FACTURESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFACTURESRow(ByVal row As FACTURESRow)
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
            attribute2.FixedValue = "FACTURESDataTable"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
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
        
        Private columnA_TRANSFERER As Global.System.Data.DataColumn
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnVREF As Global.System.Data.DataColumn
        
        Private columnNREF As Global.System.Data.DataColumn
        
        Private columnDATE_MODIF As Global.System.Data.DataColumn
        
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
        
        Public Event DEVISOPTRowChanging As DEVISOPTRowChangeEventHandler
        
        Public Event DEVISOPTRowChanged As DEVISOPTRowChangeEventHandler
        
        Public Event DEVISOPTRowDeleting As DEVISOPTRowChangeEventHandler
        
        Public Event DEVISOPTRowDeleted As DEVISOPTRowChangeEventHandler
        
    End Class
    
End Class
