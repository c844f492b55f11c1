Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FJRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMPS() As Double
            Get
                Return CType(Me(Me.tableFJ.TEMPSColumn),Double)
            End Get
            Set
                Me(Me.tableFJ.TEMPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOSSIERS8Row() As DOSSIERS8Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DOSSIERS8_FJ")),DOSSIERS8Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DOSSIERS8_FJ"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SECTIONSRow() As SECTIONSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SECTIONS_FJ")),SECTIONSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SECTIONS_FJ"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPERRowParent() As OPERRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("OPER_FJ")),OPERRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("OPER_FJ"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BONS_COMMANDERow
        Inherits Global.System.Data.DataRow
        
        Private tableBONS_COMMANDE As BONS_COMMANDEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBONS_COMMANDE = CType(Me.Table,BONS_COMMANDEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_1() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.ADRESSE_1Column),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.ADRESSE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_1_LIVRAISON() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.ADRESSE_1_LIVRAISONColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.ADRESSE_1_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_2() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.ADRESSE_2Column),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.ADRESSE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_2_LIVRAISON() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.ADRESSE_2_LIVRAISONColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.ADRESSE_2_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_3() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.ADRESSE_3Column),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.ADRESSE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_3_LIVRAISON() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.ADRESSE_3_LIVRAISONColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.ADRESSE_3_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_FOURNISSEUR() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.CODE_FOURNISSEURColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.CODE_FOURNISSEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_GROUPE() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.CODE_GROUPEColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.CODE_GROUPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_PERSONNEL_SIGNATAIRE() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.CODE_PERSONNEL_SIGNATAIREColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.CODE_PERSONNEL_SIGNATAIREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_POSTAL() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.CODE_POSTALColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.CODE_POSTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_POSTAL_LIVRAISON() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.CODE_POSTAL_LIVRAISONColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.CODE_POSTAL_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CORPS() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.CORPSColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.CORPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_DE_LIVRAISON() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.DATE_DE_LIVRAISONColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.DATE_DE_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_DU_BON() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.DATE_DU_BONColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.DATE_DU_BONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_FACTURE() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.DATE_FACTUREColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.DATE_FACTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIXE_VARIABLE() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.FIXE_VARIABLEColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.FIXE_VARIABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTANT() As Double
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.MONTANTColumn),Double)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.MONTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTANT_NORMAL() As Double
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.MONTANT_NORMALColumn),Double)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.MONTANT_NORMALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTANT_SUPP() As Double
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.MONTANT_SUPPColumn),Double)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.MONTANT_SUPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_FACTURE() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.NUM_FACTUREColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.NUM_FACTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DU_BON() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.NUMERO_DU_BONColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.NUMERO_DU_BONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DU_DOSSIER() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.NUMERO_DU_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.NUMERO_DU_DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAISON_SOCIALE() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.RAISON_SOCIALEColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.RAISON_SOCIALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAISON_SOCIALE_LIVRAISON() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.RAISON_SOCIALE_LIVRAISONColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.RAISON_SOCIALE_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VILLE() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.VILLEColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.VILLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VILLE_LIVRAISON() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.VILLE_LIVRAISONColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.VILLE_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOM_TRAVAIL() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.NOM_TRAVAILColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.NOM_TRAVAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_ARRIVEE() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.DATE_ARRIVEEColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.DATE_ARRIVEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_ARRIVEE_COMPLEMENT() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.DATE_ARRIVEE_COMPLEMENTColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.DATE_ARRIVEE_COMPLEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTES() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.NOTESColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_DE_LIVRAISON_COMPLEMENT() As String
            Get
                Return CType(Me(Me.tableBONS_COMMANDE.DATE_DE_LIVRAISON_COMPLEMENTColumn),String)
            End Get
            Set
                Me(Me.tableBONS_COMMANDE.DATE_DE_LIVRAISON_COMPLEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOSSIERS8Row() As DOSSIERS8Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DOSSIERS8_BONS_COMMANDE")),DOSSIERS8Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DOSSIERS8_BONS_COMMANDE"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FACTCLIRow
        Inherits Global.System.Data.DataRow
        
        Private tableFACTCLI As FACTCLIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFACTCLI = CType(Me.Table,FACTCLIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOUR() As String
            Get
                Return CType(Me(Me.tableFACTCLI.JOURColumn),String)
            End Get
            Set
                Me(Me.tableFACTCLI.JOURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTANT() As Double
            Get
                Return CType(Me(Me.tableFACTCLI.MONTANTColumn),Double)
            End Get
            Set
                Me(Me.tableFACTCLI.MONTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_DOSSIER() As String
            Get
                Return CType(Me(Me.tableFACTCLI.NUM_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableFACTCLI.NUM_DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_FACTURE() As String
            Get
                Return CType(Me(Me.tableFACTCLI.NUM_FACTUREColumn),String)
            End Get
            Set
                Me(Me.tableFACTCLI.NUM_FACTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOSSIERS8Row() As DOSSIERS8Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DOSSIERS8_FACTCLI")),DOSSIERS8Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DOSSIERS8_FACTCLI"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTURESRow() As FACTURESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FACTURES_FACTCLI")),FACTURESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FACTURES_FACTCLI"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FACTURESRow
        Inherits Global.System.Data.DataRow
        
        Private tableFACTURES As FACTURESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFACTURES = CType(Me.Table,FACTURESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACOMPTE() As Double
            Get
                Return CType(Me(Me.tableFACTURES.ACOMPTEColumn),Double)
            End Get
            Set
                Me(Me.tableFACTURES.ACOMPTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_1() As String
            Get
                Return CType(Me(Me.tableFACTURES.ADRESSE_1Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.ADRESSE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_2() As String
            Get
                Return CType(Me(Me.tableFACTURES.ADRESSE_2Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.ADRESSE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_3() As String
            Get
                Return CType(Me(Me.tableFACTURES.ADRESSE_3Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.ADRESSE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_CLIENT() As String
            Get
                Return CType(Me(Me.tableFACTURES.CODE_CLIENTColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.CODE_CLIENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_POSTAL() As String
            Get
                Return CType(Me(Me.tableFACTURES.CODE_POSTALColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.CODE_POSTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_PRODUIT() As String
            Get
                Return CType(Me(Me.tableFACTURES.CODE_PRODUITColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.CODE_PRODUITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_REGLEMENT() As String
            Get
                Return CType(Me(Me.tableFACTURES.CODE_REGLEMENTColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.CODE_REGLEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_REPRESENTANT() As String
            Get
                Return CType(Me(Me.tableFACTURES.CODE_REPRESENTANTColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.CODE_REPRESENTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTAIRE_1() As String
            Get
                Return CType(Me(Me.tableFACTURES.COMMENTAIRE_1Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.COMMENTAIRE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTAIRE_2() As String
            Get
                Return CType(Me(Me.tableFACTURES.COMMENTAIRE_2Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.COMMENTAIRE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTAIRE_3() As String
            Get
                Return CType(Me(Me.tableFACTURES.COMMENTAIRE_3Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.COMMENTAIRE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CORPS() As String
            Get
                Return CType(Me(Me.tableFACTURES.CORPSColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.CORPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTVA1() As String
            Get
                Return CType(Me(Me.tableFACTURES.CTVA1Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.CTVA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTVA2() As String
            Get
                Return CType(Me(Me.tableFACTURES.CTVA2Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.CTVA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTVA3() As String
            Get
                Return CType(Me(Me.tableFACTURES.CTVA3Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.CTVA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTVA4() As String
            Get
                Return CType(Me(Me.tableFACTURES.CTVA4Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.CTVA4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTVA5() As String
            Get
                Return CType(Me(Me.tableFACTURES.CTVA5Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.CTVA5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_DE_REGLEMENT() As String
            Get
                Return CType(Me(Me.tableFACTURES.DATE_DE_REGLEMENTColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.DATE_DE_REGLEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_ECHEANCE() As String
            Get
                Return CType(Me(Me.tableFACTURES.DATE_ECHEANCEColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.DATE_ECHEANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTURE_EN_EUROS() As Boolean
            Get
                Return CType(Me(Me.tableFACTURES.FACTURE_EN_EUROSColumn),Boolean)
            End Get
            Set
                Me(Me.tableFACTURES.FACTURE_EN_EUROSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTURE_SOLDEE() As Boolean
            Get
                Return CType(Me(Me.tableFACTURES.FACTURE_SOLDEEColumn),Boolean)
            End Get
            Set
                Me(Me.tableFACTURES.FACTURE_SOLDEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAG_BAREME() As String
            Get
                Return CType(Me(Me.tableFACTURES.FLAG_BAREMEColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.FLAG_BAREMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAG_DIVERS() As String
            Get
                Return CType(Me(Me.tableFACTURES.FLAG_DIVERSColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.FLAG_DIVERSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HT1() As Double
            Get
                Return CType(Me(Me.tableFACTURES.HT1Column),Double)
            End Get
            Set
                Me(Me.tableFACTURES.HT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HT2() As Double
            Get
                Return CType(Me(Me.tableFACTURES.HT2Column),Double)
            End Get
            Set
                Me(Me.tableFACTURES.HT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HT3() As Double
            Get
                Return CType(Me(Me.tableFACTURES.HT3Column),Double)
            End Get
            Set
                Me(Me.tableFACTURES.HT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HT4() As Double
            Get
                Return CType(Me(Me.tableFACTURES.HT4Column),Double)
            End Get
            Set
                Me(Me.tableFACTURES.HT4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HT5() As Double
            Get
                Return CType(Me(Me.tableFACTURES.HT5Column),Double)
            End Get
            Set
                Me(Me.tableFACTURES.HT5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOUR() As String
            Get
                Return CType(Me(Me.tableFACTURES.JOURColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.JOURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTANTS_REGROUPES() As String
            Get
                Return CType(Me(Me.tableFACTURES.MONTANTS_REGROUPESColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.MONTANTS_REGROUPESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NREF() As String
            Get
                Return CType(Me(Me.tableFACTURES.NREFColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.NREFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_DEVIS() As String
            Get
                Return CType(Me(Me.tableFACTURES.NUMERO_DE_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.NUMERO_DE_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_DOSSIER() As String
            Get
                Return CType(Me(Me.tableFACTURES.NUMERO_DE_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.NUMERO_DE_DOSSIERColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
