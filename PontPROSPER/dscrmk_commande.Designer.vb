Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dscrmk_commande"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dscrmk_commande
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_commande As crmk_commandeDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("crmk_commande")) Is Nothing) Then
                MyBase.Tables.Add(New crmk_commandeDataTable(ds.Tables("crmk_commande")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property crmk_commande() As crmk_commandeDataTable
        Get
            Return Me.tablecrmk_commande
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_commande = CType(MyBase.Clone,dscrmk_commande)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("crmk_commande")) Is Nothing) Then
                MyBase.Tables.Add(New crmk_commandeDataTable(ds.Tables("crmk_commande")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecrmk_commande = CType(MyBase.Tables("crmk_commande"),crmk_commandeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecrmk_commande) Is Nothing) Then
                Me.tablecrmk_commande.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_commande"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_commande.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecrmk_commande = New crmk_commandeDataTable()
        MyBase.Tables.Add(Me.tablecrmk_commande)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecrmk_commande() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dscrmk_commande = New dscrmk_commande()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub crmk_commandeRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_commandeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class crmk_commandeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columnnum_commande As Global.System.Data.DataColumn
        
        Private columnlig_commande As Global.System.Data.DataColumn
        
        Private columnnum_bloc_data As Global.System.Data.DataColumn
        
        Private columnannule As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        Private columnfacture_avoir As Global.System.Data.DataColumn
        
        Private columncod_societe As Global.System.Data.DataColumn
        
        Private columndate_commande As Global.System.Data.DataColumn
        
        Private columnreference_client As Global.System.Data.DataColumn
        
        Private columnreference_liaison As Global.System.Data.DataColumn
        
        Private columncod_type_commande As Global.System.Data.DataColumn
        
        Private columncod_mode_reglem As Global.System.Data.DataColumn
        
        Private columncod_echeance As Global.System.Data.DataColumn
        
        Private columnlib_ent_commande As Global.System.Data.DataColumn
        
        Private columncod_zone_param_c1 As Global.System.Data.DataColumn
        
        Private columncod_famille As Global.System.Data.DataColumn
        
        Private columncod_sous_famille As Global.System.Data.DataColumn
        
        Private columncod_produit As Global.System.Data.DataColumn
        
        Private columnlib_lig_commande As Global.System.Data.DataColumn
        
        Private columncod_commercial As Global.System.Data.DataColumn
        
        Private columncod_suivi_affaire As Global.System.Data.DataColumn
        
        Private columncod_stat_1 As Global.System.Data.DataColumn
        
        Private columncod_stat_2 As Global.System.Data.DataColumn
        
        Private columncod_stat_3 As Global.System.Data.DataColumn
        
        Private columncod_stat_4 As Global.System.Data.DataColumn
        
        Private columndate_liv_souhaitee As Global.System.Data.DataColumn
        
        Private columndate_liv_confirmee As Global.System.Data.DataColumn
        
        Private columncommande_soldee As Global.System.Data.DataColumn
        
        Private columnprix_vente_dev As Global.System.Data.DataColumn
        
        Private columncod_devise As Global.System.Data.DataColumn
        
        Private columncod_unite_vente As Global.System.Data.DataColumn
        
        Private columntaux_remise As Global.System.Data.DataColumn
        
        Private columntaux_escompte As Global.System.Data.DataColumn
        
        Private columnmtt_cde_brut_dev As Global.System.Data.DataColumn
        
        Private columnmtt_cde_rist_dev As Global.System.Data.DataColumn
        
        Private columnmtt_cde_net_dev As Global.System.Data.DataColumn
        
        Private columnqte_commandee As Global.System.Data.DataColumn
        
        Private columnqte_livree As Global.System.Data.DataColumn
        
        Private columnqte_facturee As Global.System.Data.DataColumn
        
        Private columnqte_retournee As Global.System.Data.DataColumn
        
        Private columnmtt_cde_brut As Global.System.Data.DataColumn
        
        Private columnmtt_cde_rist As Global.System.Data.DataColumn
        
        Private columnmtt_cde_net As Global.System.Data.DataColumn
        
        Private columnmtt_liv_brut As Global.System.Data.DataColumn
        
        Private columnmtt_liv_rist As Global.System.Data.DataColumn
        
        Private columnmtt_liv_net As Global.System.Data.DataColumn
        
        Private columnmtt_fac_brut As Global.System.Data.DataColumn
        
        Private columnmtt_fac_rist As Global.System.Data.DataColumn
        
        Private columnmtt_fac_net As Global.System.Data.DataColumn
        
        Private columnmtt_ret_brut As Global.System.Data.DataColumn
        
        Private columnmtt_ret_rist As Global.System.Data.DataColumn
        
        Private columnmtt_ret_net As Global.System.Data.DataColumn
        
        Private columnpoids_uni_brut As Global.System.Data.DataColumn
        
        Private columnpoids_uni_net As Global.System.Data.DataColumn
        
        Private columnsurface_uni_brute As Global.System.Data.DataColumn
        
        Private columnsurface_uni_nette As Global.System.Data.DataColumn
        
        Private columncod_pays As Global.System.Data.DataColumn
        
        Private columncod_postal_fr As Global.System.Data.DataColumn
        
        Private columncod_sect_geo As Global.System.Data.DataColumn
        
        Private columncod_sect_activite As Global.System.Data.DataColumn
        
        Private columncod_categorie As Global.System.Data.DataColumn
        
        Private columncod_cl_zpar1 As Global.System.Data.DataColumn
        
        Private columncod_naf As Global.System.Data.DataColumn
        
        Private columnqte_reste_a_liv As Global.System.Data.DataColumn
        
        Private columnqte_reste_a_fac As Global.System.Data.DataColumn
        
        Private columnmtt_rsta_liv_brut As Global.System.Data.DataColumn
        
        Private columnmtt_rsta_liv_rist As Global.System.Data.DataColumn
        
        Private columnmtt_rsta_liv_net As Global.System.Data.DataColumn
        
        Private columnmtt_rsta_fac_brut As Global.System.Data.DataColumn
        
        Private columnmtt_rsta_fac_rist As Global.System.Data.DataColumn
        
        Private columnmtt_rsta_fac_net As Global.System.Data.DataColumn
        
        Private columncod_groupe_erp As Global.System.Data.DataColumn
        
        Private columncde_commerciale As Global.System.Data.DataColumn
        
        Private columncde_production As Global.System.Data.DataColumn
        
        Private columnaxe_conf_1 As Global.System.Data.DataColumn
        
        Private columnaxe_conf_2 As Global.System.Data.DataColumn
        
        Private columnaxe_conf_3 As Global.System.Data.DataColumn
        
        Private columnaxe_conf_4 As Global.System.Data.DataColumn
        
        Private columnaxe_conf_5 As Global.System.Data.DataColumn
        
        Private columnmesure_conf_1 As Global.System.Data.DataColumn
        
        Private columnmesure_conf_2 As Global.System.Data.DataColumn
        
        Private columnmesure_conf_3 As Global.System.Data.DataColumn
        
        Private columnmesure_conf_4 As Global.System.Data.DataColumn
        
        Private columnmesure_conf_5 As Global.System.Data.DataColumn
        
        Private columncod_societe_fac As Global.System.Data.DataColumn
        
        Private columncod_pays_fac As Global.System.Data.DataColumn
        
        Private columncod_postal_fr_fac As Global.System.Data.DataColumn
        
        Private columncod_sect_geo_fac As Global.System.Data.DataColumn
        
        Private columncod_societe_liv As Global.System.Data.DataColumn
        
        Private columncod_pays_liv As Global.System.Data.DataColumn
        
        Private columncod_postal_fr_liv As Global.System.Data.DataColumn
        
        Private columncod_sect_geo_liv As Global.System.Data.DataColumn
        
        Private columncod_commercial_cli As Global.System.Data.DataColumn
        
        Private columncod_qualite_mat As Global.System.Data.DataColumn
        
        Private columncod_fam_qual As Global.System.Data.DataColumn
        
        Private columncod_sous_fam_qual As Global.System.Data.DataColumn
        
        Private columnref_prod_client As Global.System.Data.DataColumn
        
        Private columnlib_prod_client As Global.System.Data.DataColumn
        
        Private columnqte_lancee As Global.System.Data.DataColumn
        
        Private columnqte_fabriquee As Global.System.Data.DataColumn
        
        Private columnqte_reste_a_fab As Global.System.Data.DataColumn
        
        Private columnfabrication_soldee As Global.System.Data.DataColumn
        
        Private columnmtt_prx_revient As Global.System.Data.DataColumn
        
        Private columncod_amalgame As Global.System.Data.DataColumn
        
        Private columndate_histo As Global.System.Data.DataColumn
        
        Private columndate_cloture As Global.System.Data.DataColumn
        
        Private columndossier_histo As Global.System.Data.DataColumn
        
        Private columndossier_clos As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_commande"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_envColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_env
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_commandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_commande
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lig_commandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlig_commande
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_bloc_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_bloc_data
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property annuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnannule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_maj_recordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_maj_record
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property facture_avoirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfacture_avoir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_societeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_societe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_commandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_commande
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reference_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreference_client
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reference_liaisonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreference_liaison
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_type_commandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_type_commande
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_mode_reglemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_mode_reglem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_echeanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_echeance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_ent_commandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_ent_commande
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_zone_param_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_zone_param_c1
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
        Public ReadOnly Property cod_produitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_produit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_lig_commandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_lig_commande
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_commercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_commercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_suivi_affaireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_suivi_affaire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_stat_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_stat_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_stat_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_stat_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_stat_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_stat_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_stat_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_stat_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_liv_souhaiteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_liv_souhaitee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_liv_confirmeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_liv_confirmee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property commande_soldeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncommande_soldee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prix_vente_devColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprix_vente_dev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_deviseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_devise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_unite_venteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_unite_vente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taux_remiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaux_remise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taux_escompteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaux_escompte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_cde_brut_devColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_cde_brut_dev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_cde_rist_devColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_cde_rist_dev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_cde_net_devColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_cde_net_dev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qte_commandeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte_commandee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qte_livreeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte_livree
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qte_factureeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte_facturee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qte_retourneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte_retournee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_cde_brutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_cde_brut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_cde_ristColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_cde_rist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_cde_netColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_cde_net
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_liv_brutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_liv_brut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_liv_ristColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_liv_rist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_liv_netColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_liv_net
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_fac_brutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_fac_brut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_fac_ristColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_fac_rist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_fac_netColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_fac_net
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_ret_brutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_ret_brut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_ret_ristColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_ret_rist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_ret_netColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_ret_net
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property poids_uni_brutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpoids_uni_brut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property poids_uni_netColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpoids_uni_net
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property surface_uni_bruteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurface_uni_brute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property surface_uni_netteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurface_uni_nette
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_paysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_pays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_postal_frColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_postal_fr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_sect_geoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_sect_geo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_sect_activiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_sect_activite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_categorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_categorie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_cl_zpar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cl_zpar1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_nafColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_naf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qte_reste_a_livColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte_reste_a_liv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qte_reste_a_facColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte_reste_a_fac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_rsta_liv_brutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_rsta_liv_brut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_rsta_liv_ristColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_rsta_liv_rist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_rsta_liv_netColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_rsta_liv_net
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_rsta_fac_brutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_rsta_fac_brut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_rsta_fac_ristColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_rsta_fac_rist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_rsta_fac_netColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_rsta_fac_net
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_groupe_erpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_groupe_erp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cde_commercialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncde_commerciale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cde_productionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncde_production
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property axe_conf_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxe_conf_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property axe_conf_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxe_conf_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property axe_conf_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxe_conf_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property axe_conf_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxe_conf_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property axe_conf_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxe_conf_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_conf_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_conf_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_conf_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_conf_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_conf_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_conf_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_conf_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_conf_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mesure_conf_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_conf_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_societe_facColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_societe_fac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_pays_facColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_pays_fac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_postal_fr_facColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_postal_fr_fac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_sect_geo_facColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_sect_geo_fac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_societe_livColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_societe_liv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_pays_livColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_pays_liv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_postal_fr_livColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_postal_fr_liv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_sect_geo_livColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_sect_geo_liv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_commercial_cliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_commercial_cli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_qualite_matColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_qualite_mat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_fam_qualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_fam_qual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_sous_fam_qualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_sous_fam_qual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ref_prod_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnref_prod_client
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_prod_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_prod_client
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qte_lanceeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte_lancee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qte_fabriqueeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte_fabriquee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qte_reste_a_fabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte_reste_a_fab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fabrication_soldeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfabrication_soldee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_prx_revientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_prx_revient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_amalgameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_amalgame
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_histoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_histo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_clotureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_cloture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dossier_histoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndossier_histo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dossier_closColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndossier_clos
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_commandeRow
            Get
                Return CType(Me.Rows(index),crmk_commandeRow)
            End Get
        End Property
        
        Public Event crmk_commandeRowChanging As crmk_commandeRowChangeEventHandler
        
        Public Event crmk_commandeRowChanged As crmk_commandeRowChangeEventHandler
        
        Public Event crmk_commandeRowDeleting As crmk_commandeRowChangeEventHandler
        
        Public Event crmk_commandeRowDeleted As crmk_commandeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_commandeRow(ByVal row As crmk_commandeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_commandeRow( _
                    ByVal id_env As Byte,  _
                    ByVal num_commande As String,  _
                    ByVal lig_commande As Short,  _
                    ByVal num_bloc_data As String,  _
                    ByVal annule As Short,  _
                    ByVal date_maj_record As Date,  _
                    ByVal facture_avoir As String,  _
                    ByVal cod_societe As String,  _
                    ByVal date_commande As Date,  _
                    ByVal reference_client As String,  _
                    ByVal reference_liaison As String,  _
                    ByVal cod_type_commande As String,  _
                    ByVal cod_mode_reglem As String,  _
                    ByVal cod_echeance As String,  _
                    ByVal lib_ent_commande As String,  _
                    ByVal cod_zone_param_c1 As String,  _
                    ByVal cod_famille As String,  _
                    ByVal cod_sous_famille As String,  _
                    ByVal cod_produit As String,  _
                    ByVal lib_lig_commande As String,  _
                    ByVal cod_commercial As String,  _
                    ByVal cod_suivi_affaire As String,  _
                    ByVal cod_stat_1 As String,  _
                    ByVal cod_stat_2 As String,  _
                    ByVal cod_stat_3 As String,  _
                    ByVal cod_stat_4 As String,  _
                    ByVal date_liv_souhaitee As Date,  _
                    ByVal date_liv_confirmee As Date,  _
                    ByVal commande_soldee As Byte,  _
                    ByVal prix_vente_dev As Decimal,  _
                    ByVal cod_devise As String,  _
                    ByVal cod_unite_vente As String,  _
                    ByVal taux_remise As Decimal,  _
                    ByVal taux_escompte As Decimal,  _
                    ByVal mtt_cde_brut_dev As Decimal,  _
                    ByVal mtt_cde_rist_dev As Decimal,  _
                    ByVal mtt_cde_net_dev As Decimal,  _
                    ByVal qte_commandee As Decimal,  _
                    ByVal qte_livree As Decimal,  _
                    ByVal qte_facturee As Decimal,  _
                    ByVal qte_retournee As Decimal,  _
                    ByVal mtt_cde_brut As Decimal,  _
                    ByVal mtt_cde_rist As Decimal,  _
                    ByVal mtt_cde_net As Decimal,  _
                    ByVal mtt_liv_brut As Decimal,  _
                    ByVal mtt_liv_rist As Decimal,  _
                    ByVal mtt_liv_net As Decimal,  _
                    ByVal mtt_fac_brut As Decimal,  _
                    ByVal mtt_fac_rist As Decimal,  _
                    ByVal mtt_fac_net As Decimal,  _
                    ByVal mtt_ret_brut As Decimal,  _
                    ByVal mtt_ret_rist As Decimal,  _
                    ByVal mtt_ret_net As Decimal,  _
                    ByVal poids_uni_brut As Decimal,  _
                    ByVal poids_uni_net As Decimal,  _
                    ByVal surface_uni_brute As Decimal,  _
                    ByVal surface_uni_nette As Decimal,  _
                    ByVal cod_pays As String,  _
                    ByVal cod_postal_fr As String,  _
                    ByVal cod_sect_geo As String,  _
                    ByVal cod_sect_activite As String,  _
                    ByVal cod_categorie As String,  _
                    ByVal cod_cl_zpar1 As String,  _
                    ByVal cod_naf As String,  _
                    ByVal qte_reste_a_liv As Decimal,  _
                    ByVal qte_reste_a_fac As Decimal,  _
                    ByVal mtt_rsta_liv_brut As Decimal,  _
                    ByVal mtt_rsta_liv_rist As Decimal,  _
                    ByVal mtt_rsta_liv_net As Decimal,  _
                    ByVal mtt_rsta_fac_brut As Decimal,  _
                    ByVal mtt_rsta_fac_rist As Decimal,  _
                    ByVal mtt_rsta_fac_net As Decimal,  _
                    ByVal cod_groupe_erp As String,  _
                    ByVal cde_commerciale As Byte,  _
                    ByVal cde_production As Byte,  _
                    ByVal axe_conf_1 As String,  _
                    ByVal axe_conf_2 As String,  _
                    ByVal axe_conf_3 As String,  _
                    ByVal axe_conf_4 As String,  _
                    ByVal axe_conf_5 As String,  _
                    ByVal mesure_conf_1 As Decimal,  _
                    ByVal mesure_conf_2 As Decimal,  _
                    ByVal mesure_conf_3 As Decimal,  _
                    ByVal mesure_conf_4 As Decimal,  _
                    ByVal mesure_conf_5 As Decimal,  _
                    ByVal cod_societe_fac As String,  _
                    ByVal cod_pays_fac As String,  _
                    ByVal cod_postal_fr_fac As String,  _
                    ByVal cod_sect_geo_fac As String,  _
                    ByVal cod_societe_liv As String,  _
                    ByVal cod_pays_liv As String,  _
                    ByVal cod_postal_fr_liv As String,  _
                    ByVal cod_sect_geo_liv As String,  _
                    ByVal cod_commercial_cli As String,  _
                    ByVal cod_qualite_mat As String,  _
                    ByVal cod_fam_qual As String,  _
                    ByVal cod_sous_fam_qual As String,  _
                    ByVal ref_prod_client As String,  _
                    ByVal lib_prod_client As String,  _
                    ByVal qte_lancee As Decimal,  _
                    ByVal qte_fabriquee As Decimal,  _
                    ByVal qte_reste_a_fab As Decimal,  _
                    ByVal fabrication_soldee As Short,  _
                    ByVal mtt_prx_revient As Decimal,  _
                    ByVal cod_amalgame As String,  _
                    ByVal date_histo As Date,  _
                    ByVal date_cloture As Date,  _
                    ByVal dossier_histo As Byte,  _
                    ByVal dossier_clos As Byte) As crmk_commandeRow
            Dim rowcrmk_commandeRow As crmk_commandeRow = CType(Me.NewRow,crmk_commandeRow)
            Dim columnValuesArray() As Object = New Object() {id_env, num_commande, lig_commande, num_bloc_data, annule, date_maj_record, facture_avoir, cod_societe, date_commande, reference_client, reference_liaison, cod_type_commande, cod_mode_reglem, cod_echeance, lib_ent_commande, cod_zone_param_c1, cod_famille, cod_sous_famille, cod_produit, lib_lig_commande, cod_commercial, cod_suivi_affaire, cod_stat_1, cod_stat_2, cod_stat_3, cod_stat_4, date_liv_souhaitee, date_liv_confirmee, commande_soldee, prix_vente_dev, cod_devise, cod_unite_vente, taux_remise, taux_escompte, mtt_cde_brut_dev, mtt_cde_rist_dev, mtt_cde_net_dev, qte_commandee, qte_livree, qte_facturee, qte_retournee, mtt_cde_brut, mtt_cde_rist, mtt_cde_net, mtt_liv_brut, mtt_liv_rist, mtt_liv_net, mtt_fac_brut, mtt_fac_rist, mtt_fac_net, mtt_ret_brut, mtt_ret_rist, mtt_ret_net, poids_uni_brut, poids_uni_net, surface_uni_brute, surface_uni_nette, cod_pays, cod_postal_fr, cod_sect_geo, cod_sect_activite, cod_categorie, cod_cl_zpar1, cod_naf, qte_reste_a_liv, qte_reste_a_fac, mtt_rsta_liv_brut, mtt_rsta_liv_rist, mtt_rsta_liv_net, mtt_rsta_fac_brut, mtt_rsta_fac_rist, mtt_rsta_fac_net, cod_groupe_erp, cde_commerciale, cde_production, axe_conf_1, axe_conf_2, axe_conf_3, axe_conf_4, axe_conf_5, mesure_conf_1, mesure_conf_2, mesure_conf_3, mesure_conf_4, mesure_conf_5, cod_societe_fac, cod_pays_fac, cod_postal_fr_fac, cod_sect_geo_fac, cod_societe_liv, cod_pays_liv, cod_postal_fr_liv, cod_sect_geo_liv, cod_commercial_cli, cod_qualite_mat, cod_fam_qual, cod_sous_fam_qual, ref_prod_client, lib_prod_client, qte_lancee, qte_fabriquee, qte_reste_a_fab, fabrication_soldee, mtt_prx_revient, cod_amalgame, date_histo, date_cloture, dossier_histo, dossier_clos}
            rowcrmk_commandeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_commandeRow)
            Return rowcrmk_commandeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_envnum_commandelig_commande(ByVal id_env As Byte, ByVal num_commande As String, ByVal lig_commande As Short) As crmk_commandeRow
            Return CType(Me.Rows.Find(New Object() {id_env, num_commande, lig_commande}),crmk_commandeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_commandeDataTable = CType(MyBase.Clone,crmk_commandeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_commandeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columnnum_commande = MyBase.Columns("num_commande")
            Me.columnlig_commande = MyBase.Columns("lig_commande")
            Me.columnnum_bloc_data = MyBase.Columns("num_bloc_data")
            Me.columnannule = MyBase.Columns("annule")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
            Me.columnfacture_avoir = MyBase.Columns("facture_avoir")
            Me.columncod_societe = MyBase.Columns("cod_societe")
            Me.columndate_commande = MyBase.Columns("date_commande")
            Me.columnreference_client = MyBase.Columns("reference_client")
            Me.columnreference_liaison = MyBase.Columns("reference_liaison")
            Me.columncod_type_commande = MyBase.Columns("cod_type_commande")
            Me.columncod_mode_reglem = MyBase.Columns("cod_mode_reglem")
            Me.columncod_echeance = MyBase.Columns("cod_echeance")
            Me.columnlib_ent_commande = MyBase.Columns("lib_ent_commande")
            Me.columncod_zone_param_c1 = MyBase.Columns("cod_zone_param_c1")
            Me.columncod_famille = MyBase.Columns("cod_famille")
            Me.columncod_sous_famille = MyBase.Columns("cod_sous_famille")
            Me.columncod_produit = MyBase.Columns("cod_produit")
            Me.columnlib_lig_commande = MyBase.Columns("lib_lig_commande")
            Me.columncod_commercial = MyBase.Columns("cod_commercial")
            Me.columncod_suivi_affaire = MyBase.Columns("cod_suivi_affaire")
            Me.columncod_stat_1 = MyBase.Columns("cod_stat_1")
            Me.columncod_stat_2 = MyBase.Columns("cod_stat_2")
            Me.columncod_stat_3 = MyBase.Columns("cod_stat_3")
            Me.columncod_stat_4 = MyBase.Columns("cod_stat_4")
            Me.columndate_liv_souhaitee = MyBase.Columns("date_liv_souhaitee")
            Me.columndate_liv_confirmee = MyBase.Columns("date_liv_confirmee")
            Me.columncommande_soldee = MyBase.Columns("commande_soldee")
            Me.columnprix_vente_dev = MyBase.Columns("prix_vente_dev")
            Me.columncod_devise = MyBase.Columns("cod_devise")
            Me.columncod_unite_vente = MyBase.Columns("cod_unite_vente")
            Me.columntaux_remise = MyBase.Columns("taux_remise")
            Me.columntaux_escompte = MyBase.Columns("taux_escompte")
            Me.columnmtt_cde_brut_dev = MyBase.Columns("mtt_cde_brut_dev")
            Me.columnmtt_cde_rist_dev = MyBase.Columns("mtt_cde_rist_dev")
            Me.columnmtt_cde_net_dev = MyBase.Columns("mtt_cde_net_dev")
            Me.columnqte_commandee = MyBase.Columns("qte_commandee")
            Me.columnqte_livree = MyBase.Columns("qte_livree")
            Me.columnqte_facturee = MyBase.Columns("qte_facturee")
            Me.columnqte_retournee = MyBase.Columns("qte_retournee")
            Me.columnmtt_cde_brut = MyBase.Columns("mtt_cde_brut")
            Me.columnmtt_cde_rist = MyBase.Columns("mtt_cde_rist")
            Me.columnmtt_cde_net = MyBase.Columns("mtt_cde_net")
            Me.columnmtt_liv_brut = MyBase.Columns("mtt_liv_brut")
            Me.columnmtt_liv_rist = MyBase.Columns("mtt_liv_rist")
            Me.columnmtt_liv_net = MyBase.Columns("mtt_liv_net")
            Me.columnmtt_fac_brut = MyBase.Columns("mtt_fac_brut")
            Me.columnmtt_fac_rist = MyBase.Columns("mtt_fac_rist")
            Me.columnmtt_fac_net = MyBase.Columns("mtt_fac_net")
            Me.columnmtt_ret_brut = MyBase.Columns("mtt_ret_brut")
            Me.columnmtt_ret_rist = MyBase.Columns("mtt_ret_rist")
            Me.columnmtt_ret_net = MyBase.Columns("mtt_ret_net")
            Me.columnpoids_uni_brut = MyBase.Columns("poids_uni_brut")
            Me.columnpoids_uni_net = MyBase.Columns("poids_uni_net")
            Me.columnsurface_uni_brute = MyBase.Columns("surface_uni_brute")
            Me.columnsurface_uni_nette = MyBase.Columns("surface_uni_nette")
            Me.columncod_pays = MyBase.Columns("cod_pays")
            Me.columncod_postal_fr = MyBase.Columns("cod_postal_fr")
            Me.columncod_sect_geo = MyBase.Columns("cod_sect_geo")
            Me.columncod_sect_activite = MyBase.Columns("cod_sect_activite")
            Me.columncod_categorie = MyBase.Columns("cod_categorie")
            Me.columncod_cl_zpar1 = MyBase.Columns("cod_cl_zpar1")
            Me.columncod_naf = MyBase.Columns("cod_naf")
            Me.columnqte_reste_a_liv = MyBase.Columns("qte_reste_a_liv")
            Me.columnqte_reste_a_fac = MyBase.Columns("qte_reste_a_fac")
            Me.columnmtt_rsta_liv_brut = MyBase.Columns("mtt_rsta_liv_brut")
            Me.columnmtt_rsta_liv_rist = MyBase.Columns("mtt_rsta_liv_rist")
            Me.columnmtt_rsta_liv_net = MyBase.Columns("mtt_rsta_liv_net")
            Me.columnmtt_rsta_fac_brut = MyBase.Columns("mtt_rsta_fac_brut")
            Me.columnmtt_rsta_fac_rist = MyBase.Columns("mtt_rsta_fac_rist")
            Me.columnmtt_rsta_fac_net = MyBase.Columns("mtt_rsta_fac_net")
            Me.columncod_groupe_erp = MyBase.Columns("cod_groupe_erp")
            Me.columncde_commerciale = MyBase.Columns("cde_commerciale")
            Me.columncde_production = MyBase.Columns("cde_production")
            Me.columnaxe_conf_1 = MyBase.Columns("axe_conf_1")
            Me.columnaxe_conf_2 = MyBase.Columns("axe_conf_2")
            Me.columnaxe_conf_3 = MyBase.Columns("axe_conf_3")
            Me.columnaxe_conf_4 = MyBase.Columns("axe_conf_4")
            Me.columnaxe_conf_5 = MyBase.Columns("axe_conf_5")
            Me.columnmesure_conf_1 = MyBase.Columns("mesure_conf_1")
            Me.columnmesure_conf_2 = MyBase.Columns("mesure_conf_2")
            Me.columnmesure_conf_3 = MyBase.Columns("mesure_conf_3")
            Me.columnmesure_conf_4 = MyBase.Columns("mesure_conf_4")
            Me.columnmesure_conf_5 = MyBase.Columns("mesure_conf_5")
            Me.columncod_societe_fac = MyBase.Columns("cod_societe_fac")
            Me.columncod_pays_fac = MyBase.Columns("cod_pays_fac")
            Me.columncod_postal_fr_fac = MyBase.Columns("cod_postal_fr_fac")
            Me.columncod_sect_geo_fac = MyBase.Columns("cod_sect_geo_fac")
            Me.columncod_societe_liv = MyBase.Columns("cod_societe_liv")
            Me.columncod_pays_liv = MyBase.Columns("cod_pays_liv")
            Me.columncod_postal_fr_liv = MyBase.Columns("cod_postal_fr_liv")
            Me.columncod_sect_geo_liv = MyBase.Columns("cod_sect_geo_liv")
            Me.columncod_commercial_cli = MyBase.Columns("cod_commercial_cli")
            Me.columncod_qualite_mat = MyBase.Columns("cod_qualite_mat")
            Me.columncod_fam_qual = MyBase.Columns("cod_fam_qual")
            Me.columncod_sous_fam_qual = MyBase.Columns("cod_sous_fam_qual")
            Me.columnref_prod_client = MyBase.Columns("ref_prod_client")
            Me.columnlib_prod_client = MyBase.Columns("lib_prod_client")
            Me.columnqte_lancee = MyBase.Columns("qte_lancee")
            Me.columnqte_fabriquee = MyBase.Columns("qte_fabriquee")
            Me.columnqte_reste_a_fab = MyBase.Columns("qte_reste_a_fab")
            Me.columnfabrication_soldee = MyBase.Columns("fabrication_soldee")
            Me.columnmtt_prx_revient = MyBase.Columns("mtt_prx_revient")
            Me.columncod_amalgame = MyBase.Columns("cod_amalgame")
            Me.columndate_histo = MyBase.Columns("date_histo")
            Me.columndate_cloture = MyBase.Columns("date_cloture")
            Me.columndossier_histo = MyBase.Columns("dossier_histo")
            Me.columndossier_clos = MyBase.Columns("dossier_clos")
        End Sub
        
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
            Me.columnfacture_avoir = New Global.System.Data.DataColumn("facture_avoir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfacture_avoir)
            Me.columncod_societe = New Global.System.Data.DataColumn("cod_societe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_societe)
            Me.columndate_commande = New Global.System.Data.DataColumn("date_commande", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_commande)
            Me.columnreference_client = New Global.System.Data.DataColumn("reference_client", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreference_client)
            Me.columnreference_liaison = New Global.System.Data.DataColumn("reference_liaison", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreference_liaison)
            Me.columncod_type_commande = New Global.System.Data.DataColumn("cod_type_commande", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_type_commande)
            Me.columncod_mode_reglem = New Global.System.Data.DataColumn("cod_mode_reglem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_mode_reglem)
            Me.columncod_echeance = New Global.System.Data.DataColumn("cod_echeance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_echeance)
            Me.columnlib_ent_commande = New Global.System.Data.DataColumn("lib_ent_commande", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_ent_commande)
            Me.columncod_zone_param_c1 = New Global.System.Data.DataColumn("cod_zone_param_c1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_zone_param_c1)
            Me.columncod_famille = New Global.System.Data.DataColumn("cod_famille", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_famille)
            Me.columncod_sous_famille = New Global.System.Data.DataColumn("cod_sous_famille", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_sous_famille)
            Me.columncod_produit = New Global.System.Data.DataColumn("cod_produit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_produit)
            Me.columnlib_lig_commande = New Global.System.Data.DataColumn("lib_lig_commande", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_lig_commande)
            Me.columncod_commercial = New Global.System.Data.DataColumn("cod_commercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_commercial)
            Me.columncod_suivi_affaire = New Global.System.Data.DataColumn("cod_suivi_affaire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_suivi_affaire)
            Me.columncod_stat_1 = New Global.System.Data.DataColumn("cod_stat_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_stat_1)
            Me.columncod_stat_2 = New Global.System.Data.DataColumn("cod_stat_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_stat_2)
            Me.columncod_stat_3 = New Global.System.Data.DataColumn("cod_stat_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_stat_3)
            Me.columncod_stat_4 = New Global.System.Data.DataColumn("cod_stat_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_stat_4)
            Me.columndate_liv_souhaitee = New Global.System.Data.DataColumn("date_liv_souhaitee", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_liv_souhaitee)
            Me.columndate_liv_confirmee = New Global.System.Data.DataColumn("date_liv_confirmee", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_liv_confirmee)
            Me.columncommande_soldee = New Global.System.Data.DataColumn("commande_soldee", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncommande_soldee)
            Me.columnprix_vente_dev = New Global.System.Data.DataColumn("prix_vente_dev", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprix_vente_dev)
            Me.columncod_devise = New Global.System.Data.DataColumn("cod_devise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_devise)
            Me.columncod_unite_vente = New Global.System.Data.DataColumn("cod_unite_vente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_unite_vente)
            Me.columntaux_remise = New Global.System.Data.DataColumn("taux_remise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaux_remise)
            Me.columntaux_escompte = New Global.System.Data.DataColumn("taux_escompte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaux_escompte)
            Me.columnmtt_cde_brut_dev = New Global.System.Data.DataColumn("mtt_cde_brut_dev", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_cde_brut_dev)
            Me.columnmtt_cde_rist_dev = New Global.System.Data.DataColumn("mtt_cde_rist_dev", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_cde_rist_dev)
            Me.columnmtt_cde_net_dev = New Global.System.Data.DataColumn("mtt_cde_net_dev", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_cde_net_dev)
            Me.columnqte_commandee = New Global.System.Data.DataColumn("qte_commandee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte_commandee)
            Me.columnqte_livree = New Global.System.Data.DataColumn("qte_livree", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte_livree)
            Me.columnqte_facturee = New Global.System.Data.DataColumn("qte_facturee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte_facturee)
            Me.columnqte_retournee = New Global.System.Data.DataColumn("qte_retournee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte_retournee)
            Me.columnmtt_cde_brut = New Global.System.Data.DataColumn("mtt_cde_brut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_cde_brut)
            Me.columnmtt_cde_rist = New Global.System.Data.DataColumn("mtt_cde_rist", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_cde_rist)
            Me.columnmtt_cde_net = New Global.System.Data.DataColumn("mtt_cde_net", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_cde_net)
            Me.columnmtt_liv_brut = New Global.System.Data.DataColumn("mtt_liv_brut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_liv_brut)
            Me.columnmtt_liv_rist = New Global.System.Data.DataColumn("mtt_liv_rist", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_liv_rist)
            Me.columnmtt_liv_net = New Global.System.Data.DataColumn("mtt_liv_net", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_liv_net)
            Me.columnmtt_fac_brut = New Global.System.Data.DataColumn("mtt_fac_brut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_fac_brut)
            Me.columnmtt_fac_rist = New Global.System.Data.DataColumn("mtt_fac_rist", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_fac_rist)
            Me.columnmtt_fac_net = New Global.System.Data.DataColumn("mtt_fac_net", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_fac_net)
            Me.columnmtt_ret_brut = New Global.System.Data.DataColumn("mtt_ret_brut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_ret_brut)
            Me.columnmtt_ret_rist = New Global.System.Data.DataColumn("mtt_ret_rist", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_ret_rist)
            Me.columnmtt_ret_net = New Global.System.Data.DataColumn("mtt_ret_net", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_ret_net)
            Me.columnpoids_uni_brut = New Global.System.Data.DataColumn("poids_uni_brut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpoids_uni_brut)
            Me.columnpoids_uni_net = New Global.System.Data.DataColumn("poids_uni_net", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpoids_uni_net)
            Me.columnsurface_uni_brute = New Global.System.Data.DataColumn("surface_uni_brute", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurface_uni_brute)
            Me.columnsurface_uni_nette = New Global.System.Data.DataColumn("surface_uni_nette", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurface_uni_nette)
            Me.columncod_pays = New Global.System.Data.DataColumn("cod_pays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_pays)
            Me.columncod_postal_fr = New Global.System.Data.DataColumn("cod_postal_fr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_postal_fr)
            Me.columncod_sect_geo = New Global.System.Data.DataColumn("cod_sect_geo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_sect_geo)
            Me.columncod_sect_activite = New Global.System.Data.DataColumn("cod_sect_activite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_sect_activite)
            Me.columncod_categorie = New Global.System.Data.DataColumn("cod_categorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_categorie)
            Me.columncod_cl_zpar1 = New Global.System.Data.DataColumn("cod_cl_zpar1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_cl_zpar1)
            Me.columncod_naf = New Global.System.Data.DataColumn("cod_naf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_naf)
            Me.columnqte_reste_a_liv = New Global.System.Data.DataColumn("qte_reste_a_liv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte_reste_a_liv)
            Me.columnqte_reste_a_fac = New Global.System.Data.DataColumn("qte_reste_a_fac", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte_reste_a_fac)
            Me.columnmtt_rsta_liv_brut = New Global.System.Data.DataColumn("mtt_rsta_liv_brut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_rsta_liv_brut)
            Me.columnmtt_rsta_liv_rist = New Global.System.Data.DataColumn("mtt_rsta_liv_rist", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_rsta_liv_rist)
            Me.columnmtt_rsta_liv_net = New Global.System.Data.DataColumn("mtt_rsta_liv_net", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_rsta_liv_net)
            Me.columnmtt_rsta_fac_brut = New Global.System.Data.DataColumn("mtt_rsta_fac_brut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_rsta_fac_brut)
            Me.columnmtt_rsta_fac_rist = New Global.System.Data.DataColumn("mtt_rsta_fac_rist", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_rsta_fac_rist)
            Me.columnmtt_rsta_fac_net = New Global.System.Data.DataColumn("mtt_rsta_fac_net", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_rsta_fac_net)
            Me.columncod_groupe_erp = New Global.System.Data.DataColumn("cod_groupe_erp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_groupe_erp)
            Me.columncde_commerciale = New Global.System.Data.DataColumn("cde_commerciale", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncde_commerciale)
            Me.columncde_production = New Global.System.Data.DataColumn("cde_production", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncde_production)
            Me.columnaxe_conf_1 = New Global.System.Data.DataColumn("axe_conf_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaxe_conf_1)
            Me.columnaxe_conf_2 = New Global.System.Data.DataColumn("axe_conf_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaxe_conf_2)
            Me.columnaxe_conf_3 = New Global.System.Data.DataColumn("axe_conf_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaxe_conf_3)
            Me.columnaxe_conf_4 = New Global.System.Data.DataColumn("axe_conf_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaxe_conf_4)
            Me.columnaxe_conf_5 = New Global.System.Data.DataColumn("axe_conf_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaxe_conf_5)
            Me.columnmesure_conf_1 = New Global.System.Data.DataColumn("mesure_conf_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_conf_1)
            Me.columnmesure_conf_2 = New Global.System.Data.DataColumn("mesure_conf_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_conf_2)
            Me.columnmesure_conf_3 = New Global.System.Data.DataColumn("mesure_conf_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_conf_3)
            Me.columnmesure_conf_4 = New Global.System.Data.DataColumn("mesure_conf_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_conf_4)
            Me.columnmesure_conf_5 = New Global.System.Data.DataColumn("mesure_conf_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmesure_conf_5)
            Me.columncod_societe_fac = New Global.System.Data.DataColumn("cod_societe_fac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_societe_fac)
            Me.columncod_pays_fac = New Global.System.Data.DataColumn("cod_pays_fac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_pays_fac)
            Me.columncod_postal_fr_fac = New Global.System.Data.DataColumn("cod_postal_fr_fac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_postal_fr_fac)
            Me.columncod_sect_geo_fac = New Global.System.Data.DataColumn("cod_sect_geo_fac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_sect_geo_fac)
            Me.columncod_societe_liv = New Global.System.Data.DataColumn("cod_societe_liv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_societe_liv)
            Me.columncod_pays_liv = New Global.System.Data.DataColumn("cod_pays_liv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_pays_liv)
            Me.columncod_postal_fr_liv = New Global.System.Data.DataColumn("cod_postal_fr_liv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_postal_fr_liv)
            Me.columncod_sect_geo_liv = New Global.System.Data.DataColumn("cod_sect_geo_liv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_sect_geo_liv)
            Me.columncod_commercial_cli = New Global.System.Data.DataColumn("cod_commercial_cli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_commercial_cli)
            Me.columncod_qualite_mat = New Global.System.Data.DataColumn("cod_qualite_mat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_qualite_mat)
            Me.columncod_fam_qual = New Global.System.Data.DataColumn("cod_fam_qual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_fam_qual)
            Me.columncod_sous_fam_qual = New Global.System.Data.DataColumn("cod_sous_fam_qual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_sous_fam_qual)
            Me.columnref_prod_client = New Global.System.Data.DataColumn("ref_prod_client", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnref_prod_client)
            Me.columnlib_prod_client = New Global.System.Data.DataColumn("lib_prod_client", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_prod_client)
            Me.columnqte_lancee = New Global.System.Data.DataColumn("qte_lancee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte_lancee)
            Me.columnqte_fabriquee = New Global.System.Data.DataColumn("qte_fabriquee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte_fabriquee)
            Me.columnqte_reste_a_fab = New Global.System.Data.DataColumn("qte_reste_a_fab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte_reste_a_fab)
            Me.columnfabrication_soldee = New Global.System.Data.DataColumn("fabrication_soldee", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfabrication_soldee)
            Me.columnmtt_prx_revient = New Global.System.Data.DataColumn("mtt_prx_revient", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_prx_revient)
            Me.columncod_amalgame = New Global.System.Data.DataColumn("cod_amalgame", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_amalgame)
            Me.columndate_histo = New Global.System.Data.DataColumn("date_histo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_histo)
            Me.columndate_cloture = New Global.System.Data.DataColumn("date_cloture", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_cloture)
            Me.columndossier_histo = New Global.System.Data.DataColumn("dossier_histo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndossier_histo)
            Me.columndossier_clos = New Global.System.Data.DataColumn("dossier_clos", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndossier_clos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_env, Me.columnnum_commande, Me.columnlig_commande}, true))
            Me.columnid_env.AllowDBNull = false
            Me.columnnum_commande.AllowDBNull = false
            Me.columnnum_commande.MaxLength = 10
            Me.columnlig_commande.AllowDBNull = false
            Me.columnnum_bloc_data.AllowDBNull = false
            Me.columnnum_bloc_data.MaxLength = 5
            Me.columnannule.AllowDBNull = false
            Me.columndate_maj_record.AllowDBNull = false
            Me.columnfacture_avoir.AllowDBNull = false
            Me.columnfacture_avoir.MaxLength = 1
            Me.columncod_societe.AllowDBNull = false
            Me.columncod_societe.MaxLength = 10
            Me.columndate_commande.AllowDBNull = false
            Me.columnreference_client.AllowDBNull = false
            Me.columnreference_client.MaxLength = 15
            Me.columnreference_liaison.AllowDBNull = false
            Me.columnreference_liaison.MaxLength = 15
            Me.columncod_type_commande.AllowDBNull = false
            Me.columncod_type_commande.MaxLength = 10
            Me.columncod_mode_reglem.AllowDBNull = false
            Me.columncod_mode_reglem.MaxLength = 10
            Me.columncod_echeance.AllowDBNull = false
            Me.columncod_echeance.MaxLength = 10
            Me.columnlib_ent_commande.AllowDBNull = false
            Me.columnlib_ent_commande.MaxLength = 50
            Me.columncod_zone_param_c1.AllowDBNull = false
            Me.columncod_zone_param_c1.MaxLength = 3
            Me.columncod_famille.AllowDBNull = false
            Me.columncod_famille.MaxLength = 10
            Me.columncod_sous_famille.AllowDBNull = false
            Me.columncod_sous_famille.MaxLength = 10
            Me.columncod_produit.AllowDBNull = false
            Me.columncod_produit.MaxLength = 15
            Me.columnlib_lig_commande.AllowDBNull = false
            Me.columnlib_lig_commande.MaxLength = 50
            Me.columncod_commercial.AllowDBNull = false
            Me.columncod_commercial.MaxLength = 10
            Me.columncod_suivi_affaire.AllowDBNull = false
            Me.columncod_suivi_affaire.MaxLength = 10
            Me.columncod_stat_1.AllowDBNull = false
            Me.columncod_stat_1.MaxLength = 10
            Me.columncod_stat_2.AllowDBNull = false
            Me.columncod_stat_2.MaxLength = 10
            Me.columncod_stat_3.AllowDBNull = false
            Me.columncod_stat_3.MaxLength = 10
            Me.columncod_stat_4.AllowDBNull = false
            Me.columncod_stat_4.MaxLength = 10
            Me.columndate_liv_souhaitee.AllowDBNull = false
            Me.columndate_liv_confirmee.AllowDBNull = false
            Me.columncommande_soldee.AllowDBNull = false
            Me.columnprix_vente_dev.AllowDBNull = false
            Me.columncod_devise.AllowDBNull = false
            Me.columncod_devise.MaxLength = 3
            Me.columncod_unite_vente.AllowDBNull = false
            Me.columncod_unite_vente.MaxLength = 3
            Me.columntaux_remise.AllowDBNull = false
            Me.columntaux_escompte.AllowDBNull = false
            Me.columnmtt_cde_brut_dev.AllowDBNull = false
            Me.columnmtt_cde_rist_dev.AllowDBNull = false
            Me.columnmtt_cde_net_dev.AllowDBNull = false
            Me.columnqte_commandee.AllowDBNull = false
            Me.columnqte_livree.AllowDBNull = false
            Me.columnqte_facturee.AllowDBNull = false
            Me.columnqte_retournee.AllowDBNull = false
            Me.columnmtt_cde_brut.AllowDBNull = false
            Me.columnmtt_cde_rist.AllowDBNull = false
            Me.columnmtt_cde_net.AllowDBNull = false
            Me.columnmtt_liv_brut.AllowDBNull = false
            Me.columnmtt_liv_rist.AllowDBNull = false
            Me.columnmtt_liv_net.AllowDBNull = false
            Me.columnmtt_fac_brut.AllowDBNull = false
            Me.columnmtt_fac_rist.AllowDBNull = false
            Me.columnmtt_fac_net.AllowDBNull = false
            Me.columnmtt_ret_brut.AllowDBNull = false
            Me.columnmtt_ret_rist.AllowDBNull = false
            Me.columnmtt_ret_net.AllowDBNull = false
            Me.columnpoids_uni_brut.AllowDBNull = false
            Me.columnpoids_uni_net.AllowDBNull = false
            Me.columnsurface_uni_brute.AllowDBNull = false
            Me.columnsurface_uni_nette.AllowDBNull = false
            Me.columncod_pays.AllowDBNull = false
            Me.columncod_pays.MaxLength = 2
            Me.columncod_postal_fr.AllowDBNull = false
            Me.columncod_postal_fr.MaxLength = 6
            Me.columncod_sect_geo.AllowDBNull = false
            Me.columncod_sect_geo.MaxLength = 10
            Me.columncod_sect_activite.AllowDBNull = false
            Me.columncod_sect_activite.MaxLength = 10
            Me.columncod_categorie.AllowDBNull = false
            Me.columncod_categorie.MaxLength = 10
            Me.columncod_cl_zpar1.AllowDBNull = false
            Me.columncod_cl_zpar1.MaxLength = 3
            Me.columncod_naf.AllowDBNull = false
            Me.columncod_naf.MaxLength = 6
            Me.columnqte_reste_a_liv.AllowDBNull = false
            Me.columnqte_reste_a_fac.AllowDBNull = false
            Me.columnmtt_rsta_liv_brut.AllowDBNull = false
            Me.columnmtt_rsta_liv_rist.AllowDBNull = false
            Me.columnmtt_rsta_liv_net.AllowDBNull = false
            Me.columnmtt_rsta_fac_brut.AllowDBNull = false
            Me.columnmtt_rsta_fac_rist.AllowDBNull = false
            Me.columnmtt_rsta_fac_net.AllowDBNull = false
            Me.columncod_groupe_erp.AllowDBNull = false
            Me.columncod_groupe_erp.MaxLength = 10
            Me.columncde_commerciale.AllowDBNull = false
            Me.columncde_production.AllowDBNull = false
            Me.columnaxe_conf_1.MaxLength = 50
            Me.columnaxe_conf_2.MaxLength = 50
            Me.columnaxe_conf_3.MaxLength = 50
            Me.columnaxe_conf_4.MaxLength = 50
            Me.columnaxe_conf_5.MaxLength = 50
            Me.columncod_societe_fac.AllowDBNull = false
            Me.columncod_societe_fac.MaxLength = 10
            Me.columncod_pays_fac.AllowDBNull = false
            Me.columncod_pays_fac.MaxLength = 2
            Me.columncod_postal_fr_fac.AllowDBNull = false
            Me.columncod_postal_fr_fac.MaxLength = 6
            Me.columncod_sect_geo_fac.AllowDBNull = false
            Me.columncod_sect_geo_fac.MaxLength = 3
            Me.columncod_societe_liv.AllowDBNull = false
            Me.columncod_societe_liv.MaxLength = 10
            Me.columncod_pays_liv.AllowDBNull = false
            Me.columncod_pays_liv.MaxLength = 2
            Me.columncod_postal_fr_liv.AllowDBNull = false
            Me.columncod_postal_fr_liv.MaxLength = 6
            Me.columncod_sect_geo_liv.AllowDBNull = false
            Me.columncod_sect_geo_liv.MaxLength = 3
            Me.columncod_commercial_cli.AllowDBNull = false
            Me.columncod_commercial_cli.MaxLength = 3
            Me.columncod_qualite_mat.AllowDBNull = false
            Me.columncod_qualite_mat.MaxLength = 15
            Me.columncod_fam_qual.AllowDBNull = false
            Me.columncod_fam_qual.MaxLength = 3
            Me.columncod_sous_fam_qual.AllowDBNull = false
            Me.columncod_sous_fam_qual.MaxLength = 3
            Me.columnref_prod_client.AllowDBNull = false
            Me.columnref_prod_client.MaxLength = 20
            Me.columnlib_prod_client.AllowDBNull = false
            Me.columnlib_prod_client.MaxLength = 40
            Me.columnqte_lancee.AllowDBNull = false
            Me.columnqte_fabriquee.AllowDBNull = false
            Me.columnqte_reste_a_fab.AllowDBNull = false
            Me.columnfabrication_soldee.AllowDBNull = false
            Me.columnmtt_prx_revient.AllowDBNull = false
            Me.columncod_amalgame.AllowDBNull = false
            Me.columncod_amalgame.MaxLength = 3
            Me.columndate_histo.AllowDBNull = false
            Me.columndate_cloture.AllowDBNull = false
            Me.columndossier_histo.AllowDBNull = false
            Me.columndossier_clos.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_commandeRow() As crmk_commandeRow
            Return CType(Me.NewRow,crmk_commandeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_commandeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_commandeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.crmk_commandeRowChangedEvent) Is Nothing) Then
                RaiseEvent crmk_commandeRowChanged(Me, New crmk_commandeRowChangeEvent(CType(e.Row,crmk_commandeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.crmk_commandeRowChangingEvent) Is Nothing) Then
                RaiseEvent crmk_commandeRowChanging(Me, New crmk_commandeRowChangeEvent(CType(e.Row,crmk_commandeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.crmk_commandeRowDeletedEvent) Is Nothing) Then
                RaiseEvent crmk_commandeRowDeleted(Me, New crmk_commandeRowChangeEvent(CType(e.Row,crmk_commandeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.crmk_commandeRowDeletingEvent) Is Nothing) Then
                RaiseEvent crmk_commandeRowDeleting(Me, New crmk_commandeRowChangeEvent(CType(e.Row,crmk_commandeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_commandeRow(ByVal row As crmk_commandeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dscrmk_commande = New dscrmk_commande()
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
            attribute2.FixedValue = "crmk_commandeDataTable"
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
    Public Class crmk_commandeRow
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_commande As crmk_commandeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_commande = CType(Me.Table,crmk_commandeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_commande.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_commande.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_commande() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.num_commandeColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.num_commandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lig_commande() As Short
            Get
                Return CType(Me(Me.tablecrmk_commande.lig_commandeColumn),Short)
            End Get
            Set
                Me(Me.tablecrmk_commande.lig_commandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_bloc_data() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.num_bloc_dataColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.num_bloc_dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property annule() As Short
            Get
                Return CType(Me(Me.tablecrmk_commande.annuleColumn),Short)
            End Get
            Set
                Me(Me.tablecrmk_commande.annuleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Return CType(Me(Me.tablecrmk_commande.date_maj_recordColumn),Date)
            End Get
            Set
                Me(Me.tablecrmk_commande.date_maj_recordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property facture_avoir() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.facture_avoirColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.facture_avoirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_societe() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_societeColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_societeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_commande() As Date
            Get
                Return CType(Me(Me.tablecrmk_commande.date_commandeColumn),Date)
            End Get
            Set
                Me(Me.tablecrmk_commande.date_commandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reference_client() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.reference_clientColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.reference_clientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reference_liaison() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.reference_liaisonColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.reference_liaisonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_type_commande() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_type_commandeColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_type_commandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_mode_reglem() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_mode_reglemColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_mode_reglemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_echeance() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_echeanceColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_echeanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_ent_commande() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.lib_ent_commandeColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.lib_ent_commandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_zone_param_c1() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_zone_param_c1Column),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_zone_param_c1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_famille() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_familleColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_familleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_sous_famille() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_sous_familleColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_sous_familleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_produit() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_produitColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_produitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_lig_commande() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.lib_lig_commandeColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.lib_lig_commandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_commercial() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_commercialColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_commercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_suivi_affaire() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_suivi_affaireColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_suivi_affaireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_stat_1() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_stat_1Column),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_stat_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_stat_2() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_stat_2Column),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_stat_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_stat_3() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_stat_3Column),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_stat_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_stat_4() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_stat_4Column),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_stat_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_liv_souhaitee() As Date
            Get
                Return CType(Me(Me.tablecrmk_commande.date_liv_souhaiteeColumn),Date)
            End Get
            Set
                Me(Me.tablecrmk_commande.date_liv_souhaiteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_liv_confirmee() As Date
            Get
                Return CType(Me(Me.tablecrmk_commande.date_liv_confirmeeColumn),Date)
            End Get
            Set
                Me(Me.tablecrmk_commande.date_liv_confirmeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property commande_soldee() As Byte
            Get
                Return CType(Me(Me.tablecrmk_commande.commande_soldeeColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_commande.commande_soldeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prix_vente_dev() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.prix_vente_devColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.prix_vente_devColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_devise() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_deviseColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_deviseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_unite_vente() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_unite_venteColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_unite_venteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taux_remise() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.taux_remiseColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.taux_remiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taux_escompte() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.taux_escompteColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.taux_escompteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_cde_brut_dev() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_cde_brut_devColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_cde_brut_devColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_cde_rist_dev() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_cde_rist_devColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_cde_rist_devColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_cde_net_dev() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_cde_net_devColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_cde_net_devColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qte_commandee() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.qte_commandeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.qte_commandeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qte_livree() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.qte_livreeColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.qte_livreeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qte_facturee() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.qte_factureeColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.qte_factureeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qte_retournee() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.qte_retourneeColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.qte_retourneeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_cde_brut() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_cde_brutColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_cde_brutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_cde_rist() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_cde_ristColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_cde_ristColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_cde_net() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_cde_netColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_cde_netColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_liv_brut() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_liv_brutColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_liv_brutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_liv_rist() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_liv_ristColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_liv_ristColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_liv_net() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_liv_netColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_liv_netColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_fac_brut() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_fac_brutColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_fac_brutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_fac_rist() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_fac_ristColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_fac_ristColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_fac_net() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_fac_netColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_fac_netColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_ret_brut() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_ret_brutColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_ret_brutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_ret_rist() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_ret_ristColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_ret_ristColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_ret_net() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_ret_netColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_ret_netColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property poids_uni_brut() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.poids_uni_brutColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.poids_uni_brutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property poids_uni_net() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.poids_uni_netColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.poids_uni_netColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property surface_uni_brute() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.surface_uni_bruteColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.surface_uni_bruteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property surface_uni_nette() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.surface_uni_netteColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.surface_uni_netteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_pays() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_paysColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_paysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_postal_fr() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_postal_frColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_postal_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_sect_geo() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_sect_geoColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_sect_geoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_sect_activite() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_sect_activiteColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_sect_activiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_categorie() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_categorieColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_categorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_cl_zpar1() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_cl_zpar1Column),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_cl_zpar1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_naf() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_nafColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_nafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qte_reste_a_liv() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.qte_reste_a_livColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.qte_reste_a_livColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qte_reste_a_fac() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.qte_reste_a_facColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.qte_reste_a_facColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_rsta_liv_brut() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_rsta_liv_brutColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_rsta_liv_brutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_rsta_liv_rist() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_rsta_liv_ristColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_rsta_liv_ristColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_rsta_liv_net() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_rsta_liv_netColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_rsta_liv_netColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_rsta_fac_brut() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_rsta_fac_brutColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_rsta_fac_brutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_rsta_fac_rist() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_rsta_fac_ristColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_rsta_fac_ristColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_rsta_fac_net() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_rsta_fac_netColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_rsta_fac_netColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_groupe_erp() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_groupe_erpColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_groupe_erpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cde_commerciale() As Byte
            Get
                Return CType(Me(Me.tablecrmk_commande.cde_commercialeColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_commande.cde_commercialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cde_production() As Byte
            Get
                Return CType(Me(Me.tablecrmk_commande.cde_productionColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_commande.cde_productionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property axe_conf_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande.axe_conf_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_1' dans la table 'crmk_commande' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande.axe_conf_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property axe_conf_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande.axe_conf_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_2' dans la table 'crmk_commande' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande.axe_conf_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property axe_conf_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande.axe_conf_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_3' dans la table 'crmk_commande' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande.axe_conf_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property axe_conf_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande.axe_conf_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_4' dans la table 'crmk_commande' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande.axe_conf_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property axe_conf_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande.axe_conf_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_5' dans la table 'crmk_commande' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande.axe_conf_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_conf_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande.mesure_conf_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_1' dans la table 'crmk_commande' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande.mesure_conf_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_conf_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande.mesure_conf_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_2' dans la table 'crmk_commande' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande.mesure_conf_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_conf_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande.mesure_conf_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_3' dans la table 'crmk_commande' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande.mesure_conf_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_conf_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande.mesure_conf_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_4' dans la table 'crmk_commande' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande.mesure_conf_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_conf_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande.mesure_conf_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_5' dans la table 'crmk_commande' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande.mesure_conf_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_societe_fac() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_societe_facColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_societe_facColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_pays_fac() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_pays_facColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_pays_facColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_postal_fr_fac() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_postal_fr_facColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_postal_fr_facColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_sect_geo_fac() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_sect_geo_facColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_sect_geo_facColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_societe_liv() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_societe_livColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_societe_livColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_pays_liv() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_pays_livColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_pays_livColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_postal_fr_liv() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_postal_fr_livColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_postal_fr_livColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_sect_geo_liv() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_sect_geo_livColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_sect_geo_livColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_commercial_cli() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_commercial_cliColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_commercial_cliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_qualite_mat() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_qualite_matColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_qualite_matColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_fam_qual() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_fam_qualColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_fam_qualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_sous_fam_qual() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_sous_fam_qualColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_sous_fam_qualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ref_prod_client() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.ref_prod_clientColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.ref_prod_clientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_prod_client() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.lib_prod_clientColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.lib_prod_clientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qte_lancee() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.qte_lanceeColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.qte_lanceeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qte_fabriquee() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.qte_fabriqueeColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.qte_fabriqueeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qte_reste_a_fab() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.qte_reste_a_fabColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.qte_reste_a_fabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fabrication_soldee() As Short
            Get
                Return CType(Me(Me.tablecrmk_commande.fabrication_soldeeColumn),Short)
            End Get
            Set
                Me(Me.tablecrmk_commande.fabrication_soldeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_prx_revient() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_commande.mtt_prx_revientColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_commande.mtt_prx_revientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_amalgame() As String
            Get
                Return CType(Me(Me.tablecrmk_commande.cod_amalgameColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_commande.cod_amalgameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_histo() As Date
            Get
                Return CType(Me(Me.tablecrmk_commande.date_histoColumn),Date)
            End Get
            Set
                Me(Me.tablecrmk_commande.date_histoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_cloture() As Date
            Get
                Return CType(Me(Me.tablecrmk_commande.date_clotureColumn),Date)
            End Get
            Set
                Me(Me.tablecrmk_commande.date_clotureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dossier_histo() As Byte
            Get
                Return CType(Me(Me.tablecrmk_commande.dossier_histoColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_commande.dossier_histoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dossier_clos() As Byte
            Get
                Return CType(Me(Me.tablecrmk_commande.dossier_closColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_commande.dossier_closColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaxe_conf_1Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande.axe_conf_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaxe_conf_1Null()
            Me(Me.tablecrmk_commande.axe_conf_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaxe_conf_2Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande.axe_conf_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaxe_conf_2Null()
            Me(Me.tablecrmk_commande.axe_conf_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaxe_conf_3Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande.axe_conf_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaxe_conf_3Null()
            Me(Me.tablecrmk_commande.axe_conf_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaxe_conf_4Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande.axe_conf_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaxe_conf_4Null()
            Me(Me.tablecrmk_commande.axe_conf_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaxe_conf_5Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande.axe_conf_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaxe_conf_5Null()
            Me(Me.tablecrmk_commande.axe_conf_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_conf_1Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande.mesure_conf_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_conf_1Null()
            Me(Me.tablecrmk_commande.mesure_conf_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_conf_2Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande.mesure_conf_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_conf_2Null()
            Me(Me.tablecrmk_commande.mesure_conf_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_conf_3Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande.mesure_conf_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_conf_3Null()
            Me(Me.tablecrmk_commande.mesure_conf_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_conf_4Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande.mesure_conf_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_conf_4Null()
            Me(Me.tablecrmk_commande.mesure_conf_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_conf_5Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande.mesure_conf_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_conf_5Null()
            Me(Me.tablecrmk_commande.mesure_conf_5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class crmk_commandeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_commandeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_commandeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_commandeRow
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
