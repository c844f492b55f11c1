'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dscrmk_fabricant
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_fabricant As crmk_fabricantDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property crmk_fabricant() As crmk_fabricantDataTable
        Get
            Return Me.tablecrmk_fabricant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_fabricant = CType(MyBase.Clone,dscrmk_fabricant)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablecrmk_fabricant = CType(MyBase.Tables("crmk_fabricant"),crmk_fabricantDataTable)
        If (Not (Me.tablecrmk_fabricant) Is Nothing) Then
            Me.tablecrmk_fabricant.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_fabricant"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_fabricant.xsd"
        Me.EnforceConstraints = true
        Me.tablecrmk_fabricant = New crmk_fabricantDataTable()
        MyBase.Tables.Add(Me.tablecrmk_fabricant)
    End Sub
    
    Public Delegate Sub crmk_fabricantRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_fabricantRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class crmk_fabricantDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_fabricant As Global.System.Data.DataColumn
        
        Private columnlib_fabricant As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_fabricant"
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
        Public ReadOnly Property cod_fabricantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_fabricant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_fabricantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_fabricant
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_fabricantRow
            Get
                Return CType(Me.Rows(index),crmk_fabricantRow)
            End Get
        End Property
        
        Public Event crmk_fabricantRowChanging As crmk_fabricantRowChangeEventHandler
        
        Public Event crmk_fabricantRowChanged As crmk_fabricantRowChangeEventHandler
        
        Public Event crmk_fabricantRowDeleting As crmk_fabricantRowChangeEventHandler
        
        Public Event crmk_fabricantRowDeleted As crmk_fabricantRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_fabricantRow(ByVal row As crmk_fabricantRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_fabricantRow(ByVal id_env As Byte, ByVal cod_fabricant As String, ByVal lib_fabricant As String, ByVal date_maj_record As Date) As crmk_fabricantRow
            Dim rowcrmk_fabricantRow As crmk_fabricantRow = CType(Me.NewRow,crmk_fabricantRow)
            Dim columnValuesArray() As Object = New Object() {id_env, cod_fabricant, lib_fabricant, date_maj_record}
            rowcrmk_fabricantRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_fabricantRow)
            Return rowcrmk_fabricantRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_fabricantDataTable = CType(MyBase.Clone,crmk_fabricantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_fabricantDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_fabricant = MyBase.Columns("cod_fabricant")
            Me.columnlib_fabricant = MyBase.Columns("lib_fabricant")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_fabricant = New Global.System.Data.DataColumn("cod_fabricant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_fabricant)
            Me.columnlib_fabricant = New Global.System.Data.DataColumn("lib_fabricant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_fabricant)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnid_env.AllowDBNull = false
            Me.columncod_fabricant.AllowDBNull = false
            Me.columncod_fabricant.MaxLength = 10
            Me.columnlib_fabricant.AllowDBNull = false
            Me.columnlib_fabricant.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_fabricantRow() As crmk_fabricantRow
            Return CType(Me.NewRow,crmk_fabricantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_fabricantRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_fabricantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent crmk_fabricantRowChanged(Me, New crmk_fabricantRowChangeEvent(CType(e.Row,crmk_fabricantRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent crmk_fabricantRowChanging(Me, New crmk_fabricantRowChangeEvent(CType(e.Row,crmk_fabricantRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent crmk_fabricantRowDeleted(Me, New crmk_fabricantRowChangeEvent(CType(e.Row,crmk_fabricantRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent crmk_fabricantRowDeleting(Me, New crmk_fabricantRowChangeEvent(CType(e.Row,crmk_fabricantRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_fabricantRow(ByVal row As crmk_fabricantRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class crmk_fabricantRow
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_fabricant As crmk_fabricantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_fabricant = CType(Me.Table,crmk_fabricantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_fabricant.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_fabricant.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_fabricant() As String
            Get
                Return CType(Me(Me.tablecrmk_fabricant.cod_fabricantColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_fabricant.cod_fabricantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_fabricant() As String
            Get
                Return CType(Me(Me.tablecrmk_fabricant.lib_fabricantColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_fabricant.lib_fabricantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_fabricant.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_fabricant' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_fabricant.date_maj_recordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class crmk_fabricantRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_fabricantRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_fabricantRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_fabricantRow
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
