Partial Public Class dscrmk_commande2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class crmk_commande_2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_001() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_001Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_001' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_002() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_002Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_002' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_003() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_003Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_003' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_004() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_004Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_004' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_005() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_005Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_005' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_006() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_006Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_006' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_007() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_007Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_007' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_008() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_008Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_008' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_009() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_009Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_009' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_010() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_010Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_010' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_011() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_011Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_011' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_012() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_012Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_012' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_013() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_013Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_013' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_014() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_014Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_014' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_015() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_015Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_015' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_016() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_016Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_016' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_017() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_017Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_017' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_018() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_018Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_018' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_019() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_019Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_019' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_020() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_020Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_020' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_021() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_021Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_021' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_021Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_022() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_022Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_022' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_022Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_023() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_023Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_023' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_023Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_024() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_024Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_024' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_024Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_025() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_025Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_025' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_025Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_026() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_026Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_026' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_026Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_027() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_027Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_027' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_027Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_028() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_028Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_028' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_028Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_029() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_029Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_029' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_029Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_030() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_030Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_030' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_030Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_031() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_031Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_031' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_031Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_032() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_032Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_032' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_032Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_033() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_033Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_033' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_033Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_034() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_034Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_034' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_034Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_035() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_035Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_035' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_035Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_036() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_036Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_036' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_036Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_037() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_037Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_037' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_037Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_038() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_038Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_038' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_038Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mesure_erp_039() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecrmk_commande_2.mesure_erp_039Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mesure_erp_039' dans la table 'crmk_commande_2' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecrmk_commande_2.mesure_erp_039Column) = value
            End Set
        End Property
        
    End Class
    
End Class
