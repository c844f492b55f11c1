' Strongly typed row classes for the dsFacture DataSet. Each property reads or writes one column
' of its row through the column object that the owning table exposes, and casts the stored Object
' to the declared .NET type. Each relation member looks up a named DataRelation and walks it to
' parent or child rows. The constructors cast the row's Table once and keep it in a field, so
' every column accessor depends on that cast having succeeded. Getters cast without testing for
' DBNull, so a null cell raises an exception instead of returning a default. Setters go through
' the DataRow indexer, which applies the column's type and constraints and records the change on
' the row.
Option Strict Off
Option Explicit On

Partial Public Class dsFacture
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DOSSIERS8Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor instead of into it, and
        ''' the same holds for every member marked this way below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_2() As String
            Get
                ' The cell is reached by its column object rather than by a name or position, so
                ' reordering columns doesn't break it. A DBNull cell makes the String cast throw
                ' InvalidCastException, so a caller must test the cell for DBNull first when the
                ' column may be empty.
                Return CType(Me(Me.tableDOSSIERS8.LIBELLE_2Column),String)
            End Get
            Set
                ' Assigning through the indexer raises the table's ColumnChanging and
                ' ColumnChanged events and checks the column's constraints. An Unchanged row
                ' becomes Modified and an Added row stays Added, so later GetChanges calls pick up
                ' the edit.
                Me(Me.tableDOSSIERS8.LIBELLE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_3() As String
            Get
                ' Reads the same way as LIBELLE_2 but from its own column, so the two values are
                ' independent and writing one leaves the other as it was.
                Return CType(Me(Me.tableDOSSIERS8.LIBELLE_3Column),String)
            End Get
            Set
                Me(Me.tableDOSSIERS8.LIBELLE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTCLIRow() As FACTCLIRow
            Get
                ' The relation is looked up by name on every read. GetParentRow returns Nothing
                ' when this row's linking values match no row in the parent table, so callers must
                ' handle Nothing.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FACTCLI_DOSSIERS8")),FACTCLIRow)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's linking columns, so
                ' changing the parent rewrites those columns and marks this row changed. The value
                ' must come from the relation's parent table or the call throws.
                Me.SetParentRow(value, Me.Table.ParentRelations("FACTCLI_DOSSIERS8"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFACTURESRows() As FACTURESRow()
            ' The DataRelationCollection name indexer returns Nothing for a name that isn't
            ' registered on this table instead of throwing, and this test turns that case into an
            ' empty result.
            If (Me.Table.ChildRelations("FACTURES_DOSSIERS8") Is Nothing) Then
                ' An upper bound of -1 gives a zero-length array: Length is 0 and a For Each over
                ' it runs no times, so callers can loop without testing for Nothing.
                Return New FACTURESRow(-1) {}
            Else
                ' GetChildRows returns DataRow(). The cast to FACTURESRow() succeeds only when the
                ' runtime array was created with that element type, because .NET array conversion
                ' doesn't convert the elements one by one. A row with no matching children yields
                ' an empty array, not Nothing.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FACTURES_DOSSIERS8")),FACTURESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMemo_corpsRows() As Memo_corpsRow()
            ' The relation used here is named CORPS_DOSSIERS. If that name no longer matches a
            ' relation on the table, this branch returns an empty array without raising any error,
            ' so a renamed relation shows up only as missing child rows.
            If (Me.Table.ChildRelations("CORPS_DOSSIERS") Is Nothing) Then
                Return New Memo_corpsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CORPS_DOSSIERS")),Memo_corpsRow())
            End If
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FACTURES_LIGNERow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table already cast to FACTURES_LIGNEDataTable. It is set once in the
        ''' constructor, so each accessor reaches its column object without casting on every call.
        ''' </summary>
        Private tableFACTURES_LIGNE As FACTURES_LIGNEDataTable
        
        ''' <summary>
        ''' Friend limits construction to code in this assembly. The DataRowBuilder binds the new
        ''' row to its table before MyBase.New returns, which is why Me.Table is usable on the next
        ''' line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the builder's table isn't a FACTURES_LIGNEDataTable.
            ' Every property of this row reads this field, so none of them works unless this
            ' assignment has run.
            Me.tableFACTURES_LIGNE = CType(Me.Table,FACTURES_LIGNEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_FACTURE() As String
            Get
                ' The invoice number is held as text, so leading zeros or letters are kept exactly
                ' as stored, and comparing two of these values compares strings.
                Return CType(Me(Me.tableFACTURES_LIGNE.NUMERO_DE_FACTUREColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES_LIGNE.NUMERO_DE_FACTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_LIGNE() As Integer
            Get
                ' Under Visual Basic, CType from Object to Integer accepts any boxed numeric
                ' value. It throws OverflowException when the stored number is outside the Int32
                ' range, and InvalidCastException when the cell is DBNull.
                Return CType(Me(Me.tableFACTURES_LIGNE.NUMERO_DE_LIGNEColumn),Integer)
            End Get
            Set
                Me(Me.tableFACTURES_LIGNE.NUMERO_DE_LIGNEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_REMISE() As Double
            Get
                ' The rate and the amount are separate columns, and nothing in this class derives
                ' one from the other. Writing TAUX_REMISE leaves MONTANT_REMISE unchanged, and the
                ' reverse is also true.
                Return CType(Me(Me.tableFACTURES_LIGNE.TAUX_REMISEColumn),Double)
            End Get
            Set
                ' The Double is boxed and handed to the column, which converts it to the column's
                ' DataType. A value the column cannot store makes the indexer throw
                ' ArgumentException.
                Me(Me.tableFACTURES_LIGNE.TAUX_REMISEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTANT_REMISE() As Double
            Get
                Return CType(Me(Me.tableFACTURES_LIGNE.MONTANT_REMISEColumn),Double)
            End Get
            Set
                Me(Me.tableFACTURES_LIGNE.MONTANT_REMISEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_REMISE() As String
            Get
                ' The discount code is read as stored text, with no lookup or check against other
                ' tables in this getter.
                Return CType(Me(Me.tableFACTURES_LIGNE.CODE_REMISEColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES_LIGNE.CODE_REMISEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESIGNATION_COMPLEMENT() As String
            Get
                Return CType(Me(Me.tableFACTURES_LIGNE.DESIGNATION_COMPLEMENTColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES_LIGNE.DESIGNATION_COMPLEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REFERENCE_MATIERE_COMPLEMENT() As String
            Get
                Return CType(Me(Me.tableFACTURES_LIGNE.REFERENCE_MATIERE_COMPLEMENTColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES_LIGNE.REFERENCE_MATIERE_COMPLEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memo_corpsRowParent() As Memo_corpsRow
            Get
                ' A line row has two parents reached through separate relations,
                ' Memo_corps_FACTURES_LIGNE here and FACTURES_FACTURES_LIGNE below. Each is
                ' resolved on its own, so one can return Nothing while the other returns a row.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Memo_corps_FACTURES_LIGNE")),Memo_corpsRow)
            End Get
            Set
                ' Setting this parent rewrites only the columns that take part in
                ' Memo_corps_FACTURES_LIGNE. The link to the FACTURES parent is untouched unless
                ' the two relations share columns.
                Me.SetParentRow(value, Me.Table.ParentRelations("Memo_corps_FACTURES_LIGNE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTURESRow() As FACTURESRow
            Get
                ' Returns Nothing when no FACTURES row matches this line's linking values. That is
                ' also the case while the line has been added but its invoice row hasn't been
                ' added yet.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FACTURES_FACTURES_LIGNE")),FACTURESRow)
            End Get
            Set
                ' Assigning a FACTURESRow copies its key into this line, so moving a line to
                ' another invoice is done by setting this property, not by editing the key columns
                ' one by one.
                Me.SetParentRow(value, Me.Table.ParentRelations("FACTURES_FACTURES_LIGNE"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PRODUITSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table already cast to PRODUITSDataTable. The constructor sets it once,
        ''' so the column accessors below don't cast Me.Table on every call.
        ''' </summary>
        Private tablePRODUITS As PRODUITSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the builder belongs to a table of another type. The
            ' accessors of this row rely on the field having been set here.
            Me.tablePRODUITS = CType(Me.Table,PRODUITSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                ' A DBNull product code throws on read, so a new row whose CODE hasn't been
                ' assigned yet can't be read through this property.
                Return CType(Me(Me.tablePRODUITS.CODEColumn),String)
            End Get
            Set
                Me(Me.tablePRODUITS.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_DE_GROUPEMENT_1() As String
            Get
                ' The three CRITERE_DE_GROUPEMENT columns are read and written independently.
                ' Filling one neither fills nor clears the others.
                Return CType(Me(Me.tablePRODUITS.CRITERE_DE_GROUPEMENT_1Column),String)
            End Get
            Set
                Me(Me.tablePRODUITS.CRITERE_DE_GROUPEMENT_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_DE_GROUPEMENT_2() As String
            Get
                Return CType(Me(Me.tablePRODUITS.CRITERE_DE_GROUPEMENT_2Column),String)
            End Get
            Set
                Me(Me.tablePRODUITS.CRITERE_DE_GROUPEMENT_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_DE_GROUPEMENT_3() As String
            Get
                Return CType(Me(Me.tablePRODUITS.CRITERE_DE_GROUPEMENT_3Column),String)
            End Get
            Set
                Me(Me.tablePRODUITS.CRITERE_DE_GROUPEMENT_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE() As String
            Get
                ' The product label is returned exactly as stored, including any trailing spaces
                ' the column may hold, because this getter applies no trimming.
                Return CType(Me(Me.tablePRODUITS.LIBELLEColumn),String)
            End Get
            Set
                Me(Me.tablePRODUITS.LIBELLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFACTURESRows() As FACTURESRow()
            ' GetFACTURESRows exists on both PRODUITSRow and DOSSIERS8Row but follows different
            ' relations, FACTURES_PRODUITS here. The same FACTURESRow can therefore appear in the
            ' results of both.
            If (Me.Table.ChildRelations("FACTURES_PRODUITS") Is Nothing) Then
                Return New FACTURESRow(-1) {}
            Else
                ' Child rows are found through the relation's columns, so the result reflects the
                ' current values of the linked rows in memory, not what was loaded from the
                ' database.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FACTURES_PRODUITS")),FACTURESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DEVISOPTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as DEVISOPTDataTable. Every accessor below reads its column
            ' object through this field, and the cast throws InvalidCastException if the table has
            ' another type.
            Me.tableDEVISOPT = CType(Me.Table,DEVISOPTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_1() As String
            Get
                ' ADRESSE_1 and ADRESSE_2 are separate columns. Each throws on read when its cell
                ' is DBNull, so an address with only one line filled can't be read through the
                ' other property without a null check.
                Return CType(Me(Me.tableDEVISOPT.ADRESSE_1Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.ADRESSE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_2() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.ADRESSE_2Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.ADRESSE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_CLIENT() As String
            Get
                ' CODE_CLIENT is a plain column on this row, with no DataRelation behind it in
                ' this class. Changing it doesn't update RAISON_SOCIALE, ADRESSE_1 or the other
                ' contact fields of the same row.
                Return CType(Me(Me.tableDEVISOPT.CODE_CLIENTColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_CLIENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_DEVISEUR() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CODE_DEVISEURColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_DEVISEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_POSTAL() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CODE_POSTALColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_POSTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_PRODUIT() As String
            Get
                ' CODE_PRODUIT and LIBELLE_PRODUIT are stored side by side. Writing the code
                ' leaves the label unchanged, so they stay in step only when both are set.
                Return CType(Me(Me.tableDEVISOPT.CODE_PRODUITColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_PRODUITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_USINE() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CODE_USINEColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_USINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTACT() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CONTACTColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CONTACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_1() As String
            Get
                ' CRITERE_1 through CRITERE_3 follow the same pattern: independent String columns,
                ' each throwing on a DBNull read.
                Return CType(Me(Me.tableDEVISOPT.CRITERE_1Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CRITERE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_2() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CRITERE_2Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CRITERE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_3() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CRITERE_3Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CRITERE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_DU_DEVIS() As String
            Get
                ' The date is stored as text, so this getter neither parses nor validates it.
                ' Comparing or sorting on this property is textual, so a string starting with 10
                ' sorts before one starting with 9.
                Return CType(Me(Me.tableDEVISOPT.DATE_DU_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DATE_DU_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_OUVERTURE_DOSSIER() As String
            Get
                ' Like DATE_DU_DEVIS, this date is kept as a String, so any conversion to a Date
                ' is the caller's job and fails if the stored text isn't in a recognizable format.
                Return CType(Me(Me.tableDEVISOPT.DATE_OUVERTURE_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DATE_OUVERTURE_DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DELAI() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DELAIColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DELAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_DU_DEVIS() As String
            Get
                ' DETAIL_DU_DEVIS and the six DETAIL_VARIANTE columns are independent strings, and
                ' nothing here keeps them consistent with one another.
                Return CType(Me(Me.tableDEVISOPT.DETAIL_DU_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_DU_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_VARIANTE_1() As String
            Get
                ' Each DETAIL_VARIANTE property maps to its own numbered column. A seventh variant
                ' would need its own column in the table as well as a new property.
                Return CType(Me(Me.tableDEVISOPT.DETAIL_VARIANTE_1Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_VARIANTE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_VARIANTE_2() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DETAIL_VARIANTE_2Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_VARIANTE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_VARIANTE_3() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DETAIL_VARIANTE_3Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_VARIANTE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_VARIANTE_4() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DETAIL_VARIANTE_4Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_VARIANTE_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_VARIANTE_5() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DETAIL_VARIANTE_5Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_VARIANTE_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_VARIANTE_6() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DETAIL_VARIANTE_6Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_VARIANTE_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEVISE() As Byte
            Get
                ' Byte holds 0 to 255. CType from a boxed wider number throws OverflowException
                ' when the value is out of range: a cell holding 300 throws, and one holding 255
                ' returns 255.
                Return CType(Me(Me.tableDEVISOPT.DEVISEColumn),Byte)
            End Get
            Set
                ' The Byte is boxed and stored through the indexer. The column converts it to its
                ' DataType, so a Byte property can write into a wider numeric column without loss.
                Me(Me.tableDEVISOPT.DEVISEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DONNEES_DIVERSES() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DONNEES_DIVERSESColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DONNEES_DIVERSESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ECART_MARGE() As Short
            Get
                ' Short holds -32768 to 32767. A stored value outside that range makes the CType
                ' throw OverflowException instead of wrapping around.
                Return CType(Me(Me.tableDEVISOPT.ECART_MARGEColumn),Short)
            End Get
            Set
                Me(Me.tableDEVISOPT.ECART_MARGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMAT_FINI_X() As Double
            Get
                ' FORMAT_FINI_X and FORMAT_FINI_Y are read independently, so a caller needing both
                ' must handle either cell being DBNull.
                Return CType(Me(Me.tableDEVISOPT.FORMAT_FINI_XColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.FORMAT_FINI_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMAT_FINI_Y() As Double
            Get
                Return CType(Me(Me.tableDEVISOPT.FORMAT_FINI_YColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.FORMAT_FINI_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIBELLE_PRODUIT() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.LIBELLE_PRODUITColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.LIBELLE_PRODUITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARGE_GLOBALE() As Short
            Get
                ' Like ECART_MARGE, this margin is read as Short. A cell holding 40000 throws
                ' OverflowException on read, while one holding -5 returns -5.
                Return CType(Me(Me.tableDEVISOPT.MARGE_GLOBALEColumn),Short)
            End Get
            Set
                Me(Me.tableDEVISOPT.MARGE_GLOBALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTANT() As Double
            Get
                ' MONTANT is a plain stored Double. This row doesn't compute it from
                ' QUANTITE_DEVISEE, MARGE_GLOBALE or any other column.
                Return CType(Me(Me.tableDEVISOPT.MONTANTColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.MONTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOM_DU_REPRESENTANT() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.NOM_DU_REPRESENTANTColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.NOM_DU_REPRESENTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTES() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.NOTESColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.NOTESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_DEVIS() As String
            Get
                ' The quote number is text, so two rows can differ only in letter case or spacing.
                ' Any uniqueness depends on the table's constraints, not on this property.
                Return CType(Me(Me.tableDEVISOPT.NUMERO_DE_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.NUMERO_DE_DEVISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_DOSSIER() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.NUMERO_DE_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.NUMERO_DE_DOSSIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRESENTATION() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.PRESENTATIONColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.PRESENTATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIX_CONCURRENCE() As Double
            Get
                ' PRIX_CONCURRENCE and PRIX_POUR_QTE_SUPP are separate Double columns. Neither is
                ' derived from MONTANT in this class.
                Return CType(Me(Me.tableDEVISOPT.PRIX_CONCURRENCEColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.PRIX_CONCURRENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIX_POUR_QTE_SUPP() As Double
            Get
                Return CType(Me(Me.tableDEVISOPT.PRIX_POUR_QTE_SUPPColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.PRIX_POUR_QTE_SUPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITE_COMMANDEE() As Integer
            Get
                ' QUANTITE_COMMANDEE, QUANTITE_DEVISEE and QUANTITE_SUPP are separate Integer
                ' columns. Setting one quantity doesn't adjust the others or any price field.
                Return CType(Me(Me.tableDEVISOPT.QUANTITE_COMMANDEEColumn),Integer)
            End Get
            Set
                Me(Me.tableDEVISOPT.QUANTITE_COMMANDEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITE_DEVISEE() As Integer
            Get
                Return CType(Me(Me.tableDEVISOPT.QUANTITE_DEVISEEColumn),Integer)
            End Get
            Set
                Me(Me.tableDEVISOPT.QUANTITE_DEVISEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAISON_SOCIALE() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.RAISON_SOCIALEColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.RAISON_SOCIALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REPERTOIRE_OPT() As String
            Get
                ' The value comes back as stored text, and this property doesn't check that it
                ' names an existing folder.
                Return CType(Me(Me.tableDEVISOPT.REPERTOIRE_OPTColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.REPERTOIRE_OPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REPRESENTANT() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.REPRESENTANTColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.REPRESENTANTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_DE_COMMISSION() As Double
            Get
                ' The commission rate is a Double. The getter doesn't range-check it, so whatever
                ' number is stored is returned unchanged.
                Return CType(Me(Me.tableDEVISOPT.TAUX_DE_COMMISSIONColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.TAUX_DE_COMMISSIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELECOPIE() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.TELECOPIEColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.TELECOPIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELEPHONE() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.TELEPHONEColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TFAB1() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.TFAB1Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.TFAB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TFAB2() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.TFAB2Column),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.TFAB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_A_TRANSMETTRE() As Double
            Get
                ' TOTAL_A_TRANSMETTRE and TOTAL_A_TRANSMETTRE_REMISE are distinct columns. Writing
                ' the total leaves the discounted total unchanged.
                Return CType(Me(Me.tableDEVISOPT.TOTAL_A_TRANSMETTREColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.TOTAL_A_TRANSMETTREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VILLE() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.VILLEColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.VILLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITE_SUPP() As Integer
            Get
                ' QUANTITE_SUPP is an Integer column read with CType. It throws OverflowException
                ' for a stored value outside the Int32 range and InvalidCastException for DBNull.
                Return CType(Me(Me.tableDEVISOPT.QUANTITE_SUPPColumn),Integer)
            End Get
            Set
                Me(Me.tableDEVISOPT.QUANTITE_SUPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_REMISE() As Double
            Get
                ' This row keeps a discount rate and a discount amount in separate columns, just
                ' as FACTURES_LIGNERow does, and neither is recalculated when the other is set.
                Return CType(Me(Me.tableDEVISOPT.TAUX_REMISEColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.TAUX_REMISEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTANT_REMISE() As Double
            Get
                Return CType(Me(Me.tableDEVISOPT.MONTANT_REMISEColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.MONTANT_REMISEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_A_TRANSMETTRE_REMISE() As Double
            Get
                ' Read independently of TOTAL_A_TRANSMETTRE and MONTANT_REMISE, so the three
                ' values agree only when every writer keeps them so.
                Return CType(Me(Me.tableDEVISOPT.TOTAL_A_TRANSMETTRE_REMISEColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.TOTAL_A_TRANSMETTRE_REMISEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_TEMP() As String
            Get
                ' DATE_TEMP is another date held as a String, so the same textual ordering and
                ' caller-side parsing apply as for DATE_DU_DEVIS.
                Return CType(Me(Me.tableDEVISOPT.DATE_TEMPColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DATE_TEMPColumn) = value
            End Set
        End Property
    End Class
    
End Class
