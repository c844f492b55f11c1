'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dscrmk_type_produit
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_type_produit As crmk_type_produitDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property crmk_type_produit() As crmk_type_produitDataTable
        Get
            Return Me.tablecrmk_type_produit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_type_produit = CType(MyBase.Clone,dscrmk_type_produit)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablecrmk_type_produit = CType(MyBase.Tables("crmk_type_produit"),crmk_type_produitDataTable)
        If (Not (Me.tablecrmk_type_produit) Is Nothing) Then
            Me.tablecrmk_type_produit.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_type_produit"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_type_produit.xsd"
        Me.EnforceConstraints = true
        Me.tablecrmk_type_produit = New crmk_type_produitDataTable()
        MyBase.Tables.Add(Me.tablecrmk_type_produit)
    End Sub
    
    Public Delegate Sub crmk_type_produitRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_type_produitRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class crmk_type_produitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_type_produit As Global.System.Data.DataColumn
        
        Private columnlib_type_produit As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_type_produit"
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
        Public ReadOnly Property cod_type_produitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_type_produit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_type_produitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_type_produit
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_type_produitRow
            Get
                Return CType(Me.Rows(index),crmk_type_produitRow)
            End Get
        End Property
        
        Public Event crmk_type_produitRowChanging As crmk_type_produitRowChangeEventHandler
        
        Public Event crmk_type_produitRowChanged As crmk_type_produitRowChangeEventHandler
        
        Public Event crmk_type_produitRowDeleting As crmk_type_produitRowChangeEventHandler
        
        Public Event crmk_type_produitRowDeleted As crmk_type_produitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_type_produitRow(ByVal row As crmk_type_produitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_type_produitRow(ByVal id_env As Byte, ByVal cod_type_produit As String, ByVal lib_type_produit As String, ByVal date_maj_record As Date) As crmk_type_produitRow
            Dim rowcrmk_type_produitRow As crmk_type_produitRow = CType(Me.NewRow,crmk_type_produitRow)
            Dim columnValuesArray() As Object = New Object() {id_env, cod_type_produit, lib_type_produit, date_maj_record}
            rowcrmk_type_produitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_type_produitRow)
            Return rowcrmk_type_produitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_type_produitDataTable = CType(MyBase.Clone,crmk_type_produitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_type_produitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_type_produit = MyBase.Columns("cod_type_produit")
            Me.columnlib_type_produit = MyBase.Columns("lib_type_produit")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_type_produit = New Global.System.Data.DataColumn("cod_type_produit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_type_produit)
            Me.columnlib_type_produit = New Global.System.Data.DataColumn("lib_type_produit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_type_produit)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnid_env.AllowDBNull = false
            Me.columncod_type_produit.AllowDBNull = false
            Me.columncod_type_produit.MaxLength = 10
            Me.columnlib_type_produit.AllowDBNull = false
            Me.columnlib_type_produit.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_type_produitRow() As crmk_type_produitRow
            Return CType(Me.NewRow,crmk_type_produitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_type_produitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_type_produitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent crmk_type_produitRowChanged(Me, New crmk_type_produitRowChangeEvent(CType(e.Row,crmk_type_produitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent crmk_type_produitRowChanging(Me, New crmk_type_produitRowChangeEvent(CType(e.Row,crmk_type_produitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent crmk_type_produitRowDeleted(Me, New crmk_type_produitRowChangeEvent(CType(e.Row,crmk_type_produitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent crmk_type_produitRowDeleting(Me, New crmk_type_produitRowChangeEvent(CType(e.Row,crmk_type_produitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_type_produitRow(ByVal row As crmk_type_produitRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class crmk_type_produitRow
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_type_produit As crmk_type_produitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_type_produit = CType(Me.Table,crmk_type_produitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_type_produit.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_type_produit.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_type_produit() As String
            Get
                Return CType(Me(Me.tablecrmk_type_produit.cod_type_produitColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_type_produit.cod_type_produitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_type_produit() As String
            Get
                Return CType(Me(Me.tablecrmk_type_produit.lib_type_produitColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_type_produit.lib_type_produitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_type_produit.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_type_produit' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_type_produit.date_maj_recordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class crmk_type_produitRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_type_produitRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_type_produitRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_type_produitRow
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
