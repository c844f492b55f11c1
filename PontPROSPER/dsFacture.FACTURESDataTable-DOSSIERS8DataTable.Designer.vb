Option Strict Off
Option Explicit On

Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FACTURESDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsFacture = New dsFacture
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
            attribute2.FixedValue = "FACTURESDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Memo_corpsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNumero_de_Facture As Global.System.Data.DataColumn
        
        Private columnNumero_Ligne As Global.System.Data.DataColumn
        
        Private columnCode_Article As Global.System.Data.DataColumn
        
        Private columnCode_Magasin As Global.System.Data.DataColumn
        
        Private columnReference As Global.System.Data.DataColumn
        
        Private columnTexte As Global.System.Data.DataColumn
        
        Private columnQuantite As Global.System.Data.DataColumn
        
        Private columnPrix_Unitaire As Global.System.Data.DataColumn
        
        Private columnTotal_HT As Global.System.Data.DataColumn
        
        Private columnCode_Imputation As Global.System.Data.DataColumn
        
        Private columnCode_TVA As Global.System.Data.DataColumn
        
        Private columnUnite As Global.System.Data.DataColumn
        
        Private columnStyle As Global.System.Data.DataColumn
        
        Private columnNumero_Devis As Global.System.Data.DataColumn
        
        Private columnNumero_Dossier As Global.System.Data.DataColumn
        
        Private columnFlag_Assiette As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Memo_corps"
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
        Public ReadOnly Property Numero_de_FactureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_de_Facture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Numero_LigneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ligne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Code_ArticleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode_Article
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Code_MagasinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode_Magasin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TexteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Prix_UnitaireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrix_Unitaire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Total_HTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_HT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Code_ImputationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode_Imputation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Code_TVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode_TVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UniteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyle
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
        Public ReadOnly Property Flag_AssietteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag_Assiette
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Memo_corpsRow
            Get
                Return CType(Me.Rows(index),Memo_corpsRow)
            End Get
        End Property
        
        Public Event Memo_corpsRowChanging As Memo_corpsRowChangeEventHandler
        
        Public Event Memo_corpsRowChanged As Memo_corpsRowChangeEventHandler
        
        Public Event Memo_corpsRowDeleting As Memo_corpsRowChangeEventHandler
        
        Public Event Memo_corpsRowDeleted As Memo_corpsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMemo_corpsRow(ByVal row As Memo_corpsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMemo_corpsRow(ByVal parentFACTURESRowByFACTURES_Corps As FACTURESRow, ByVal Numero_Ligne As Integer, ByVal Code_Article As String, ByVal Code_Magasin As String, ByVal Reference As String, ByVal Texte As String, ByVal Quantite As Double, ByVal Prix_Unitaire As Double, ByVal Total_HT As Double, ByVal parentIMPUTATIONRowByMemo_corps_IMPUTATION As IMPUTATIONRow, ByVal Code_TVA As Integer, ByVal Unite As String, ByVal Style As String, ByVal Numero_Devis As String, ByVal parentDOSSIERS8RowByCORPS_DOSSIERS As DOSSIERS8Row, ByVal Flag_Assiette As Byte) As Memo_corpsRow
            Dim rowMemo_corpsRow As Memo_corpsRow = CType(Me.NewRow,Memo_corpsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Numero_Ligne, Code_Article, Code_Magasin, Reference, Texte, Quantite, Prix_Unitaire, Total_HT, Nothing, Code_TVA, Unite, Style, Numero_Devis, Nothing, Flag_Assiette}
            If (Not (parentFACTURESRowByFACTURES_Corps) Is Nothing) Then
                columnValuesArray(0) = parentFACTURESRowByFACTURES_Corps(34)
            End If
            If (Not (parentIMPUTATIONRowByMemo_corps_IMPUTATION) Is Nothing) Then
                columnValuesArray(9) = parentIMPUTATIONRowByMemo_corps_IMPUTATION(1)
            End If
            If (Not (parentDOSSIERS8RowByCORPS_DOSSIERS) Is Nothing) Then
                columnValuesArray(14) = parentDOSSIERS8RowByCORPS_DOSSIERS(20)
            End If
            rowMemo_corpsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMemo_corpsRow)
            Return rowMemo_corpsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Memo_corpsDataTable = CType(MyBase.Clone,Memo_corpsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Memo_corpsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNumero_de_Facture = MyBase.Columns("NUMERO_DE_FACTURE")
            Me.columnNumero_Ligne = MyBase.Columns("Numero_Ligne")
            Me.columnCode_Article = MyBase.Columns("Code_Article")
            Me.columnCode_Magasin = MyBase.Columns("Code_Magasin")
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnTexte = MyBase.Columns("Texte")
            Me.columnQuantite = MyBase.Columns("Quantite")
            Me.columnPrix_Unitaire = MyBase.Columns("Prix_Unitaire")
            Me.columnTotal_HT = MyBase.Columns("Total_HT")
            Me.columnCode_Imputation = MyBase.Columns("Code_Imputation")
            Me.columnCode_TVA = MyBase.Columns("Code_TVA")
            Me.columnUnite = MyBase.Columns("Unite")
            Me.columnStyle = MyBase.Columns("Style")
            Me.columnNumero_Devis = MyBase.Columns("Numero_Devis")
            Me.columnNumero_Dossier = MyBase.Columns("Numero_Dossier")
            Me.columnFlag_Assiette = MyBase.Columns("Flag_Assiette")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNumero_de_Facture = New Global.System.Data.DataColumn("NUMERO_DE_FACTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnNumero_de_Facture.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Numero_de_Facture")
            Me.columnNumero_de_Facture.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Numero_de_FactureColumn")
            Me.columnNumero_de_Facture.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnNumero_de_Facture")
            Me.columnNumero_de_Facture.ExtendedProperties.Add("Generator_UserColumnName", "NUMERO_DE_FACTURE")
            MyBase.Columns.Add(Me.columnNumero_de_Facture)
            Me.columnNumero_Ligne = New Global.System.Data.DataColumn("Numero_Ligne", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ligne)
            Me.columnCode_Article = New Global.System.Data.DataColumn("Code_Article", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode_Article)
            Me.columnCode_Magasin = New Global.System.Data.DataColumn("Code_Magasin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode_Magasin)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnTexte = New Global.System.Data.DataColumn("Texte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexte)
            Me.columnQuantite = New Global.System.Data.DataColumn("Quantite", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantite)
            Me.columnPrix_Unitaire = New Global.System.Data.DataColumn("Prix_Unitaire", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrix_Unitaire)
            Me.columnTotal_HT = New Global.System.Data.DataColumn("Total_HT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_HT)
            Me.columnCode_Imputation = New Global.System.Data.DataColumn("Code_Imputation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode_Imputation)
            Me.columnCode_TVA = New Global.System.Data.DataColumn("Code_TVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode_TVA)
            Me.columnUnite = New Global.System.Data.DataColumn("Unite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnite)
            Me.columnStyle = New Global.System.Data.DataColumn("Style", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyle)
            Me.columnNumero_Devis = New Global.System.Data.DataColumn("Numero_Devis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Devis)
            Me.columnNumero_Dossier = New Global.System.Data.DataColumn("Numero_Dossier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Dossier)
            Me.columnFlag_Assiette = New Global.System.Data.DataColumn("Flag_Assiette", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag_Assiette)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMemo_corpsRow() As Memo_corpsRow
            Return CType(Me.NewRow,Memo_corpsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Memo_corpsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Memo_corpsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Memo_corpsRowChangedEvent) Is Nothing) Then
                RaiseEvent Memo_corpsRowChanged(Me, New Memo_corpsRowChangeEvent(CType(e.Row,Memo_corpsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Memo_corpsRowChangingEvent) Is Nothing) Then
                RaiseEvent Memo_corpsRowChanging(Me, New Memo_corpsRowChangeEvent(CType(e.Row,Memo_corpsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Memo_corpsRowDeletedEvent) Is Nothing) Then
                RaiseEvent Memo_corpsRowDeleted(Me, New Memo_corpsRowChangeEvent(CType(e.Row,Memo_corpsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Memo_corpsRowDeletingEvent) Is Nothing) Then
                RaiseEvent Memo_corpsRowDeleting(Me, New Memo_corpsRowChangeEvent(CType(e.Row,Memo_corpsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMemo_corpsRow(ByVal row As Memo_corpsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsFacture = New dsFacture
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
            attribute2.FixedValue = "Memo_corpsDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DOSSIERS8DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACOMPTE As Global.System.Data.DataColumn
        
        Private columnCODE_CLIENT As Global.System.Data.DataColumn
        
        Private columnCODE_FABRICANT As Global.System.Data.DataColumn
        
        Private columnCODE_PRODUIT As Global.System.Data.DataColumn
        
        Private columnCODE_REPRESENTANT As Global.System.Data.DataColumn
        
        Private columnCOUVERTURE_FRAIS As Global.System.Data.DataColumn
        
        Private columnDATE_1 As Global.System.Data.DataColumn
        
        Private columnDATE_2 As Global.System.Data.DataColumn
        
        Private columnDATE_3 As Global.System.Data.DataColumn
        
        Private columnDATE_4 As Global.System.Data.DataColumn
        
        Private columnDATE_CLOTURE As Global.System.Data.DataColumn
        
        Private columnDATE_LIVRAISON As Global.System.Data.DataColumn
        
        Private columnDATE_OUVERTURE As Global.System.Data.DataColumn
        
        Private columnDETAIL_DOSSIER As Global.System.Data.DataColumn
        
        Private columnFRAIS_COMM As Global.System.Data.DataColumn
        
        Private columnLIVRE As Global.System.Data.DataColumn
        
        Private columnMARGE_BRUTE_DEVIS As Global.System.Data.DataColumn
        
        Private columnMONTANT_DEVISE As Global.System.Data.DataColumn
        
        Private columnNOTES As Global.System.Data.DataColumn
        
        Private columnNUMERO_DEVIS As Global.System.Data.DataColumn
        
        Private columnNUMERO_DOSSIER As Global.System.Data.DataColumn
        
        Private columnNUMERO_DOSSIER_RAPPEL As Global.System.Data.DataColumn
        
        Private columnORIGINE_DEVIS As Global.System.Data.DataColumn
        
        Private columnPLANIFIE As Global.System.Data.DataColumn
        
        Private columnPROVENANCE_V7 As Global.System.Data.DataColumn
        
        Private columnQUANTITE As Global.System.Data.DataColumn
        
        Private columnRAISON_SOCIALE As Global.System.Data.DataColumn
        
        Private columnMARGE_COMMERCIALE_DEVIS As Global.System.Data.DataColumn
        
        Private columnCLE_DE_DOSSIER As Global.System.Data.DataColumn
        
        Private columnCLICHE_NUMERO As Global.System.Data.DataColumn
        
        Private columnCLICHE_INDICE As Global.System.Data.DataColumn
        
        Private columnCLICHE_CLE As Global.System.Data.DataColumn
        
        Private columnLIBELLE_1 As Global.System.Data.DataColumn
        
        Private columnLIBELLE_2 As Global.System.Data.DataColumn
        
        Private columnLIBELLE_3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DOSSIERS8"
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
        Public ReadOnly Property ACOMPTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACOMPTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_CLIENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_CLIENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_FABRICANTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_FABRICANT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_PRODUITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_PRODUIT
            End Get
        End Property
        
        Public Event DOSSIERS8RowChanging As DOSSIERS8RowChangeEventHandler
        
        Public Event DOSSIERS8RowChanged As DOSSIERS8RowChangeEventHandler
        
        Public Event DOSSIERS8RowDeleting As DOSSIERS8RowChangeEventHandler
        
        Public Event DOSSIERS8RowDeleted As DOSSIERS8RowChangeEventHandler
        
    End Class
    
End Class
