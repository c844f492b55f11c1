' Typed row classes for two tables of the dsFacture DataSet: body lines of an invoice (Memo_corps)
' and dossiers (DOSSIERS8). Each column property reads or writes one cell through the row indexer,
' using the column object held by the owning typed table, and the Is...Null/Set...Null pairs let
' callers test and clear nullable columns before a typed getter would throw. Parent and child rows
' are reached through DataRelations looked up by name, so those names must match the relations
' defined on the tables. GetMemo_Montant adds a lazy load: on its first call it reads grouped
' amounts for the parent invoice, imports them into the related child table, then returns the
' related rows. Because Option Strict is Off, each CType on the stored Object goes through Visual
' Basic runtime conversion.
Option Strict Off
Option Explicit On

Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Memo_corpsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The getter converts the stored cell to Double. A DBNull cell makes that conversion throw
        ''' InvalidCastException, which is rethrown as StrongTypingException, so callers should
        ''' check IsTotal_HTNull first when the column may be empty. The setter stores the value as
        ''' given, and the DataColumn accepts or rejects it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_HT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.Total_HTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so the
                    ' details of the failed conversion stay available to whoever catches this.
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Total_HT' dans la table 'Memo_corps' est DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's column-change events, and inside
                ' a BeginEdit the change stays a proposed value until EndEdit.
                Me(Me.tableMemo_corps.Total_HTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same DBNull-to-StrongTypingException pattern as Total_HT, for a String
        ''' column. An empty string is a real value and is returned as is; only DBNull makes the
        ''' getter fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code_Imputation() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.Code_ImputationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Code_Imputation' dans la table 'Memo_corps' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.Code_ImputationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The runtime conversion turns the stored Object into Integer. A DBNull cell throws, so
        ''' IsCode_TVANull and SetCode_TVANull are the way to test or clear this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code_TVA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.Code_TVAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Code_TVA' dans la table 'Memo_corps' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.Code_TVAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a String column with the same guarded getter. Set it to DBNull with SetUniteNull
        ''' rather than assigning Nothing, so that IsUniteNull reports the state reliably.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unite() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.UniteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Unite' dans la table 'Memo_corps' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.UniteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This String column uses the same pattern: a guarded read, a direct write, and null
        ''' handling through IsStyleNull/SetStyleNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Style() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.StyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Style' dans la table 'Memo_corps' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.StyleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This String column uses the same guarded getter. DBNull in the cell is the only case the
        ''' surrounding Try turns into a StrongTypingException with the column name in its message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_Devis() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.Numero_DevisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Numero_Devis' dans la table 'Memo_corps' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.Numero_DevisColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This String column uses the same pattern as Numero_Devis. Read it only after
        ''' IsNumero_DossierNull returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_Dossier() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.Numero_DossierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Numero_Dossier' dans la table 'Memo_corps' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.Numero_DossierColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cell is narrowed to Byte, whose range is 0 to 255. Only InvalidCastException is
        ''' caught, so a stored value outside that range, for example 300, would surface as an
        ''' OverflowException from the conversion instead of a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flag_Assiette() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMemo_corps.Flag_AssietteColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Flag_Assiette' dans la table 'Memo_corps' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMemo_corps.Flag_AssietteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The parent invoice row is found through the relation named FACTURES_Corps, and the
        ''' getter yields Nothing when this line has no matching parent. Setting it copies the
        ''' parent's key values into this row's linking columns, which moves the line to that
        ''' invoice. GetMemo_Montant depends on this parent being present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTURESRow() As FACTURESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FACTURES_Corps")),FACTURESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FACTURES_Corps"))
            End Set
        End Property
        
        ''' <summary>
        ''' The IMPUTATION parent is reached through the relation Memo_corps_IMPUTATION. The getter
        ''' gives Nothing when no parent row matches this row's linking columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPUTATIONRow() As IMPUTATIONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Memo_corps_IMPUTATION")),IMPUTATIONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Memo_corps_IMPUTATION"))
            End Set
        End Property
        
        ''' <summary>
        ''' The DOSSIERS8 parent is reached through the relation CORPS_DOSSIERS. Assigning a row
        ''' here rewrites this line's linking columns to point at that dossier.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOSSIERS8Row() As DOSSIERS8Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CORPS_DOSSIERS")),DOSSIERS8Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CORPS_DOSSIERS"))
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null function tests the cell for DBNull without any conversion, so it never
        ''' throws for an empty cell. Use it as the guard before calling the matching typed getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_de_FactureNull() As Boolean
            Return Me.IsNull(Me.tableMemo_corps.Numero_de_FactureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_de_FactureNull()
            ' Convert.DBNull is the same value as DBNull.Value. After this call,
            ' IsNumero_de_FactureNull returns True until a value is assigned again.
            Me(Me.tableMemo_corps.Numero_de_FactureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_LigneNull() As Boolean
            ' This tests the line-number column for DBNull, so callers can skip lines that have no
            ' number before reading or sorting them.
            Return Me.IsNull(Me.tableMemo_corps.Numero_LigneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_LigneNull()
            Me(Me.tableMemo_corps.Numero_LigneColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This reports whether the article code cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCode_ArticleNull() As Boolean
            Return Me.IsNull(Me.tableMemo_corps.Code_ArticleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCode_ArticleNull()
            Me(Me.tableMemo_corps.Code_ArticleColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This reports whether the store code cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCode_MagasinNull() As Boolean
            Return Me.IsNull(Me.tableMemo_corps.Code_MagasinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCode_MagasinNull()
            Me(Me.tableMemo_corps.Code_MagasinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferenceNull() As Boolean
            Return Me.IsNull(Me.tableMemo_corps.ReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferenceNull()
            Me(Me.tableMemo_corps.ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This tests the text column. A line can carry DBNull here while its other columns hold
        ''' values, since each column is checked on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTexteNull() As Boolean
            Return Me.IsNull(Me.tableMemo_corps.TexteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTexteNull()
            Me(Me.tableMemo_corps.TexteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This tests the quantity cell for DBNull. An empty quantity is DBNull, which is different
        ''' from a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantiteNull() As Boolean
            Return Me.IsNull(Me.tableMemo_corps.QuantiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantiteNull()
            Me(Me.tableMemo_corps.QuantiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This tests the unit-price cell for DBNull, which is again different from a stored price
        ''' of 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrix_UnitaireNull() As Boolean
            Return Me.IsNull(Me.tableMemo_corps.Prix_UnitaireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrix_UnitaireNull()
            Me(Me.tableMemo_corps.Prix_UnitaireColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading Total_HT. For example, when adding up Total_HT over three
        ''' lines where the second is DBNull, skip any row for which this returns True, or the
        ''' getter throws on that row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_HTNull() As Boolean
            Return Me.IsNull(Me.tableMemo_corps.Total_HTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_HTNull()
            ' Once this is set, reading Total_HT throws StrongTypingException until a new amount
            ' is assigned.
            Me(Me.tableMemo_corps.Total_HTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCode_ImputationNull() As Boolean
            ' Code_Imputation is guarded here. This returns True exactly when the getter above
            ' would throw StrongTypingException for DBNull.
            Return Me.IsNull(Me.tableMemo_corps.Code_ImputationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCode_ImputationNull()
            Me(Me.tableMemo_corps.Code_ImputationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCode_TVANull() As Boolean
            ' This tests the VAT code cell, which is the guard to use before converting it to
            ' Integer through Code_TVA.
            Return Me.IsNull(Me.tableMemo_corps.Code_TVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCode_TVANull()
            ' After this call, reading Code_TVA throws StrongTypingException, whereas
            ' IsCode_TVANull returns True.
            Me(Me.tableMemo_corps.Code_TVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUniteNull() As Boolean
            Return Me.IsNull(Me.tableMemo_corps.UniteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUniteNull()
            ' This clears the unit to DBNull, which is different from assigning an empty string;
            ' Unite would return "" for that without throwing.
            Me(Me.tableMemo_corps.UniteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleNull() As Boolean
            Return Me.IsNull(Me.tableMemo_corps.StyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleNull()
            Me(Me.tableMemo_corps.StyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_DevisNull() As Boolean
            Return Me.IsNull(Me.tableMemo_corps.Numero_DevisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_DevisNull()
            ' This clears the quote number. Numero_Devis then throws StrongTypingException until
            ' the column is assigned again.
            Me(Me.tableMemo_corps.Numero_DevisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_DossierNull() As Boolean
            Return Me.IsNull(Me.tableMemo_corps.Numero_DossierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_DossierNull()
            Me(Me.tableMemo_corps.Numero_DossierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlag_AssietteNull() As Boolean
            ' Use this before reading Flag_Assiette, because the Byte getter throws on DBNull.
            Return Me.IsNull(Me.tableMemo_corps.Flag_AssietteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlag_AssietteNull()
            Me(Me.tableMemo_corps.Flag_AssietteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This returns the FACTURES_LIGNE rows linked to this line through the relation
        ''' Memo_corps_FACTURES_LIGNE.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFACTURES_LIGNERows() As FACTURES_LIGNERow()
            ' When the relation is not registered on the table, New FACTURES_LIGNERow(-1) {}
            ' builds an array with upper bound -1, which is length zero. Callers can then loop
            ' over the result without checking for Nothing.
            If (Me.Table.ChildRelations("Memo_corps_FACTURES_LIGNE") Is Nothing) Then
                Return New FACTURES_LIGNERow(-1) {}
            Else
                ' GetChildRows returns the rows whose linking columns match this row's key, and
                ' the result is cast to the typed array.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Memo_corps_FACTURES_LIGNE")),FACTURES_LIGNERow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMontant_RegroupesRows() As Montant_RegroupesRow()
            ' This uses the same guard as the other child getters: a missing relation gives an
            ' empty array, not Nothing.
            If (Me.Table.ChildRelations("Montant_Regroupes") Is Nothing) Then
                Return New Montant_RegroupesRow(-1) {}
            Else
                ' These are the rows of the Montant_Regroupes child table that already match this
                ' line. Unlike GetMemo_Montant, this call never loads anything.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Montant_Regroupes")),Montant_RegroupesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDEVISOPTRows() As DEVISOPTRow()
            ' The DEVISOPT children are reached through the relation CORPS_DEVIS. An empty array
            ' is returned when that relation is absent.
            If (Me.Table.ChildRelations("CORPS_DEVIS") Is Nothing) Then
                Return New DEVISOPTRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CORPS_DEVIS")),DEVISOPTRow())
            End If
        End Function
        
        ''' <summary>
        ''' This returns the grouped-amount rows for this line, and loads them first if needed. It
        ''' requires a parent FACTURES row, because the read uses that invoice's values. It also
        ''' requires the relation Montant_Regroupes to exist, because unlike
        ''' GetMontant_RegroupesRows it does not guard against a missing relation. The ByRef
        ''' blnCharger argument is both an input and an output.
        ''' </summary>
        Public Function GetMemo_Montant(Optional ByRef blnCharger As Boolean = False) As Montant_RegroupesRow()
            ' The load runs only when m_Memo_Montant_Lu is False and blnCharger is False. The
            ' cases are: flag False with argument False loads; flag True skips the load; an
            ' argument of True also skips it. And on Booleans evaluates both sides, so the result
            ' is decided by the combination alone.
            If ((Not (Me.m_Memo_Montant_Lu) _
                        And (blnCharger = False))  _
                        = True) Then
                ' A new reader object is created for each load and kept on this row in
                ' m_Lit_Memo_Montant, so its datSortie remains reachable after the call returns.
                Me.m_Lit_Memo_Montant = New Lit_Facture_Montant_Regroupes()
                ' The read takes the parent invoice's MONTANTS_REGROUPES and NUMERO_DE_FACTURE. If
                ' FACTURESRow is Nothing, accessing those members throws NullReferenceException
                ' before anything is imported.
                Me.m_Lit_Memo_Montant.Lecture_Direct(Me.FACTURESRow.MONTANTS_REGROUPES, True, Me.FACTURESRow.NUMERO_DE_FACTURE)

                ' The target is the child table of the relation Montant_Regroupes, cast to its
                ' typed class.
                Dim dtP As dsFacture.Montant_RegroupesDataTable = _
                CType(Table.ChildRelations("Montant_Regroupes").ChildTable, dsFacture.Montant_RegroupesDataTable)

                Dim r As System.Data.DataRow 
                ' ImportRow copies each row, with its values and row state, into dtP. If dtP has a
                ' primary key with constraints enforced, a row whose key is already present causes
                ' a constraint error.
                For Each r In Me.m_Lit_Memo_Montant.datSortie.Rows
                    dtP.ImportRow(r)
                Next

                ' The flag is set only after every row has been imported, so an exception during
                ' the read or the import leaves it False, and the next call tries the load again.
                Me.m_Memo_Montant_Lu = True

                ' Because the parameter is ByRef, a caller that passes a variable sees it become
                ' True, which tells the caller a load happened during this call.
                blnCharger = True
            End If
            ' Only rows whose linking columns match this line's key are returned. Imported rows
            ' that do not match stay in dtP but are not part of the result.
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Montant_Regroupes")),Montant_RegroupesRow())
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DOSSIERS8Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table is kept here so that each property can reach its column objects
        ''' directly, without recasting Me.Table on every access.
        ''' </summary>
        Private tableDOSSIERS8 As DOSSIERS8DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOSSIERS8 = CType(Me.Table,DOSSIERS8DataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the Memo_corps getters, the getters in this class have no Try/Catch. A DBNull
        ''' cell therefore raises a plain InvalidCastException instead of a StrongTypingException,
        ''' so test Me.IsNull on the column before reading a nullable one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACOMPTE() As Double
            Get
                Return CType(Me(Me.tableDOSSIERS8.ACOMPTEColumn),Double)
            End Get
            Set
                Me(Me.tableDOSSIERS8.ACOMPTEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The client code is a String read and written directly. DBNull makes the getter throw
        ''' InvalidCastException.
        ''' </summary>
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
        
        ''' <summary>
        ''' This Double column is read without any guard, so an empty cell throws during the
        ''' conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COUVERTURE_FRAIS() As Double
            Get
                Return CType(Me(Me.tableDOSSIERS8.COUVERTURE_FRAISColumn),Double)
            End Get
            Set
                Me(Me.tableDOSSIERS8.COUVERTURE_FRAISColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Dates are stored and returned as String, with no parsing in either direction. Any
        ''' ordering of these values is therefore character by character: for example, "10/01" sorts
        ''' before "9/01".
        ''' </summary>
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
        
        ''' <summary>
        ''' This is the closing date, held as text like the other date columns. Assigning a value
        ''' stores the string exactly as given.
        ''' </summary>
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
        Public Property FRAIS_COMM() As Double
            Get
                Return CType(Me(Me.tableDOSSIERS8.FRAIS_COMMColumn),Double)
            End Get
            Set
                Me(Me.tableDOSSIERS8.FRAIS_COMMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a Boolean column converted by the runtime. DBNull throws InvalidCastException.
        ''' </summary>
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
        
        ''' <summary>
        ''' This is an amount held as Double, read without any DBNull guard.
        ''' </summary>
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
        
        ''' <summary>
        ''' This is the dossier number as text. It is read directly, so it must not be DBNull when
        ''' the getter is called.
        ''' </summary>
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
        
        ''' <summary>
        ''' This Boolean column follows the same unguarded conversion as LIVRE.
        ''' </summary>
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
        
        ''' <summary>
        ''' This is the quantity converted to Integer by the runtime. A DBNull cell throws
        ''' InvalidCastException here, not StrongTypingException.
        ''' </summary>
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
        
        ''' <summary>
        ''' This Integer key column is read without a guard, so read it only from rows where it is
        ''' set.
        ''' </summary>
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
        
        ''' <summary>
        ''' This Integer column follows the same unguarded conversion as CLE_DE_DOSSIER.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLICHE_CLE() As Integer
            Get
                Return CType(Me(Me.tableDOSSIERS8.CLICHE_CLEColumn),Integer)
            End Get
            Set
                Me(Me.tableDOSSIERS8.CLICHE_CLEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last column property, a String read and written directly through the cached
        ''' LIBELLE_1 column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_1() As String
            Get
                Return CType(Me(Me.tableDOSSIERS8.LIBELLE_1Column),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.LIBELLE_1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
