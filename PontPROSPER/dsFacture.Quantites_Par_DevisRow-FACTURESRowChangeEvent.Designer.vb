Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Quantites_Par_DevisRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQte_DevisNull()
            Me(Me.tableQuantites_Par_Devis.Qte_DevisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQte_Sup_DevisNull() As Boolean
            Return Me.IsNull(Me.tableQuantites_Par_Devis.Qte_Sup_DevisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQte_Sup_DevisNull()
            Me(Me.tableQuantites_Par_Devis.Qte_Sup_DevisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasqueNull() As Boolean
            Return Me.IsNull(Me.tableQuantites_Par_Devis.MasqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasqueNull()
            Me(Me.tableQuantites_Par_Devis.MasqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLibreNull() As Boolean
            Return Me.IsNull(Me.tableQuantites_Par_Devis.LibreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLibreNull()
            Me(Me.tableQuantites_Par_Devis.LibreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CLIENTSRow
        Inherits Global.System.Data.DataRow
        
        Private tableCLIENTS As CLIENTSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCLIENTS = CType(Me.Table,CLIENTSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE1_FACTURATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.ADRESSE1_FACTURATIONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.ADRESSE1_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE2_FACTURATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.ADRESSE2_FACTURATIONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.ADRESSE2_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE3_FACTURATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.ADRESSE3_FACTURATIONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.ADRESSE3_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSES_DE_LIVRAISON() As String
            Get
                Return CType(Me(Me.tableCLIENTS.ADRESSES_DE_LIVRAISONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.ADRESSES_DE_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CESSION_CREANCES() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.CESSION_CREANCESColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.CESSION_CREANCESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CLEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_BANQUE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_BANQUEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_BANQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_COMPTABLE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_COMPTABLEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_COMPTABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_GUICHET() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_GUICHETColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_GUICHETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_POSTAL_FACTURATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_POSTAL_FACTURATIONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_POSTAL_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_REGLEMENT() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_REGLEMENTColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_REGLEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_REPRESENTANT() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_REPRESENTANTColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_REPRESENTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_TVA() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CODE_TVAColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_TVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTAIRES() As String
            Get
                Return CType(Me(Me.tableCLIENTS.COMMENTAIRESColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.COMMENTAIRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACTS() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CONTACTSColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CONTACTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_DE_GROUPEMENT_1() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CRITERE_DE_GROUPEMENT_1Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CRITERE_DE_GROUPEMENT_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_DE_GROUPEMENT_2() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CRITERE_DE_GROUPEMENT_2Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CRITERE_DE_GROUPEMENT_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_DE_GROUPEMENT_3() As String
            Get
                Return CType(Me(Me.tableCLIENTS.CRITERE_DE_GROUPEMENT_3Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.CRITERE_DE_GROUPEMENT_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_1() As String
            Get
                Return CType(Me(Me.tableCLIENTS.DATE_1Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.DATE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_2() As String
            Get
                Return CType(Me(Me.tableCLIENTS.DATE_2Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.DATE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIVERS() As String
            Get
                Return CType(Me(Me.tableCLIENTS.DIVERSColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.DIVERSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMICILIATION_1() As String
            Get
                Return CType(Me(Me.tableCLIENTS.DOMICILIATION_1Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.DOMICILIATION_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOMICILIATION_2() As String
            Get
                Return CType(Me(Me.tableCLIENTS.DOMICILIATION_2Column),String)
            End Get
            Set
                Me(Me.tableCLIENTS.DOMICILIATION_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E_MAIL() As String
            Get
                Return CType(Me(Me.tableCLIENTS.E_MAILColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.E_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ECART_MARGE_DEVIS() As Short
            Get
                Return CType(Me(Me.tableCLIENTS.ECART_MARGE_DEVISColumn),Short)
            End Get
            Set
                Me(Me.tableCLIENTS.ECART_MARGE_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EN_COURS_MAXI() As Integer
            Get
                Return CType(Me(Me.tableCLIENTS.EN_COURS_MAXIColumn),Integer)
            End Get
            Set
                Me(Me.tableCLIENTS.EN_COURS_MAXIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAG_ALERTE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.FLAG_ALERTEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.FLAG_ALERTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_COMPTE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.NUM_COMPTEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.NUM_COMPTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYS() As String
            Get
                Return CType(Me(Me.tableCLIENTS.PAYSColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.PAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROSPECT() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.PROSPECTColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.PROSPECTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAISON_SOCIALE_FACTURATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.RAISON_SOCIALE_FACTURATIONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.RAISON_SOCIALE_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_DE_COMMISSION() As Double
            Get
                Return CType(Me(Me.tableCLIENTS.TAUX_DE_COMMISSIONColumn),Double)
            End Get
            Set
                Me(Me.tableCLIENTS.TAUX_DE_COMMISSIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELECOPIE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.TELECOPIEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.TELECOPIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELEPHONE() As String
            Get
                Return CType(Me(Me.tableCLIENTS.TELEPHONEColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSFERE_EN_COMPTA() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.TRANSFERE_EN_COMPTAColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.TRANSFERE_EN_COMPTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VILLE_FACTURATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.VILLE_FACTURATIONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.VILLE_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_REMISE() As Double
            Get
                Return CType(Me(Me.tableCLIENTS.TAUX_REMISEColumn),Double)
            End Get
            Set
                Me(Me.tableCLIENTS.TAUX_REMISEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIRET() As String
            Get
                Return CType(Me(Me.tableCLIENTS.SIRETColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.SIRETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OCTROI() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.OCTROIColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.OCTROIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTC() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.TTCColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.TTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPTE_IMPUTATION() As String
            Get
                Return CType(Me(Me.tableCLIENTS.COMPTE_IMPUTATIONColumn),String)
            End Get
            Set
                Me(Me.tableCLIENTS.COMPTE_IMPUTATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_FACTURATION() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.ADRESSE_FACTURATIONColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.ADRESSE_FACTURATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_TOUJOURS_FACTURER() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.ADRESSE_TOUJOURS_FACTURERColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.ADRESSE_TOUJOURS_FACTURERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_LIVRAISON() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.ADRESSE_LIVRAISONColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.ADRESSE_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_PAYS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLIENTS.CODE_PAYSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CODE_PAYS' dans la table 'CLIENTS' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_PAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_APE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLIENTS.CODE_APEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CODE_APE' dans la table 'CLIENTS' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLIENTS.CODE_APEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODE_PAYSNull() As Boolean
            Return Me.IsNull(Me.tableCLIENTS.CODE_PAYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODE_PAYSNull()
            Me(Me.tableCLIENTS.CODE_PAYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODE_APENull() As Boolean
            Return Me.IsNull(Me.tableCLIENTS.CODE_APEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODE_APENull()
            Me(Me.tableCLIENTS.CODE_APEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFACTURESRows() As FACTURESRow()
            If (Me.Table.ChildRelations("FACTURES_CLIENTS") Is Nothing) Then
                Return New FACTURESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FACTURES_CLIENTS")),FACTURESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IMPUTATIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableIMPUTATION As IMPUTATIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIMPUTATION = CType(Me.Table,IMPUTATIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CALCUL_COMMISSIONS() As String
            Get
                Return CType(Me(Me.tableIMPUTATION.CALCUL_COMMISSIONSColumn),String)
            End Get
            Set
                Me(Me.tableIMPUTATION.CALCUL_COMMISSIONSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableIMPUTATION.CODEColumn),String)
            End Get
            Set
                Me(Me.tableIMPUTATION.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_TVA() As String
            Get
                Return CType(Me(Me.tableIMPUTATION.CODE_TVAColumn),String)
            End Get
            Set
                Me(Me.tableIMPUTATION.CODE_TVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMPTE_ANALYTIQUE() As String
            Get
                Return CType(Me(Me.tableIMPUTATION.COMPTE_ANALYTIQUEColumn),String)
            End Get
            Set
                Me(Me.tableIMPUTATION.COMPTE_ANALYTIQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE() As String
            Get
                Return CType(Me(Me.tableIMPUTATION.LIBELLEColumn),String)
            End Get
            Set
                Me(Me.tableIMPUTATION.LIBELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_COMPTE() As String
            Get
                Return CType(Me(Me.tableIMPUTATION.NUMERO_DE_COMPTEColumn),String)
            End Get
            Set
                Me(Me.tableIMPUTATION.NUMERO_DE_COMPTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_REMISE() As String
            Get
                Return CType(Me(Me.tableIMPUTATION.CODE_REMISEColumn),String)
            End Get
            Set
                Me(Me.tableIMPUTATION.CODE_REMISEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMemo_corpsRows() As Memo_corpsRow()
            If (Me.Table.ChildRelations("Memo_corps_IMPUTATION") Is Nothing) Then
                Return New Memo_corpsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Memo_corps_IMPUTATION")),Memo_corpsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CODEREGLRow
        Inherits Global.System.Data.DataRow
        
        Private tableCODEREGL As CODEREGLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCODEREGL = CType(Me.Table,CODEREGLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_REGLEMENT() As String
            Get
                Return CType(Me(Me.tableCODEREGL.CODE_REGLEMENTColumn),String)
            End Get
            Set
                Me(Me.tableCODEREGL.CODE_REGLEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTAIRE_SUR_FACT_1() As String
            Get
                Return CType(Me(Me.tableCODEREGL.COMMENTAIRE_SUR_FACT_1Column),String)
            End Get
            Set
                Me(Me.tableCODEREGL.COMMENTAIRE_SUR_FACT_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTAIRE_SUR_FACT_2() As String
            Get
                Return CType(Me(Me.tableCODEREGL.COMMENTAIRE_SUR_FACT_2Column),String)
            End Get
            Set
                Me(Me.tableCODEREGL.COMMENTAIRE_SUR_FACT_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DELAI_DE_REPORT() As Short
            Get
                Return CType(Me(Me.tableCODEREGL.DELAI_DE_REPORTColumn),Short)
            End Get
            Set
                Me(Me.tableCODEREGL.DELAI_DE_REPORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE() As String
            Get
                Return CType(Me(Me.tableCODEREGL.LIBELLEColumn),String)
            End Get
            Set
                Me(Me.tableCODEREGL.LIBELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMBRE_DE_JOURS() As Short
            Get
                Return CType(Me(Me.tableCODEREGL.NOMBRE_DE_JOURSColumn),Short)
            End Get
            Set
                Me(Me.tableCODEREGL.NOMBRE_DE_JOURSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REPORT_FIN_DE_MOIS() As String
            Get
                Return CType(Me(Me.tableCODEREGL.REPORT_FIN_DE_MOISColumn),String)
            End Get
            Set
                Me(Me.tableCODEREGL.REPORT_FIN_DE_MOISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_EXTERNE() As String
            Get
                Return CType(Me(Me.tableCODEREGL.CODE_EXTERNEColumn),String)
            End Get
            Set
                Me(Me.tableCODEREGL.CODE_EXTERNEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFACTURESRows() As FACTURESRow()
            If (Me.Table.ChildRelations("CODEREGL_FACTURES") Is Nothing) Then
                Return New FACTURESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CODEREGL_FACTURES")),FACTURESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FACTURESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FACTURESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FACTURESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FACTURESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
