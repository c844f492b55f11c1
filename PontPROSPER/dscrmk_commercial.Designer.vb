'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dscrmk_commercial
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_commercial As crmk_commercialDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property crmk_commercial() As crmk_commercialDataTable
        Get
            Return Me.tablecrmk_commercial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_commercial = CType(MyBase.Clone,dscrmk_commercial)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablecrmk_commercial = CType(MyBase.Tables("crmk_commercial"),crmk_commercialDataTable)
        If (Not (Me.tablecrmk_commercial) Is Nothing) Then
            Me.tablecrmk_commercial.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_commercial"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_commercial.xsd"
        Me.EnforceConstraints = true
        Me.tablecrmk_commercial = New crmk_commercialDataTable()
        MyBase.Tables.Add(Me.tablecrmk_commercial)
    End Sub
    
    Public Delegate Sub crmk_commercialRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_commercialRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class crmk_commercialDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_commercial As Global.System.Data.DataColumn
        
        Private columnlib_commercial As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_commercial"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_envColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_env
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_commercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_commercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_commercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_commercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_maj_recordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_maj_record
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_commercialRow
            Get
                Return CType(Me.Rows(index),crmk_commercialRow)
            End Get
        End Property
        
        Public Event crmk_commercialRowChanging As crmk_commercialRowChangeEventHandler
        
        Public Event crmk_commercialRowChanged As crmk_commercialRowChangeEventHandler
        
        Public Event crmk_commercialRowDeleting As crmk_commercialRowChangeEventHandler
        
        Public Event crmk_commercialRowDeleted As crmk_commercialRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_commercialRow(ByVal row As crmk_commercialRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_commercialRow(ByVal id_env As Byte, ByVal cod_commercial As String, ByVal lib_commercial As String, ByVal date_maj_record As Date) As crmk_commercialRow
            Dim rowcrmk_commercialRow As crmk_commercialRow = CType(Me.NewRow,crmk_commercialRow)
            Dim columnValuesArray() As Object = New Object() {id_env, cod_commercial, lib_commercial, date_maj_record}
            rowcrmk_commercialRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_commercialRow)
            Return rowcrmk_commercialRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_commercialDataTable = CType(MyBase.Clone,crmk_commercialDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_commercialDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_commercial = MyBase.Columns("cod_commercial")
            Me.columnlib_commercial = MyBase.Columns("lib_commercial")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_commercial = New Global.System.Data.DataColumn("cod_commercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_commercial)
            Me.columnlib_commercial = New Global.System.Data.DataColumn("lib_commercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_commercial)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnid_env.AllowDBNull = false
            Me.columncod_commercial.AllowDBNull = false
            Me.columncod_commercial.MaxLength = 10
            Me.columnlib_commercial.AllowDBNull = false
            Me.columnlib_commercial.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_commercialRow() As crmk_commercialRow
            Return CType(Me.NewRow,crmk_commercialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_commercialRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_commercialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent crmk_commercialRowChanged(Me, New crmk_commercialRowChangeEvent(CType(e.Row,crmk_commercialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent crmk_commercialRowChanging(Me, New crmk_commercialRowChangeEvent(CType(e.Row,crmk_commercialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent crmk_commercialRowDeleted(Me, New crmk_commercialRowChangeEvent(CType(e.Row,crmk_commercialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent crmk_commercialRowDeleting(Me, New crmk_commercialRowChangeEvent(CType(e.Row,crmk_commercialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_commercialRow(ByVal row As crmk_commercialRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class crmk_commercialRow
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_commercial As crmk_commercialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_commercial = CType(Me.Table,crmk_commercialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_commercial.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_commercial.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_commercial() As String
            Get
                Return CType(Me(Me.tablecrmk_commercial.cod_commercialColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commercial.cod_commercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_commercial() As String
            Get
                Return CType(Me(Me.tablecrmk_commercial.lib_commercialColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commercial.lib_commercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commercial.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_commercial' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commercial.date_maj_recordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class crmk_commercialRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_commercialRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_commercialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_commercialRow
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
