'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dscrmk_cl_zpar1
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_cl_zpar1 As crmk_cl_zpar1DataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property crmk_cl_zpar1() As crmk_cl_zpar1DataTable
        Get
            Return Me.tablecrmk_cl_zpar1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_cl_zpar1 = CType(MyBase.Clone,dscrmk_cl_zpar1)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablecrmk_cl_zpar1 = CType(MyBase.Tables("crmk_cl_zpar1"),crmk_cl_zpar1DataTable)
        If (Not (Me.tablecrmk_cl_zpar1) Is Nothing) Then
            Me.tablecrmk_cl_zpar1.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_cl_zpar1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_cl_zpar1.xsd"
        Me.EnforceConstraints = true
        Me.tablecrmk_cl_zpar1 = New crmk_cl_zpar1DataTable()
        MyBase.Tables.Add(Me.tablecrmk_cl_zpar1)
    End Sub
    
    Public Delegate Sub crmk_cl_zpar1RowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_cl_zpar1RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class crmk_cl_zpar1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_cl_zpar1 As Global.System.Data.DataColumn
        
        Private columnlib_cl_zpar1 As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_cl_zpar1"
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
        Public ReadOnly Property cod_cl_zpar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cl_zpar1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_cl_zpar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_cl_zpar1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_cl_zpar1Row
            Get
                Return CType(Me.Rows(index),crmk_cl_zpar1Row)
            End Get
        End Property
        
        Public Event crmk_cl_zpar1RowChanging As crmk_cl_zpar1RowChangeEventHandler
        
        Public Event crmk_cl_zpar1RowChanged As crmk_cl_zpar1RowChangeEventHandler
        
        Public Event crmk_cl_zpar1RowDeleting As crmk_cl_zpar1RowChangeEventHandler
        
        Public Event crmk_cl_zpar1RowDeleted As crmk_cl_zpar1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_cl_zpar1Row(ByVal row As crmk_cl_zpar1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_cl_zpar1Row(ByVal id_env As Byte, ByVal cod_cl_zpar1 As String, ByVal lib_cl_zpar1 As String, ByVal date_maj_record As Date) As crmk_cl_zpar1Row
            Dim rowcrmk_cl_zpar1Row As crmk_cl_zpar1Row = CType(Me.NewRow,crmk_cl_zpar1Row)
            Dim columnValuesArray() As Object = New Object() {id_env, cod_cl_zpar1, lib_cl_zpar1, date_maj_record}
            rowcrmk_cl_zpar1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_cl_zpar1Row)
            Return rowcrmk_cl_zpar1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_cl_zpar1DataTable = CType(MyBase.Clone,crmk_cl_zpar1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_cl_zpar1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_cl_zpar1 = MyBase.Columns("cod_cl_zpar1")
            Me.columnlib_cl_zpar1 = MyBase.Columns("lib_cl_zpar1")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_cl_zpar1 = New Global.System.Data.DataColumn("cod_cl_zpar1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cl_zpar1)
            Me.columnlib_cl_zpar1 = New Global.System.Data.DataColumn("lib_cl_zpar1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_cl_zpar1)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnid_env.AllowDBNull = false
            Me.columncod_cl_zpar1.AllowDBNull = false
            Me.columncod_cl_zpar1.MaxLength = 3
            Me.columnlib_cl_zpar1.AllowDBNull = false
            Me.columnlib_cl_zpar1.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_cl_zpar1Row() As crmk_cl_zpar1Row
            Return CType(Me.NewRow,crmk_cl_zpar1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_cl_zpar1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_cl_zpar1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent crmk_cl_zpar1RowChanged(Me, New crmk_cl_zpar1RowChangeEvent(CType(e.Row,crmk_cl_zpar1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent crmk_cl_zpar1RowChanging(Me, New crmk_cl_zpar1RowChangeEvent(CType(e.Row,crmk_cl_zpar1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent crmk_cl_zpar1RowDeleted(Me, New crmk_cl_zpar1RowChangeEvent(CType(e.Row,crmk_cl_zpar1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent crmk_cl_zpar1RowDeleting(Me, New crmk_cl_zpar1RowChangeEvent(CType(e.Row,crmk_cl_zpar1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_cl_zpar1Row(ByVal row As crmk_cl_zpar1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class crmk_cl_zpar1Row
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_cl_zpar1 As crmk_cl_zpar1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_cl_zpar1 = CType(Me.Table,crmk_cl_zpar1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_cl_zpar1.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_cl_zpar1.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_cl_zpar1() As String
            Get
                Return CType(Me(Me.tablecrmk_cl_zpar1.cod_cl_zpar1Column),String)
            End Get
            Set
                Me(Me.tablecrmk_cl_zpar1.cod_cl_zpar1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_cl_zpar1() As String
            Get
                Return CType(Me(Me.tablecrmk_cl_zpar1.lib_cl_zpar1Column),String)
            End Get
            Set
                Me(Me.tablecrmk_cl_zpar1.lib_cl_zpar1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_cl_zpar1.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_cl_zpar1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_cl_zpar1.date_maj_recordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class crmk_cl_zpar1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_cl_zpar1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_cl_zpar1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_cl_zpar1Row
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
