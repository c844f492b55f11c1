'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dscrmk_zone_param_c1
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_zone_param_c1 As crmk_zone_param_c1DataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property crmk_zone_param_c1() As crmk_zone_param_c1DataTable
        Get
            Return Me.tablecrmk_zone_param_c1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_zone_param_c1 = CType(MyBase.Clone,dscrmk_zone_param_c1)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablecrmk_zone_param_c1 = CType(MyBase.Tables("crmk_zone_param_c1"),crmk_zone_param_c1DataTable)
        If (Not (Me.tablecrmk_zone_param_c1) Is Nothing) Then
            Me.tablecrmk_zone_param_c1.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_zone_param_c1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_zone_param_c1.xsd"
        Me.EnforceConstraints = true
        Me.tablecrmk_zone_param_c1 = New crmk_zone_param_c1DataTable()
        MyBase.Tables.Add(Me.tablecrmk_zone_param_c1)
    End Sub
    
    Public Delegate Sub crmk_zone_param_c1RowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_zone_param_c1RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class crmk_zone_param_c1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_zone_param_c1 As Global.System.Data.DataColumn
        
        Private columnlib_zone_param_c1 As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_zone_param_c1"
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
        Public ReadOnly Property cod_zone_param_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_zone_param_c1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_zone_param_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_zone_param_c1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_zone_param_c1Row
            Get
                Return CType(Me.Rows(index),crmk_zone_param_c1Row)
            End Get
        End Property
        
        Public Event crmk_zone_param_c1RowChanging As crmk_zone_param_c1RowChangeEventHandler
        
        Public Event crmk_zone_param_c1RowChanged As crmk_zone_param_c1RowChangeEventHandler
        
        Public Event crmk_zone_param_c1RowDeleting As crmk_zone_param_c1RowChangeEventHandler
        
        Public Event crmk_zone_param_c1RowDeleted As crmk_zone_param_c1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_zone_param_c1Row(ByVal row As crmk_zone_param_c1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_zone_param_c1Row(ByVal id_env As Byte, ByVal cod_zone_param_c1 As String, ByVal lib_zone_param_c1 As String, ByVal date_maj_record As Date) As crmk_zone_param_c1Row
            Dim rowcrmk_zone_param_c1Row As crmk_zone_param_c1Row = CType(Me.NewRow,crmk_zone_param_c1Row)
            Dim columnValuesArray() As Object = New Object() {id_env, cod_zone_param_c1, lib_zone_param_c1, date_maj_record}
            rowcrmk_zone_param_c1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_zone_param_c1Row)
            Return rowcrmk_zone_param_c1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_zone_param_c1DataTable = CType(MyBase.Clone,crmk_zone_param_c1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_zone_param_c1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_zone_param_c1 = MyBase.Columns("cod_zone_param_c1")
            Me.columnlib_zone_param_c1 = MyBase.Columns("lib_zone_param_c1")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_zone_param_c1 = New Global.System.Data.DataColumn("cod_zone_param_c1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_zone_param_c1)
            Me.columnlib_zone_param_c1 = New Global.System.Data.DataColumn("lib_zone_param_c1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_zone_param_c1)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnid_env.AllowDBNull = false
            Me.columncod_zone_param_c1.AllowDBNull = false
            Me.columncod_zone_param_c1.MaxLength = 3
            Me.columnlib_zone_param_c1.AllowDBNull = false
            Me.columnlib_zone_param_c1.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_zone_param_c1Row() As crmk_zone_param_c1Row
            Return CType(Me.NewRow,crmk_zone_param_c1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_zone_param_c1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_zone_param_c1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent crmk_zone_param_c1RowChanged(Me, New crmk_zone_param_c1RowChangeEvent(CType(e.Row,crmk_zone_param_c1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent crmk_zone_param_c1RowChanging(Me, New crmk_zone_param_c1RowChangeEvent(CType(e.Row,crmk_zone_param_c1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent crmk_zone_param_c1RowDeleted(Me, New crmk_zone_param_c1RowChangeEvent(CType(e.Row,crmk_zone_param_c1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent crmk_zone_param_c1RowDeleting(Me, New crmk_zone_param_c1RowChangeEvent(CType(e.Row,crmk_zone_param_c1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_zone_param_c1Row(ByVal row As crmk_zone_param_c1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class crmk_zone_param_c1Row
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_zone_param_c1 As crmk_zone_param_c1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_zone_param_c1 = CType(Me.Table,crmk_zone_param_c1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_zone_param_c1.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_zone_param_c1.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_zone_param_c1() As String
            Get
                Return CType(Me(Me.tablecrmk_zone_param_c1.cod_zone_param_c1Column),String)
            End Get
            Set
                Me(Me.tablecrmk_zone_param_c1.cod_zone_param_c1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_zone_param_c1() As String
            Get
                Return CType(Me(Me.tablecrmk_zone_param_c1.lib_zone_param_c1Column),String)
            End Get
            Set
                Me(Me.tablecrmk_zone_param_c1.lib_zone_param_c1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_zone_param_c1.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_zone_param_c1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_zone_param_c1.date_maj_recordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class crmk_zone_param_c1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_zone_param_c1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_zone_param_c1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_zone_param_c1Row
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
