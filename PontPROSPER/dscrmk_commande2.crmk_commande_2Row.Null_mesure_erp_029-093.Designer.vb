Option Strict Off
Option Explicit On

Partial Public Class dscrmk_commande2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class crmk_commande_2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_029Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_029Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_030Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_030Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_030Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_030Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_031Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_031Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_031Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_031Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_032Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_032Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_032Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_032Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_033Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_033Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_033Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_033Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_034Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_034Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_034Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_034Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_035Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_035Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_035Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_035Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_036Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_036Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_036Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_036Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_037Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_037Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_037Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_037Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_038Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_038Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_038Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_038Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_039Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_039Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_039Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_039Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_040Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_040Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_040Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_040Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_041Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_041Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_041Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_041Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_042Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_042Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_042Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_042Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_043Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_043Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_043Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_043Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_044Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_044Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_044Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_044Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_045Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_045Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_045Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_045Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_046Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_046Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_046Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_046Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_047Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_047Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_047Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_047Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_048Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_048Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_048Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_048Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_049Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_049Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_049Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_049Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_050Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_050Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_050Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_050Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_051Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_051Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_051Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_051Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_052Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_052Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_052Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_052Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_053Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_053Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_053Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_053Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_054Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_054Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_054Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_054Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_055Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_055Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_055Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_055Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_056Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_056Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_056Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_056Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_057Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_057Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_057Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_057Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_058Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_058Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_058Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_058Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_059Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_059Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_059Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_059Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_060Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_060Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_060Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_060Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_061Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_061Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_061Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_061Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_062Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_062Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_062Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_062Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_063Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_063Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_063Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_063Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_064Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_064Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_064Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_064Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_065Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_065Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_065Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_065Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_066Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_066Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_066Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_066Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_067Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_067Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_067Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_067Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_068Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_068Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_068Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_068Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_069Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_069Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_069Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_069Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_070Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_070Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_070Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_070Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_071Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_071Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_071Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_071Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_072Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_072Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_072Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_072Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_073Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_073Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_073Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_073Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_074Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_074Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_074Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_074Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_075Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_075Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_075Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_075Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_076Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_076Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_076Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_076Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_077Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_077Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_077Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_077Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_078Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_078Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_078Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_078Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_079Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_079Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_079Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_079Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_080Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_080Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_080Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_080Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_081Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_081Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_081Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_081Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_082Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_082Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_082Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_082Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_083Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_083Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_083Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_083Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_084Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_084Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_084Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_084Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_085Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_085Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_085Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_085Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_086Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_086Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_086Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_086Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_087Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_087Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_087Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_087Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_088Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_088Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_088Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_088Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_089Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_089Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_089Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_089Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_090Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_090Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_090Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_090Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_091Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_091Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_091Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_091Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_092Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_092Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_092Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_092Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_093Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_093Column)
        End Function
        
    End Class
    
End Class
