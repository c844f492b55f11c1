Option Strict Off
Option Explicit On

Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DEVISOPTRow
        Inherits Global.System.Data.DataRow
        
        Private tableDEVISOPT As DEVISOPTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NREF() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.NREFColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.NREFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_MODIF() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DATE_MODIFColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DATE_MODIFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOSSIERS8Row() As DOSSIERS8Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DEVISOPT_DOSSIERS8")),DOSSIERS8Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DEVISOPT_DOSSIERS8"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTESTNull() As Boolean
            Return Me.IsNull(Me.tableDEVISOPT.TESTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTESTNull()
            Me(Me.tableDEVISOPT.TESTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONSORow
        Inherits Global.System.Data.DataRow
        
        Private tableCONSO As CONSODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONSO = CType(Me.Table,CONSODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOSSIER() As String
            Get
                Return CType(Me(Me.tableCONSO.DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableCONSO.DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIXE_VARIABLE() As String
            Get
                Return CType(Me(Me.tableCONSO.FIXE_VARIABLEColumn),String)
            End Get
            Set
                Me(Me.tableCONSO.FIXE_VARIABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GROUPE() As String
            Get
                Return CType(Me(Me.tableCONSO.GROUPEColumn),String)
            End Get
            Set
                Me(Me.tableCONSO.GROUPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOUR() As String
            Get
                Return CType(Me(Me.tableCONSO.JOURColumn),String)
            End Get
            Set
                Me(Me.tableCONSO.JOURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAGASIN() As String
            Get
                Return CType(Me(Me.tableCONSO.MAGASINColumn),String)
            End Get
            Set
                Me(Me.tableCONSO.MAGASINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIX_UNITAIRE() As Double
            Get
                Return CType(Me(Me.tableCONSO.PRIX_UNITAIREColumn),Double)
            End Get
            Set
                Me(Me.tableCONSO.PRIX_UNITAIREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITE_NORMALE() As Integer
            Get
                Return CType(Me(Me.tableCONSO.QUANTITE_NORMALEColumn),Integer)
            End Get
            Set
                Me(Me.tableCONSO.QUANTITE_NORMALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITE_SUPPLEMENTAIRE() As Integer
            Get
                Return CType(Me(Me.tableCONSO.QUANTITE_SUPPLEMENTAIREColumn),Integer)
            End Get
            Set
                Me(Me.tableCONSO.QUANTITE_SUPPLEMENTAIREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE() As String
            Get
                Return CType(Me(Me.tableCONSO.LIBELLEColumn),String)
            End Get
            Set
                Me(Me.tableCONSO.LIBELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLE_DE_RESA() As Integer
            Get
                Return CType(Me(Me.tableCONSO.CLE_DE_RESAColumn),Integer)
            End Get
            Set
                Me(Me.tableCONSO.CLE_DE_RESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REFERENCE() As String
            Get
                Return CType(Me(Me.tableCONSO.REFERENCEColumn),String)
            End Get
            Set
                Me(Me.tableCONSO.REFERENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_AUTO() As Integer
            Get
                Return CType(Me(Me.tableCONSO.NUMERO_AUTOColumn),Integer)
            End Get
            Set
                Me(Me.tableCONSO.NUMERO_AUTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOSSIERS8Row() As DOSSIERS8Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DOSSIERS8_CONSO")),DOSSIERS8Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DOSSIERS8_CONSO"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OPERRow
        Inherits Global.System.Data.DataRow
        
        Private tableOPER As OPERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOPER = CType(Me.Table,OPERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_OPERATION() As String
            Get
                Return CType(Me(Me.tableOPER.CODE_OPERATIONColumn),String)
            End Get
            Set
                Me(Me.tableOPER.CODE_OPERATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_SECTION() As String
            Get
                Return CType(Me(Me.tableOPER.CODE_SECTIONColumn),String)
            End Get
            Set
                Me(Me.tableOPER.CODE_SECTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIXE_VARIABLE() As String
            Get
                Return CType(Me(Me.tableOPER.FIXE_VARIABLEColumn),String)
            End Get
            Set
                Me(Me.tableOPER.FIXE_VARIABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE() As String
            Get
                Return CType(Me(Me.tableOPER.LIBELLEColumn),String)
            End Get
            Set
                Me(Me.tableOPER.LIBELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAGASIN() As String
            Get
                Return CType(Me(Me.tableOPER.MAGASINColumn),String)
            End Get
            Set
                Me(Me.tableOPER.MAGASINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITE() As Integer
            Get
                Return CType(Me(Me.tableOPER.QUANTITEColumn),Integer)
            End Get
            Set
                Me(Me.tableOPER.QUANTITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEMPS_OU_QUANTITE_STANDARD() As Double
            Get
                Return CType(Me(Me.tableOPER.TEMPS_OU_QUANTITE_STANDARDColumn),Double)
            End Get
            Set
                Me(Me.tableOPER.TEMPS_OU_QUANTITE_STANDARDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNITE() As Short
            Get
                Return CType(Me(Me.tableOPER.UNITEColumn),Short)
            End Get
            Set
                Me(Me.tableOPER.UNITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_DE_GROUPEMENT_1() As String
            Get
                Return CType(Me(Me.tableOPER.CRITERE_DE_GROUPEMENT_1Column),String)
            End Get
            Set
                Me(Me.tableOPER.CRITERE_DE_GROUPEMENT_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_DE_GROUPEMENT_2() As String
            Get
                Return CType(Me(Me.tableOPER.CRITERE_DE_GROUPEMENT_2Column),String)
            End Get
            Set
                Me(Me.tableOPER.CRITERE_DE_GROUPEMENT_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_DE_GROUPEMENT_3() As String
            Get
                Return CType(Me(Me.tableOPER.CRITERE_DE_GROUPEMENT_3Column),String)
            End Get
            Set
                Me(Me.tableOPER.CRITERE_DE_GROUPEMENT_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REFERENCE_MATIERE() As String
            Get
                Return CType(Me(Me.tableOPER.REFERENCE_MATIEREColumn),String)
            End Get
            Set
                Me(Me.tableOPER.REFERENCE_MATIEREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATIERESRowParent() As MATIERESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MATIERES_OPER")),MATIERESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MATIERES_OPER"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFJRows() As FJRow()
            If (Me.Table.ChildRelations("OPER_FJ") Is Nothing) Then
                Return New FJRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("OPER_FJ")),FJRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SECTIONSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSECTIONS As SECTIONSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSECTIONS = CType(Me.Table,SECTIONSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableSECTIONS.CODEColumn),String)
            End Get
            Set
                Me(Me.tableSECTIONS.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE() As String
            Get
                Return CType(Me(Me.tableSECTIONS.LIBELLEColumn),String)
            End Get
            Set
                Me(Me.tableSECTIONS.LIBELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARGE() As Short
            Get
                Return CType(Me(Me.tableSECTIONS.MARGEColumn),Short)
            End Get
            Set
                Me(Me.tableSECTIONS.MARGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRODAUX() As String
            Get
                Return CType(Me(Me.tableSECTIONS.PRODAUXColumn),String)
            End Get
            Set
                Me(Me.tableSECTIONS.PRODAUXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUXATELIER() As Double
            Get
                Return CType(Me(Me.tableSECTIONS.TAUXATELIERColumn),Double)
            End Get
            Set
                Me(Me.tableSECTIONS.TAUXATELIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUXHOR() As Double
            Get
                Return CType(Me(Me.tableSECTIONS.TAUXHORColumn),Double)
            End Get
            Set
                Me(Me.tableSECTIONS.TAUXHORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOSSIER_VOLUPLAN() As String
            Get
                Return CType(Me(Me.tableSECTIONS.DOSSIER_VOLUPLANColumn),String)
            End Get
            Set
                Me(Me.tableSECTIONS.DOSSIER_VOLUPLANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FICHIER_VOLUPLAN() As String
            Get
                Return CType(Me(Me.tableSECTIONS.FICHIER_VOLUPLANColumn),String)
            End Get
            Set
                Me(Me.tableSECTIONS.FICHIER_VOLUPLANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFJRows() As FJRow()
            If (Me.Table.ChildRelations("SECTIONS_FJ") Is Nothing) Then
                Return New FJRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("SECTIONS_FJ")),FJRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MATIERESRow
        Inherits Global.System.Data.DataRow
        
        Private tableMATIERES As MATIERESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMATIERES = CType(Me.Table,MATIERESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALLEE() As String
            Get
                Return CType(Me(Me.tableMATIERES.ALLEEColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.ALLEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_FOURNISSEUR() As String
            Get
                Return CType(Me(Me.tableMATIERES.CODE_FOURNISSEURColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.CODE_FOURNISSEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTAIRES() As String
            Get
                Return CType(Me(Me.tableMATIERES.COMMENTAIRESColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.COMMENTAIRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONDITIONNEMENT() As Integer
            Get
                Return CType(Me(Me.tableMATIERES.CONDITIONNEMENTColumn),Integer)
            End Get
            Set
                Me(Me.tableMATIERES.CONDITIONNEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_DE_MISE_A_JOUR_PU_GEST() As String
            Get
                Return CType(Me(Me.tableMATIERES.DATE_DE_MISE_A_JOUR_PU_GESTColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.DATE_DE_MISE_A_JOUR_PU_GESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_DU_DERNIER_MOUVEMENT() As String
            Get
                Return CType(Me(Me.tableMATIERES.DATE_DU_DERNIER_MOUVEMENTColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.DATE_DU_DERNIER_MOUVEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_INVENTAIRE() As String
            Get
                Return CType(Me(Me.tableMATIERES.DATE_INVENTAIREColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.DATE_INVENTAIREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIXE_VARIABLE() As String
            Get
                Return CType(Me(Me.tableMATIERES.FIXE_VARIABLEColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.FIXE_VARIABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMAT_SENS_FIBRE() As Double
            Get
                Return CType(Me(Me.tableMATIERES.FORMAT_SENS_FIBREColumn),Double)
            End Get
            Set
                Me(Me.tableMATIERES.FORMAT_SENS_FIBREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMAT_SENS_TRAVERS() As Double
            Get
                Return CType(Me(Me.tableMATIERES.FORMAT_SENS_TRAVERSColumn),Double)
            End Get
            Set
                Me(Me.tableMATIERES.FORMAT_SENS_TRAVERSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRAMMAGE() As Short
            Get
                Return CType(Me(Me.tableMATIERES.GRAMMAGEColumn),Short)
            End Get
            Set
                Me(Me.tableMATIERES.GRAMMAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GROUPE() As String
            Get
                Return CType(Me(Me.tableMATIERES.GROUPEColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.GROUPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE() As String
            Get
                Return CType(Me(Me.tableMATIERES.LIBELLEColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.LIBELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_UNITE_ACHAT() As String
            Get
                Return CType(Me(Me.tableMATIERES.LIBELLE_UNITE_ACHATColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.LIBELLE_UNITE_ACHATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAGASIN() As String
            Get
                Return CType(Me(Me.tableMATIERES.MAGASINColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.MAGASINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NB_UNIT_GEST_UNIT_ACHAT() As Double
            Get
                Return CType(Me(Me.tableMATIERES.NB_UNIT_GEST_UNIT_ACHATColumn),Double)
            End Get
            Set
                Me(Me.tableMATIERES.NB_UNIT_GEST_UNIT_ACHATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_DOSSIER_ORIGINE() As String
            Get
                Return CType(Me(Me.tableMATIERES.NUM_DOSSIER_ORIGINEColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.NUM_DOSSIER_ORIGINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POIDS_UNITAIRE() As Double
            Get
                Return CType(Me(Me.tableMATIERES.POIDS_UNITAIREColumn),Double)
            End Get
            Set
                Me(Me.tableMATIERES.POIDS_UNITAIREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIX_AU_KG() As Double
            Get
                Return CType(Me(Me.tableMATIERES.PRIX_AU_KGColumn),Double)
            End Get
            Set
                Me(Me.tableMATIERES.PRIX_AU_KGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIX_DE_REVIENT() As Double
            Get
                Return CType(Me(Me.tableMATIERES.PRIX_DE_REVIENTColumn),Double)
            End Get
            Set
                Me(Me.tableMATIERES.PRIX_DE_REVIENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PU_ACHAT() As Double
            Get
                Return CType(Me(Me.tableMATIERES.PU_ACHATColumn),Double)
            End Get
            Set
                Me(Me.tableMATIERES.PU_ACHATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PU_DE_GESTION() As Double
            Get
                Return CType(Me(Me.tableMATIERES.PU_DE_GESTIONColumn),Double)
            End Get
            Set
                Me(Me.tableMATIERES.PU_DE_GESTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REFERENCE_FOURNISSEUR() As String
            Get
                Return CType(Me(Me.tableMATIERES.REFERENCE_FOURNISSEURColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.REFERENCE_FOURNISSEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REPERE() As String
            Get
                Return CType(Me(Me.tableMATIERES.REPEREColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.REPEREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STOCK_ACTUEL() As Integer
            Get
                Return CType(Me(Me.tableMATIERES.STOCK_ACTUELColumn),Integer)
            End Get
            Set
                Me(Me.tableMATIERES.STOCK_ACTUELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STOCK_MINIMUM() As Integer
            Get
                Return CType(Me(Me.tableMATIERES.STOCK_MINIMUMColumn),Integer)
            End Get
            Set
                Me(Me.tableMATIERES.STOCK_MINIMUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRAVEE() As String
            Get
                Return CType(Me(Me.tableMATIERES.TRAVEEColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.TRAVEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNITE_ACHAT() As Integer
            Get
                Return CType(Me(Me.tableMATIERES.UNITE_ACHATColumn),Integer)
            End Get
            Set
                Me(Me.tableMATIERES.UNITE_ACHATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REFERENCE() As String
            Get
                Return CType(Me(Me.tableMATIERES.REFERENCEColumn),String)
            End Get
            Set
                Me(Me.tableMATIERES.REFERENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EPAISSEUR() As Integer
            Get
                Return CType(Me(Me.tableMATIERES.EPAISSEURColumn),Integer)
            End Get
            Set
                Me(Me.tableMATIERES.EPAISSEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOPERRows() As OPERRow()
            If (Me.Table.ChildRelations("MATIERES_OPER") Is Nothing) Then
                Return New OPERRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MATIERES_OPER")),OPERRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class REGROUP_PR_LIENRow
        Inherits Global.System.Data.DataRow
        
        Private tableREGROUP_PR_LIEN As REGROUP_PR_LIENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableREGROUP_PR_LIEN = CType(Me.Table,REGROUP_PR_LIENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PR() As Integer
            Get
                Return CType(Me(Me.tableREGROUP_PR_LIEN.ID_PRColumn),Integer)
            End Get
            Set
                Me(Me.tableREGROUP_PR_LIEN.ID_PRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Return CType(Me(Me.tableREGROUP_PR_LIEN.CODEColumn),String)
            End Get
            Set
                Me(Me.tableREGROUP_PR_LIEN.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE() As Integer
            Get
                Return CType(Me(Me.tableREGROUP_PR_LIEN.TYPEColumn),Integer)
            End Get
            Set
                Me(Me.tableREGROUP_PR_LIEN.TYPEColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PARAMDIVERSRow
        Inherits Global.System.Data.DataRow
        
        Private tablePARAMDIVERS As PARAMDIVERSDataTable
        
    End Class
    
End Class
