Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DEVISOPTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            Me.columnFORMAT_FINI_X = New Global.System.Data.DataColumn("FORMAT_FINI_X", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMAT_FINI_X)
            Me.columnFORMAT_FINI_Y = New Global.System.Data.DataColumn("FORMAT_FINI_Y", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnTAUX_DE_COMMISSION = New Global.System.Data.DataColumn("TAUX_DE_COMMISSION", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnTAUX_REMISE = New Global.System.Data.DataColumn("TAUX_REMISE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAUX_REMISE)
            Me.columnMONTANT_REMISE = New Global.System.Data.DataColumn("MONTANT_REMISE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTANT_REMISE)
            Me.columnTOTAL_A_TRANSMETTRE_REMISE = New Global.System.Data.DataColumn("TOTAL_A_TRANSMETTRE_REMISE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_A_TRANSMETTRE_REMISE)
            Me.columnDATE_TEMP = New Global.System.Data.DataColumn("DATE_TEMP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_TEMP)
            Me.columnTEST = New Global.System.Data.DataColumn("TEST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEST)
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
            Me.columnVREF = New Global.System.Data.DataColumn("VREF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVREF)
            Me.columnNREF = New Global.System.Data.DataColumn("NREF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNREF)
            Me.columnDATE_MODIF = New Global.System.Data.DataColumn("DATE_MODIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_MODIF)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNUMERO_DE_DEVIS, Me.columnId}, true))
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
            Me.columnTAUX_REMISE.AllowDBNull = false
            Me.columnMONTANT_REMISE.AllowDBNull = false
            Me.columnTOTAL_A_TRANSMETTRE_REMISE.AllowDBNull = false
            Me.columnDATE_TEMP.AllowDBNull = false
            Me.columnDATE_TEMP.MaxLength = 10
            Me.columnTEST.MaxLength = 50
            Me.columnLIBELLE_DEVIS_1.AllowDBNull = false
            Me.columnLIBELLE_DEVIS_1.MaxLength = 139
            Me.columnLIBELLE_DEVIS_2.AllowDBNull = false
            Me.columnLIBELLE_DEVIS_2.MaxLength = 139
            Me.columnLIBELLE_DEVIS_3.AllowDBNull = false
            Me.columnLIBELLE_DEVIS_3.MaxLength = 139
            Me.columnETAT.AllowDBNull = false
            Me.columnA_TRANSFERER.AllowDBNull = false
            Me.columnId.AutoIncrement = true
            Me.columnId.AllowDBNull = false
            Me.columnId.ReadOnly = true
            Me.columnVREF.AllowDBNull = false
            Me.columnVREF.MaxLength = 50
            Me.columnNREF.AllowDBNull = false
            Me.columnNREF.MaxLength = 50
            Me.columnDATE_MODIF.AllowDBNull = false
            Me.columnDATE_MODIF.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDEVISOPTRow() As DEVISOPTRow
            Dim rowDEVISOPTRow As DEVISOPTRow = CType(Me.NewRow,DEVISOPTRow)
            Return rowDEVISOPTRow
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
            attribute2.FixedValue = "DEVISOPTDataTable"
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
    Partial Public Class CONSODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDOSSIER As Global.System.Data.DataColumn
        
        Private columnFIXE_VARIABLE As Global.System.Data.DataColumn
        
        Private columnGROUPE As Global.System.Data.DataColumn
        
        Private columnJOUR As Global.System.Data.DataColumn
        
        Private columnMAGASIN As Global.System.Data.DataColumn
        
        Private columnPRIX_UNITAIRE As Global.System.Data.DataColumn
        
        Private columnQUANTITE_NORMALE As Global.System.Data.DataColumn
        
        Private columnQUANTITE_SUPPLEMENTAIRE As Global.System.Data.DataColumn
        
        Private columnLIBELLE As Global.System.Data.DataColumn
        
        Private columnCLE_DE_RESA As Global.System.Data.DataColumn
        
        Private columnREFERENCE As Global.System.Data.DataColumn
        
        Private columnNUMERO_AUTO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CONSO"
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
        Public ReadOnly Property DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOSSIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIXE_VARIABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIXE_VARIABLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GROUPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGROUPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JOURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAGASINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAGASIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRIX_UNITAIREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIX_UNITAIRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITE_NORMALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITE_NORMALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITE_SUPPLEMENTAIREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITE_SUPPLEMENTAIRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLE_DE_RESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLE_DE_RESA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REFERENCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREFERENCE
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CONSORowChanging As CONSORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CONSORowChanged As CONSORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CONSORowDeleting As CONSORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CONSORowDeleted As CONSORowChangeEventHandler
        
    End Class
    
End Class
