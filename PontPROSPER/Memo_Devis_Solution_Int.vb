''' <summary>
''' Holds the parameters of one printing solution (machines and their passes, varnish flags, open,
''' print and paper formats, pose counts, cutting, paper data, folding and sheet quantities) as
''' typed private fields, each reachable through a public read/write property. Every field except
''' the four m_Vide flags also has a text setter that converts a String with Integer.TryParse,
''' Double.TryParse, ParseString or ParseBoolean and writes the field directly. Each field is tagged
''' with Attribut_Propriete_Associee, whose string spells one of those setter names, and with
''' Attribut_Index; every field but m_Numero adds Attribut_Operateur("&gt;") and a condition naming
''' Numero. Properties and text setters write the same storage, so whichever runs last decides the
''' value, and no call order is required.
''' </summary>
Public Class Memo_Devis_Solution_Int
    Inherits Memo_Bloc


    ' ---------------------------------------------------------------- '
    '                            Attributs                             '
    ' ---------------------------------------------------------------- '
    <Attribut_Index(1, 1)> _
    <Attribut_Propriete_Associee("SetNumero")> _
    Private m_Numero As Integer                   'DS01
    ''' <summary>
    ''' From this field to the end, every field repeats the pair Attribut_Operateur("&gt;") and
    ''' Attribut_Condition_Validateur("Numero", "0"); m_Numero, above, is the only field without it,
    ''' so Numero is the one member the conditions of the others point to. The second number of
    ''' Attribut_Index runs from 1 to 75 in declaration order and matches the DS tag at the end of
    ''' each declaration.
    ''' </summary>
    <Attribut_Propriete_Associee("SetNbPagesCahier")> _
    <Attribut_Index(1, 2)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Pages_Cahier As Integer          'DS02
    ''' <summary>
    ''' The string in Attribut_Propriete_Associee must spell an existing method exactly: here it is
    ''' SetNbPagesModeles, plural, while the field and property say Modele, singular. The compiler
    ''' checks neither the spelling nor that the method exists, so renaming a setter means editing
    ''' this string too, or the two fall out of step without any build error.
    ''' </summary>
    <Attribut_Propriete_Associee("SetNbPagesModeles")> _
    <Attribut_Index(1, 3)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Pages_Modele As Integer          'DS03
    ''' <summary>
    ''' Field, property and setter names do not follow one rule (m_Nb_Modeles, Nombre_Modeles,
    ''' SetNbModeles), so find the setter of a field through its attribute string rather than by
    ''' deriving it from the field name.
    ''' </summary>
    <Attribut_Propriete_Associee("SetNbModeles")> _
    <Attribut_Index(1, 4)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Modeles As Integer               'DS04
    ''' <summary>
    ''' Integer like its neighbours, so only whole-number text reaches it through SetNbAmalgames;
    ''' any other text leaves 0.
    ''' </summary>
    <Attribut_Propriete_Associee("SetNbAmalgames")> _
    <Attribut_Index(1, 5)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Amalgames As Integer             'DS05
    ''' <summary>
    ''' String fields start as Nothing because the constructor assigns nothing, so Code_Machine_1
    ''' returns Nothing until the property or SetCodeMachine1 writes it; code that reads it should
    ''' allow for Nothing as well as empty text.
    ''' </summary>
    <Attribut_Propriete_Associee("SetCodeMachine1")> _
    <Attribut_Index(1, 6)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Code_Mach_1 As String            'DS06
    ''' <summary>
    ''' Holds a whole number written through SetNbGroupeMachine1 or the property; nothing in this
    ''' class ties it to m_Code_Mach_1, so each of the two must be set on its own.
    ''' </summary>
    <Attribut_Propriete_Associee("SetNbGroupeMachine1")> _
    <Attribut_Index(1, 7)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Grp_Mach_1 As Integer         'DS07
    ''' <summary>
    ''' Mirrors m_Code_Mach_1 for the second machine and likewise stays Nothing when no value is
    ''' ever written.
    ''' </summary>
    <Attribut_Propriete_Associee("SetCodeMachine2")> _
    <Attribut_Index(1, 8)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Code_Mach_2 As String            'DS08
    <Attribut_Propriete_Associee("SetNbGroupeMachine2")> _
    <Attribut_Index(1, 9)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Grp_Mach_2 As Integer         'DS09
    ''' <summary>
    ''' The four pass counters (machine 1 and 2, recto and verso) are independent Integers; the
    ''' class neither sums them nor links them to the varnish flags declared between them.
    ''' </summary>
    <Attribut_Propriete_Associee("SetNbPasseMachine1Recto")> _
    <Attribut_Index(1, 10)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Passe_Mach_1_Recto As Integer ' DS10
    ''' <summary>
    ''' One of four Boolean flags; unlike the numeric fields, its text goes through ParseBoolean, so
    ''' which strings count as True is decided there and not by Boolean.TryParse.
    ''' </summary>
    <Attribut_Propriete_Associee("SetVernisMachine1Recto")> _
    <Attribut_Index(1, 11)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Vernis_Mach_1_Recto As Boolean      'DS11
    <Attribut_Propriete_Associee("SetNbPasseMachine2Recto")> _
    <Attribut_Index(1, 12)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Passe_Mach_2_Recto As Integer   'DS12
    <Attribut_Propriete_Associee("SetVernisMachine2Recto")> _
    <Attribut_Index(1, 13)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Vernis_Mach_2_Recto As Boolean     'DS13
    <Attribut_Propriete_Associee("SetNbPasseMachine1Verso")> _
    <Attribut_Index(1, 14)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Passe_Mach_1_Verso As Integer   'DS14
    <Attribut_Propriete_Associee("SetVernisMachine1Verso")> _
    <Attribut_Index(1, 15)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Vernis_Mach_1_Verso As Boolean     'DS15
    <Attribut_Propriete_Associee("SetNbPasseMachine2Verso")> _
    <Attribut_Index(1, 16)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Passe_Mach_2_Verso As Integer   'DS16
    ''' <summary>
    ''' Integer storage means a margin given with decimals, such as "12.5", fails Integer.TryParse
    ''' in SetPrisePince and is stored as 0, not rounded to 12.
    ''' </summary>
    <Attribut_Propriete_Associee("SetPrisePince")> _
    <Attribut_Index(1, 17)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Prise_Pince as Integer         'DS17
    <Attribut_Propriete_Associee("SetFinPression")> _
    <Attribut_Index(1, 18)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Fin_Pression As Integer            'DS18
    <Attribut_Propriete_Associee("SetBlancCote")> _
    <Attribut_Index(1, 19)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Blanc_Cote As Integer               'DS19
    <Attribut_Propriete_Associee("SetXAAmalgame")> _
    <Attribut_Index(1, 20)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_XA_Amalgame As Integer         'DS20
    <Attribut_Propriete_Associee("SetYAAmalgame")> _
    <Attribut_Index(1, 21)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_YA_Amalgame As Integer             'DS21
    <Attribut_Propriete_Associee("SetNumTabPliage")> _
    <Attribut_Index(1, 22)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Num_Tab_Pliage As Integer          'DS22
    ''' <summary>
    ''' This field and the following format fields through m_Format_Tirage_Y_Cal are Doubles, so
    ''' decimal formats survive; their setters read text with the current culture's separators.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFormatCahierOuvertX")> _
    <Attribut_Index(1, 23)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Format_Cahier_Ouvert_X As Double   'DS23
    <Attribut_Propriete_Associee("SetFormatCahierOuvertY")> _
    <Attribut_Index(1, 24)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Format_Cahier_Ouvert_Y As Double   'DS24
    ''' <summary>
    ''' The rounded (Arr) and computed (Cal) print formats are separate fields; the class never
    ''' derives one from the other, so callers must write both.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFormatTirageXArr")> _
    <Attribut_Index(1, 25)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Format_Tirage_X_Arr As Double      'DS25
    <Attribut_Propriete_Associee("SetFormatTirageYArr")> _
    <Attribut_Index(1, 26)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Format_Tirage_Y_Arr As Double      'DS26
    <Attribut_Propriete_Associee("SetFormatTirageXCal")> _
    <Attribut_Index(1, 27)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Format_Tirage_X_Cal As Double      'DS27
    <Attribut_Propriete_Associee("SetFormatTirageYCal")> _
    <Attribut_Index(1, 28)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Format_Tirage_Y_Cal As Double      'DS28
    ''' <summary>
    ''' Whole-number pose counts; text like "3.0" fails Integer.TryParse and stores 0.
    ''' </summary>
    <Attribut_Propriete_Associee("SetNbPoseOptiX")> _
    <Attribut_Index(1, 29)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Pose_Opti_X As Integer          'DS29
    <Attribut_Propriete_Associee("SetNbPoseOptiY")> _
    <Attribut_Index(1, 30)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Pose_Opti_Y As Integer         'DS30
    ''' <summary>
    ''' Stored as text, unchanged from what ParseString returns; the class never checks it against a
    ''' fixed set of values.
    ''' </summary>
    <Attribut_Propriete_Associee("SetSensPose")> _
    <Attribut_Index(1, 31)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Sens_Pose As String               'DS31
    <Attribut_Propriete_Associee("SetBascule")> _
    <Attribut_Index(1, 32)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Bascule As String                     'DS32
    <Attribut_Propriete_Associee("SetNumeroteur")> _
    <Attribut_Index(1, 33)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Numeroteur As String                   'DS33
    <Attribut_Propriete_Associee("SetNbNumeroteurs")> _
    <Attribut_Index(1, 34)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Numeroteurs As Integer             'DS34
    ''' <summary>
    ''' An Integer, while the numeroteur data next to it is a String; its setter first passes the
    ''' text through ParseString and then through Integer.TryParse.
    ''' </summary>
    <Attribut_Propriete_Associee("SetPerforateur")> _
    <Attribut_Index(1, 35)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Perforateur As Integer                   'DS35
    <Attribut_Propriete_Associee("SetFormatPoseX")> _
    <Attribut_Index(1, 36)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Format_Pose_X As Double              'DS36
    <Attribut_Propriete_Associee("SetFormatPoseY")> _
    <Attribut_Index(1, 37)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Format_Pose_Y As Double              'DS37
    <Attribut_Propriete_Associee("SetFormatPapierX")> _
    <Attribut_Index(1, 38)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Format_Papier_X As Double            'DS38
    <Attribut_Propriete_Associee("SetFormatPapierY")> _
    <Attribut_Index(1, 39)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Format_Papier_Y As Double            'DS39
    <Attribut_Propriete_Associee("SetNbMorceauxX")> _
    <Attribut_Index(1, 40)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Morceaux_X As Integer            'DS40
    <Attribut_Propriete_Associee("SetNbMorceauxY")> _
    <Attribut_Index(1, 41)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Morceaux_Y As Integer            'DS41
    ''' <summary>
    ''' Double pair for the piece size after the first trim; independent of m_Nb_Morceaux_X and
    ''' m_Nb_Morceaux_Y, which the class never multiplies or divides by it.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFormatMorceauApMassInitX")> _
    <Attribut_Index(1, 42)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Format_Morceaux_Ap_Massicot_Init_X As Double   'DS42
    <Attribut_Propriete_Associee("SetFormatMorceauApMassInitY")> _
    <Attribut_Index(1, 43)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Format_Morceaux_Ap_Massicot_Init_Y As Double   'DS43
    <Attribut_Propriete_Associee("SetNbCoupeSup")> _
    <Attribut_Index(1, 44)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Coupes_Supp As Integer           'DS44
    <Attribut_Propriete_Associee("SetSensFibre")> _
    <Attribut_Index(1, 45)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Sens_Fibre As String                'DS45
    <Attribut_Propriete_Associee("SetDesignationPapier")> _
    <Attribut_Index(1, 46)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Designation_Pap As String           'DS46
    <Attribut_Propriete_Associee("SetFournisseurPapier")> _
    <Attribut_Index(1, 47)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Fournisseur_Pap As String           'DS47
    <Attribut_Propriete_Associee("SetQteRouleMachine1")> _
    <Attribut_Index(1, 48)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Qte_Roulage_Machine_1 As Integer      'DS48
    <Attribut_Propriete_Associee("SetQteRouleMachine2")> _
    <Attribut_Index(1, 49)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Qte_Roulage_Machine_2 As Integer      'DS49
    <Attribut_Propriete_Associee("SetTypePlis")> _
    <Attribut_Index(1, 50)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Type_Plis As String              'DS50
    <Attribut_Propriete_Associee("SetCoutPliageST")> _
    <Attribut_Index(1, 51)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Cout_Pliage_Sous_Trait As Double   'DS51
    ''' <summary>
    ''' m_Vide1 through m_Vide4 all name the same setter, SetVide, whose body is empty, and none of
    ''' them has a property; no member of this class assigns them, so they keep the Boolean default
    ''' False.
    ''' </summary>
    <Attribut_Propriete_Associee("SetVide")> _
    <Attribut_Index(1, 52)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Vide1 As Boolean            'DS52
    ''' <summary>
    ''' Shares SetVide with m_Vide1 and so behaves the same; only its slot differs, with second
    ''' index 53.
    ''' </summary>
    <Attribut_Propriete_Associee("SetVide")> _
    <Attribut_Index(1, 53)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Vide2 As Boolean             'DS53
    <Attribut_Propriete_Associee("SetVide")> _
    <Attribut_Index(1, 54)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Vide3 As Boolean             'DS54
    <Attribut_Propriete_Associee("SetVide")> _
    <Attribut_Index(1, 55)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Vide4 As Boolean             'DS55
    <Attribut_Propriete_Associee("SetNbPaquets")> _
    <Attribut_Index(1, 56)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Paquets As Integer             'DS56
    <Attribut_Propriete_Associee("SetNbFeuillesPaquet")> _
    <Attribut_Index(1, 57)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Feuilles_Paquet As Integer        'DS57
    ''' <summary>
    ''' Double, like m_Prix_Mille below; its property is spelled Pix_Du_Papier, and callers must use
    ''' that exact name.
    ''' </summary>
    <Attribut_Propriete_Associee("SetPrixPapier")> _
  <Attribut_Index(1, 58)> _
  <Attribut_Operateur(">")> _
  <Attribut_Condition_Validateur("Numero", "0")> _
  Private m_Prix_Papier As Double                'DS58
    ''' <summary>
    ''' Stored as a Double so that SetPrixMille keeps decimals.
    ''' </summary>
    <Attribut_Propriete_Associee("SetPrixMille")> _
    <Attribut_Index(1, 59)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Prix_Mille As Double                 'DS59
    <Attribut_Propriete_Associee("SetLigneTarifPapier")> _
    <Attribut_Index(1, 60)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Ligne_Tarif_Papier As String         'DS60
    ''' <summary>
    ''' Any integer text is accepted here, not only the codes listed on the Flag property; a failed
    ''' parse stores 0, which cannot be told apart from a real 0 afterwards.
    ''' </summary>
    <Attribut_Propriete_Associee("SetFlag")> _
    <Attribut_Index(1, 61)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Flag As Integer                      'DS61
    ''' <summary>
    ''' Same pattern as m_Flag: the listed solution codes are not enforced, and unreadable text
    ''' collapses to 0.
    ''' </summary>
    <Attribut_Propriete_Associee("SetTypeSolution")> _
    <Attribut_Index(1, 62)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Type_Solution As Integer              'DS62
    <Attribut_Propriete_Associee("SetPliage")> _
    <Attribut_Index(1, 63)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Pliage As String                     'DS63
    <Attribut_Propriete_Associee("SetTypo")> _
    <Attribut_Index(1, 64)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Typo As String                       'DS64
    <Attribut_Propriete_Associee("SetVernisUV")> _
    <Attribut_Index(1, 65)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Vernis_UV As String                  'DS65
    <Attribut_Propriete_Associee("SetNbPasseTypo")> _
    <Attribut_Index(1, 66)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Passes_Typo As Integer            'DS66
    <Attribut_Propriete_Associee("SetNbPoseTypoX")> _
    <Attribut_Index(1, 67)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Pose_Typo_X As Integer            'DS67
    <Attribut_Propriete_Associee("SetNbPoseTypoY")> _
    <Attribut_Index(1, 68)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Pose_Typo_Y As Integer            'DS68
    <Attribut_Propriete_Associee("SetNbPoseVernisX")> _
    <Attribut_Index(1, 69)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Pose_Vernis_X As Integer          'DS69
    <Attribut_Propriete_Associee("SetNbPoseVernisY")> _
    <Attribut_Index(1, 70)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Pose_Vernis_Y As Integer          'DS70
    <Attribut_Propriete_Associee("SetNbPosePliageX")> _
    <Attribut_Index(1, 71)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Pose_Pliage_X As Integer          'DS71
    <Attribut_Propriete_Associee("SetNbPosePliageY")> _
    <Attribut_Index(1, 72)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Nb_Pose_Pliage_Y As Integer          'DS72
    <Attribut_Propriete_Associee("SetMethodeCopie")> _
    <Attribut_Index(1, 73)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Methode_Copie As Integer             'DS73
    ''' <summary>
    ''' This field and the next three are the only ones with Attribut_Separateur(" ") and the only
    ''' ones that share a second index, 74, with first indexes 1, 2, 3 and 4; every other field uses
    ''' first index 1. When adding or moving a member of this group, keep the 1 to 4 sequence and
    ''' the separator together.
    ''' </summary>
    <Attribut_Propriete_Associee("SetQteInitF")> _
    <Attribut_Separateur(" ")> _
    <Attribut_Index(1, 74)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Qte_Init_F As Integer            'DS74
    ''' <summary>
    ''' Second member of the group at 74, and the only field without a DS tag at the end of its
    ''' line.
    ''' </summary>
    <Attribut_Propriete_Associee("SetQteInitFAvModif")> _
    <Attribut_Separateur(" ")> _
    <Attribut_Index(2, 74)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Qte_Init_F_Av_Modif As Integer
    <Attribut_Propriete_Associee("SetQteFPasse")> _
    <Attribut_Separateur(" ")> _
    <Attribut_Index(3, 74)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Qte_F_Passe As Integer               'DS74
    ''' <summary>
    ''' Last member of the group at 74, with first index 4.
    ''' </summary>
    <Attribut_Propriete_Associee("SetQteFTirage")> _
    <Attribut_Separateur(" ")> _
    <Attribut_Index(4, 74)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Qte_F_Tirage As Integer              'DS74
    ''' <summary>
    ''' Back to first index 1 with the next second index, 75, and no separator; this is the last
    ''' slot.
    ''' </summary>
    <Attribut_Propriete_Associee("SetTotalPasseCalage")> _
    <Attribut_Index(1, 75)> _
    <Attribut_Operateur(">")> _
    <Attribut_Condition_Validateur("Numero", "0")> _
    Private m_Total_Passe_Calage As Integer              'DS75

    ' ---------------------------------------------------------------- '
    '                           Proprietes                             '
    ' ---------------------------------------------------------------- '
    ''' <summary>Numéro du bloc ? => récupéré de la base de données en général lors de la création de l'objet</summary>
    Public Property Numero() As Integer
        Get
            ' The condition on every other field names this member by the string "Numero", so
            ' renaming the property breaks that match without a compile error.
            Return m_Numero
        End Get
        Set(ByVal value As Integer)
            ' Writing through the property skips TryParse, so any Integer, including 0 or a
            ' negative number, is stored exactly as given.
            m_Numero = value
        End Set
    End Property

    ''' <summary>Nombre de pages cahier</summary>
    Public Property Nb_Pages_Cahier() As Integer
        Get
            Return m_Nb_Pages_Cahier
        End Get
        Set(ByVal value As Integer)
            ' No range check in any property setter: a negative page count written here is kept as
            ' is.
            m_Nb_Pages_Cahier = value
        End Set
    End Property
    ''' <summary>Nombre de pages modèles</summary>
    Public Property Nb_Pages_Modele() As Integer
        Get
            Return m_Nb_Pages_Modele
        End Get
        Set(ByVal value As Integer)
            m_Nb_Pages_Modele = value
        End Set
    End Property
    ''' <summary>Nombre de modèles à l'intérieur du bloc</summary>
    Public Property Nombre_Modeles() As Integer
        Get
            Return m_Nb_Modeles
        End Get
        Set(ByVal value As Integer)
            m_Nb_Modeles = value
        End Set
    End Property
    ''' <summary>Nombre d'amalgames à l'intérieur du bloc</summary>
    Public Property Nombre_Amalgames() As Integer
        Get
            Return m_Nb_Amalgames
        End Get
        Set(ByVal value As Integer)
            m_Nb_Amalgames = value
        End Set
    End Property
    ''' <summary>Code de la première machine à imprimer</summary>
    Public Property Code_Machine_1() As String
        Get
            ' Returns Nothing when neither the property nor SetCodeMachine1 has ever run.
            Return m_Code_Mach_1
        End Get
        Set(ByVal value As String)
            m_Code_Mach_1 = value
        End Set
    End Property
    ''' <summary>Nombre de couleur de la machine 1</summary>
    Public Property Nombre_Groupe_Machine_1() As Integer
        Get
            Return m_Nb_Grp_Mach_1
        End Get
        Set(ByVal value As Integer)
            m_Nb_Grp_Mach_1 = value
        End Set
    End Property
    ''' <summary>Propriété permettant de connaitre la seconde machine d'impression</summary>
    Public Property Code_Machine_2() As String
        Get
            Return m_Code_Mach_2
        End Get
        Set(ByVal value As String)
            m_Code_Mach_2 = value
        End Set
    End Property
    ''' <summary>Nombre de couleur de la machine 2</summary>
    Public Property Nombre_Groupe_Machine_2() As Integer
        Get
            Return m_Nb_Grp_Mach_2
        End Get
        Set(ByVal value As Integer)
            m_Nb_Grp_Mach_2 = value
        End Set
    End Property
    ''' <summary>Nombre de passage sur la machine 1 en recto</summary>
    Public Property Nombre_Passe_Machine_1_Recto() As Integer
        Get
            Return m_Nb_Passe_Mach_1_Recto
        End Get
        Set(ByVal value As Integer)
            m_Nb_Passe_Mach_1_Recto = value
        End Set
    End Property
    ''' <summary>Vernis sur la machine 1 en recto</summary>
    Public Property Vernis_Machine_1_Recto() As Boolean
        Get
            ' False until written, because the constructor sets no Boolean field.
            Return m_Vernis_Mach_1_Recto
        End Get
        Set(ByVal value As Boolean)
            m_Vernis_Mach_1_Recto = value
        End Set
    End Property
    ''' <summary>Nombre de passage sur la machine 2 en recto</summary>
    Public Property Nombre_Passe_Machine_2_Recto() As Integer
        Get
            Return m_Nb_Passe_Mach_2_Recto
        End Get
        Set(ByVal value As Integer)
            m_Nb_Passe_Mach_2_Recto = value
        End Set
    End Property
    ''' <summary>Vernis sur la machine 2 en recto</summary>
    Public Property Vernis_Machine_2_Recto() As Boolean
        Get
            Return m_Vernis_Mach_2_Recto
        End Get
        Set(ByVal value As Boolean)
            m_Vernis_Mach_2_Recto = value
        End Set
    End Property
    ''' <summary>Nombre de passage sur la machine 1 en verso</summary>
    Public Property Nombre_Passe_Machine_1_Verso() As Integer
        Get
            Return m_Nb_Passe_Mach_1_Verso
        End Get
        Set(ByVal value As Integer)
            m_Nb_Passe_Mach_1_Verso = value
        End Set
    End Property
    ''' <summary>Vernis sur la machine 1 en verso</summary>
    Public Property Vernis_Machine_1_Verso() As Boolean
        Get
            Return m_Vernis_Mach_1_Verso
        End Get
        Set(ByVal value As Boolean)
            m_Vernis_Mach_1_Verso = value
        End Set
    End Property
    ''' <summary>Nombre de passage sur la machine 2 en verso</summary>
    Public Property Nombre_Passe_Machine_2_Verso() As Integer
        Get
            Return m_Nb_Passe_Mach_2_Verso
        End Get
        Set(ByVal value As Integer)
            m_Nb_Passe_Mach_2_Verso = value
        End Set
    End Property
    ''' <summary>Prise de pince du papier</summary>
    Public Property Prise_Pince() As Integer
        Get
            Return m_Prise_Pince
        End Get
        Set(ByVal value As Integer)
            ' The Integer property accepts any value; only the text setter path loses decimals,
            ' this path cannot carry them at all.
            m_Prise_Pince = value
        End Set
    End Property
    ''' <summary>Fin de pression sur le papier</summary>
    Public Property Fin_Pression() As Integer
        Get
            Return m_Fin_Pression
        End Get
        Set(ByVal value As Integer)
            m_Fin_Pression = value
        End Set
    End Property
    ''' <summary>Blanc de coté imposer par le client</summary>
    Public Property Blanc_Cote() As Integer
        Get
            Return m_Blanc_Cote
        End Get
        Set(ByVal value As Integer)
            m_Blanc_Cote = value
        End Set
    End Property
    ''' <summary>XA de l'amalgame</summary>
    Public Property XA_Amalgame() As Integer
        Get
            Return m_XA_Amalgame
        End Get
        Set(ByVal value As Integer)
            m_XA_Amalgame = value
        End Set
    End Property
    ''' <summary>YA de l'amalgame</summary>
    Public Property YA_Amalgame() As Integer
        Get
            Return m_YA_Amalgame
        End Get
        Set(ByVal value As Integer)
            m_YA_Amalgame = value
        End Set
    End Property
    ''' <summary>Numéro de la table de pliage</summary>
    Public Property Numero_Table_Pliage() As Integer
        Get
            Return m_Num_Tab_Pliage
        End Get
        Set(ByVal value As Integer)
            m_Num_Tab_Pliage = value
        End Set
    End Property
    ''' <summary>Format ouvert du cahier en X</summary>
    Public Property Format_Cahier_Ouvert_X() As Double
        Get
            ' Getters return the stored Double as is; the class applies no rounding or unit
            ' conversion anywhere.
            Return m_Format_Cahier_Ouvert_X
        End Get
        Set(ByVal value As Double)
            m_Format_Cahier_Ouvert_X = value
        End Set
    End Property
    ''' <summary>Format ouvert du cahier en Y</summary>
    Public Property Format_Cahier_Ouvert_Y() As Double
        Get
            Return m_Format_Cahier_Ouvert_Y
        End Get
        Set(ByVal value As Double)
            m_Format_Cahier_Ouvert_Y = value
        End Set
    End Property
    ''' <summary>Format tirage arrondi en X</summary>
    Public Property Format_Tirage_Arrondi_X() As Double
        Get
            ' The rounded value is whatever the caller stored; this class does the rounding
            ' nowhere.
            Return m_Format_Tirage_X_Arr
        End Get
        Set(ByVal value As Double)
            m_Format_Tirage_X_Arr = value
        End Set
    End Property
    ''' <summary>Format tirage arrondi en Y</summary>
    Public Property Format_Tirage_Arrondi_Y() As Double
        Get
            Return m_Format_Tirage_Y_Arr
        End Get
        Set(ByVal value As Double)
            m_Format_Tirage_Y_Arr = value
        End Set
    End Property
    ''' <summary>Format tirage calculé en X</summary>
    Public Property Format_Tirage_Calcule_X() As Double
        Get
            Return m_Format_Tirage_X_Cal
        End Get
        Set(ByVal value As Double)
            m_Format_Tirage_X_Cal = value
        End Set
    End Property
    ''' <summary>Format tirage calculé en Y</summary>
    Public Property Format_Tirage_Calcule_Y() As Double
        Get
            Return m_Format_Tirage_Y_Cal
        End Get
        Set(ByVal value As Double)
            m_Format_Tirage_Y_Cal = value
        End Set
    End Property
    ''' <summary>Nombre de pose optimal en X</summary>
    Public Property Nombre_Poses_Optimal_X() As Integer
        Get
            ' Returns the stored count, 0 when never set or when the last text given to
            ' SetNbPoseOptiX was unreadable.
            Return m_Nb_Pose_Opti_X
        End Get
        Set(ByVal value As Integer)
            m_Nb_Pose_Opti_X = value
        End Set
    End Property
    ''' <summary>Nombre de pose optimal en Y</summary>
    Public Property Nombre_Poses_Optimal_Y() As Integer
        Get
            Return m_Nb_Pose_Opti_Y
        End Get
        Set(ByVal value As Integer)
            m_Nb_Pose_Opti_Y = value
        End Set
    End Property
    ''' <summary>Sens de la pose</summary>
    Public Property Sens_Pose() As String
        Get
            ' May return Nothing; the class gives strings no default.
            Return m_Sens_Pose
        End Get
        Set(ByVal value As String)
            m_Sens_Pose = value
        End Set
    End Property
    ''' <summary>Bascule pour le retournement</summary>
    Public Property Bascule() As String
        Get
            Return m_Bascule
        End Get
        Set(ByVal value As String)
            m_Bascule = value
        End Set
    End Property
    ''' <summary>Propriété permettant de connaitre le placement et le type de numéroteur</summary>
    Public Property Numeroteur() As String
        Get
            Return m_Numeroteur
        End Get
        Set(ByVal value As String)
            m_Numeroteur = value
        End Set
    End Property
    ''' <summary>Nombre de numéroteur par feuille</summary>
    Public Property Nombre_Numeroteurs() As Integer
        Get
            Return m_Nb_Numeroteurs
        End Get
        Set(ByVal value As Integer)
            m_Nb_Numeroteurs = value
        End Set
    End Property
    ''' <summary>Propriété permettant de connaitre le nombre de perforation et leurs types</summary>
    Public Property Perforateurs() As Integer
        Get
            ' Returns an Integer even though the summary speaks of number and types; whatever is
            ' encoded lives in that single number.
            Return m_Perforateur
        End Get
        Set(ByVal value As Integer)
            m_Perforateur = value
        End Set
    End Property
    ''' <summary>Format poser en X du papier</summary>
    Public Property Format_Pose_X() As Double
        Get
            Return m_Format_Pose_X
        End Get
        Set(ByVal value As Double)
            m_Format_Pose_X = value
        End Set
    End Property
    ''' <summary>Format poser en Y du papier</summary>
    Public Property Format_Pose_Y() As Double
        Get
            Return m_Format_Pose_Y
        End Get
        Set(ByVal value As Double)
            m_Format_Pose_Y = value
        End Set
    End Property
    ''' <summary>Propriété permettant de connaitre le format du papier en X</summary>
    Public Property Format_Papier_X() As Double
        Get
            Return m_Format_Papier_X
        End Get
        Set(ByVal value As Double)
            m_Format_Papier_X = value
        End Set
    End Property
    ''' <summary>Propriété permettant de connaitre le format du papier en Y</summary>
    Public Property Format_Papier_Y() As Double
        Get
            Return m_Format_Papier_Y
        End Get
        Set(ByVal value As Double)
            m_Format_Papier_Y = value
        End Set
    End Property
    ''' <summary>Nombre de morceau par ligne pour un papier à découper</summary>
    Public Property Nombre_Morceaux_X() As Integer
        Get
            Return m_Nb_Morceaux_X
        End Get
        Set(ByVal value As Integer)
            m_Nb_Morceaux_X = value
        End Set
    End Property
    ''' <summary>Nombre de morceau par colonne pour un papier à découper</summary>
    Public Property Nombre_Morceaux_Y() As Integer
        Get
            Return m_Nb_Morceaux_Y
        End Get
        Set(ByVal value As Integer)
            m_Nb_Morceaux_Y = value
        End Set
    End Property
    ''' <summary>Propriété permettant de connaitre le format final du papier en X après massicotage initial</summary>
    Public Property Format_Morceau_Apres_Massicot_Initial_X() As Double
        Get
            Return m_Format_Morceaux_Ap_Massicot_Init_X
        End Get
        Set(ByVal value As Double)
            m_Format_Morceaux_Ap_Massicot_Init_X = value
        End Set
    End Property
    ''' <summary>Propriété permettant de connaitre le format final du papier en Y après massicotage initial</summary>
    Public Property Format_Morceau_Apres_Massicot_Initial_Y() As Double
        Get
            Return m_Format_Morceaux_Ap_Massicot_Init_Y
        End Get
        Set(ByVal value As Double)
            m_Format_Morceaux_Ap_Massicot_Init_Y = value
        End Set
    End Property
    ''' <summary>Nombre de coupe en faveur après modification client</summary>
    Public Property Nombre_Coupes_Supplementaires() As Integer
        Get
            Return m_Nb_Coupes_Supp
        End Get
        Set(ByVal value As Integer)
            m_Nb_Coupes_Supp = value
        End Set
    End Property
    ''' <summary>
    ''' Unlike its neighbours this property has no summary; it wraps m_Sens_Fibre, a String that
    ''' stays Nothing until assigned.
    ''' </summary>
    Public Property Sens_Fibre() As String
        Get
            Return m_Sens_Fibre
        End Get
        Set(ByVal value As String)
            m_Sens_Fibre = value
        End Set
    End Property
    ''' <summary>Désignation du papier</summary>
    Public Property Designation_Papier() As String
        Get
            Return m_Designation_Pap
        End Get
        Set(ByVal value As String)
            m_Designation_Pap = value
        End Set
    End Property
    ''' <summary>Fournisseur du papier</summary>
    Public Property Fournisseur_Papier() As String
        Get
            Return m_Fournisseur_Pap
        End Get
        Set(ByVal value As String)
            m_Fournisseur_Pap = value
        End Set
    End Property
    ''' <summary>Quantité de roulage seulement sur la machine 1</summary>
    Public Property Quantite_Roulage_Machine_1() As Integer
        Get
            Return m_Qte_Roulage_Machine_1
        End Get
        Set(ByVal value As Integer)
            m_Qte_Roulage_Machine_1 = value
        End Set
    End Property
    ''' <summary>Quantité de roulage seulement sur la machine 2</summary>
    Public Property Quantite_Roulage_Machine_2() As Integer
        Get
            Return m_Qte_Roulage_Machine_2
        End Get
        Set(ByVal value As Integer)
            m_Qte_Roulage_Machine_2 = value
        End Set
    End Property
    ''' <summary>Propriété permettant de connaître le type de pliage (lourd ou point plat) pour savoir quelle table de pliage prendre</summary>
    Public Property Type_Plis() As String
        Get
            Return m_Type_Plis
        End Get
        Set(ByVal value As String)
            m_Type_Plis = value
        End Set
    End Property
    ''' <summary>Propriété permettant de connaitre le prix du pliage</summary>
    Public Property Cout_Pliage_Sous_Traitance() As Double
        Get
            ' A Double, so a cost with cents round-trips through the property unchanged.
            Return m_Cout_Pliage_Sous_Trait
        End Get
        Set(ByVal value As Double)
            m_Cout_Pliage_Sous_Trait = value
        End Set
    End Property
    ''' <summary>Nombre de paquet</summary>
    Public Property Nombre_Paquets() As Integer
        Get
            Return m_Nb_Paquets
        End Get
        Set(ByVal value As Integer)
            m_Nb_Paquets = value
        End Set
    End Property
    ''' <summary>Nombre de feuilles par paquet</summary>
    Public Property Nombre_Feuilles_Par_Paquets() As Integer
        Get
            Return m_Nb_Feuilles_Paquet
        End Get
        Set(ByVal value As Integer)
            m_Nb_Feuilles_Paquet = value
        End Set
    End Property
    ''' <summary>Prix du papier</summary>
    Public Property Pix_Du_Papier As Double
        Get
            ' Pix_Du_Papier reads and writes m_Prix_Papier, the field that SetPrixPapier also
            ' fills.
            Return m_Prix_Papier
        End Get
        Set(ByVal value As Double)
            m_Prix_Papier = value
        End Set
    End Property
    ''' <summary>Prix du mille</summary>
    Public Property Prix_Du_Mille() As Double
        Get
            ' The Double field keeps decimals whichever path wrote it.
            Return m_Prix_Mille
        End Get
        Set(ByVal value As Double)
            m_Prix_Mille = value
        End Set
    End Property
    ''' <summary>Ligne du tarif du papier</summary>
    Public Property Ligne_Tarif_Papier() As String
        Get
            Return m_Ligne_Tarif_Papier
        End Get
        Set(ByVal value As String)
            m_Ligne_Tarif_Papier = value
        End Set
    End Property
    ''' <summary>Flag
    ''' 0=Papier en stock,
    ''' 1=Papier à commander,
    ''' 2=Papier à pliage point plat,
    ''' 3=Papier sous traité,
    ''' 4=Papier en mode interne</summary>
    Public Property Flag() As Integer
        Get
            ' Returns whatever integer was stored, including values outside the list documented
            ' above.
            Return m_Flag
        End Get
        Set(ByVal value As Integer)
            m_Flag = value
        End Set
    End Property
    ''' <summary>Type de solution
    ''' 0=Solution de base,
    ''' 1=Solution interne,
    ''' 2=Solution externe sous traitée</summary>
    Public Property Type_Solution() As Integer
        Get
            ' Same as Flag: no validation, so a value such as 5 stored through SetTypeSolution
            ' comes back as 5.
            Return m_Type_Solution
        End Get
        Set(ByVal value As Integer)
            m_Type_Solution = value
        End Set
    End Property
    ''' <summary>Propriété définissant le type de pliage</summary>
    Public Property Pliage() As String
        Get
            Return m_Pliage
        End Get
        Set(ByVal value As String)
            m_Pliage = value
        End Set
    End Property
    ''' <summary>Propriété permettant de connaitre le type et le nombre de typo</summary>
    Public Property Typo() As String
        Get
            Return m_Typo
        End Get
        Set(ByVal value As String)
            m_Typo = value
        End Set
    End Property
    ''' <summary>Vernis UV à passer sur la (les) machine(s)</summary>
    Public Property Vernis_UV() As String
        Get
            Return m_Vernis_UV
        End Get
        Set(ByVal value As String)
            m_Vernis_UV = value
        End Set
    End Property
    ''' <summary>Nombre de passe de typo</summary>
    Public Property Nombre_Passe_Typo() As Integer
        Get
            Return m_Nb_Passes_Typo
        End Get
        Set(ByVal value As Integer)
            m_Nb_Passes_Typo = value
        End Set
    End Property
    ''' <summary>Nombre de pose Typo X</summary>
    Public Property Nombre_Poses_Typo_X() As Integer
        Get
            Return m_Nb_Pose_Typo_X
        End Get
        Set(ByVal value As Integer)
            m_Nb_Pose_Typo_X = value
        End Set
    End Property
    ''' <summary>Nombre de pose Typo Y</summary>
    Public Property Nombre_Poses_Typo_Y() As Integer
        Get
            Return m_Nb_Pose_Typo_Y
        End Get
        Set(ByVal value As Integer)
            m_Nb_Pose_Typo_Y = value
        End Set
    End Property
    ''' <summary>Nombre de pose Vernis X</summary>
    Public Property Nombre_Poses_Vernis_X() As Integer
        Get
            Return m_Nb_Pose_Vernis_X
        End Get
        Set(ByVal value As Integer)
            m_Nb_Pose_Vernis_X = value
        End Set
    End Property
    ''' <summary>Nombre de pose Vernis Y</summary>
    Public Property Nombre_Poses_Vernis_Y() As Integer
        Get
            Return m_Nb_Pose_Vernis_Y
        End Get
        Set(ByVal value As Integer)
            m_Nb_Pose_Vernis_Y = value
        End Set
    End Property
    ''' <summary>Nombre de pose pliage sur la machine X</summary>
    Public Property Nombre_Poses_Pliage_X() As Integer
        Get
            Return m_Nb_Pose_Pliage_X
        End Get
        Set(ByVal value As Integer)
            m_Nb_Pose_Pliage_X = value
        End Set
    End Property
    ''' <summary>Nombre de pose pliage sur la machine Y</summary>
    Public Property Nombre_Poses_Pliage_Y() As Integer
        Get
            Return m_Nb_Pose_Pliage_Y
        End Get
        Set(ByVal value As Integer)
            m_Nb_Pose_Pliage_Y = value
        End Set
    End Property
    ''' <summary>Méthode utilisée pour la copie XY</summary>
    Public Property Methode_Copie() As Integer
        Get
            Return m_Methode_Copie
        End Get
        Set(ByVal value As Integer)
            m_Methode_Copie = value
        End Set
    End Property
    ''' <summary>Quantité initiale de feuille</summary>
    Public Property Quantite_Initiale_Feuille() As Integer
        Get
            ' Reads the first member of the group at 74.
            Return m_Qte_Init_F
        End Get
        Set(ByVal value As Integer)
            m_Qte_Init_F = value
        End Set
    End Property
    ''' <summary>Quantité initiale de feuille avant modif :
    ''' contient la quantité de départ tant que les modèles ne sont pas générés totalement</summary>
    Public Property Quantite_Initiale_Feuille_Avant_Modification() As Integer
        Get
            ' Nothing in this class copies Quantite_Initiale_Feuille into this field; the two are
            ' written independently.
            Return m_Qte_Init_F_Av_Modif
        End Get
        Set(ByVal value As Integer)
            m_Qte_Init_F_Av_Modif = value
        End Set
    End Property
    ''' <summary>Quantité de feuille à passer au fil de cette solution</summary>
    Public Property Quantite_Feuille_Passe() As Integer
        Get
            Return m_Qte_F_Passe
        End Get
        Set(ByVal value As Integer)
            m_Qte_F_Passe = value
        End Set
    End Property
    ''' <summary>Quantité de feuille à passer au total</summary>
    Public Property Quantite_Feuille_Tirage() As Integer
        Get
            ' Reads the fourth member of the group at 74; the class keeps no relation between it
            ' and Quantite_Feuille_Passe.
            Return m_Qte_F_Tirage
        End Get
        Set(ByVal value As Integer)
            m_Qte_F_Tirage = value
        End Set
    End Property
    ''' <summary>Nombre total de passage lors du calage</summary>
    Public Property Total_Passe_Calage() As Integer
        Get
            ' Returns 0 until written, since Integer fields default to 0.
            Return m_Total_Passe_Calage
        End Get
        Set(ByVal value As Integer)
            m_Total_Passe_Calage = value
        End Set
    End Property

    ' ---------------------------------------------------------------- '
    '                            Constructeurs                         '
    ' ---------------------------------------------------------------- '
    Public Sub New()

    End Sub

    ' ---------------------------------------------------------------- '
    '                           Methodes Publiques                     '
    ' ---------------------------------------------------------------- '
    Public Sub SetNumero(ByVal value As String)
        ' TryParse writes straight into m_Numero: "15" and " 15 " both store 15, since leading and
        ' trailing spaces and a sign are allowed, but "15.0", "abc", an empty string or Nothing
        ' store 0. The Boolean result is discarded, so a failure is silent and also erases any
        ' earlier value.
        Integer.TryParse(value, m_Numero)

    End Sub
    Public Sub SetNbPagesCahier(ByVal value As String)
        ' Overflow counts as failure: "3000000000" exceeds Integer.MaxValue, so TryParse returns
        ' False and the field becomes 0.
        Integer.TryParse(value, m_Nb_Pages_Cahier)
    End Sub
    Public Sub SetNbPagesModeles(ByVal value As String)
        ' A leading sign is accepted: "-4" stores -4, and nothing rejects it afterwards.
        Integer.TryParse(value, m_Nb_Pages_Modele)
    End Sub
    Public Sub SetNbModeles(ByVal value As String)
        ' Same conversion as SetNumero; an unreadable value replaces any earlier count with 0.
        Integer.TryParse(value, m_Nb_Modeles)
    End Sub
    Public Sub SetNbAmalgames(ByVal value As String)
        ' Whole numbers only; "2,0" fails and stores 0.
        Integer.TryParse(value, m_Nb_Amalgames)
    End Sub
    Public Sub SetCodeMachine1(ByVal value As String)
        ' The ParseString result is assigned unconditionally, so every call replaces the earlier
        ' code, even when the text is empty.
        m_Code_Mach_1 = ParseString(value)
    End Sub
    Public Sub SetNbGroupeMachine1(ByVal value As String)
        ' Integer.TryParse here allows no thousands separator, so "1,000" fails and stores 0.
        Integer.TryParse(value, m_Nb_Grp_Mach_1)
    End Sub
    Public Sub SetCodeMachine2(ByVal value As String)
        ' Same handling as SetCodeMachine1, for the second machine.
        m_Code_Mach_2 = ParseString(value)
    End Sub
    Public Sub SetNbGroupeMachine2(ByVal value As String)
        ' Stores 0 on any failed parse, which also reads as a machine with no groups.
        Integer.TryParse(value, m_Nb_Grp_Mach_2)
    End Sub
    Public Sub SetNbPasseMachine1Recto(ByVal value As String)
        ' Each of the four pass setters writes only its own counter; one call never changes the
        ' others.
        Integer.TryParse(value, m_Nb_Passe_Mach_1_Recto)
    End Sub
    Public Sub SetVernisMachine1Recto(ByVal value As String)
        ' The field takes ParseBoolean's result on every call, with no keep-old-value path like
        ' the TryParse setters.
        m_Vernis_Mach_1_Recto = ParseBoolean(value)
    End Sub
    Public Sub SetNbPasseMachine2Recto(ByVal value As String)
        ' Same conversion as SetNbPasseMachine1Recto, for machine 2 recto.
        Integer.TryParse(value, m_Nb_Passe_Mach_2_Recto)
    End Sub
    Public Sub SetVernisMachine2Recto(ByVal value As String)
        ' Same as SetVernisMachine1Recto, for machine 2 recto.
        m_Vernis_Mach_2_Recto = ParseBoolean(value)
    End Sub
    Public Sub SetNbPasseMachine1Verso(ByVal value As String)
        ' An unreadable value resets this verso counter to 0.
        Integer.TryParse(value, m_Nb_Passe_Mach_1_Verso)
    End Sub
    Public Sub SetVernisMachine1Verso(ByVal value As String)
        ' Result of ParseBoolean, stored directly.
        m_Vernis_Mach_1_Verso = ParseBoolean(value)
    End Sub
    Public Sub SetNbPasseMachine2Verso(ByVal value As String)
        ' Same pattern for machine 2 verso.
        Integer.TryParse(value, m_Nb_Passe_Mach_2_Verso)
    End Sub
    Public Sub SetPrisePince(ByVal value As String)
        ' "12.5" fails Integer.TryParse and stores 0, not 12.
        Integer.TryParse(value, m_Prise_Pince)
    End Sub
    Public Sub SetFinPression(ByVal value As String)
        ' Whole number or 0; no clamping to any range.
        Integer.TryParse(value, m_Fin_Pression)
    End Sub
    Public Sub SetBlancCote(ByVal value As String)
        ' Same as SetPrisePince: decimals make the whole value 0.
        Integer.TryParse(value, m_Blanc_Cote)
    End Sub
    Public Sub SetXAAmalgame(ByVal value As String)
        ' Integer parse; a negative value such as "-3" is stored.
        Integer.TryParse(value, m_XA_Amalgame)
    End Sub
    Public Sub SetYAAmalgame(ByVal value As String)
        ' Same conversion as SetXAAmalgame.
        Integer.TryParse(value, m_YA_Amalgame)
    End Sub
    Public Sub SetNumTabPliage(ByVal value As String)
        ' Text that is not a whole number leaves table number 0.
        Integer.TryParse(value, m_Num_Tab_Pliage)
    End Sub
    Public Sub SetFormatCahierOuvertX(ByVal value As String)
        ' Double.TryParse uses the current culture: where the decimal separator is a comma, "21,5"
        ' gives 21.5, while where the comma groups thousands it gives 215. Text the culture cannot
        ' read stores 0.
        Double.TryParse(value, m_Format_Cahier_Ouvert_X)
    End Sub
    Public Sub SetFormatCahierOuvertY(ByVal value As String)
        ' The default Double style also accepts an exponent, so "1e3" stores 1000.
        Double.TryParse(value, m_Format_Cahier_Ouvert_Y)
    End Sub
    Public Sub SetFormatTirageXArr(ByVal value As String)
        ' Same culture-dependent Double reading as SetFormatCahierOuvertX.
        Double.TryParse(value, m_Format_Tirage_X_Arr)
    End Sub
    Public Sub SetFormatTirageYArr(ByVal value As String)
        ' Stores 0 when the text is unreadable, which is indistinguishable from a real 0 format.
        Double.TryParse(value, m_Format_Tirage_Y_Arr)
    End Sub
    Public Sub SetFormatTirageXCal(ByVal value As String)
        ' Fills the computed value only; the rounded field is unaffected.
        Double.TryParse(value, m_Format_Tirage_X_Cal)
    End Sub
    Public Sub SetFormatTirageYCal(ByVal value As String)
        ' Same conversion as SetFormatTirageXCal.
        Double.TryParse(value, m_Format_Tirage_Y_Cal)
    End Sub
    Public Sub SetNbPoseOptiX(ByVal value As String)
        ' Whole number, or 0 when the text has decimals or letters.
        Integer.TryParse(value, m_Nb_Pose_Opti_X)
    End Sub
    Public Sub SetNbPoseOptiY(ByVal value As String)
        ' Same conversion as SetNbPoseOptiX.
        Integer.TryParse(value, m_Nb_Pose_Opti_Y)
    End Sub
    Public Sub SetSensPose(ByVal value As String)
        ' Text stored exactly as ParseString returns it.
        m_Sens_Pose = ParseString(value)
    End Sub
    Public Sub SetBascule(ByVal value As String)
        ' Same string handling as SetSensPose.
        m_Bascule = ParseString(value)
    End Sub
    Public Sub SetNumeroteur(ByVal value As String)
        ' Same string handling; the separate count goes through SetNbNumeroteurs.
        m_Numeroteur = ParseString(value)
    End Sub
    Public Sub SetNbNumeroteurs(ByVal value As String)
        ' Integer count; "2 " is accepted since trailing spaces are allowed.
        Integer.TryParse(value, m_Nb_Numeroteurs)
    End Sub
    Public Sub SetPerforateur(ByVal value As String)
        ' Like the numeric setters around it, this one parses the ParseString result with
        ' Integer.TryParse and stores 0 when the text is not a whole number.
        Integer.TryParse(ParseString(value), m_Perforateur)
    End Sub
    ''' <summary>
    ''' Double with the current culture; the Y value is set separately.
    ''' </summary>
    Public Sub SetFormatPoseX(ByVal value As String)
        Double.TryParse(value, m_Format_Pose_X)
    End Sub
    ''' <summary>
    ''' Same conversion as SetFormatPoseX.
    ''' </summary>
    Public Sub SetFormatPoseY(ByVal value As String)
        Double.TryParse(value, m_Format_Pose_Y)
    End Sub
    ''' <summary>
    ''' Double read with the current culture, 0 on failure.
    ''' </summary>
    Public Sub SetFormatPapierX(ByVal value As String)
        Double.TryParse(value, m_Format_Papier_X)
    End Sub
    ''' <summary>
    ''' Same as SetFormatPapierX.
    ''' </summary>
    Public Sub SetFormatPapierY(ByVal value As String)
        Double.TryParse(value, m_Format_Papier_Y)
    End Sub
    Public Sub SetNbMorceauxX(ByVal value As String)
        ' Whole number, 0 on failure.
        Integer.TryParse(value, m_Nb_Morceaux_X)
    End Sub
    Public Sub SetNbMorceauxY(ByVal value As String)
        ' Same as SetNbMorceauxX.
        Integer.TryParse(value, m_Nb_Morceaux_Y)
    End Sub
    Public Sub SetFormatMorceauApMassInitX(ByVal value As String)
        ' Double read with the current culture.
        Double.TryParse(value, m_Format_Morceaux_Ap_Massicot_Init_X)
    End Sub
    Public Sub SetFormatMorceauApMassInitY(ByVal value As String)
        ' Same as SetFormatMorceauApMassInitX.
        Double.TryParse(value, m_Format_Morceaux_Ap_Massicot_Init_Y)
    End Sub
    Public Sub SetNbCoupeSup(ByVal value As String)
        ' Whole number; "+2" stores 2.
        Integer.TryParse(value, m_Nb_Coupes_Supp)
    End Sub
    Public Sub SetSensFibre(ByVal value As String)
        ' ParseString result stored as is.
        m_Sens_Fibre = ParseString(value)
    End Sub
    Public Sub SetDesignationPapier(ByVal value As String)
        ' Same string handling.
        m_Designation_Pap = ParseString(value)
    End Sub
    Public Sub SetFournisseurPapier(ByVal value As String)
        ' Same string handling.
        m_Fournisseur_Pap = ParseString(value)
    End Sub
    Public Sub SetQteRouleMachine1(ByVal value As String)
        ' Whole number; a quantity above Integer.MaxValue overflows and stores 0.
        Integer.TryParse(value, m_Qte_Roulage_Machine_1)
    End Sub
    Public Sub SetQteRouleMachine2(ByVal value As String)
        ' Same as SetQteRouleMachine1.
        Integer.TryParse(value, m_Qte_Roulage_Machine_2)
    End Sub
    Public Sub SetTypePlis(ByVal value As String)
        ' Stored as text, unchecked against any list.
        m_Type_Plis = ParseString(value)
    End Sub
    Public Sub SetCoutPliageST(ByVal value As String)
        ' Double with the culture's separators, so a cost with cents keeps them.
        Double.TryParse(value, m_Cout_Pliage_Sous_Trait)
    End Sub
    ''' <summary>
    ''' Accepts and discards its argument; four fields name it, so text arriving for slots 52 to 55
    ''' changes nothing.
    ''' </summary>
    Public Sub SetVide(ByVal value As String)
    End Sub
    Public Sub SetNbPaquets(ByVal value As String)
        ' Whole number, 0 on failure.
        Integer.TryParse(value, m_Nb_Paquets)
    End Sub
    Public Sub SetNbFeuillesPaquet(ByVal value As String)
        ' Same as SetNbPaquets.
        Integer.TryParse(value, m_Nb_Feuilles_Paquet)
    End Sub
    Public Sub SetPrixPapier(ByVal value As String)
        ' Double read with the current culture; it fills the field behind Pix_Du_Papier.
        Double.TryParse(value, m_Prix_Papier)
    End Sub
    Public Sub SetPrixMille(ByVal value As String)
        ' Decimals are kept here.
        Double.TryParse(value, m_Prix_Mille)
    End Sub
    Public Sub SetLigneTarifPapier(ByVal value As String)
        ' Line reference stored as text, not as a number.
        m_Ligne_Tarif_Papier = ParseString(value)
    End Sub
    Public Sub SetFlag(ByVal value As String)
        ' Any integer text is stored: "9" stores 9 though it is not a listed code, "x" stores 0.
        Integer.TryParse(value, m_Flag)
    End Sub
    Public Sub SetTypeSolution(ByVal value As String)
        ' Same as SetFlag: any integer is kept, and unreadable text gives 0.
        Integer.TryParse(value, m_Type_Solution)
    End Sub
    Public Sub SetPliage(ByVal value As String)
        ' Text as ParseString returns it.
        m_Pliage = ParseString(value)
    End Sub
    Public Sub SetTypo(ByVal value As String)
        ' Same string handling.
        m_Typo = ParseString(value)
    End Sub
    Public Sub SetVernisUV(ByVal value As String)
        ' Stored as text, while the four per-side varnish flags are Booleans.
        m_Vernis_UV = ParseString(value)
    End Sub
    Public Sub SetNbPasseTypo(ByVal value As String)
        ' Whole number, 0 on failure.
        Integer.TryParse(value, m_Nb_Passes_Typo)
    End Sub
    Public Sub SetNbPoseTypoX(ByVal value As String)
        ' Same conversion for each of the six pose setters below.
        Integer.TryParse(value, m_Nb_Pose_Typo_X)
    End Sub
    Public Sub SetNbPoseTypoY(ByVal value As String)
        ' Same as SetNbPoseTypoX.
        Integer.TryParse(value, m_Nb_Pose_Typo_Y)
    End Sub
    Public Sub SetNbPoseVernisX(ByVal value As String)
        ' Same pattern.
        Integer.TryParse(value, m_Nb_Pose_Vernis_X)
    End Sub
    Public Sub SetNbPoseVernisY(ByVal value As String)
        ' Same pattern.
        Integer.TryParse(value, m_Nb_Pose_Vernis_Y)
    End Sub
    Public Sub SetNbPosePliageX(ByVal value As String)
        ' Same pattern.
        Integer.TryParse(value, m_Nb_Pose_Pliage_X)
    End Sub
    Public Sub SetNbPosePliageY(ByVal value As String)
        ' Same pattern.
        Integer.TryParse(value, m_Nb_Pose_Pliage_Y)
    End Sub
    Public Sub SetMethodeCopie(ByVal value As String)
        ' Stored as an Integer code with no check on its range.
        Integer.TryParse(value, m_Methode_Copie)
    End Sub
    Public Sub SetQteInitF(ByVal value As String)
        ' First member of the group at 74.
        Integer.TryParse(value, m_Qte_Init_F)
    End Sub
    Public Sub SetQteInitFAvModif(ByVal value As String)
        ' Second member; set on its own, never copied from m_Qte_Init_F.
        Integer.TryParse(value, m_Qte_Init_F_Av_Modif)
    End Sub
    Public Sub SetQteFPasse(ByVal value As String)
        ' Third member of the group.
        Integer.TryParse(value, m_Qte_F_Passe)
    End Sub
    Public Sub SetQteFTirage(ByVal value As String)
        ' Fourth member of the group.
        Integer.TryParse(value, m_Qte_F_Tirage)
    End Sub
    Public Sub SetTotalPasseCalage(ByVal value As String)
        ' Whole number, 0 on failure; the last setter, matching slot 75.
        Integer.TryParse(value, m_Total_Passe_Calage)
    End Sub
End Class
