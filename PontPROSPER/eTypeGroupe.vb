''' <summary>
''' Type d'un regroupement de prix de revient (colonne TYPE de REGROUP_PR_LIEN). Les valeurs suivent
''' le premier caractère du code de regroupement des synthèses du devis : 1 matière et opérations,
''' 2 section (temps de fabrication), 3 fournisseur (sous-traitance).
''' </summary>
Public Enum eTypeGroupe
    operSB = 1
    Section = 2
    Fournisseur = 3
End Enum
