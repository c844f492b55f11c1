''' <summary>
''' Description des champs des mémos à longueur fixe lus par Lit_Memo et ses dérivés.
''' </summary>
Module Memo

    ''' <summary>
    ''' Un champ d'une ligne de mémo : sa longueur en caractères, le nom et le type de la colonne de
    ''' la table de sortie, et blnFiltre pour la colonne de la clef (remplie avec la valeur du
    ''' filtre, sans prendre de caractères dans la ligne).
    ''' </summary>
    Public Structure Info_Memo
        Public Long_Champ As Short
        Public Nom_Champ As String
        Public Type_Champ As System.Type
        Public blnFiltre As Boolean
    End Structure

End Module
