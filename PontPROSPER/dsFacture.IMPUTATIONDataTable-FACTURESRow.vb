' Declares the typed table and row classes nested in the dsFacture DataSet: the IMPUTATION table's
' column setup, row factory, change events and schema provider, the full CODEREGL table, and the
' start of the FACTURES row. Each table creates its DataColumn objects in InitClass and keeps them
' in private fields that the typed accessors read. The CODEREGL table's InitVars rebinds those
' fields when the columns come from elsewhere, such as deserialization or cloning. Rows come from
' NewRow, which the base DataTable routes through NewRowFromBuilder, so rows are of the typed row
' class and the typed change events can cast back to it. GetTypedTableSchema is the XML schema
' provider that describes each table and adds the DataSet's schema to a schema set unless an
' identical copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IMPUTATIONDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Adds the seven string columns in a fixed order, which is also the order of any value
        ''' array assigned to a row's ItemArray, then makes every column required and caps its
        ''' length. No DefaultValue is set, so new rows start with DBNull in each of these columns,
        ''' and a row still holding DBNull in any of them is rejected when it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCALCUL_COMMISSIONS = New Global.System.Data.DataColumn("CALCUL_COMMISSIONS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALCUL_COMMISSIONS)
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnCODE_TVA = New Global.System.Data.DataColumn("CODE_TVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_TVA)
            Me.columnCOMPTE_ANALYTIQUE = New Global.System.Data.DataColumn("COMPTE_ANALYTIQUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPTE_ANALYTIQUE)
            Me.columnLIBELLE = New Global.System.Data.DataColumn("LIBELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE)
            Me.columnNUMERO_DE_COMPTE = New Global.System.Data.DataColumn("NUMERO_DE_COMPTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DE_COMPTE)
            Me.columnCODE_REMISE = New Global.System.Data.DataColumn("CODE_REMISE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_REMISE)
            ' MaxLength counts the characters of the string value: 1 for CALCUL_COMMISSIONS and
            ' CODE_TVA, 3 for CODE and CODE_REMISE, 16 for COMPTE_ANALYTIQUE, 25 for LIBELLE and
            ' 10 for NUMERO_DE_COMPTE. For example, a 26-character LIBELLE is refused.
            Me.columnCALCUL_COMMISSIONS.AllowDBNull = false
            Me.columnCALCUL_COMMISSIONS.MaxLength = 1
            Me.columnCODE.AllowDBNull = false
            Me.columnCODE.MaxLength = 3
            Me.columnCODE_TVA.AllowDBNull = false
            Me.columnCODE_TVA.MaxLength = 1
            Me.columnCOMPTE_ANALYTIQUE.AllowDBNull = false
            Me.columnCOMPTE_ANALYTIQUE.MaxLength = 16
            Me.columnLIBELLE.AllowDBNull = false
            Me.columnLIBELLE.MaxLength = 25
            Me.columnNUMERO_DE_COMPTE.AllowDBNull = false
            Me.columnNUMERO_DE_COMPTE.MaxLength = 10
            Me.columnCODE_REMISE.AllowDBNull = false
            Me.columnCODE_REMISE.MaxLength = 3
        End Sub
        
        ''' <summary>
        ''' Returns a detached row built through NewRowFromBuilder, so the cast to IMPUTATIONRow
        ''' holds. The row is not in Rows until it is added, and its required columns must each be
        ''' set before that add succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewIMPUTATIONRow As IMPUTATIONRow
            Dim rowIMPUTATIONRow As IMPUTATIONRow = CType(Me.NewRow,IMPUTATIONRow)
            Return rowIMPUTATIONRow
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this for each row it creates, including those made by NewRow,
        ''' so rows in this table are IMPUTATIONRow objects. The casts in the event overrides below
        ''' rely on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IMPUTATIONRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, for example when it builds arrays of
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IMPUTATIONRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, which raises the untyped RowChanged event. It then raises
        ''' the typed event with the same row and action only when a handler is attached.
        ''' IMPUTATIONRowChangedEvent is the delegate field Visual Basic creates behind the event,
        ''' so Nothing means no subscriber, and no wrapper object is allocated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IMPUTATIONRowChangedEvent) Is Nothing) Then
                RaiseEvent IMPUTATIONRowChanged(Me, New IMPUTATIONRowChangeEvent(CType(e.Row,IMPUTATIONRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the changing phase. Because the base call comes first, untyped
        ''' RowChanging handlers see the proposed change before typed IMPUTATIONRowChanging
        ''' handlers, and an exception from either propagates to the code making the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IMPUTATIONRowChangingEvent) Is Nothing) Then
                RaiseEvent IMPUTATIONRowChanging(Me, New IMPUTATIONRowChangeEvent(CType(e.Row,IMPUTATIONRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the deletion; the row object is still passed, but its current values cannot
        ''' be read at this point because a deleted row has no current version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IMPUTATIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent IMPUTATIONRowDeleted(Me, New IMPUTATIONRowChangeEvent(CType(e.Row,IMPUTATIONRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion is applied, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IMPUTATIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent IMPUTATIONRowDeleting(Me, New IMPUTATIONRowChangeEvent(CType(e.Row,IMPUTATIONRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted, so no
        ''' pending delete is left for later change processing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemoveIMPUTATIONRow(ByVal row As IMPUTATIONRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serves as the XML schema provider for the table type. It returns a complex type whose
        ''' content is any number of XML Schema elements followed by one diffgram element, both
        ''' processed laxly, and whose fixed attributes carry the DataSet namespace and the table
        ''' type name. As a side effect, it adds the DataSet's full schema to xs unless a
        ''' byte-identical schema for the same target namespace is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh DataSet is built only to read its namespace and its serializable schema;
            ' nothing else from it is kept.
            Dim ds As dsFacture = New dsFacture
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how System.Xml.Schema expresses an unbounded maxOccurs, so any1
            ' accepts zero or more schema elements. any2 keeps the default MaxOccurs of one, which
            ' with MinOccurs of one requires exactly one diffgram element.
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
            attribute2.FixedValue = "IMPUTATIONDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each one is written
            ' out and compared byte for byte with the DataSet's own schema. Only an identical copy
            ' skips the add below; a different schema under the same namespace does not.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and reused for every
                    ' candidate. s2 is truncated with SetLength(0) before each candidate is
                    ' written, so earlier output does not linger.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length are treated as different without reading any
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while their bytes match. For two
                            ' 120-byte streams that first differ at the tenth byte, the loop
                            ' leaves s1.Position at 10, short of 120, so the check below does not
                            ' return.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the comparison covered the whole
                            ' stream, so the method returns the complex type without adding a
                            ' second copy of the schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams whether the loop returns early,
                    ' runs to the end, or a Write call throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the target namespace or none of them matched byte
            ' for byte.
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
    Public Class CODEREGLDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each private column field holds the DataColumn created in InitClass or found by name in
        ''' InitVars. The typed properties and the row accessors read these fields instead of
        ''' looking columns up by name each time.
        ''' </summary>
        Private columnCODE_REGLEMENT As Global.System.Data.DataColumn
        
        Private columnCOMMENTAIRE_SUR_FACT_1 As Global.System.Data.DataColumn
        
        Private columnCOMMENTAIRE_SUR_FACT_2 As Global.System.Data.DataColumn
        
        Private columnDELAI_DE_REPORT As Global.System.Data.DataColumn
        
        Private columnLIBELLE As Global.System.Data.DataColumn
        
        Private columnNOMBRE_DE_JOURS As Global.System.Data.DataColumn
        
        Private columnREPORT_FIN_DE_MOIS As Global.System.Data.DataColumn
        
        Private columnCODE_EXTERNE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name to CODEREGL before any columns exist. BeginInit and EndInit bracket
        ''' InitClass so the column setup runs as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CODEREGL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table, but sets CaseSensitive, Locale and Namespace
        ''' only where that table differs from its DataSet, so values it merely inherits stay
        ''' inherited here. The table must belong to a DataSet, because table.DataSet is read
        ''' without a null check. No columns are created, so the column fields stay Nothing until
        ''' columns exist and InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by reference, so two equal
            ' cultures obtained separately count as the same.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used by runtime serialization. The base constructor restores the columns from info, and
        ''' InitVars then points the column fields at them, because InitClass does not run on this
        ''' path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property CODE_REGLEMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_REGLEMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property COMMENTAIRE_SUR_FACT_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRE_SUR_FACT_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property COMMENTAIRE_SUR_FACT_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTAIRE_SUR_FACT_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property DELAI_DE_REPORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELAI_DE_REPORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LIBELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property NOMBRE_DE_JOURSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_DE_JOURS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property REPORT_FIN_DE_MOISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREPORT_FIN_DE_MOIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property CODE_EXTERNEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_EXTERNE
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted until their changes are
        ''' accepted. Browsable(false) keeps the property out of designer property lists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at index to the typed class. An index outside 0 to Count minus 1 throws
        ''' IndexOutOfRangeException from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CODEREGLRow
            Get
                Return CType(Me.Rows(index),CODEREGLRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events, raised from the OnRow overrides below
        ''' with the row already cast to CODEREGLRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CODEREGLRowChanging As CODEREGLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CODEREGLRowChanged As CODEREGLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CODEREGLRowDeleting As CODEREGLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event CODEREGLRowDeleted As CODEREGLRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by this table's NewRow. Rows.Add rejects a row that already belongs to a
        ''' table, or one whose required columns are still DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddCODEREGLRow(ByVal row As CODEREGLRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call from values listed in column order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddCODEREGLRow( _
                    ByVal CODE_REGLEMENT As String,  _
                    ByVal COMMENTAIRE_SUR_FACT_1 As String,  _
                    ByVal COMMENTAIRE_SUR_FACT_2 As String,  _
                    ByVal DELAI_DE_REPORT As Short,  _
                    ByVal LIBELLE As String,  _
                    ByVal NOMBRE_DE_JOURS As Short,  _
                    ByVal REPORT_FIN_DE_MOIS As String,  _
                    ByVal CODE_EXTERNE As String) As CODEREGLRow
            Dim rowCODEREGLRow As CODEREGLRow = CType(Me.NewRow,CODEREGLRow)
            ' The array order must match the column order built in InitClass, because ItemArray
            ' assigns by position. For example, the third element goes to COMMENTAIRE_SUR_FACT_2
            ' and the fourth, a Short, goes to DELAI_DE_REPORT. Reordering the columns in
            ' InitClass without reordering this array would send values to the wrong columns.
            Dim columnValuesArray() As Object = New Object() {CODE_REGLEMENT, COMMENTAIRE_SUR_FACT_1, COMMENTAIRE_SUR_FACT_2, DELAI_DE_REPORT, LIBELLE, NOMBRE_DE_JOURS, REPORT_FIN_DE_MOIS, CODE_EXTERNE}
            ' Values are assigned while the row is still detached, and only then is the row added.
            ' A value that breaks a column rule, such as a 9-character CODE_REGLEMENT, makes this
            ' call throw, and no row is added.
            rowCODEREGLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCODEREGLRow)
            Return rowCODEREGLRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, yielding CODEREGLRow objects typed as Object. Rows marked
        ''' Deleted are included, and their current values cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new table obtained from CreateInstance. InitVars
        ''' then points the clone's column fields at the clone's own columns, so its typed accessors
        ''' never refer to this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CODEREGLDataTable = CType(MyBase.Clone,CODEREGLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base methods such as Clone produce a CODEREGLDataTable rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CODEREGLDataTable
        End Function
        
        ''' <summary>
        ''' Looks each column up by name in the existing Columns collection. A name that is not
        ''' found leaves its field Nothing, and any typed accessor using that field then fails, so
        ''' these names must match the ones created in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCODE_REGLEMENT = MyBase.Columns("CODE_REGLEMENT")
            Me.columnCOMMENTAIRE_SUR_FACT_1 = MyBase.Columns("COMMENTAIRE_SUR_FACT_1")
            Me.columnCOMMENTAIRE_SUR_FACT_2 = MyBase.Columns("COMMENTAIRE_SUR_FACT_2")
            Me.columnDELAI_DE_REPORT = MyBase.Columns("DELAI_DE_REPORT")
            Me.columnLIBELLE = MyBase.Columns("LIBELLE")
            Me.columnNOMBRE_DE_JOURS = MyBase.Columns("NOMBRE_DE_JOURS")
            Me.columnREPORT_FIN_DE_MOIS = MyBase.Columns("REPORT_FIN_DE_MOIS")
            Me.columnCODE_EXTERNE = MyBase.Columns("CODE_EXTERNE")
        End Sub
        
        ''' <summary>
        ''' Builds the eight columns in the order AddCODEREGLRow relies on, two of type Short and
        ''' six of type String, all of them required. DELAI_DE_REPORT and NOMBRE_DE_JOURS get no
        ''' MaxLength because it applies only to string columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCODE_REGLEMENT = New Global.System.Data.DataColumn("CODE_REGLEMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_REGLEMENT)
            Me.columnCOMMENTAIRE_SUR_FACT_1 = New Global.System.Data.DataColumn("COMMENTAIRE_SUR_FACT_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTAIRE_SUR_FACT_1)
            Me.columnCOMMENTAIRE_SUR_FACT_2 = New Global.System.Data.DataColumn("COMMENTAIRE_SUR_FACT_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTAIRE_SUR_FACT_2)
            Me.columnDELAI_DE_REPORT = New Global.System.Data.DataColumn("DELAI_DE_REPORT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELAI_DE_REPORT)
            Me.columnLIBELLE = New Global.System.Data.DataColumn("LIBELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE)
            Me.columnNOMBRE_DE_JOURS = New Global.System.Data.DataColumn("NOMBRE_DE_JOURS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_DE_JOURS)
            Me.columnREPORT_FIN_DE_MOIS = New Global.System.Data.DataColumn("REPORT_FIN_DE_MOIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREPORT_FIN_DE_MOIS)
            Me.columnCODE_EXTERNE = New Global.System.Data.DataColumn("CODE_EXTERNE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_EXTERNE)
            ' Length caps are 8 for CODE_REGLEMENT, 40 for each COMMENTAIRE_SUR_FACT column, 30
            ' for LIBELLE and CODE_EXTERNE, and 1 for REPORT_FIN_DE_MOIS, which therefore holds a
            ' single character.
            Me.columnCODE_REGLEMENT.AllowDBNull = false
            Me.columnCODE_REGLEMENT.MaxLength = 8
            Me.columnCOMMENTAIRE_SUR_FACT_1.AllowDBNull = false
            Me.columnCOMMENTAIRE_SUR_FACT_1.MaxLength = 40
            Me.columnCOMMENTAIRE_SUR_FACT_2.AllowDBNull = false
            Me.columnCOMMENTAIRE_SUR_FACT_2.MaxLength = 40
            Me.columnDELAI_DE_REPORT.AllowDBNull = false
            Me.columnLIBELLE.AllowDBNull = false
            Me.columnLIBELLE.MaxLength = 30
            Me.columnNOMBRE_DE_JOURS.AllowDBNull = false
            Me.columnREPORT_FIN_DE_MOIS.AllowDBNull = false
            Me.columnREPORT_FIN_DE_MOIS.MaxLength = 1
            Me.columnCODE_EXTERNE.AllowDBNull = false
            Me.columnCODE_EXTERNE.MaxLength = 30
        End Sub
        
        ''' <summary>
        ''' Typed wrapper over NewRow. The returned row is detached and its required columns start
        ''' as DBNull, so each must be set before the row can be added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewCODEREGLRow() As CODEREGLRow
            Return CType(Me.NewRow,CODEREGLRow)
        End Function
        
        ''' <summary>
        ''' Every row the base table builds for CODEREGL comes through here, which is what makes the
        ''' casts in Item, NewCODEREGLRow and the event overrides hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CODEREGLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CODEREGLRow)
        End Function
        
        ''' <summary>
        ''' As in the IMPUTATION table, the base event fires first, and the typed event fires only
        ''' when its backing delegate field is not Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CODEREGLRowChangedEvent) Is Nothing) Then
                RaiseEvent CODEREGLRowChanged(Me, New CODEREGLRowChangeEvent(CType(e.Row,CODEREGLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CODEREGLRowChangingEvent) Is Nothing) Then
                RaiseEvent CODEREGLRowChanging(Me, New CODEREGLRowChangeEvent(CType(e.Row,CODEREGLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CODEREGLRowDeletedEvent) Is Nothing) Then
                RaiseEvent CODEREGLRowDeleted(Me, New CODEREGLRowChangeEvent(CType(e.Row,CODEREGLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion is applied, so handlers can still read the row's values; in
        ''' the Deleted variant above, they cannot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CODEREGLRowDeletingEvent) Is Nothing) Then
                RaiseEvent CODEREGLRowDeleting(Me, New CODEREGLRowChangeEvent(CType(e.Row,CODEREGLRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' As with RemoveIMPUTATIONRow, the row leaves the table outright rather than being marked
        ''' Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemoveCODEREGLRow(ByVal row As CODEREGLRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same structure as the IMPUTATION version; only the fixed tableTypeName differs. The
        ''' check against xs concerns the whole DataSet schema, so whichever table's provider runs
        ''' first adds it, and later providers find the identical copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
            attribute2.FixedValue = "CODEREGLDataTable"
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
        
        Private Sub CODEREGLDataTable_CODEREGLRowChanging(ByVal sender As System.Object, ByVal e As CODEREGLRowChangeEvent) Handles Me.CODEREGLRowChanging
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FACTURESRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' These are plain fields on the row object rather than table columns. Their values are not
        ''' part of ItemArray or of the table's data and exist only on this row instance. The two
        ''' Boolean fields start as False.
        ''' </summary>
        Dim m_Lit_Memo_Corps As Lit_Facture_Corps
        Dim m_Memo_Corps_Lu As Boolean
        Dim m_Lit_Memo_Qte_Devis As Lit_Facture_Qte_Par_Devis
        Dim m_Memo_Qte_Devis_Lu As Boolean
        
        ''' <summary>
        ''' The owning table supplies the DataRowBuilder. The constructor caches that table cast to
        ''' FACTURESDataTable so each property below can reach its column objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFACTURES = CType(Me.Table,FACTURESDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads ACOMPTE through the cached column and converts it with CType. A DBNull value
        ''' cannot become a Double, so the getter throws InvalidCastException when the column is
        ''' null. The setter's value passes through column validation and the row change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property ACOMPTE() As Double
            Get
                Return CType(Me(Me.tableFACTURES.ACOMPTEColumn),Double)
            End Get
            Set
                Me(Me.tableFACTURES.ACOMPTEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String getters work the same way: a DBNull value makes the CType conversion throw
        ''' InvalidCastException rather than return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property ADRESSE_1() As String
            Get
                Return CType(Me(Me.tableFACTURES.ADRESSE_1Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.ADRESSE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property ADRESSE_2() As String
            Get
                Return CType(Me(Me.tableFACTURES.ADRESSE_2Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.ADRESSE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property ADRESSE_3() As String
            Get
                Return CType(Me(Me.tableFACTURES.ADRESSE_3Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.ADRESSE_3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting CODE_CLIENT goes through the row indexer like the other setters. On a row inside
        ''' a table, it raises the table's RowChanging and RowChanged events, or defers them while
        ''' the row is in an edit begun with BeginEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property CODE_CLIENT() As String
            Get
                Return CType(Me(Me.tableFACTURES.CODE_CLIENTColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.CODE_CLIENTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
