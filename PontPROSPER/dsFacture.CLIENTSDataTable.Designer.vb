Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLIENTSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property ADRESSE1_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE1_FACTURATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE2_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE2_FACTURATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE3_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE3_FACTURATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSES_DE_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSES_DE_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CESSION_CREANCESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCESSION_CREANCES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_BANQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_BANQUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_COMPTABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_COMPTABLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_GUICHETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_GUICHET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_POSTAL_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_POSTAL_FACTURATION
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
        Public ReadOnly Property CODE_TVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_TVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMENTAIRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CRITERE_DE_GROUPEMENT_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRITERE_DE_GROUPEMENT_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CRITERE_DE_GROUPEMENT_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRITERE_DE_GROUPEMENT_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CRITERE_DE_GROUPEMENT_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRITERE_DE_GROUPEMENT_3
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
        Public ReadOnly Property DIVERSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIVERS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOMICILIATION_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOMICILIATION_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOMICILIATION_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOMICILIATION_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ECART_MARGE_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnECART_MARGE_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EN_COURS_MAXIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEN_COURS_MAXI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FLAG_ALERTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLAG_ALERTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM_COMPTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_COMPTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROSPECTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROSPECT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAISON_SOCIALE_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAISON_SOCIALE_FACTURATION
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
        Public ReadOnly Property TRANSFERE_EN_COMPTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSFERE_EN_COMPTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VILLE_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVILLE_FACTURATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAUX_REMISEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAUX_REMISE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIRETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIRET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OCTROIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCTROI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMPTE_IMPUTATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPTE_IMPUTATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_FACTURATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_FACTURATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_TOUJOURS_FACTURERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_TOUJOURS_FACTURER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_PAYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_PAYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_APEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_APE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CLIENTSRow
            Get
                Return CType(Me.Rows(index),CLIENTSRow)
            End Get
        End Property
        
        Public Event CLIENTSRowChanging As CLIENTSRowChangeEventHandler
        
        Public Event CLIENTSRowChanged As CLIENTSRowChangeEventHandler
        
        Public Event CLIENTSRowDeleting As CLIENTSRowChangeEventHandler
        
        Public Event CLIENTSRowDeleted As CLIENTSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCLIENTSRow(ByVal row As CLIENTSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCLIENTSRow( _
                    ByVal ADRESSE1_FACTURATION As String,  _
                    ByVal ADRESSE2_FACTURATION As String,  _
                    ByVal ADRESSE3_FACTURATION As String,  _
                    ByVal ADRESSES_DE_LIVRAISON As String,  _
                    ByVal CESSION_CREANCES As Boolean,  _
                    ByVal CLE As String,  _
                    ByVal CODE As String,  _
                    ByVal CODE_BANQUE As String,  _
                    ByVal CODE_COMPTABLE As String,  _
                    ByVal CODE_GUICHET As String,  _
                    ByVal CODE_POSTAL_FACTURATION As String,  _
                    ByVal CODE_REGLEMENT As String,  _
                    ByVal CODE_REPRESENTANT As String,  _
                    ByVal CODE_TVA As String,  _
                    ByVal COMMENTAIRES As String,  _
                    ByVal CONTACTS As String,  _
                    ByVal CRITERE_DE_GROUPEMENT_1 As String,  _
                    ByVal CRITERE_DE_GROUPEMENT_2 As String,  _
                    ByVal CRITERE_DE_GROUPEMENT_3 As String,  _
                    ByVal DATE_1 As String,  _
                    ByVal DATE_2 As String,  _
                    ByVal DIVERS As String,  _
                    ByVal DOMICILIATION_1 As String,  _
                    ByVal DOMICILIATION_2 As String,  _
                    ByVal E_MAIL As String,  _
                    ByVal ECART_MARGE_DEVIS As Short,  _
                    ByVal EN_COURS_MAXI As Integer,  _
                    ByVal FLAG_ALERTE As String,  _
                    ByVal NUM_COMPTE As String,  _
                    ByVal PAYS As String,  _
                    ByVal PROSPECT As Boolean,  _
                    ByVal RAISON_SOCIALE_FACTURATION As String,  _
                    ByVal TAUX_DE_COMMISSION As Double,  _
                    ByVal TELECOPIE As String,  _
                    ByVal TELEPHONE As String,  _
                    ByVal TRANSFERE_EN_COMPTA As Boolean,  _
                    ByVal VILLE_FACTURATION As String,  _
                    ByVal TAUX_REMISE As Double,  _
                    ByVal SIRET As String,  _
                    ByVal OCTROI As Boolean,  _
                    ByVal TTC As Boolean,  _
                    ByVal COMPTE_IMPUTATION As String,  _
                    ByVal ADRESSE_FACTURATION As Boolean,  _
                    ByVal ADRESSE_TOUJOURS_FACTURER As Boolean,  _
                    ByVal ADRESSE_LIVRAISON As Boolean,  _
                    ByVal CODE_PAYS As String,  _
                    ByVal CODE_APE As String) As CLIENTSRow
            Dim rowCLIENTSRow As CLIENTSRow = CType(Me.NewRow,CLIENTSRow)
            Dim columnValuesArray() As Object = New Object() {ADRESSE1_FACTURATION, ADRESSE2_FACTURATION, ADRESSE3_FACTURATION, ADRESSES_DE_LIVRAISON, CESSION_CREANCES, CLE, CODE, CODE_BANQUE, CODE_COMPTABLE, CODE_GUICHET, CODE_POSTAL_FACTURATION, CODE_REGLEMENT, CODE_REPRESENTANT, CODE_TVA, COMMENTAIRES, CONTACTS, CRITERE_DE_GROUPEMENT_1, CRITERE_DE_GROUPEMENT_2, CRITERE_DE_GROUPEMENT_3, DATE_1, DATE_2, DIVERS, DOMICILIATION_1, DOMICILIATION_2, E_MAIL, ECART_MARGE_DEVIS, EN_COURS_MAXI, FLAG_ALERTE, NUM_COMPTE, PAYS, PROSPECT, RAISON_SOCIALE_FACTURATION, TAUX_DE_COMMISSION, TELECOPIE, TELEPHONE, TRANSFERE_EN_COMPTA, VILLE_FACTURATION, TAUX_REMISE, SIRET, OCTROI, TTC, COMPTE_IMPUTATION, ADRESSE_FACTURATION, ADRESSE_TOUJOURS_FACTURER, ADRESSE_LIVRAISON, CODE_PAYS, CODE_APE}
            rowCLIENTSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCLIENTSRow)
            Return rowCLIENTSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CLIENTSDataTable = CType(MyBase.Clone,CLIENTSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CLIENTSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnADRESSE1_FACTURATION = MyBase.Columns("ADRESSE1_FACTURATION")
            Me.columnADRESSE2_FACTURATION = MyBase.Columns("ADRESSE2_FACTURATION")
            Me.columnADRESSE3_FACTURATION = MyBase.Columns("ADRESSE3_FACTURATION")
            Me.columnADRESSES_DE_LIVRAISON = MyBase.Columns("ADRESSES_DE_LIVRAISON")
            Me.columnCESSION_CREANCES = MyBase.Columns("CESSION_CREANCES")
            Me.columnCLE = MyBase.Columns("CLE")
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnCODE_BANQUE = MyBase.Columns("CODE_BANQUE")
            Me.columnCODE_COMPTABLE = MyBase.Columns("CODE_COMPTABLE")
            Me.columnCODE_GUICHET = MyBase.Columns("CODE_GUICHET")
            Me.columnCODE_POSTAL_FACTURATION = MyBase.Columns("CODE_POSTAL_FACTURATION")
            Me.columnCODE_REGLEMENT = MyBase.Columns("CODE_REGLEMENT")
            Me.columnCODE_REPRESENTANT = MyBase.Columns("CODE_REPRESENTANT")
            Me.columnCODE_TVA = MyBase.Columns("CODE_TVA")
            Me.columnCOMMENTAIRES = MyBase.Columns("COMMENTAIRES")
            Me.columnCONTACTS = MyBase.Columns("CONTACTS")
            Me.columnCRITERE_DE_GROUPEMENT_1 = MyBase.Columns("CRITERE_DE_GROUPEMENT_1")
            Me.columnCRITERE_DE_GROUPEMENT_2 = MyBase.Columns("CRITERE_DE_GROUPEMENT_2")
            Me.columnCRITERE_DE_GROUPEMENT_3 = MyBase.Columns("CRITERE_DE_GROUPEMENT_3")
            Me.columnDATE_1 = MyBase.Columns("DATE_1")
            Me.columnDATE_2 = MyBase.Columns("DATE_2")
            Me.columnDIVERS = MyBase.Columns("DIVERS")
            Me.columnDOMICILIATION_1 = MyBase.Columns("DOMICILIATION_1")
            Me.columnDOMICILIATION_2 = MyBase.Columns("DOMICILIATION_2")
            Me.columnE_MAIL = MyBase.Columns("E_MAIL")
            Me.columnECART_MARGE_DEVIS = MyBase.Columns("ECART_MARGE_DEVIS")
            Me.columnEN_COURS_MAXI = MyBase.Columns("EN_COURS_MAXI")
            Me.columnFLAG_ALERTE = MyBase.Columns("FLAG_ALERTE")
            Me.columnNUM_COMPTE = MyBase.Columns("NUM_COMPTE")
            Me.columnPAYS = MyBase.Columns("PAYS")
            Me.columnPROSPECT = MyBase.Columns("PROSPECT")
            Me.columnRAISON_SOCIALE_FACTURATION = MyBase.Columns("RAISON_SOCIALE_FACTURATION")
            Me.columnTAUX_DE_COMMISSION = MyBase.Columns("TAUX_DE_COMMISSION")
            Me.columnTELECOPIE = MyBase.Columns("TELECOPIE")
            Me.columnTELEPHONE = MyBase.Columns("TELEPHONE")
            Me.columnTRANSFERE_EN_COMPTA = MyBase.Columns("TRANSFERE_EN_COMPTA")
            Me.columnVILLE_FACTURATION = MyBase.Columns("VILLE_FACTURATION")
            Me.columnTAUX_REMISE = MyBase.Columns("TAUX_REMISE")
            Me.columnSIRET = MyBase.Columns("SIRET")
            Me.columnOCTROI = MyBase.Columns("OCTROI")
            Me.columnTTC = MyBase.Columns("TTC")
            Me.columnCOMPTE_IMPUTATION = MyBase.Columns("COMPTE_IMPUTATION")
            Me.columnADRESSE_FACTURATION = MyBase.Columns("ADRESSE_FACTURATION")
            Me.columnADRESSE_TOUJOURS_FACTURER = MyBase.Columns("ADRESSE_TOUJOURS_FACTURER")
            Me.columnADRESSE_LIVRAISON = MyBase.Columns("ADRESSE_LIVRAISON")
            Me.columnCODE_PAYS = MyBase.Columns("CODE_PAYS")
            Me.columnCODE_APE = MyBase.Columns("CODE_APE")
        End Sub
        
    End Class
    
End Class
