' Defines the dsFacture typed DataSet and three table classes nested inside it:
' DOSSIERS8DataTable, FACTURES_LIGNEDataTable and PRODUITSDataTable. Each table class builds or
' rebinds its columns, makes NewRow produce its own row type, and adds strongly typed Add, indexer
' and row-change members on top of DataTable. Column references are cached in fields by InitClass
' when a table is built from scratch, and by InitVars after deserialization or cloning, so the
' typed column properties depend on one of those two having run. GetTypedTableSchema is the XML
' schema provider named in each table's XmlSchemaProviderAttribute; it registers the whole
' dsFacture schema in the caller's XmlSchemaSet once and describes the table as a lax wrapper
' around a schema section plus a diffgram.
Option Strict Off
Option Explicit On

Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DOSSIERS8DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' XML serialization calls this to get the schema type for the table. It returns a complex
        ''' type holding a schema section and a diffgram, tagged with the dataset namespace and the
        ''' table class name. It also puts the full dsFacture schema into xs, unless a schema with
        ''' byte-identical serialized text is already there under the same target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsFacture = New dsFacture
            ' The first wildcard accepts any number of elements (0 to unbounded) from the XML
            ' Schema namespace, so an inline schema may be present or absent; Lax validates them
            ' only where a declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard takes the diffgram namespace with MinOccurs 1 and MaxOccurs left
            ' at its default of 1, so exactly one diffgram element carrying the row data is
            ' expected after the optional schema.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed-value attributes record which dataset namespace and which table class
            ' the XML belongs to, so a reader can map the content back to this type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DOSSIERS8DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A fresh dsFacture instance is created above only to read its namespace and
            ' serializable schema; no data in it is used.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for this target namespace, each one is compared
            ' with the dataset schema before anything is added, so repeated calls for several
            ' tables don't register the same schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' s1 holds the dataset schema, written once; s2 is cleared and rewritten for
                    ' each candidate schema in the same namespace.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so that bytes from the previous candidate can't
                        ' remain after a shorter schema is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates whose serialized length matches are compared byte by
                        ' byte; a length difference skips the candidate at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 is exhausted or a byte pair
                            ' differs. For example, two 120-byte serializations that first differ
                            ' at zero-based offset 10 leave s1.Position at 11, so the test below
                            ' fails; if every byte matches, Position ends at 120.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and the type is returned
                            ' without adding dsSchema again; the Finally block still closes both
                            ' streams on this return.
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
            ' Reached when the namespace is absent or no candidate matched, so the dataset schema
            ' is added here; xs.Add can raise an exception if the schema can't be added to the
            ' set.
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
    Public Class FACTURES_LIGNEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field is a cached reference into this table's Columns collection. InitClass
        ''' fills it when the table is built from scratch and InitVars refills it by column name;
        ''' the ...Column properties below just return these fields.
        ''' </summary>
        Private columnNUMERO_DE_FACTURE As Global.System.Data.DataColumn
        
        Private columnNUMERO_DE_LIGNE As Global.System.Data.DataColumn
        
        Private columnTAUX_REMISE As Global.System.Data.DataColumn
        
        Private columnMONTANT_REMISE As Global.System.Data.DataColumn
        
        Private columnCODE_REMISE As Global.System.Data.DataColumn
        
        Private columnDESIGNATION_COMPLEMENT As Global.System.Data.DataColumn
        
        Private columnREFERENCE_MATIERE_COMPLEMENT As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a standalone table: the name is set first, then the columns are created between
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FACTURES_LIGNE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, but takes CaseSensitive, Locale and
        ''' Namespace only where they differ from that table's DataSet, so otherwise the defaults of
        ''' whichever DataSet this table joins apply. table.DataSet must not be Nothing, or the
        ''' comparisons throw NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' No columns are created in this constructor, so the column fields stay Nothing unless
            ' InitVars is called later.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they have no
            ' DataSet-level counterpart.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization rebuilds the columns in the base class, and InitVars then
        ''' reattaches the typed column fields to them by name.
        ''' </summary>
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
        Public ReadOnly Property NUMERO_DE_LIGNEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUMERO_DE_LIGNE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAUX_REMISEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAUX_REMISE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MONTANT_REMISEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTANT_REMISE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_REMISEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_REMISE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESIGNATION_COMPLEMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESIGNATION_COMPLEMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REFERENCE_MATIERE_COMPLEMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREFERENCE_MATIERE_COMPLEMENT
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides this shortcut to Rows.Count from designers and property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) yields the typed row; an index outside 0 to Count - 1
        ''' throws from the Rows collection, and a row of another type throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FACTURES_LIGNERow
            Get
                Return CType(Me.Rows(index),FACTURES_LIGNERow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events mirror the base DataTable row events and are raised from the
        ''' OnRow... overrides below with the row already cast to FACTURES_LIGNERow.
        ''' </summary>
        Public Event FACTURES_LIGNERowChanging As FACTURES_LIGNERowChangeEventHandler
        
        Public Event FACTURES_LIGNERowChanged As FACTURES_LIGNERowChangeEventHandler
        
        Public Event FACTURES_LIGNERowDeleting As FACTURES_LIGNERowChangeEventHandler
        
        Public Event FACTURES_LIGNERowDeleted As FACTURES_LIGNERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFACTURES_LIGNERow(ByVal row As FACTURES_LIGNERow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a new row in one call, with the invoice number taken from the
        ''' given parent row rather than passed directly. The array order must match the column
        ''' order set in InitClass, because ItemArray assigns by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFACTURES_LIGNERow(ByVal parentFACTURESRowByFACTURES_FACTURES_LIGNE As FACTURESRow, ByVal NUMERO_DE_LIGNE As Integer, ByVal TAUX_REMISE As Double, ByVal MONTANT_REMISE As Double, ByVal CODE_REMISE As String, ByVal DESIGNATION_COMPLEMENT As String, ByVal REFERENCE_MATIERE_COMPLEMENT As String) As FACTURES_LIGNERow
            Dim rowFACTURES_LIGNERow As FACTURES_LIGNERow = CType(Me.NewRow,FACTURES_LIGNERow)
            ' The first slot is NUMERO_DE_FACTURE and starts as Nothing; it is filled only when a
            ' parent row is supplied.
            Dim columnValuesArray() As Object = New Object() {Nothing, NUMERO_DE_LIGNE, TAUX_REMISE, MONTANT_REMISE, CODE_REMISE, DESIGNATION_COMPLEMENT, REFERENCE_MATIERE_COMPLEMENT}
            If (Not (parentFACTURESRowByFACTURES_FACTURES_LIGNE) Is Nothing) Then
                ' The parent's value at column index 34 becomes this row's NUMERO_DE_FACTURE,
                ' which links the line to the parent row through the FACTURES_FACTURES_LIGNE
                ' relation.
                columnValuesArray(0) = parentFACTURESRowByFACTURES_FACTURES_LIGNE(34)
            End If
            ' Setting ItemArray applies type conversion and the MaxLength limits, so for example a
            ' CODE_REMISE of four characters throws here, before the row is added. A Nothing slot
            ' leaves that column at its default value.
            rowFACTURES_LIGNERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFACTURES_LIGNERow)
            Return rowFACTURES_LIGNERow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields each row as a DataRow that callers
        ''' cast to FACTURES_LIGNERow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance from CreateInstance, and InitVars
        ''' then points the column fields at the clone's own columns so that its typed accessors
        ''' don't refer to other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FACTURES_LIGNEDataTable = CType(MyBase.Clone,FACTURES_LIGNEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning this class instead of a plain DataTable keeps the typed members available on
        ''' tables produced by Clone and Copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FACTURES_LIGNEDataTable
        End Function
        
        ''' <summary>
        ''' Looks up each column by name; a missing name leaves that field Nothing, and the typed
        ''' column property then returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNUMERO_DE_FACTURE = MyBase.Columns("NUMERO_DE_FACTURE")
            Me.columnNUMERO_DE_LIGNE = MyBase.Columns("NUMERO_DE_LIGNE")
            Me.columnTAUX_REMISE = MyBase.Columns("TAUX_REMISE")
            Me.columnMONTANT_REMISE = MyBase.Columns("MONTANT_REMISE")
            Me.columnCODE_REMISE = MyBase.Columns("CODE_REMISE")
            Me.columnDESIGNATION_COMPLEMENT = MyBase.Columns("DESIGNATION_COMPLEMENT")
            Me.columnREFERENCE_MATIERE_COMPLEMENT = MyBase.Columns("REFERENCE_MATIERE_COMPLEMENT")
        End Sub
        
        ''' <summary>
        ''' Creates the seven columns in a fixed order, which is the order AddFACTURES_LIGNERow's
        ''' value array relies on. MappingType.Element writes each column as a child element in XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNUMERO_DE_FACTURE = New Global.System.Data.DataColumn("NUMERO_DE_FACTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DE_FACTURE)
            Me.columnNUMERO_DE_LIGNE = New Global.System.Data.DataColumn("NUMERO_DE_LIGNE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMERO_DE_LIGNE)
            Me.columnTAUX_REMISE = New Global.System.Data.DataColumn("TAUX_REMISE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAUX_REMISE)
            Me.columnMONTANT_REMISE = New Global.System.Data.DataColumn("MONTANT_REMISE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTANT_REMISE)
            Me.columnCODE_REMISE = New Global.System.Data.DataColumn("CODE_REMISE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_REMISE)
            Me.columnDESIGNATION_COMPLEMENT = New Global.System.Data.DataColumn("DESIGNATION_COMPLEMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESIGNATION_COMPLEMENT)
            Me.columnREFERENCE_MATIERE_COMPLEMENT = New Global.System.Data.DataColumn("REFERENCE_MATIERE_COMPLEMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFERENCE_MATIERE_COMPLEMENT)
            ' Every column rejects DBNull. The string columns are capped at 8 (NUMERO_DE_FACTURE),
            ' 3 (CODE_REMISE), 99 (DESIGNATION_COMPLEMENT) and 1 (REFERENCE_MATIERE_COMPLEMENT)
            ' characters; a longer value throws ArgumentException on assignment.
            Me.columnNUMERO_DE_FACTURE.AllowDBNull = false
            Me.columnNUMERO_DE_FACTURE.MaxLength = 8
            Me.columnNUMERO_DE_LIGNE.AllowDBNull = false
            Me.columnTAUX_REMISE.AllowDBNull = false
            Me.columnMONTANT_REMISE.AllowDBNull = false
            Me.columnCODE_REMISE.AllowDBNull = false
            Me.columnCODE_REMISE.MaxLength = 3
            Me.columnDESIGNATION_COMPLEMENT.AllowDBNull = false
            Me.columnDESIGNATION_COMPLEMENT.MaxLength = 99
            Me.columnREFERENCE_MATIERE_COMPLEMENT.AllowDBNull = false
            Me.columnREFERENCE_MATIERE_COMPLEMENT.MaxLength = 1
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that is not yet in Rows; it joins the table only after
        ''' AddFACTURES_LIGNERow(row) is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFACTURES_LIGNERow() As FACTURES_LIGNERow
            Return CType(Me.NewRow,FACTURES_LIGNERow)
        End Function
        
        ''' <summary>
        ''' DataTable.NewRow calls this factory, which is what makes every new row a
        ''' FACTURES_LIGNERow and keeps the casts in this class valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FACTURES_LIGNERow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to create, for example when it builds row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FACTURES_LIGNERow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers are notified before the
        ''' typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checking the event's backing field skips building the typed event arguments when
            ' nobody has subscribed; e.Action is passed through unchanged.
            If (Not (Me.FACTURES_LIGNERowChangedEvent) Is Nothing) Then
                RaiseEvent FACTURES_LIGNERowChanged(Me, New FACTURES_LIGNERowChangeEvent(CType(e.Row,FACTURES_LIGNERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FACTURES_LIGNERowChangingEvent) Is Nothing) Then
                RaiseEvent FACTURES_LIGNERowChanging(Me, New FACTURES_LIGNERowChangeEvent(CType(e.Row,FACTURES_LIGNERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FACTURES_LIGNERowDeletedEvent) Is Nothing) Then
                RaiseEvent FACTURES_LIGNERowDeleted(Me, New FACTURES_LIGNERowChangeEvent(CType(e.Row,FACTURES_LIGNERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FACTURES_LIGNERowDeletingEvent) Is Nothing) Then
                RaiseEvent FACTURES_LIGNERowDeleting(Me, New FACTURES_LIGNERowChangeEvent(CType(e.Row,FACTURES_LIGNERow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table altogether instead of marking it Deleted, so
        ''' the removal is not kept as a pending change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFACTURES_LIGNERow(ByVal row As FACTURES_LIGNERow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works the same way as the DOSSIERS8 schema provider, but the tableTypeName attribute is
        ''' fixed to FACTURES_LIGNEDataTable.
        ''' </summary>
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
            attribute2.FixedValue = "FACTURES_LIGNEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison keeps one copy of the dataset schema in xs even when several tables
            ' ask for it.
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
                            
                            ' Stops at the first differing byte, or when s1 reaches its end.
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
            ' Added only when no byte-identical schema was found for the target namespace.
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
    Partial Public Class PRODUITSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds a standalone PRODUITS table, with its columns created between BeginInit and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PRODUITS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes CaseSensitive, Locale and Namespace only where the source table differs from its
        ''' DataSet, and always copies Prefix and MinimumCapacity; table.DataSet must not be
        ''' Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' After the base class restores the columns from serialized data, InitVars rebinds the
        ''' typed column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached CODE column reference that InitVars sets; it is Nothing until
        ''' InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CRITERE_DE_GROUPEMENT_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRITERE_DE_GROUPEMENT_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CRITERE_DE_GROUPEMENT_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRITERE_DE_GROUPEMENT_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CRITERE_DE_GROUPEMENT_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRITERE_DE_GROUPEMENT_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PRODUITSRow
            Get
                Return CType(Me.Rows(index),PRODUITSRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row-change events, declared with the PRODUITS row type.
        ''' </summary>
        Public Event PRODUITSRowChanging As PRODUITSRowChangeEventHandler
        
        Public Event PRODUITSRowChanged As PRODUITSRowChangeEventHandler
        
        Public Event PRODUITSRowDeleting As PRODUITSRowChangeEventHandler
        
        Public Event PRODUITSRowDeleted As PRODUITSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPRODUITSRow(ByVal row As PRODUITSRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The five values are assigned by position in the order CODE, the three grouping criteria,
        ''' then LIBELLE; there is no parent-row argument because this table takes none here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPRODUITSRow(ByVal CODE As String, ByVal CRITERE_DE_GROUPEMENT_1 As String, ByVal CRITERE_DE_GROUPEMENT_2 As String, ByVal CRITERE_DE_GROUPEMENT_3 As String, ByVal LIBELLE As String) As PRODUITSRow
            Dim rowPRODUITSRow As PRODUITSRow = CType(Me.NewRow,PRODUITSRow)
            ' Column constraints are checked as the values are assigned and when the row is added,
            ' so invalid input throws before or during Rows.Add.
            Dim columnValuesArray() As Object = New Object() {CODE, CRITERE_DE_GROUPEMENT_1, CRITERE_DE_GROUPEMENT_2, CRITERE_DE_GROUPEMENT_3, LIBELLE}
            rowPRODUITSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPRODUITSRow)
            Return rowPRODUITSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinds the column fields to the clone's own columns after the base Clone has copied the
        ''' schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PRODUITSDataTable = CType(MyBase.Clone,PRODUITSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PRODUITSDataTable
        End Function
        
        ''' <summary>
        ''' A name not found in Columns leaves the matching field Nothing rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnCRITERE_DE_GROUPEMENT_1 = MyBase.Columns("CRITERE_DE_GROUPEMENT_1")
            Me.columnCRITERE_DE_GROUPEMENT_2 = MyBase.Columns("CRITERE_DE_GROUPEMENT_2")
            Me.columnCRITERE_DE_GROUPEMENT_3 = MyBase.Columns("CRITERE_DE_GROUPEMENT_3")
            Me.columnLIBELLE = MyBase.Columns("LIBELLE")
        End Sub
        
    End Class
    
End Class
