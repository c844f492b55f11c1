''' <summary>
''' Holds one record of about a hundred values on top of the Memo_Bloc base, grouped into paper,
''' imposition, printing, folding, typography and varnish blocks, with Boolean spacer fields between
''' the groups. Each private field carries an Attribut_Propriete_Associee naming a public Sub of
''' this class that takes one String, and an Attribut_Index whose first argument is always 1 and
''' whose second runs from 1 to 109 without gaps, in declaration order. The class declares these
''' pairs but never reads them itself. Values arrive either as raw strings through the Set* subs or
''' through the properties in the Accesseurs region. Both routes write the same fields, so whichever
''' runs last wins. The three numeric fields are parsed leniently by their subs but converted
''' strictly by their properties.
''' </summary>
Public Class Memo_Dossier_Element
    Inherits Memo_Bloc

    ''' <summary>
    ''' Opens the index sequence at (1, 1). The paired Sub is named by a plain string the compiler
    ''' does not check, so renaming SetLibelle means editing this attribute too, or the name no
    ''' longer matches any Sub of the class.
    ''' </summary>
    <Attribut_Propriete_Associee("SetLibelle"), Attribut_Index(1, 1)> Private m_Libelle As String

    ''' <summary>
    ''' Opens the paper group at index 2. It is paired with SetVide, which discards its argument,
    ''' and nothing else in the class assigns it or exposes it through a property, so it stays False
    ''' for the object's whole life.
    ''' </summary>
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 2)> Private m_MarkFabPap As Boolean
    ''' <summary>
    ''' Paper fields take indices 3 to 19. Each is paired with the Sub carrying its own name, and
    ''' all but three are kept exactly as the text that was passed in.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFabPapMagasin"), Attribut_Index(1, 3)> Private m_FabPapMagasin As String
    <Attribut_Propriete_Associee("SetFabPapGrammage"), Attribut_Index(1, 4)> Private m_FabPapGrammage As String
    <Attribut_Propriete_Associee("SetFabPapFormat_X"), Attribut_Index(1, 5)> Private m_FabPapFormat_X As String
    <Attribut_Propriete_Associee("SetFabPapFormat_Y"), Attribut_Index(1, 6)> Private m_FabPapFormat_Y As String
    <Attribut_Propriete_Associee("SetFabPapDesignation"), Attribut_Index(1, 7)> Private m_FabPapDesignation As String
    <Attribut_Propriete_Associee("SetFabPapCouleur"), Attribut_Index(1, 8)> Private m_FabPapCouleur As String
    <Attribut_Propriete_Associee("SetFabPapRefente"), Attribut_Index(1, 9)> Private m_FabPapRefente As String
    <Attribut_Propriete_Associee("SetFabPapFournit"), Attribut_Index(1, 10)> Private m_FabPapFournit As String
    ''' <summary>
    ''' Stored as Integer rather than text, so its Sub parses the input and its property converts in
    ''' both directions.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFabPapQteInitialFeuille"), Attribut_Index(1, 11)> Private m_FabPapQteInitialFeuille As Integer
    ''' <summary>
    ''' Double field, filled through Double.TryParse in its Sub, so the decimal separator accepted
    ''' depends on the current culture.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFabPapPrixMilleFeuille"), Attribut_Index(1, 12)> Private m_FabPapPrixMilleFeuille As Double
    ''' <summary>
    ''' Same Double handling as the price field above: culture-dependent parsing, and 0 when parsing
    ''' fails.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFabPapKg"), Attribut_Index(1, 13)> Private m_FabPapKg As Double
    <Attribut_Propriete_Associee("SetFabPapCodeFournisseur"), Attribut_Index(1, 14)> Private m_FabPapCodeFournisseur As String
    ''' <summary>
    ''' These four short-named fields, like the rest of the paper text fields, receive no trimming
    ''' or validation.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFabPapFa"), Attribut_Index(1, 15)> Private m_FabPapFa As String
    <Attribut_Propriete_Associee("SetFabPapSt"), Attribut_Index(1, 16)> Private m_FabPapSt As String
    <Attribut_Propriete_Associee("SetFabPapCd"), Attribut_Index(1, 17)> Private m_FabPapCd As String
    <Attribut_Propriete_Associee("SetFabPapFoCl"), Attribut_Index(1, 18)> Private m_FabPapFoCl As String
    <Attribut_Propriete_Associee("SetFabPapDate"), Attribut_Index(1, 19)> Private m_FabPapDate As String

    ''' <summary>
    ''' Spacer slots 20 to 25, all paired with SetVide. Because the numbering has no gaps, a field
    ''' inserted anywhere in this class either reuses a number or pushes every later index up by
    ''' one.
    ''' </summary>
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 20)> Private m_Vide1 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 21)> Private m_Vide2 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 22)> Private m_Vide3 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 23)> Private m_Vide4 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 24)> Private m_Vide5 As Boolean
    ''' <summary>
    ''' Last spacer before the imposition group. Like m_MarkFabPap, it is never assigned and has no
    ''' property, so it stays False.
    ''' </summary>
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 25)> Private m_MarkImpos As Boolean

    ''' <summary>
    ''' Imposition fields take indices 26 to 35. The X/Y sizes are kept as text, so nothing checks
    ''' that they are numeric or that each X has a matching Y.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFabImpoX"), Attribut_Index(1, 26)> Private m_FabImpoX As String
    <Attribut_Propriete_Associee("SetFabImpoY"), Attribut_Index(1, 27)> Private m_FabImpoY As String
    <Attribut_Propriete_Associee("SetFabImpoSens"), Attribut_Index(1, 28)> Private m_FabImpoSens As String
    <Attribut_Propriete_Associee("SetFabImpoBascule"), Attribut_Index(1, 29)> Private m_FabImpoBascule As String
    <Attribut_Propriete_Associee("SetFabImpoFormatPoseX"), Attribut_Index(1, 30)> Private m_FabImpoFormatPoseX As String
    <Attribut_Propriete_Associee("SetFabImpoFormatPoseY"), Attribut_Index(1, 31)> Private m_FabImpoFormatPoseY As String
    <Attribut_Propriete_Associee("SetFabImpoFormatImposX"), Attribut_Index(1, 32)> Private m_FabImpoFormatImposX As String
    <Attribut_Propriete_Associee("SetFabImpoFormatImposY"), Attribut_Index(1, 33)> Private m_FabImpoFormatImposY As String
    <Attribut_Propriete_Associee("SetFabImpoFormatTirageX"), Attribut_Index(1, 34)> Private m_FabImpoFormatTirageX As String
    <Attribut_Propriete_Associee("SetFabImpoFormatTirageY"), Attribut_Index(1, 35)> Private m_FabImpoFormatTirageY As String

    ''' <summary>
    ''' Spacer slots 36 to 40, followed by m_MarkImpress at 41, which ends the run; all of them stay
    ''' False.
    ''' </summary>
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 36)> Private m_Vide6 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 37)> Private m_Vide7 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 38)> Private m_Vide8 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 39)> Private m_Vide9 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 40)> Private m_Vide10 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 41)> Private m_MarkImpress As Boolean
    ''' <summary>
    ''' Printing fields take indices 42 to 58. Plate counts and quantities here are text, unlike the
    ''' paper quantity, so a value such as "abc" is stored unchanged.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFabImpresImpoX"), Attribut_Index(1, 42)> Private m_FabImpresImpoX As String
    <Attribut_Propriete_Associee("SetFabImpresImpoY"), Attribut_Index(1, 43)> Private m_FabImpresImpoY As String
    <Attribut_Propriete_Associee("SetFabImpresBascule"), Attribut_Index(1, 44)> Private m_FabImpresBascule As String
    <Attribut_Propriete_Associee("SetFabImpresNbPlaques"), Attribut_Index(1, 45)> Private m_FabImpresNbPlaques As String
    <Attribut_Propriete_Associee("SetFabImpresNbChangePlaques"), Attribut_Index(1, 46)> Private m_FabImpresNbChangePlaques As String
    <Attribut_Propriete_Associee("SetFabImpresCouleurRecto"), Attribut_Index(1, 47)> Private m_FabImpresCouleurRecto As String
    <Attribut_Propriete_Associee("SetFabImpresCouleurVerso"), Attribut_Index(1, 48)> Private m_FabImpresCouleurVerso As String
    <Attribut_Propriete_Associee("SetFabImpresQuadri"), Attribut_Index(1, 49)> Private m_FabImpresQuadri As String
    <Attribut_Propriete_Associee("SetFabImpresPMS"), Attribut_Index(1, 50)> Private m_FabImpresPMS As String
    <Attribut_Propriete_Associee("SetFabImpresNumPMS"), Attribut_Index(1, 51)> Private m_FabImpresNumPMS As String
    ''' <summary>
    ''' Machine 1 uses indices 52 to 54 and machine 2 uses 55 to 57. Both follow the same section,
    ''' pass count and quantity order, so a third machine would have to shift every index after 57.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFabImpresSectionMachine1"), Attribut_Index(1, 52)> Private m_FabImpresSectionMachine1 As String
    <Attribut_Propriete_Associee("SetFabImpresNbPasseMachine1"), Attribut_Index(1, 53)> Private m_FabImpresNbPasseMachine1 As String
    <Attribut_Propriete_Associee("SetFabImpresQteMachine1"), Attribut_Index(1, 54)> Private m_FabImpresQteMachine1 As String
    <Attribut_Propriete_Associee("SetFabImpresSectionMachine2"), Attribut_Index(1, 55)> Private m_FabImpresSectionMachine2 As String
    <Attribut_Propriete_Associee("SetFabImpresNbPasseMachine2"), Attribut_Index(1, 56)> Private m_FabImpresNbPasseMachine2 As String
    <Attribut_Propriete_Associee("SetFabImpresQteMachine2"), Attribut_Index(1, 57)> Private m_FabImpresQteMachine2 As String
    <Attribut_Propriete_Associee("SetFabImpresAccessoires"), Attribut_Index(1, 58)> Private m_FabImpresAccessoires As String

    ''' <summary>
    ''' Spacer slots 59 to 63. m_Vide33 sits at index 63 between m_Vide14 and m_MarkPliage, so the
    ''' digits in these names do not follow the index order; rely on Attribut_Index, not on the
    ''' suffix.
    ''' </summary>
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 59)> Private m_Vide11 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 60)> Private m_Vide12 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 61)> Private m_Vide13 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 62)> Private m_Vide14 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 63)> Private m_Vide33 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 64)> Private m_MarkPliage As Boolean
    ''' <summary>
    ''' Folding fields take indices 65 to 72. They are all text, including the subcontractor price,
    ''' so no number format is enforced.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFabPliNbVolets"), Attribut_Index(1, 65)> Private m_FabPliNbVolets As String
    <Attribut_Propriete_Associee("SetFabPliTypePli"), Attribut_Index(1, 66)> Private m_FabPliTypePli As String
    <Attribut_Propriete_Associee("SetFabPliNbPoses"), Attribut_Index(1, 67)> Private m_FabPliNbPoses As String
    <Attribut_Propriete_Associee("SetFabPliSection"), Attribut_Index(1, 68)> Private m_FabPliSection As String
    <Attribut_Propriete_Associee("SetFabPliQteRoule"), Attribut_Index(1, 69)> Private m_FabPliQteRoule As String
    <Attribut_Propriete_Associee("SetFabPliSousTraitant"), Attribut_Index(1, 70)> Private m_FabPliSousTraitant As String
    <Attribut_Propriete_Associee("SetFabPliNumBonSousTraitant"), Attribut_Index(1, 71)> Private m_FabPliNumBonSousTraitant As String
    <Attribut_Propriete_Associee("SetFabPliPrixSousTraitant"), Attribut_Index(1, 72)> Private m_FabPliPrixSousTraitant As String

    ''' <summary>
    ''' Eight spacers from 73 to 80, then m_MarkTypo at 81; SetVide leaves every one of them False.
    ''' </summary>
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 73)> Private m_Vide15 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 74)> Private m_Vide16 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 75)> Private m_Vide17 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 76)> Private m_Vide18 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 77)> Private m_Vide19 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 78)> Private m_Vide20 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 79)> Private m_Vide21 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 80)> Private m_Vide22 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 81)> Private m_MarkTypo As Boolean
    ''' <summary>
    ''' Typography fields take indices 82 to 91. The spelling "Perofration" is shared by the
    ''' attribute string, the Sub and the property, and all three must change together.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFabTypoPerofration"), Attribut_Index(1, 82)> Private m_FabTypoPerofration As String
    <Attribut_Propriete_Associee("SetFabTypoDecoupe"), Attribut_Index(1, 83)> Private m_FabTypoDecoupe As String
    <Attribut_Propriete_Associee("SetFabTypoRainage"), Attribut_Index(1, 84)> Private m_FabTypoRainage As String
    <Attribut_Propriete_Associee("SetFabTypoNumerotation"), Attribut_Index(1, 85)> Private m_FabTypoNumerotation As String
    <Attribut_Propriete_Associee("SetFabTypoSection"), Attribut_Index(1, 86)> Private m_FabTypoSection As String
    <Attribut_Propriete_Associee("SetFabTypoCommande"), Attribut_Index(1, 87)> Private m_FabTypoCommande As String
    <Attribut_Propriete_Associee("SetFabTypoQuantite"), Attribut_Index(1, 88)> Private m_FabTypoQuantite As String
    <Attribut_Propriete_Associee("SetFabTypoSectionSousTraitant"), Attribut_Index(1, 89)> Private m_FabTypoSectionSousTraitant As String
    <Attribut_Propriete_Associee("SetFabTypoNumBonSousTraitant"), Attribut_Index(1, 90)> Private m_FabTypoNumBonSousTraitant As String
    <Attribut_Propriete_Associee("SetFabTypoPrixSousTraitant"), Attribut_Index(1, 91)> Private m_FabTypoPrixSousTraitant As String

    ''' <summary>
    ''' Spacer slots 92 to 96, with m_MarkVernis at 97 ending the run.
    ''' </summary>
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 92)> Private m_Vide23 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 93)> Private m_Vide24 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 94)> Private m_Vide25 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 95)> Private m_Vide26 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 96)> Private m_Vide27 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 97)> Private m_MarkVernis As Boolean
    ''' <summary>
    ''' Varnish fields take indices 98 to 104. Here the subcontractor is spelled "Soustraitant" with
    ''' a lower-case t, unlike the other groups, and that exact spelling is what the attribute
    ''' points at.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFabVernisDesignation"), Attribut_Index(1, 98)> Private m_FabVernisDesignation As String
    <Attribut_Propriete_Associee("SetFabVernisSection"), Attribut_Index(1, 99)> Private m_FabVernisSection As String
    <Attribut_Propriete_Associee("SetFabVernisPoses"), Attribut_Index(1, 100)> Private m_FabVernisPoses As String
    <Attribut_Propriete_Associee("SetFabVernisQuantite"), Attribut_Index(1, 101)> Private m_FabVernisQuantite As String
    <Attribut_Propriete_Associee("SetFabVernisSoustraitant"), Attribut_Index(1, 102)> Private m_FabVernisSoustraitant As String
    <Attribut_Propriete_Associee("SetFabVernisNumBonSousTraitant"), Attribut_Index(1, 103)> Private m_FabVernisNumBonSousTraitant As String
    <Attribut_Propriete_Associee("SetFabVernisPrixSousTraitant"), Attribut_Index(1, 104)> Private m_FabVernisPrixSousTraitant As String


    ''' <summary>
    ''' Trailing spacers at 105 to 109 close the sequence. 109 is the highest index, so a new field
    ''' appended after this point would take (1, 110).
    ''' </summary>
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 105)> Private m_Vide28 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 106)> Private m_Vide29 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 107)> Private m_Vide30 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 108)> Private m_Vide31 As Boolean
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 109)> Private m_Vide32 As Boolean


    ''' <summary>
    ''' Only delegates to Memo_Bloc. Every field therefore starts at its type default: String fields
    ''' are Nothing rather than an empty string, Booleans are False, and the numeric fields are 0
    ''' until something assigns them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

    End Sub

    ''' <summary>
    ''' The body is empty, so the argument is dropped. This gives every spacer and Mark field a
    ''' paired Sub with the same one-String signature as the real setters while leaving the field
    ''' untouched.
    ''' </summary>
    Public Sub SetVide(ByVal p_Val As String)
    End Sub
    ''' <summary>
    ''' Stores the argument as-is, Nothing included. Writes the same field as the Libelle property,
    ''' so the later of the two calls decides the value.
    ''' </summary>
    Public Sub SetLibelle(ByVal p_Val As String)
        m_Libelle = p_Val
    End Sub

    ''' <summary>
    ''' The paper text setters copy the string unchanged. An empty string is stored as "", which
    ''' differs from the Nothing the field holds before any call.
    ''' </summary>
    Public Sub SetFabPapMagasin(ByVal p_Val As String)
        m_FabPapMagasin = p_Val
    End Sub
    Public Sub SetFabPapGrammage(ByVal p_Val As String)
        m_FabPapGrammage = p_Val
    End Sub
    Public Sub SetFabPapFormat_X(ByVal p_Val As String)
        m_FabPapFormat_X = p_Val
    End Sub
    Public Sub SetFabPapFormat_Y(ByVal p_Val As String)
        m_FabPapFormat_Y = p_Val
    End Sub
    Public Sub SetFabPapDesignation(ByVal p_Val As String)
        m_FabPapDesignation = p_Val
    End Sub
    Public Sub SetFabPapCouleur(ByVal p_Val As String)
        m_FabPapCouleur = p_Val
    End Sub
    Public Sub SetFabPapRefente(ByVal p_Val As String)
        m_FabPapRefente = p_Val
    End Sub
    Public Sub SetFabPapFournit(ByVal p_Val As String)
        m_FabPapFournit = p_Val
    End Sub
    ''' <summary>
    ''' TryParse writes its result into the field even when it fails, so bad input replaces any
    ''' earlier value with 0. For example, "abc" gives 0, "12.5" gives 0 because integer parsing
    ''' rejects a decimal part, " 42 " gives 42, and Nothing gives 0. The Boolean result is
    ''' discarded, so a caller cannot tell "0" from unparsable text.
    ''' </summary>
    Public Sub SetFabPapQteInitialFeuille(ByVal p_Val As String)
        Integer.TryParse(p_Val, m_FabPapQteInitialFeuille)
    End Sub
    ''' <summary>
    ''' Parsing uses the current culture with thousands separators allowed. Under en-US, "1,250.5"
    ''' gives 1250.5, but the same text may fail on a machine whose decimal separator is a comma,
    ''' and any failure stores 0 and overwrites the previous price.
    ''' </summary>
    Public Sub SetFabPapPrixMilleFeuille(ByVal p_Val As String)
        Double.TryParse(p_Val, m_FabPapPrixMilleFeuille)
    End Sub
    ''' <summary>
    ''' Same rules as SetFabPapPrixMilleFeuille. A weight that fails to parse becomes 0, not the
    ''' previous value.
    ''' </summary>
    Public Sub SetFabPapKg(ByVal p_Val As String)
        Double.TryParse(p_Val, m_FabPapKg)
    End Sub
    ''' <summary>
    ''' The remaining paper setters are plain copies with no parsing, so supplier codes and the date
    ''' stay in whatever text form they arrive.
    ''' </summary>
    Public Sub SetFabPapCodeFournisseur(ByVal p_Val As String)
        m_FabPapCodeFournisseur = p_Val
    End Sub
    Public Sub SetFabPapFa(ByVal p_Val As String)
        m_FabPapFa = p_Val
    End Sub
    Public Sub SetFabPapSt(ByVal p_Val As String)
        m_FabPapSt = p_Val
    End Sub
    Public Sub SetFabPapCd(ByVal p_Val As String)
        m_FabPapCd = p_Val
    End Sub
    Public Sub SetFabPapFoCl(ByVal p_Val As String)
        m_FabPapFoCl = p_Val
    End Sub
    Public Sub SetFabPapDate(ByVal p_Val As String)
        m_FabPapDate = p_Val
    End Sub

    ''' <summary>
    ''' The imposition setters copy text unchanged. Sizes such as "320" and "450" remain strings,
    ''' and any arithmetic on them has to convert them first.
    ''' </summary>
    Public Sub SetFabImpoX(ByVal p_Val As String)
        m_FabImpoX = p_Val
    End Sub
    Public Sub SetFabImpoY(ByVal p_Val As String)
        m_FabImpoY = p_Val
    End Sub
    Public Sub SetFabImpoSens(ByVal p_Val As String)
        m_FabImpoSens = p_Val
    End Sub
    Public Sub SetFabImpoBascule(ByVal p_Val As String)
        m_FabImpoBascule = p_Val
    End Sub
    Public Sub SetFabImpoFormatPoseX(ByVal p_Val As String)
        m_FabImpoFormatPoseX = p_Val
    End Sub
    Public Sub SetFabImpoFormatPoseY(ByVal p_Val As String)
        m_FabImpoFormatPoseY = p_Val
    End Sub
    Public Sub SetFabImpoFormatImposX(ByVal p_Val As String)
        m_FabImpoFormatImposX = p_Val
    End Sub
    Public Sub SetFabImpoFormatImposY(ByVal p_Val As String)
        m_FabImpoFormatImposY = p_Val
    End Sub
    Public Sub SetFabImpoFormatTirageX(ByVal p_Val As String)
        m_FabImpoFormatTirageX = p_Val
    End Sub
    Public Sub SetFabImpoFormatTirageY(ByVal p_Val As String)
        m_FabImpoFormatTirageY = p_Val
    End Sub

    ''' <summary>
    ''' The printing setters copy text unchanged, including the counts and quantities for both
    ''' machines.
    ''' </summary>
    Public Sub SetFabImpresImpoX(ByVal p_Val As String)
        m_FabImpresImpoX = p_Val
    End Sub
    Public Sub SetFabImpresImpoY(ByVal p_Val As String)
        m_FabImpresImpoY = p_Val
    End Sub
    Public Sub SetFabImpresBascule(ByVal p_Val As String)
        m_FabImpresBascule = p_Val
    End Sub
    Public Sub SetFabImpresNbPlaques(ByVal p_Val As String)
        m_FabImpresNbPlaques = p_Val
    End Sub
    Public Sub SetFabImpresNbChangePlaques(ByVal p_Val As String)
        m_FabImpresNbChangePlaques = p_Val
    End Sub
    Public Sub SetFabImpresCouleurRecto(ByVal p_Val As String)
        m_FabImpresCouleurRecto = p_Val
    End Sub
    Public Sub SetFabImpresCouleurVerso(ByVal p_Val As String)
        m_FabImpresCouleurVerso = p_Val
    End Sub
    Public Sub SetFabImpresQuadri(ByVal p_Val As String)
        m_FabImpresQuadri = p_Val
    End Sub
    Public Sub SetFabImpresPMS(ByVal p_Val As String)
        m_FabImpresPMS = p_Val
    End Sub
    Public Sub SetFabImpresNumPMS(ByVal p_Val As String)
        m_FabImpresNumPMS = p_Val
    End Sub
    ''' <summary>
    ''' The three machine 1 setters and the three machine 2 setters mirror each other, so a change
    ''' to one machine usually needs the same change to the other.
    ''' </summary>
    Public Sub SetFabImpresSectionMachine1(ByVal p_Val As String)
        m_FabImpresSectionMachine1 = p_Val
    End Sub
    Public Sub SetFabImpresNbPasseMachine1(ByVal p_Val As String)
        m_FabImpresNbPasseMachine1 = p_Val
    End Sub
    Public Sub SetFabImpresQteMachine1(ByVal p_Val As String)
        m_FabImpresQteMachine1 = p_Val
    End Sub
    Public Sub SetFabImpresSectionMachine2(ByVal p_Val As String)
        m_FabImpresSectionMachine2 = p_Val
    End Sub
    Public Sub SetFabImpresNbPasseMachine2(ByVal p_Val As String)
        m_FabImpresNbPasseMachine2 = p_Val
    End Sub
    Public Sub SetFabImpresQteMachine2(ByVal p_Val As String)
        m_FabImpresQteMachine2 = p_Val
    End Sub
    Public Sub SetFabImpresAccessoires(ByVal p_Val As String)
        m_FabImpresAccessoires = p_Val
    End Sub

    ''' <summary>
    ''' The folding setters copy text unchanged. The subcontractor price is not parsed, unlike the
    ''' paper price.
    ''' </summary>
    Public Sub SetFabPliNbVolets(ByVal p_Val As String)
        m_FabPliNbVolets = p_Val
    End Sub
    Public Sub SetFabPliTypePli(ByVal p_Val As String)
        m_FabPliTypePli = p_Val
    End Sub
    Public Sub SetFabPliNbPoses(ByVal p_Val As String)
        m_FabPliNbPoses = p_Val
    End Sub
    Public Sub SetFabPliSection(ByVal p_Val As String)
        m_FabPliSection = p_Val
    End Sub
    Public Sub SetFabPliQteRoule(ByVal p_Val As String)
        m_FabPliQteRoule = p_Val
    End Sub
    Public Sub SetFabPliSousTraitant(ByVal p_Val As String)
        m_FabPliSousTraitant = p_Val
    End Sub
    Public Sub SetFabPliNumBonSousTraitant(ByVal p_Val As String)
        m_FabPliNumBonSousTraitant = p_Val
    End Sub
    Public Sub SetFabPliPrixSousTraitant(ByVal p_Val As String)
        m_FabPliPrixSousTraitant = p_Val
    End Sub

    ''' <summary>
    ''' The typography setters copy text unchanged. This Sub name must keep the same spelling as the
    ''' string in the attribute on m_FabTypoPerofration.
    ''' </summary>
    Public Sub SetFabTypoPerofration(ByVal p_Val As String)
        m_FabTypoPerofration = p_Val
    End Sub
    Public Sub SetFabTypoDecoupe(ByVal p_Val As String)
        m_FabTypoDecoupe = p_Val
    End Sub
    Public Sub SetFabTypoRainage(ByVal p_Val As String)
        m_FabTypoRainage = p_Val
    End Sub
    Public Sub SetFabTypoNumerotation(ByVal p_Val As String)
        m_FabTypoNumerotation = p_Val
    End Sub
    Public Sub SetFabTypoSection(ByVal p_Val As String)
        m_FabTypoSection = p_Val
    End Sub
    Public Sub SetFabTypoCommande(ByVal p_Val As String)
        m_FabTypoCommande = p_Val
    End Sub
    Public Sub SetFabTypoQuantite(ByVal p_Val As String)
        m_FabTypoQuantite = p_Val
    End Sub
    Public Sub SetFabTypoSectionSousTraitant(ByVal p_Val As String)
        m_FabTypoSectionSousTraitant = p_Val
    End Sub
    Public Sub SetFabTypoNumBonSousTraitant(ByVal p_Val As String)
        m_FabTypoNumBonSousTraitant = p_Val
    End Sub
    Public Sub SetFabTypoPrixSousTraitant(ByVal p_Val As String)
        m_FabTypoPrixSousTraitant = p_Val
    End Sub

    ''' <summary>
    ''' The varnish setters copy text unchanged, closing the list of Subs named by the field
    ''' attributes.
    ''' </summary>
    Public Sub SetFabVernisDesignation(ByVal p_Val As String)
        m_FabVernisDesignation = p_Val
    End Sub
    Public Sub SetFabVernisSection(ByVal p_Val As String)
        m_FabVernisSection = p_Val
    End Sub
    Public Sub SetFabVernisPoses(ByVal p_Val As String)
        m_FabVernisPoses = p_Val
    End Sub
    Public Sub SetFabVernisQuantite(ByVal p_Val As String)
        m_FabVernisQuantite = p_Val
    End Sub
    Public Sub SetFabVernisSoustraitant(ByVal p_Val As String)
        m_FabVernisSoustraitant = p_Val
    End Sub
    Public Sub SetFabVernisNumBonSousTraitant(ByVal p_Val As String)
        m_FabVernisNumBonSousTraitant = p_Val
    End Sub
    Public Sub SetFabVernisPrixSousTraitant(ByVal p_Val As String)
        m_FabVernisPrixSousTraitant = p_Val
    End Sub


#Region "Accesseurs"
    ''' <summary>
    ''' Reads and writes the same field as SetLibelle with no conversion. An unset label returns
    ''' Nothing.
    ''' </summary>
    Public Property Libelle() As String
        Get
            Return m_Libelle
        End Get
        Set(ByVal Value As String)
            m_Libelle = Value
        End Set
    End Property
    ''' <summary>
    ''' The paper text properties are direct pass-throughs to the same fields the Set* subs fill, so
    ''' the two routes are interchangeable for these fields.
    ''' </summary>
    Public Property FabPapMagasin() As String
        Get
            Return m_FabPapMagasin
        End Get
        Set(ByVal Value As String)
            m_FabPapMagasin = Value
        End Set
    End Property
    Public Property FabPapGrammage() As String
        Get
            Return m_FabPapGrammage
        End Get
        Set(ByVal Value As String)
            m_FabPapGrammage = Value
        End Set
    End Property
    Public Property FabPapFormat_X() As String
        Get
            Return m_FabPapFormat_X
        End Get
        Set(ByVal Value As String)
            m_FabPapFormat_X = Value
        End Set
    End Property
    Public Property FabPapFormat_Y() As String
        Get
            Return m_FabPapFormat_Y
        End Get
        Set(ByVal Value As String)
            m_FabPapFormat_Y = Value
        End Set
    End Property
    Public Property FabPapDesignation() As String
        Get
            Return m_FabPapDesignation
        End Get
        Set(ByVal Value As String)
            m_FabPapDesignation = Value
        End Set
    End Property
    Public Property FabPapCouleur() As String
        Get
            Return m_FabPapCouleur
        End Get
        Set(ByVal Value As String)
            m_FabPapCouleur = Value
        End Set
    End Property
    Public Property FabPapRefente() As String
        Get
            Return m_FabPapRefente
        End Get
        Set(ByVal Value As String)
            m_FabPapRefente = Value
        End Set
    End Property
    Public Property FabPapFournit() As String
        Get
            Return m_FabPapFournit
        End Get
        Set(ByVal Value As String)
            m_FabPapFournit = Value
        End Set
    End Property
    ''' <summary>
    ''' The property is typed String over an Integer field, so both directions rely on implicit
    ''' conversion, which compiles only with Option Strict Off. Get turns 250 into "250". Set
    ''' converts strictly: "12.6" becomes 13, Nothing becomes 0, but "abc" or "" throws
    ''' InvalidCastException and "3000000000" throws OverflowException. SetFabPapQteInitialFeuille
    ''' would store 0 silently in those cases.
    ''' </summary>
    Public Property FabPapQteInitialFeuille() As String
        Get
            Return m_FabPapQteInitialFeuille
        End Get
        Set(ByVal Value As String)
            m_FabPapQteInitialFeuille = Value
        End Set
    End Property
    ''' <summary>
    ''' Get formats the Double with the current culture, so 1.5 reads back as "1.5" under en-US and
    ''' as "1,5" where the comma is the decimal separator. Set converts with the same culture, so a
    ''' value read and written on the same machine round-trips, while unparsable text throws instead
    ''' of becoming 0.
    ''' </summary>
    Public Property FabPapPrixMilleFeuille() As String
        Get
            Return m_FabPapPrixMilleFeuille
        End Get
        Set(ByVal Value As String)
            m_FabPapPrixMilleFeuille = Value
        End Set
    End Property
    ''' <summary>
    ''' Same conversion behaviour as FabPapPrixMilleFeuille. Assigning text that is not a number
    ''' raises an exception rather than storing 0.
    ''' </summary>
    Public Property FabPapKg() As String
        Get
            Return m_FabPapKg
        End Get
        Set(ByVal Value As String)
            m_FabPapKg = Value
        End Set
    End Property
    ''' <summary>
    ''' The rest of the paper properties are plain pass-throughs with no parsing.
    ''' </summary>
    Public Property FabPapCodeFournisseur() As String
        Get
            Return m_FabPapCodeFournisseur
        End Get
        Set(ByVal Value As String)
            m_FabPapCodeFournisseur = Value
        End Set
    End Property
    Public Property FabPapFa() As String
        Get
            Return m_FabPapFa
        End Get
        Set(ByVal Value As String)
            m_FabPapFa = Value
        End Set
    End Property
    Public Property FabPapSt() As String
        Get
            Return m_FabPapSt
        End Get
        Set(ByVal Value As String)
            m_FabPapSt = Value
        End Set
    End Property
    Public Property FabPapCd() As String
        Get
            Return m_FabPapCd
        End Get
        Set(ByVal Value As String)
            m_FabPapCd = Value
        End Set
    End Property
    Public Property FabPapFoCl() As String
        Get
            Return m_FabPapFoCl
        End Get
        Set(ByVal Value As String)
            m_FabPapFoCl = Value
        End Set
    End Property
    Public Property FabPapDate() As String
        Get
            Return m_FabPapDate
        End Get
        Set(ByVal Value As String)
            m_FabPapDate = Value
        End Set
    End Property
    ''' <summary>
    ''' The imposition properties pass text straight through. They return Nothing for any value that
    ''' was never set.
    ''' </summary>
    Public Property FabImpoX() As String
        Get
            Return m_FabImpoX
        End Get
        Set(ByVal Value As String)
            m_FabImpoX = Value
        End Set
    End Property
    Public Property FabImpoY() As String
        Get
            Return m_FabImpoY
        End Get
        Set(ByVal Value As String)
            m_FabImpoY = Value
        End Set
    End Property
    Public Property FabImpoSens() As String
        Get
            Return m_FabImpoSens
        End Get
        Set(ByVal Value As String)
            m_FabImpoSens = Value
        End Set
    End Property
    Public Property FabImpoBascule() As String
        Get
            Return m_FabImpoBascule
        End Get
        Set(ByVal Value As String)
            m_FabImpoBascule = Value
        End Set
    End Property
    Public Property FabImpoFormatPoseX() As String
        Get
            Return m_FabImpoFormatPoseX
        End Get
        Set(ByVal Value As String)
            m_FabImpoFormatPoseX = Value
        End Set
    End Property
    Public Property FabImpoFormatPoseY() As String
        Get
            Return m_FabImpoFormatPoseY
        End Get
        Set(ByVal Value As String)
            m_FabImpoFormatPoseY = Value
        End Set
    End Property
    Public Property FabImpoFormatImposX() As String
        Get
            Return m_FabImpoFormatImposX
        End Get
        Set(ByVal Value As String)
            m_FabImpoFormatImposX = Value
        End Set
    End Property
    Public Property FabImpoFormatImposY() As String
        Get
            Return m_FabImpoFormatImposY
        End Get
        Set(ByVal Value As String)
            m_FabImpoFormatImposY = Value
        End Set
    End Property
    Public Property FabImpoFormatTirageX() As String
        Get
            Return m_FabImpoFormatTirageX
        End Get
        Set(ByVal Value As String)
            m_FabImpoFormatTirageX = Value
        End Set
    End Property
    Public Property FabImpoFormatTirageY() As String
        Get
            Return m_FabImpoFormatTirageY
        End Get
        Set(ByVal Value As String)
            m_FabImpoFormatTirageY = Value
        End Set
    End Property
    ''' <summary>
    ''' The printing properties pass text straight through, so counts read back exactly as they were
    ''' written, leading zeros or spaces included.
    ''' </summary>
    Public Property FabImpresImpoX() As String
        Get
            Return m_FabImpresImpoX
        End Get
        Set(ByVal Value As String)
            m_FabImpresImpoX = Value
        End Set
    End Property
    Public Property FabImpresImpoY() As String
        Get
            Return m_FabImpresImpoY
        End Get
        Set(ByVal Value As String)
            m_FabImpresImpoY = Value
        End Set
    End Property
    Public Property FabImpresBascule() As String
        Get
            Return m_FabImpresBascule
        End Get
        Set(ByVal Value As String)
            m_FabImpresBascule = Value
        End Set
    End Property
    Public Property FabImpresNbPlaques() As String
        Get
            Return m_FabImpresNbPlaques
        End Get
        Set(ByVal Value As String)
            m_FabImpresNbPlaques = Value
        End Set
    End Property
    Public Property FabImpresNbChangePlaques() As String
        Get
            Return m_FabImpresNbChangePlaques
        End Get
        Set(ByVal Value As String)
            m_FabImpresNbChangePlaques = Value
        End Set
    End Property
    Public Property FabImpresCouleurRecto() As String
        Get
            Return m_FabImpresCouleurRecto
        End Get
        Set(ByVal Value As String)
            m_FabImpresCouleurRecto = Value
        End Set
    End Property
    Public Property FabImpresCouleurVerso() As String
        Get
            Return m_FabImpresCouleurVerso
        End Get
        Set(ByVal Value As String)
            m_FabImpresCouleurVerso = Value
        End Set
    End Property
    Public Property FabImpresQuadri() As String
        Get
            Return m_FabImpresQuadri
        End Get
        Set(ByVal Value As String)
            m_FabImpresQuadri = Value
        End Set
    End Property
    Public Property FabImpresPMS() As String
        Get
            Return m_FabImpresPMS
        End Get
        Set(ByVal Value As String)
            m_FabImpresPMS = Value
        End Set
    End Property
    Public Property FabImpresNumPMS() As String
        Get
            Return m_FabImpresNumPMS
        End Get
        Set(ByVal Value As String)
            m_FabImpresNumPMS = Value
        End Set
    End Property
    Public Property FabImpresSectionMachine1() As String
        Get
            Return m_FabImpresSectionMachine1
        End Get
        Set(ByVal Value As String)
            m_FabImpresSectionMachine1 = Value
        End Set
    End Property
    Public Property FabImpresNbPasseMachine1() As String
        Get
            Return m_FabImpresNbPasseMachine1
        End Get
        Set(ByVal Value As String)
            m_FabImpresNbPasseMachine1 = Value
        End Set
    End Property
    Public Property FabImpresQteMachine1() As String
        Get
            Return m_FabImpresQteMachine1
        End Get
        Set(ByVal Value As String)
            m_FabImpresQteMachine1 = Value
        End Set
    End Property
    Public Property FabImpresSectionMachine2() As String
        Get
            Return m_FabImpresSectionMachine2
        End Get
        Set(ByVal Value As String)
            m_FabImpresSectionMachine2 = Value
        End Set
    End Property
    Public Property FabImpresNbPasseMachine2() As String
        Get
            Return m_FabImpresNbPasseMachine2
        End Get
        Set(ByVal Value As String)
            m_FabImpresNbPasseMachine2 = Value
        End Set
    End Property
    Public Property FabImpresQteMachine2() As String
        Get
            Return m_FabImpresQteMachine2
        End Get
        Set(ByVal Value As String)
            m_FabImpresQteMachine2 = Value
        End Set
    End Property
    Public Property FabImpresAccessoires() As String
        Get
            Return m_FabImpresAccessoires
        End Get
        Set(ByVal Value As String)
            m_FabImpresAccessoires = Value
        End Set
    End Property

    ''' <summary>
    ''' The folding properties pass text straight through to the fields shared with the SetFabPli*
    ''' subs.
    ''' </summary>
    Public Property FabPliNbVolets() As String
        Get
            Return m_FabPliNbVolets
        End Get
        Set(ByVal Value As String)
            m_FabPliNbVolets = Value
        End Set
    End Property
    Public Property FabPliTypePli() As String
        Get
            Return m_FabPliTypePli
        End Get
        Set(ByVal Value As String)
            m_FabPliTypePli = Value
        End Set
    End Property
    Public Property FabPliNbPoses() As String
        Get
            Return m_FabPliNbPoses
        End Get
        Set(ByVal Value As String)
            m_FabPliNbPoses = Value
        End Set
    End Property
    Public Property FabPliSection() As String
        Get
            Return m_FabPliSection
        End Get
        Set(ByVal Value As String)
            m_FabPliSection = Value
        End Set
    End Property
    Public Property FabPliQteRoule() As String
        Get
            Return m_FabPliQteRoule
        End Get
        Set(ByVal Value As String)
            m_FabPliQteRoule = Value
        End Set
    End Property
    Public Property FabPliSousTraitant() As String
        Get
            Return m_FabPliSousTraitant
        End Get
        Set(ByVal Value As String)
            m_FabPliSousTraitant = Value
        End Set
    End Property
    Public Property FabPliNumBonSousTraitant() As String
        Get
            Return m_FabPliNumBonSousTraitant
        End Get
        Set(ByVal Value As String)
            m_FabPliNumBonSousTraitant = Value
        End Set
    End Property
    Public Property FabPliPrixSousTraitant() As String
        Get
            Return m_FabPliPrixSousTraitant
        End Get
        Set(ByVal Value As String)
            m_FabPliPrixSousTraitant = Value
        End Set
    End Property

    ''' <summary>
    ''' The typography properties are plain pass-throughs. The misspelled property name matches the
    ''' field and the Sub.
    ''' </summary>
    Public Property FabTypoPerofration() As String
        Get
            Return m_FabTypoPerofration
        End Get
        Set(ByVal Value As String)
            m_FabTypoPerofration = Value
        End Set
    End Property
    Public Property FabTypoDecoupe() As String
        Get
            Return m_FabTypoDecoupe
        End Get
        Set(ByVal Value As String)
            m_FabTypoDecoupe = Value
        End Set
    End Property
    Public Property FabTypoRainage() As String
        Get
            Return m_FabTypoRainage
        End Get
        Set(ByVal Value As String)
            m_FabTypoRainage = Value
        End Set
    End Property
    Public Property FabTypoNumerotation() As String
        Get
            Return m_FabTypoNumerotation
        End Get
        Set(ByVal Value As String)
            m_FabTypoNumerotation = Value
        End Set
    End Property
    Public Property FabTypoSection() As String
        Get
            Return m_FabTypoSection
        End Get
        Set(ByVal Value As String)
            m_FabTypoSection = Value
        End Set
    End Property
    Public Property FabTypoCommande() As String
        Get
            Return m_FabTypoCommande
        End Get
        Set(ByVal Value As String)
            m_FabTypoCommande = Value
        End Set
    End Property
    Public Property FabTypoQuantite() As String
        Get
            Return m_FabTypoQuantite
        End Get
        Set(ByVal Value As String)
            m_FabTypoQuantite = Value
        End Set
    End Property
    Public Property FabTypoSectionSousTraitant() As String
        Get
            Return m_FabTypoSectionSousTraitant
        End Get
        Set(ByVal Value As String)
            m_FabTypoSectionSousTraitant = Value
        End Set
    End Property
    Public Property FabTypoNumBonSousTraitant() As String
        Get
            Return m_FabTypoNumBonSousTraitant
        End Get
        Set(ByVal Value As String)
            m_FabTypoNumBonSousTraitant = Value
        End Set
    End Property
    Public Property FabTypoPrixSousTraitant() As String
        Get
            Return m_FabTypoPrixSousTraitant
        End Get
        Set(ByVal Value As String)
            m_FabTypoPrixSousTraitant = Value
        End Set
    End Property

    ''' <summary>
    ''' The varnish properties are plain pass-throughs over the last block of fields.
    ''' </summary>
    Public Property FabVernisDesignation() As String
        Get
            Return m_FabVernisDesignation
        End Get
        Set(ByVal Value As String)
            m_FabVernisDesignation = Value
        End Set
    End Property
    Public Property FabVernisSection() As String
        Get
            Return m_FabVernisSection
        End Get
        Set(ByVal Value As String)
            m_FabVernisSection = Value
        End Set
    End Property
    Public Property FabVernisPoses() As String
        Get
            Return m_FabVernisPoses
        End Get
        Set(ByVal Value As String)
            m_FabVernisPoses = Value
        End Set
    End Property
    Public Property FabVernisQuantite() As String
        Get
            Return m_FabVernisQuantite
        End Get
        Set(ByVal Value As String)
            m_FabVernisQuantite = Value
        End Set
    End Property
    Public Property FabVernisSoustraitant() As String
        Get
            Return m_FabVernisSoustraitant
        End Get
        Set(ByVal Value As String)
            m_FabVernisSoustraitant = Value
        End Set
    End Property
    Public Property FabVernisNumBonSousTraitant() As String
        Get
            Return m_FabVernisNumBonSousTraitant
        End Get
        Set(ByVal Value As String)
            m_FabVernisNumBonSousTraitant = Value
        End Set
    End Property
    ''' <summary>
    ''' Last accessor in the class. No property exists for any spacer or Mark field, so those
    ''' Booleans cannot be read or written through this class's public members.
    ''' </summary>
    Public Property FabVernisPrixSousTraitant() As String
        Get
            Return m_FabVernisPrixSousTraitant
        End Get
        Set(ByVal Value As String)
            m_FabVernisPrixSousTraitant = Value
        End Set
    End Property


#End Region
End Class
