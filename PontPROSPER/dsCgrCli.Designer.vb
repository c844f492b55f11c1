'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dsCgrCli
    Inherits Global.System.Data.DataSet
    
    Private tableCGRCLI As CGRCLIDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property CGRCLI() As CGRCLIDataTable
        Get
            Return Me.tableCGRCLI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsCgrCli = CType(MyBase.Clone,dsCgrCli)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tableCGRCLI = CType(MyBase.Tables("CGRCLI"),CGRCLIDataTable)
        If (Not (Me.tableCGRCLI) Is Nothing) Then
            Me.tableCGRCLI.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsCgrCli"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsCgrCli.xsd"
        Me.EnforceConstraints = true
        Me.tableCGRCLI = New CGRCLIDataTable()
        MyBase.Tables.Add(Me.tableCGRCLI)
    End Sub
    
    Public Delegate Sub CGRCLIRowChangeEventHandler(ByVal sender As Object, ByVal e As CGRCLIRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class CGRCLIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNUM_CRITERE As Global.System.Data.DataColumn
        
        Private columnCODE_DE_REGROUPEMENT As Global.System.Data.DataColumn
        
        Private columnLIBELLE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CGRCLI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NUM_CRITEREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_CRITERE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODE_DE_REGROUPEMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE_DE_REGROUPEMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIBELLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIBELLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CGRCLIRow
            Get
                Return CType(Me.Rows(index),CGRCLIRow)
            End Get
        End Property
        
        Public Event CGRCLIRowChanging As CGRCLIRowChangeEventHandler
        
        Public Event CGRCLIRowChanged As CGRCLIRowChangeEventHandler
        
        Public Event CGRCLIRowDeleting As CGRCLIRowChangeEventHandler
        
        Public Event CGRCLIRowDeleted As CGRCLIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCGRCLIRow(ByVal row As CGRCLIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCGRCLIRow(ByVal NUM_CRITERE As String, ByVal CODE_DE_REGROUPEMENT As String, ByVal LIBELLE As String) As CGRCLIRow
            Dim rowCGRCLIRow As CGRCLIRow = CType(Me.NewRow,CGRCLIRow)
            Dim columnValuesArray() As Object = New Object() {NUM_CRITERE, CODE_DE_REGROUPEMENT, LIBELLE}
            rowCGRCLIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCGRCLIRow)
            Return rowCGRCLIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CGRCLIDataTable = CType(MyBase.Clone,CGRCLIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CGRCLIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNUM_CRITERE = MyBase.Columns("NUM_CRITERE")
            Me.columnCODE_DE_REGROUPEMENT = MyBase.Columns("CODE_DE_REGROUPEMENT")
            Me.columnLIBELLE = MyBase.Columns("LIBELLE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNUM_CRITERE = New Global.System.Data.DataColumn("NUM_CRITERE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_CRITERE)
            Me.columnCODE_DE_REGROUPEMENT = New Global.System.Data.DataColumn("CODE_DE_REGROUPEMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE_DE_REGROUPEMENT)
            Me.columnLIBELLE = New Global.System.Data.DataColumn("LIBELLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIBELLE)
            Me.columnNUM_CRITERE.AllowDBNull = false
            Me.columnNUM_CRITERE.MaxLength = 1
            Me.columnCODE_DE_REGROUPEMENT.MaxLength = 2
            Me.columnLIBELLE.AllowDBNull = false
            Me.columnLIBELLE.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCGRCLIRow() As CGRCLIRow
            Return CType(Me.NewRow,CGRCLIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CGRCLIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CGRCLIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CGRCLIRowChanged(Me, New CGRCLIRowChangeEvent(CType(e.Row,CGRCLIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CGRCLIRowChanging(Me, New CGRCLIRowChangeEvent(CType(e.Row,CGRCLIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CGRCLIRowDeleted(Me, New CGRCLIRowChangeEvent(CType(e.Row,CGRCLIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CGRCLIRowDeleting(Me, New CGRCLIRowChangeEvent(CType(e.Row,CGRCLIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCGRCLIRow(ByVal row As CGRCLIRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CGRCLIRow
        Inherits Global.System.Data.DataRow
        
        Private tableCGRCLI As CGRCLIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCGRCLI = CType(Me.Table,CGRCLIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_CRITERE() As String
            Get
                Return CType(Me(Me.tableCGRCLI.NUM_CRITEREColumn),String)
            End Get
            Set
                Me(Me.tableCGRCLI.NUM_CRITEREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_DE_REGROUPEMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCGRCLI.CODE_DE_REGROUPEMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CODE_DE_REGROUPEMENT' dans la table 'CGRCLI' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCGRCLI.CODE_DE_REGROUPEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE() As String
            Get
                Return CType(Me(Me.tableCGRCLI.LIBELLEColumn),String)
            End Get
            Set
                Me(Me.tableCGRCLI.LIBELLEColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class CGRCLIRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CGRCLIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CGRCLIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CGRCLIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
