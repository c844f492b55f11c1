Option Strict Off
Option Explicit On

Partial Public Class dscrmk_commande2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class crmk_commande_2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columnnum_commande = New Global.System.Data.DataColumn("num_commande", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_commande)
            Me.columnlig_commande = New Global.System.Data.DataColumn("lig_commande", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlig_commande)
            Me.columnnum_bloc_data = New Global.System.Data.DataColumn("num_bloc_data", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_bloc_data)
            Me.columnannule = New Global.System.Data.DataColumn("annule", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnannule)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnmesure_erp_001 = New Global.System.Data.DataColumn("mesure_erp_001", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_001)
            Me.columnmesure_erp_002 = New Global.System.Data.DataColumn("mesure_erp_002", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_002)
            Me.columnmesure_erp_003 = New Global.System.Data.DataColumn("mesure_erp_003", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_003)
            Me.columnmesure_erp_004 = New Global.System.Data.DataColumn("mesure_erp_004", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_004)
            Me.columnmesure_erp_005 = New Global.System.Data.DataColumn("mesure_erp_005", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_005)
            Me.columnmesure_erp_006 = New Global.System.Data.DataColumn("mesure_erp_006", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_006)
            Me.columnmesure_erp_007 = New Global.System.Data.DataColumn("mesure_erp_007", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_007)
            Me.columnmesure_erp_008 = New Global.System.Data.DataColumn("mesure_erp_008", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_008)
            Me.columnmesure_erp_009 = New Global.System.Data.DataColumn("mesure_erp_009", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_009)
            Me.columnmesure_erp_010 = New Global.System.Data.DataColumn("mesure_erp_010", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_010)
            Me.columnmesure_erp_011 = New Global.System.Data.DataColumn("mesure_erp_011", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_011)
            Me.columnmesure_erp_012 = New Global.System.Data.DataColumn("mesure_erp_012", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_012)
            Me.columnmesure_erp_013 = New Global.System.Data.DataColumn("mesure_erp_013", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_013)
            Me.columnmesure_erp_014 = New Global.System.Data.DataColumn("mesure_erp_014", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_014)
            Me.columnmesure_erp_015 = New Global.System.Data.DataColumn("mesure_erp_015", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_015)
            Me.columnmesure_erp_016 = New Global.System.Data.DataColumn("mesure_erp_016", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_016)
            Me.columnmesure_erp_017 = New Global.System.Data.DataColumn("mesure_erp_017", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_017)
            Me.columnmesure_erp_018 = New Global.System.Data.DataColumn("mesure_erp_018", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_018)
            Me.columnmesure_erp_019 = New Global.System.Data.DataColumn("mesure_erp_019", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_019)
            Me.columnmesure_erp_020 = New Global.System.Data.DataColumn("mesure_erp_020", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_020)
            Me.columnmesure_erp_021 = New Global.System.Data.DataColumn("mesure_erp_021", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_021)
            Me.columnmesure_erp_022 = New Global.System.Data.DataColumn("mesure_erp_022", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_022)
            Me.columnmesure_erp_023 = New Global.System.Data.DataColumn("mesure_erp_023", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_023)
            Me.columnmesure_erp_024 = New Global.System.Data.DataColumn("mesure_erp_024", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_024)
            Me.columnmesure_erp_025 = New Global.System.Data.DataColumn("mesure_erp_025", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_025)
            Me.columnmesure_erp_026 = New Global.System.Data.DataColumn("mesure_erp_026", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_026)
            Me.columnmesure_erp_027 = New Global.System.Data.DataColumn("mesure_erp_027", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_027)
            Me.columnmesure_erp_028 = New Global.System.Data.DataColumn("mesure_erp_028", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_028)
            Me.columnmesure_erp_029 = New Global.System.Data.DataColumn("mesure_erp_029", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_029)
            Me.columnmesure_erp_030 = New Global.System.Data.DataColumn("mesure_erp_030", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_030)
            Me.columnmesure_erp_031 = New Global.System.Data.DataColumn("mesure_erp_031", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_031)
            Me.columnmesure_erp_032 = New Global.System.Data.DataColumn("mesure_erp_032", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_032)
            Me.columnmesure_erp_033 = New Global.System.Data.DataColumn("mesure_erp_033", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_033)
            Me.columnmesure_erp_034 = New Global.System.Data.DataColumn("mesure_erp_034", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_034)
            Me.columnmesure_erp_035 = New Global.System.Data.DataColumn("mesure_erp_035", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_035)
            Me.columnmesure_erp_036 = New Global.System.Data.DataColumn("mesure_erp_036", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_036)
            Me.columnmesure_erp_037 = New Global.System.Data.DataColumn("mesure_erp_037", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_037)
            Me.columnmesure_erp_038 = New Global.System.Data.DataColumn("mesure_erp_038", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_038)
            Me.columnmesure_erp_039 = New Global.System.Data.DataColumn("mesure_erp_039", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_039)
            Me.columnmesure_erp_040 = New Global.System.Data.DataColumn("mesure_erp_040", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_040)
            Me.columnmesure_erp_041 = New Global.System.Data.DataColumn("mesure_erp_041", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_041)
            Me.columnmesure_erp_042 = New Global.System.Data.DataColumn("mesure_erp_042", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_042)
            Me.columnmesure_erp_043 = New Global.System.Data.DataColumn("mesure_erp_043", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_043)
            Me.columnmesure_erp_044 = New Global.System.Data.DataColumn("mesure_erp_044", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_044)
            Me.columnmesure_erp_045 = New Global.System.Data.DataColumn("mesure_erp_045", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_045)
            Me.columnmesure_erp_046 = New Global.System.Data.DataColumn("mesure_erp_046", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_046)
            Me.columnmesure_erp_047 = New Global.System.Data.DataColumn("mesure_erp_047", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_047)
            Me.columnmesure_erp_048 = New Global.System.Data.DataColumn("mesure_erp_048", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_048)
            Me.columnmesure_erp_049 = New Global.System.Data.DataColumn("mesure_erp_049", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_049)
            Me.columnmesure_erp_050 = New Global.System.Data.DataColumn("mesure_erp_050", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_050)
            Me.columnmesure_erp_051 = New Global.System.Data.DataColumn("mesure_erp_051", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_051)
            Me.columnmesure_erp_052 = New Global.System.Data.DataColumn("mesure_erp_052", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_052)
            Me.columnmesure_erp_053 = New Global.System.Data.DataColumn("mesure_erp_053", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_053)
            Me.columnmesure_erp_054 = New Global.System.Data.DataColumn("mesure_erp_054", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_054)
            Me.columnmesure_erp_055 = New Global.System.Data.DataColumn("mesure_erp_055", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_055)
            Me.columnmesure_erp_056 = New Global.System.Data.DataColumn("mesure_erp_056", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_056)
            Me.columnmesure_erp_057 = New Global.System.Data.DataColumn("mesure_erp_057", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_057)
            Me.columnmesure_erp_058 = New Global.System.Data.DataColumn("mesure_erp_058", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_058)
            Me.columnmesure_erp_059 = New Global.System.Data.DataColumn("mesure_erp_059", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_059)
            Me.columnmesure_erp_060 = New Global.System.Data.DataColumn("mesure_erp_060", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_060)
            Me.columnmesure_erp_061 = New Global.System.Data.DataColumn("mesure_erp_061", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_061)
            Me.columnmesure_erp_062 = New Global.System.Data.DataColumn("mesure_erp_062", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_062)
            Me.columnmesure_erp_063 = New Global.System.Data.DataColumn("mesure_erp_063", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_063)
            Me.columnmesure_erp_064 = New Global.System.Data.DataColumn("mesure_erp_064", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_064)
            Me.columnmesure_erp_065 = New Global.System.Data.DataColumn("mesure_erp_065", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_065)
            Me.columnmesure_erp_066 = New Global.System.Data.DataColumn("mesure_erp_066", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_066)
            Me.columnmesure_erp_067 = New Global.System.Data.DataColumn("mesure_erp_067", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_067)
            Me.columnmesure_erp_068 = New Global.System.Data.DataColumn("mesure_erp_068", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_068)
            Me.columnmesure_erp_069 = New Global.System.Data.DataColumn("mesure_erp_069", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_069)
            Me.columnmesure_erp_070 = New Global.System.Data.DataColumn("mesure_erp_070", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_070)
            Me.columnmesure_erp_071 = New Global.System.Data.DataColumn("mesure_erp_071", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_071)
            Me.columnmesure_erp_072 = New Global.System.Data.DataColumn("mesure_erp_072", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_072)
            Me.columnmesure_erp_073 = New Global.System.Data.DataColumn("mesure_erp_073", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_073)
            Me.columnmesure_erp_074 = New Global.System.Data.DataColumn("mesure_erp_074", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_074)
            Me.columnmesure_erp_075 = New Global.System.Data.DataColumn("mesure_erp_075", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_075)
            Me.columnmesure_erp_076 = New Global.System.Data.DataColumn("mesure_erp_076", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_076)
            Me.columnmesure_erp_077 = New Global.System.Data.DataColumn("mesure_erp_077", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_077)
            Me.columnmesure_erp_078 = New Global.System.Data.DataColumn("mesure_erp_078", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_078)
            Me.columnmesure_erp_079 = New Global.System.Data.DataColumn("mesure_erp_079", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_079)
            Me.columnmesure_erp_080 = New Global.System.Data.DataColumn("mesure_erp_080", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_080)
            Me.columnmesure_erp_081 = New Global.System.Data.DataColumn("mesure_erp_081", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_081)
            Me.columnmesure_erp_082 = New Global.System.Data.DataColumn("mesure_erp_082", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_082)
            Me.columnmesure_erp_083 = New Global.System.Data.DataColumn("mesure_erp_083", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_083)
            Me.columnmesure_erp_084 = New Global.System.Data.DataColumn("mesure_erp_084", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_084)
            Me.columnmesure_erp_085 = New Global.System.Data.DataColumn("mesure_erp_085", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_085)
            Me.columnmesure_erp_086 = New Global.System.Data.DataColumn("mesure_erp_086", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_086)
            Me.columnmesure_erp_087 = New Global.System.Data.DataColumn("mesure_erp_087", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_087)
            Me.columnmesure_erp_088 = New Global.System.Data.DataColumn("mesure_erp_088", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_088)
            Me.columnmesure_erp_089 = New Global.System.Data.DataColumn("mesure_erp_089", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_089)
            Me.columnmesure_erp_090 = New Global.System.Data.DataColumn("mesure_erp_090", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_090)
            Me.columnmesure_erp_091 = New Global.System.Data.DataColumn("mesure_erp_091", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_091)
            Me.columnmesure_erp_092 = New Global.System.Data.DataColumn("mesure_erp_092", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_092)
            Me.columnmesure_erp_093 = New Global.System.Data.DataColumn("mesure_erp_093", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_093)
            Me.columnmesure_erp_094 = New Global.System.Data.DataColumn("mesure_erp_094", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_094)
            Me.columnmesure_erp_095 = New Global.System.Data.DataColumn("mesure_erp_095", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_095)
            Me.columnmesure_erp_096 = New Global.System.Data.DataColumn("mesure_erp_096", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_096)
            Me.columnmesure_erp_097 = New Global.System.Data.DataColumn("mesure_erp_097", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_097)
            Me.columnmesure_erp_098 = New Global.System.Data.DataColumn("mesure_erp_098", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_098)
            Me.columnmesure_erp_099 = New Global.System.Data.DataColumn("mesure_erp_099", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_099)
            Me.columnmesure_erp_100 = New Global.System.Data.DataColumn("mesure_erp_100", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_erp_100)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_env, Me.columnnum_commande, Me.columnlig_commande}, true))
            Me.columnid_env.AllowDBNull = false
            Me.columnnum_commande.AllowDBNull = false
            Me.columnnum_commande.MaxLength = 10
            Me.columnlig_commande.AllowDBNull = false
            Me.columnnum_bloc_data.AllowDBNull = false
            Me.columnnum_bloc_data.MaxLength = 5
            Me.columnannule.AllowDBNull = false
            Me.columndate_maj_record.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_commande_2Row() As crmk_commande_2Row
            Dim rowcrmk_commande_2Row As crmk_commande_2Row = CType(Me.NewRow,crmk_commande_2Row)
            Return rowcrmk_commande_2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_commande_2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_commande_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.crmk_commande_2RowChangedEvent) Is Nothing) Then
                RaiseEvent crmk_commande_2RowChanged(Me, New crmk_commande_2RowChangeEvent(CType(e.Row,crmk_commande_2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.crmk_commande_2RowChangingEvent) Is Nothing) Then
                RaiseEvent crmk_commande_2RowChanging(Me, New crmk_commande_2RowChangeEvent(CType(e.Row,crmk_commande_2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.crmk_commande_2RowDeletedEvent) Is Nothing) Then
                RaiseEvent crmk_commande_2RowDeleted(Me, New crmk_commande_2RowChangeEvent(CType(e.Row,crmk_commande_2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.crmk_commande_2RowDeletingEvent) Is Nothing) Then
                RaiseEvent crmk_commande_2RowDeleting(Me, New crmk_commande_2RowChangeEvent(CType(e.Row,crmk_commande_2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_commande_2Row(ByVal row As crmk_commande_2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dscrmk_commande2 = New dscrmk_commande2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "crmk_commande_2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class crmk_commande_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_commande_2 As crmk_commande_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_commande_2 = CType(Me.Table,crmk_commande_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_commande_2.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_commande_2.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_commande() As String
            Get
                Return CType(Me(Me.tablecrmk_commande_2.num_commandeColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande_2.num_commandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lig_commande() As Short
            Get
                Return CType(Me(Me.tablecrmk_commande_2.lig_commandeColumn),Short)
            End Get
            Set
                Me(Me.tablecrmk_commande_2.lig_commandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_bloc_data() As String
            Get
                Return CType(Me(Me.tablecrmk_commande_2.num_bloc_dataColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande_2.num_bloc_dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property annule() As Short
            Get
                Return CType(Me(Me.tablecrmk_commande_2.annuleColumn),Short)
            End Get
            Set
                Me(Me.tablecrmk_commande_2.annuleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Return CType(Me(Me.tablecrmk_commande_2.date_maj_recordColumn),Date)
            End Get
            Set
                Me(Me.tablecrmk_commande_2.date_maj_recordColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
