'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dscrmk_secteur_geo
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_sect_geo As crmk_sect_geoDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property crmk_sect_geo() As crmk_sect_geoDataTable
        Get
            Return Me.tablecrmk_sect_geo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_secteur_geo = CType(MyBase.Clone,dscrmk_secteur_geo)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablecrmk_sect_geo = CType(MyBase.Tables("crmk_sect_geo"),crmk_sect_geoDataTable)
        If (Not (Me.tablecrmk_sect_geo) Is Nothing) Then
            Me.tablecrmk_sect_geo.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_secteur_geo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_secteur_geo.xsd"
        Me.EnforceConstraints = true
        Me.tablecrmk_sect_geo = New crmk_sect_geoDataTable()
        MyBase.Tables.Add(Me.tablecrmk_sect_geo)
    End Sub
    
    Public Delegate Sub crmk_sect_geoRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_sect_geoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class crmk_sect_geoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_sect_geo As Global.System.Data.DataColumn
        
        Private columnlib_sect_geo As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_sect_geo"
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
        Public ReadOnly Property cod_sect_geoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_sect_geo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_sect_geoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_sect_geo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_sect_geoRow
            Get
                Return CType(Me.Rows(index),crmk_sect_geoRow)
            End Get
        End Property
        
        Public Event crmk_sect_geoRowChanging As crmk_sect_geoRowChangeEventHandler
        
        Public Event crmk_sect_geoRowChanged As crmk_sect_geoRowChangeEventHandler
        
        Public Event crmk_sect_geoRowDeleting As crmk_sect_geoRowChangeEventHandler
        
        Public Event crmk_sect_geoRowDeleted As crmk_sect_geoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_sect_geoRow(ByVal row As crmk_sect_geoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_sect_geoRow(ByVal id_env As Byte, ByVal cod_sect_geo As String, ByVal lib_sect_geo As String, ByVal date_maj_record As Date) As crmk_sect_geoRow
            Dim rowcrmk_sect_geoRow As crmk_sect_geoRow = CType(Me.NewRow,crmk_sect_geoRow)
            Dim columnValuesArray() As Object = New Object() {id_env, cod_sect_geo, lib_sect_geo, date_maj_record}
            rowcrmk_sect_geoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_sect_geoRow)
            Return rowcrmk_sect_geoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_sect_geoDataTable = CType(MyBase.Clone,crmk_sect_geoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_sect_geoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_sect_geo = MyBase.Columns("cod_sect_geo")
            Me.columnlib_sect_geo = MyBase.Columns("lib_sect_geo")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_sect_geo = New Global.System.Data.DataColumn("cod_sect_geo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_sect_geo)
            Me.columnlib_sect_geo = New Global.System.Data.DataColumn("lib_sect_geo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_sect_geo)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnid_env.AllowDBNull = false
            Me.columncod_sect_geo.AllowDBNull = false
            Me.columncod_sect_geo.MaxLength = 10
            Me.columnlib_sect_geo.AllowDBNull = false
            Me.columnlib_sect_geo.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_sect_geoRow() As crmk_sect_geoRow
            Return CType(Me.NewRow,crmk_sect_geoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_sect_geoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_sect_geoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent crmk_sect_geoRowChanged(Me, New crmk_sect_geoRowChangeEvent(CType(e.Row,crmk_sect_geoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent crmk_sect_geoRowChanging(Me, New crmk_sect_geoRowChangeEvent(CType(e.Row,crmk_sect_geoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent crmk_sect_geoRowDeleted(Me, New crmk_sect_geoRowChangeEvent(CType(e.Row,crmk_sect_geoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent crmk_sect_geoRowDeleting(Me, New crmk_sect_geoRowChangeEvent(CType(e.Row,crmk_sect_geoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_sect_geoRow(ByVal row As crmk_sect_geoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class crmk_sect_geoRow
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_sect_geo As crmk_sect_geoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_sect_geo = CType(Me.Table,crmk_sect_geoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_sect_geo.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_sect_geo.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_sect_geo() As String
            Get
                Return CType(Me(Me.tablecrmk_sect_geo.cod_sect_geoColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_sect_geo.cod_sect_geoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_sect_geo() As String
            Get
                Return CType(Me(Me.tablecrmk_sect_geo.lib_sect_geoColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_sect_geo.lib_sect_geoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_sect_geo.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_sect_geo' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_sect_geo.date_maj_recordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class crmk_sect_geoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_sect_geoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_sect_geoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_sect_geoRow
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
