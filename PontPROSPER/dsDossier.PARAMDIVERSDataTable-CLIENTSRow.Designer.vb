Option Strict Off
Option Explicit On

Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PARAMDIVERSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsDossier = New dsDossier()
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
            attribute2.FixedValue = "PARAMDIVERSDataTable"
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
    Public Class DOSSIERS8Row
        Inherits Global.System.Data.DataRow
        
        Private tableDOSSIERS8 As DOSSIERS8DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOSSIERS8 = CType(Me.Table,DOSSIERS8DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACOMPTE() As Double
            Get
                Return CType(Me(Me.tableDOSSIERS8.ACOMPTEColumn),Double)
            End Get
            Set
                Me(Me.tableDOSSIERS8.ACOMPTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_CLIENT() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.CODE_CLIENTColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.CODE_CLIENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_FABRICANT() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.CODE_FABRICANTColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.CODE_FABRICANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_PRODUIT() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.CODE_PRODUITColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.CODE_PRODUITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_REPRESENTANT() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.CODE_REPRESENTANTColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.CODE_REPRESENTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COUVERTURE_FRAIS() As Double
            Get
                Return CType(Me(Me.tableDOSSIERS8.COUVERTURE_FRAISColumn),Double)
            End Get
            Set
                Me(Me.tableDOSSIERS8.COUVERTURE_FRAISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_1() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.DATE_1Column),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.DATE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_2() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.DATE_2Column),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.DATE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_3() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.DATE_3Column),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.DATE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_4() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.DATE_4Column),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.DATE_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_CLOTURE() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.DATE_CLOTUREColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.DATE_CLOTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_LIVRAISON() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.DATE_LIVRAISONColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.DATE_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_OUVERTURE() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.DATE_OUVERTUREColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.DATE_OUVERTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_DOSSIER() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.DETAIL_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.DETAIL_DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRAIS_COMM() As Decimal
            Get
                Return CType(Me(Me.tableDOSSIERS8.FRAIS_COMMColumn),Decimal)
            End Get
            Set
                Me(Me.tableDOSSIERS8.FRAIS_COMMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIVRE() As Boolean
            Get
                Return CType(Me(Me.tableDOSSIERS8.LIVREColumn),Boolean)
            End Get
            Set
                Me(Me.tableDOSSIERS8.LIVREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARGE_BRUTE_DEVIS() As Double
            Get
                Return CType(Me(Me.tableDOSSIERS8.MARGE_BRUTE_DEVISColumn),Double)
            End Get
            Set
                Me(Me.tableDOSSIERS8.MARGE_BRUTE_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTANT_DEVISE() As Double
            Get
                Return CType(Me(Me.tableDOSSIERS8.MONTANT_DEVISEColumn),Double)
            End Get
            Set
                Me(Me.tableDOSSIERS8.MONTANT_DEVISEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTES() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.NOTESColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DEVIS() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.NUMERO_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.NUMERO_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DOSSIER() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.NUMERO_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.NUMERO_DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DOSSIER_RAPPEL() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.NUMERO_DOSSIER_RAPPELColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.NUMERO_DOSSIER_RAPPELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORIGINE_DEVIS() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.ORIGINE_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.ORIGINE_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLANIFIE() As Boolean
            Get
                Return CType(Me(Me.tableDOSSIERS8.PLANIFIEColumn),Boolean)
            End Get
            Set
                Me(Me.tableDOSSIERS8.PLANIFIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROVENANCE_V7() As Boolean
            Get
                Return CType(Me(Me.tableDOSSIERS8.PROVENANCE_V7Column),Boolean)
            End Get
            Set
                Me(Me.tableDOSSIERS8.PROVENANCE_V7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITE() As Integer
            Get
                Return CType(Me(Me.tableDOSSIERS8.QUANTITEColumn),Integer)
            End Get
            Set
                Me(Me.tableDOSSIERS8.QUANTITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAISON_SOCIALE() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.RAISON_SOCIALEColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.RAISON_SOCIALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARGE_COMMERCIALE_DEVIS() As Double
            Get
                Return CType(Me(Me.tableDOSSIERS8.MARGE_COMMERCIALE_DEVISColumn),Double)
            End Get
            Set
                Me(Me.tableDOSSIERS8.MARGE_COMMERCIALE_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLE_DE_DOSSIER() As Integer
            Get
                Return CType(Me(Me.tableDOSSIERS8.CLE_DE_DOSSIERColumn),Integer)
            End Get
            Set
                Me(Me.tableDOSSIERS8.CLE_DE_DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLICHE_NUMERO() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.CLICHE_NUMEROColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.CLICHE_NUMEROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLICHE_INDICE() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.CLICHE_INDICEColumn),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.CLICHE_INDICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLICHE_CLE() As Integer
            Get
                Return CType(Me(Me.tableDOSSIERS8.CLICHE_CLEColumn),Integer)
            End Get
            Set
                Me(Me.tableDOSSIERS8.CLICHE_CLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_1() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.LIBELLE_1Column),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.LIBELLE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_2() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.LIBELLE_2Column),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.LIBELLE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_3() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.LIBELLE_3Column),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.LIBELLE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_TRANSFERER() As Boolean
            Get
                Return CType(Me(Me.tableDOSSIERS8.A_TRANSFERERColumn),Boolean)
            End Get
            Set
                Me(Me.tableDOSSIERS8.A_TRANSFERERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLIENTSRow() As CLIENTSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DOSSIERS8_CLIENTS")),CLIENTSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DOSSIERS8_CLIENTS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBONSLIVRAISONRows() As BONSLIVRAISONRow()
            If (Me.Table.ChildRelations("DOSSIERS8_BONSLIVRAISON") Is Nothing) Then
                Return New BONSLIVRAISONRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DOSSIERS8_BONSLIVRAISON")),BONSLIVRAISONRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFJRows() As FJRow()
            If (Me.Table.ChildRelations("DOSSIERS8_FJ") Is Nothing) Then
                Return New FJRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DOSSIERS8_FJ")),FJRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBONS_COMMANDERows() As BONS_COMMANDERow()
            If (Me.Table.ChildRelations("DOSSIERS8_BONS_COMMANDE") Is Nothing) Then
                Return New BONS_COMMANDERow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DOSSIERS8_BONS_COMMANDE")),BONS_COMMANDERow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFACTCLIRows() As FACTCLIRow()
            If (Me.Table.ChildRelations("DOSSIERS8_FACTCLI") Is Nothing) Then
                Return New FACTCLIRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DOSSIERS8_FACTCLI")),FACTCLIRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCONSORows() As CONSORow()
            If (Me.Table.ChildRelations("DOSSIERS8_CONSO") Is Nothing) Then
                Return New CONSORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DOSSIERS8_CONSO")),CONSORow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDEVISOPTRows() As DEVISOPTRow()
            If (Me.Table.ChildRelations("DEVISOPT_DOSSIERS8") Is Nothing) Then
                Return New DEVISOPTRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DEVISOPT_DOSSIERS8")),DEVISOPTRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BONSLIVRAISONRow
        Inherits Global.System.Data.DataRow
        
        Private tableBONSLIVRAISON As BONSLIVRAISONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBONSLIVRAISON = CType(Me.Table,BONSLIVRAISONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_1() As String
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.ADRESSE_1Column),String)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.ADRESSE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_2() As String
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.ADRESSE_2Column),String)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.ADRESSE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_3() As String
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.ADRESSE_3Column),String)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.ADRESSE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_FOURNISSEUR() As String
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.CODE_FOURNISSEURColumn),String)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.CODE_FOURNISSEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_POSTAL() As String
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.CODE_POSTALColumn),String)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.CODE_POSTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTAIRES() As String
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.COMMENTAIRESColumn),String)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.COMMENTAIRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_LIVRAISON() As String
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.DATE_LIVRAISONColumn),String)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.DATE_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTURE() As Boolean
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.FACTUREColumn),Boolean)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.FACTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEURE_LIVRAISON() As String
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.HEURE_LIVRAISONColumn),String)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.HEURE_LIVRAISONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIVRE() As Boolean
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.LIVREColumn),Boolean)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.LIVREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NB_EX_DERNIER_PAQUET() As Integer
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.NB_EX_DERNIER_PAQUETColumn),Integer)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.NB_EX_DERNIER_PAQUETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NB_EX_PAR_PAQUET() As Integer
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.NB_EX_PAR_PAQUETColumn),Integer)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.NB_EX_PAR_PAQUETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DU_BON() As String
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.NUMERO_DU_BONColumn),String)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.NUMERO_DU_BONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DU_DOSSIER() As String
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.NUMERO_DU_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.NUMERO_DU_DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYS() As String
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.PAYSColumn),String)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.PAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POIDS() As Integer
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.POIDSColumn),Integer)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.POIDSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTE_DEJA_LIVREE() As Integer
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.QTE_DEJA_LIVREEColumn),Integer)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.QTE_DEJA_LIVREEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITE() As Integer
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.QUANTITEColumn),Integer)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.QUANTITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAISON_SOCIALE() As String
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.RAISON_SOCIALEColumn),String)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.RAISON_SOCIALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RESTE_A_LIVRER() As Integer
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.RESTE_A_LIVRERColumn),Integer)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.RESTE_A_LIVRERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VILLE() As String
            Get
                Return CType(Me(Me.tableBONSLIVRAISON.VILLEColumn),String)
            End Get
            Set
                Me(Me.tableBONSLIVRAISON.VILLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOSSIERS8Row() As DOSSIERS8Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DOSSIERS8_BONSLIVRAISON")),DOSSIERS8Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DOSSIERS8_BONSLIVRAISON"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CLIENTSRow
        Inherits Global.System.Data.DataRow
        
        Private tableCLIENTS As CLIENTSDataTable
        
    End Class
    
End Class
