Option Strict Off
Option Explicit On

Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FACTCLIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsFacture = New dsFacture()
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
            attribute2.FixedValue = "FACTCLIDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Quantites_Par_DevisDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNUMERO_DE_FACTURE As Global.System.Data.DataColumn
        
        Private columnNumero_Devis As Global.System.Data.DataColumn
        
        Private columnNumero_Dossier As Global.System.Data.DataColumn
        
        Private columnQte_Facture As Global.System.Data.DataColumn
        
        Private columnQte_Sup_Facture As Global.System.Data.DataColumn
        
        Private columnQte_Devis As Global.System.Data.DataColumn
        
        Private columnQte_Sup_Devis As Global.System.Data.DataColumn
        
        Private columnMasque As Global.System.Data.DataColumn
        
        Private columnLibre As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Quantites_Par_Devis"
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
        Public ReadOnly Property NUMERO_DE_FACTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DE_FACTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Numero_DevisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Devis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Numero_DossierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Dossier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qte_FactureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQte_Facture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qte_Sup_FactureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQte_Sup_Facture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qte_DevisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQte_Devis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Qte_Sup_DevisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQte_Sup_Devis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LibreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibre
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Quantites_Par_DevisRow
            Get
                Return CType(Me.Rows(index),Quantites_Par_DevisRow)
            End Get
        End Property
        
        Public Event Quantites_Par_DevisRowChanging As Quantites_Par_DevisRowChangeEventHandler
        
        Public Event Quantites_Par_DevisRowChanged As Quantites_Par_DevisRowChangeEventHandler
        
        Public Event Quantites_Par_DevisRowDeleting As Quantites_Par_DevisRowChangeEventHandler
        
        Public Event Quantites_Par_DevisRowDeleted As Quantites_Par_DevisRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQuantites_Par_DevisRow(ByVal row As Quantites_Par_DevisRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQuantites_Par_DevisRow(ByVal parentFACTURESRowByFACTURES_Qte_Devis As FACTURESRow, ByVal Numero_Devis As String, ByVal Numero_Dossier As String, ByVal Qte_Facture As String, ByVal Qte_Sup_Facture As String, ByVal Qte_Devis As String, ByVal Qte_Sup_Devis As String, ByVal Masque As String, ByVal Libre As String) As Quantites_Par_DevisRow
            Dim rowQuantites_Par_DevisRow As Quantites_Par_DevisRow = CType(Me.NewRow,Quantites_Par_DevisRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Numero_Devis, Numero_Dossier, Qte_Facture, Qte_Sup_Facture, Qte_Devis, Qte_Sup_Devis, Masque, Libre}
            If (Not (parentFACTURESRowByFACTURES_Qte_Devis) Is Nothing) Then
                columnValuesArray(0) = parentFACTURESRowByFACTURES_Qte_Devis(34)
            End If
            rowQuantites_Par_DevisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQuantites_Par_DevisRow)
            Return rowQuantites_Par_DevisRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Quantites_Par_DevisDataTable = CType(MyBase.Clone,Quantites_Par_DevisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Quantites_Par_DevisDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNUMERO_DE_FACTURE = MyBase.Columns("NUMERO_DE_FACTURE")
            Me.columnNumero_Devis = MyBase.Columns("Numero_Devis")
            Me.columnNumero_Dossier = MyBase.Columns("Numero_Dossier")
            Me.columnQte_Facture = MyBase.Columns("Qte_Facture")
            Me.columnQte_Sup_Facture = MyBase.Columns("Qte_Sup_Facture")
            Me.columnQte_Devis = MyBase.Columns("Qte_Devis")
            Me.columnQte_Sup_Devis = MyBase.Columns("Qte_Sup_Devis")
            Me.columnMasque = MyBase.Columns("Masque")
            Me.columnLibre = MyBase.Columns("Libre")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNUMERO_DE_FACTURE = New Global.System.Data.DataColumn("NUMERO_DE_FACTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DE_FACTURE)
            Me.columnNumero_Devis = New Global.System.Data.DataColumn("Numero_Devis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Devis)
            Me.columnNumero_Dossier = New Global.System.Data.DataColumn("Numero_Dossier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Dossier)
            Me.columnQte_Facture = New Global.System.Data.DataColumn("Qte_Facture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQte_Facture)
            Me.columnQte_Sup_Facture = New Global.System.Data.DataColumn("Qte_Sup_Facture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQte_Sup_Facture)
            Me.columnQte_Devis = New Global.System.Data.DataColumn("Qte_Devis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQte_Devis)
            Me.columnQte_Sup_Devis = New Global.System.Data.DataColumn("Qte_Sup_Devis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQte_Sup_Devis)
            Me.columnMasque = New Global.System.Data.DataColumn("Masque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasque)
            Me.columnLibre = New Global.System.Data.DataColumn("Libre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibre)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQuantites_Par_DevisRow() As Quantites_Par_DevisRow
            Return CType(Me.NewRow,Quantites_Par_DevisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Quantites_Par_DevisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Quantites_Par_DevisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Quantites_Par_DevisRowChanged(Me, New Quantites_Par_DevisRowChangeEvent(CType(e.Row,Quantites_Par_DevisRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Quantites_Par_DevisRowChanging(Me, New Quantites_Par_DevisRowChangeEvent(CType(e.Row,Quantites_Par_DevisRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Quantites_Par_DevisRowDeleted(Me, New Quantites_Par_DevisRowChangeEvent(CType(e.Row,Quantites_Par_DevisRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Quantites_Par_DevisRowDeleting(Me, New Quantites_Par_DevisRowChangeEvent(CType(e.Row,Quantites_Par_DevisRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQuantites_Par_DevisRow(ByVal row As Quantites_Par_DevisRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsFacture = New dsFacture()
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
            attribute2.FixedValue = "Quantites_Par_DevisDataTable"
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
        
    End Class
    
End Class
