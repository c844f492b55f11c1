' Extends the dsFacture typed rows so that an invoice row loads its body lines and its per-quote
' quantities only when they are first asked for. Each getter reads the related data once through a
' reader object, using the invoice's memo field and invoice number. It copies the resulting rows
' into the child table of a named relation, then returns that relation's child rows as a typed
' array.
Option Strict On
Option Explicit On 

Partial Public Class dsFacture
    Partial Public Class Memo_corpsRow
        Dim m_Lit_Memo_Montant As Lit_Facture_Montant_Regroupes
        Dim m_Memo_Montant_Lu As Boolean
    End Class
    Partial Public Class FACTURESRow
        Overloads Function GetMemo_corps() As Memo_corpsRow()
            Dim drMemo_corps As Memo_corpsRow()
            ' The flag limits the read to the first call for this row; later calls reuse rows
            ' already in the child table instead of importing duplicates.
            If Not m_Memo_Corps_Lu Then
                m_Lit_Memo_Corps = New Lit_Facture_Corps
                m_Lit_Memo_Corps.Lecture_Direct(Me.CORPS, True, Me.NUMERO_DE_FACTURE)
                Dim drW As DataRow
                For Each drW In m_Lit_Memo_Corps.datSortie.Rows
                    ' ImportRow copies each row into the child table; GetChildRows below returns
                    ' it only if its key columns match this invoice.
                    Me.Table.ChildRelations("FACTURES_Corps").ChildTable.ImportRow(drW)
                Next
                m_Memo_Corps_Lu = True
            End If

            drMemo_corps = CType(MyBase.GetChildRows(Me.Table.ChildRelations("FACTURES_Corps")), Memo_corpsRow())
            Return drMemo_corps
        End Function
        Overloads Function GetMemo_Qte_Devis() As Quantites_Par_DevisRow()
            Dim drMemo_Qte_Devis As Quantites_Par_DevisRow()
            ' Same one-time load as the body lines, driven by the quantities-per-quote memo and
            ' its own flag.
            If Not m_Memo_Qte_Devis_Lu Then
                m_Lit_Memo_Qte_Devis = New Lit_Facture_Qte_Par_Devis
                m_Lit_Memo_Qte_Devis.Lecture_Direct(Me.QUANTITES_PAR_DEVIS, True, Me.NUMERO_DE_FACTURE)
                Dim drW As DataRow
                For Each drW In m_Lit_Memo_Qte_Devis.datSortie.Rows
                    Me.Table.ChildRelations("FACTURES_Qte_Devis").ChildTable.ImportRow(drW)
                Next
                m_Memo_Qte_Devis_Lu = True
            End If
            drMemo_Qte_Devis = CType(MyBase.GetChildRows(Me.Table.ChildRelations("FACTURES_Qte_Devis")), Quantites_Par_DevisRow())
            Return drMemo_Qte_Devis
        End Function
    End Class
End Class
