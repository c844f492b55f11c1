Option Strict Off
Option Explicit On

Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLIENTSRow
        Inherits Global.System.Data.DataRow
        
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
        Public Property TAUX_DE_COMMISSION() As Decimal
            Get
                Return CType(Me(Me.tableCLIENTS.TAUX_DE_COMMISSIONColumn),Decimal)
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
        Public Property A_TRANSFERER() As Boolean
            Get
                Return CType(Me(Me.tableCLIENTS.A_TRANSFERERColumn),Boolean)
            End Get
            Set
                Me(Me.tableCLIENTS.A_TRANSFERERColumn) = value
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
        Public Property CODEREGLRow() As CODEREGLRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CLIENTS_CODEREGL")),CODEREGLRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CLIENTS_CODEREGL"))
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
        Public Function GetDOSSIERS8Rows() As DOSSIERS8Row()
            If (Me.Table.ChildRelations("DOSSIERS8_CLIENTS") Is Nothing) Then
                Return New DOSSIERS8Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DOSSIERS8_CLIENTS")),DOSSIERS8Row())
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
        Public Function GetCLIENTSRows() As CLIENTSRow()
            If (Me.Table.ChildRelations("CLIENTS_CODEREGL") Is Nothing) Then
                Return New CLIENTSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CLIENTS_CODEREGL")),CLIENTSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FJRow
        Inherits Global.System.Data.DataRow
        
        Private tableFJ As FJDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFJ = CType(Me.Table,FJDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_OPERATION() As String
            Get
                Return CType(Me(Me.tableFJ.CODE_OPERATIONColumn),String)
            End Get
            Set
                Me(Me.tableFJ.CODE_OPERATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_PERSONNEL() As String
            Get
                Return CType(Me(Me.tableFJ.CODE_PERSONNELColumn),String)
            End Get
            Set
                Me(Me.tableFJ.CODE_PERSONNELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_POSTE() As String
            Get
                Return CType(Me(Me.tableFJ.CODE_POSTEColumn),String)
            End Get
            Set
                Me(Me.tableFJ.CODE_POSTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_SECTION() As String
            Get
                Return CType(Me(Me.tableFJ.CODE_SECTIONColumn),String)
            End Get
            Set
                Me(Me.tableFJ.CODE_SECTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOSSIER() As String
            Get
                Return CType(Me(Me.tableFJ.DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableFJ.DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEURE_DE_DEBUT() As String
            Get
                Return CType(Me(Me.tableFJ.HEURE_DE_DEBUTColumn),String)
            End Get
            Set
                Me(Me.tableFJ.HEURE_DE_DEBUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEURE_DE_FIN() As String
            Get
                Return CType(Me(Me.tableFJ.HEURE_DE_FINColumn),String)
            End Get
            Set
                Me(Me.tableFJ.HEURE_DE_FINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOUR() As String
            Get
                Return CType(Me(Me.tableFJ.JOURColumn),String)
            End Get
            Set
                Me(Me.tableFJ.JOURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PU_MATIERE() As Double
            Get
                Return CType(Me(Me.tableFJ.PU_MATIEREColumn),Double)
            End Get
            Set
                Me(Me.tableFJ.PU_MATIEREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITE() As Integer
            Get
                Return CType(Me(Me.tableFJ.QUANTITEColumn),Integer)
            End Get
            Set
                Me(Me.tableFJ.QUANTITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REFECTION() As Boolean
            Get
                Return CType(Me(Me.tableFJ.REFECTIONColumn),Boolean)
            End Get
            Set
                Me(Me.tableFJ.REFECTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUITE() As Boolean
            Get
                Return CType(Me(Me.tableFJ.SUITEColumn),Boolean)
            End Get
            Set
                Me(Me.tableFJ.SUITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUPPLEMENT_CLIENT() As Boolean
            Get
                Return CType(Me(Me.tableFJ.SUPPLEMENT_CLIENTColumn),Boolean)
            End Get
            Set
                Me(Me.tableFJ.SUPPLEMENT_CLIENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_HORAIRE_SECTION() As Double
            Get
                Return CType(Me(Me.tableFJ.TAUX_HORAIRE_SECTIONColumn),Double)
            End Get
            Set
                Me(Me.tableFJ.TAUX_HORAIRE_SECTIONColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
