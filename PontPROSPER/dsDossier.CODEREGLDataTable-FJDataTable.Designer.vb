Option Strict Off
Option Explicit On

Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CODEREGLDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCODE_REGLEMENT}, true))
            Me.columnCODE_REGLEMENT.AllowDBNull = false
            Me.columnCODE_REGLEMENT.Unique = true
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCODEREGLRow() As CODEREGLRow
            Return CType(Me.NewRow,CODEREGLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CODEREGLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CODEREGLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CODEREGLRowChangedEvent) Is Nothing) Then
                RaiseEvent CODEREGLRowChanged(Me, New CODEREGLRowChangeEvent(CType(e.Row,CODEREGLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CODEREGLRowChangingEvent) Is Nothing) Then
                RaiseEvent CODEREGLRowChanging(Me, New CODEREGLRowChangeEvent(CType(e.Row,CODEREGLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CODEREGLRowDeletedEvent) Is Nothing) Then
                RaiseEvent CODEREGLRowDeleted(Me, New CODEREGLRowChangeEvent(CType(e.Row,CODEREGLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CODEREGLRowDeletingEvent) Is Nothing) Then
                RaiseEvent CODEREGLRowDeleting(Me, New CODEREGLRowChangeEvent(CType(e.Row,CODEREGLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCODEREGLRow(ByVal row As CODEREGLRow)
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
            attribute2.FixedValue = "CODEREGLDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FJDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCODE_OPERATION As Global.System.Data.DataColumn
        
        Private columnCODE_PERSONNEL As Global.System.Data.DataColumn
        
        Private columnCODE_POSTE As Global.System.Data.DataColumn
        
        Private columnCODE_SECTION As Global.System.Data.DataColumn
        
        Private columnDOSSIER As Global.System.Data.DataColumn
        
        Private columnHEURE_DE_DEBUT As Global.System.Data.DataColumn
        
        Private columnHEURE_DE_FIN As Global.System.Data.DataColumn
        
        Private columnJOUR As Global.System.Data.DataColumn
        
        Private columnPU_MATIERE As Global.System.Data.DataColumn
        
        Private columnQUANTITE As Global.System.Data.DataColumn
        
        Private columnREFECTION As Global.System.Data.DataColumn
        
        Private columnSUITE As Global.System.Data.DataColumn
        
        Private columnSUPPLEMENT_CLIENT As Global.System.Data.DataColumn
        
        Private columnTAUX_HORAIRE_SECTION As Global.System.Data.DataColumn
        
        Private columnTEMPS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FJ"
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
        Public ReadOnly Property CODE_OPERATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_OPERATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_PERSONNELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_PERSONNEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_POSTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_POSTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_SECTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_SECTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOSSIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOSSIER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEURE_DE_DEBUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEURE_DE_DEBUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEURE_DE_FINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEURE_DE_FIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JOURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PU_MATIEREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPU_MATIERE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REFECTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREFECTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUPPLEMENT_CLIENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUPPLEMENT_CLIENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAUX_HORAIRE_SECTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAUX_HORAIRE_SECTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEMPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEMPS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FJRow
            Get
                Return CType(Me.Rows(index),FJRow)
            End Get
        End Property
        
        Public Event FJRowChanging As FJRowChangeEventHandler
        
        Public Event FJRowChanged As FJRowChangeEventHandler
        
        Public Event FJRowDeleting As FJRowChangeEventHandler
        
        Public Event FJRowDeleted As FJRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFJRow(ByVal row As FJRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFJRow(ByVal CODE_OPERATION As String, ByVal CODE_PERSONNEL As String, ByVal CODE_POSTE As String, ByVal parentSECTIONSRowBySECTIONS_FJ As SECTIONSRow, ByVal parentDOSSIERS8RowByDOSSIERS8_FJ As DOSSIERS8Row, ByVal HEURE_DE_DEBUT As String, ByVal HEURE_DE_FIN As String, ByVal JOUR As String, ByVal PU_MATIERE As Double, ByVal QUANTITE As Integer, ByVal REFECTION As Boolean, ByVal SUITE As Boolean, ByVal SUPPLEMENT_CLIENT As Boolean, ByVal TAUX_HORAIRE_SECTION As Double, ByVal TEMPS As Double) As FJRow
            Dim rowFJRow As FJRow = CType(Me.NewRow,FJRow)
            Dim columnValuesArray() As Object = New Object() {CODE_OPERATION, CODE_PERSONNEL, CODE_POSTE, Nothing, Nothing, HEURE_DE_DEBUT, HEURE_DE_FIN, JOUR, PU_MATIERE, QUANTITE, REFECTION, SUITE, SUPPLEMENT_CLIENT, TAUX_HORAIRE_SECTION, TEMPS}
            If (Not (parentSECTIONSRowBySECTIONS_FJ) Is Nothing) Then
                columnValuesArray(3) = parentSECTIONSRowBySECTIONS_FJ(0)
            End If
            If (Not (parentDOSSIERS8RowByDOSSIERS8_FJ) Is Nothing) Then
                columnValuesArray(4) = parentDOSSIERS8RowByDOSSIERS8_FJ(20)
            End If
            rowFJRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFJRow)
            Return rowFJRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FJDataTable = CType(MyBase.Clone,FJDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FJDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCODE_OPERATION = MyBase.Columns("CODE_OPERATION")
            Me.columnCODE_PERSONNEL = MyBase.Columns("CODE_PERSONNEL")
            Me.columnCODE_POSTE = MyBase.Columns("CODE_POSTE")
            Me.columnCODE_SECTION = MyBase.Columns("CODE_SECTION")
            Me.columnDOSSIER = MyBase.Columns("DOSSIER")
            Me.columnHEURE_DE_DEBUT = MyBase.Columns("HEURE_DE_DEBUT")
            Me.columnHEURE_DE_FIN = MyBase.Columns("HEURE_DE_FIN")
            Me.columnJOUR = MyBase.Columns("JOUR")
            Me.columnPU_MATIERE = MyBase.Columns("PU_MATIERE")
            Me.columnQUANTITE = MyBase.Columns("QUANTITE")
            Me.columnREFECTION = MyBase.Columns("REFECTION")
            Me.columnSUITE = MyBase.Columns("SUITE")
            Me.columnSUPPLEMENT_CLIENT = MyBase.Columns("SUPPLEMENT_CLIENT")
            Me.columnTAUX_HORAIRE_SECTION = MyBase.Columns("TAUX_HORAIRE_SECTION")
            Me.columnTEMPS = MyBase.Columns("TEMPS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCODE_OPERATION = New Global.System.Data.DataColumn("CODE_OPERATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_OPERATION)
            Me.columnCODE_PERSONNEL = New Global.System.Data.DataColumn("CODE_PERSONNEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_PERSONNEL)
            Me.columnCODE_POSTE = New Global.System.Data.DataColumn("CODE_POSTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_POSTE)
            Me.columnCODE_SECTION = New Global.System.Data.DataColumn("CODE_SECTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_SECTION)
            Me.columnDOSSIER = New Global.System.Data.DataColumn("DOSSIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOSSIER)
            Me.columnHEURE_DE_DEBUT = New Global.System.Data.DataColumn("HEURE_DE_DEBUT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEURE_DE_DEBUT)
            Me.columnHEURE_DE_FIN = New Global.System.Data.DataColumn("HEURE_DE_FIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEURE_DE_FIN)
            Me.columnJOUR = New Global.System.Data.DataColumn("JOUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOUR)
            Me.columnPU_MATIERE = New Global.System.Data.DataColumn("PU_MATIERE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPU_MATIERE)
            Me.columnQUANTITE = New Global.System.Data.DataColumn("QUANTITE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITE)
            Me.columnREFECTION = New Global.System.Data.DataColumn("REFECTION", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFECTION)
            Me.columnSUITE = New Global.System.Data.DataColumn("SUITE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUITE)
            Me.columnSUPPLEMENT_CLIENT = New Global.System.Data.DataColumn("SUPPLEMENT_CLIENT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUPPLEMENT_CLIENT)
            Me.columnTAUX_HORAIRE_SECTION = New Global.System.Data.DataColumn("TAUX_HORAIRE_SECTION", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAUX_HORAIRE_SECTION)
            Me.columnTEMPS = New Global.System.Data.DataColumn("TEMPS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEMPS)
            Me.columnCODE_OPERATION.AllowDBNull = false
            Me.columnCODE_OPERATION.MaxLength = 5
            Me.columnCODE_PERSONNEL.AllowDBNull = false
            Me.columnCODE_PERSONNEL.MaxLength = 5
            Me.columnCODE_POSTE.AllowDBNull = false
            Me.columnCODE_POSTE.MaxLength = 2
            Me.columnCODE_SECTION.AllowDBNull = false
            Me.columnCODE_SECTION.MaxLength = 4
            Me.columnDOSSIER.AllowDBNull = false
            Me.columnDOSSIER.MaxLength = 8
            Me.columnHEURE_DE_DEBUT.AllowDBNull = false
            Me.columnHEURE_DE_DEBUT.MaxLength = 5
            Me.columnHEURE_DE_FIN.AllowDBNull = false
            Me.columnHEURE_DE_FIN.MaxLength = 5
            Me.columnJOUR.AllowDBNull = false
            Me.columnJOUR.MaxLength = 10
            Me.columnPU_MATIERE.AllowDBNull = false
            Me.columnQUANTITE.AllowDBNull = false
            Me.columnREFECTION.AllowDBNull = false
            Me.columnSUITE.AllowDBNull = false
            Me.columnSUPPLEMENT_CLIENT.AllowDBNull = false
            Me.columnTAUX_HORAIRE_SECTION.AllowDBNull = false
            Me.columnTEMPS.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFJRow() As FJRow
            Return CType(Me.NewRow,FJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FJRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FJRowChangedEvent) Is Nothing) Then
                RaiseEvent FJRowChanged(Me, New FJRowChangeEvent(CType(e.Row,FJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FJRowChangingEvent) Is Nothing) Then
                RaiseEvent FJRowChanging(Me, New FJRowChangeEvent(CType(e.Row,FJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FJRowDeletedEvent) Is Nothing) Then
                RaiseEvent FJRowDeleted(Me, New FJRowChangeEvent(CType(e.Row,FJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FJRowDeletingEvent) Is Nothing) Then
                RaiseEvent FJRowDeleting(Me, New FJRowChangeEvent(CType(e.Row,FJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFJRow(ByVal row As FJRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
