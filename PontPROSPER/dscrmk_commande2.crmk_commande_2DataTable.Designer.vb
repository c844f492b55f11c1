Partial Public Class dscrmk_commande2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class crmk_commande_2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_056Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_056
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_057Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_057
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_058Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_058
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_059Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_059
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_060Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_060
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_061Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_061
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_062Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_062
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_063Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_063
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_064Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_064
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_065Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_065
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_066Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_066
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_067Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_067
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_068Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_068
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_069Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_069
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_070Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_070
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_071Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_071
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_072Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_072
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_073Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_073
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_074Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_074
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_075Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_075
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_076Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_076
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_077Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_077
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_078Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_078
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_079Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_079
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_080Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_080
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_081Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_081
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_082Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_082
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_083Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_083
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_084Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_084
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_085Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_085
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_086Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_086
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_087Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_087
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_088Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_088
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_089Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_089
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_090Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_090
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_091Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_091
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_092Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_092
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_093Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_093
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_094Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_094
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_095Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_095
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_096Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_096
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_097Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_097
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_098Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_098
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_099Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_099
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_erp_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_erp_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_commande_2Row
            Get
                Return CType(Me.Rows(index),crmk_commande_2Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_commande_2Row(ByVal row As crmk_commande_2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_commande_2Row( _
                    ByVal id_env As Byte,  _
                    ByVal num_commande As String,  _
                    ByVal lig_commande As Short,  _
                    ByVal num_bloc_data As String,  _
                    ByVal annule As Short,  _
                    ByVal date_maj_record As Date,  _
                    ByVal mesure_erp_001 As Decimal,  _
                    ByVal mesure_erp_002 As Decimal,  _
                    ByVal mesure_erp_003 As Decimal,  _
                    ByVal mesure_erp_004 As Decimal,  _
                    ByVal mesure_erp_005 As Decimal,  _
                    ByVal mesure_erp_006 As Decimal,  _
                    ByVal mesure_erp_007 As Decimal,  _
                    ByVal mesure_erp_008 As Decimal,  _
                    ByVal mesure_erp_009 As Decimal,  _
                    ByVal mesure_erp_010 As Decimal,  _
                    ByVal mesure_erp_011 As Decimal,  _
                    ByVal mesure_erp_012 As Decimal,  _
                    ByVal mesure_erp_013 As Decimal,  _
                    ByVal mesure_erp_014 As Decimal,  _
                    ByVal mesure_erp_015 As Decimal,  _
                    ByVal mesure_erp_016 As Decimal,  _
                    ByVal mesure_erp_017 As Decimal,  _
                    ByVal mesure_erp_018 As Decimal,  _
                    ByVal mesure_erp_019 As Decimal,  _
                    ByVal mesure_erp_020 As Decimal,  _
                    ByVal mesure_erp_021 As Decimal,  _
                    ByVal mesure_erp_022 As Decimal,  _
                    ByVal mesure_erp_023 As Decimal,  _
                    ByVal mesure_erp_024 As Decimal,  _
                    ByVal mesure_erp_025 As Decimal,  _
                    ByVal mesure_erp_026 As Decimal,  _
                    ByVal mesure_erp_027 As Decimal,  _
                    ByVal mesure_erp_028 As Decimal,  _
                    ByVal mesure_erp_029 As Decimal,  _
                    ByVal mesure_erp_030 As Decimal,  _
                    ByVal mesure_erp_031 As Decimal,  _
                    ByVal mesure_erp_032 As Decimal,  _
                    ByVal mesure_erp_033 As Decimal,  _
                    ByVal mesure_erp_034 As Decimal,  _
                    ByVal mesure_erp_035 As Decimal,  _
                    ByVal mesure_erp_036 As Decimal,  _
                    ByVal mesure_erp_037 As Decimal,  _
                    ByVal mesure_erp_038 As Decimal,  _
                    ByVal mesure_erp_039 As Decimal,  _
                    ByVal mesure_erp_040 As Decimal,  _
                    ByVal mesure_erp_041 As Decimal,  _
                    ByVal mesure_erp_042 As Decimal,  _
                    ByVal mesure_erp_043 As Decimal,  _
                    ByVal mesure_erp_044 As Decimal,  _
                    ByVal mesure_erp_045 As Decimal,  _
                    ByVal mesure_erp_046 As Decimal,  _
                    ByVal mesure_erp_047 As Decimal,  _
                    ByVal mesure_erp_048 As Decimal,  _
                    ByVal mesure_erp_049 As Decimal,  _
                    ByVal mesure_erp_050 As Decimal,  _
                    ByVal mesure_erp_051 As Decimal,  _
                    ByVal mesure_erp_052 As Decimal,  _
                    ByVal mesure_erp_053 As Decimal,  _
                    ByVal mesure_erp_054 As Decimal,  _
                    ByVal mesure_erp_055 As Decimal,  _
                    ByVal mesure_erp_056 As Decimal,  _
                    ByVal mesure_erp_057 As Decimal,  _
                    ByVal mesure_erp_058 As Decimal,  _
                    ByVal mesure_erp_059 As Decimal,  _
                    ByVal mesure_erp_060 As Decimal,  _
                    ByVal mesure_erp_061 As Decimal,  _
                    ByVal mesure_erp_062 As Decimal,  _
                    ByVal mesure_erp_063 As Decimal,  _
                    ByVal mesure_erp_064 As Decimal,  _
                    ByVal mesure_erp_065 As Decimal,  _
                    ByVal mesure_erp_066 As Decimal,  _
                    ByVal mesure_erp_067 As Decimal,  _
                    ByVal mesure_erp_068 As Decimal,  _
                    ByVal mesure_erp_069 As Decimal,  _
                    ByVal mesure_erp_070 As Decimal,  _
                    ByVal mesure_erp_071 As Decimal,  _
                    ByVal mesure_erp_072 As Decimal,  _
                    ByVal mesure_erp_073 As Decimal,  _
                    ByVal mesure_erp_074 As Decimal,  _
                    ByVal mesure_erp_075 As Decimal,  _
                    ByVal mesure_erp_076 As Decimal,  _
                    ByVal mesure_erp_077 As Decimal,  _
                    ByVal mesure_erp_078 As Decimal,  _
                    ByVal mesure_erp_079 As Decimal,  _
                    ByVal mesure_erp_080 As Decimal,  _
                    ByVal mesure_erp_081 As Decimal,  _
                    ByVal mesure_erp_082 As Decimal,  _
                    ByVal mesure_erp_083 As Decimal,  _
                    ByVal mesure_erp_084 As Decimal,  _
                    ByVal mesure_erp_085 As Decimal,  _
                    ByVal mesure_erp_086 As Decimal,  _
                    ByVal mesure_erp_087 As Decimal,  _
                    ByVal mesure_erp_088 As Decimal,  _
                    ByVal mesure_erp_089 As Decimal,  _
                    ByVal mesure_erp_090 As Decimal,  _
                    ByVal mesure_erp_091 As Decimal,  _
                    ByVal mesure_erp_092 As Decimal,  _
                    ByVal mesure_erp_093 As Decimal,  _
                    ByVal mesure_erp_094 As Decimal,  _
                    ByVal mesure_erp_095 As Decimal,  _
                    ByVal mesure_erp_096 As Decimal,  _
                    ByVal mesure_erp_097 As Decimal,  _
                    ByVal mesure_erp_098 As Decimal,  _
                    ByVal mesure_erp_099 As Decimal,  _
                    ByVal mesure_erp_100 As Decimal) As crmk_commande_2Row
            Dim rowcrmk_commande_2Row As crmk_commande_2Row = CType(Me.NewRow,crmk_commande_2Row)
            Dim columnValuesArray() As Object = New Object() {id_env, num_commande, lig_commande, num_bloc_data, annule, date_maj_record, mesure_erp_001, mesure_erp_002, mesure_erp_003, mesure_erp_004, mesure_erp_005, mesure_erp_006, mesure_erp_007, mesure_erp_008, mesure_erp_009, mesure_erp_010, mesure_erp_011, mesure_erp_012, mesure_erp_013, mesure_erp_014, mesure_erp_015, mesure_erp_016, mesure_erp_017, mesure_erp_018, mesure_erp_019, mesure_erp_020, mesure_erp_021, mesure_erp_022, mesure_erp_023, mesure_erp_024, mesure_erp_025, mesure_erp_026, mesure_erp_027, mesure_erp_028, mesure_erp_029, mesure_erp_030, mesure_erp_031, mesure_erp_032, mesure_erp_033, mesure_erp_034, mesure_erp_035, mesure_erp_036, mesure_erp_037, mesure_erp_038, mesure_erp_039, mesure_erp_040, mesure_erp_041, mesure_erp_042, mesure_erp_043, mesure_erp_044, mesure_erp_045, mesure_erp_046, mesure_erp_047, mesure_erp_048, mesure_erp_049, mesure_erp_050, mesure_erp_051, mesure_erp_052, mesure_erp_053, mesure_erp_054, mesure_erp_055, mesure_erp_056, mesure_erp_057, mesure_erp_058, mesure_erp_059, mesure_erp_060, mesure_erp_061, mesure_erp_062, mesure_erp_063, mesure_erp_064, mesure_erp_065, mesure_erp_066, mesure_erp_067, mesure_erp_068, mesure_erp_069, mesure_erp_070, mesure_erp_071, mesure_erp_072, mesure_erp_073, mesure_erp_074, mesure_erp_075, mesure_erp_076, mesure_erp_077, mesure_erp_078, mesure_erp_079, mesure_erp_080, mesure_erp_081, mesure_erp_082, mesure_erp_083, mesure_erp_084, mesure_erp_085, mesure_erp_086, mesure_erp_087, mesure_erp_088, mesure_erp_089, mesure_erp_090, mesure_erp_091, mesure_erp_092, mesure_erp_093, mesure_erp_094, mesure_erp_095, mesure_erp_096, mesure_erp_097, mesure_erp_098, mesure_erp_099, mesure_erp_100}
            rowcrmk_commande_2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_commande_2Row)
            Return rowcrmk_commande_2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_envnum_commandelig_commande(ByVal id_env As Byte, ByVal num_commande As String, ByVal lig_commande As Short) As crmk_commande_2Row
            Return CType(Me.Rows.Find(New Object() {id_env, num_commande, lig_commande}),crmk_commande_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_commande_2DataTable = CType(MyBase.Clone,crmk_commande_2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_commande_2DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columnnum_commande = MyBase.Columns("num_commande")
            Me.columnlig_commande = MyBase.Columns("lig_commande")
            Me.columnnum_bloc_data = MyBase.Columns("num_bloc_data")
            Me.columnannule = MyBase.Columns("annule")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
            Me.columnmesure_erp_001 = MyBase.Columns("mesure_erp_001")
            Me.columnmesure_erp_002 = MyBase.Columns("mesure_erp_002")
            Me.columnmesure_erp_003 = MyBase.Columns("mesure_erp_003")
            Me.columnmesure_erp_004 = MyBase.Columns("mesure_erp_004")
            Me.columnmesure_erp_005 = MyBase.Columns("mesure_erp_005")
            Me.columnmesure_erp_006 = MyBase.Columns("mesure_erp_006")
            Me.columnmesure_erp_007 = MyBase.Columns("mesure_erp_007")
            Me.columnmesure_erp_008 = MyBase.Columns("mesure_erp_008")
            Me.columnmesure_erp_009 = MyBase.Columns("mesure_erp_009")
            Me.columnmesure_erp_010 = MyBase.Columns("mesure_erp_010")
            Me.columnmesure_erp_011 = MyBase.Columns("mesure_erp_011")
            Me.columnmesure_erp_012 = MyBase.Columns("mesure_erp_012")
            Me.columnmesure_erp_013 = MyBase.Columns("mesure_erp_013")
            Me.columnmesure_erp_014 = MyBase.Columns("mesure_erp_014")
            Me.columnmesure_erp_015 = MyBase.Columns("mesure_erp_015")
            Me.columnmesure_erp_016 = MyBase.Columns("mesure_erp_016")
            Me.columnmesure_erp_017 = MyBase.Columns("mesure_erp_017")
            Me.columnmesure_erp_018 = MyBase.Columns("mesure_erp_018")
            Me.columnmesure_erp_019 = MyBase.Columns("mesure_erp_019")
            Me.columnmesure_erp_020 = MyBase.Columns("mesure_erp_020")
            Me.columnmesure_erp_021 = MyBase.Columns("mesure_erp_021")
            Me.columnmesure_erp_022 = MyBase.Columns("mesure_erp_022")
            Me.columnmesure_erp_023 = MyBase.Columns("mesure_erp_023")
            Me.columnmesure_erp_024 = MyBase.Columns("mesure_erp_024")
            Me.columnmesure_erp_025 = MyBase.Columns("mesure_erp_025")
            Me.columnmesure_erp_026 = MyBase.Columns("mesure_erp_026")
            Me.columnmesure_erp_027 = MyBase.Columns("mesure_erp_027")
            Me.columnmesure_erp_028 = MyBase.Columns("mesure_erp_028")
            Me.columnmesure_erp_029 = MyBase.Columns("mesure_erp_029")
            Me.columnmesure_erp_030 = MyBase.Columns("mesure_erp_030")
            Me.columnmesure_erp_031 = MyBase.Columns("mesure_erp_031")
            Me.columnmesure_erp_032 = MyBase.Columns("mesure_erp_032")
            Me.columnmesure_erp_033 = MyBase.Columns("mesure_erp_033")
            Me.columnmesure_erp_034 = MyBase.Columns("mesure_erp_034")
            Me.columnmesure_erp_035 = MyBase.Columns("mesure_erp_035")
            Me.columnmesure_erp_036 = MyBase.Columns("mesure_erp_036")
            Me.columnmesure_erp_037 = MyBase.Columns("mesure_erp_037")
            Me.columnmesure_erp_038 = MyBase.Columns("mesure_erp_038")
            Me.columnmesure_erp_039 = MyBase.Columns("mesure_erp_039")
            Me.columnmesure_erp_040 = MyBase.Columns("mesure_erp_040")
            Me.columnmesure_erp_041 = MyBase.Columns("mesure_erp_041")
            Me.columnmesure_erp_042 = MyBase.Columns("mesure_erp_042")
            Me.columnmesure_erp_043 = MyBase.Columns("mesure_erp_043")
            Me.columnmesure_erp_044 = MyBase.Columns("mesure_erp_044")
            Me.columnmesure_erp_045 = MyBase.Columns("mesure_erp_045")
            Me.columnmesure_erp_046 = MyBase.Columns("mesure_erp_046")
            Me.columnmesure_erp_047 = MyBase.Columns("mesure_erp_047")
            Me.columnmesure_erp_048 = MyBase.Columns("mesure_erp_048")
            Me.columnmesure_erp_049 = MyBase.Columns("mesure_erp_049")
            Me.columnmesure_erp_050 = MyBase.Columns("mesure_erp_050")
            Me.columnmesure_erp_051 = MyBase.Columns("mesure_erp_051")
            Me.columnmesure_erp_052 = MyBase.Columns("mesure_erp_052")
            Me.columnmesure_erp_053 = MyBase.Columns("mesure_erp_053")
            Me.columnmesure_erp_054 = MyBase.Columns("mesure_erp_054")
            Me.columnmesure_erp_055 = MyBase.Columns("mesure_erp_055")
            Me.columnmesure_erp_056 = MyBase.Columns("mesure_erp_056")
            Me.columnmesure_erp_057 = MyBase.Columns("mesure_erp_057")
            Me.columnmesure_erp_058 = MyBase.Columns("mesure_erp_058")
            Me.columnmesure_erp_059 = MyBase.Columns("mesure_erp_059")
            Me.columnmesure_erp_060 = MyBase.Columns("mesure_erp_060")
            Me.columnmesure_erp_061 = MyBase.Columns("mesure_erp_061")
            Me.columnmesure_erp_062 = MyBase.Columns("mesure_erp_062")
            Me.columnmesure_erp_063 = MyBase.Columns("mesure_erp_063")
            Me.columnmesure_erp_064 = MyBase.Columns("mesure_erp_064")
            Me.columnmesure_erp_065 = MyBase.Columns("mesure_erp_065")
            Me.columnmesure_erp_066 = MyBase.Columns("mesure_erp_066")
            Me.columnmesure_erp_067 = MyBase.Columns("mesure_erp_067")
            Me.columnmesure_erp_068 = MyBase.Columns("mesure_erp_068")
            Me.columnmesure_erp_069 = MyBase.Columns("mesure_erp_069")
            Me.columnmesure_erp_070 = MyBase.Columns("mesure_erp_070")
            Me.columnmesure_erp_071 = MyBase.Columns("mesure_erp_071")
            Me.columnmesure_erp_072 = MyBase.Columns("mesure_erp_072")
            Me.columnmesure_erp_073 = MyBase.Columns("mesure_erp_073")
            Me.columnmesure_erp_074 = MyBase.Columns("mesure_erp_074")
            Me.columnmesure_erp_075 = MyBase.Columns("mesure_erp_075")
            Me.columnmesure_erp_076 = MyBase.Columns("mesure_erp_076")
            Me.columnmesure_erp_077 = MyBase.Columns("mesure_erp_077")
            Me.columnmesure_erp_078 = MyBase.Columns("mesure_erp_078")
            Me.columnmesure_erp_079 = MyBase.Columns("mesure_erp_079")
            Me.columnmesure_erp_080 = MyBase.Columns("mesure_erp_080")
            Me.columnmesure_erp_081 = MyBase.Columns("mesure_erp_081")
            Me.columnmesure_erp_082 = MyBase.Columns("mesure_erp_082")
            Me.columnmesure_erp_083 = MyBase.Columns("mesure_erp_083")
            Me.columnmesure_erp_084 = MyBase.Columns("mesure_erp_084")
            Me.columnmesure_erp_085 = MyBase.Columns("mesure_erp_085")
            Me.columnmesure_erp_086 = MyBase.Columns("mesure_erp_086")
            Me.columnmesure_erp_087 = MyBase.Columns("mesure_erp_087")
            Me.columnmesure_erp_088 = MyBase.Columns("mesure_erp_088")
            Me.columnmesure_erp_089 = MyBase.Columns("mesure_erp_089")
            Me.columnmesure_erp_090 = MyBase.Columns("mesure_erp_090")
            Me.columnmesure_erp_091 = MyBase.Columns("mesure_erp_091")
            Me.columnmesure_erp_092 = MyBase.Columns("mesure_erp_092")
            Me.columnmesure_erp_093 = MyBase.Columns("mesure_erp_093")
            Me.columnmesure_erp_094 = MyBase.Columns("mesure_erp_094")
            Me.columnmesure_erp_095 = MyBase.Columns("mesure_erp_095")
            Me.columnmesure_erp_096 = MyBase.Columns("mesure_erp_096")
            Me.columnmesure_erp_097 = MyBase.Columns("mesure_erp_097")
            Me.columnmesure_erp_098 = MyBase.Columns("mesure_erp_098")
            Me.columnmesure_erp_099 = MyBase.Columns("mesure_erp_099")
            Me.columnmesure_erp_100 = MyBase.Columns("mesure_erp_100")
        End Sub
        
    End Class
    
End Class
