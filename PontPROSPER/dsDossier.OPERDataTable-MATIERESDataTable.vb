' Defines typed ADO.NET tables nested in the dsDossier DataSet (OPER, SECTIONS and MATIERES), each
' a DataTable subclass with fixed columns and typed rows. A table's constructor sets its name and
' builds its columns in InitClass, between BeginInit and EndInit, and keeps a reference to each
' column in a private field. When a table is deserialized or cloned, its columns come from the
' base class, so InitVars must run to point those fields at them again. NewRowFromBuilder makes
' the base class create typed rows, the On* overrides turn base row events into typed events, and
' GetTypedTableSchema provides the XML schema used when a table is serialized on its own.
Option Strict Off
Option Explicit On

Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OPERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the OPER columns in a fixed order, and that order sets each value's position in a
        ''' row's ItemArray. String columns get a MaxLength. QUANTITE is Integer,
        ''' TEMPS_OU_QUANTITE_STANDARD is Double and UNITE is Short, so setting one of them to text
        ''' that does not convert fails on assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODE_OPERATION = New Global.System.Data.DataColumn("CODE_OPERATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_OPERATION)
            Me.columnCODE_SECTION = New Global.System.Data.DataColumn("CODE_SECTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_SECTION)
            Me.columnFIXE_VARIABLE = New Global.System.Data.DataColumn("FIXE_VARIABLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIXE_VARIABLE)
            Me.columnLIBELLE = New Global.System.Data.DataColumn("LIBELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE)
            Me.columnMAGASIN = New Global.System.Data.DataColumn("MAGASIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAGASIN)
            Me.columnQUANTITE = New Global.System.Data.DataColumn("QUANTITE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITE)
            Me.columnTEMPS_OU_QUANTITE_STANDARD = New Global.System.Data.DataColumn("TEMPS_OU_QUANTITE_STANDARD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMPS_OU_QUANTITE_STANDARD)
            Me.columnUNITE = New Global.System.Data.DataColumn("UNITE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNITE)
            Me.columnCRITERE_DE_GROUPEMENT_1 = New Global.System.Data.DataColumn("CRITERE_DE_GROUPEMENT_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRITERE_DE_GROUPEMENT_1)
            Me.columnCRITERE_DE_GROUPEMENT_2 = New Global.System.Data.DataColumn("CRITERE_DE_GROUPEMENT_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRITERE_DE_GROUPEMENT_2)
            Me.columnCRITERE_DE_GROUPEMENT_3 = New Global.System.Data.DataColumn("CRITERE_DE_GROUPEMENT_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRITERE_DE_GROUPEMENT_3)
            Me.columnREFERENCE_MATIERE = New Global.System.Data.DataColumn("REFERENCE_MATIERE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFERENCE_MATIERE)
            ' Every OPER column refuses DBNull, so a row added with any field left unset is
            ' rejected. MaxLength is checked on assignment: for example, a 31-character LIBELLE
            ' exceeds the limit of 30 and throws, and a 6-character CODE_OPERATION exceeds 5.
            Me.columnCODE_OPERATION.AllowDBNull = false
            Me.columnCODE_OPERATION.MaxLength = 5
            Me.columnCODE_SECTION.AllowDBNull = false
            Me.columnCODE_SECTION.MaxLength = 4
            Me.columnFIXE_VARIABLE.AllowDBNull = false
            Me.columnFIXE_VARIABLE.MaxLength = 1
            Me.columnLIBELLE.AllowDBNull = false
            Me.columnLIBELLE.MaxLength = 30
            Me.columnMAGASIN.AllowDBNull = false
            Me.columnMAGASIN.MaxLength = 4
            Me.columnQUANTITE.AllowDBNull = false
            Me.columnTEMPS_OU_QUANTITE_STANDARD.AllowDBNull = false
            Me.columnUNITE.AllowDBNull = false
            Me.columnCRITERE_DE_GROUPEMENT_1.AllowDBNull = false
            Me.columnCRITERE_DE_GROUPEMENT_1.MaxLength = 1
            Me.columnCRITERE_DE_GROUPEMENT_2.AllowDBNull = false
            Me.columnCRITERE_DE_GROUPEMENT_2.MaxLength = 1
            Me.columnCRITERE_DE_GROUPEMENT_3.AllowDBNull = false
            Me.columnCRITERE_DE_GROUPEMENT_3.MaxLength = 1
            Me.columnREFERENCE_MATIERE.AllowDBNull = false
            Me.columnREFERENCE_MATIERE.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a new OPERRow that is not yet in the table. The caller fills every column and
        ''' then adds it, because all columns are non-nullable. The cast works because
        ''' NewRowFromBuilder below always builds an OPERRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOPERRow() As OPERRow
            Return CType(Me.NewRow,OPERRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this factory for NewRow and when loading rows, so every row in this
        ''' table is an OPERRow and the casts elsewhere in the class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OPERRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table uses, in step with
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OPERRow)
        End Function
        
        ''' <summary>
        ''' Calls the base handler first so the untyped RowChanged subscribers run, then raises the
        ''' typed event only when something has subscribed. The backing field is Nothing when there
        ''' are none, which also avoids building an event object for nobody.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OPERRowChangedEvent) Is Nothing) Then
                RaiseEvent OPERRowChanged(Me, New OPERRowChangeEvent(CType(e.Row,OPERRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, but it runs before the change is committed. An exception
        ''' thrown by a typed handler therefore stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OPERRowChangingEvent) Is Nothing) Then
                RaiseEvent OPERRowChanging(Me, New OPERRowChangeEvent(CType(e.Row,OPERRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raises the typed OPERRowDeleted event after the base handling, with the row and the
        ''' action taken from the base event arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OPERRowDeletedEvent) Is Nothing) Then
                RaiseEvent OPERRowDeleted(Me, New OPERRowChangeEvent(CType(e.Row,OPERRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raises the typed OPERRowDeleting event before the deletion completes, after the base
        ''' subscribers have run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OPERRowDeletingEvent) Is Nothing) Then
                RaiseEvent OPERRowDeleting(Me, New OPERRowChangeEvent(CType(e.Row,OPERRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, rather than leaving it in the table
        ''' with the Deleted state as Delete does. After this, no pending deletion of the row is
        ''' left in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOPERRow(ByVal row As OPERRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table as a standalone object. The type holds a
        ''' sequence of any XML Schema elements followed by one diffgram element, plus fixed
        ''' attributes that identify the dataset namespace and the table class. As a side effect, it
        ''' makes sure the whole dsDossier schema is in xs, adding it only when no matching copy is
        ''' found.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsDossier = New dsDossier
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means any number of inline schema
            ' elements, including none. Lax processing validates them only when a schema for them
            ' is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element,
            ' which carries the row data.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed "namespace" attribute uses a fresh dsDossier's Namespace, so the type is
            ' bound to the dataset's configured namespace and not to any particular instance.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OPERDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full dataset schema is what a reader needs to rebuild the table, and it is what
            ' is checked against xs below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this target namespace, each one is written out and
            ' compared byte by byte with dsSchema. On a match the method returns without adding,
            ' so a repeated call does not register the same schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written only once and then reused for every candidate. Only s2 is
                    ' rewritten inside the loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write stops bytes left over from a longer
                        ' previous candidate from skewing the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot be equal, so those candidates skip
                        ' the byte loop. For example, lengths 900 and 905 go straight to the next
                        ' schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together and the loop stops at the end of s1 or
                            ' at the first byte pair that differs. The loop body is empty because
                            ' ReadByte does the advancing.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and the table type is
                            ' returned at once. The Finally block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early return, on normal completion and on an exception thrown
                    ' while writing a schema, so neither memory stream is left open.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched, so the dataset schema
            ' is registered before the type is returned.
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
    Public Class SECTIONSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These fields cache the SECTIONS columns for the typed properties and for row access.
        ''' InitClass sets them on normal construction and InitVars sets them again after
        ''' deserialization or Clone; until then they are Nothing.
        ''' </summary>
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnLIBELLE As Global.System.Data.DataColumn
        
        Private columnMARGE As Global.System.Data.DataColumn
        
        Private columnPRODAUX As Global.System.Data.DataColumn
        
        Private columnTAUXATELIER As Global.System.Data.DataColumn
        
        Private columnTAUXHOR As Global.System.Data.DataColumn
        
        Private columnDOSSIER_VOLUPLAN As Global.System.Data.DataColumn
        
        Private columnFICHIER_VOLUPLAN As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name first, then builds the columns inside BeginInit and EndInit so that
        ''' the column setup runs in the table's initialization mode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SECTIONS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without building any columns, so the
        ''' column fields stay Nothing until InitVars runs. The source table must belong to a
        ''' DataSet, because table.DataSet is dereferenced without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when the source table overrides its
            ' DataSet. Otherwise they stay unset, so the new table follows the DataSet it ends up
            ' in, as DataTable does for these properties.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings, so two equal cultures held in
            ' different objects count as the same.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their values, unlike the three
            ' inherited settings above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns and rows from the serialized data, and
        ''' InitVars then finds those columns by name to fill the cached fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These read-only properties return the cached DataColumn objects. They can be used in
        ''' Select expressions, bindings or a DataView without typing column names as strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MARGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRODAUXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRODAUX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAUXATELIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAUXATELIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAUXHORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAUXHOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOSSIER_VOLUPLANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOSSIER_VOLUPLAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FICHIER_VOLUPLANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFICHIER_VOLUPLAN
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, which includes rows in the Deleted state. Browsable(false) hides it
        ''' from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer that returns the row at a position as a SECTIONSRow. An index outside 0
        ''' to Count-1 fails inside Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SECTIONSRow
            Get
                Return CType(Me.Rows(index),SECTIONSRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events are raised only from the On* overrides below, each after the
        ''' matching base DataTable event has run.
        ''' </summary>
        Public Event SECTIONSRowChanging As SECTIONSRowChangeEventHandler
        
        Public Event SECTIONSRowChanged As SECTIONSRowChangeEventHandler
        
        Public Event SECTIONSRowDeleting As SECTIONSRowChangeEventHandler
        
        Public Event SECTIONSRowDeleted As SECTIONSRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewSECTIONSRow and must not already belong to a table. Rows.Add
        ''' rejects a row that belongs to another table, and it rejects a row with a DBNull field
        ''' because no column allows one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSECTIONSRow(ByVal row As SECTIONSRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in a single call and returns it, so the caller gets back
        ''' the typed row that is now in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSECTIONSRow(ByVal CODE As String, ByVal LIBELLE As String, ByVal MARGE As Short, ByVal PRODAUX As String, ByVal TAUXATELIER As Double, ByVal TAUXHOR As Double, ByVal DOSSIER_VOLUPLAN As String, ByVal FICHIER_VOLUPLAN As String) As SECTIONSRow
            Dim rowSECTIONSRow As SECTIONSRow = CType(Me.NewRow,SECTIONSRow)
            ' Positions must match the column order in InitClass: 0 CODE, 1 LIBELLE, 2 MARGE, 3
            ' PRODAUX, 4 TAUXATELIER, 5 TAUXHOR, 6 DOSSIER_VOLUPLAN, 7 FICHIER_VOLUPLAN. Swapping
            ' two arguments of the same type is not detected.
            Dim columnValuesArray() As Object = New Object() {CODE, LIBELLE, MARGE, PRODAUX, TAUXATELIER, TAUXHOR, DOSSIER_VOLUPLAN, FICHIER_VOLUPLAN}
            ' Assigning the ItemArray checks the column constraints before the row is added. For
            ' example, a 36-character LIBELLE exceeds MaxLength 35 and throws, so the row never
            ' reaches Rows.
            rowSECTIONSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSECTIONSRow)
            Return rowSECTIONSRow
        End Function
        
        ''' <summary>
        ''' Enumerates the rows as plain objects. A For Each over the table needs a cast or a
        ''' SECTIONSRow loop variable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The clone's fields must refer to its own column objects, not to this table's, so
        ''' InitVars looks them up again by name in the clone's Columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SECTIONSDataTable = CType(MyBase.Clone,SECTIONSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy create their result through this method, which is why the cast
        ''' to SECTIONSDataTable in Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SECTIONSDataTable
        End Function
        
        ''' <summary>
        ''' Looks each column up by its exact name. A name missing from Columns leaves its field,
        ''' and so its Column property, set to Nothing with no error raised here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnLIBELLE = MyBase.Columns("LIBELLE")
            Me.columnMARGE = MyBase.Columns("MARGE")
            Me.columnPRODAUX = MyBase.Columns("PRODAUX")
            Me.columnTAUXATELIER = MyBase.Columns("TAUXATELIER")
            Me.columnTAUXHOR = MyBase.Columns("TAUXHOR")
            Me.columnDOSSIER_VOLUPLAN = MyBase.Columns("DOSSIER_VOLUPLAN")
            Me.columnFICHIER_VOLUPLAN = MyBase.Columns("FICHIER_VOLUPLAN")
        End Sub
        
        ''' <summary>
        ''' Builds the eight SECTIONS columns in the order that AddSECTIONSRow relies on. MARGE is
        ''' Short, and TAUXATELIER and TAUXHOR are Double. The other five columns are strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnLIBELLE = New Global.System.Data.DataColumn("LIBELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE)
            Me.columnMARGE = New Global.System.Data.DataColumn("MARGE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARGE)
            Me.columnPRODAUX = New Global.System.Data.DataColumn("PRODAUX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRODAUX)
            Me.columnTAUXATELIER = New Global.System.Data.DataColumn("TAUXATELIER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAUXATELIER)
            Me.columnTAUXHOR = New Global.System.Data.DataColumn("TAUXHOR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAUXHOR)
            Me.columnDOSSIER_VOLUPLAN = New Global.System.Data.DataColumn("DOSSIER_VOLUPLAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOSSIER_VOLUPLAN)
            Me.columnFICHIER_VOLUPLAN = New Global.System.Data.DataColumn("FICHIER_VOLUPLAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFICHIER_VOLUPLAN)
            ' Every column is required. The string limits are 4 for CODE, 35 for LIBELLE, 1 for
            ' PRODAUX and 255 for each of DOSSIER_VOLUPLAN and FICHIER_VOLUPLAN. The numeric
            ' columns are limited only by their types.
            Me.columnCODE.AllowDBNull = false
            Me.columnCODE.MaxLength = 4
            Me.columnLIBELLE.AllowDBNull = false
            Me.columnLIBELLE.MaxLength = 35
            Me.columnMARGE.AllowDBNull = false
            Me.columnPRODAUX.AllowDBNull = false
            Me.columnPRODAUX.MaxLength = 1
            Me.columnTAUXATELIER.AllowDBNull = false
            Me.columnTAUXHOR.AllowDBNull = false
            Me.columnDOSSIER_VOLUPLAN.AllowDBNull = false
            Me.columnDOSSIER_VOLUPLAN.MaxLength = 255
            Me.columnFICHIER_VOLUPLAN.AllowDBNull = false
            Me.columnFICHIER_VOLUPLAN.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Returns a new SECTIONSRow that is not yet in the table. Fill every column before passing
        ''' it to AddSECTIONSRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSECTIONSRow() As SECTIONSRow
            Return CType(Me.NewRow,SECTIONSRow)
        End Function
        
        ''' <summary>
        ''' Lets the base NewRow and the load paths create SECTIONSRow instances. The casts in Item,
        ''' the events and NewSECTIONSRow depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SECTIONSRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports SECTIONSRow as the row class, in step with NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SECTIONSRow)
        End Function
        
        ''' <summary>
        ''' Calls the base handler first, then raises the typed event only when it has subscribers,
        ''' wrapping the row and the action taken from the base arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SECTIONSRowChangedEvent) Is Nothing) Then
                RaiseEvent SECTIONSRowChanged(Me, New SECTIONSRowChangeEvent(CType(e.Row,SECTIONSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed, so an exception from a typed handler stops the
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SECTIONSRowChangingEvent) Is Nothing) Then
                RaiseEvent SECTIONSRowChanging(Me, New SECTIONSRowChangeEvent(CType(e.Row,SECTIONSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raises the typed SECTIONSRowDeleted event after the base handling is finished.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SECTIONSRowDeletedEvent) Is Nothing) Then
                RaiseEvent SECTIONSRowDeleted(Me, New SECTIONSRowChangeEvent(CType(e.Row,SECTIONSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raises the typed SECTIONSRowDeleting event after the base subscribers and before the
        ''' deletion completes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SECTIONSRowDeletingEvent) Is Nothing) Then
                RaiseEvent SECTIONSRowDeleting(Me, New SECTIONSRowChangeEvent(CType(e.Row,SECTIONSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the table at once instead of marking it Deleted, so no pending
        ''' deletion of the row is left in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSECTIONSRow(ByVal row As SECTIONSRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works like the OPER version: it builds the same sequence and namespace attribute and
        ''' makes sure the dsDossier schema is in xs at most once. Only the tableTypeName attribute
        ''' differs.
        ''' </summary>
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
            ' Readers use this fixed value to tell which typed table class the serialized element
            ' belongs to.
            attribute2.FixedValue = "SECTIONSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Each schema already registered for the namespace is written out and compared with
            ' the dataset schema. A match returns early without adding a copy.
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
                            
                            ' Both streams advance together until s1 ends or two bytes differ. A
                            ' candidate whose length differs has already been skipped.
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
            ' Registers the dataset schema when no existing entry matched or when the namespace
            ' was not yet in xs.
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
    Partial Public Class MATIERESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Names the table MATIERES before InitClass runs, and brackets the column setup with
        ''' BeginInit and EndInit in the same way as the SECTIONS constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MATIERES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
