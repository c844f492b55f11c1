Partial Public Class dscrmk_commande2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class crmk_commande_2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_040() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_040Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_040' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_040Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_041() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_041Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_041' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_041Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_042() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_042Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_042' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_042Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_043() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_043Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_043' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_043Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_044() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_044Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_044' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_044Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_045() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_045Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_045' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_045Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_046() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_046Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_046' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_046Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_047() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_047Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_047' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_047Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_048() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_048Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_048' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_048Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_049() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_049Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_049' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_049Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_050() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_050Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_050' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_050Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_051() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_051Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_051' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_051Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_052() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_052Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_052' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_052Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_053() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_053Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_053' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_053Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_054() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_054Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_054' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_054Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_055() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_055Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_055' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_055Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_056() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_056Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_056' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_056Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_057() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_057Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_057' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_057Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_058() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_058Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_058' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_058Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_059() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_059Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_059' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_059Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_060() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_060Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_060' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_060Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_061() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_061Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_061' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_061Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_062() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_062Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_062' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_062Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_063() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_063Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_063' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_063Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_064() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_064Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_064' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_064Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_065() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_065Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_065' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_065Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_066() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_066Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_066' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_066Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_067() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_067Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_067' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_067Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_068() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_068Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_068' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_068Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_069() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_069Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_069' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_069Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_070() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_070Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_070' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_070Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_071() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_071Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_071' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_071Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_072() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_072Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_072' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_072Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_073() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_073Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_073' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_073Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_074() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_074Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_074' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_074Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_075() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_075Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_075' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_075Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_076() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_076Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_076' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_076Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_077() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_077Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_077' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_077Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_078() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_078Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_078' dans la table 'crmk_commande_2' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_078Column) = value
            End Set
        End Property
        
    End Class
    
End Class
