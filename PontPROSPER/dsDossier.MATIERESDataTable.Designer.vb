Partial Public Class dsDossier
    Inherits System.Data.DataSet
    
    Partial Public Class MATIERESDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Private columnALLEE As System.Data.DataColumn
        
        Private columnCODE_FOURNISSEUR As System.Data.DataColumn
        
        Private columnCOMMENTAIRES As System.Data.DataColumn
        
        Private columnCONDITIONNEMENT As System.Data.DataColumn
        
        Private columnDATE_DE_MISE_A_JOUR_PU_GEST As System.Data.DataColumn
        
        Private columnDATE_DU_DERNIER_MOUVEMENT As System.Data.DataColumn
        
        Private columnDATE_INVENTAIRE As System.Data.DataColumn
        
        Private columnFIXE_VARIABLE As System.Data.DataColumn
        
        Private columnFORMAT_SENS_FIBRE As System.Data.DataColumn
        
        Private columnFORMAT_SENS_TRAVERS As System.Data.DataColumn
        
        Private columnGRAMMAGE As System.Data.DataColumn
        
        Private columnGROUPE As System.Data.DataColumn
        
        Private columnLIBELLE As System.Data.DataColumn
        
        Private columnLIBELLE_UNITE_ACHAT As System.Data.DataColumn
        
        Private columnMAGASIN As System.Data.DataColumn
        
        Private columnNB_UNIT_GEST_UNIT_ACHAT As System.Data.DataColumn
        
        Private columnNUM_DOSSIER_ORIGINE As System.Data.DataColumn
        
        Private columnPOIDS_UNITAIRE As System.Data.DataColumn
        
        Private columnPRIX_AU_KG As System.Data.DataColumn
        
        Private columnPRIX_DE_REVIENT As System.Data.DataColumn
        
        Private columnPU_ACHAT As System.Data.DataColumn
        
        Private columnPU_DE_GESTION As System.Data.DataColumn
        
        Private columnREFERENCE_FOURNISSEUR As System.Data.DataColumn
        
        Private columnREPERE As System.Data.DataColumn
        
        Private columnSTOCK_ACTUEL As System.Data.DataColumn
        
        Private columnSTOCK_MINIMUM As System.Data.DataColumn
        
        Private columnTRAVEE As System.Data.DataColumn
        
        Private columnUNITE_ACHAT As System.Data.DataColumn
        
        Private columnREFERENCE As System.Data.DataColumn
        
        Private columnEPAISSEUR As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALLEEColumn() As System.Data.DataColumn
            Get
                Return Me.columnALLEE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_FOURNISSEURColumn() As System.Data.DataColumn
            Get
                Return Me.columnCODE_FOURNISSEUR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMENTAIRESColumn() As System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRES
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONDITIONNEMENTColumn() As System.Data.DataColumn
            Get
                Return Me.columnCONDITIONNEMENT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_DE_MISE_A_JOUR_PU_GESTColumn() As System.Data.DataColumn
            Get
                Return Me.columnDATE_DE_MISE_A_JOUR_PU_GEST
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_DU_DERNIER_MOUVEMENTColumn() As System.Data.DataColumn
            Get
                Return Me.columnDATE_DU_DERNIER_MOUVEMENT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_INVENTAIREColumn() As System.Data.DataColumn
            Get
                Return Me.columnDATE_INVENTAIRE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIXE_VARIABLEColumn() As System.Data.DataColumn
            Get
                Return Me.columnFIXE_VARIABLE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FORMAT_SENS_FIBREColumn() As System.Data.DataColumn
            Get
                Return Me.columnFORMAT_SENS_FIBRE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FORMAT_SENS_TRAVERSColumn() As System.Data.DataColumn
            Get
                Return Me.columnFORMAT_SENS_TRAVERS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GRAMMAGEColumn() As System.Data.DataColumn
            Get
                Return Me.columnGRAMMAGE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GROUPEColumn() As System.Data.DataColumn
            Get
                Return Me.columnGROUPE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLEColumn() As System.Data.DataColumn
            Get
                Return Me.columnLIBELLE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLE_UNITE_ACHATColumn() As System.Data.DataColumn
            Get
                Return Me.columnLIBELLE_UNITE_ACHAT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAGASINColumn() As System.Data.DataColumn
            Get
                Return Me.columnMAGASIN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NB_UNIT_GEST_UNIT_ACHATColumn() As System.Data.DataColumn
            Get
                Return Me.columnNB_UNIT_GEST_UNIT_ACHAT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM_DOSSIER_ORIGINEColumn() As System.Data.DataColumn
            Get
                Return Me.columnNUM_DOSSIER_ORIGINE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POIDS_UNITAIREColumn() As System.Data.DataColumn
            Get
                Return Me.columnPOIDS_UNITAIRE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRIX_AU_KGColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRIX_AU_KG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRIX_DE_REVIENTColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRIX_DE_REVIENT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PU_ACHATColumn() As System.Data.DataColumn
            Get
                Return Me.columnPU_ACHAT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PU_DE_GESTIONColumn() As System.Data.DataColumn
            Get
                Return Me.columnPU_DE_GESTION
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REFERENCE_FOURNISSEURColumn() As System.Data.DataColumn
            Get
                Return Me.columnREFERENCE_FOURNISSEUR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REPEREColumn() As System.Data.DataColumn
            Get
                Return Me.columnREPERE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STOCK_ACTUELColumn() As System.Data.DataColumn
            Get
                Return Me.columnSTOCK_ACTUEL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STOCK_MINIMUMColumn() As System.Data.DataColumn
            Get
                Return Me.columnSTOCK_MINIMUM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRAVEEColumn() As System.Data.DataColumn
            Get
                Return Me.columnTRAVEE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNITE_ACHATColumn() As System.Data.DataColumn
            Get
                Return Me.columnUNITE_ACHAT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REFERENCEColumn() As System.Data.DataColumn
            Get
                Return Me.columnREFERENCE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EPAISSEURColumn() As System.Data.DataColumn
            Get
                Return Me.columnEPAISSEUR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MATIERESRow
            Get
                Return CType(Me.Rows(index),MATIERESRow)
            End Get
        End Property
        
        Public Event MATIERESRowChanging As MATIERESRowChangeEventHandler
        
        Public Event MATIERESRowChanged As MATIERESRowChangeEventHandler
        
        Public Event MATIERESRowDeleting As MATIERESRowChangeEventHandler
        
        Public Event MATIERESRowDeleted As MATIERESRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMATIERESRow(ByVal row As MATIERESRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMATIERESRow( _
                    ByVal ALLEE As String,  _
                    ByVal CODE_FOURNISSEUR As String,  _
                    ByVal COMMENTAIRES As String,  _
                    ByVal CONDITIONNEMENT As Integer,  _
                    ByVal DATE_DE_MISE_A_JOUR_PU_GEST As String,  _
                    ByVal DATE_DU_DERNIER_MOUVEMENT As String,  _
                    ByVal DATE_INVENTAIRE As String,  _
                    ByVal FIXE_VARIABLE As String,  _
                    ByVal FORMAT_SENS_FIBRE As Double,  _
                    ByVal FORMAT_SENS_TRAVERS As Double,  _
                    ByVal GRAMMAGE As Short,  _
                    ByVal GROUPE As String,  _
                    ByVal LIBELLE As String,  _
                    ByVal LIBELLE_UNITE_ACHAT As String,  _
                    ByVal MAGASIN As String,  _
                    ByVal NB_UNIT_GEST_UNIT_ACHAT As Double,  _
                    ByVal NUM_DOSSIER_ORIGINE As String,  _
                    ByVal POIDS_UNITAIRE As Double,  _
                    ByVal PRIX_AU_KG As Double,  _
                    ByVal PRIX_DE_REVIENT As Double,  _
                    ByVal PU_ACHAT As Double,  _
                    ByVal PU_DE_GESTION As Double,  _
                    ByVal REFERENCE_FOURNISSEUR As String,  _
                    ByVal REPERE As String,  _
                    ByVal STOCK_ACTUEL As Integer,  _
                    ByVal STOCK_MINIMUM As Integer,  _
                    ByVal TRAVEE As String,  _
                    ByVal UNITE_ACHAT As Integer,  _
                    ByVal REFERENCE As String,  _
                    ByVal EPAISSEUR As Integer) As MATIERESRow
            Dim rowMATIERESRow As MATIERESRow = CType(Me.NewRow,MATIERESRow)
            Dim columnValuesArray() As Object = New Object() {ALLEE, CODE_FOURNISSEUR, COMMENTAIRES, CONDITIONNEMENT, DATE_DE_MISE_A_JOUR_PU_GEST, DATE_DU_DERNIER_MOUVEMENT, DATE_INVENTAIRE, FIXE_VARIABLE, FORMAT_SENS_FIBRE, FORMAT_SENS_TRAVERS, GRAMMAGE, GROUPE, LIBELLE, LIBELLE_UNITE_ACHAT, MAGASIN, NB_UNIT_GEST_UNIT_ACHAT, NUM_DOSSIER_ORIGINE, POIDS_UNITAIRE, PRIX_AU_KG, PRIX_DE_REVIENT, PU_ACHAT, PU_DE_GESTION, REFERENCE_FOURNISSEUR, REPERE, STOCK_ACTUEL, STOCK_MINIMUM, TRAVEE, UNITE_ACHAT, REFERENCE, EPAISSEUR}
            rowMATIERESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMATIERESRow)
            Return rowMATIERESRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As MATIERESDataTable = CType(MyBase.Clone,MATIERESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New MATIERESDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnALLEE = MyBase.Columns("ALLEE")
            Me.columnCODE_FOURNISSEUR = MyBase.Columns("CODE_FOURNISSEUR")
            Me.columnCOMMENTAIRES = MyBase.Columns("COMMENTAIRES")
            Me.columnCONDITIONNEMENT = MyBase.Columns("CONDITIONNEMENT")
            Me.columnDATE_DE_MISE_A_JOUR_PU_GEST = MyBase.Columns("DATE_DE_MISE_A_JOUR_PU_GEST")
            Me.columnDATE_DU_DERNIER_MOUVEMENT = MyBase.Columns("DATE_DU_DERNIER_MOUVEMENT")
            Me.columnDATE_INVENTAIRE = MyBase.Columns("DATE_INVENTAIRE")
            Me.columnFIXE_VARIABLE = MyBase.Columns("FIXE_VARIABLE")
            Me.columnFORMAT_SENS_FIBRE = MyBase.Columns("FORMAT_SENS_FIBRE")
            Me.columnFORMAT_SENS_TRAVERS = MyBase.Columns("FORMAT_SENS_TRAVERS")
            Me.columnGRAMMAGE = MyBase.Columns("GRAMMAGE")
            Me.columnGROUPE = MyBase.Columns("GROUPE")
            Me.columnLIBELLE = MyBase.Columns("LIBELLE")
            Me.columnLIBELLE_UNITE_ACHAT = MyBase.Columns("LIBELLE_UNITE_ACHAT")
            Me.columnMAGASIN = MyBase.Columns("MAGASIN")
            Me.columnNB_UNIT_GEST_UNIT_ACHAT = MyBase.Columns("NB_UNIT_GEST_UNIT_ACHAT")
            Me.columnNUM_DOSSIER_ORIGINE = MyBase.Columns("NUM_DOSSIER_ORIGINE")
            Me.columnPOIDS_UNITAIRE = MyBase.Columns("POIDS_UNITAIRE")
            Me.columnPRIX_AU_KG = MyBase.Columns("PRIX_AU_KG")
            Me.columnPRIX_DE_REVIENT = MyBase.Columns("PRIX_DE_REVIENT")
            Me.columnPU_ACHAT = MyBase.Columns("PU_ACHAT")
            Me.columnPU_DE_GESTION = MyBase.Columns("PU_DE_GESTION")
            Me.columnREFERENCE_FOURNISSEUR = MyBase.Columns("REFERENCE_FOURNISSEUR")
            Me.columnREPERE = MyBase.Columns("REPERE")
            Me.columnSTOCK_ACTUEL = MyBase.Columns("STOCK_ACTUEL")
            Me.columnSTOCK_MINIMUM = MyBase.Columns("STOCK_MINIMUM")
            Me.columnTRAVEE = MyBase.Columns("TRAVEE")
            Me.columnUNITE_ACHAT = MyBase.Columns("UNITE_ACHAT")
            Me.columnREFERENCE = MyBase.Columns("REFERENCE")
            Me.columnEPAISSEUR = MyBase.Columns("EPAISSEUR")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnALLEE = New System.Data.DataColumn("ALLEE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALLEE)
            Me.columnCODE_FOURNISSEUR = New System.Data.DataColumn("CODE_FOURNISSEUR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_FOURNISSEUR)
            Me.columnCOMMENTAIRES = New System.Data.DataColumn("COMMENTAIRES", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTAIRES)
            Me.columnCONDITIONNEMENT = New System.Data.DataColumn("CONDITIONNEMENT", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONDITIONNEMENT)
            Me.columnDATE_DE_MISE_A_JOUR_PU_GEST = New System.Data.DataColumn("DATE_DE_MISE_A_JOUR_PU_GEST", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_DE_MISE_A_JOUR_PU_GEST)
            Me.columnDATE_DU_DERNIER_MOUVEMENT = New System.Data.DataColumn("DATE_DU_DERNIER_MOUVEMENT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_DU_DERNIER_MOUVEMENT)
            Me.columnDATE_INVENTAIRE = New System.Data.DataColumn("DATE_INVENTAIRE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_INVENTAIRE)
            Me.columnFIXE_VARIABLE = New System.Data.DataColumn("FIXE_VARIABLE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIXE_VARIABLE)
            Me.columnFORMAT_SENS_FIBRE = New System.Data.DataColumn("FORMAT_SENS_FIBRE", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMAT_SENS_FIBRE)
            Me.columnFORMAT_SENS_TRAVERS = New System.Data.DataColumn("FORMAT_SENS_TRAVERS", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMAT_SENS_TRAVERS)
            Me.columnGRAMMAGE = New System.Data.DataColumn("GRAMMAGE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRAMMAGE)
            Me.columnGROUPE = New System.Data.DataColumn("GROUPE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGROUPE)
            Me.columnLIBELLE = New System.Data.DataColumn("LIBELLE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE)
            Me.columnLIBELLE_UNITE_ACHAT = New System.Data.DataColumn("LIBELLE_UNITE_ACHAT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE_UNITE_ACHAT)
            Me.columnMAGASIN = New System.Data.DataColumn("MAGASIN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAGASIN)
            Me.columnNB_UNIT_GEST_UNIT_ACHAT = New System.Data.DataColumn("NB_UNIT_GEST_UNIT_ACHAT", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNB_UNIT_GEST_UNIT_ACHAT)
            Me.columnNUM_DOSSIER_ORIGINE = New System.Data.DataColumn("NUM_DOSSIER_ORIGINE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_DOSSIER_ORIGINE)
            Me.columnPOIDS_UNITAIRE = New System.Data.DataColumn("POIDS_UNITAIRE", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOIDS_UNITAIRE)
            Me.columnPRIX_AU_KG = New System.Data.DataColumn("PRIX_AU_KG", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIX_AU_KG)
            Me.columnPRIX_DE_REVIENT = New System.Data.DataColumn("PRIX_DE_REVIENT", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIX_DE_REVIENT)
            Me.columnPU_ACHAT = New System.Data.DataColumn("PU_ACHAT", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPU_ACHAT)
            Me.columnPU_DE_GESTION = New System.Data.DataColumn("PU_DE_GESTION", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPU_DE_GESTION)
            Me.columnREFERENCE_FOURNISSEUR = New System.Data.DataColumn("REFERENCE_FOURNISSEUR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFERENCE_FOURNISSEUR)
            Me.columnREPERE = New System.Data.DataColumn("REPERE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREPERE)
            Me.columnSTOCK_ACTUEL = New System.Data.DataColumn("STOCK_ACTUEL", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTOCK_ACTUEL)
            Me.columnSTOCK_MINIMUM = New System.Data.DataColumn("STOCK_MINIMUM", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTOCK_MINIMUM)
            Me.columnTRAVEE = New System.Data.DataColumn("TRAVEE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRAVEE)
            Me.columnUNITE_ACHAT = New System.Data.DataColumn("UNITE_ACHAT", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNITE_ACHAT)
            Me.columnREFERENCE = New System.Data.DataColumn("REFERENCE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFERENCE)
            Me.columnEPAISSEUR = New System.Data.DataColumn("EPAISSEUR", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPAISSEUR)
            Me.columnALLEE.AllowDBNull = false
            Me.columnALLEE.MaxLength = 3
            Me.columnCODE_FOURNISSEUR.AllowDBNull = false
            Me.columnCODE_FOURNISSEUR.MaxLength = 6
            Me.columnCOMMENTAIRES.AllowDBNull = false
            Me.columnCOMMENTAIRES.MaxLength = 1073741823
            Me.columnCONDITIONNEMENT.AllowDBNull = false
            Me.columnDATE_DE_MISE_A_JOUR_PU_GEST.AllowDBNull = false
            Me.columnDATE_DE_MISE_A_JOUR_PU_GEST.MaxLength = 10
            Me.columnDATE_DU_DERNIER_MOUVEMENT.AllowDBNull = false
            Me.columnDATE_DU_DERNIER_MOUVEMENT.MaxLength = 10
            Me.columnDATE_INVENTAIRE.AllowDBNull = false
            Me.columnDATE_INVENTAIRE.MaxLength = 10
            Me.columnFIXE_VARIABLE.AllowDBNull = false
            Me.columnFIXE_VARIABLE.MaxLength = 1
            Me.columnFORMAT_SENS_FIBRE.AllowDBNull = false
            Me.columnFORMAT_SENS_TRAVERS.AllowDBNull = false
            Me.columnGRAMMAGE.AllowDBNull = false
            Me.columnGROUPE.AllowDBNull = false
            Me.columnGROUPE.MaxLength = 1
            Me.columnLIBELLE.AllowDBNull = false
            Me.columnLIBELLE.MaxLength = 30
            Me.columnLIBELLE_UNITE_ACHAT.AllowDBNull = false
            Me.columnLIBELLE_UNITE_ACHAT.MaxLength = 30
            Me.columnMAGASIN.AllowDBNull = false
            Me.columnMAGASIN.MaxLength = 4
            Me.columnNB_UNIT_GEST_UNIT_ACHAT.AllowDBNull = false
            Me.columnNUM_DOSSIER_ORIGINE.AllowDBNull = false
            Me.columnNUM_DOSSIER_ORIGINE.MaxLength = 8
            Me.columnPOIDS_UNITAIRE.AllowDBNull = false
            Me.columnPRIX_AU_KG.AllowDBNull = false
            Me.columnPRIX_DE_REVIENT.AllowDBNull = false
            Me.columnPU_ACHAT.AllowDBNull = false
            Me.columnPU_DE_GESTION.AllowDBNull = false
            Me.columnREFERENCE_FOURNISSEUR.AllowDBNull = false
            Me.columnREFERENCE_FOURNISSEUR.MaxLength = 25
            Me.columnREPERE.AllowDBNull = false
            Me.columnREPERE.MaxLength = 3
            Me.columnSTOCK_ACTUEL.AllowDBNull = false
            Me.columnSTOCK_MINIMUM.AllowDBNull = false
            Me.columnTRAVEE.AllowDBNull = false
            Me.columnTRAVEE.MaxLength = 3
            Me.columnUNITE_ACHAT.AllowDBNull = false
            Me.columnREFERENCE.AllowDBNull = false
            Me.columnREFERENCE.MaxLength = 20
            Me.columnEPAISSEUR.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMATIERESRow() As MATIERESRow
            Return CType(Me.NewRow,MATIERESRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New MATIERESRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(MATIERESRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MATIERESRowChanged(Me, New MATIERESRowChangeEvent(CType(e.Row,MATIERESRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MATIERESRowChanging(Me, New MATIERESRowChangeEvent(CType(e.Row,MATIERESRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MATIERESRowDeleted(Me, New MATIERESRowChangeEvent(CType(e.Row,MATIERESRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MATIERESRowDeleting(Me, New MATIERESRowChangeEvent(CType(e.Row,MATIERESRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMATIERESRow(ByVal row As MATIERESRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
