''' <summary>
''' Holds one dossier detail block of a memo: header labels, addresses, contact and billing fields,
''' numeric quote values, and three repeating lists of elements, miscellaneous operations and times.
''' Each field carries index and separator attributes plus the name of a method in this class that
''' receives the field's text, so the field layout is declared on the fields rather than in code.
''' The scalar setters convert and store text, the Nb setters store counts that the Nombre_
''' properties expose to the repetition attributes, and the overloaded Set_ functions hand out or
''' insert list items by position. Reset empties every value and list so the object can be reused.
''' </summary>
Public Class Memo_Dossier_Detail
    Inherits Memo_Bloc

    ''' <summary>
    ''' The second index number rises through the fields from 1 to 43 in declaration order; the
    ''' first number is 1 except where several values share position 17.
    ''' </summary>
    <Attribut_Index(1, 1), Attribut_Propriete_Associee("SetNumVersion")> Dim m_Num_version As Integer
    <Attribut_Index(1, 2), Attribut_Propriete_Associee("SetLibDossier2")> Dim m_Lib_Dossier_2 As String
    <Attribut_Index(1, 3), Attribut_Propriete_Associee("SetLibDossier3")> Dim m_Lib_Dossier_3 As String
    <Attribut_Index(1, 4), Attribut_Propriete_Associee("SetLibDossier4")> Dim m_Lib_Dossier_4 As String
    <Attribut_Index(1, 5), Attribut_Propriete_Associee("SetLibDossier5")> Dim m_Lib_Dossier_5 As String
    <Attribut_Index(1, 6), Attribut_Propriete_Associee("SetLibDossier6")> Dim m_Lib_Dossier_6 As String
    <Attribut_Index(1, 7), Attribut_Propriete_Associee("SetAdresse1")> Dim m_Adresse_1 As String
    <Attribut_Index(1, 8), Attribut_Propriete_Associee("SetAdresse2")> Dim m_Adresse_2 As String
    <Attribut_Index(1, 9), Attribut_Propriete_Associee("SetAdresse3")> Dim m_Adresse_3 As String
    <Attribut_Index(1, 10), Attribut_Propriete_Associee("SetCodePostal")> Dim m_Code_Postal As String
    <Attribut_Index(1, 11), Attribut_Propriete_Associee("SetVille")> Dim m_Ville As String
    <Attribut_Index(1, 12), Attribut_Propriete_Associee("SetTelephone")> Dim m_Telephone As String
    <Attribut_Index(1, 13), Attribut_Propriete_Associee("SetTelecopie")> Dim m_Telecopie As String
    <Attribut_Index(1, 14), Attribut_Propriete_Associee("SetNomContact")> Dim m_NomContact As String
    <Attribut_Index(1, 15), Attribut_Propriete_Associee("SetCivilite")> Dim m_Civitlite As String
    ''' <summary>
    ''' SetVide ignores its argument, so the text at this position is accepted but never stored and
    ''' m_Vide1 keeps its default False; the same holds for every other field mapped to SetVide.
    ''' </summary>
    <Attribut_Index(1, 16), Attribut_Propriete_Associee("SetVide")> Dim m_Vide1 As Boolean
    ''' <summary>
    ''' These eight fields all sit at second index 17 with first index 1 to 8, and each carries the
    ''' comma separator attribute, grouping format, quantity, amounts, weight and commission under
    ''' one position.
    ''' </summary>
    <Attribut_Index(1, 17), Attribut_Separateur(Type_Champ_Separateur.Virgule), Attribut_Propriete_Associee("SetFormatFiniX")> Dim m_Format_Fini_X As Long
    <Attribut_Index(2, 17), Attribut_Separateur(Type_Champ_Separateur.Virgule), Attribut_Propriete_Associee("SetFormatFiniY")> Dim m_Format_Fini_Y As Long
    <Attribut_Index(3, 17), Attribut_Separateur(Type_Champ_Separateur.Virgule), Attribut_Propriete_Associee("SetQuantite")> Dim m_Quantite As Integer
    <Attribut_Index(4, 17), Attribut_Separateur(Type_Champ_Separateur.Virgule), Attribut_Propriete_Associee("SetMontantDevis")> Dim m_MontantDevis As Double
    <Attribut_Index(5, 17), Attribut_Separateur(Type_Champ_Separateur.Virgule), Attribut_Propriete_Associee("SetMontantMillePlus")> Dim m_MontantMillePlus As Double
    <Attribut_Index(6, 17), Attribut_Separateur(Type_Champ_Separateur.Virgule), Attribut_Propriete_Associee("SetPrixMille")> Dim m_PrixMille As Double
    <Attribut_Index(7, 17), Attribut_Separateur(Type_Champ_Separateur.Virgule), Attribut_Propriete_Associee("SetPoidsExemplaire")> Dim m_PoidsExemplaire As Double
    <Attribut_Index(8, 17), Attribut_Separateur(Type_Champ_Separateur.Virgule), Attribut_Propriete_Associee("SetTauxCommission")> Dim m_TauxCommission As Long
    <Attribut_Index(1, 18), Attribut_Propriete_Associee("SetCodeClientFact")> Dim m_CodeClientFact As String
    <Attribut_Index(1, 19), Attribut_Propriete_Associee("SetNomClientFact")> Dim m_NomClientFact As String
    <Attribut_Index(1, 20), Attribut_Propriete_Associee("SetAdresse1Fact")> Dim m_Adresse1Fact As String
    <Attribut_Index(1, 21), Attribut_Propriete_Associee("SetAdresse2Fact")> Dim m_Adresse2Fact As String
    <Attribut_Index(1, 22), Attribut_Propriete_Associee("SetAdresse3Fact")> Dim m_Adresse3Fact As String
    <Attribut_Index(1, 23), Attribut_Propriete_Associee("SetCodePostalFact")> Dim m_Code_PostalFact As String
    <Attribut_Index(1, 24), Attribut_Propriete_Associee("SetVilleFact")> Dim m_VilleFact As String
    <Attribut_Index(1, 25), Attribut_Propriete_Associee("SetCodeReglement")> Dim m_CodeReglement As String
    <Attribut_Index(1, 26), Attribut_Propriete_Associee("SetRefInterne")> Dim m_RefInterne As String
    <Attribut_Index(1, 27), Attribut_Propriete_Associee("SetRefClient")> Dim m_RefClient As String
    <Attribut_Index(1, 28), Attribut_Propriete_Associee("SetRefCommande")> Dim m_RefCommande As String
    <Attribut_Index(1, 29), Attribut_Propriete_Associee("SetVide")> Dim m_Vide2 As Boolean
    <Attribut_Index(1, 30), Attribut_Propriete_Associee("SetTelephoneContact")> Dim m_TelephoneContact As String
    <Attribut_Index(1, 31), Attribut_Propriete_Associee("SetTelecopieContact")> Dim m_TelecopieContact As String
    <Attribut_Index(1, 32), Attribut_Propriete_Associee("SetMailContact")> Dim m_MailContact As String
    <Attribut_Index(1, 33), Attribut_Propriete_Associee("SetVide")> Dim m_Vide3 As Boolean
    <Attribut_Index(1, 34), Attribut_Propriete_Associee("SetVide")> Dim m_Vide4 As Boolean
    ''' <summary>
    ''' Each repeating block follows the same three-field pattern: a marker mapped to SetVide, a
    ''' count, then the list (35 to 37, 38 to 40, 41 to 43).
    ''' </summary>
    <Attribut_Index(1, 35), Attribut_Propriete_Associee("SetVide")> Dim m_MarkElem As Boolean
    <Attribut_Index(1, 36), Attribut_Propriete_Associee("SetNbElement")> Dim m_NbElement As Integer
    ''' <summary>
    ''' Attribut_Condition_Repetition names the Nombre_Elements property, which returns the count
    ''' stored at position 36, and Attribut_Structure gives the item type that the Set_Elements
    ''' overloads return and insert.
    ''' </summary>
    <Attribut_Index(1, 37), Attribut_Bloc(Type_Bloc_Memo.Repetable), Attribut_Condition_Repetition("Nombre_Elements"), Attribut_Longueur(-1), Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne), Attribut_Propriete_Associee("Set_Elements"), Attribut_Separateur(Type_Champ_Separateur.Virgule), Attribut_Structure(GetType(Memo_Dossier_Element))> Dim m_Elements As New List(Of Memo_Dossier_Element)
    <Attribut_Index(1, 38), Attribut_Propriete_Associee("SetVide")> Dim m_MarkOpDiv As Boolean
    <Attribut_Index(1, 39), Attribut_Propriete_Associee("SetNbOpDiv")> Dim m_NbOpDiv As Integer
    <Attribut_Index(1, 40), Attribut_Bloc(Type_Bloc_Memo.Repetable), Attribut_Condition_Repetition("Nombre_OpeDiv"), Attribut_Longueur(-1), Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne), Attribut_Propriete_Associee("Set_OpeDiverses"), Attribut_Separateur(Type_Champ_Separateur.Virgule), Attribut_Structure(GetType(Memo_Dossier_Operations_Diverses))> Dim m_OpDiverses As New List(Of Memo_Dossier_Operations_Diverses)
    <Attribut_Index(1, 41), Attribut_Propriete_Associee("SetVide")> Dim m_MarkTemps As Boolean
    <Attribut_Index(1, 42), Attribut_Propriete_Associee("SetNbTemps")> Dim m_NbTemps As Integer
    <Attribut_Index(1, 43), Attribut_Bloc(Type_Bloc_Memo.Repetable), Attribut_Condition_Repetition("Nombre_Temps"), Attribut_Longueur(-1), Attribut_Type_Champ(Type_Champ_Memo.Multi_Ligne), Attribut_Propriete_Associee("Set_Temps"), Attribut_Separateur(Type_Champ_Separateur.Virgule), Attribut_Structure(GetType(Memo_Dossier_Temps))> Dim m_Temps As New List(Of Memo_Dossier_Temps)

    ''' <summary>
    ''' Deliberately empty so that marker and filler positions have a target method; nothing is
    ''' kept.
    ''' </summary>
    Public Sub SetVide(ByVal p_Val As String)

    End Sub
    ''' <summary>
    ''' CInt runs first, so text that is not a number throws before the inherited Numero_Version is
    ''' touched; on success the raw text, not the converted Integer, goes to Numero_Version.
    ''' </summary>
    Public Sub SetNumVersion(ByVal p_Val As String)
        m_Num_version = CInt(p_Val)
        Numero_Version = p_Val

    End Sub
    ''' <summary>
    ''' This and the other text setters store the value unchanged, an empty string included, with no
    ''' trimming or checking.
    ''' </summary>
    Public Sub SetLibDossier2(ByVal p_Val As String)
        m_Lib_Dossier_2 = p_Val
    End Sub
    Public Sub SetLibDossier3(ByVal p_Val As String)
        m_Lib_Dossier_3 = p_Val
    End Sub
    Public Sub SetLibDossier4(ByVal p_Val As String)
        m_Lib_Dossier_4 = p_Val
    End Sub
    Public Sub SetLibDossier5(ByVal p_Val As String)
        m_Lib_Dossier_5 = p_Val
    End Sub
    Public Sub SetLibDossier6(ByVal p_Val As String)
        m_Lib_Dossier_6 = p_Val
    End Sub
    Public Sub SetAdresse1(ByVal p_Val As String)
        m_Adresse_1 = p_Val
    End Sub
    Public Sub SetAdresse2(ByVal p_Val As String)
        m_Adresse_2 = p_Val
    End Sub
    Public Sub SetAdresse3(ByVal p_Val As String)
        m_Adresse_3 = p_Val
    End Sub
    Public Sub SetCodePostal(ByVal p_Val As String)
        m_Code_Postal = p_Val
    End Sub
    Public Sub SetVille(ByVal p_Val As String)
        m_Ville = p_Val
    End Sub
    Public Sub SetTelephone(ByVal p_Val As String)
        m_Telephone = p_Val
    End Sub
    Public Sub SetTelecopie(ByVal p_Val As String)
        m_Telecopie = p_Val
    End Sub
    Public Sub SetNomContact(ByVal p_Val As String)
        m_NomContact = p_Val
    End Sub
    Public Sub SetCivilite(ByVal p_Val As String)
        m_Civitlite = p_Val
    End Sub
    ''' <summary>
    ''' CLng throws an InvalidCastException on text that is not numeric, an empty string included,
    ''' so a bad value here stops the read instead of defaulting to 0.
    ''' </summary>
    Public Sub SetFormatFiniX(ByVal p_Val As String)
        m_Format_Fini_X = CLng(p_Val)
    End Sub
    Public Sub SetFormatFiniY(ByVal p_Val As String)
        m_Format_Fini_Y = CLng(p_Val)
    End Sub
    ''' <summary>
    ''' CInt behaves the same as CLng above and also throws an OverflowException above
    ''' Integer.MaxValue.
    ''' </summary>
    Public Sub SetQuantite(ByVal p_Val As String)
        m_Quantite = CInt(p_Val)
    End Sub
    ''' <summary>
    ''' TryParse sets the field to 0 when parsing fails and its False result is ignored, so bad text
    ''' silently gives 0. Parsing follows the current culture and allows thousands separators: where
    ''' the comma separates thousands, "12,5" becomes 125.
    ''' </summary>
    Public Sub SetMontantDevis(ByVal p_Val As String)
        Double.TryParse(p_Val, m_MontantDevis)
    End Sub
    Public Sub SetMontantMillePlus(ByVal p_Val As String)
        Double.TryParse(p_Val, m_MontantMillePlus)
    End Sub
    Public Sub SetPrixMille(ByVal p_Val As String)
        Double.TryParse(p_Val, m_PrixMille)
    End Sub
    Public Sub SetPoidsExemplaire(ByVal p_Val As String)
        Double.TryParse(p_Val, m_PoidsExemplaire)
    End Sub
    Public Sub SetTauxCommission(ByVal p_Val As String)
        ' Integer parsing accepts no decimal point, so "12.5" fails and leaves the rate at 0.
        Long.TryParse(p_Val, m_TauxCommission)
    End Sub
    ''' <summary>
    ''' Billing fields from here to SetVilleFact are plain text copies like the address setters
    ''' above.
    ''' </summary>
    Public Sub SetCodeClientFact(ByVal p_Val As String)
        m_CodeClientFact = p_Val
    End Sub
    Public Sub SetNomClientFact(ByVal p_Val As String)
        m_NomClientFact = p_Val
    End Sub
    Public Sub SetAdresse1Fact(ByVal p_Val As String)
        m_Adresse1Fact = p_Val
    End Sub
    Public Sub SetAdresse2Fact(ByVal p_Val As String)
        m_Adresse2Fact = p_Val
    End Sub
    Public Sub SetAdresse3Fact(ByVal p_Val As String)
        m_Adresse3Fact = p_Val
    End Sub
    Public Sub SetCodePostalFact(ByVal p_Val As String)
        m_Code_PostalFact = p_Val
    End Sub
    Public Sub SetVilleFact(ByVal p_Val As String)
        m_VilleFact = p_Val
    End Sub
    Public Sub SetCodeReglement(ByVal p_Val As String)
        m_CodeReglement = p_Val
    End Sub
    Public Sub SetRefInterne(ByVal p_Val As String)
        m_RefInterne = p_Val
    End Sub
    Public Sub SetRefClient(ByVal p_Val As String)
        m_RefClient = p_Val
    End Sub
    Public Sub SetRefCommande(ByVal p_Val As String)
        m_RefCommande = p_Val
    End Sub
    Public Sub SetTelephoneContact(ByVal p_Val As String)
        m_TelephoneContact = p_Val
    End Sub
    Public Sub SetTelecopieContact(ByVal p_Val As String)
        m_TelecopieContact = p_Val
    End Sub
    Public Sub SetMailContact(ByVal p_Val As String)
        m_MailContact = p_Val
    End Sub
    ''' <summary>
    ''' Stores the declared element count; bad text gives 0. The value is kept apart from m_Elements
    ''' and is never checked against the list's real Count.
    ''' </summary>
    Public Sub SetNbElement(ByVal p_Val As String)
        Integer.TryParse(p_Val, m_NbElement)
    End Sub
    ''' <summary>
    ''' An empty index returns a new, unattached element for the caller to fill; otherwise returns
    ''' the stored item at that position. With two items, "1" returns the second, while "2" throws
    ''' ArgumentOutOfRangeException and non-numeric text throws FormatException.
    ''' </summary>
    Public Function Set_Elements(ByVal s As String) As Memo_Dossier_Element
        If s = "" Then
            Return New Memo_Dossier_Element
        Else
            Return m_Elements.Item(Integer.Parse(s))
        End If
    End Function
    ''' <summary>
    ''' Inserts at the parsed position, shifting later items up; the position may equal Count, which
    ''' appends, so items read in order 0, 1, 2 land in that order. An empty index stores nothing.
    ''' The return value is always Nothing.
    ''' </summary>
    Public Function Set_Elements(ByVal s As String, ByVal m As Memo_Dossier_Element) As Memo_Dossier_Element
        If s <> "" Then
            m_Elements.Insert(Integer.Parse(s), m)
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Same as the overload above for a block typed only as Memo_Bloc; the list insert converts it
    ''' to Memo_Dossier_Element at run time, so any other block type raises an InvalidCastException.
    ''' A caller holding a Memo_Dossier_Element gets the more specific overload.
    ''' </summary>
    Public Function Set_Elements(ByVal s As String, ByVal m As Memo_Bloc) As Memo_Dossier_Element
        If s <> "" Then
            m_Elements.Insert(Integer.Parse(s), m)
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Same rule as SetNbElement, for the miscellaneous operations count.
    ''' </summary>
    Public Sub SetNbOpDiv(ByVal p_Val As String)
        Integer.TryParse(p_Val, m_NbOpDiv)
    End Sub
    ''' <summary>
    ''' Same lookup rules as Set_Elements, over m_OpDiverses.
    ''' </summary>
    Public Function Set_OpeDiverses(ByVal s As String) As Memo_Dossier_Operations_Diverses
        If s = "" Then
            Return New Memo_Dossier_Operations_Diverses
        Else
            Return m_OpDiverses.Item(Integer.Parse(s))
        End If
    End Function
    ''' <summary>
    ''' Same insert rules as the Set_Elements pair, over m_OpDiverses.
    ''' </summary>
    Public Function Set_OpeDiverses(ByVal s As String, ByVal m As Memo_Dossier_Operations_Diverses) As Memo_Dossier_Operations_Diverses
        If s <> "" Then
            m_OpDiverses.Insert(Integer.Parse(s), m)
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' The Memo_Bloc must actually be a Memo_Dossier_Operations_Diverses for the conversion to
    ''' succeed.
    ''' </summary>
    Public Function Set_OpeDiverses(ByVal s As String, ByVal m As Memo_Bloc) As Memo_Dossier_Operations_Diverses
        If s <> "" Then
            m_OpDiverses.Insert(Integer.Parse(s), m)
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Same rule as SetNbElement, for the times count.
    ''' </summary>
    Public Sub SetNbTemps(ByVal p_Val As String)
        Integer.TryParse(p_Val, m_NbTemps)
    End Sub
    ''' <summary>
    ''' Same lookup and insert rules as Set_Elements, over m_Temps, for this overload and the two
    ''' that follow.
    ''' </summary>
    Public Function Set_Temps(ByVal s As String) As Memo_Dossier_Temps
        If s = "" Then
            Return New Memo_Dossier_Temps
        Else
            Return m_Temps.Item(Integer.Parse(s))
        End If
    End Function
    Public Function Set_Temps(ByVal s As String, ByVal m As Memo_Dossier_Temps) As Memo_Dossier_Temps
        If s <> "" Then
            m_Temps.Insert(Integer.Parse(s), m)
        End If
        Return Nothing
    End Function
    Public Function Set_Temps(ByVal s As String, ByVal m As Memo_Bloc) As Memo_Dossier_Temps
        If s <> "" Then
            m_Temps.Insert(Integer.Parse(s), m)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' These three properties are the names given in Attribut_Condition_Repetition and return the
    ''' stored counts, which may differ from the lists' sizes.
    ''' </summary>
    ReadOnly Property Nombre_OpeDiv() As Integer
        Get
            Return m_NbOpDiv
        End Get
    End Property
    ReadOnly Property Nombre_Temps() As Integer
        Get
            Return m_NbTemps
        End Get
    End Property
    ReadOnly Property Nombre_Elements() As Integer
        Get
            Return m_NbElement
        End Get
    End Property
    ''' <summary>
    ''' Sets text to "" and numbers to 0, not to Nothing. The marker and filler Booleans are left as
    ''' they are, since no method here assigns them.
    ''' </summary>
    Public Overrides Sub Reset()
        ' The base block is reset first, before this class's own fields.
        MyBase.Reset()
        m_Adresse_1 = ""
        m_Adresse_2 = ""
        m_Adresse_3 = ""
        m_Adresse1Fact = ""
        m_Adresse2Fact = ""
        m_Adresse3Fact = ""
        m_Civitlite = ""
        m_Code_Postal = ""
        m_Code_PostalFact = ""
        m_CodeClientFact = ""
        m_CodeReglement = ""
        ' Clear empties the old list in place, so any other holder of that list sees it empty too;
        ' the new list then gives this object a fresh one. The same pair is used for m_OpDiverses
        ' and m_Temps.
        m_Elements.Clear()
        m_Elements = New List(Of Memo_Dossier_Element)
        m_Format_Fini_X = 0
        m_Format_Fini_Y = 0
        m_Lib_Dossier_2 = ""
        m_Lib_Dossier_3 = ""
        m_Lib_Dossier_4 = ""
        m_Lib_Dossier_5 = ""
        m_Lib_Dossier_6 = ""
        m_MailContact = ""
        m_MontantDevis = 0
        m_MontantMillePlus = 0
        m_NbElement = 0
        m_NbOpDiv = 0
        m_NbTemps = 0
        m_NomClientFact = ""
        m_NomContact = ""
        m_Num_version = 0
        m_OpDiverses.Clear()
        m_OpDiverses = New List(Of Memo_Dossier_Operations_Diverses)
        m_PoidsExemplaire = 0
        m_PrixMille = 0
        m_Quantite = 0
        m_RefClient = ""
        m_RefCommande = ""
        m_RefInterne = ""
        m_TauxCommission = 0
        m_Telecopie = ""
        m_TelecopieContact = ""
        m_Telephone = ""
        m_TelephoneContact = ""
        m_Temps.Clear()
        m_Temps = New List(Of Memo_Dossier_Temps)
        m_Ville = ""
        m_VilleFact = ""
    End Sub
End Class
