Option Strict Off
Option Explicit On

Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DEVISOPTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
                    ByVal parentMemo_corpsRowByCORPS_DEVIS As Memo_corpsRow,  _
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
                    ByVal ETAT As Integer) As DEVISOPTRow
            Dim rowDEVISOPTRow As DEVISOPTRow = CType(Me.NewRow,DEVISOPTRow)
            Dim columnValuesArray() As Object = New Object() {ADRESSE_1, ADRESSE_2, CODE_CLIENT, CODE_DEVISEUR, CODE_POSTAL, CODE_PRODUIT, CODE_USINE, CONTACT, CRITERE_1, CRITERE_2, CRITERE_3, DATE_DU_DEVIS, DATE_OUVERTURE_DOSSIER, DELAI, DETAIL_DU_DEVIS, DETAIL_VARIANTE_1, DETAIL_VARIANTE_2, DETAIL_VARIANTE_3, DETAIL_VARIANTE_4, DETAIL_VARIANTE_5, DETAIL_VARIANTE_6, DEVISE, DONNEES_DIVERSES, ECART_MARGE, FORMAT_FINI_X, FORMAT_FINI_Y, LIBELLE_PRODUIT, MARGE_GLOBALE, MONTANT, NOM_DU_REPRESENTANT, NOTES, Nothing, NUMERO_DE_DOSSIER, PRESENTATION, PRIX_CONCURRENCE, PRIX_POUR_QTE_SUPP, QUANTITE_COMMANDEE, QUANTITE_DEVISEE, RAISON_SOCIALE, REPERTOIRE_OPT, REPRESENTANT, TAUX_DE_COMMISSION, TELECOPIE, TELEPHONE, TFAB1, TFAB2, TOTAL_A_TRANSMETTRE, VILLE, QUANTITE_SUPP, TAUX_REMISE, MONTANT_REMISE, TOTAL_A_TRANSMETTRE_REMISE, DATE_TEMP, TEST, LIBELLE_DEVIS_1, LIBELLE_DEVIS_2, LIBELLE_DEVIS_3, ETAT}
            If (Not (parentMemo_corpsRowByCORPS_DEVIS) Is Nothing) Then
                columnValuesArray(31) = parentMemo_corpsRowByCORPS_DEVIS(13)
            End If
            rowDEVISOPTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDEVISOPTRow)
            Return rowDEVISOPTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNUMERO_DE_DEVIS(ByVal NUMERO_DE_DEVIS As String) As DEVISOPTRow
            Return CType(Me.Rows.Find(New Object() {NUMERO_DE_DEVIS}),DEVISOPTRow)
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
        End Sub
        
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNUMERO_DE_DEVIS}, true))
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
            Me.columnNUMERO_DE_DEVIS.Unique = true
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDEVISOPTRow() As DEVISOPTRow
            Return CType(Me.NewRow,DEVISOPTRow)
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
            If (Not (Me.DEVISOPTRowChangedEvent) Is Nothing) Then
                RaiseEvent DEVISOPTRowChanged(Me, New DEVISOPTRowChangeEvent(CType(e.Row,DEVISOPTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DEVISOPTRowChangingEvent) Is Nothing) Then
                RaiseEvent DEVISOPTRowChanging(Me, New DEVISOPTRowChangeEvent(CType(e.Row,DEVISOPTRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
