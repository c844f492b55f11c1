'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dscrmk_unite_vente
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_unite_vente As crmk_unite_venteDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property crmk_unite_vente() As crmk_unite_venteDataTable
        Get
            Return Me.tablecrmk_unite_vente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_unite_vente = CType(MyBase.Clone,dscrmk_unite_vente)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablecrmk_unite_vente = CType(MyBase.Tables("crmk_unite_vente"),crmk_unite_venteDataTable)
        If (Not (Me.tablecrmk_unite_vente) Is Nothing) Then
            Me.tablecrmk_unite_vente.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_unite_vente"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_unite_vente.xsd"
        Me.EnforceConstraints = true
        Me.tablecrmk_unite_vente = New crmk_unite_venteDataTable()
        MyBase.Tables.Add(Me.tablecrmk_unite_vente)
    End Sub
    
    Public Delegate Sub crmk_unite_venteRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_unite_venteRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class crmk_unite_venteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_unite_vente As Global.System.Data.DataColumn
        
        Private columnlib_unite_vente As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_unite_vente"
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
        Public ReadOnly Property cod_unite_venteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_unite_vente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_unite_venteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_unite_vente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_unite_venteRow
            Get
                Return CType(Me.Rows(index),crmk_unite_venteRow)
            End Get
        End Property
        
        Public Event crmk_unite_venteRowChanging As crmk_unite_venteRowChangeEventHandler
        
        Public Event crmk_unite_venteRowChanged As crmk_unite_venteRowChangeEventHandler
        
        Public Event crmk_unite_venteRowDeleting As crmk_unite_venteRowChangeEventHandler
        
        Public Event crmk_unite_venteRowDeleted As crmk_unite_venteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_unite_venteRow(ByVal row As crmk_unite_venteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_unite_venteRow(ByVal id_env As Byte, ByVal cod_unite_vente As String, ByVal lib_unite_vente As String, ByVal date_maj_record As Date) As crmk_unite_venteRow
            Dim rowcrmk_unite_venteRow As crmk_unite_venteRow = CType(Me.NewRow,crmk_unite_venteRow)
            Dim columnValuesArray() As Object = New Object() {id_env, cod_unite_vente, lib_unite_vente, date_maj_record}
            rowcrmk_unite_venteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_unite_venteRow)
            Return rowcrmk_unite_venteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_unite_venteDataTable = CType(MyBase.Clone,crmk_unite_venteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_unite_venteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_unite_vente = MyBase.Columns("cod_unite_vente")
            Me.columnlib_unite_vente = MyBase.Columns("lib_unite_vente")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_unite_vente = New Global.System.Data.DataColumn("cod_unite_vente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_unite_vente)
            Me.columnlib_unite_vente = New Global.System.Data.DataColumn("lib_unite_vente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_unite_vente)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnid_env.AllowDBNull = false
            Me.columncod_unite_vente.AllowDBNull = false
            Me.columncod_unite_vente.MaxLength = 3
            Me.columnlib_unite_vente.AllowDBNull = false
            Me.columnlib_unite_vente.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_unite_venteRow() As crmk_unite_venteRow
            Return CType(Me.NewRow,crmk_unite_venteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_unite_venteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_unite_venteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent crmk_unite_venteRowChanged(Me, New crmk_unite_venteRowChangeEvent(CType(e.Row,crmk_unite_venteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent crmk_unite_venteRowChanging(Me, New crmk_unite_venteRowChangeEvent(CType(e.Row,crmk_unite_venteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent crmk_unite_venteRowDeleted(Me, New crmk_unite_venteRowChangeEvent(CType(e.Row,crmk_unite_venteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent crmk_unite_venteRowDeleting(Me, New crmk_unite_venteRowChangeEvent(CType(e.Row,crmk_unite_venteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_unite_venteRow(ByVal row As crmk_unite_venteRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class crmk_unite_venteRow
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_unite_vente As crmk_unite_venteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_unite_vente = CType(Me.Table,crmk_unite_venteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_unite_vente.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_unite_vente.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_unite_vente() As String
            Get
                Return CType(Me(Me.tablecrmk_unite_vente.cod_unite_venteColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_unite_vente.cod_unite_venteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_unite_vente() As String
            Get
                Return CType(Me(Me.tablecrmk_unite_vente.lib_unite_venteColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_unite_vente.lib_unite_venteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_unite_vente.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_unite_vente' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_unite_vente.date_maj_recordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class crmk_unite_venteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_unite_venteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_unite_venteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_unite_venteRow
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
