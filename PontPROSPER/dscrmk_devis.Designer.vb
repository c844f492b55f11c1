'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("dscrmk_devis"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class dscrmk_devis
    Inherits Global.System.Data.DataSet

    Private tablecrmk_devis As crmk_devisDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("crmk_devis")) Is Nothing) Then
                MyBase.Tables.Add(New crmk_devisDataTable(ds.Tables("crmk_devis")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property crmk_devis() As crmk_devisDataTable
        Get
            Return Me.tablecrmk_devis
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dscrmk_devis = CType(MyBase.Clone, dscrmk_devis)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("crmk_devis")) Is Nothing) Then
                MyBase.Tables.Add(New crmk_devisDataTable(ds.Tables("crmk_devis")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecrmk_devis = CType(MyBase.Tables("crmk_devis"), crmk_devisDataTable)
        If (initTable = True) Then
            If (Not (Me.tablecrmk_devis) Is Nothing) Then
                Me.tablecrmk_devis.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "dscrmk_devis"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dscrmk_devis.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecrmk_devis = New crmk_devisDataTable
        MyBase.Tables.Add(Me.tablecrmk_devis)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializecrmk_devis() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dscrmk_devis = New dscrmk_devis
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Public Delegate Sub crmk_devisRowChangeEventHandler(ByVal sender As Object, ByVal e As crmk_devisRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class crmk_devisDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnid_env As Global.System.Data.DataColumn
        Private columnnum_devis As Global.System.Data.DataColumn
        Private columnlig_devis As Global.System.Data.DataColumn
        Private columnnum_bloc_data As Global.System.Data.DataColumn
        Private columnannule As Global.System.Data.DataColumn
        Private columndate_maj_record As Global.System.Data.DataColumn
        Private columnnum_affaire As Global.System.Data.DataColumn
        Private columnlig_affaire As Global.System.Data.DataColumn
        Private columnlib_affaire As Global.System.Data.DataColumn
        Private columncod_societe As Global.System.Data.DataColumn
        Private columnreference_client As Global.System.Data.DataColumn
        Private columncod_type_produit As Global.System.Data.DataColumn
        Private columncod_produit As Global.System.Data.DataColumn
        Private columnlib_devis_1 As Global.System.Data.DataColumn
        Private columnlib_devis_2 As Global.System.Data.DataColumn
        Private columnzone_param_znum1 As Global.System.Data.DataColumn
        Private columnzone_param_znum2 As Global.System.Data.DataColumn
        Private columnzone_param_znum3 As Global.System.Data.DataColumn
        Private columndate_modification As Global.System.Data.DataColumn
        Private columndate_fin_validite As Global.System.Data.DataColumn
        Private columndate_decision As Global.System.Data.DataColumn
        Private columndate_edition As Global.System.Data.DataColumn
        Private columndate_remise_prix As Global.System.Data.DataColumn
        Private columndate_commande As Global.System.Data.DataColumn
        Private columnnum_dossier As Global.System.Data.DataColumn
        Private columncod_deviseur As Global.System.Data.DataColumn
        Private columncod_commercial As Global.System.Data.DataColumn
        Private columncod_fabricant As Global.System.Data.DataColumn
        Private columncod_suivi_affaire As Global.System.Data.DataColumn
        Private columncod_etat_dev As Global.System.Data.DataColumn
        Private columncod_motif_eta_dev As Global.System.Data.DataColumn
        Private columncod_devise As Global.System.Data.DataColumn
        Private columncod_remise_prix As Global.System.Data.DataColumn
        Private columncod_unite_plus As Global.System.Data.DataColumn
        Private columnqte_devisee As Global.System.Data.DataColumn
        Private columnqte_remise_prix As Global.System.Data.DataColumn
        Private columnqte_unite_plus As Global.System.Data.DataColumn
        Private columnp_rev_matiere As Global.System.Data.DataColumn
        Private columnp_rev_fabrication As Global.System.Data.DataColumn
        Private columnp_rev_sous_trait As Global.System.Data.DataColumn
        Private columnp_rev_port As Global.System.Data.DataColumn
        Private columnp_rev_frais As Global.System.Data.DataColumn
        Private columnp_ven_matiere As Global.System.Data.DataColumn
        Private columnp_ven_fabrication As Global.System.Data.DataColumn
        Private columnp_ven_sous_trait As Global.System.Data.DataColumn
        Private columnp_ven_port As Global.System.Data.DataColumn
        Private columnp_ven_marge_sup As Global.System.Data.DataColumn
        Private columnp_rev_total As Global.System.Data.DataColumn
        Private columnp_ven_total As Global.System.Data.DataColumn
        Private columnp_remis_total As Global.System.Data.DataColumn
        Private columnp_negocie_total As Global.System.Data.DataColumn
        Private columnp_remis_qrp As Global.System.Data.DataColumn
        Private columnp_negocie_qrp As Global.System.Data.DataColumn
        Private columnmarge_brute As Global.System.Data.DataColumn
        Private columnmarge_ciale As Global.System.Data.DataColumn
        Private columnp_ven_qplus As Global.System.Data.DataColumn
        Private columnp_remis_qplus As Global.System.Data.DataColumn
        Private columnp_negocie_qplus As Global.System.Data.DataColumn
        Private columnp_rev_frais1 As Global.System.Data.DataColumn
        Private columnp_ven_frais1 As Global.System.Data.DataColumn
        Private columnp_remis_frais1 As Global.System.Data.DataColumn
        Private columnp_negocie_frais1 As Global.System.Data.DataColumn
        Private columnp_rev_frais2 As Global.System.Data.DataColumn
        Private columnp_ven_frais2 As Global.System.Data.DataColumn
        Private columnp_remis_frais2 As Global.System.Data.DataColumn
        Private columnp_negocie_frais2 As Global.System.Data.DataColumn
        Private columnmtt_commission As Global.System.Data.DataColumn
        Private columncod_pays As Global.System.Data.DataColumn
        Private columncod_postal_fr As Global.System.Data.DataColumn
        Private columncod_sect_geo As Global.System.Data.DataColumn
        Private columncod_sect_activite As Global.System.Data.DataColumn
        Private columncod_categorie As Global.System.Data.DataColumn
        Private columncod_cl_zpar1 As Global.System.Data.DataColumn
        Private columncod_naf As Global.System.Data.DataColumn
        Private columndevis_accepte As Global.System.Data.DataColumn
        Private columncod_groupe_erp As Global.System.Data.DataColumn
        Private columnrepresentatif As Global.System.Data.DataColumn
        Private columnrenouvellement As Global.System.Data.DataColumn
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
        Private columncod_commercial_cli As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "crmk_devis"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property id_envColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_env
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property num_devisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_devis
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property lig_devisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlig_devis
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property num_bloc_dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_bloc_data
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property annuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnannule
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property date_maj_recordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_maj_record
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property num_affaireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_affaire
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property lig_affaireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlig_affaire
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property lib_affaireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_affaire
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_societeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_societe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property reference_clientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreference_client
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_type_produitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_type_produit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_produitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_produit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property lib_devis_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_devis_1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property lib_devis_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_devis_2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property zone_param_znum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnzone_param_znum1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property zone_param_znum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnzone_param_znum2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property zone_param_znum3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnzone_param_znum3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property date_modificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_modification
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property date_fin_validiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_fin_validite
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property date_decisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_decision
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property date_editionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_edition
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property date_remise_prixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_remise_prix
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property date_commandeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_commande
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property num_dossierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnum_dossier
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_deviseurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_deviseur
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_commercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_commercial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_fabricantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_fabricant
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_suivi_affaireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_suivi_affaire
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_etat_devColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_etat_dev
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_motif_eta_devColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_motif_eta_dev
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_deviseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_devise
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_remise_prixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_remise_prix
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_unite_plusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_unite_plus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property qte_deviseeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte_devisee
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property qte_remise_prixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte_remise_prix
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property qte_unite_plusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqte_unite_plus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_rev_matiereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_rev_matiere
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_rev_fabricationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_rev_fabrication
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_rev_sous_traitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_rev_sous_trait
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_rev_portColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_rev_port
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_rev_fraisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_rev_frais
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_ven_matiereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_ven_matiere
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_ven_fabricationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_ven_fabrication
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_ven_sous_traitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_ven_sous_trait
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_ven_portColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_ven_port
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_ven_marge_supColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_ven_marge_sup
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_rev_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_rev_total
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_ven_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_ven_total
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_remis_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_remis_total
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_negocie_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_negocie_total
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_remis_qrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_remis_qrp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_negocie_qrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_negocie_qrp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property marge_bruteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarge_brute
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property marge_cialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarge_ciale
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_ven_qplusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_ven_qplus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_remis_qplusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_remis_qplus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_negocie_qplusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_negocie_qplus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_rev_frais1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_rev_frais1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_ven_frais1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_ven_frais1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_remis_frais1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_remis_frais1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_negocie_frais1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_negocie_frais1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_rev_frais2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_rev_frais2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_ven_frais2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_ven_frais2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_remis_frais2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_remis_frais2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property p_negocie_frais2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnp_negocie_frais2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property mtt_commissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtt_commission
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_paysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_pays
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_postal_frColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_postal_fr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_sect_geoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_sect_geo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_sect_activiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_sect_activite
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_categorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_categorie
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_cl_zpar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cl_zpar1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_nafColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_naf
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property devis_accepteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndevis_accepte
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_groupe_erpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_groupe_erp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property representatifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepresentatif
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property renouvellementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrenouvellement
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property axe_conf_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxe_conf_1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property axe_conf_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxe_conf_2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property axe_conf_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxe_conf_3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property axe_conf_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxe_conf_4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property axe_conf_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaxe_conf_5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property mesure_conf_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_conf_1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property mesure_conf_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_conf_2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property mesure_conf_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_conf_3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property mesure_conf_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_conf_4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property mesure_conf_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmesure_conf_5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cod_commercial_cliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_commercial_cli
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As crmk_devisRow
            Get
                Return CType(Me.Rows(index), crmk_devisRow)
            End Get
        End Property

        Public Event crmk_devisRowChanging As crmk_devisRowChangeEventHandler

        Public Event crmk_devisRowChanged As crmk_devisRowChangeEventHandler

        Public Event crmk_devisRowDeleting As crmk_devisRowChangeEventHandler

        Public Event crmk_devisRowDeleted As crmk_devisRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Addcrmk_devisRow(ByVal row As crmk_devisRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Addcrmk_devisRow(ByVal id_env As Byte, ByVal num_devis As String, ByVal lig_devis As Short, ByVal num_bloc_data As String, ByVal annule As Byte, ByVal date_maj_record As Date, ByVal num_affaire As String, ByVal lig_affaire As Short, ByVal lib_affaire As String, ByVal cod_societe As String, ByVal reference_client As String, ByVal cod_type_produit As String, ByVal cod_produit As String, ByVal lib_devis_1 As String, ByVal lib_devis_2 As String, ByVal zone_param_znum1 As Integer, ByVal zone_param_znum2 As Decimal, ByVal zone_param_znum3 As Decimal, ByVal date_modification As Date, ByVal date_fin_validite As Date, ByVal date_decision As Date, ByVal date_edition As Date, ByVal date_remise_prix As Date, ByVal date_commande As Date, ByVal num_dossier As String, ByVal cod_deviseur As String, ByVal cod_commercial As String, ByVal cod_fabricant As String, ByVal cod_suivi_affaire As String, ByVal cod_etat_dev As String, ByVal cod_motif_eta_dev As String, ByVal cod_devise As String, ByVal cod_remise_prix As String, ByVal cod_unite_plus As String, ByVal qte_devisee As Decimal, ByVal qte_remise_prix As Decimal, ByVal qte_unite_plus As Decimal, ByVal p_rev_matiere As Decimal, ByVal p_rev_fabrication As Decimal, ByVal p_rev_sous_trait As Decimal, ByVal p_rev_port As Decimal, ByVal p_rev_frais As Decimal, ByVal p_ven_matiere As Decimal, ByVal p_ven_fabrication As Decimal, ByVal p_ven_sous_trait As Decimal, ByVal p_ven_port As Decimal, ByVal p_ven_marge_sup As Decimal, ByVal p_rev_total As Decimal, ByVal p_ven_total As Decimal, ByVal p_remis_total As Decimal, ByVal p_negocie_total As Decimal, ByVal p_remis_qrp As Decimal, ByVal p_negocie_qrp As Decimal, ByVal marge_brute As Decimal, ByVal marge_ciale As Decimal, ByVal p_ven_qplus As Decimal, ByVal p_remis_qplus As Decimal, ByVal p_negocie_qplus As Decimal, ByVal p_rev_frais1 As Decimal, ByVal p_ven_frais1 As Decimal, ByVal p_remis_frais1 As Decimal, ByVal p_negocie_frais1 As Decimal, ByVal p_rev_frais2 As Decimal, ByVal p_ven_frais2 As Decimal, ByVal p_remis_frais2 As Decimal, ByVal p_negocie_frais2 As Decimal, ByVal mtt_commission As Decimal, ByVal cod_pays As String, ByVal cod_postal_fr As String, ByVal cod_sect_geo As String, ByVal cod_sect_activite As String, ByVal cod_categorie As String, ByVal cod_cl_zpar1 As String, ByVal cod_naf As String, ByVal devis_accepte As Byte, ByVal cod_groupe_erp As String, ByVal representatif As Byte, ByVal renouvellement As Byte, ByVal axe_conf_1 As String, ByVal axe_conf_2 As String, ByVal axe_conf_3 As String, ByVal axe_conf_4 As String, ByVal axe_conf_5 As String, ByVal mesure_conf_1 As Decimal, ByVal mesure_conf_2 As Decimal, ByVal mesure_conf_3 As Decimal, ByVal mesure_conf_4 As Decimal, ByVal mesure_conf_5 As Decimal, ByVal cod_commercial_cli As String) As crmk_devisRow
            Dim rowcrmk_devisRow As crmk_devisRow = CType(Me.NewRow, crmk_devisRow)
            Dim columnValuesArray() As Object = New Object() {id_env, num_devis, lig_devis, num_bloc_data, annule, date_maj_record, num_affaire, lig_affaire, lib_affaire, cod_societe, reference_client, cod_type_produit, cod_produit, lib_devis_1, lib_devis_2, zone_param_znum1, zone_param_znum2, zone_param_znum3, date_modification, date_fin_validite, date_decision, date_edition, date_remise_prix, date_commande, num_dossier, cod_deviseur, cod_commercial, cod_fabricant, cod_suivi_affaire, cod_etat_dev, cod_motif_eta_dev, cod_devise, cod_remise_prix, cod_unite_plus, qte_devisee, qte_remise_prix, qte_unite_plus, p_rev_matiere, p_rev_fabrication, p_rev_sous_trait, p_rev_port, p_rev_frais, p_ven_matiere, p_ven_fabrication, p_ven_sous_trait, p_ven_port, p_ven_marge_sup, p_rev_total, p_ven_total, p_remis_total, p_negocie_total, p_remis_qrp, p_negocie_qrp, marge_brute, marge_ciale, p_ven_qplus, p_remis_qplus, p_negocie_qplus, p_rev_frais1, p_ven_frais1, p_remis_frais1, p_negocie_frais1, p_rev_frais2, p_ven_frais2, p_remis_frais2, p_negocie_frais2, mtt_commission, cod_pays, cod_postal_fr, cod_sect_geo, cod_sect_activite, cod_categorie, cod_cl_zpar1, cod_naf, devis_accepte, cod_groupe_erp, representatif, renouvellement, axe_conf_1, axe_conf_2, axe_conf_3, axe_conf_4, axe_conf_5, mesure_conf_1, mesure_conf_2, mesure_conf_3, mesure_conf_4, mesure_conf_5, cod_commercial_cli}
            rowcrmk_devisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcrmk_devisRow)
            Return rowcrmk_devisRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByid_envnum_devislig_devis(ByVal id_env As Byte, ByVal num_devis As String, ByVal lig_devis As Short) As crmk_devisRow
            Return CType(Me.Rows.Find(New Object() {id_env, num_devis, lig_devis}), crmk_devisRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As crmk_devisDataTable = CType(MyBase.Clone, crmk_devisDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New crmk_devisDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnid_env = MyBase.Columns("id_env")
            Me.columnnum_devis = MyBase.Columns("num_devis")
            Me.columnlig_devis = MyBase.Columns("lig_devis")
            Me.columnnum_bloc_data = MyBase.Columns("num_bloc_data")
            Me.columnannule = MyBase.Columns("annule")
            Me.columndate_maj_record = MyBase.Columns("date_maj_record")
            Me.columnnum_affaire = MyBase.Columns("num_affaire")
            Me.columnlig_affaire = MyBase.Columns("lig_affaire")
            Me.columnlib_affaire = MyBase.Columns("lib_affaire")
            Me.columncod_societe = MyBase.Columns("cod_societe")
            Me.columnreference_client = MyBase.Columns("reference_client")
            Me.columncod_type_produit = MyBase.Columns("cod_type_produit")
            Me.columncod_produit = MyBase.Columns("cod_produit")
            Me.columnlib_devis_1 = MyBase.Columns("lib_devis_1")
            Me.columnlib_devis_2 = MyBase.Columns("lib_devis_2")
            Me.columnzone_param_znum1 = MyBase.Columns("zone_param_znum1")
            Me.columnzone_param_znum2 = MyBase.Columns("zone_param_znum2")
            Me.columnzone_param_znum3 = MyBase.Columns("zone_param_znum3")
            Me.columndate_modification = MyBase.Columns("date_modification")
            Me.columndate_fin_validite = MyBase.Columns("date_fin_validite")
            Me.columndate_decision = MyBase.Columns("date_decision")
            Me.columndate_edition = MyBase.Columns("date_edition")
            Me.columndate_remise_prix = MyBase.Columns("date_remise_prix")
            Me.columndate_commande = MyBase.Columns("date_commande")
            Me.columnnum_dossier = MyBase.Columns("num_dossier")
            Me.columncod_deviseur = MyBase.Columns("cod_deviseur")
            Me.columncod_commercial = MyBase.Columns("cod_commercial")
            Me.columncod_fabricant = MyBase.Columns("cod_fabricant")
            Me.columncod_suivi_affaire = MyBase.Columns("cod_suivi_affaire")
            Me.columncod_etat_dev = MyBase.Columns("cod_etat_dev")
            Me.columncod_motif_eta_dev = MyBase.Columns("cod_motif_eta_dev")
            Me.columncod_devise = MyBase.Columns("cod_devise")
            Me.columncod_remise_prix = MyBase.Columns("cod_remise_prix")
            Me.columncod_unite_plus = MyBase.Columns("cod_unite_plus")
            Me.columnqte_devisee = MyBase.Columns("qte_devisee")
            Me.columnqte_remise_prix = MyBase.Columns("qte_remise_prix")
            Me.columnqte_unite_plus = MyBase.Columns("qte_unite_plus")
            Me.columnp_rev_matiere = MyBase.Columns("p_rev_matiere")
            Me.columnp_rev_fabrication = MyBase.Columns("p_rev_fabrication")
            Me.columnp_rev_sous_trait = MyBase.Columns("p_rev_sous_trait")
            Me.columnp_rev_port = MyBase.Columns("p_rev_port")
            Me.columnp_rev_frais = MyBase.Columns("p_rev_frais")
            Me.columnp_ven_matiere = MyBase.Columns("p_ven_matiere")
            Me.columnp_ven_fabrication = MyBase.Columns("p_ven_fabrication")
            Me.columnp_ven_sous_trait = MyBase.Columns("p_ven_sous_trait")
            Me.columnp_ven_port = MyBase.Columns("p_ven_port")
            Me.columnp_ven_marge_sup = MyBase.Columns("p_ven_marge_sup")
            Me.columnp_rev_total = MyBase.Columns("p_rev_total")
            Me.columnp_ven_total = MyBase.Columns("p_ven_total")
            Me.columnp_remis_total = MyBase.Columns("p_remis_total")
            Me.columnp_negocie_total = MyBase.Columns("p_negocie_total")
            Me.columnp_remis_qrp = MyBase.Columns("p_remis_qrp")
            Me.columnp_negocie_qrp = MyBase.Columns("p_negocie_qrp")
            Me.columnmarge_brute = MyBase.Columns("marge_brute")
            Me.columnmarge_ciale = MyBase.Columns("marge_ciale")
            Me.columnp_ven_qplus = MyBase.Columns("p_ven_qplus")
            Me.columnp_remis_qplus = MyBase.Columns("p_remis_qplus")
            Me.columnp_negocie_qplus = MyBase.Columns("p_negocie_qplus")
            Me.columnp_rev_frais1 = MyBase.Columns("p_rev_frais1")
            Me.columnp_ven_frais1 = MyBase.Columns("p_ven_frais1")
            Me.columnp_remis_frais1 = MyBase.Columns("p_remis_frais1")
            Me.columnp_negocie_frais1 = MyBase.Columns("p_negocie_frais1")
            Me.columnp_rev_frais2 = MyBase.Columns("p_rev_frais2")
            Me.columnp_ven_frais2 = MyBase.Columns("p_ven_frais2")
            Me.columnp_remis_frais2 = MyBase.Columns("p_remis_frais2")
            Me.columnp_negocie_frais2 = MyBase.Columns("p_negocie_frais2")
            Me.columnmtt_commission = MyBase.Columns("mtt_commission")
            Me.columncod_pays = MyBase.Columns("cod_pays")
            Me.columncod_postal_fr = MyBase.Columns("cod_postal_fr")
            Me.columncod_sect_geo = MyBase.Columns("cod_sect_geo")
            Me.columncod_sect_activite = MyBase.Columns("cod_sect_activite")
            Me.columncod_categorie = MyBase.Columns("cod_categorie")
            Me.columncod_cl_zpar1 = MyBase.Columns("cod_cl_zpar1")
            Me.columncod_naf = MyBase.Columns("cod_naf")
            Me.columndevis_accepte = MyBase.Columns("devis_accepte")
            Me.columncod_groupe_erp = MyBase.Columns("cod_groupe_erp")
            Me.columnrepresentatif = MyBase.Columns("representatif")
            Me.columnrenouvellement = MyBase.Columns("renouvellement")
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
            Me.columncod_commercial_cli = MyBase.Columns("cod_commercial_cli")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnid_env = New Global.System.Data.DataColumn("id_env", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_env)
            Me.columnnum_devis = New Global.System.Data.DataColumn("num_devis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_devis)
            Me.columnlig_devis = New Global.System.Data.DataColumn("lig_devis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlig_devis)
            Me.columnnum_bloc_data = New Global.System.Data.DataColumn("num_bloc_data", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_bloc_data)
            Me.columnannule = New Global.System.Data.DataColumn("annule", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnannule)
            Me.columndate_maj_record = New Global.System.Data.DataColumn("date_maj_record", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_maj_record)
            Me.columnnum_affaire = New Global.System.Data.DataColumn("num_affaire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_affaire)
            Me.columnlig_affaire = New Global.System.Data.DataColumn("lig_affaire", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlig_affaire)
            Me.columnlib_affaire = New Global.System.Data.DataColumn("lib_affaire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_affaire)
            Me.columncod_societe = New Global.System.Data.DataColumn("cod_societe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_societe)
            Me.columnreference_client = New Global.System.Data.DataColumn("reference_client", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreference_client)
            Me.columncod_type_produit = New Global.System.Data.DataColumn("cod_type_produit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_type_produit)
            Me.columncod_produit = New Global.System.Data.DataColumn("cod_produit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_produit)
            Me.columnlib_devis_1 = New Global.System.Data.DataColumn("lib_devis_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_devis_1)
            Me.columnlib_devis_2 = New Global.System.Data.DataColumn("lib_devis_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_devis_2)
            Me.columnzone_param_znum1 = New Global.System.Data.DataColumn("zone_param_znum1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzone_param_znum1)
            Me.columnzone_param_znum2 = New Global.System.Data.DataColumn("zone_param_znum2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzone_param_znum2)
            Me.columnzone_param_znum3 = New Global.System.Data.DataColumn("zone_param_znum3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzone_param_znum3)
            Me.columndate_modification = New Global.System.Data.DataColumn("date_modification", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_modification)
            Me.columndate_fin_validite = New Global.System.Data.DataColumn("date_fin_validite", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_fin_validite)
            Me.columndate_decision = New Global.System.Data.DataColumn("date_decision", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_decision)
            Me.columndate_edition = New Global.System.Data.DataColumn("date_edition", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_edition)
            Me.columndate_remise_prix = New Global.System.Data.DataColumn("date_remise_prix", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_remise_prix)
            Me.columndate_commande = New Global.System.Data.DataColumn("date_commande", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_commande)
            Me.columnnum_dossier = New Global.System.Data.DataColumn("num_dossier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnum_dossier)
            Me.columncod_deviseur = New Global.System.Data.DataColumn("cod_deviseur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_deviseur)
            Me.columncod_commercial = New Global.System.Data.DataColumn("cod_commercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_commercial)
            Me.columncod_fabricant = New Global.System.Data.DataColumn("cod_fabricant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_fabricant)
            Me.columncod_suivi_affaire = New Global.System.Data.DataColumn("cod_suivi_affaire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_suivi_affaire)
            Me.columncod_etat_dev = New Global.System.Data.DataColumn("cod_etat_dev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_etat_dev)
            Me.columncod_motif_eta_dev = New Global.System.Data.DataColumn("cod_motif_eta_dev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_motif_eta_dev)
            Me.columncod_devise = New Global.System.Data.DataColumn("cod_devise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_devise)
            Me.columncod_remise_prix = New Global.System.Data.DataColumn("cod_remise_prix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_remise_prix)
            Me.columncod_unite_plus = New Global.System.Data.DataColumn("cod_unite_plus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_unite_plus)
            Me.columnqte_devisee = New Global.System.Data.DataColumn("qte_devisee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte_devisee)
            Me.columnqte_remise_prix = New Global.System.Data.DataColumn("qte_remise_prix", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte_remise_prix)
            Me.columnqte_unite_plus = New Global.System.Data.DataColumn("qte_unite_plus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqte_unite_plus)
            Me.columnp_rev_matiere = New Global.System.Data.DataColumn("p_rev_matiere", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_rev_matiere)
            Me.columnp_rev_fabrication = New Global.System.Data.DataColumn("p_rev_fabrication", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_rev_fabrication)
            Me.columnp_rev_sous_trait = New Global.System.Data.DataColumn("p_rev_sous_trait", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_rev_sous_trait)
            Me.columnp_rev_port = New Global.System.Data.DataColumn("p_rev_port", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_rev_port)
            Me.columnp_rev_frais = New Global.System.Data.DataColumn("p_rev_frais", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_rev_frais)
            Me.columnp_ven_matiere = New Global.System.Data.DataColumn("p_ven_matiere", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_ven_matiere)
            Me.columnp_ven_fabrication = New Global.System.Data.DataColumn("p_ven_fabrication", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_ven_fabrication)
            Me.columnp_ven_sous_trait = New Global.System.Data.DataColumn("p_ven_sous_trait", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_ven_sous_trait)
            Me.columnp_ven_port = New Global.System.Data.DataColumn("p_ven_port", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_ven_port)
            Me.columnp_ven_marge_sup = New Global.System.Data.DataColumn("p_ven_marge_sup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_ven_marge_sup)
            Me.columnp_rev_total = New Global.System.Data.DataColumn("p_rev_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_rev_total)
            Me.columnp_ven_total = New Global.System.Data.DataColumn("p_ven_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_ven_total)
            Me.columnp_remis_total = New Global.System.Data.DataColumn("p_remis_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_remis_total)
            Me.columnp_negocie_total = New Global.System.Data.DataColumn("p_negocie_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_negocie_total)
            Me.columnp_remis_qrp = New Global.System.Data.DataColumn("p_remis_qrp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_remis_qrp)
            Me.columnp_negocie_qrp = New Global.System.Data.DataColumn("p_negocie_qrp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_negocie_qrp)
            Me.columnmarge_brute = New Global.System.Data.DataColumn("marge_brute", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarge_brute)
            Me.columnmarge_ciale = New Global.System.Data.DataColumn("marge_ciale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarge_ciale)
            Me.columnp_ven_qplus = New Global.System.Data.DataColumn("p_ven_qplus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_ven_qplus)
            Me.columnp_remis_qplus = New Global.System.Data.DataColumn("p_remis_qplus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_remis_qplus)
            Me.columnp_negocie_qplus = New Global.System.Data.DataColumn("p_negocie_qplus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_negocie_qplus)
            Me.columnp_rev_frais1 = New Global.System.Data.DataColumn("p_rev_frais1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_rev_frais1)
            Me.columnp_ven_frais1 = New Global.System.Data.DataColumn("p_ven_frais1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_ven_frais1)
            Me.columnp_remis_frais1 = New Global.System.Data.DataColumn("p_remis_frais1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_remis_frais1)
            Me.columnp_negocie_frais1 = New Global.System.Data.DataColumn("p_negocie_frais1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_negocie_frais1)
            Me.columnp_rev_frais2 = New Global.System.Data.DataColumn("p_rev_frais2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_rev_frais2)
            Me.columnp_ven_frais2 = New Global.System.Data.DataColumn("p_ven_frais2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_ven_frais2)
            Me.columnp_remis_frais2 = New Global.System.Data.DataColumn("p_remis_frais2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_remis_frais2)
            Me.columnp_negocie_frais2 = New Global.System.Data.DataColumn("p_negocie_frais2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_negocie_frais2)
            Me.columnmtt_commission = New Global.System.Data.DataColumn("mtt_commission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtt_commission)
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
            Me.columndevis_accepte = New Global.System.Data.DataColumn("devis_accepte", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndevis_accepte)
            Me.columncod_groupe_erp = New Global.System.Data.DataColumn("cod_groupe_erp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_groupe_erp)
            Me.columnrepresentatif = New Global.System.Data.DataColumn("representatif", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepresentatif)
            Me.columnrenouvellement = New Global.System.Data.DataColumn("renouvellement", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrenouvellement)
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
            Me.columncod_commercial_cli = New Global.System.Data.DataColumn("cod_commercial_cli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_commercial_cli)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_env, Me.columnnum_devis, Me.columnlig_devis}, True))
            Me.columnid_env.AllowDBNull = False
            Me.columnnum_devis.AllowDBNull = False
            Me.columnnum_devis.MaxLength = 10
            Me.columnlig_devis.AllowDBNull = False
            Me.columnnum_bloc_data.AllowDBNull = False
            Me.columnnum_bloc_data.MaxLength = 5
            Me.columnannule.AllowDBNull = False
            Me.columndate_maj_record.AllowDBNull = False
            Me.columnnum_affaire.AllowDBNull = False
            Me.columnnum_affaire.MaxLength = 10
            Me.columnlig_affaire.AllowDBNull = False
            Me.columnlib_affaire.AllowDBNull = False
            Me.columnlib_affaire.MaxLength = 50
            Me.columncod_societe.AllowDBNull = False
            Me.columncod_societe.MaxLength = 10
            Me.columnreference_client.AllowDBNull = False
            Me.columnreference_client.MaxLength = 20
            Me.columncod_type_produit.AllowDBNull = False
            Me.columncod_type_produit.MaxLength = 10
            Me.columncod_produit.AllowDBNull = False
            Me.columncod_produit.MaxLength = 15
            Me.columnlib_devis_1.AllowDBNull = False
            Me.columnlib_devis_1.MaxLength = 50
            Me.columnlib_devis_2.AllowDBNull = False
            Me.columnlib_devis_2.MaxLength = 50
            Me.columnzone_param_znum1.AllowDBNull = False
            Me.columnzone_param_znum2.AllowDBNull = False
            Me.columnzone_param_znum3.AllowDBNull = False
            Me.columndate_modification.AllowDBNull = False
            Me.columndate_fin_validite.AllowDBNull = False
            Me.columnnum_dossier.AllowDBNull = False
            Me.columnnum_dossier.MaxLength = 12
            Me.columncod_deviseur.AllowDBNull = False
            Me.columncod_deviseur.MaxLength = 10
            Me.columncod_commercial.AllowDBNull = False
            Me.columncod_commercial.MaxLength = 10
            Me.columncod_fabricant.AllowDBNull = False
            Me.columncod_fabricant.MaxLength = 10
            Me.columncod_suivi_affaire.AllowDBNull = False
            Me.columncod_suivi_affaire.MaxLength = 10
            Me.columncod_etat_dev.AllowDBNull = False
            Me.columncod_etat_dev.MaxLength = 10
            Me.columncod_motif_eta_dev.AllowDBNull = False
            Me.columncod_motif_eta_dev.MaxLength = 10
            Me.columncod_devise.AllowDBNull = False
            Me.columncod_devise.MaxLength = 3
            Me.columncod_remise_prix.AllowDBNull = False
            Me.columncod_remise_prix.MaxLength = 10
            Me.columncod_unite_plus.AllowDBNull = False
            Me.columncod_unite_plus.MaxLength = 3
            Me.columnqte_devisee.AllowDBNull = False
            Me.columnqte_remise_prix.AllowDBNull = False
            Me.columnqte_unite_plus.AllowDBNull = False
            Me.columnp_rev_matiere.AllowDBNull = False
            Me.columnp_rev_fabrication.AllowDBNull = False
            Me.columnp_rev_sous_trait.AllowDBNull = False
            Me.columnp_rev_port.AllowDBNull = False
            Me.columnp_rev_frais.AllowDBNull = False
            Me.columnp_ven_matiere.AllowDBNull = False
            Me.columnp_ven_fabrication.AllowDBNull = False
            Me.columnp_ven_sous_trait.AllowDBNull = False
            Me.columnp_ven_port.AllowDBNull = False
            Me.columnp_ven_marge_sup.AllowDBNull = False
            Me.columnp_rev_total.AllowDBNull = False
            Me.columnp_ven_total.AllowDBNull = False
            Me.columnp_remis_total.AllowDBNull = False
            Me.columnp_negocie_total.AllowDBNull = False
            Me.columnp_remis_qrp.AllowDBNull = False
            Me.columnp_negocie_qrp.AllowDBNull = False
            Me.columnmarge_brute.AllowDBNull = False
            Me.columnmarge_ciale.AllowDBNull = False
            Me.columnp_ven_qplus.AllowDBNull = False
            Me.columnp_remis_qplus.AllowDBNull = False
            Me.columnp_negocie_qplus.AllowDBNull = False
            Me.columnp_rev_frais1.AllowDBNull = False
            Me.columnp_ven_frais1.AllowDBNull = False
            Me.columnp_remis_frais1.AllowDBNull = False
            Me.columnp_negocie_frais1.AllowDBNull = False
            Me.columnp_rev_frais2.AllowDBNull = False
            Me.columnp_ven_frais2.AllowDBNull = False
            Me.columnp_remis_frais2.AllowDBNull = False
            Me.columnp_negocie_frais2.AllowDBNull = False
            Me.columnmtt_commission.AllowDBNull = False
            Me.columncod_pays.AllowDBNull = False
            Me.columncod_pays.MaxLength = 2
            Me.columncod_postal_fr.AllowDBNull = False
            Me.columncod_postal_fr.MaxLength = 6
            Me.columncod_sect_geo.AllowDBNull = False
            Me.columncod_sect_geo.MaxLength = 10
            Me.columncod_sect_activite.AllowDBNull = False
            Me.columncod_sect_activite.MaxLength = 10
            Me.columncod_categorie.AllowDBNull = False
            Me.columncod_categorie.MaxLength = 10
            Me.columncod_cl_zpar1.AllowDBNull = False
            Me.columncod_cl_zpar1.MaxLength = 3
            Me.columncod_naf.AllowDBNull = False
            Me.columncod_naf.MaxLength = 6
            Me.columndevis_accepte.AllowDBNull = False
            Me.columncod_groupe_erp.AllowDBNull = False
            Me.columncod_groupe_erp.MaxLength = 10
            Me.columnrepresentatif.AllowDBNull = False
            Me.columnrenouvellement.AllowDBNull = False
            Me.columnaxe_conf_1.MaxLength = 50
            Me.columnaxe_conf_2.MaxLength = 50
            Me.columnaxe_conf_3.MaxLength = 50
            Me.columnaxe_conf_4.MaxLength = 50
            Me.columnaxe_conf_5.MaxLength = 50
            Me.columncod_commercial_cli.AllowDBNull = False
            Me.columncod_commercial_cli.MaxLength = 3
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Newcrmk_devisRow() As crmk_devisRow
            Return CType(Me.NewRow, crmk_devisRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New crmk_devisRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(crmk_devisRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.crmk_devisRowChangedEvent) Is Nothing) Then
                RaiseEvent crmk_devisRowChanged(Me, New crmk_devisRowChangeEvent(CType(e.Row, crmk_devisRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.crmk_devisRowChangingEvent) Is Nothing) Then
                RaiseEvent crmk_devisRowChanging(Me, New crmk_devisRowChangeEvent(CType(e.Row, crmk_devisRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.crmk_devisRowDeletedEvent) Is Nothing) Then
                RaiseEvent crmk_devisRowDeleted(Me, New crmk_devisRowChangeEvent(CType(e.Row, crmk_devisRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.crmk_devisRowDeletingEvent) Is Nothing) Then
                RaiseEvent crmk_devisRowDeleting(Me, New crmk_devisRowChangeEvent(CType(e.Row, crmk_devisRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Removecrmk_devisRow(ByVal row As crmk_devisRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dscrmk_devis = New dscrmk_devis
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "crmk_devisDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class crmk_devisRow
        Inherits Global.System.Data.DataRow

        Private tablecrmk_devis As crmk_devisDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecrmk_devis = CType(Me.Table, crmk_devisDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property id_env() As Byte
            Get
                Return CType(Me(Me.tablecrmk_devis.id_envColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tablecrmk_devis.id_envColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property num_devis() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.num_devisColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.num_devisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property lig_devis() As Short
            Get
                Return CType(Me(Me.tablecrmk_devis.lig_devisColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tablecrmk_devis.lig_devisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property num_bloc_data() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.num_bloc_dataColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.num_bloc_dataColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property annule() As Byte
            Get
                Return CType(Me(Me.tablecrmk_devis.annuleColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tablecrmk_devis.annuleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property date_maj_record() As Date
            Get
                Return CType(Me(Me.tablecrmk_devis.date_maj_recordColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tablecrmk_devis.date_maj_recordColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property num_affaire() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.num_affaireColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.num_affaireColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property lig_affaire() As Short
            Get
                Return CType(Me(Me.tablecrmk_devis.lig_affaireColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tablecrmk_devis.lig_affaireColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property lib_affaire() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.lib_affaireColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.lib_affaireColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_societe() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_societeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_societeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property reference_client() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.reference_clientColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.reference_clientColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_type_produit() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_type_produitColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_type_produitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_produit() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_produitColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_produitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property lib_devis_1() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.lib_devis_1Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.lib_devis_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property lib_devis_2() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.lib_devis_2Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.lib_devis_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property zone_param_znum1() As Integer
            Get
                Return CType(Me(Me.tablecrmk_devis.zone_param_znum1Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecrmk_devis.zone_param_znum1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property zone_param_znum2() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.zone_param_znum2Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.zone_param_znum2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property zone_param_znum3() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.zone_param_znum3Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.zone_param_znum3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property date_modification() As Date
            Get
                Return CType(Me(Me.tablecrmk_devis.date_modificationColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tablecrmk_devis.date_modificationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property date_fin_validite() As Date
            Get
                Return CType(Me(Me.tablecrmk_devis.date_fin_validiteColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tablecrmk_devis.date_fin_validiteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property date_decision() As Date
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.date_decisionColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_decision' dans la table 'crmk_devis' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablecrmk_devis.date_decisionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property date_edition() As Date
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.date_editionColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_edition' dans la table 'crmk_devis' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablecrmk_devis.date_editionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property date_remise_prix() As Date
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.date_remise_prixColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_remise_prix' dans la table 'crmk_devis' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablecrmk_devis.date_remise_prixColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property date_commande() As Date
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.date_commandeColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'date_commande' dans la table 'crmk_devis' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablecrmk_devis.date_commandeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property num_dossier() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.num_dossierColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.num_dossierColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_deviseur() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_deviseurColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_deviseurColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_commercial() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_commercialColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_commercialColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_fabricant() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_fabricantColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_fabricantColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_suivi_affaire() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_suivi_affaireColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_suivi_affaireColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_etat_dev() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_etat_devColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_etat_devColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_motif_eta_dev() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_motif_eta_devColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_motif_eta_devColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_devise() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_deviseColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_deviseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_remise_prix() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_remise_prixColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_remise_prixColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_unite_plus() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_unite_plusColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_unite_plusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property qte_devisee() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.qte_deviseeColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.qte_deviseeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property qte_remise_prix() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.qte_remise_prixColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.qte_remise_prixColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property qte_unite_plus() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.qte_unite_plusColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.qte_unite_plusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_rev_matiere() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_rev_matiereColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_rev_matiereColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_rev_fabrication() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_rev_fabricationColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_rev_fabricationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_rev_sous_trait() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_rev_sous_traitColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_rev_sous_traitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_rev_port() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_rev_portColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_rev_portColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_rev_frais() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_rev_fraisColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_rev_fraisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_ven_matiere() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_ven_matiereColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_ven_matiereColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_ven_fabrication() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_ven_fabricationColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_ven_fabricationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_ven_sous_trait() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_ven_sous_traitColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_ven_sous_traitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_ven_port() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_ven_portColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_ven_portColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_ven_marge_sup() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_ven_marge_supColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_ven_marge_supColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_rev_total() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_rev_totalColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_rev_totalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_ven_total() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_ven_totalColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_ven_totalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_remis_total() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_remis_totalColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_remis_totalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_negocie_total() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_negocie_totalColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_negocie_totalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_remis_qrp() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_remis_qrpColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_remis_qrpColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_negocie_qrp() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_negocie_qrpColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_negocie_qrpColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property marge_brute() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.marge_bruteColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.marge_bruteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property marge_ciale() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.marge_cialeColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.marge_cialeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_ven_qplus() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_ven_qplusColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_ven_qplusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_remis_qplus() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_remis_qplusColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_remis_qplusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_negocie_qplus() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_negocie_qplusColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_negocie_qplusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_rev_frais1() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_rev_frais1Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_rev_frais1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_ven_frais1() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_ven_frais1Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_ven_frais1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_remis_frais1() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_remis_frais1Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_remis_frais1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_negocie_frais1() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_negocie_frais1Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_negocie_frais1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_rev_frais2() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_rev_frais2Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_rev_frais2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_ven_frais2() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_ven_frais2Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_ven_frais2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_remis_frais2() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_remis_frais2Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_remis_frais2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property p_negocie_frais2() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.p_negocie_frais2Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.p_negocie_frais2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mtt_commission() As Decimal
            Get
                Return CType(Me(Me.tablecrmk_devis.mtt_commissionColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.mtt_commissionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_pays() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_paysColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_paysColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_postal_fr() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_postal_frColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_postal_frColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_sect_geo() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_sect_geoColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_sect_geoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_sect_activite() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_sect_activiteColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_sect_activiteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_categorie() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_categorieColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_categorieColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_cl_zpar1() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_cl_zpar1Column), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_cl_zpar1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_naf() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_nafColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_nafColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property devis_accepte() As Byte
            Get
                Return CType(Me(Me.tablecrmk_devis.devis_accepteColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tablecrmk_devis.devis_accepteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_groupe_erp() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_groupe_erpColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_groupe_erpColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property representatif() As Byte
            Get
                Return CType(Me(Me.tablecrmk_devis.representatifColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tablecrmk_devis.representatifColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property renouvellement() As Byte
            Get
                Return CType(Me(Me.tablecrmk_devis.renouvellementColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tablecrmk_devis.renouvellementColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property axe_conf_1() As String
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.axe_conf_1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_1' dans la table 'crmk_devis' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.axe_conf_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property axe_conf_2() As String
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.axe_conf_2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_2' dans la table 'crmk_devis' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.axe_conf_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property axe_conf_3() As String
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.axe_conf_3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_3' dans la table 'crmk_devis' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.axe_conf_3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property axe_conf_4() As String
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.axe_conf_4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_4' dans la table 'crmk_devis' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.axe_conf_4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property axe_conf_5() As String
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.axe_conf_5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'axe_conf_5' dans la table 'crmk_devis' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.axe_conf_5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mesure_conf_1() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.mesure_conf_1Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_1' dans la table 'crmk_devis' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.mesure_conf_1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mesure_conf_2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.mesure_conf_2Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_2' dans la table 'crmk_devis' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.mesure_conf_2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mesure_conf_3() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.mesure_conf_3Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_3' dans la table 'crmk_devis' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.mesure_conf_3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mesure_conf_4() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.mesure_conf_4Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_4' dans la table 'crmk_devis' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.mesure_conf_4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mesure_conf_5() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablecrmk_devis.mesure_conf_5Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_conf_5' dans la table 'crmk_devis' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablecrmk_devis.mesure_conf_5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cod_commercial_cli() As String
            Get
                Return CType(Me(Me.tablecrmk_devis.cod_commercial_cliColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablecrmk_devis.cod_commercial_cliColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdate_decisionNull() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.date_decisionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdate_decisionNull()
            Me(Me.tablecrmk_devis.date_decisionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdate_editionNull() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.date_editionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdate_editionNull()
            Me(Me.tablecrmk_devis.date_editionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdate_remise_prixNull() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.date_remise_prixColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdate_remise_prixNull()
            Me(Me.tablecrmk_devis.date_remise_prixColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdate_commandeNull() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.date_commandeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdate_commandeNull()
            Me(Me.tablecrmk_devis.date_commandeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isaxe_conf_1Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.axe_conf_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setaxe_conf_1Null()
            Me(Me.tablecrmk_devis.axe_conf_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isaxe_conf_2Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.axe_conf_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setaxe_conf_2Null()
            Me(Me.tablecrmk_devis.axe_conf_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isaxe_conf_3Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.axe_conf_3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setaxe_conf_3Null()
            Me(Me.tablecrmk_devis.axe_conf_3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isaxe_conf_4Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.axe_conf_4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setaxe_conf_4Null()
            Me(Me.tablecrmk_devis.axe_conf_4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isaxe_conf_5Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.axe_conf_5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setaxe_conf_5Null()
            Me(Me.tablecrmk_devis.axe_conf_5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ismesure_conf_1Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.mesure_conf_1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setmesure_conf_1Null()
            Me(Me.tablecrmk_devis.mesure_conf_1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ismesure_conf_2Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.mesure_conf_2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setmesure_conf_2Null()
            Me(Me.tablecrmk_devis.mesure_conf_2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ismesure_conf_3Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.mesure_conf_3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setmesure_conf_3Null()
            Me(Me.tablecrmk_devis.mesure_conf_3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ismesure_conf_4Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.mesure_conf_4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setmesure_conf_4Null()
            Me(Me.tablecrmk_devis.mesure_conf_4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ismesure_conf_5Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_devis.mesure_conf_5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setmesure_conf_5Null()
            Me(Me.tablecrmk_devis.mesure_conf_5Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class crmk_devisRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As crmk_devisRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As crmk_devisRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As crmk_devisRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
