Option Strict Off
Option Explicit On

Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BONSLIVRAISONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnADRESSE_1 As Global.System.Data.DataColumn
        
        Private columnADRESSE_2 As Global.System.Data.DataColumn
        
        Private columnADRESSE_3 As Global.System.Data.DataColumn
        
        Private columnCODE_FOURNISSEUR As Global.System.Data.DataColumn
        
        Private columnCODE_POSTAL As Global.System.Data.DataColumn
        
        Private columnCOMMENTAIRES As Global.System.Data.DataColumn
        
        Private columnDATE_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnFACTURE As Global.System.Data.DataColumn
        
        Private columnHEURE_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnLIVRE As Global.System.Data.DataColumn
        
        Private columnNB_EX_DERNIER_PAQUET As Global.System.Data.DataColumn
        
        Private columnNB_EX_PAR_PAQUET As Global.System.Data.DataColumn
        
        Private columnNUMERO_DU_BON As Global.System.Data.DataColumn
        
        Private columnNUMERO_DU_DOSSIER As Global.System.Data.DataColumn
        
        Private columnPAYS As Global.System.Data.DataColumn
        
        Private columnPOIDS As Global.System.Data.DataColumn
        
        Private columnQTE_DEJA_LIVREE As Global.System.Data.DataColumn
        
        Private columnQUANTITE As Global.System.Data.DataColumn
        
        Private columnRAISON_SOCIALE As Global.System.Data.DataColumn
        
        Private columnRESTE_A_LIVRER As Global.System.Data.DataColumn
        
        Private columnVILLE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NB_EX_PAR_PAQUETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNB_EX_PAR_PAQUET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMERO_DU_BONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DU_BON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUMERO_DU_DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DU_DOSSIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POIDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOIDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTE_DEJA_LIVREEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTE_DEJA_LIVREE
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
        Public ReadOnly Property RESTE_A_LIVRERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESTE_A_LIVRER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VILLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVILLE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BONSLIVRAISONRow
            Get
                Return CType(Me.Rows(index),BONSLIVRAISONRow)
            End Get
        End Property
        
        Public Event BONSLIVRAISONRowChanging As BONSLIVRAISONRowChangeEventHandler
        
        Public Event BONSLIVRAISONRowChanged As BONSLIVRAISONRowChangeEventHandler
        
        Public Event BONSLIVRAISONRowDeleting As BONSLIVRAISONRowChangeEventHandler
        
        Public Event BONSLIVRAISONRowDeleted As BONSLIVRAISONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBONSLIVRAISONRow(ByVal row As BONSLIVRAISONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBONSLIVRAISONRow( _
                    ByVal ADRESSE_1 As String,  _
                    ByVal ADRESSE_2 As String,  _
                    ByVal ADRESSE_3 As String,  _
                    ByVal CODE_FOURNISSEUR As String,  _
                    ByVal CODE_POSTAL As String,  _
                    ByVal COMMENTAIRES As String,  _
                    ByVal DATE_LIVRAISON As String,  _
                    ByVal FACTURE As Boolean,  _
                    ByVal HEURE_LIVRAISON As String,  _
                    ByVal LIVRE As Boolean,  _
                    ByVal NB_EX_DERNIER_PAQUET As Integer,  _
                    ByVal NB_EX_PAR_PAQUET As Integer,  _
                    ByVal NUMERO_DU_BON As String,  _
                    ByVal parentDOSSIERS8RowByDOSSIERS8_BONSLIVRAISON As DOSSIERS8Row,  _
                    ByVal PAYS As String,  _
                    ByVal POIDS As Integer,  _
                    ByVal QTE_DEJA_LIVREE As Integer,  _
                    ByVal QUANTITE As Integer,  _
                    ByVal RAISON_SOCIALE As String,  _
                    ByVal RESTE_A_LIVRER As Integer,  _
                    ByVal VILLE As String) As BONSLIVRAISONRow
            Dim rowBONSLIVRAISONRow As BONSLIVRAISONRow = CType(Me.NewRow,BONSLIVRAISONRow)
            Dim columnValuesArray() As Object = New Object() {ADRESSE_1, ADRESSE_2, ADRESSE_3, CODE_FOURNISSEUR, CODE_POSTAL, COMMENTAIRES, DATE_LIVRAISON, FACTURE, HEURE_LIVRAISON, LIVRE, NB_EX_DERNIER_PAQUET, NB_EX_PAR_PAQUET, NUMERO_DU_BON, Nothing, PAYS, POIDS, QTE_DEJA_LIVREE, QUANTITE, RAISON_SOCIALE, RESTE_A_LIVRER, VILLE}
            If (Not (parentDOSSIERS8RowByDOSSIERS8_BONSLIVRAISON) Is Nothing) Then
                columnValuesArray(13) = parentDOSSIERS8RowByDOSSIERS8_BONSLIVRAISON(20)
            End If
            rowBONSLIVRAISONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBONSLIVRAISONRow)
            Return rowBONSLIVRAISONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNUMERO_DU_BONNUMERO_DU_DOSSIER(ByVal NUMERO_DU_BON As String, ByVal NUMERO_DU_DOSSIER As String) As BONSLIVRAISONRow
            Return CType(Me.Rows.Find(New Object() {NUMERO_DU_BON, NUMERO_DU_DOSSIER}),BONSLIVRAISONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BONSLIVRAISONDataTable = CType(MyBase.Clone,BONSLIVRAISONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BONSLIVRAISONDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnADRESSE_1 = MyBase.Columns("ADRESSE_1")
            Me.columnADRESSE_2 = MyBase.Columns("ADRESSE_2")
            Me.columnADRESSE_3 = MyBase.Columns("ADRESSE_3")
            Me.columnCODE_FOURNISSEUR = MyBase.Columns("CODE_FOURNISSEUR")
            Me.columnCODE_POSTAL = MyBase.Columns("CODE_POSTAL")
            Me.columnCOMMENTAIRES = MyBase.Columns("COMMENTAIRES")
            Me.columnDATE_LIVRAISON = MyBase.Columns("DATE_LIVRAISON")
            Me.columnFACTURE = MyBase.Columns("FACTURE")
            Me.columnHEURE_LIVRAISON = MyBase.Columns("HEURE_LIVRAISON")
            Me.columnLIVRE = MyBase.Columns("LIVRE")
            Me.columnNB_EX_DERNIER_PAQUET = MyBase.Columns("NB_EX_DERNIER_PAQUET")
            Me.columnNB_EX_PAR_PAQUET = MyBase.Columns("NB_EX_PAR_PAQUET")
            Me.columnNUMERO_DU_BON = MyBase.Columns("NUMERO_DU_BON")
            Me.columnNUMERO_DU_DOSSIER = MyBase.Columns("NUMERO_DU_DOSSIER")
            Me.columnPAYS = MyBase.Columns("PAYS")
            Me.columnPOIDS = MyBase.Columns("POIDS")
            Me.columnQTE_DEJA_LIVREE = MyBase.Columns("QTE_DEJA_LIVREE")
            Me.columnQUANTITE = MyBase.Columns("QUANTITE")
            Me.columnRAISON_SOCIALE = MyBase.Columns("RAISON_SOCIALE")
            Me.columnRESTE_A_LIVRER = MyBase.Columns("RESTE_A_LIVRER")
            Me.columnVILLE = MyBase.Columns("VILLE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnADRESSE_1 = New Global.System.Data.DataColumn("ADRESSE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_1)
            Me.columnADRESSE_2 = New Global.System.Data.DataColumn("ADRESSE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_2)
            Me.columnADRESSE_3 = New Global.System.Data.DataColumn("ADRESSE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESSE_3)
            Me.columnCODE_FOURNISSEUR = New Global.System.Data.DataColumn("CODE_FOURNISSEUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_FOURNISSEUR)
            Me.columnCODE_POSTAL = New Global.System.Data.DataColumn("CODE_POSTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_POSTAL)
            Me.columnCOMMENTAIRES = New Global.System.Data.DataColumn("COMMENTAIRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTAIRES)
            Me.columnDATE_LIVRAISON = New Global.System.Data.DataColumn("DATE_LIVRAISON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_LIVRAISON)
            Me.columnFACTURE = New Global.System.Data.DataColumn("FACTURE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACTURE)
            Me.columnHEURE_LIVRAISON = New Global.System.Data.DataColumn("HEURE_LIVRAISON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEURE_LIVRAISON)
            Me.columnLIVRE = New Global.System.Data.DataColumn("LIVRE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIVRE)
            Me.columnNB_EX_DERNIER_PAQUET = New Global.System.Data.DataColumn("NB_EX_DERNIER_PAQUET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNB_EX_DERNIER_PAQUET)
            Me.columnNB_EX_PAR_PAQUET = New Global.System.Data.DataColumn("NB_EX_PAR_PAQUET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNB_EX_PAR_PAQUET)
            Me.columnNUMERO_DU_BON = New Global.System.Data.DataColumn("NUMERO_DU_BON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DU_BON)
            Me.columnNUMERO_DU_DOSSIER = New Global.System.Data.DataColumn("NUMERO_DU_DOSSIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DU_DOSSIER)
            Me.columnPAYS = New Global.System.Data.DataColumn("PAYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYS)
            Me.columnPOIDS = New Global.System.Data.DataColumn("POIDS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOIDS)
            Me.columnQTE_DEJA_LIVREE = New Global.System.Data.DataColumn("QTE_DEJA_LIVREE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTE_DEJA_LIVREE)
            Me.columnQUANTITE = New Global.System.Data.DataColumn("QUANTITE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITE)
            Me.columnRAISON_SOCIALE = New Global.System.Data.DataColumn("RAISON_SOCIALE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAISON_SOCIALE)
            Me.columnRESTE_A_LIVRER = New Global.System.Data.DataColumn("RESTE_A_LIVRER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESTE_A_LIVRER)
            Me.columnVILLE = New Global.System.Data.DataColumn("VILLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVILLE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNUMERO_DU_BON, Me.columnNUMERO_DU_DOSSIER}, true))
            Me.columnADRESSE_1.AllowDBNull = false
            Me.columnADRESSE_1.MaxLength = 40
            Me.columnADRESSE_2.AllowDBNull = false
            Me.columnADRESSE_2.MaxLength = 40
            Me.columnADRESSE_3.AllowDBNull = false
            Me.columnADRESSE_3.MaxLength = 40
            Me.columnCODE_FOURNISSEUR.AllowDBNull = false
            Me.columnCODE_FOURNISSEUR.MaxLength = 6
            Me.columnCODE_POSTAL.AllowDBNull = false
            Me.columnCODE_POSTAL.MaxLength = 5
            Me.columnCOMMENTAIRES.AllowDBNull = false
            Me.columnCOMMENTAIRES.MaxLength = 1073741823
            Me.columnDATE_LIVRAISON.AllowDBNull = false
            Me.columnDATE_LIVRAISON.MaxLength = 10
            Me.columnFACTURE.AllowDBNull = false
            Me.columnHEURE_LIVRAISON.AllowDBNull = false
            Me.columnHEURE_LIVRAISON.MaxLength = 2
            Me.columnLIVRE.AllowDBNull = false
            Me.columnNB_EX_DERNIER_PAQUET.AllowDBNull = false
            Me.columnNB_EX_PAR_PAQUET.AllowDBNull = false
            Me.columnNUMERO_DU_BON.AllowDBNull = false
            Me.columnNUMERO_DU_BON.MaxLength = 2
            Me.columnNUMERO_DU_DOSSIER.AllowDBNull = false
            Me.columnNUMERO_DU_DOSSIER.MaxLength = 8
            Me.columnPAYS.AllowDBNull = false
            Me.columnPAYS.MaxLength = 20
            Me.columnPOIDS.AllowDBNull = false
            Me.columnQTE_DEJA_LIVREE.AllowDBNull = false
            Me.columnQUANTITE.AllowDBNull = false
            Me.columnRAISON_SOCIALE.AllowDBNull = false
            Me.columnRAISON_SOCIALE.MaxLength = 40
            Me.columnRESTE_A_LIVRER.AllowDBNull = false
            Me.columnVILLE.AllowDBNull = false
            Me.columnVILLE.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBONSLIVRAISONRow() As BONSLIVRAISONRow
            Return CType(Me.NewRow,BONSLIVRAISONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BONSLIVRAISONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BONSLIVRAISONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BONSLIVRAISONRowChangedEvent) Is Nothing) Then
                RaiseEvent BONSLIVRAISONRowChanged(Me, New BONSLIVRAISONRowChangeEvent(CType(e.Row,BONSLIVRAISONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BONSLIVRAISONRowChangingEvent) Is Nothing) Then
                RaiseEvent BONSLIVRAISONRowChanging(Me, New BONSLIVRAISONRowChangeEvent(CType(e.Row,BONSLIVRAISONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BONSLIVRAISONRowDeletedEvent) Is Nothing) Then
                RaiseEvent BONSLIVRAISONRowDeleted(Me, New BONSLIVRAISONRowChangeEvent(CType(e.Row,BONSLIVRAISONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BONSLIVRAISONRowDeletingEvent) Is Nothing) Then
                RaiseEvent BONSLIVRAISONRowDeleting(Me, New BONSLIVRAISONRowChangeEvent(CType(e.Row,BONSLIVRAISONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBONSLIVRAISONRow(ByVal row As BONSLIVRAISONRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsDossier = New dsDossier
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BONSLIVRAISONDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CLIENTSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnADRESSE1_FACTURATION As Global.System.Data.DataColumn
        
        Private columnADRESSE2_FACTURATION As Global.System.Data.DataColumn
        
        Private columnADRESSE3_FACTURATION As Global.System.Data.DataColumn
        
        Private columnADRESSES_DE_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnCESSION_CREANCES As Global.System.Data.DataColumn
        
        Private columnCLE As Global.System.Data.DataColumn
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnCODE_BANQUE As Global.System.Data.DataColumn
        
        Private columnCODE_COMPTABLE As Global.System.Data.DataColumn
        
        Private columnCODE_GUICHET As Global.System.Data.DataColumn
        
        Private columnCODE_POSTAL_FACTURATION As Global.System.Data.DataColumn
        
        Private columnCODE_REGLEMENT As Global.System.Data.DataColumn
        
        Private columnCODE_REPRESENTANT As Global.System.Data.DataColumn
        
        Private columnCODE_TVA As Global.System.Data.DataColumn
        
        Private columnCOMMENTAIRES As Global.System.Data.DataColumn
        
        Private columnCONTACTS As Global.System.Data.DataColumn
        
        Private columnCRITERE_DE_GROUPEMENT_1 As Global.System.Data.DataColumn
        
        Private columnCRITERE_DE_GROUPEMENT_2 As Global.System.Data.DataColumn
        
        Private columnCRITERE_DE_GROUPEMENT_3 As Global.System.Data.DataColumn
        
        Private columnDATE_1 As Global.System.Data.DataColumn
        
        Private columnDATE_2 As Global.System.Data.DataColumn
        
        Private columnDIVERS As Global.System.Data.DataColumn
        
        Private columnDOMICILIATION_1 As Global.System.Data.DataColumn
        
        Private columnDOMICILIATION_2 As Global.System.Data.DataColumn
        
        Private columnE_MAIL As Global.System.Data.DataColumn
        
        Private columnECART_MARGE_DEVIS As Global.System.Data.DataColumn
        
        Private columnEN_COURS_MAXI As Global.System.Data.DataColumn
        
        Private columnFLAG_ALERTE As Global.System.Data.DataColumn
        
        Private columnNUM_COMPTE As Global.System.Data.DataColumn
        
        Private columnPAYS As Global.System.Data.DataColumn
        
        Private columnPROSPECT As Global.System.Data.DataColumn
        
        Private columnRAISON_SOCIALE_FACTURATION As Global.System.Data.DataColumn
        
        Private columnTAUX_DE_COMMISSION As Global.System.Data.DataColumn
        
        Private columnTELECOPIE As Global.System.Data.DataColumn
        
        Private columnTELEPHONE As Global.System.Data.DataColumn
        
        Private columnTRANSFERE_EN_COMPTA As Global.System.Data.DataColumn
        
        Private columnVILLE_FACTURATION As Global.System.Data.DataColumn
        
        Private columnTAUX_REMISE As Global.System.Data.DataColumn
        
        Private columnSIRET As Global.System.Data.DataColumn
        
        Private columnOCTROI As Global.System.Data.DataColumn
        
        Private columnTTC As Global.System.Data.DataColumn
        
        Private columnCOMPTE_IMPUTATION As Global.System.Data.DataColumn
        
        Private columnADRESSE_FACTURATION As Global.System.Data.DataColumn
        
        Private columnADRESSE_TOUJOURS_FACTURER As Global.System.Data.DataColumn
        
        Private columnADRESSE_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnA_TRANSFERER As Global.System.Data.DataColumn
        
        Private columnCODE_PAYS As Global.System.Data.DataColumn
        
        Private columnCODE_APE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CLIENTS"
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
        
    End Class
    
End Class
