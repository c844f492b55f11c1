Namespace Calrevo.Data

    ''' <summary>
    ''' Type SQL d'un paramètre de sélection ou de clé (AddSelectParameter, AddWhereParameter).
    ''' </summary>
    Public Enum eDataType
        ''' <summary>Chaîne Unicode (nvarchar).</summary>
        eString
        ''' <summary>Chaîne non Unicode (varchar), pour une colonne varchar.</summary>
        varchar
    End Enum

End Namespace
