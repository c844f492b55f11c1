Option Strict Off
Option Explicit On

Partial Public Class dscrmk_commande2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class crmk_commande_2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_093Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_093Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_094Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_094Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_094Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_094Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_095Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_095Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_095Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_095Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_096Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_096Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_096Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_096Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_097Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_097Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_097Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_097Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_098Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_098Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_098Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_098Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_099Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_099Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_099Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_099Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_100Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_100Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_100Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class crmk_commande_2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_commande_2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_commande_2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_commande_2Row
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
    
    Public Delegate Sub crmk_commande_2RowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_commande_2RowChangeEvent)
End Class
