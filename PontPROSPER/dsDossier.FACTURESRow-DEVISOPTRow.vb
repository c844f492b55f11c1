Option Strict Off
Option Explicit On

Partial Public Class dsDossier
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FACTURESRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' With Just My Code on, the debugger steps over these getters and setters and stops in the
        ''' caller when one of them throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_FACTURE() As String
            Get
                ' This is the getter rule for every accessor without a Try. A DBNull value makes
                ' CType throw InvalidCastException, so check the row with IsNull before reading a
                ' column that can be empty. With Option Strict Off, CType goes through the runtime
                ' conversion helpers, so a stored number comes back as its text.
                Return CType(Me(Me.tableFACTURES.NUMERO_DE_FACTUREColumn),String)
            End Get
            Set
                ' This is the setter rule for every accessor. The indexer converts the boxed value
                ' to the column's DataType or throws, raises ColumnChanging and ColumnChanged, and
                ' marks an Unchanged row Modified, so GetChanges and adapter updates will pick the
                ' row up.
                Me(Me.tableFACTURES.NUMERO_DE_FACTUREColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PAYS, VILLE, RAISON_SOCIALE and VREF also exist on DEVISOPTRow, but each class reads its
        ''' own table's column. Copying a value from a quote row to an invoice row therefore takes
        ''' one assignment per property, and the value goes through the conversion of both columns
        ''' on the way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYS() As String
            Get
                ' On a row whose RowState is Deleted, this read throws
                ' DeletedRowInaccessibleException, as every getter in both classes does. The
                ' indexer asks for the current version of the value, and a deleted row no longer
                ' has one.
                Return CType(Me(Me.tableFACTURES.PAYSColumn),String)
            End Get
            Set
                ' Between BeginEdit and EndEdit the value goes to the row's proposed version, and
                ' the getter returns that proposed value until the edit ends. CancelEdit throws it
                ' away and the earlier value comes back.
                Me(Me.tableFACTURES.PAYSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' QUANTITES_PAR_DEVIS is typed String, while the quantity properties of DEVISOPTRow are
        ''' Integer. Any arithmetic on it needs an explicit parse by the caller, and that parse can
        ''' fail on text that is not a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITES_PAR_DEVIS() As String
            Get
                ' Sorting or comparing this value compares text, so under an ordinal ordering
                ' "100" comes before "20".
                Return CType(Me(Me.tableFACTURES.QUANTITES_PAR_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.QUANTITES_PAR_DEVISColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The text comes back exactly as stored, because nothing here trims it or changes its
        ''' case. Two names that differ only by a trailing space or by case therefore compare
        ''' unequal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAISON_SOCIALE() As String
            Get
                Return CType(Me(Me.tableFACTURES.RAISON_SOCIALEColumn),String)
            End Get
            Set
                Me(Me.tableFACTURES.RAISON_SOCIALEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The rate is stored and returned as a plain number, and nothing here scales it. Every
        ''' writer and every reader must use the same scale, either a fraction such as 0.05 or a
        ''' percent such as 5, because both are accepted without complaint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_DE_COMMISSION() As Double
            Get
                ' Reading an Integer or Decimal column as Double widens without rounding for
                ' ordinary magnitudes, so 5 reads as 5.0.
                Return CType(Me(Me.tableFACTURES.TAUX_DE_COMMISSIONColumn),Double)
            End Get
            Set
                Me(Me.tableFACTURES.TAUX_DE_COMMISSIONColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TAUX_OCTROI and the OCTROI flag are separate columns. Setting OCTROI to False leaves
        ''' TAUX_OCTROI as it was, so code that applies the rate must test the flag itself before
        ''' using the rate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_OCTROI() As Double
            Get
                Return CType(Me(Me.tableFACTURES.TAUX_OCTROIColumn),Double)
            End Get
            Set
                Me(Me.tableFACTURES.TAUX_OCTROIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TRANSFERT_COMPTA, TRANSFERT_FACTOR and A_TRANSFERER are three independent Boolean
        ''' columns. Setting one of them never changes the other two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSFERT_COMPTA() As Boolean
            Get
                ' A stored number converts to True when it is nonzero. A stored string must parse
                ' as a Boolean or a number, or the getter throws InvalidCastException. The same
                ' holds for every Boolean flag in both classes.
                Return CType(Me(Me.tableFACTURES.TRANSFERT_COMPTAColumn),Boolean)
            End Get
            Set
                Me(Me.tableFACTURES.TRANSFERT_COMPTAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TTC is a stored column, not a value computed from other columns of this row. It changes
        ''' only when a caller assigns it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTC() As Double
            Get
                ' Amounts are binary Double, so sums drift: 0.1 + 0.2 gives 0.30000000000000004.
                ' Round to the currency's decimals before comparing or transferring totals.
                Return CType(Me(Me.tableFACTURES.TTCColumn),Double)
            End Get
            Set
                Me(Me.tableFACTURES.TTCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TYPE_PIECE is free text, so the row does not limit which values it holds. A test on it
        ''' should use the same spelling and case that the writers use.
        ''' </summary>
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
        
        ''' <summary>
        ''' If this column is marked ReadOnly, for example as an auto-increment column, the setter
        ''' below throws ReadOnlyException for a row that is already in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLE_DE_FACTURE() As Integer
            Get
                ' A stored value outside the Integer range throws OverflowException in the getter
                ' instead of wrapping to a negative key.
                Return CType(Me(Me.tableFACTURES.CLE_DE_FACTUREColumn),Integer)
            End Get
            Set
                ' If this column belongs to a primary key or unique constraint of the table,
                ' assigning a value that another row already holds throws ConstraintException
                ' while EnforceConstraints is True.
                Me(Me.tableFACTURES.CLE_DE_FACTUREColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OCTROI is only a flag. The rate that goes with it is kept in TAUX_OCTROI, and the two
        ''' are read and written separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OCTROI() As Boolean
            Get
                Return CType(Me(Me.tableFACTURES.OCTROIColumn),Boolean)
            End Get
            Set
                Me(Me.tableFACTURES.OCTROIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AVOIR_SUR_FACTURE is plain text and is not followed through a named relation the way
        ''' FACTCLI rows are. Nothing here checks that its value matches another invoice.
        ''' </summary>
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
        
        ''' <summary>
        ''' This A_TRANSFERER belongs to the FACTURES table, and DEVISOPTRow has its own column with
        ''' the same name. Setting one of them leaves the other as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_TRANSFERER() As Boolean
            Get
                Return CType(Me(Me.tableFACTURES.A_TRANSFERERColumn),Boolean)
            End Get
            Set
                Me(Me.tableFACTURES.A_TRANSFERERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EST_VERROU() As String
            Get
                ' EST_VERROU is typed String, while the other flags in this row are Boolean. Tests
                ' on it compare text, so under an ordinal comparison "true" and "True" differ.
                Return CType(Me(Me.tableFACTURES.EST_VERROUColumn),String)
            End Get
            Set
                ' Because the property is String, a Boolean assigned here goes through the runtime
                ' conversion first and arrives as the text "True" or "False", with that capital
                ' letter.
                Me(Me.tableFACTURES.EST_VERROUColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the FACTCLI rows linked to this row through the relation named
        ''' "FACTURES_FACTCLI", read from this row's own table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFACTCLIRows() As FACTCLIRow()
            ' The relation is looked up by name on every call. If no relation has that name, the
            ' method returns an empty array instead of throwing, so a renamed or absent relation
            ' looks exactly like an invoice with no FACTCLI rows.
            If (Me.Table.ChildRelations("FACTURES_FACTCLI") Is Nothing) Then
                ' An upper bound of -1 makes a zero-length array, not Nothing, so callers can loop
                ' over the result without a null check.
                Return New FACTCLIRow(-1) {}
            Else
                ' This array cast succeeds only when the runtime element type of the returned
                ' array is FACTCLIRow or derives from it. A plain DataRow() array here throws
                ' InvalidCastException even if every element is a FACTCLIRow.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FACTURES_FACTCLI")),FACTCLIRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DEVISOPTRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, which the table supplies when it
        ''' builds a row. Callers outside this assembly get rows from the table, not by calling New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because it attaches the row to its table and so
            ' sets Me.Table, which the cast below needs.
            MyBase.New(rb)
            ' The cast runs once so the accessors can reach the typed column properties without
            ' casting on each call. It throws InvalidCastException if the builder's table is not a
            ' DEVISOPTDataTable, so a row of this class never exists on another table type.
            Me.tableDEVISOPT = CType(Me.Table,DEVISOPTDataTable)
        End Sub
        
        ''' <summary>
        ''' ADRESSE_1 and ADRESSE_2 are separate address lines. Nothing here joins them, so the
        ''' caller builds the full address from both lines and from CODE_POSTAL and VILLE.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESSE_1() As String
            Get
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
        
        ''' <summary>
        ''' CODE_CLIENT refers to a client by value alone, because no relation is followed here. A
        ''' code with no matching client is stored without error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_CLIENT() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CODE_CLIENTColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_CLIENTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CODE_DEVISEUR is text and is not checked against any list, so the row accepts any value
        ''' for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_DEVISEUR() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CODE_DEVISEURColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_DEVISEURColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CODE_POSTAL is typed String, so nothing checks its length or that it holds only digits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_POSTAL() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CODE_POSTALColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_POSTALColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CODE_PRODUIT and LIBELLE_PRODUIT are separate columns. Changing the code does not
        ''' refresh the label, so a caller that changes one must set the other as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_PRODUIT() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.CODE_PRODUITColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.CODE_PRODUITColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CODE_USINE is stored as given, and the row checks it against nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' CRITERE_1 to CRITERE_3 are three fixed columns, not a collection. A fourth criterion
        ''' needs a new column in the DEVISOPT table and a matching property here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CRITERE_1() As String
            Get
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
                ' Dates in this row are plain strings, so nothing parses or validates them.
                ' Sorting or comparing them compares text, so "10" orders before "9".
                Return CType(Me(Me.tableDEVISOPT.DATE_DU_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DATE_DU_DEVISColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DATE_OUVERTURE_DOSSIER is text, as DATE_DU_DEVIS is. Comparing the two only gives a date
        ''' order if both were written in the same year-first format.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_OUVERTURE_DOSSIER() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DATE_OUVERTURE_DOSSIERColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DATE_OUVERTURE_DOSSIERColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DELAI is text, so it cannot be added to a date or compared as a duration without parsing
        ''' it first.
        ''' </summary>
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
                Return CType(Me(Me.tableDEVISOPT.DETAIL_DU_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DETAIL_DU_DEVISColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DETAIL_VARIANTE_1 to DETAIL_VARIANTE_6 are six separate columns. A loop over them by
        ''' number must map each index to its property, and a seventh variant needs a new column and
        ''' a new property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETAIL_VARIANTE_1() As String
            Get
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
                ' The runtime conversion rounds a fractional stored value to even, so 2.5 reads as
                ' 2 and 3.5 reads as 4. A value outside 0 to 255 makes the getter throw
                ' OverflowException.
                Return CType(Me(Me.tableDEVISOPT.DEVISEColumn),Byte)
            End Get
            Set
                ' The Byte is boxed and then stored through the indexer. A column whose DataType
                ' is narrower than the value makes the indexer throw.
                Me(Me.tableDEVISOPT.DEVISEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DONNEES_DIVERSES holds text without any structure enforced here. A caller that packs
        ''' several values into it must parse them back out itself.
        ''' </summary>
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
                ' ECART_MARGE and MARGE_GLOBALE hold -32,768 to 32,767. A wider stored value
                ' outside that range throws OverflowException here instead of wrapping.
                Return CType(Me(Me.tableDEVISOPT.ECART_MARGEColumn),Short)
            End Get
            Set
                ' A Short assigned here is boxed and converted to the column's DataType. It always
                ' fits, because the getter only hands out values that are already in the Short
                ' range.
                Me(Me.tableDEVISOPT.ECART_MARGEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FORMAT_FINI_X and FORMAT_FINI_Y are stored independently and carry no unit. Swapping or
        ''' scaling them is left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FORMAT_FINI_X() As Double
            Get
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
                Return CType(Me(Me.tableDEVISOPT.MARGE_GLOBALEColumn),Short)
            End Get
            Set
                Me(Me.tableDEVISOPT.MARGE_GLOBALEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MONTANT is not derived from QUANTITE_DEVISEE or from any price in this row. It holds
        ''' only what a caller last assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONTANT() As Double
            Get
                Return CType(Me(Me.tableDEVISOPT.MONTANTColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.MONTANTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NOM_DU_REPRESENTANT and REPRESENTANT are separate columns. Nothing keeps them in step,
        ''' so changing one leaves the other as it was.
        ''' </summary>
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
        
        ''' <summary>
        ''' NUMERO_DE_DEVIS is text, so "0012" and "12" are different values. The row only rejects a
        ''' duplicate if the table carries a unique constraint on this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMERO_DE_DEVIS() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.NUMERO_DE_DEVISColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.NUMERO_DE_DEVISColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Several quote rows can carry the same NUMERO_DE_DOSSIER, unless a constraint on the
        ''' table forbids it. A lookup by this value can therefore return more than one row.
        ''' </summary>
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
        
        ''' <summary>
        ''' PRIX_CONCURRENCE is stored as given. No margin or total in this row is recomputed when
        ''' it changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIX_CONCURRENCE() As Double
            Get
                Return CType(Me(Me.tableDEVISOPT.PRIX_CONCURRENCEColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.PRIX_CONCURRENCEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PRIX_POUR_QTE_SUPP and QUANTITE_SUPP are separate columns. Nothing here multiplies them,
        ''' so any extra-quantity total is computed by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIX_POUR_QTE_SUPP() As Double
            Get
                Return CType(Me(Me.tableDEVISOPT.PRIX_POUR_QTE_SUPPColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.PRIX_POUR_QTE_SUPPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored Decimal or Double is rounded to even on the way to Integer, so 10.5 reads as 10
        ''' and 11.5 reads as 12. A value beyond the Integer range throws OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITE_COMMANDEE() As Integer
            Get
                Return CType(Me(Me.tableDEVISOPT.QUANTITE_COMMANDEEColumn),Integer)
            End Get
            Set
                Me(Me.tableDEVISOPT.QUANTITE_COMMANDEEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' QUANTITE_DEVISEE and QUANTITE_COMMANDEE are independent. Setting the ordered quantity
        ''' leaves the quoted quantity unchanged, and the reverse is also true.
        ''' </summary>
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
        
        ''' <summary>
        ''' REPERTOIRE_OPT is returned as stored text. Nothing here checks what it names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REPERTOIRE_OPT() As String
            Get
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
                Return CType(Me(Me.tableDEVISOPT.TAUX_DE_COMMISSIONColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.TAUX_DE_COMMISSIONColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TELECOPIE and TELEPHONE are free text, and no format or length is checked on them.
        ''' </summary>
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
        
        ''' <summary>
        ''' TFAB1 and TFAB2 are two separate text columns, and each is read and written on its own.
        ''' </summary>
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
                ' TOTAL_A_TRANSMETTRE, TAUX_REMISE, MONTANT_REMISE and TOTAL_A_TRANSMETTRE_REMISE
                ' are independent stored columns. Setting one here never recomputes the others, so
                ' they stay consistent only if the caller writes all of them.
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
                Return CType(Me(Me.tableDEVISOPT.QUANTITE_SUPPColumn),Integer)
            End Get
            Set
                Me(Me.tableDEVISOPT.QUANTITE_SUPPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Changing TAUX_REMISE alone leaves MONTANT_REMISE and TOTAL_A_TRANSMETTRE_REMISE as they
        ''' were. For example, a row with TOTAL_A_TRANSMETTRE 200 keeps its old discounted total
        ''' after TAUX_REMISE goes from 0 to 10, until the caller writes the new amounts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAUX_REMISE() As Double
            Get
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
                Return CType(Me(Me.tableDEVISOPT.TOTAL_A_TRANSMETTRE_REMISEColumn),Double)
            End Get
            Set
                Me(Me.tableDEVISOPT.TOTAL_A_TRANSMETTRE_REMISEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DATE_TEMP is text, like the other date columns, so the same parsing and ordering limits
        ''' apply to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_TEMP() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.DATE_TEMPColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.DATE_TEMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEST() As String
            Get
                ' Only TEST wraps its cast. Every other getter in both row classes lets
                ' InvalidCastException escape as it is, so a handler for StrongTypingException
                ' catches a DBNull read on this column alone.
                Try 
                    Return CType(Me(Me.tableDEVISOPT.TESTColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException is rewrapped here, so the message's DBNull wording
                    ' also appears when the stored value exists but cannot become a String. The
                    ' first exception is kept as InnerException for diagnosis.
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TEST' dans la table 'DEVISOPT' est DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does not wrap its exception. A value that cannot be stored in the
                ' column's type reaches the caller as the indexer's ArgumentException, not as
                ' StrongTypingException.
                Me(Me.tableDEVISOPT.TESTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LIBELLE_DEVIS_1 to LIBELLE_DEVIS_3 are three fixed label columns. Code that fills them
        ''' in order must handle each property on its own.
        ''' </summary>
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
        
        ''' <summary>
        ''' ETAT is a plain Integer, and nothing here limits which values it accepts. Readers and
        ''' writers must agree on the same set of values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ETAT() As Integer
            Get
                Return CType(Me(Me.tableDEVISOPT.ETATColumn),Integer)
            End Get
            Set
                Me(Me.tableDEVISOPT.ETATColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This A_TRANSFERER belongs to the DEVISOPT table. It is independent of the FACTURES
        ''' column with the same name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_TRANSFERER() As Boolean
            Get
                Return CType(Me(Me.tableDEVISOPT.A_TRANSFERERColumn),Boolean)
            End Get
            Set
                Me(Me.tableDEVISOPT.A_TRANSFERERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Long
            Get
                ' Reading into Long widens a stored Int32 without loss. On the way in, the boxed
                ' Long must fit the column's DataType or the indexer throws.
                Return CType(Me(Me.tableDEVISOPT.IdColumn),Long)
            End Get
            Set
                ' If Id belongs to a primary key or unique constraint, assigning a value another
                ' row already holds throws ConstraintException while EnforceConstraints is True. A
                ' child row that refers to the old value is handled by whatever rule the relation
                ' sets.
                Me(Me.tableDEVISOPT.IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VREF here and VREF on FACTURESRow are separate columns. A value set on the quote row
        ''' does not reach the invoice row unless a caller copies it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VREF() As String
            Get
                Return CType(Me(Me.tableDEVISOPT.VREFColumn),String)
            End Get
            Set
                Me(Me.tableDEVISOPT.VREFColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
