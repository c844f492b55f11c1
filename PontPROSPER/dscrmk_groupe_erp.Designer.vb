'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dscrmk_groupe_erp
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_groupe_erp As crmk_groupe_erpDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property crmk_groupe_erp() As crmk_groupe_erpDataTable
        Get
            Return Me.tablecrmk_groupe_erp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_groupe_erp = CType(MyBase.Clone,dscrmk_groupe_erp)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablecrmk_groupe_erp = CType(MyBase.Tables("crmk_groupe_erp"),crmk_groupe_erpDataTable)
        If (Not (Me.tablecrmk_groupe_erp) Is Nothing) Then
            Me.tablecrmk_groupe_erp.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_groupe_erp"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_groupe_erp.xsd"
        Me.EnforceConstraints = true
        Me.tablecrmk_groupe_erp = New crmk_groupe_erpDataTable()
        MyBase.Tables.Add(Me.tablecrmk_groupe_erp)
    End Sub
    
    Public Delegate Sub crmk_groupe_erpRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_groupe_erpRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class crmk_groupe_erpDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_groupe_erp As Global.System.Data.DataColumn
        
        Private columnlib_groupe_erp As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_groupe_erp"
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
        Public ReadOnly Property cod_groupe_erpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_groupe_erp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_groupe_erpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_groupe_erp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_groupe_erpRow
            Get
                Return CType(Me.Rows(index),crmk_groupe_erpRow)
            End Get
        End Property
        
        Public Event crmk_groupe_erpRowChanging As crmk_groupe_erpRowChangeEventHandler
        
        Public Event crmk_groupe_erpRowChanged As crmk_groupe_erpRowChangeEventHandler
        
        Public Event crmk_groupe_erpRowDeleting As crmk_groupe_erpRowChangeEventHandler
        
        Public Event crmk_groupe_erpRowDeleted As crmk_groupe_erpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_groupe_erpRow(ByVal row As crmk_groupe_erpRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_groupe_erpRow(ByVal id_env As Byte, ByVal cod_groupe_erp As String, ByVal lib_groupe_erp As String, ByVal date_maj_record As Date) As crmk_groupe_erpRow
            Dim rowcrmk_groupe_erpRow As crmk_groupe_erpRow = CType(Me.NewRow,crmk_groupe_erpRow)
            Dim columnValuesArray() As Object = New Object() {id_env, cod_groupe_erp, lib_groupe_erp, date_maj_record}
            rowcrmk_groupe_erpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_groupe_erpRow)
            Return rowcrmk_groupe_erpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_groupe_erpDataTable = CType(MyBase.Clone,crmk_groupe_erpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_groupe_erpDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_groupe_erp = MyBase.Columns("cod_groupe_erp")
            Me.columnlib_groupe_erp = MyBase.Columns("lib_groupe_erp")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_groupe_erp = New Global.System.Data.DataColumn("cod_groupe_erp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_groupe_erp)
            Me.columnlib_groupe_erp = New Global.System.Data.DataColumn("lib_groupe_erp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_groupe_erp)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnid_env.AllowDBNull = false
            Me.columncod_groupe_erp.AllowDBNull = false
            Me.columncod_groupe_erp.MaxLength = 10
            Me.columnlib_groupe_erp.AllowDBNull = false
            Me.columnlib_groupe_erp.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_groupe_erpRow() As crmk_groupe_erpRow
            Return CType(Me.NewRow,crmk_groupe_erpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_groupe_erpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_groupe_erpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent crmk_groupe_erpRowChanged(Me, New crmk_groupe_erpRowChangeEvent(CType(e.Row,crmk_groupe_erpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent crmk_groupe_erpRowChanging(Me, New crmk_groupe_erpRowChangeEvent(CType(e.Row,crmk_groupe_erpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent crmk_groupe_erpRowDeleted(Me, New crmk_groupe_erpRowChangeEvent(CType(e.Row,crmk_groupe_erpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent crmk_groupe_erpRowDeleting(Me, New crmk_groupe_erpRowChangeEvent(CType(e.Row,crmk_groupe_erpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_groupe_erpRow(ByVal row As crmk_groupe_erpRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class crmk_groupe_erpRow
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_groupe_erp As crmk_groupe_erpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_groupe_erp = CType(Me.Table,crmk_groupe_erpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_groupe_erp.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_groupe_erp.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_groupe_erp() As String
            Get
                Return CType(Me(Me.tablecrmk_groupe_erp.cod_groupe_erpColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_groupe_erp.cod_groupe_erpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_groupe_erp() As String
            Get
                Return CType(Me(Me.tablecrmk_groupe_erp.lib_groupe_erpColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_groupe_erp.lib_groupe_erpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_groupe_erp.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_groupe_erp' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_groupe_erp.date_maj_recordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class crmk_groupe_erpRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_groupe_erpRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_groupe_erpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_groupe_erpRow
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
