Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FJDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Overloads Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            attribute2.FixedValue = "FJDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BONS_COMMANDEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnADRESSE_1 As Global.System.Data.DataColumn
        
        Private columnADRESSE_1_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnADRESSE_2 As Global.System.Data.DataColumn
        
        Private columnADRESSE_2_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnADRESSE_3 As Global.System.Data.DataColumn
        
        Private columnADRESSE_3_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnCODE_FOURNISSEUR As Global.System.Data.DataColumn
        
        Private columnCODE_GROUPE As Global.System.Data.DataColumn
        
        Private columnCODE_PERSONNEL_SIGNATAIRE As Global.System.Data.DataColumn
        
        Private columnCODE_POSTAL As Global.System.Data.DataColumn
        
        Private columnCODE_POSTAL_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnCORPS As Global.System.Data.DataColumn
        
        Private columnDATE_DE_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnDATE_DU_BON As Global.System.Data.DataColumn
        
        Private columnDATE_FACTURE As Global.System.Data.DataColumn
        
        Private columnFIXE_VARIABLE As Global.System.Data.DataColumn
        
        Private columnMONTANT As Global.System.Data.DataColumn
        
        Private columnMONTANT_NORMAL As Global.System.Data.DataColumn
        
        Private columnMONTANT_SUPP As Global.System.Data.DataColumn
        
        Private columnNUM_FACTURE As Global.System.Data.DataColumn
        
        Private columnNUMERO_DU_BON As Global.System.Data.DataColumn
        
        Private columnNUMERO_DU_DOSSIER As Global.System.Data.DataColumn
        
        Private columnRAISON_SOCIALE As Global.System.Data.DataColumn
        
        Private columnRAISON_SOCIALE_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnVILLE As Global.System.Data.DataColumn
        
        Private columnVILLE_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnNOM_TRAVAIL As Global.System.Data.DataColumn
        
        Private columnDATE_ARRIVEE As Global.System.Data.DataColumn
        
        Private columnDATE_ARRIVEE_COMPLEMENT As Global.System.Data.DataColumn
        
        Private columnNOTES As Global.System.Data.DataColumn
        
        Private columnDATE_DE_LIVRAISON_COMPLEMENT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BONS_COMMANDE"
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
        Public ReadOnly Property ADRESSE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_1_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_1_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_2_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_2_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESSE_3_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESSE_3_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_FOURNISSEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_FOURNISSEUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_GROUPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_GROUPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_PERSONNEL_SIGNATAIREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_PERSONNEL_SIGNATAIRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_POSTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_POSTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_POSTAL_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_POSTAL_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CORPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCORPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_DE_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_DE_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_DU_BONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_DU_BON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_FACTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_FACTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIXE_VARIABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIXE_VARIABLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONTANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTANT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONTANT_NORMALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTANT_NORMAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONTANT_SUPPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTANT_SUPP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM_FACTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_FACTURE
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
        Public ReadOnly Property RAISON_SOCIALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAISON_SOCIALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAISON_SOCIALE_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAISON_SOCIALE_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VILLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVILLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VILLE_LIVRAISONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVILLE_LIVRAISON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOM_TRAVAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOM_TRAVAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_ARRIVEEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_ARRIVEE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_ARRIVEE_COMPLEMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_ARRIVEE_COMPLEMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_DE_LIVRAISON_COMPLEMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_DE_LIVRAISON_COMPLEMENT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BONS_COMMANDERow
            Get
                Return CType(Me.Rows(index),BONS_COMMANDERow)
            End Get
        End Property
        
        Public Event BONS_COMMANDERowChanging As BONS_COMMANDERowChangeEventHandler
        
        Public Event BONS_COMMANDERowChanged As BONS_COMMANDERowChangeEventHandler
        
        Public Event BONS_COMMANDERowDeleting As BONS_COMMANDERowChangeEventHandler
        
        Public Event BONS_COMMANDERowDeleted As BONS_COMMANDERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBONS_COMMANDERow(ByVal row As BONS_COMMANDERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBONS_COMMANDERow( _
                    ByVal ADRESSE_1 As String,  _
                    ByVal ADRESSE_1_LIVRAISON As String,  _
                    ByVal ADRESSE_2 As String,  _
                    ByVal ADRESSE_2_LIVRAISON As String,  _
                    ByVal ADRESSE_3 As String,  _
                    ByVal ADRESSE_3_LIVRAISON As String,  _
                    ByVal CODE_FOURNISSEUR As String,  _
                    ByVal CODE_GROUPE As String,  _
                    ByVal CODE_PERSONNEL_SIGNATAIRE As String,  _
                    ByVal CODE_POSTAL As String,  _
                    ByVal CODE_POSTAL_LIVRAISON As String,  _
                    ByVal CORPS As String,  _
                    ByVal DATE_DE_LIVRAISON As String,  _
                    ByVal DATE_DU_BON As String,  _
                    ByVal DATE_FACTURE As String,  _
                    ByVal FIXE_VARIABLE As String,  _
                    ByVal MONTANT As Double,  _
                    ByVal MONTANT_NORMAL As Double,  _
                    ByVal MONTANT_SUPP As Double,  _
                    ByVal NUM_FACTURE As String,  _
                    ByVal NUMERO_DU_BON As String,  _
                    ByVal parentDOSSIERS8RowByDOSSIERS8_BONS_COMMANDE As DOSSIERS8Row,  _
                    ByVal RAISON_SOCIALE As String,  _
                    ByVal RAISON_SOCIALE_LIVRAISON As String,  _
                    ByVal VILLE As String,  _
                    ByVal VILLE_LIVRAISON As String,  _
                    ByVal NOM_TRAVAIL As String,  _
                    ByVal DATE_ARRIVEE As String,  _
                    ByVal DATE_ARRIVEE_COMPLEMENT As String,  _
                    ByVal NOTES As String,  _
                    ByVal DATE_DE_LIVRAISON_COMPLEMENT As String) As BONS_COMMANDERow
            Dim rowBONS_COMMANDERow As BONS_COMMANDERow = CType(Me.NewRow,BONS_COMMANDERow)
            Dim columnValuesArray() As Object = New Object() {ADRESSE_1, ADRESSE_1_LIVRAISON, ADRESSE_2, ADRESSE_2_LIVRAISON, ADRESSE_3, ADRESSE_3_LIVRAISON, CODE_FOURNISSEUR, CODE_GROUPE, CODE_PERSONNEL_SIGNATAIRE, CODE_POSTAL, CODE_POSTAL_LIVRAISON, CORPS, DATE_DE_LIVRAISON, DATE_DU_BON, DATE_FACTURE, FIXE_VARIABLE, MONTANT, MONTANT_NORMAL, MONTANT_SUPP, NUM_FACTURE, NUMERO_DU_BON, Nothing, RAISON_SOCIALE, RAISON_SOCIALE_LIVRAISON, VILLE, VILLE_LIVRAISON, NOM_TRAVAIL, DATE_ARRIVEE, DATE_ARRIVEE_COMPLEMENT, NOTES, DATE_DE_LIVRAISON_COMPLEMENT}
            If (Not (parentDOSSIERS8RowByDOSSIERS8_BONS_COMMANDE) Is Nothing) Then
                columnValuesArray(21) = parentDOSSIERS8RowByDOSSIERS8_BONS_COMMANDE(20)
            End If
            rowBONS_COMMANDERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBONS_COMMANDERow)
            Return rowBONS_COMMANDERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BONS_COMMANDEDataTable = CType(MyBase.Clone,BONS_COMMANDEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BONS_COMMANDEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnADRESSE_1 = MyBase.Columns("ADRESSE_1")
            Me.columnADRESSE_1_LIVRAISON = MyBase.Columns("ADRESSE_1_LIVRAISON")
            Me.columnADRESSE_2 = MyBase.Columns("ADRESSE_2")
            Me.columnADRESSE_2_LIVRAISON = MyBase.Columns("ADRESSE_2_LIVRAISON")
            Me.columnADRESSE_3 = MyBase.Columns("ADRESSE_3")
            Me.columnADRESSE_3_LIVRAISON = MyBase.Columns("ADRESSE_3_LIVRAISON")
            Me.columnCODE_FOURNISSEUR = MyBase.Columns("CODE_FOURNISSEUR")
            Me.columnCODE_GROUPE = MyBase.Columns("CODE_GROUPE")
            Me.columnCODE_PERSONNEL_SIGNATAIRE = MyBase.Columns("CODE_PERSONNEL_SIGNATAIRE")
            Me.columnCODE_POSTAL = MyBase.Columns("CODE_POSTAL")
            Me.columnCODE_POSTAL_LIVRAISON = MyBase.Columns("CODE_POSTAL_LIVRAISON")
            Me.columnCORPS = MyBase.Columns("CORPS")
            Me.columnDATE_DE_LIVRAISON = MyBase.Columns("DATE_DE_LIVRAISON")
            Me.columnDATE_DU_BON = MyBase.Columns("DATE_DU_BON")
            Me.columnDATE_FACTURE = MyBase.Columns("DATE_FACTURE")
            Me.columnFIXE_VARIABLE = MyBase.Columns("FIXE_VARIABLE")
            Me.columnMONTANT = MyBase.Columns("MONTANT")
            Me.columnMONTANT_NORMAL = MyBase.Columns("MONTANT_NORMAL")
            Me.columnMONTANT_SUPP = MyBase.Columns("MONTANT_SUPP")
            Me.columnNUM_FACTURE = MyBase.Columns("NUM_FACTURE")
            Me.columnNUMERO_DU_BON = MyBase.Columns("NUMERO_DU_BON")
            Me.columnNUMERO_DU_DOSSIER = MyBase.Columns("NUMERO_DU_DOSSIER")
            Me.columnRAISON_SOCIALE = MyBase.Columns("RAISON_SOCIALE")
            Me.columnRAISON_SOCIALE_LIVRAISON = MyBase.Columns("RAISON_SOCIALE_LIVRAISON")
            Me.columnVILLE = MyBase.Columns("VILLE")
            Me.columnVILLE_LIVRAISON = MyBase.Columns("VILLE_LIVRAISON")
            Me.columnNOM_TRAVAIL = MyBase.Columns("NOM_TRAVAIL")
            Me.columnDATE_ARRIVEE = MyBase.Columns("DATE_ARRIVEE")
            Me.columnDATE_ARRIVEE_COMPLEMENT = MyBase.Columns("DATE_ARRIVEE_COMPLEMENT")
            Me.columnNOTES = MyBase.Columns("NOTES")
            Me.columnDATE_DE_LIVRAISON_COMPLEMENT = MyBase.Columns("DATE_DE_LIVRAISON_COMPLEMENT")
        End Sub
        
    End Class
    
End Class
