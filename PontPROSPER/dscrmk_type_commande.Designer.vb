'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dscrmk_type_commande
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_type_commande As crmk_type_commandeDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property crmk_type_commande() As crmk_type_commandeDataTable
        Get
            Return Me.tablecrmk_type_commande
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_type_commande = CType(MyBase.Clone,dscrmk_type_commande)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablecrmk_type_commande = CType(MyBase.Tables("crmk_type_commande"),crmk_type_commandeDataTable)
        If (Not (Me.tablecrmk_type_commande) Is Nothing) Then
            Me.tablecrmk_type_commande.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_type_commande"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_type_commande.xsd"
        Me.EnforceConstraints = true
        Me.tablecrmk_type_commande = New crmk_type_commandeDataTable()
        MyBase.Tables.Add(Me.tablecrmk_type_commande)
    End Sub
    
    Public Delegate Sub crmk_type_commandeRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_type_commandeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class crmk_type_commandeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_type_commande As Global.System.Data.DataColumn
        
        Private columnlib_type_commande As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_type_commande"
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
        Public ReadOnly Property cod_type_commandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_type_commande
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_type_commandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_type_commande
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_type_commandeRow
            Get
                Return CType(Me.Rows(index),crmk_type_commandeRow)
            End Get
        End Property
        
        Public Event crmk_type_commandeRowChanging As crmk_type_commandeRowChangeEventHandler
        
        Public Event crmk_type_commandeRowChanged As crmk_type_commandeRowChangeEventHandler
        
        Public Event crmk_type_commandeRowDeleting As crmk_type_commandeRowChangeEventHandler
        
        Public Event crmk_type_commandeRowDeleted As crmk_type_commandeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_type_commandeRow(ByVal row As crmk_type_commandeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_type_commandeRow(ByVal id_env As Byte, ByVal cod_type_commande As String, ByVal lib_type_commande As String, ByVal date_maj_record As Date) As crmk_type_commandeRow
            Dim rowcrmk_type_commandeRow As crmk_type_commandeRow = CType(Me.NewRow,crmk_type_commandeRow)
            Dim columnValuesArray() As Object = New Object() {id_env, cod_type_commande, lib_type_commande, date_maj_record}
            rowcrmk_type_commandeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_type_commandeRow)
            Return rowcrmk_type_commandeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_type_commandeDataTable = CType(MyBase.Clone,crmk_type_commandeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_type_commandeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_type_commande = MyBase.Columns("cod_type_commande")
            Me.columnlib_type_commande = MyBase.Columns("lib_type_commande")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_type_commande = New Global.System.Data.DataColumn("cod_type_commande", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_type_commande)
            Me.columnlib_type_commande = New Global.System.Data.DataColumn("lib_type_commande", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_type_commande)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnid_env.AllowDBNull = false
            Me.columncod_type_commande.AllowDBNull = false
            Me.columncod_type_commande.MaxLength = 10
            Me.columnlib_type_commande.AllowDBNull = false
            Me.columnlib_type_commande.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_type_commandeRow() As crmk_type_commandeRow
            Return CType(Me.NewRow,crmk_type_commandeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_type_commandeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_type_commandeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent crmk_type_commandeRowChanged(Me, New crmk_type_commandeRowChangeEvent(CType(e.Row,crmk_type_commandeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent crmk_type_commandeRowChanging(Me, New crmk_type_commandeRowChangeEvent(CType(e.Row,crmk_type_commandeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent crmk_type_commandeRowDeleted(Me, New crmk_type_commandeRowChangeEvent(CType(e.Row,crmk_type_commandeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent crmk_type_commandeRowDeleting(Me, New crmk_type_commandeRowChangeEvent(CType(e.Row,crmk_type_commandeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_type_commandeRow(ByVal row As crmk_type_commandeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class crmk_type_commandeRow
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_type_commande As crmk_type_commandeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_type_commande = CType(Me.Table,crmk_type_commandeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_type_commande.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_type_commande.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_type_commande() As String
            Get
                Return CType(Me(Me.tablecrmk_type_commande.cod_type_commandeColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_type_commande.cod_type_commandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_type_commande() As String
            Get
                Return CType(Me(Me.tablecrmk_type_commande.lib_type_commandeColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_type_commande.lib_type_commandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_type_commande.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_type_commande' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_type_commande.date_maj_recordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class crmk_type_commandeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_type_commandeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_type_commandeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_type_commandeRow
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
