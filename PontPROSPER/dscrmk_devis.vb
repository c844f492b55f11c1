Partial Class dscrmk_devis
End Class
