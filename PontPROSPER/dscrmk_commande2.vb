' Gives strongly typed Decimal access to the mesure_erp columns of one row of the crmk_commande_2
' table, nested in a DataSet subclass. Each property getter finds its cell through the matching
' column object on the row's table field and casts the boxed value to Decimal. When that cast
' fails, the getter raises a StrongTypingException carrying a French message and the original
' exception. Each setter writes straight through the DataRow indexer. The Is...Null and Set...Null
' pairs are the only way shown to test for or store DBNull, so a caller reading a column that may
' be empty must call Is...Null before reading the property. Option Explicit On requires every
' variable to be declared, while Option Strict Off allows late binding and implicit narrowing
' conversions in this class.
Option Strict Off
Option Explicit On
Partial Public Class dscrmk_commande2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class crmk_commande_2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor when Just My Code is on.
        ''' A StrongTypingException raised here then shows at the caller's line rather than inside
        ''' the getter. The same attribute on each member below has the same effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_079() As Decimal
            Get
                ' Only InvalidCastException is caught. Any other exception from the indexer, such
                ' as DeletedRowInaccessibleException when the row has been deleted, reaches the
                ' caller unwrapped.
                Try 
                    ' The indexer returns the cell's default version as Object: the proposed value
                    ' while BeginEdit is in effect, otherwise the current one. For example, a cell
                    ' holding 12.50D comes back as 12.50. A cell holding DBNull.Value cannot be
                    ' converted to Decimal, so the cast throws InvalidCastException and control
                    ' passes to the Catch.
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_079Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The original exception is kept as InnerException, so the underlying
                    ' conversion message is still available. The French text names both the column
                    ' and the table, which tells a log which of these near-identical properties
                    ' failed. Any InvalidCastException from the cast gets this same message.
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_079' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' The write goes through the DataRow indexer, so the owning table checks the value
                ' against the column's type and constraints and raises ColumnChanging and
                ' ColumnChanged. Inside BeginEdit, the value is held as the proposed version until
                ' EndEdit. A Decimal argument can never be DBNull, so clearing the cell takes the
                ' column's Set...Null method.
                Me(Me.tablecrmk_commande_2.mesure_erp_079Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same template as the property above; only the column object and the name inside the
        ''' message differ. Renaming or adding a column means changing the property name, the column
        ''' field reference and the quoted column name together, or the error text will point at the
        ''' wrong column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_080() As Decimal
            Get
                Try 
                    ' A Decimal return cannot represent a missing value, so the getter has no
                    ' fallback: a null cell never yields 0 and always ends in
                    ' StrongTypingException. Code that sums or compares these measures must check
                    ' the null state first.
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_080Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' As an example, reading this property on a row whose mesure_erp_080 cell is
                    ' DBNull throws StrongTypingException. Its message names mesure_erp_080 and
                    ' crmk_commande_2, and the InvalidCastException is nested inside it.
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_080' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Assigning 0D stores a real zero, which IsNull reports as not null. Keeping that
                ' distinction is the only way callers can tell an empty measure from a measured
                ' zero.
                Me(Me.tablecrmk_commande_2.mesure_erp_080Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps the scale that was assigned. A cell set to 12.50D reads back as 12.50 and
        ''' prints with two decimals, yet it compares equal to 12.5D.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_081() As Decimal
            Get
                Try 
                    ' The cell is reached through a column object rather than a name or ordinal.
                    ' The lookup therefore does not depend on column order and avoids the by-name
                    ' search that a string indexer performs.
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_081Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_081' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' On a row attached to its table and not in an edit, this write moves RowState
                ' from Unchanged to Modified. RejectChanges on the row would restore the original
                ' value until AcceptChanges makes the new one the original.
                Me(Me.tablecrmk_commande_2.mesure_erp_081Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Calling the setter with Nothing stores 0D, not DBNull, because Nothing converts to the
        ''' Decimal default before the indexer ever sees it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_082() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_082Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_082' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' If the column is marked ReadOnly, this assignment throws ReadOnlyException
                ' instead of storing the value.
                Me(Me.tablecrmk_commande_2.mesure_erp_082Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_083() As Decimal
            Get
                Try 
                    ' The expected reading pattern is to test the column's Is...Null method first
                    ' and read this property only when that returns False. The catch path is then
                    ' reserved for cases the caller did not anticipate.
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_083Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_083' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Writing to a row that has been deleted throws DeletedRowInaccessibleException
                ' from the indexer. Only rows that are not deleted can be updated through these
                ' setters.
                Me(Me.tablecrmk_commande_2.mesure_erp_083Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_084() As Decimal
            Get
                Try 
                    ' The value is returned as an exact base-ten Decimal. Arithmetic such as 0.1D
                    ' + 0.2D gives exactly 0.3D, which a Double conversion would not preserve.
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_084Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_084' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' The assignment changes only the in-memory row. Nothing in this setter contacts a
                ' database.
                Me(Me.tablecrmk_commande_2.mesure_erp_084Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_085() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_085Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_085' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_085Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_086() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_086Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_086' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_086Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' These properties share no helper. Any change to how one of them reads its cell or
        ''' reports a null has to be repeated in each of them for the row to behave uniformly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_087() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_087Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_087' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_087Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_088() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_088Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_088' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_088Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_089() As Decimal
            Get
                Try 
                    ' Nothing is cached in the row class. Each read unboxes the cell again and so
                    ' sees the latest value stored by any setter, Set...Null call or
                    ' RejectChanges.
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_089Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_089' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_089Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_090() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_090Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_090' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' ColumnChanging handlers on the table see the proposed value before it is stored
                ' and may replace it. What a later read returns can therefore differ from what was
                ' assigned here.
                Me(Me.tablecrmk_commande_2.mesure_erp_090Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_091() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_091Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_091' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_091Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_092() As Decimal
            Get
                Try 
                    ' A cell never assigned since the row was created holds the column's
                    ' DefaultValue. That is DBNull unless the column defines another default, so a
                    ' fresh row can reach this Catch without any Set...Null call.
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_092Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_092' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_092Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_093() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_093Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_093' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_093Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_094() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_094Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_094' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_094Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_095() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_095Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message is a fixed French literal, not a resource lookup, so it does not
                    ' change with the current culture.
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_095' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_095Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_096() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_096Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_096' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_096Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_097() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_097Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_097' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_097Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_098() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_098Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_098' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_098Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_099() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_099Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_099' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_099Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last typed property in this block. The Is...Null and Set...Null pairs that
        ''' follow are the companion API for detecting and storing the DBNull case these getters
        ''' reject.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_100() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_100Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_100' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_100Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull returns True only for DBNull, never for a stored 0. It looks at the row's default
        ''' version, so during an edit it already reflects a pending Set...Null before EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_001Null() As Boolean
            ' The column object comes from this row's own table. That avoids the ArgumentException
            ' IsNull raises for a column belonging to a different table.
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_001Column)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same value as DBNull.Value. If the column has AllowDBNull set to
        ''' False, this assignment throws NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_001Null()
            ' Traced through: after this line, Ismesure_erp_001Null returns True, and reading the
            ' column through the row indexer returns DBNull.Value, which a Decimal cast rejects.
            Me(Me.tablecrmk_commande_2.mesure_erp_001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_002Null() As Boolean
            ' Testing here costs less than letting a typed getter throw and catching the
            ' StrongTypingException. It also keeps ordinary null handling out of exception paths.
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_002Null()
            ' Storing DBNull is a normal write. It marks an unchanged attached row Modified and
            ' raises ColumnChanging and ColumnChanged with DBNull as the value.
            Me(Me.tablecrmk_commande_2.mesure_erp_002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_003Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_003Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_004Null() As Boolean
            ' As a worked sequence, Setmesure_erp_004Null makes this return True. A later
            ' assignment of 7D to the same column makes it return False again.
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_004Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_005Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_005Null()
            ' If RejectChanges is called on the row after this, the cell returns to its original
            ' value, which is itself DBNull if the row was loaded that way.
            Me(Me.tablecrmk_commande_2.mesure_erp_005Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_006Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_006Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_006Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_006Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_007Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_007Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_007Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_007Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_008Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_008Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_008Null()
            ' If the row is later written through a data adapter, a cell cleared here is sent to
            ' the database as a NULL parameter value.
            Me(Me.tablecrmk_commande_2.mesure_erp_008Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_009Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_009Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_009Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_009Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_010Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_010Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_010Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_010Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_011Null() As Boolean
            ' Each pair names its column in both methods. When adding a pair, both references must
            ' point at the same column object so that the test and the clear agree.
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_011Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_012Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_012Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_012Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_012Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_013Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_013Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_013Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_013Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_014Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_014Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_015Null() As Boolean
            ' IsNull does not throw for a null cell. That makes it the read to use on a column
            ' whose typed getter would fail.
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_015Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_015Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_016Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_016Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_016Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_016Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_017Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_017Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_017Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_017Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_018Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_018Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_018Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_018Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_019Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_019Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_019Null()
            ' Clearing a cell does not remove the column or change its type. A later ordinary
            ' assignment to it is accepted as usual.
            Me(Me.tablecrmk_commande_2.mesure_erp_019Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_020Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_020Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_020Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_020Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_021Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_021Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_021Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_021Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_022Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_022Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_022Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_022Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_023Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_023Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_023Null()
            ' Calling this twice in a row is harmless to the value: the cell simply holds DBNull
            ' again. The row still receives a second write through the indexer.
            Me(Me.tablecrmk_commande_2.mesure_erp_023Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_024Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_024Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_024Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_024Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_025Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_025Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_025Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_025Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_026Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_026Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_026Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_026Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_027Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_027Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_027Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_027Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_028Null() As Boolean
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_028Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmesure_erp_028Null()
            Me(Me.tablecrmk_commande_2.mesure_erp_028Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismesure_erp_029Null() As Boolean
            ' Same test as the other Is...Null methods, applied to mesure_erp_029's column object.
            ' Call it before any typed read of that column that might otherwise meet DBNull.
            Return Me.IsNull(Me.tablecrmk_commande_2.mesure_erp_029Column)
        End Function
        
    End Class
    
End Class
