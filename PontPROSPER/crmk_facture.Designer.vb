Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("crmk_facture"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class crmk_facture
    Inherits Global.System.Data.DataSet
    
    Private tablecrmk_facture As crmk_factureDataTable
    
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
            If (Not (ds.Tables("crmk_facture")) Is Nothing) Then
                MyBase.Tables.Add(New crmk_factureDataTable(ds.Tables("crmk_facture")))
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
    Public ReadOnly Property _crmk_facture() As crmk_factureDataTable
        Get
            Return Me.tablecrmk_facture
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
        Dim cln As crmk_facture = CType(MyBase.Clone,crmk_facture)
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
            If (Not (ds.Tables("crmk_facture")) Is Nothing) Then
                MyBase.Tables.Add(New crmk_factureDataTable(ds.Tables("crmk_facture")))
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
        Me.tablecrmk_facture = CType(MyBase.Tables("crmk_facture"),crmk_factureDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecrmk_facture) Is Nothing) Then
                Me.tablecrmk_facture.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "crmk_facture"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/crmk_facture.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecrmk_facture = New crmk_factureDataTable()
        MyBase.Tables.Add(Me.tablecrmk_facture)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_crmk_facture() As Boolean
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
        Dim ds As crmk_facture = New crmk_facture()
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
    
    Public Delegate Sub crmk_factureRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_factureRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class crmk_factureDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid_env As Global.System.Data.DataColumn
        
        Private columnnum_facture As Global.System.Data.DataColumn
        
        Private columnlig_facture As Global.System.Data.DataColumn
        
        Private columnnum_bloc_data As Global.System.Data.DataColumn
        
        Private columndate_maj_record As Global.System.Data.DataColumn
        
        Private columnfacture_avoir As Global.System.Data.DataColumn
        
        Private columncod_societe As Global.System.Data.DataColumn
        
        Private columndate_facture As Global.System.Data.DataColumn
        
        Private columncod_mode_reglem As Global.System.Data.DataColumn
        
        Private columncod_echeance As Global.System.Data.DataColumn
        
        Private columndate_echeance As Global.System.Data.DataColumn
        
        Private columncod_suivi_affaire As Global.System.Data.DataColumn
        
        Private columnnum_commande As Global.System.Data.DataColumn
        
        Private columnlig_commande As Global.System.Data.DataColumn
        
        Private columncod_famille As Global.System.Data.DataColumn
        
        Private columncod_sous_famille As Global.System.Data.DataColumn
        
        Private columncod_produit As Global.System.Data.DataColumn
        
        Private columnlib_lig_commande As Global.System.Data.DataColumn
        
        Private columncod_commercial As Global.System.Data.DataColumn
        
        Private columncod_stat_1 As Global.System.Data.DataColumn
        
        Private columncod_stat_2 As Global.System.Data.DataColumn
        
        Private columncod_stat_3 As Global.System.Data.DataColumn
        
        Private columncod_stat_4 As Global.System.Data.DataColumn
        
        Private columncod_devise As Global.System.Data.DataColumn
        
        Private columnprix_vente_dev As Global.System.Data.DataColumn
        
        Private columncod_unite_vente As Global.System.Data.DataColumn
        
        Private columntaux_remise As Global.System.Data.DataColumn
        
        Private columntaux_escompte As Global.System.Data.DataColumn
        
        Private columnmtt_fac_brut_dev As Global.System.Data.DataColumn
        
        Private columnmtt_fac_rist_dev As Global.System.Data.DataColumn
        
        Private columnmtt_fac_net_dev As Global.System.Data.DataColumn
        
        Private columnqte_facturee As Global.System.Data.DataColumn
        
        Private columnmtt_fac_brut As Global.System.Data.DataColumn
        
        Private columnmtt_fac_rist As Global.System.Data.DataColumn
        
        Private columnmtt_fac_net As Global.System.Data.DataColumn
        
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
        
        Private columncod_zone_param_c1 As Global.System.Data.DataColumn
        
        Private columnmtt_base_commis As Global.System.Data.DataColumn
        
        Private columnmtt_commission As Global.System.Data.DataColumn
        
        Private columncod_groupe_erp As Global.System.Data.DataColumn
        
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
        
        Private columncod_commercial_cli As Global.System.Data.DataColumn
        
        Private columncod_qualite_mat As Global.System.Data.DataColumn
        
        Private columncod_fam_qual As Global.System.Data.DataColumn
        
        Private columncod_sous_fam_qual As Global.System.Data.DataColumn
        
        Private columnref_prod_client As Global.System.Data.DataColumn
        
        Private columnlib_prod_client As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "crmk_facture"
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
        Public ReadOnly Property num_factureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_facture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lig_factureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlig_facture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property num_bloc_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_bloc_data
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
        Public ReadOnly Property date_factureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_facture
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
        Public ReadOnly Property date_echeanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_echeance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_suivi_affaireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_suivi_affaire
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
        Public ReadOnly Property cod_deviseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_devise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prix_vente_devColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprix_vente_dev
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
        Public ReadOnly Property mtt_fac_brut_devColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_fac_brut_dev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_fac_rist_devColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_fac_rist_dev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_fac_net_devColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_fac_net_dev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qte_factureeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte_facturee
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
        Public ReadOnly Property cod_zone_param_c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_zone_param_c1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_base_commisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_base_commis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtt_commissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_commission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_groupe_erpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_groupe_erp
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_factureRow
            Get
                Return CType(Me.Rows(index),crmk_factureRow)
            End Get
        End Property
        
        Public Event crmk_factureRowChanging As crmk_factureRowChangeEventHandler
        
        Public Event crmk_factureRowChanged As crmk_factureRowChangeEventHandler
        
        Public Event crmk_factureRowDeleting As crmk_factureRowChangeEventHandler
        
        Public Event crmk_factureRowDeleted As crmk_factureRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcrmk_factureRow(ByVal row As crmk_factureRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcrmk_factureRow( _
                    ByVal id_env As Byte,  _
                    ByVal num_facture As String,  _
                    ByVal lig_facture As Short,  _
                    ByVal num_bloc_data As String,  _
                    ByVal date_maj_record As Date,  _
                    ByVal facture_avoir As String,  _
                    ByVal cod_societe As String,  _
                    ByVal date_facture As Date,  _
                    ByVal cod_mode_reglem As String,  _
                    ByVal cod_echeance As String,  _
                    ByVal date_echeance As Date,  _
                    ByVal cod_suivi_affaire As String,  _
                    ByVal num_commande As String,  _
                    ByVal lig_commande As Short,  _
                    ByVal cod_famille As String,  _
                    ByVal cod_sous_famille As String,  _
                    ByVal cod_produit As String,  _
                    ByVal lib_lig_commande As String,  _
                    ByVal cod_commercial As String,  _
                    ByVal cod_stat_1 As String,  _
                    ByVal cod_stat_2 As String,  _
                    ByVal cod_stat_3 As String,  _
                    ByVal cod_stat_4 As String,  _
                    ByVal cod_devise As String,  _
                    ByVal prix_vente_dev As Decimal,  _
                    ByVal cod_unite_vente As String,  _
                    ByVal taux_remise As Decimal,  _
                    ByVal taux_escompte As Decimal,  _
                    ByVal mtt_fac_brut_dev As Decimal,  _
                    ByVal mtt_fac_rist_dev As Decimal,  _
                    ByVal mtt_fac_net_dev As Decimal,  _
                    ByVal qte_facturee As Decimal,  _
                    ByVal mtt_fac_brut As Decimal,  _
                    ByVal mtt_fac_rist As Decimal,  _
                    ByVal mtt_fac_net As Decimal,  _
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
                    ByVal cod_zone_param_c1 As String,  _
                    ByVal mtt_base_commis As Decimal,  _
                    ByVal mtt_commission As Decimal,  _
                    ByVal cod_groupe_erp As String,  _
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
                    ByVal cod_commercial_cli As String,  _
                    ByVal cod_qualite_mat As String,  _
                    ByVal cod_fam_qual As String,  _
                    ByVal cod_sous_fam_qual As String,  _
                    ByVal ref_prod_client As String,  _
                    ByVal lib_prod_client As String) As crmk_factureRow
            Dim rowcrmk_factureRow As crmk_factureRow = CType(Me.NewRow,crmk_factureRow)
            Dim columnValuesArray() As Object = New Object() {id_env, num_facture, lig_facture, num_bloc_data, date_maj_record, facture_avoir, cod_societe, date_facture, cod_mode_reglem, cod_echeance, date_echeance, cod_suivi_affaire, num_commande, lig_commande, cod_famille, cod_sous_famille, cod_produit, lib_lig_commande, cod_commercial, cod_stat_1, cod_stat_2, cod_stat_3, cod_stat_4, cod_devise, prix_vente_dev, cod_unite_vente, taux_remise, taux_escompte, mtt_fac_brut_dev, mtt_fac_rist_dev, mtt_fac_net_dev, qte_facturee, mtt_fac_brut, mtt_fac_rist, mtt_fac_net, poids_uni_brut, poids_uni_net, surface_uni_brute, surface_uni_nette, cod_pays, cod_postal_fr, cod_sect_geo, cod_sect_activite, cod_categorie, cod_cl_zpar1, cod_naf, cod_zone_param_c1, mtt_base_commis, mtt_commission, cod_groupe_erp, axe_conf_1, axe_conf_2, axe_conf_3, axe_conf_4, axe_conf_5, mesure_conf_1, mesure_conf_2, mesure_conf_3, mesure_conf_4, mesure_conf_5, cod_societe_fac, cod_pays_fac, cod_postal_fr_fac, cod_sect_geo_fac, cod_commercial_cli, cod_qualite_mat, cod_fam_qual, cod_sous_fam_qual, ref_prod_client, lib_prod_client}
            rowcrmk_factureRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_factureRow)
            Return rowcrmk_factureRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_envnum_facturelig_facture(ByVal id_env As Byte, ByVal num_facture As String, ByVal lig_facture As Short) As crmk_factureRow
            Return CType(Me.Rows.Find(New Object() {id_env, num_facture, lig_facture}),crmk_factureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_factureDataTable = CType(MyBase.Clone,crmk_factureDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_factureDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columnnum_facture = MyBase.Columns("num_facture")
            Me.columnlig_facture = MyBase.Columns("lig_facture")
            Me.columnnum_bloc_data = MyBase.Columns("num_bloc_data")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
            Me.columnfacture_avoir = MyBase.Columns("facture_avoir")
            Me.columncod_societe = MyBase.Columns("cod_societe")
            Me.columndate_facture = MyBase.Columns("date_facture")
            Me.columncod_mode_reglem = MyBase.Columns("cod_mode_reglem")
            Me.columncod_echeance = MyBase.Columns("cod_echeance")
            Me.columndate_echeance = MyBase.Columns("date_echeance")
            Me.columncod_suivi_affaire = MyBase.Columns("cod_suivi_affaire")
            Me.columnnum_commande = MyBase.Columns("num_commande")
            Me.columnlig_commande = MyBase.Columns("lig_commande")
            Me.columncod_famille = MyBase.Columns("cod_famille")
            Me.columncod_sous_famille = MyBase.Columns("cod_sous_famille")
            Me.columncod_produit = MyBase.Columns("cod_produit")
            Me.columnlib_lig_commande = MyBase.Columns("lib_lig_commande")
            Me.columncod_commercial = MyBase.Columns("cod_commercial")
            Me.columncod_stat_1 = MyBase.Columns("cod_stat_1")
            Me.columncod_stat_2 = MyBase.Columns("cod_stat_2")
            Me.columncod_stat_3 = MyBase.Columns("cod_stat_3")
            Me.columncod_stat_4 = MyBase.Columns("cod_stat_4")
            Me.columncod_devise = MyBase.Columns("cod_devise")
            Me.columnprix_vente_dev = MyBase.Columns("prix_vente_dev")
            Me.columncod_unite_vente = MyBase.Columns("cod_unite_vente")
            Me.columntaux_remise = MyBase.Columns("taux_remise")
            Me.columntaux_escompte = MyBase.Columns("taux_escompte")
            Me.columnmtt_fac_brut_dev = MyBase.Columns("mtt_fac_brut_dev")
            Me.columnmtt_fac_rist_dev = MyBase.Columns("mtt_fac_rist_dev")
            Me.columnmtt_fac_net_dev = MyBase.Columns("mtt_fac_net_dev")
            Me.columnqte_facturee = MyBase.Columns("qte_facturee")
            Me.columnmtt_fac_brut = MyBase.Columns("mtt_fac_brut")
            Me.columnmtt_fac_rist = MyBase.Columns("mtt_fac_rist")
            Me.columnmtt_fac_net = MyBase.Columns("mtt_fac_net")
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
            Me.columncod_zone_param_c1 = MyBase.Columns("cod_zone_param_c1")
            Me.columnmtt_base_commis = MyBase.Columns("mtt_base_commis")
            Me.columnmtt_commission = MyBase.Columns("mtt_commission")
            Me.columncod_groupe_erp = MyBase.Columns("cod_groupe_erp")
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
            Me.columncod_commercial_cli = MyBase.Columns("cod_commercial_cli")
            Me.columncod_qualite_mat = MyBase.Columns("cod_qualite_mat")
            Me.columncod_fam_qual = MyBase.Columns("cod_fam_qual")
            Me.columncod_sous_fam_qual = MyBase.Columns("cod_sous_fam_qual")
            Me.columnref_prod_client = MyBase.Columns("ref_prod_client")
            Me.columnlib_prod_client = MyBase.Columns("lib_prod_client")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columnnum_facture = New Global.System.Data.DataColumn("num_facture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_facture)
            Me.columnlig_facture = New Global.System.Data.DataColumn("lig_facture", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlig_facture)
            Me.columnnum_bloc_data = New Global.System.Data.DataColumn("num_bloc_data", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_bloc_data)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnfacture_avoir = New Global.System.Data.DataColumn("facture_avoir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfacture_avoir)
            Me.columncod_societe = New Global.System.Data.DataColumn("cod_societe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_societe)
            Me.columndate_facture = New Global.System.Data.DataColumn("date_facture", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_facture)
            Me.columncod_mode_reglem = New Global.System.Data.DataColumn("cod_mode_reglem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_mode_reglem)
            Me.columncod_echeance = New Global.System.Data.DataColumn("cod_echeance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_echeance)
            Me.columndate_echeance = New Global.System.Data.DataColumn("date_echeance", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_echeance)
            Me.columncod_suivi_affaire = New Global.System.Data.DataColumn("cod_suivi_affaire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_suivi_affaire)
            Me.columnnum_commande = New Global.System.Data.DataColumn("num_commande", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_commande)
            Me.columnlig_commande = New Global.System.Data.DataColumn("lig_commande", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlig_commande)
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
            Me.columncod_stat_1 = New Global.System.Data.DataColumn("cod_stat_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_stat_1)
            Me.columncod_stat_2 = New Global.System.Data.DataColumn("cod_stat_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_stat_2)
            Me.columncod_stat_3 = New Global.System.Data.DataColumn("cod_stat_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_stat_3)
            Me.columncod_stat_4 = New Global.System.Data.DataColumn("cod_stat_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_stat_4)
            Me.columncod_devise = New Global.System.Data.DataColumn("cod_devise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_devise)
            Me.columnprix_vente_dev = New Global.System.Data.DataColumn("prix_vente_dev", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprix_vente_dev)
            Me.columncod_unite_vente = New Global.System.Data.DataColumn("cod_unite_vente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_unite_vente)
            Me.columntaux_remise = New Global.System.Data.DataColumn("taux_remise", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaux_remise)
            Me.columntaux_escompte = New Global.System.Data.DataColumn("taux_escompte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaux_escompte)
            Me.columnmtt_fac_brut_dev = New Global.System.Data.DataColumn("mtt_fac_brut_dev", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_fac_brut_dev)
            Me.columnmtt_fac_rist_dev = New Global.System.Data.DataColumn("mtt_fac_rist_dev", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_fac_rist_dev)
            Me.columnmtt_fac_net_dev = New Global.System.Data.DataColumn("mtt_fac_net_dev", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_fac_net_dev)
            Me.columnqte_facturee = New Global.System.Data.DataColumn("qte_facturee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte_facturee)
            Me.columnmtt_fac_brut = New Global.System.Data.DataColumn("mtt_fac_brut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_fac_brut)
            Me.columnmtt_fac_rist = New Global.System.Data.DataColumn("mtt_fac_rist", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_fac_rist)
            Me.columnmtt_fac_net = New Global.System.Data.DataColumn("mtt_fac_net", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_fac_net)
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
            Me.columncod_zone_param_c1 = New Global.System.Data.DataColumn("cod_zone_param_c1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_zone_param_c1)
            Me.columnmtt_base_commis = New Global.System.Data.DataColumn("mtt_base_commis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_base_commis)
            Me.columnmtt_commission = New Global.System.Data.DataColumn("mtt_commission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_commission)
            Me.columncod_groupe_erp = New Global.System.Data.DataColumn("cod_groupe_erp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_groupe_erp)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_env, Me.columnnum_facture, Me.columnlig_facture}, true))
            Me.columnid_env.AllowDBNull = false
            Me.columnnum_facture.AllowDBNull = false
            Me.columnnum_facture.MaxLength = 10
            Me.columnlig_facture.AllowDBNull = false
            Me.columnnum_bloc_data.AllowDBNull = false
            Me.columnnum_bloc_data.MaxLength = 5
            Me.columndate_maj_record.AllowDBNull = false
            Me.columnfacture_avoir.AllowDBNull = false
            Me.columnfacture_avoir.MaxLength = 1
            Me.columncod_societe.AllowDBNull = false
            Me.columncod_societe.MaxLength = 10
            Me.columndate_facture.AllowDBNull = false
            Me.columncod_mode_reglem.AllowDBNull = false
            Me.columncod_mode_reglem.MaxLength = 10
            Me.columncod_echeance.AllowDBNull = false
            Me.columncod_echeance.MaxLength = 10
            Me.columndate_echeance.AllowDBNull = false
            Me.columncod_suivi_affaire.AllowDBNull = false
            Me.columncod_suivi_affaire.MaxLength = 10
            Me.columnnum_commande.AllowDBNull = false
            Me.columnnum_commande.MaxLength = 10
            Me.columnlig_commande.AllowDBNull = false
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
            Me.columncod_stat_1.AllowDBNull = false
            Me.columncod_stat_1.MaxLength = 10
            Me.columncod_stat_2.AllowDBNull = false
            Me.columncod_stat_2.MaxLength = 10
            Me.columncod_stat_3.AllowDBNull = false
            Me.columncod_stat_3.MaxLength = 10
            Me.columncod_stat_4.AllowDBNull = false
            Me.columncod_stat_4.MaxLength = 10
            Me.columncod_devise.AllowDBNull = false
            Me.columncod_devise.MaxLength = 3
            Me.columnprix_vente_dev.AllowDBNull = false
            Me.columncod_unite_vente.AllowDBNull = false
            Me.columncod_unite_vente.MaxLength = 3
            Me.columntaux_remise.AllowDBNull = false
            Me.columntaux_escompte.AllowDBNull = false
            Me.columnmtt_fac_brut_dev.AllowDBNull = false
            Me.columnmtt_fac_rist_dev.AllowDBNull = false
            Me.columnmtt_fac_net_dev.AllowDBNull = false
            Me.columnqte_facturee.AllowDBNull = false
            Me.columnmtt_fac_brut.AllowDBNull = false
            Me.columnmtt_fac_rist.AllowDBNull = false
            Me.columnmtt_fac_net.AllowDBNull = false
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
            Me.columncod_zone_param_c1.AllowDBNull = false
            Me.columncod_zone_param_c1.MaxLength = 3
            Me.columnmtt_base_commis.AllowDBNull = false
            Me.columnmtt_commission.AllowDBNull = false
            Me.columncod_groupe_erp.AllowDBNull = false
            Me.columncod_groupe_erp.MaxLength = 10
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
            Me.ExtendedProperties.Add("Generator_TablePropName", "_crmk_facture")
            Me.ExtendedProperties.Add("Generator_UserTableName", "crmk_facture")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcrmk_factureRow() As crmk_factureRow
            Return CType(Me.NewRow,crmk_factureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_factureRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_factureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.crmk_factureRowChangedEvent) Is Nothing) Then
                RaiseEvent crmk_factureRowChanged(Me, New crmk_factureRowChangeEvent(CType(e.Row,crmk_factureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.crmk_factureRowChangingEvent) Is Nothing) Then
                RaiseEvent crmk_factureRowChanging(Me, New crmk_factureRowChangeEvent(CType(e.Row,crmk_factureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.crmk_factureRowDeletedEvent) Is Nothing) Then
                RaiseEvent crmk_factureRowDeleted(Me, New crmk_factureRowChangeEvent(CType(e.Row,crmk_factureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.crmk_factureRowDeletingEvent) Is Nothing) Then
                RaiseEvent crmk_factureRowDeleting(Me, New crmk_factureRowChangeEvent(CType(e.Row,crmk_factureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecrmk_factureRow(ByVal row As crmk_factureRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As crmk_facture = New crmk_facture()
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
            attribute2.FixedValue = "crmk_factureDataTable"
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
    Public Class crmk_factureRow
        Inherits Global.System.Data.DataRow
        
        Private tablecrmk_facture As crmk_factureDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_facture = CType(Me.Table,crmk_factureDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_facture.id_envColumn),Byte)
            End Get
            Set
                Me(Me.tablecrmk_facture.id_envColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_facture() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.num_factureColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.num_factureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lig_facture() As Short
            Get
                Return CType(Me(Me.tablecrmk_facture.lig_factureColumn),Short)
            End Get
            Set
                Me(Me.tablecrmk_facture.lig_factureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_bloc_data() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.num_bloc_dataColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.num_bloc_dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_maj_record() As Date
            Get
                Return CType(Me(Me.tablecrmk_facture.date_maj_recordColumn),Date)
            End Get
            Set
                Me(Me.tablecrmk_facture.date_maj_recordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property facture_avoir() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.facture_avoirColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.facture_avoirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_societe() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_societeColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_societeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_facture() As Date
            Get
                Return CType(Me(Me.tablecrmk_facture.date_factureColumn),Date)
            End Get
            Set
                Me(Me.tablecrmk_facture.date_factureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_mode_reglem() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_mode_reglemColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_mode_reglemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_echeance() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_echeanceColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_echeanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_echeance() As Date
            Get
                Return CType(Me(Me.tablecrmk_facture.date_echeanceColumn),Date)
            End Get
            Set
                Me(Me.tablecrmk_facture.date_echeanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_suivi_affaire() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_suivi_affaireColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_suivi_affaireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property num_commande() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.num_commandeColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.num_commandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lig_commande() As Short
            Get
                Return CType(Me(Me.tablecrmk_facture.lig_commandeColumn),Short)
            End Get
            Set
                Me(Me.tablecrmk_facture.lig_commandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_famille() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_familleColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_familleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_sous_famille() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_sous_familleColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_sous_familleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_produit() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_produitColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_produitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_lig_commande() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.lib_lig_commandeColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.lib_lig_commandeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_commercial() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_commercialColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_commercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_stat_1() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_stat_1Column),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_stat_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_stat_2() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_stat_2Column),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_stat_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_stat_3() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_stat_3Column),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_stat_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_stat_4() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_stat_4Column),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_stat_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_devise() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_deviseColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_deviseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prix_vente_dev() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.prix_vente_devColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.prix_vente_devColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_unite_vente() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_unite_venteColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_unite_venteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taux_remise() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.taux_remiseColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.taux_remiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taux_escompte() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.taux_escompteColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.taux_escompteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_fac_brut_dev() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.mtt_fac_brut_devColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.mtt_fac_brut_devColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_fac_rist_dev() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.mtt_fac_rist_devColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.mtt_fac_rist_devColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_fac_net_dev() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.mtt_fac_net_devColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.mtt_fac_net_devColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qte_facturee() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.qte_factureeColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.qte_factureeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_fac_brut() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.mtt_fac_brutColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.mtt_fac_brutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_fac_rist() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.mtt_fac_ristColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.mtt_fac_ristColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_fac_net() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.mtt_fac_netColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.mtt_fac_netColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property poids_uni_brut() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.poids_uni_brutColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.poids_uni_brutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property poids_uni_net() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.poids_uni_netColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.poids_uni_netColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property surface_uni_brute() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.surface_uni_bruteColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.surface_uni_bruteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property surface_uni_nette() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.surface_uni_netteColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.surface_uni_netteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_pays() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_paysColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_paysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_postal_fr() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_postal_frColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_postal_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_sect_geo() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_sect_geoColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_sect_geoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_sect_activite() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_sect_activiteColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_sect_activiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_categorie() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_categorieColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_categorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_cl_zpar1() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_cl_zpar1Column),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_cl_zpar1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_naf() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_nafColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_nafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_zone_param_c1() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_zone_param_c1Column),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_zone_param_c1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_base_commis() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.mtt_base_commisColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.mtt_base_commisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtt_commission() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_facture.mtt_commissionColumn),Decimal)
            End Get
            Set
                Me(Me.tablecrmk_facture.mtt_commissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_groupe_erp() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_groupe_erpColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_groupe_erpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property axe_conf_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_facture.axe_conf_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_1' dans la table 'crmk_facture' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_facture.axe_conf_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property axe_conf_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_facture.axe_conf_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_2' dans la table 'crmk_facture' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_facture.axe_conf_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property axe_conf_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_facture.axe_conf_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_3' dans la table 'crmk_facture' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_facture.axe_conf_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property axe_conf_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_facture.axe_conf_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_4' dans la table 'crmk_facture' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_facture.axe_conf_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property axe_conf_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_facture.axe_conf_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_5' dans la table 'crmk_facture' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_facture.axe_conf_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_conf_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_facture.mesure_conf_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_1' dans la table 'crmk_facture' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_facture.mesure_conf_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_conf_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_facture.mesure_conf_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_2' dans la table 'crmk_facture' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_facture.mesure_conf_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_conf_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_facture.mesure_conf_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_3' dans la table 'crmk_facture' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_facture.mesure_conf_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_conf_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_facture.mesure_conf_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_4' dans la table 'crmk_facture' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_facture.mesure_conf_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_conf_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_facture.mesure_conf_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_5' dans la table 'crmk_facture' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_facture.mesure_conf_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_societe_fac() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_societe_facColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_societe_facColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_pays_fac() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_pays_facColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_pays_facColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_postal_fr_fac() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_postal_fr_facColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_postal_fr_facColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_sect_geo_fac() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_sect_geo_facColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_sect_geo_facColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_commercial_cli() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_commercial_cliColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_commercial_cliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_qualite_mat() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_qualite_matColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_qualite_matColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_fam_qual() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_fam_qualColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_fam_qualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_sous_fam_qual() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.cod_sous_fam_qualColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.cod_sous_fam_qualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ref_prod_client() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.ref_prod_clientColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.ref_prod_clientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_prod_client() As String
            Get
                Return CType(Me(Me.tablecrmk_facture.lib_prod_clientColumn),String)
            End Get
            Set
                Me(Me.tablecrmk_facture.lib_prod_clientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaxe_conf_1Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_facture.axe_conf_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaxe_conf_1Null()
            Me(Me.tablecrmk_facture.axe_conf_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaxe_conf_2Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_facture.axe_conf_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaxe_conf_2Null()
            Me(Me.tablecrmk_facture.axe_conf_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaxe_conf_3Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_facture.axe_conf_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaxe_conf_3Null()
            Me(Me.tablecrmk_facture.axe_conf_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaxe_conf_4Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_facture.axe_conf_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaxe_conf_4Null()
            Me(Me.tablecrmk_facture.axe_conf_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaxe_conf_5Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_facture.axe_conf_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaxe_conf_5Null()
            Me(Me.tablecrmk_facture.axe_conf_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_conf_1Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_facture.mesure_conf_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_conf_1Null()
            Me(Me.tablecrmk_facture.mesure_conf_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_conf_2Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_facture.mesure_conf_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_conf_2Null()
            Me(Me.tablecrmk_facture.mesure_conf_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_conf_3Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_facture.mesure_conf_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_conf_3Null()
            Me(Me.tablecrmk_facture.mesure_conf_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_conf_4Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_facture.mesure_conf_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_conf_4Null()
            Me(Me.tablecrmk_facture.mesure_conf_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_conf_5Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_facture.mesure_conf_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_conf_5Null()
            Me(Me.tablecrmk_facture.mesure_conf_5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class crmk_factureRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As crmk_factureRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As crmk_factureRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As crmk_factureRow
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
    
    Public Class dscrmk_factureDataTable
        
    End Class
End Class
