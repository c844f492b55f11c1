Option Strict Off
Option Explicit On

Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DOSSIERS8DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_REPRESENTANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_REPRESENTANT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COUVERTURE_FRAISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUVERTURE_FRAIS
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
        Public ReadOnly Property DATE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_CLOTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_CLOTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_OUVERTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_OUVERTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETAIL_DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETAIL_DOSSIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FRAIS_COMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRAIS_COMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIVREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIVRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MARGE_BRUTE_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARGE_BRUTE_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONTANT_DEVISEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTANT_DEVISE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMERO_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMERO_DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DOSSIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMERO_DOSSIER_RAPPELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DOSSIER_RAPPEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORIGINE_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIGINE_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLANIFIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLANIFIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROVENANCE_V7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROVENANCE_V7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAISON_SOCIALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAISON_SOCIALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MARGE_COMMERCIALE_DEVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARGE_COMMERCIALE_DEVIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLE_DE_DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLE_DE_DOSSIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLICHE_NUMEROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLICHE_NUMERO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLICHE_INDICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLICHE_INDICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLICHE_CLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLICHE_CLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE_3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DOSSIERS8Row
            Get
                Return CType(Me.Rows(index),DOSSIERS8Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDOSSIERS8Row(ByVal row As DOSSIERS8Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDOSSIERS8Row(ByVal ACOMPTE As Double, ByVal CODE_CLIENT As String, ByVal CODE_FABRICANT As String, ByVal CODE_PRODUIT As String, ByVal CODE_REPRESENTANT As String, ByVal COUVERTURE_FRAIS As Double, ByVal DATE_1 As String, ByVal DATE_2 As String, ByVal DATE_3 As String, ByVal DATE_4 As String, ByVal DATE_CLOTURE As String, ByVal DATE_LIVRAISON As String, ByVal DATE_OUVERTURE As String, ByVal DETAIL_DOSSIER As String, ByVal FRAIS_COMM As Double, ByVal LIVRE As Boolean, ByVal MARGE_BRUTE_DEVIS As Double, ByVal MONTANT_DEVISE As Double, ByVal NOTES As String, ByVal NUMERO_DEVIS As String, ByVal parentFACTCLIRowByFACTCLI_DOSSIERS8 As FACTCLIRow, ByVal NUMERO_DOSSIER_RAPPEL As String, ByVal ORIGINE_DEVIS As String, ByVal PLANIFIE As Boolean, ByVal PROVENANCE_V7 As Boolean, ByVal QUANTITE As Integer, ByVal RAISON_SOCIALE As String, ByVal MARGE_COMMERCIALE_DEVIS As Double, ByVal CLE_DE_DOSSIER As Integer, ByVal CLICHE_NUMERO As String, ByVal CLICHE_INDICE As String, ByVal CLICHE_CLE As Integer, ByVal LIBELLE_1 As String, ByVal LIBELLE_2 As String, ByVal LIBELLE_3 As String) As DOSSIERS8Row
            Dim rowDOSSIERS8Row As DOSSIERS8Row = CType(Me.NewRow,DOSSIERS8Row)
            Dim columnValuesArray() As Object = New Object() {ACOMPTE, CODE_CLIENT, CODE_FABRICANT, CODE_PRODUIT, CODE_REPRESENTANT, COUVERTURE_FRAIS, DATE_1, DATE_2, DATE_3, DATE_4, DATE_CLOTURE, DATE_LIVRAISON, DATE_OUVERTURE, DETAIL_DOSSIER, FRAIS_COMM, LIVRE, MARGE_BRUTE_DEVIS, MONTANT_DEVISE, NOTES, NUMERO_DEVIS, Nothing, NUMERO_DOSSIER_RAPPEL, ORIGINE_DEVIS, PLANIFIE, PROVENANCE_V7, QUANTITE, RAISON_SOCIALE, MARGE_COMMERCIALE_DEVIS, CLE_DE_DOSSIER, CLICHE_NUMERO, CLICHE_INDICE, CLICHE_CLE, LIBELLE_1, LIBELLE_2, LIBELLE_3}
            If (Not (parentFACTCLIRowByFACTCLI_DOSSIERS8) Is Nothing) Then
                columnValuesArray(20) = parentFACTCLIRowByFACTCLI_DOSSIERS8(2)
            End If
            rowDOSSIERS8Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDOSSIERS8Row)
            Return rowDOSSIERS8Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNUMERO_DOSSIERCLE_DE_DOSSIER(ByVal NUMERO_DOSSIER As String, ByVal CLE_DE_DOSSIER As Integer) As DOSSIERS8Row
            Return CType(Me.Rows.Find(New Object() {NUMERO_DOSSIER, CLE_DE_DOSSIER}),DOSSIERS8Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DOSSIERS8DataTable = CType(MyBase.Clone,DOSSIERS8DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DOSSIERS8DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnACOMPTE = MyBase.Columns("ACOMPTE")
            Me.columnCODE_CLIENT = MyBase.Columns("CODE_CLIENT")
            Me.columnCODE_FABRICANT = MyBase.Columns("CODE_FABRICANT")
            Me.columnCODE_PRODUIT = MyBase.Columns("CODE_PRODUIT")
            Me.columnCODE_REPRESENTANT = MyBase.Columns("CODE_REPRESENTANT")
            Me.columnCOUVERTURE_FRAIS = MyBase.Columns("COUVERTURE_FRAIS")
            Me.columnDATE_1 = MyBase.Columns("DATE_1")
            Me.columnDATE_2 = MyBase.Columns("DATE_2")
            Me.columnDATE_3 = MyBase.Columns("DATE_3")
            Me.columnDATE_4 = MyBase.Columns("DATE_4")
            Me.columnDATE_CLOTURE = MyBase.Columns("DATE_CLOTURE")
            Me.columnDATE_LIVRAISON = MyBase.Columns("DATE_LIVRAISON")
            Me.columnDATE_OUVERTURE = MyBase.Columns("DATE_OUVERTURE")
            Me.columnDETAIL_DOSSIER = MyBase.Columns("DETAIL_DOSSIER")
            Me.columnFRAIS_COMM = MyBase.Columns("FRAIS_COMM")
            Me.columnLIVRE = MyBase.Columns("LIVRE")
            Me.columnMARGE_BRUTE_DEVIS = MyBase.Columns("MARGE_BRUTE_DEVIS")
            Me.columnMONTANT_DEVISE = MyBase.Columns("MONTANT_DEVISE")
            Me.columnNOTES = MyBase.Columns("NOTES")
            Me.columnNUMERO_DEVIS = MyBase.Columns("NUMERO_DEVIS")
            Me.columnNUMERO_DOSSIER = MyBase.Columns("NUMERO_DOSSIER")
            Me.columnNUMERO_DOSSIER_RAPPEL = MyBase.Columns("NUMERO_DOSSIER_RAPPEL")
            Me.columnORIGINE_DEVIS = MyBase.Columns("ORIGINE_DEVIS")
            Me.columnPLANIFIE = MyBase.Columns("PLANIFIE")
            Me.columnPROVENANCE_V7 = MyBase.Columns("PROVENANCE_V7")
            Me.columnQUANTITE = MyBase.Columns("QUANTITE")
            Me.columnRAISON_SOCIALE = MyBase.Columns("RAISON_SOCIALE")
            Me.columnMARGE_COMMERCIALE_DEVIS = MyBase.Columns("MARGE_COMMERCIALE_DEVIS")
            Me.columnCLE_DE_DOSSIER = MyBase.Columns("CLE_DE_DOSSIER")
            Me.columnCLICHE_NUMERO = MyBase.Columns("CLICHE_NUMERO")
            Me.columnCLICHE_INDICE = MyBase.Columns("CLICHE_INDICE")
            Me.columnCLICHE_CLE = MyBase.Columns("CLICHE_CLE")
            Me.columnLIBELLE_1 = MyBase.Columns("LIBELLE_1")
            Me.columnLIBELLE_2 = MyBase.Columns("LIBELLE_2")
            Me.columnLIBELLE_3 = MyBase.Columns("LIBELLE_3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnACOMPTE = New Global.System.Data.DataColumn("ACOMPTE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACOMPTE)
            Me.columnCODE_CLIENT = New Global.System.Data.DataColumn("CODE_CLIENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_CLIENT)
            Me.columnCODE_FABRICANT = New Global.System.Data.DataColumn("CODE_FABRICANT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_FABRICANT)
            Me.columnCODE_PRODUIT = New Global.System.Data.DataColumn("CODE_PRODUIT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_PRODUIT)
            Me.columnCODE_REPRESENTANT = New Global.System.Data.DataColumn("CODE_REPRESENTANT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_REPRESENTANT)
            Me.columnCOUVERTURE_FRAIS = New Global.System.Data.DataColumn("COUVERTURE_FRAIS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUVERTURE_FRAIS)
            Me.columnDATE_1 = New Global.System.Data.DataColumn("DATE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_1)
            Me.columnDATE_2 = New Global.System.Data.DataColumn("DATE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_2)
            Me.columnDATE_3 = New Global.System.Data.DataColumn("DATE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_3)
            Me.columnDATE_4 = New Global.System.Data.DataColumn("DATE_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_4)
            Me.columnDATE_CLOTURE = New Global.System.Data.DataColumn("DATE_CLOTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_CLOTURE)
            Me.columnDATE_LIVRAISON = New Global.System.Data.DataColumn("DATE_LIVRAISON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_LIVRAISON)
            Me.columnDATE_OUVERTURE = New Global.System.Data.DataColumn("DATE_OUVERTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_OUVERTURE)
            Me.columnDETAIL_DOSSIER = New Global.System.Data.DataColumn("DETAIL_DOSSIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETAIL_DOSSIER)
            Me.columnFRAIS_COMM = New Global.System.Data.DataColumn("FRAIS_COMM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRAIS_COMM)
            Me.columnLIVRE = New Global.System.Data.DataColumn("LIVRE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIVRE)
            Me.columnMARGE_BRUTE_DEVIS = New Global.System.Data.DataColumn("MARGE_BRUTE_DEVIS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARGE_BRUTE_DEVIS)
            Me.columnMONTANT_DEVISE = New Global.System.Data.DataColumn("MONTANT_DEVISE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTANT_DEVISE)
            Me.columnNOTES = New Global.System.Data.DataColumn("NOTES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTES)
            Me.columnNUMERO_DEVIS = New Global.System.Data.DataColumn("NUMERO_DEVIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DEVIS)
            Me.columnNUMERO_DOSSIER = New Global.System.Data.DataColumn("NUMERO_DOSSIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DOSSIER)
            Me.columnNUMERO_DOSSIER_RAPPEL = New Global.System.Data.DataColumn("NUMERO_DOSSIER_RAPPEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DOSSIER_RAPPEL)
            Me.columnORIGINE_DEVIS = New Global.System.Data.DataColumn("ORIGINE_DEVIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORIGINE_DEVIS)
            Me.columnPLANIFIE = New Global.System.Data.DataColumn("PLANIFIE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLANIFIE)
            Me.columnPROVENANCE_V7 = New Global.System.Data.DataColumn("PROVENANCE_V7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROVENANCE_V7)
            Me.columnQUANTITE = New Global.System.Data.DataColumn("QUANTITE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITE)
            Me.columnRAISON_SOCIALE = New Global.System.Data.DataColumn("RAISON_SOCIALE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAISON_SOCIALE)
            Me.columnMARGE_COMMERCIALE_DEVIS = New Global.System.Data.DataColumn("MARGE_COMMERCIALE_DEVIS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARGE_COMMERCIALE_DEVIS)
            Me.columnCLE_DE_DOSSIER = New Global.System.Data.DataColumn("CLE_DE_DOSSIER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLE_DE_DOSSIER)
            Me.columnCLICHE_NUMERO = New Global.System.Data.DataColumn("CLICHE_NUMERO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLICHE_NUMERO)
            Me.columnCLICHE_INDICE = New Global.System.Data.DataColumn("CLICHE_INDICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLICHE_INDICE)
            Me.columnCLICHE_CLE = New Global.System.Data.DataColumn("CLICHE_CLE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLICHE_CLE)
            Me.columnLIBELLE_1 = New Global.System.Data.DataColumn("LIBELLE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE_1)
            Me.columnLIBELLE_2 = New Global.System.Data.DataColumn("LIBELLE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE_2)
            Me.columnLIBELLE_3 = New Global.System.Data.DataColumn("LIBELLE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE_3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNUMERO_DOSSIER, Me.columnCLE_DE_DOSSIER}, true))
            Me.columnACOMPTE.AllowDBNull = false
            Me.columnCODE_CLIENT.AllowDBNull = false
            Me.columnCODE_CLIENT.MaxLength = 5
            Me.columnCODE_FABRICANT.AllowDBNull = false
            Me.columnCODE_FABRICANT.MaxLength = 5
            Me.columnCODE_PRODUIT.AllowDBNull = false
            Me.columnCODE_PRODUIT.MaxLength = 5
            Me.columnCODE_REPRESENTANT.AllowDBNull = false
            Me.columnCODE_REPRESENTANT.MaxLength = 5
            Me.columnCOUVERTURE_FRAIS.AllowDBNull = false
            Me.columnDATE_1.AllowDBNull = false
            Me.columnDATE_1.MaxLength = 10
            Me.columnDATE_2.AllowDBNull = false
            Me.columnDATE_2.MaxLength = 10
            Me.columnDATE_3.AllowDBNull = false
            Me.columnDATE_3.MaxLength = 10
            Me.columnDATE_4.AllowDBNull = false
            Me.columnDATE_4.MaxLength = 10
            Me.columnDATE_CLOTURE.AllowDBNull = false
            Me.columnDATE_CLOTURE.MaxLength = 10
            Me.columnDATE_LIVRAISON.AllowDBNull = false
            Me.columnDATE_LIVRAISON.MaxLength = 10
            Me.columnDATE_OUVERTURE.AllowDBNull = false
            Me.columnDATE_OUVERTURE.MaxLength = 10
            Me.columnDETAIL_DOSSIER.AllowDBNull = false
            Me.columnDETAIL_DOSSIER.MaxLength = 1073741823
            Me.columnFRAIS_COMM.AllowDBNull = false
            Me.columnLIVRE.AllowDBNull = false
            Me.columnMARGE_BRUTE_DEVIS.AllowDBNull = false
            Me.columnMONTANT_DEVISE.AllowDBNull = false
            Me.columnNOTES.AllowDBNull = false
            Me.columnNOTES.MaxLength = 1073741823
            Me.columnNUMERO_DEVIS.AllowDBNull = false
            Me.columnNUMERO_DEVIS.MaxLength = 8
            Me.columnNUMERO_DOSSIER.AllowDBNull = false
            Me.columnNUMERO_DOSSIER.MaxLength = 8
            Me.columnNUMERO_DOSSIER_RAPPEL.AllowDBNull = false
            Me.columnNUMERO_DOSSIER_RAPPEL.MaxLength = 8
            Me.columnORIGINE_DEVIS.AllowDBNull = false
            Me.columnORIGINE_DEVIS.MaxLength = 1
            Me.columnPLANIFIE.AllowDBNull = false
            Me.columnPROVENANCE_V7.AllowDBNull = false
            Me.columnQUANTITE.AllowDBNull = false
            Me.columnRAISON_SOCIALE.AllowDBNull = false
            Me.columnRAISON_SOCIALE.MaxLength = 40
            Me.columnMARGE_COMMERCIALE_DEVIS.AllowDBNull = false
            Me.columnCLE_DE_DOSSIER.AllowDBNull = false
            Me.columnCLICHE_NUMERO.AllowDBNull = false
            Me.columnCLICHE_NUMERO.MaxLength = 8
            Me.columnCLICHE_INDICE.AllowDBNull = false
            Me.columnCLICHE_INDICE.MaxLength = 1
            Me.columnCLICHE_CLE.AllowDBNull = false
            Me.columnLIBELLE_1.AllowDBNull = false
            Me.columnLIBELLE_1.MaxLength = 139
            Me.columnLIBELLE_2.AllowDBNull = false
            Me.columnLIBELLE_2.MaxLength = 139
            Me.columnLIBELLE_3.AllowDBNull = false
            Me.columnLIBELLE_3.MaxLength = 139
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDOSSIERS8Row() As DOSSIERS8Row
            Return CType(Me.NewRow,DOSSIERS8Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DOSSIERS8Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DOSSIERS8Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DOSSIERS8RowChangedEvent) Is Nothing) Then
                RaiseEvent DOSSIERS8RowChanged(Me, New DOSSIERS8RowChangeEvent(CType(e.Row,DOSSIERS8Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DOSSIERS8RowChangingEvent) Is Nothing) Then
                RaiseEvent DOSSIERS8RowChanging(Me, New DOSSIERS8RowChangeEvent(CType(e.Row,DOSSIERS8Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DOSSIERS8RowDeletedEvent) Is Nothing) Then
                RaiseEvent DOSSIERS8RowDeleted(Me, New DOSSIERS8RowChangeEvent(CType(e.Row,DOSSIERS8Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DOSSIERS8RowDeletingEvent) Is Nothing) Then
                RaiseEvent DOSSIERS8RowDeleting(Me, New DOSSIERS8RowChangeEvent(CType(e.Row,DOSSIERS8Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDOSSIERS8Row(ByVal row As DOSSIERS8Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
