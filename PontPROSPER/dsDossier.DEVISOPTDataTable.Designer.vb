Option Strict Off
Option Explicit On

Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DEVISOPTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_TRANSFERERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_TRANSFERER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VREFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVREF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NREFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNREF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_MODIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_MODIF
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As DEVISOPTRow
            Get
                Return CType(Me.Rows(index),DEVISOPTRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDEVISOPTRow(ByVal row As DEVISOPTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDEVISOPTRow( _
                    ByVal ADRESSE_1 As String,  _
                    ByVal ADRESSE_2 As String,  _
                    ByVal CODE_CLIENT As String,  _
                    ByVal CODE_DEVISEUR As String,  _
                    ByVal CODE_POSTAL As String,  _
                    ByVal CODE_PRODUIT As String,  _
                    ByVal CODE_USINE As String,  _
                    ByVal CONTACT As String,  _
                    ByVal CRITERE_1 As String,  _
                    ByVal CRITERE_2 As String,  _
                    ByVal CRITERE_3 As String,  _
                    ByVal DATE_DU_DEVIS As String,  _
                    ByVal DATE_OUVERTURE_DOSSIER As String,  _
                    ByVal DELAI As String,  _
                    ByVal DETAIL_DU_DEVIS As String,  _
                    ByVal DETAIL_VARIANTE_1 As String,  _
                    ByVal DETAIL_VARIANTE_2 As String,  _
                    ByVal DETAIL_VARIANTE_3 As String,  _
                    ByVal DETAIL_VARIANTE_4 As String,  _
                    ByVal DETAIL_VARIANTE_5 As String,  _
                    ByVal DETAIL_VARIANTE_6 As String,  _
                    ByVal DEVISE As Byte,  _
                    ByVal DONNEES_DIVERSES As String,  _
                    ByVal ECART_MARGE As Short,  _
                    ByVal FORMAT_FINI_X As Double,  _
                    ByVal FORMAT_FINI_Y As Double,  _
                    ByVal LIBELLE_PRODUIT As String,  _
                    ByVal MARGE_GLOBALE As Short,  _
                    ByVal MONTANT As Double,  _
                    ByVal NOM_DU_REPRESENTANT As String,  _
                    ByVal NOTES As String,  _
                    ByVal parentDOSSIERS8RowByDEVISOPT_DOSSIERS8 As DOSSIERS8Row,  _
                    ByVal NUMERO_DE_DOSSIER As String,  _
                    ByVal PRESENTATION As String,  _
                    ByVal PRIX_CONCURRENCE As Double,  _
                    ByVal PRIX_POUR_QTE_SUPP As Double,  _
                    ByVal QUANTITE_COMMANDEE As Integer,  _
                    ByVal QUANTITE_DEVISEE As Integer,  _
                    ByVal RAISON_SOCIALE As String,  _
                    ByVal REPERTOIRE_OPT As String,  _
                    ByVal REPRESENTANT As String,  _
                    ByVal TAUX_DE_COMMISSION As Double,  _
                    ByVal TELECOPIE As String,  _
                    ByVal TELEPHONE As String,  _
                    ByVal TFAB1 As String,  _
                    ByVal TFAB2 As String,  _
                    ByVal TOTAL_A_TRANSMETTRE As Double,  _
                    ByVal VILLE As String,  _
                    ByVal QUANTITE_SUPP As Integer,  _
                    ByVal TAUX_REMISE As Double,  _
                    ByVal MONTANT_REMISE As Double,  _
                    ByVal TOTAL_A_TRANSMETTRE_REMISE As Double,  _
                    ByVal DATE_TEMP As String,  _
                    ByVal TEST As String,  _
                    ByVal LIBELLE_DEVIS_1 As String,  _
                    ByVal LIBELLE_DEVIS_2 As String,  _
                    ByVal LIBELLE_DEVIS_3 As String,  _
                    ByVal ETAT As Integer,  _
                    ByVal A_TRANSFERER As Boolean,  _
                    ByVal VREF As String,  _
                    ByVal NREF As String,  _
                    ByVal DATE_MODIF As String) As DEVISOPTRow
            Dim rowDEVISOPTRow As DEVISOPTRow = CType(Me.NewRow,DEVISOPTRow)
            Dim columnValuesArray() As Object = New Object() {ADRESSE_1, ADRESSE_2, CODE_CLIENT, CODE_DEVISEUR, CODE_POSTAL, CODE_PRODUIT, CODE_USINE, CONTACT, CRITERE_1, CRITERE_2, CRITERE_3, DATE_DU_DEVIS, DATE_OUVERTURE_DOSSIER, DELAI, DETAIL_DU_DEVIS, DETAIL_VARIANTE_1, DETAIL_VARIANTE_2, DETAIL_VARIANTE_3, DETAIL_VARIANTE_4, DETAIL_VARIANTE_5, DETAIL_VARIANTE_6, DEVISE, DONNEES_DIVERSES, ECART_MARGE, FORMAT_FINI_X, FORMAT_FINI_Y, LIBELLE_PRODUIT, MARGE_GLOBALE, MONTANT, NOM_DU_REPRESENTANT, NOTES, Nothing, NUMERO_DE_DOSSIER, PRESENTATION, PRIX_CONCURRENCE, PRIX_POUR_QTE_SUPP, QUANTITE_COMMANDEE, QUANTITE_DEVISEE, RAISON_SOCIALE, REPERTOIRE_OPT, REPRESENTANT, TAUX_DE_COMMISSION, TELECOPIE, TELEPHONE, TFAB1, TFAB2, TOTAL_A_TRANSMETTRE, VILLE, QUANTITE_SUPP, TAUX_REMISE, MONTANT_REMISE, TOTAL_A_TRANSMETTRE_REMISE, DATE_TEMP, TEST, LIBELLE_DEVIS_1, LIBELLE_DEVIS_2, LIBELLE_DEVIS_3, ETAT, A_TRANSFERER, Nothing, VREF, NREF, DATE_MODIF}
            If (Not (parentDOSSIERS8RowByDEVISOPT_DOSSIERS8) Is Nothing) Then
                columnValuesArray(31) = parentDOSSIERS8RowByDEVISOPT_DOSSIERS8(19)
            End If
            rowDEVISOPTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDEVISOPTRow)
            Return rowDEVISOPTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNUMERO_DE_DEVISId(ByVal NUMERO_DE_DEVIS As String, ByVal Id As Long) As DEVISOPTRow
            Return CType(Me.Rows.Find(New Object() {NUMERO_DE_DEVIS, Id}),DEVISOPTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DEVISOPTDataTable = CType(MyBase.Clone,DEVISOPTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DEVISOPTDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnADRESSE_1 = MyBase.Columns("ADRESSE_1")
            Me.columnADRESSE_2 = MyBase.Columns("ADRESSE_2")
            Me.columnCODE_CLIENT = MyBase.Columns("CODE_CLIENT")
            Me.columnCODE_DEVISEUR = MyBase.Columns("CODE_DEVISEUR")
            Me.columnCODE_POSTAL = MyBase.Columns("CODE_POSTAL")
            Me.columnCODE_PRODUIT = MyBase.Columns("CODE_PRODUIT")
            Me.columnCODE_USINE = MyBase.Columns("CODE_USINE")
            Me.columnCONTACT = MyBase.Columns("CONTACT")
            Me.columnCRITERE_1 = MyBase.Columns("CRITERE_1")
            Me.columnCRITERE_2 = MyBase.Columns("CRITERE_2")
            Me.columnCRITERE_3 = MyBase.Columns("CRITERE_3")
            Me.columnDATE_DU_DEVIS = MyBase.Columns("DATE_DU_DEVIS")
            Me.columnDATE_OUVERTURE_DOSSIER = MyBase.Columns("DATE_OUVERTURE_DOSSIER")
            Me.columnDELAI = MyBase.Columns("DELAI")
            Me.columnDETAIL_DU_DEVIS = MyBase.Columns("DETAIL_DU_DEVIS")
            Me.columnDETAIL_VARIANTE_1 = MyBase.Columns("DETAIL_VARIANTE_1")
            Me.columnDETAIL_VARIANTE_2 = MyBase.Columns("DETAIL_VARIANTE_2")
            Me.columnDETAIL_VARIANTE_3 = MyBase.Columns("DETAIL_VARIANTE_3")
            Me.columnDETAIL_VARIANTE_4 = MyBase.Columns("DETAIL_VARIANTE_4")
            Me.columnDETAIL_VARIANTE_5 = MyBase.Columns("DETAIL_VARIANTE_5")
            Me.columnDETAIL_VARIANTE_6 = MyBase.Columns("DETAIL_VARIANTE_6")
            Me.columnDEVISE = MyBase.Columns("DEVISE")
            Me.columnDONNEES_DIVERSES = MyBase.Columns("DONNEES_DIVERSES")
            Me.columnECART_MARGE = MyBase.Columns("ECART_MARGE")
            Me.columnFORMAT_FINI_X = MyBase.Columns("FORMAT_FINI_X")
            Me.columnFORMAT_FINI_Y = MyBase.Columns("FORMAT_FINI_Y")
            Me.columnLIBELLE_PRODUIT = MyBase.Columns("LIBELLE_PRODUIT")
            Me.columnMARGE_GLOBALE = MyBase.Columns("MARGE_GLOBALE")
            Me.columnMONTANT = MyBase.Columns("MONTANT")
            Me.columnNOM_DU_REPRESENTANT = MyBase.Columns("NOM_DU_REPRESENTANT")
            Me.columnNOTES = MyBase.Columns("NOTES")
            Me.columnNUMERO_DE_DEVIS = MyBase.Columns("NUMERO_DE_DEVIS")
            Me.columnNUMERO_DE_DOSSIER = MyBase.Columns("NUMERO_DE_DOSSIER")
            Me.columnPRESENTATION = MyBase.Columns("PRESENTATION")
            Me.columnPRIX_CONCURRENCE = MyBase.Columns("PRIX_CONCURRENCE")
            Me.columnPRIX_POUR_QTE_SUPP = MyBase.Columns("PRIX_POUR_QTE_SUPP")
            Me.columnQUANTITE_COMMANDEE = MyBase.Columns("QUANTITE_COMMANDEE")
            Me.columnQUANTITE_DEVISEE = MyBase.Columns("QUANTITE_DEVISEE")
            Me.columnRAISON_SOCIALE = MyBase.Columns("RAISON_SOCIALE")
            Me.columnREPERTOIRE_OPT = MyBase.Columns("REPERTOIRE_OPT")
            Me.columnREPRESENTANT = MyBase.Columns("REPRESENTANT")
            Me.columnTAUX_DE_COMMISSION = MyBase.Columns("TAUX_DE_COMMISSION")
            Me.columnTELECOPIE = MyBase.Columns("TELECOPIE")
            Me.columnTELEPHONE = MyBase.Columns("TELEPHONE")
            Me.columnTFAB1 = MyBase.Columns("TFAB1")
            Me.columnTFAB2 = MyBase.Columns("TFAB2")
            Me.columnTOTAL_A_TRANSMETTRE = MyBase.Columns("TOTAL_A_TRANSMETTRE")
            Me.columnVILLE = MyBase.Columns("VILLE")
            Me.columnQUANTITE_SUPP = MyBase.Columns("QUANTITE_SUPP")
            Me.columnTAUX_REMISE = MyBase.Columns("TAUX_REMISE")
            Me.columnMONTANT_REMISE = MyBase.Columns("MONTANT_REMISE")
            Me.columnTOTAL_A_TRANSMETTRE_REMISE = MyBase.Columns("TOTAL_A_TRANSMETTRE_REMISE")
            Me.columnDATE_TEMP = MyBase.Columns("DATE_TEMP")
            Me.columnTEST = MyBase.Columns("TEST")
            Me.columnLIBELLE_DEVIS_1 = MyBase.Columns("LIBELLE_DEVIS_1")
            Me.columnLIBELLE_DEVIS_2 = MyBase.Columns("LIBELLE_DEVIS_2")
            Me.columnLIBELLE_DEVIS_3 = MyBase.Columns("LIBELLE_DEVIS_3")
            Me.columnETAT = MyBase.Columns("ETAT")
            Me.columnA_TRANSFERER = MyBase.Columns("A_TRANSFERER")
            Me.columnId = MyBase.Columns("Id")
            Me.columnVREF = MyBase.Columns("VREF")
            Me.columnNREF = MyBase.Columns("NREF")
            Me.columnDATE_MODIF = MyBase.Columns("DATE_MODIF")
        End Sub
        
    End Class
    
End Class
