Option Strict Off
Option Explicit On

Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FACTURESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event FACTURESRowChanged As FACTURESRowChangeEventHandler
        
        Public Event FACTURESRowDeleting As FACTURESRowChangeEventHandler
        
        Public Event FACTURESRowDeleted As FACTURESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFACTURESRow(ByVal row As FACTURESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFACTURESRow( _
                    ByVal ACOMPTE As Double,  _
                    ByVal ADRESSE_1 As String,  _
                    ByVal ADRESSE_2 As String,  _
                    ByVal ADRESSE_3 As String,  _
                    ByVal parentCLIENTSRowByFACTURES_CLIENTS As CLIENTSRow,  _
                    ByVal CODE_POSTAL As String,  _
                    ByVal parentPRODUITSRowByFACTURES_PRODUITS As PRODUITSRow,  _
                    ByVal parentCODEREGLRowByCODEREGL_FACTURES As CODEREGLRow,  _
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
                    ByVal parentDEVISOPTRowByFACTURES_DEVISOPT As DEVISOPTRow,  _
                    ByVal parentDOSSIERS8RowByFACTURES_DOSSIERS8 As DOSSIERS8Row,  _
                    ByVal NUMERO_DE_FACTURE As String,  _
                    ByVal PAYS As String,  _
                    ByVal QUANTITES_PAR_DEVIS As String,  _
                    ByVal RAISON_SOCIALE As String,  _
                    ByVal TAUX_DE_COMMISSION As Integer,  _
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
                    ByVal A_TRANSFERER As Boolean) As FACTURESRow
            Dim rowFACTURESRow As FACTURESRow = CType(Me.NewRow,FACTURESRow)
            Dim columnValuesArray() As Object = New Object() {ACOMPTE, ADRESSE_1, ADRESSE_2, ADRESSE_3, Nothing, CODE_POSTAL, Nothing, Nothing, CODE_REPRESENTANT, COMMENTAIRE_1, COMMENTAIRE_2, COMMENTAIRE_3, CORPS, CTVA1, CTVA2, CTVA3, CTVA4, CTVA5, DATE_DE_REGLEMENT, DATE_ECHEANCE, FACTURE_EN_EUROS, FACTURE_SOLDEE, FLAG_BAREME, FLAG_DIVERS, HT1, HT2, HT3, HT4, HT5, JOUR, MONTANTS_REGROUPES, NREF, Nothing, Nothing, NUMERO_DE_FACTURE, PAYS, QUANTITES_PAR_DEVIS, RAISON_SOCIALE, TAUX_DE_COMMISSION, TAUX_OCTROI, TRANSFERT_COMPTA, TTC, TYPE_PIECE, VILLE, VREF, CLE_DE_FACTURE, OCTROI, AVOIR_SUR_FACTURE, TRANSFERT_FACTOR, A_TRANSFERER}
            If (Not (parentCLIENTSRowByFACTURES_CLIENTS) Is Nothing) Then
                columnValuesArray(4) = parentCLIENTSRowByFACTURES_CLIENTS(6)
            End If
            If (Not (parentPRODUITSRowByFACTURES_PRODUITS) Is Nothing) Then
                columnValuesArray(6) = parentPRODUITSRowByFACTURES_PRODUITS(0)
            End If
            If (Not (parentCODEREGLRowByCODEREGL_FACTURES) Is Nothing) Then
                columnValuesArray(7) = parentCODEREGLRowByCODEREGL_FACTURES(0)
            End If
            If (Not (parentDEVISOPTRowByFACTURES_DEVISOPT) Is Nothing) Then
                columnValuesArray(32) = parentDEVISOPTRowByFACTURES_DEVISOPT(31)
            End If
            If (Not (parentDOSSIERS8RowByFACTURES_DOSSIERS8) Is Nothing) Then
                columnValuesArray(33) = parentDOSSIERS8RowByFACTURES_DOSSIERS8(20)
            End If
            rowFACTURESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFACTURESRow)
            Return rowFACTURESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNUMERO_DE_FACTURECLE_DE_FACTURE(ByVal NUMERO_DE_FACTURE As String, ByVal CLE_DE_FACTURE As Integer) As FACTURESRow
            Return CType(Me.Rows.Find(New Object() {NUMERO_DE_FACTURE, CLE_DE_FACTURE}),FACTURESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FACTURESDataTable = CType(MyBase.Clone,FACTURESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FACTURESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        End Sub
        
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
            Me.columnTAUX_DE_COMMISSION = New Global.System.Data.DataColumn("TAUX_DE_COMMISSION", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFACTURESRow() As FACTURESRow
            Return CType(Me.NewRow,FACTURESRow)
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
            If (Not (Me.FACTURESRowChangedEvent) Is Nothing) Then
                RaiseEvent FACTURESRowChanged(Me, New FACTURESRowChangeEvent(CType(e.Row,FACTURESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FACTURESRowChangingEvent) Is Nothing) Then
                RaiseEvent FACTURESRowChanging(Me, New FACTURESRowChangeEvent(CType(e.Row,FACTURESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FACTURESRowDeletedEvent) Is Nothing) Then
                RaiseEvent FACTURESRowDeleted(Me, New FACTURESRowChangeEvent(CType(e.Row,FACTURESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FACTURESRowDeletingEvent) Is Nothing) Then
                RaiseEvent FACTURESRowDeleting(Me, New FACTURESRowChangeEvent(CType(e.Row,FACTURESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFACTURESRow(ByVal row As FACTURESRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
