'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dscrmk_sousfamille
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_sous_famille As crmk_sous_familleDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property crmk_sous_famille() As crmk_sous_familleDataTable
        Get
            Return Me.tablecrmk_sous_famille
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_sousfamille = CType(MyBase.Clone,dscrmk_sousfamille)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablecrmk_sous_famille = CType(MyBase.Tables("crmk_sous_famille"),crmk_sous_familleDataTable)
        If (Not (Me.tablecrmk_sous_famille) Is Nothing) Then
            Me.tablecrmk_sous_famille.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_sousfamille"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_sousfamille.xsd"
        Me.EnforceConstraints = true
        Me.tablecrmk_sous_famille = New crmk_sous_familleDataTable()
        MyBase.Tables.Add(Me.tablecrmk_sous_famille)
    End Sub
    
    Public Delegate Sub crmk_sous_familleRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_sous_familleRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class crmk_sous_familleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columncod_famille As Global.System.Data.DataColumn
        
        Private columncod_sous_famille As Global.System.Data.DataColumn
        
        Private columnlib_sous_famille As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_sous_famille"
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
        Public ReadOnly Property cod_familleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_famille
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_sous_familleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_sous_famille
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_sous_familleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_sous_famille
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_sous_familleRow
            Get
                Return CType(Me.Rows(index),crmk_sous_familleRow)
            End Get
        End Property
        
        Public Event crmk_sous_familleRowChanging As crmk_sous_familleRowChangeEventHandler
        
        Public Event crmk_sous_familleRowChanged As crmk_sous_familleRowChangeEventHandler
        
        Public Event crmk_sous_familleRowDeleting As crmk_sous_familleRowChangeEventHandler
        
        Public Event crmk_sous_familleRowDeleted As crmk_sous_familleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_sous_familleRow(ByVal row As crmk_sous_familleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_sous_familleRow(ByVal id_env As Byte, ByVal cod_famille As String, ByVal cod_sous_famille As String, ByVal lib_sous_famille As String, ByVal date_maj_record As Date) As crmk_sous_familleRow
            Dim rowcrmk_sous_familleRow As crmk_sous_familleRow = CType(Me.NewRow,crmk_sous_familleRow)
            Dim columnValuesArray() As Object = New Object() {id_env, cod_famille, cod_sous_famille, lib_sous_famille, date_maj_record}
            rowcrmk_sous_familleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_sous_familleRow)
            Return rowcrmk_sous_familleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_sous_familleDataTable = CType(MyBase.Clone,crmk_sous_familleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_sous_familleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columncod_famille = MyBase.Columns("cod_famille")
            Me.columncod_sous_famille = MyBase.Columns("cod_sous_famille")
            Me.columnlib_sous_famille = MyBase.Columns("lib_sous_famille")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columncod_famille = New Global.System.Data.DataColumn("cod_famille", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_famille)
            Me.columncod_sous_famille = New Global.System.Data.DataColumn("cod_sous_famille", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_sous_famille)
            Me.columnlib_sous_famille = New Global.System.Data.DataColumn("lib_sous_famille", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_sous_famille)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnid_env.AllowDBNull = false
            Me.columncod_famille.AllowDBNull = false
            Me.columncod_famille.MaxLength = 10
            Me.columncod_sous_famille.AllowDBNull = false
            Me.columncod_sous_famille.MaxLength = 10
            Me.columnlib_sous_famille.AllowDBNull = false
            Me.columnlib_sous_famille.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_sous_familleRow() As crmk_sous_familleRow
            Return CType(Me.NewRow,crmk_sous_familleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_sous_familleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_sous_familleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent crmk_sous_familleRowChanged(Me, New crmk_sous_familleRowChangeEvent(CType(e.Row,crmk_sous_familleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent crmk_sous_familleRowChanging(Me, New crmk_sous_familleRowChangeEvent(CType(e.Row,crmk_sous_familleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent crmk_sous_familleRowDeleted(Me, New crmk_sous_familleRowChangeEvent(CType(e.Row,crmk_sous_familleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent crmk_sous_familleRowDeleting(Me, New crmk_sous_familleRowChangeEvent(CType(e.Row,crmk_sous_familleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_sous_familleRow(ByVal row As crmk_sous_familleRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class crmk_sous_familleRow
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_sous_famille As crmk_sous_familleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_sous_famille = CType(Me.Table,crmk_sous_familleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_sous_famille.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_sous_famille.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_famille() As String
            Get
                Return CType(Me(Me.tablecrmk_sous_famille.cod_familleColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_sous_famille.cod_familleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_sous_famille() As String
            Get
                Return CType(Me(Me.tablecrmk_sous_famille.cod_sous_familleColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_sous_famille.cod_sous_familleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_sous_famille() As String
            Get
                Return CType(Me(Me.tablecrmk_sous_famille.lib_sous_familleColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_sous_famille.lib_sous_familleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_sous_famille.date_maj_recordColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_maj_record' dans la table 'crmk_sous_famille' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_sous_famille.date_maj_recordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class crmk_sous_familleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_sous_familleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_sous_familleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_sous_familleRow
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
