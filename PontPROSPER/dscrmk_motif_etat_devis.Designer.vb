'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dscrmk_motif_etat_devis
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_motif_eta_dev As crmk_motif_eta_devDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property crmk_motif_eta_dev() As crmk_motif_eta_devDataTable
        Get
            Return Me.tablecrmk_motif_eta_dev
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_motif_etat_devis = CType(MyBase.Clone,dscrmk_motif_etat_devis)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablecrmk_motif_eta_dev = CType(MyBase.Tables("crmk_motif_eta_dev"),crmk_motif_eta_devDataTable)
        If (Not (Me.tablecrmk_motif_eta_dev) Is Nothing) Then
            Me.tablecrmk_motif_eta_dev.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_motif_etat_devis"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_motif_etat_devis.xsd"
        Me.EnforceConstraints = true
        Me.tablecrmk_motif_eta_dev = New crmk_motif_eta_devDataTable()
        MyBase.Tables.Add(Me.tablecrmk_motif_eta_dev)
    End Sub
    
    Public Delegate Sub crmk_motif_eta_devRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_motif_eta_devRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class crmk_motif_eta_devDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_motif_eta_dev As Global.System.Data.DataColumn
        
        Private columnlib_motif_eta_dev As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_motif_eta_dev"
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
        Public ReadOnly Property cod_motif_eta_devColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_motif_eta_dev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_motif_eta_devColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_motif_eta_dev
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_motif_eta_devRow
            Get
                Return CType(Me.Rows(index),crmk_motif_eta_devRow)
            End Get
        End Property
        
        Public Event crmk_motif_eta_devRowChanging As crmk_motif_eta_devRowChangeEventHandler
        
        Public Event crmk_motif_eta_devRowChanged As crmk_motif_eta_devRowChangeEventHandler
        
        Public Event crmk_motif_eta_devRowDeleting As crmk_motif_eta_devRowChangeEventHandler
        
        Public Event crmk_motif_eta_devRowDeleted As crmk_motif_eta_devRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_motif_eta_devRow(ByVal row As crmk_motif_eta_devRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_motif_eta_devRow(ByVal id_env As Byte, ByVal cod_motif_eta_dev As String, ByVal lib_motif_eta_dev As String, ByVal date_maj_record As Date) As crmk_motif_eta_devRow
            Dim rowcrmk_motif_eta_devRow As crmk_motif_eta_devRow = CType(Me.NewRow,crmk_motif_eta_devRow)
            Dim columnValuesArray() As Object = New Object() {id_env, cod_motif_eta_dev, lib_motif_eta_dev, date_maj_record}
            rowcrmk_motif_eta_devRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_motif_eta_devRow)
            Return rowcrmk_motif_eta_devRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_motif_eta_devDataTable = CType(MyBase.Clone,crmk_motif_eta_devDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_motif_eta_devDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_motif_eta_dev = MyBase.Columns("cod_motif_eta_dev")
            Me.columnlib_motif_eta_dev = MyBase.Columns("lib_motif_eta_dev")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_motif_eta_dev = New Global.System.Data.DataColumn("cod_motif_eta_dev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_motif_eta_dev)
            Me.columnlib_motif_eta_dev = New Global.System.Data.DataColumn("lib_motif_eta_dev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_motif_eta_dev)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnid_env.AllowDBNull = false
            Me.columncod_motif_eta_dev.AllowDBNull = false
            Me.columncod_motif_eta_dev.MaxLength = 10
            Me.columnlib_motif_eta_dev.AllowDBNull = false
            Me.columnlib_motif_eta_dev.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_motif_eta_devRow() As crmk_motif_eta_devRow
            Return CType(Me.NewRow,crmk_motif_eta_devRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_motif_eta_devRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_motif_eta_devRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent crmk_motif_eta_devRowChanged(Me, New crmk_motif_eta_devRowChangeEvent(CType(e.Row,crmk_motif_eta_devRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent crmk_motif_eta_devRowChanging(Me, New crmk_motif_eta_devRowChangeEvent(CType(e.Row,crmk_motif_eta_devRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent crmk_motif_eta_devRowDeleted(Me, New crmk_motif_eta_devRowChangeEvent(CType(e.Row,crmk_motif_eta_devRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent crmk_motif_eta_devRowDeleting(Me, New crmk_motif_eta_devRowChangeEvent(CType(e.Row,crmk_motif_eta_devRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_motif_eta_devRow(ByVal row As crmk_motif_eta_devRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class crmk_motif_eta_devRow
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_motif_eta_dev As crmk_motif_eta_devDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_motif_eta_dev = CType(Me.Table,crmk_motif_eta_devDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_motif_eta_dev.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_motif_eta_dev.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_motif_eta_dev() As String
            Get
                Return CType(Me(Me.tablecrmk_motif_eta_dev.cod_motif_eta_devColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_motif_eta_dev.cod_motif_eta_devColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_motif_eta_dev() As String
            Get
                Return CType(Me(Me.tablecrmk_motif_eta_dev.lib_motif_eta_devColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_motif_eta_dev.lib_motif_eta_devColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_motif_eta_dev.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_motif_eta_dev' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_motif_eta_dev.date_maj_recordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class crmk_motif_eta_devRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_motif_eta_devRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_motif_eta_devRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_motif_eta_devRow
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
