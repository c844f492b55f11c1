Option Strict Off
Option Explicit On

Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DEVISOPTRow
        Inherits Global.System.Data.DataRow
        
        Private tableDEVISOPT As DEVISOPTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEST() As String
            Get
                Try 
                    Return CType(Me(Me.tableDEVISOPT.TESTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TEST' dans la table 'DEVISOPT' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEVISOPT.TESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_DEVIS_1() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.LIBELLE_DEVIS_1Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.LIBELLE_DEVIS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_DEVIS_2() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.LIBELLE_DEVIS_2Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.LIBELLE_DEVIS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_DEVIS_3() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.LIBELLE_DEVIS_3Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.LIBELLE_DEVIS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ETAT() As Integer
            Get
                Return CType(Me(Me.tableDEVISOPT.ETATColumn),Integer)
            End Get
            Set
                Me(Me.tableDEVISOPT.ETATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memo_corpsRow() As Memo_corpsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CORPS_DEVIS")),Memo_corpsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CORPS_DEVIS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTESTNull() As Boolean
            Return Me.IsNull(Me.tableDEVISOPT.TESTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTESTNull()
            Me(Me.tableDEVISOPT.TESTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFACTURESRows() As FACTURESRow()
            If (Me.Table.ChildRelations("FACTURES_DEVISOPT") Is Nothing) Then
                Return New FACTURESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FACTURES_DEVISOPT")),FACTURESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Montant_RegroupesRow
        Inherits Global.System.Data.DataRow
        
        Private tableMontant_Regroupes As Montant_RegroupesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMontant_Regroupes = CType(Me.Table,Montant_RegroupesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_FACTURE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMontant_Regroupes.NUMERO_DE_FACTUREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NUMERO_DE_FACTURE' dans la table 'Montant_Regroupes' e"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontant_Regroupes.NUMERO_DE_FACTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_Ligne() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMontant_Regroupes.Numero_LigneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Numero_Ligne' dans la table 'Montant_Regroupes' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontant_Regroupes.Numero_LigneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code_Groupe() As String
            Get
                Try 
                    Return CType(Me(Me.tableMontant_Regroupes.Code_GroupeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Code_Groupe' dans la table 'Montant_Regroupes' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontant_Regroupes.Code_GroupeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Montant() As String
            Get
                Try 
                    Return CType(Me(Me.tableMontant_Regroupes.MontantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Montant' dans la table 'Montant_Regroupes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontant_Regroupes.MontantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_Devis() As String
            Get
                Try 
                    Return CType(Me(Me.tableMontant_Regroupes.Numero_DevisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Numero_Devis' dans la table 'Montant_Regroupes' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontant_Regroupes.Numero_DevisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_Dossier() As String
            Get
                Try 
                    Return CType(Me(Me.tableMontant_Regroupes.Numero_DossierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Numero_Dossier' dans la table 'Montant_Regroupes' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontant_Regroupes.Numero_DossierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Montant_Fixe_Devis() As String
            Get
                Try 
                    Return CType(Me(Me.tableMontant_Regroupes.Montant_Fixe_DevisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Montant_Fixe_Devis' dans la table 'Montant_Regroupes' e"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontant_Regroupes.Montant_Fixe_DevisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Montant_Variable_Devis() As String
            Get
                Try 
                    Return CType(Me(Me.tableMontant_Regroupes.Montant_Variable_DevisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Montant_Variable_Devis' dans la table 'Montant_Regroupes"& _ 
                            "' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontant_Regroupes.Montant_Variable_DevisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code_Regroupement() As String
            Get
                Try 
                    Return CType(Me(Me.tableMontant_Regroupes.Code_RegroupementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Code_Regroupement' dans la table 'Montant_Regroupes' est"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontant_Regroupes.Code_RegroupementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Libre() As String
            Get
                Try 
                    Return CType(Me(Me.tableMontant_Regroupes.LibreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Libre' dans la table 'Montant_Regroupes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontant_Regroupes.LibreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memo_corpsRowParent() As Memo_corpsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Montant_Regroupes")),Memo_corpsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Montant_Regroupes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMERO_DE_FACTURENull() As Boolean
            Return Me.IsNull(Me.tableMontant_Regroupes.NUMERO_DE_FACTUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMERO_DE_FACTURENull()
            Me(Me.tableMontant_Regroupes.NUMERO_DE_FACTUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_LigneNull() As Boolean
            Return Me.IsNull(Me.tableMontant_Regroupes.Numero_LigneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_LigneNull()
            Me(Me.tableMontant_Regroupes.Numero_LigneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCode_GroupeNull() As Boolean
            Return Me.IsNull(Me.tableMontant_Regroupes.Code_GroupeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCode_GroupeNull()
            Me(Me.tableMontant_Regroupes.Code_GroupeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontantNull() As Boolean
            Return Me.IsNull(Me.tableMontant_Regroupes.MontantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontantNull()
            Me(Me.tableMontant_Regroupes.MontantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_DevisNull() As Boolean
            Return Me.IsNull(Me.tableMontant_Regroupes.Numero_DevisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_DevisNull()
            Me(Me.tableMontant_Regroupes.Numero_DevisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_DossierNull() As Boolean
            Return Me.IsNull(Me.tableMontant_Regroupes.Numero_DossierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_DossierNull()
            Me(Me.tableMontant_Regroupes.Numero_DossierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontant_Fixe_DevisNull() As Boolean
            Return Me.IsNull(Me.tableMontant_Regroupes.Montant_Fixe_DevisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontant_Fixe_DevisNull()
            Me(Me.tableMontant_Regroupes.Montant_Fixe_DevisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMontant_Variable_DevisNull() As Boolean
            Return Me.IsNull(Me.tableMontant_Regroupes.Montant_Variable_DevisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMontant_Variable_DevisNull()
            Me(Me.tableMontant_Regroupes.Montant_Variable_DevisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCode_RegroupementNull() As Boolean
            Return Me.IsNull(Me.tableMontant_Regroupes.Code_RegroupementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCode_RegroupementNull()
            Me(Me.tableMontant_Regroupes.Code_RegroupementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLibreNull() As Boolean
            Return Me.IsNull(Me.tableMontant_Regroupes.LibreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLibreNull()
            Me(Me.tableMontant_Regroupes.LibreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FACTCLIRow
        Inherits Global.System.Data.DataRow
        
        Private tableFACTCLI As FACTCLIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFACTCLI = CType(Me.Table,FACTCLIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOUR() As String
            Get
                Return CType(Me(Me.tableFACTCLI.JOURColumn),String)
            End Get
            Set
                Me(Me.tableFACTCLI.JOURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTANT() As Double
            Get
                Return CType(Me(Me.tableFACTCLI.MONTANTColumn),Double)
            End Get
            Set
                Me(Me.tableFACTCLI.MONTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_DOSSIER() As String
            Get
                Return CType(Me(Me.tableFACTCLI.NUM_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableFACTCLI.NUM_DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_FACTURE() As String
            Get
                Return CType(Me(Me.tableFACTCLI.NUM_FACTUREColumn),String)
            End Get
            Set
                Me(Me.tableFACTCLI.NUM_FACTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTURESRow() As FACTURESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FACTURES_FACTCLI")),FACTURESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FACTURES_FACTCLI"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDOSSIERS8Rows() As DOSSIERS8Row()
            If (Me.Table.ChildRelations("FACTCLI_DOSSIERS8") Is Nothing) Then
                Return New DOSSIERS8Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FACTCLI_DOSSIERS8")),DOSSIERS8Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Quantites_Par_DevisRow
        Inherits Global.System.Data.DataRow
        
        Private tableQuantites_Par_Devis As Quantites_Par_DevisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQuantites_Par_Devis = CType(Me.Table,Quantites_Par_DevisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_FACTURE() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuantites_Par_Devis.NUMERO_DE_FACTUREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NUMERO_DE_FACTURE' dans la table 'Quantites_Par_Devis' "& _ 
                            "est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuantites_Par_Devis.NUMERO_DE_FACTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_Devis() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuantites_Par_Devis.Numero_DevisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Numero_Devis' dans la table 'Quantites_Par_Devis' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuantites_Par_Devis.Numero_DevisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_Dossier() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuantites_Par_Devis.Numero_DossierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Numero_Dossier' dans la table 'Quantites_Par_Devis' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuantites_Par_Devis.Numero_DossierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qte_Facture() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuantites_Par_Devis.Qte_FactureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Qte_Facture' dans la table 'Quantites_Par_Devis' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuantites_Par_Devis.Qte_FactureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qte_Sup_Facture() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuantites_Par_Devis.Qte_Sup_FactureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Qte_Sup_Facture' dans la table 'Quantites_Par_Devis' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuantites_Par_Devis.Qte_Sup_FactureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qte_Devis() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuantites_Par_Devis.Qte_DevisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Qte_Devis' dans la table 'Quantites_Par_Devis' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuantites_Par_Devis.Qte_DevisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qte_Sup_Devis() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuantites_Par_Devis.Qte_Sup_DevisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Qte_Sup_Devis' dans la table 'Quantites_Par_Devis' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuantites_Par_Devis.Qte_Sup_DevisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Masque() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuantites_Par_Devis.MasqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Masque' dans la table 'Quantites_Par_Devis' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuantites_Par_Devis.MasqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Libre() As String
            Get
                Try 
                    Return CType(Me(Me.tableQuantites_Par_Devis.LibreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Libre' dans la table 'Quantites_Par_Devis' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuantites_Par_Devis.LibreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTURESRow() As FACTURESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FACTURES_Qte_Devis")),FACTURESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FACTURES_Qte_Devis"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMERO_DE_FACTURENull() As Boolean
            Return Me.IsNull(Me.tableQuantites_Par_Devis.NUMERO_DE_FACTUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMERO_DE_FACTURENull()
            Me(Me.tableQuantites_Par_Devis.NUMERO_DE_FACTUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_DevisNull() As Boolean
            Return Me.IsNull(Me.tableQuantites_Par_Devis.Numero_DevisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_DevisNull()
            Me(Me.tableQuantites_Par_Devis.Numero_DevisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_DossierNull() As Boolean
            Return Me.IsNull(Me.tableQuantites_Par_Devis.Numero_DossierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_DossierNull()
            Me(Me.tableQuantites_Par_Devis.Numero_DossierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQte_FactureNull() As Boolean
            Return Me.IsNull(Me.tableQuantites_Par_Devis.Qte_FactureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQte_FactureNull()
            Me(Me.tableQuantites_Par_Devis.Qte_FactureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQte_Sup_FactureNull() As Boolean
            Return Me.IsNull(Me.tableQuantites_Par_Devis.Qte_Sup_FactureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQte_Sup_FactureNull()
            Me(Me.tableQuantites_Par_Devis.Qte_Sup_FactureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQte_DevisNull() As Boolean
            Return Me.IsNull(Me.tableQuantites_Par_Devis.Qte_DevisColumn)
        End Function
        
    End Class
    
End Class
