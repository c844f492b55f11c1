Option Strict Off
Option Explicit On

Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FACTURESRow
        Inherits Global.System.Data.DataRow
        
        Private tableFACTURES As FACTURESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_POSTAL() As String
            Get
                Return CType(Me(Me.tableFACTURES.CODE_POSTALColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.CODE_POSTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_PRODUIT() As String
            Get
                Return CType(Me(Me.tableFACTURES.CODE_PRODUITColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.CODE_PRODUITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_REGLEMENT() As String
            Get
                Return CType(Me(Me.tableFACTURES.CODE_REGLEMENTColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.CODE_REGLEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_REPRESENTANT() As String
            Get
                Return CType(Me(Me.tableFACTURES.CODE_REPRESENTANTColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.CODE_REPRESENTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTAIRE_1() As String
            Get
                Return CType(Me(Me.tableFACTURES.COMMENTAIRE_1Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.COMMENTAIRE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTAIRE_2() As String
            Get
                Return CType(Me(Me.tableFACTURES.COMMENTAIRE_2Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.COMMENTAIRE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTAIRE_3() As String
            Get
                Return CType(Me(Me.tableFACTURES.COMMENTAIRE_3Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.COMMENTAIRE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CORPS() As String
            Get
                Return CType(Me(Me.tableFACTURES.CORPSColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.CORPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTVA1() As String
            Get
                Return CType(Me(Me.tableFACTURES.CTVA1Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.CTVA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTVA2() As String
            Get
                Return CType(Me(Me.tableFACTURES.CTVA2Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.CTVA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTVA3() As String
            Get
                Return CType(Me(Me.tableFACTURES.CTVA3Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.CTVA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTVA4() As String
            Get
                Return CType(Me(Me.tableFACTURES.CTVA4Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.CTVA4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTVA5() As String
            Get
                Return CType(Me(Me.tableFACTURES.CTVA5Column),String)
            End Get
            Set
                Me(Me.tableFACTURES.CTVA5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_DE_REGLEMENT() As String
            Get
                Return CType(Me(Me.tableFACTURES.DATE_DE_REGLEMENTColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.DATE_DE_REGLEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_ECHEANCE() As String
            Get
                Return CType(Me(Me.tableFACTURES.DATE_ECHEANCEColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.DATE_ECHEANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTURE_EN_EUROS() As Boolean
            Get
                Return CType(Me(Me.tableFACTURES.FACTURE_EN_EUROSColumn),Boolean)
            End Get
            Set
                Me(Me.tableFACTURES.FACTURE_EN_EUROSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTURE_SOLDEE() As Boolean
            Get
                Return CType(Me(Me.tableFACTURES.FACTURE_SOLDEEColumn),Boolean)
            End Get
            Set
                Me(Me.tableFACTURES.FACTURE_SOLDEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAG_BAREME() As String
            Get
                Return CType(Me(Me.tableFACTURES.FLAG_BAREMEColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.FLAG_BAREMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAG_DIVERS() As String
            Get
                Return CType(Me(Me.tableFACTURES.FLAG_DIVERSColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.FLAG_DIVERSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HT1() As Double
            Get
                Return CType(Me(Me.tableFACTURES.HT1Column),Double)
            End Get
            Set
                Me(Me.tableFACTURES.HT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HT2() As Double
            Get
                Return CType(Me(Me.tableFACTURES.HT2Column),Double)
            End Get
            Set
                Me(Me.tableFACTURES.HT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HT3() As Double
            Get
                Return CType(Me(Me.tableFACTURES.HT3Column),Double)
            End Get
            Set
                Me(Me.tableFACTURES.HT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HT4() As Double
            Get
                Return CType(Me(Me.tableFACTURES.HT4Column),Double)
            End Get
            Set
                Me(Me.tableFACTURES.HT4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HT5() As Double
            Get
                Return CType(Me(Me.tableFACTURES.HT5Column),Double)
            End Get
            Set
                Me(Me.tableFACTURES.HT5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOUR() As String
            Get
                Return CType(Me(Me.tableFACTURES.JOURColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.JOURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTANTS_REGROUPES() As String
            Get
                Return CType(Me(Me.tableFACTURES.MONTANTS_REGROUPESColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.MONTANTS_REGROUPESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NREF() As String
            Get
                Return CType(Me(Me.tableFACTURES.NREFColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.NREFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_DEVIS() As String
            Get
                Return CType(Me(Me.tableFACTURES.NUMERO_DE_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.NUMERO_DE_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_DOSSIER() As String
            Get
                Return CType(Me(Me.tableFACTURES.NUMERO_DE_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.NUMERO_DE_DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_FACTURE() As String
            Get
                Return CType(Me(Me.tableFACTURES.NUMERO_DE_FACTUREColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.NUMERO_DE_FACTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYS() As String
            Get
                Return CType(Me(Me.tableFACTURES.PAYSColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.PAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITES_PAR_DEVIS() As String
            Get
                Return CType(Me(Me.tableFACTURES.QUANTITES_PAR_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.QUANTITES_PAR_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAISON_SOCIALE() As String
            Get
                Return CType(Me(Me.tableFACTURES.RAISON_SOCIALEColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.RAISON_SOCIALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_DE_COMMISSION() As Integer
            Get
                Return CType(Me(Me.tableFACTURES.TAUX_DE_COMMISSIONColumn),Integer)
            End Get
            Set
                Me(Me.tableFACTURES.TAUX_DE_COMMISSIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_OCTROI() As Double
            Get
                Return CType(Me(Me.tableFACTURES.TAUX_OCTROIColumn),Double)
            End Get
            Set
                Me(Me.tableFACTURES.TAUX_OCTROIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSFERT_COMPTA() As Boolean
            Get
                Return CType(Me(Me.tableFACTURES.TRANSFERT_COMPTAColumn),Boolean)
            End Get
            Set
                Me(Me.tableFACTURES.TRANSFERT_COMPTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTC() As Double
            Get
                Return CType(Me(Me.tableFACTURES.TTCColumn),Double)
            End Get
            Set
                Me(Me.tableFACTURES.TTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE_PIECE() As String
            Get
                Return CType(Me(Me.tableFACTURES.TYPE_PIECEColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.TYPE_PIECEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VILLE() As String
            Get
                Return CType(Me(Me.tableFACTURES.VILLEColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.VILLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VREF() As String
            Get
                Return CType(Me(Me.tableFACTURES.VREFColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.VREFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLE_DE_FACTURE() As Integer
            Get
                Return CType(Me(Me.tableFACTURES.CLE_DE_FACTUREColumn),Integer)
            End Get
            Set
                Me(Me.tableFACTURES.CLE_DE_FACTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OCTROI() As Boolean
            Get
                Return CType(Me(Me.tableFACTURES.OCTROIColumn),Boolean)
            End Get
            Set
                Me(Me.tableFACTURES.OCTROIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AVOIR_SUR_FACTURE() As String
            Get
                Return CType(Me(Me.tableFACTURES.AVOIR_SUR_FACTUREColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.AVOIR_SUR_FACTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSFERT_FACTOR() As Boolean
            Get
                Return CType(Me(Me.tableFACTURES.TRANSFERT_FACTORColumn),Boolean)
            End Get
            Set
                Me(Me.tableFACTURES.TRANSFERT_FACTORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_TRANSFERER() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFACTURES.A_TRANSFERERColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'A_TRANSFERER' dans la table 'FACTURES' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFACTURES.A_TRANSFERERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODEREGLRow() As CODEREGLRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CODEREGL_FACTURES")),CODEREGLRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CODEREGL_FACTURES"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLIENTSRow() As CLIENTSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FACTURES_CLIENTS")),CLIENTSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FACTURES_CLIENTS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOSSIERS8Row() As DOSSIERS8Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FACTURES_DOSSIERS8")),DOSSIERS8Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FACTURES_DOSSIERS8"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRODUITSRow() As PRODUITSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FACTURES_PRODUITS")),PRODUITSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FACTURES_PRODUITS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEVISOPTRow() As DEVISOPTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FACTURES_DEVISOPT")),DEVISOPTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FACTURES_DEVISOPT"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_TRANSFERERNull() As Boolean
            Return Me.IsNull(Me.tableFACTURES.A_TRANSFERERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_TRANSFERERNull()
            Me(Me.tableFACTURES.A_TRANSFERERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMemo_corpsRows() As Memo_corpsRow()
            If (Me.Table.ChildRelations("FACTURES_Corps") Is Nothing) Then
                Return New Memo_corpsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FACTURES_Corps")),Memo_corpsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFACTURES_LIGNERows() As FACTURES_LIGNERow()
            If (Me.Table.ChildRelations("FACTURES_FACTURES_LIGNE") Is Nothing) Then
                Return New FACTURES_LIGNERow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FACTURES_FACTURES_LIGNE")),FACTURES_LIGNERow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFACTCLIRows() As FACTCLIRow()
            If (Me.Table.ChildRelations("FACTURES_FACTCLI") Is Nothing) Then
                Return New FACTCLIRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FACTURES_FACTCLI")),FACTCLIRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetQuantites_Par_DevisRows() As Quantites_Par_DevisRow()
            If (Me.Table.ChildRelations("FACTURES_Qte_Devis") Is Nothing) Then
                Return New Quantites_Par_DevisRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FACTURES_Qte_Devis")),Quantites_Par_DevisRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Memo_corpsRow
        Inherits Global.System.Data.DataRow
        
        Private tableMemo_corps As Memo_corpsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMemo_corps = CType(Me.Table,Memo_corpsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_de_Facture() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.Numero_de_FactureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NUMERO_DE_FACTURE' dans la table 'Memo_corps' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.Numero_de_FactureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_Ligne() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.Numero_LigneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Numero_Ligne' dans la table 'Memo_corps' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.Numero_LigneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code_Article() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.Code_ArticleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Code_Article' dans la table 'Memo_corps' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.Code_ArticleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code_Magasin() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.Code_MagasinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Code_Magasin' dans la table 'Memo_corps' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.Code_MagasinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Reference' dans la table 'Memo_corps' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Texte() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.TexteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Texte' dans la table 'Memo_corps' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.TexteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantite() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.QuantiteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Quantite' dans la table 'Memo_corps' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.QuantiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prix_Unitaire() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.Prix_UnitaireColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Prix_Unitaire' dans la table 'Memo_corps' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.Prix_UnitaireColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
