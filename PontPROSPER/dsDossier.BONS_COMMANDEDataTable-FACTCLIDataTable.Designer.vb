Option Strict Off
Option Explicit On

Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BONS_COMMANDEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnADRESSE_1 = New Global.System.Data.DataColumn("ADRESSE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_1)
            Me.columnADRESSE_1_LIVRAISON = New Global.System.Data.DataColumn("ADRESSE_1_LIVRAISON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_1_LIVRAISON)
            Me.columnADRESSE_2 = New Global.System.Data.DataColumn("ADRESSE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_2)
            Me.columnADRESSE_2_LIVRAISON = New Global.System.Data.DataColumn("ADRESSE_2_LIVRAISON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_2_LIVRAISON)
            Me.columnADRESSE_3 = New Global.System.Data.DataColumn("ADRESSE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_3)
            Me.columnADRESSE_3_LIVRAISON = New Global.System.Data.DataColumn("ADRESSE_3_LIVRAISON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_3_LIVRAISON)
            Me.columnCODE_FOURNISSEUR = New Global.System.Data.DataColumn("CODE_FOURNISSEUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_FOURNISSEUR)
            Me.columnCODE_GROUPE = New Global.System.Data.DataColumn("CODE_GROUPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_GROUPE)
            Me.columnCODE_PERSONNEL_SIGNATAIRE = New Global.System.Data.DataColumn("CODE_PERSONNEL_SIGNATAIRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_PERSONNEL_SIGNATAIRE)
            Me.columnCODE_POSTAL = New Global.System.Data.DataColumn("CODE_POSTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_POSTAL)
            Me.columnCODE_POSTAL_LIVRAISON = New Global.System.Data.DataColumn("CODE_POSTAL_LIVRAISON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_POSTAL_LIVRAISON)
            Me.columnCORPS = New Global.System.Data.DataColumn("CORPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCORPS)
            Me.columnDATE_DE_LIVRAISON = New Global.System.Data.DataColumn("DATE_DE_LIVRAISON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_DE_LIVRAISON)
            Me.columnDATE_DU_BON = New Global.System.Data.DataColumn("DATE_DU_BON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_DU_BON)
            Me.columnDATE_FACTURE = New Global.System.Data.DataColumn("DATE_FACTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_FACTURE)
            Me.columnFIXE_VARIABLE = New Global.System.Data.DataColumn("FIXE_VARIABLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIXE_VARIABLE)
            Me.columnMONTANT = New Global.System.Data.DataColumn("MONTANT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTANT)
            Me.columnMONTANT_NORMAL = New Global.System.Data.DataColumn("MONTANT_NORMAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTANT_NORMAL)
            Me.columnMONTANT_SUPP = New Global.System.Data.DataColumn("MONTANT_SUPP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTANT_SUPP)
            Me.columnNUM_FACTURE = New Global.System.Data.DataColumn("NUM_FACTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_FACTURE)
            Me.columnNUMERO_DU_BON = New Global.System.Data.DataColumn("NUMERO_DU_BON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DU_BON)
            Me.columnNUMERO_DU_DOSSIER = New Global.System.Data.DataColumn("NUMERO_DU_DOSSIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DU_DOSSIER)
            Me.columnRAISON_SOCIALE = New Global.System.Data.DataColumn("RAISON_SOCIALE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAISON_SOCIALE)
            Me.columnRAISON_SOCIALE_LIVRAISON = New Global.System.Data.DataColumn("RAISON_SOCIALE_LIVRAISON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAISON_SOCIALE_LIVRAISON)
            Me.columnVILLE = New Global.System.Data.DataColumn("VILLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVILLE)
            Me.columnVILLE_LIVRAISON = New Global.System.Data.DataColumn("VILLE_LIVRAISON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVILLE_LIVRAISON)
            Me.columnNOM_TRAVAIL = New Global.System.Data.DataColumn("NOM_TRAVAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOM_TRAVAIL)
            Me.columnDATE_ARRIVEE = New Global.System.Data.DataColumn("DATE_ARRIVEE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_ARRIVEE)
            Me.columnDATE_ARRIVEE_COMPLEMENT = New Global.System.Data.DataColumn("DATE_ARRIVEE_COMPLEMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_ARRIVEE_COMPLEMENT)
            Me.columnNOTES = New Global.System.Data.DataColumn("NOTES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTES)
            Me.columnDATE_DE_LIVRAISON_COMPLEMENT = New Global.System.Data.DataColumn("DATE_DE_LIVRAISON_COMPLEMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_DE_LIVRAISON_COMPLEMENT)
            Me.columnADRESSE_1.AllowDBNull = false
            Me.columnADRESSE_1.MaxLength = 40
            Me.columnADRESSE_1_LIVRAISON.AllowDBNull = false
            Me.columnADRESSE_1_LIVRAISON.MaxLength = 40
            Me.columnADRESSE_2.AllowDBNull = false
            Me.columnADRESSE_2.MaxLength = 40
            Me.columnADRESSE_2_LIVRAISON.AllowDBNull = false
            Me.columnADRESSE_2_LIVRAISON.MaxLength = 40
            Me.columnADRESSE_3.AllowDBNull = false
            Me.columnADRESSE_3.MaxLength = 40
            Me.columnADRESSE_3_LIVRAISON.AllowDBNull = false
            Me.columnADRESSE_3_LIVRAISON.MaxLength = 40
            Me.columnCODE_FOURNISSEUR.AllowDBNull = false
            Me.columnCODE_FOURNISSEUR.MaxLength = 6
            Me.columnCODE_GROUPE.AllowDBNull = false
            Me.columnCODE_GROUPE.MaxLength = 1
            Me.columnCODE_PERSONNEL_SIGNATAIRE.AllowDBNull = false
            Me.columnCODE_PERSONNEL_SIGNATAIRE.MaxLength = 5
            Me.columnCODE_POSTAL.AllowDBNull = false
            Me.columnCODE_POSTAL.MaxLength = 5
            Me.columnCODE_POSTAL_LIVRAISON.AllowDBNull = false
            Me.columnCODE_POSTAL_LIVRAISON.MaxLength = 5
            Me.columnCORPS.AllowDBNull = false
            Me.columnCORPS.MaxLength = 1073741823
            Me.columnDATE_DE_LIVRAISON.AllowDBNull = false
            Me.columnDATE_DE_LIVRAISON.MaxLength = 10
            Me.columnDATE_DU_BON.AllowDBNull = false
            Me.columnDATE_DU_BON.MaxLength = 10
            Me.columnDATE_FACTURE.AllowDBNull = false
            Me.columnDATE_FACTURE.MaxLength = 10
            Me.columnFIXE_VARIABLE.AllowDBNull = false
            Me.columnFIXE_VARIABLE.MaxLength = 1
            Me.columnMONTANT.AllowDBNull = false
            Me.columnMONTANT_NORMAL.AllowDBNull = false
            Me.columnMONTANT_SUPP.AllowDBNull = false
            Me.columnNUM_FACTURE.AllowDBNull = false
            Me.columnNUM_FACTURE.MaxLength = 8
            Me.columnNUMERO_DU_BON.AllowDBNull = false
            Me.columnNUMERO_DU_BON.MaxLength = 8
            Me.columnNUMERO_DU_DOSSIER.AllowDBNull = false
            Me.columnNUMERO_DU_DOSSIER.MaxLength = 8
            Me.columnRAISON_SOCIALE.AllowDBNull = false
            Me.columnRAISON_SOCIALE.MaxLength = 40
            Me.columnRAISON_SOCIALE_LIVRAISON.AllowDBNull = false
            Me.columnRAISON_SOCIALE_LIVRAISON.MaxLength = 40
            Me.columnVILLE.AllowDBNull = false
            Me.columnVILLE.MaxLength = 40
            Me.columnVILLE_LIVRAISON.AllowDBNull = false
            Me.columnVILLE_LIVRAISON.MaxLength = 40
            Me.columnNOM_TRAVAIL.AllowDBNull = false
            Me.columnNOM_TRAVAIL.MaxLength = 25
            Me.columnDATE_ARRIVEE.AllowDBNull = false
            Me.columnDATE_ARRIVEE.MaxLength = 10
            Me.columnDATE_ARRIVEE_COMPLEMENT.AllowDBNull = false
            Me.columnDATE_ARRIVEE_COMPLEMENT.MaxLength = 25
            Me.columnNOTES.AllowDBNull = false
            Me.columnNOTES.MaxLength = 1073741823
            Me.columnDATE_DE_LIVRAISON_COMPLEMENT.AllowDBNull = false
            Me.columnDATE_DE_LIVRAISON_COMPLEMENT.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBONS_COMMANDERow() As BONS_COMMANDERow
            Return CType(Me.NewRow,BONS_COMMANDERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BONS_COMMANDERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BONS_COMMANDERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BONS_COMMANDERowChanged(Me, New BONS_COMMANDERowChangeEvent(CType(e.Row,BONS_COMMANDERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BONS_COMMANDERowChanging(Me, New BONS_COMMANDERowChangeEvent(CType(e.Row,BONS_COMMANDERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BONS_COMMANDERowDeleted(Me, New BONS_COMMANDERowChangeEvent(CType(e.Row,BONS_COMMANDERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BONS_COMMANDERowDeleting(Me, New BONS_COMMANDERowChangeEvent(CType(e.Row,BONS_COMMANDERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBONS_COMMANDERow(ByVal row As BONS_COMMANDERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsDossier = New dsDossier()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BONS_COMMANDEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FACTCLIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnJOUR As Global.System.Data.DataColumn
        
        Private columnMONTANT As Global.System.Data.DataColumn
        
        Private columnNUM_DOSSIER As Global.System.Data.DataColumn
        
        Private columnNUM_FACTURE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FACTCLI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        Public ReadOnly Property JOURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONTANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTANT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM_DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_DOSSIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM_FACTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_FACTURE
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FACTCLIRow
            Get
                Return CType(Me.Rows(index),FACTCLIRow)
            End Get
        End Property
        
        Public Event FACTCLIRowChanging As FACTCLIRowChangeEventHandler
        
        Public Event FACTCLIRowChanged As FACTCLIRowChangeEventHandler
        
        Public Event FACTCLIRowDeleting As FACTCLIRowChangeEventHandler
        
        Public Event FACTCLIRowDeleted As FACTCLIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFACTCLIRow(ByVal row As FACTCLIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFACTCLIRow(ByVal JOUR As String, ByVal MONTANT As Double, ByVal parentDOSSIERS8RowByDOSSIERS8_FACTCLI As DOSSIERS8Row, ByVal parentFACTURESRowByFACTURES_FACTCLI As FACTURESRow) As FACTCLIRow
            Dim rowFACTCLIRow As FACTCLIRow = CType(Me.NewRow,FACTCLIRow)
            Dim columnValuesArray() As Object = New Object() {JOUR, MONTANT, Nothing, Nothing}
            If (Not (parentDOSSIERS8RowByDOSSIERS8_FACTCLI) Is Nothing) Then
                columnValuesArray(2) = parentDOSSIERS8RowByDOSSIERS8_FACTCLI(20)
            End If
            If (Not (parentFACTURESRowByFACTURES_FACTCLI) Is Nothing) Then
                columnValuesArray(3) = parentFACTURESRowByFACTURES_FACTCLI(34)
            End If
            rowFACTCLIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFACTCLIRow)
            Return rowFACTCLIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FACTCLIDataTable = CType(MyBase.Clone,FACTCLIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FACTCLIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJOUR = MyBase.Columns("JOUR")
            Me.columnMONTANT = MyBase.Columns("MONTANT")
            Me.columnNUM_DOSSIER = MyBase.Columns("NUM_DOSSIER")
            Me.columnNUM_FACTURE = MyBase.Columns("NUM_FACTURE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJOUR = New Global.System.Data.DataColumn("JOUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOUR)
            Me.columnMONTANT = New Global.System.Data.DataColumn("MONTANT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTANT)
            Me.columnNUM_DOSSIER = New Global.System.Data.DataColumn("NUM_DOSSIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_DOSSIER)
            Me.columnNUM_FACTURE = New Global.System.Data.DataColumn("NUM_FACTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_FACTURE)
            Me.columnJOUR.AllowDBNull = false
            Me.columnJOUR.MaxLength = 10
            Me.columnMONTANT.AllowDBNull = false
            Me.columnNUM_DOSSIER.AllowDBNull = false
            Me.columnNUM_DOSSIER.MaxLength = 8
            Me.columnNUM_FACTURE.AllowDBNull = false
            Me.columnNUM_FACTURE.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFACTCLIRow() As FACTCLIRow
            Return CType(Me.NewRow,FACTCLIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FACTCLIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FACTCLIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FACTCLIRowChanged(Me, New FACTCLIRowChangeEvent(CType(e.Row,FACTCLIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FACTCLIRowChanging(Me, New FACTCLIRowChangeEvent(CType(e.Row,FACTCLIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FACTCLIRowDeleted(Me, New FACTCLIRowChangeEvent(CType(e.Row,FACTCLIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FACTCLIRowDeleting(Me, New FACTCLIRowChangeEvent(CType(e.Row,FACTCLIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFACTCLIRow(ByVal row As FACTCLIRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
