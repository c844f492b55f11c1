'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dscrmk_devise
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_devise As crmk_deviseDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property crmk_devise() As crmk_deviseDataTable
        Get
            Return Me.tablecrmk_devise
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_devise = CType(MyBase.Clone,dscrmk_devise)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablecrmk_devise = CType(MyBase.Tables("crmk_devise"),crmk_deviseDataTable)
        If (Not (Me.tablecrmk_devise) Is Nothing) Then
            Me.tablecrmk_devise.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_devise"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_devise.xsd"
        Me.EnforceConstraints = true
        Me.tablecrmk_devise = New crmk_deviseDataTable()
        MyBase.Tables.Add(Me.tablecrmk_devise)
    End Sub
    
    Public Delegate Sub crmk_deviseRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_deviseRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class crmk_deviseDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_devise As Global.System.Data.DataColumn
        
        Private columnlib_devise As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_devise"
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
        Public ReadOnly Property cod_deviseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_devise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_deviseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_devise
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_deviseRow
            Get
                Return CType(Me.Rows(index),crmk_deviseRow)
            End Get
        End Property
        
        Public Event crmk_deviseRowChanging As crmk_deviseRowChangeEventHandler
        
        Public Event crmk_deviseRowChanged As crmk_deviseRowChangeEventHandler
        
        Public Event crmk_deviseRowDeleting As crmk_deviseRowChangeEventHandler
        
        Public Event crmk_deviseRowDeleted As crmk_deviseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_deviseRow(ByVal row As crmk_deviseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_deviseRow(ByVal id_env As Byte, ByVal cod_devise As String, ByVal lib_devise As String, ByVal date_maj_record As Date) As crmk_deviseRow
            Dim rowcrmk_deviseRow As crmk_deviseRow = CType(Me.NewRow,crmk_deviseRow)
            Dim columnValuesArray() As Object = New Object() {id_env, cod_devise, lib_devise, date_maj_record}
            rowcrmk_deviseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_deviseRow)
            Return rowcrmk_deviseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_deviseDataTable = CType(MyBase.Clone,crmk_deviseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_deviseDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_devise = MyBase.Columns("cod_devise")
            Me.columnlib_devise = MyBase.Columns("lib_devise")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_devise = New Global.System.Data.DataColumn("cod_devise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_devise)
            Me.columnlib_devise = New Global.System.Data.DataColumn("lib_devise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_devise)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnid_env.AllowDBNull = false
            Me.columncod_devise.AllowDBNull = false
            Me.columncod_devise.MaxLength = 3
            Me.columnlib_devise.AllowDBNull = false
            Me.columnlib_devise.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_deviseRow() As crmk_deviseRow
            Return CType(Me.NewRow,crmk_deviseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_deviseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_deviseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent crmk_deviseRowChanged(Me, New crmk_deviseRowChangeEvent(CType(e.Row,crmk_deviseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent crmk_deviseRowChanging(Me, New crmk_deviseRowChangeEvent(CType(e.Row,crmk_deviseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent crmk_deviseRowDeleted(Me, New crmk_deviseRowChangeEvent(CType(e.Row,crmk_deviseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent crmk_deviseRowDeleting(Me, New crmk_deviseRowChangeEvent(CType(e.Row,crmk_deviseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_deviseRow(ByVal row As crmk_deviseRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class crmk_deviseRow
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_devise As crmk_deviseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_devise = CType(Me.Table,crmk_deviseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_devise.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_devise.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_devise() As String
            Get
                Return CType(Me(Me.tablecrmk_devise.cod_deviseColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_devise.cod_deviseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_devise() As String
            Get
                Return CType(Me(Me.tablecrmk_devise.lib_deviseColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_devise.lib_deviseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_devise.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_devise' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_devise.date_maj_recordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class crmk_deviseRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_deviseRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_deviseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_deviseRow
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
