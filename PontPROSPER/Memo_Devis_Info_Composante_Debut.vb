''' <summary>
''' Holds one block of fields describing a quote component, filled from text. Each private field
''' carries an index (1, n) and the name of a method that takes the raw string for that position.
''' Scalar setters turn the text into a typed field: quote-stripped or ParseString text,
''' ParseBoolean flags, or TryParse numbers. Two lists of Memo_Devis_Info_Composante_Plaque (recto
''' and verso) and one list of strings are built through overloaded index/value methods that insert
''' at a parsed position. Reset empties those lists so the instance can be filled again.
''' </summary>
Public Class Memo_Devis_Info_Composante_Debut
    Inherits Memo_Bloc

    ''' <summary>
    ''' The first number of Attribut_Index is 1 for every field here, and the second runs from 1 to
    ''' 107 without gaps. Keep it unique and in step with the field's place in the input when adding
    ''' or moving a field.
    ''' </summary>
    <Attribut_Index(1, 1)> <Attribut_Propriete_Associee("SetDesignation", True)> Private m_Designation As String

    ''' <summary>
    ''' Fields whose setter strips quotes (SetDesignation, SetTypeComposante, SetCodeQualite,
    ''' SetCodeDesignation) call String.Replace directly. A Nothing value passed to them raises
    ''' NullReferenceException instead of leaving the field unset.
    ''' </summary>
    <Attribut_Index(1, 2)> <Attribut_Propriete_Associee("SetTypeComposante", True)> Private m_Type_Compo As String
    ''' <summary>
    ''' Integer fields are filled with Integer.TryParse. Text that is not a whole number, such as
    ''' "12.5" or "", makes TryParse write 0 into the field, so a bad value overwrites any earlier
    ''' one with zero.
    ''' </summary>
    <Attribut_Index(1, 3)> <Attribut_Propriete_Associee("SetNombrePage", True)> Private m_Nb_Page As Integer
    ''' <summary>
    ''' Double fields use Double.TryParse with the current culture. Which decimal and group
    ''' separators are accepted therefore depends on the machine's regional settings, and a failed
    ''' parse stores 0.
    ''' </summary>
    <Attribut_Index(1, 4)> <Attribut_Propriete_Associee("SetFormatFiniX", True)> Private m_FormatFini_X As Double
    <Attribut_Index(1, 5)> <Attribut_Propriete_Associee("SetFormatFiniY", True)> Private m_FormatFini_Y As Double
    <Attribut_Index(1, 6)> <Attribut_Propriete_Associee("SetAmalgameX", True)> Private m_Amalgame_X As Double
    <Attribut_Index(1, 7)> <Attribut_Propriete_Associee("SetAmalgameY", True)> Private m_Amalgame_Y As Double
    <Attribut_Index(1, 8)> <Attribut_Propriete_Associee("SetFormatOuvertL", True)> Private m_Format_Ouvert_L As Double
    <Attribut_Index(1, 9)> <Attribut_Propriete_Associee("SetFormatOuvertH", True)> Private m_Format_Ouvert_H As Double
    <Attribut_Index(1, 10)> <Attribut_Propriete_Associee("SetCodeQualite", True)> Private m_Code_Qualite As String
    <Attribut_Index(1, 11)> <Attribut_Propriete_Associee("SetCodeDesignation", True)> Private m_Code_Designation As String
    <Attribut_Index(1, 12)> <Attribut_Propriete_Associee("SetCouleurPap", True)> Private m_Couleur_Pap As String
    ''' <summary>
    ''' Byte.TryParse accepts only 0 to 255. A value such as "256" or "-1" fails and leaves
    ''' m_Nb_Faces at 0.
    ''' </summary>
    <Attribut_Index(1, 13)> <Attribut_Propriete_Associee("SetNbFaces", True)> Private m_Nb_Faces As Byte
    <Attribut_Index(1, 14)> <Attribut_Propriete_Associee("SetGrammage", True)> Private m_Grammage As Integer
    ''' <summary>
    ''' Boolean fields are filled through Memo_Bloc.ParseBoolean. The accepted spellings are decided
    ''' there, not in this class.
    ''' </summary>
    <Attribut_Index(1, 15)> <Attribut_Propriete_Associee("SetSensPapierIndif", True)> Private m_Sens_Papier_Indif As Boolean
    <Attribut_Index(1, 16)> <Attribut_Propriete_Associee("SetPapierFourni", True)> Private m_Papier_Fourni As Boolean
    <Attribut_Index(1, 17)> <Attribut_Propriete_Associee("SetPoidsTheorique", True)> Private m_Poids_Theorique As Double
    <Attribut_Index(1, 18)> <Attribut_Propriete_Associee("SetFabrication", True)> Private m_Fabrication As Boolean
    <Attribut_Index(1, 19)> <Attribut_Propriete_Associee("SetFormatImposerX", True)> Private m_Format_Imposer_X As Double
    <Attribut_Index(1, 20)> <Attribut_Propriete_Associee("SetFormatImposerY", True)> Private m_Format_Imposer_Y As Double
    <Attribut_Index(1, 21)> <Attribut_Propriete_Associee("SetPrixPapier", True)> Private m_Prix_Papier As Double
    <Attribut_Index(1, 22)> <Attribut_Propriete_Associee("SetQuanitePrix", True)> Private m_Quantite_Prix As Integer
    <Attribut_Index(1, 23)> <Attribut_Propriete_Associee("SetNbCoulRecto", True)> Private m_Nb_Couleur_Recto As Integer
    <Attribut_Index(1, 24)> <Attribut_Propriete_Associee("SetNoirRecto", True)> Private m_Noir_Recto As Boolean
    <Attribut_Index(1, 25)> <Attribut_Propriete_Associee("SetQuadriRecto", True)> Private m_Quadri_Recto As Boolean
    <Attribut_Index(1, 26)> <Attribut_Propriete_Associee("SetPrctEncreRecto", True)> Private m_Prct_Encre_Recto As Double
    <Attribut_Index(1, 27)> <Attribut_Propriete_Associee("SetEpaiPapMicron", True)> Private m_Epais_Pap_Micron As Double
    <Attribut_Index(1, 28)> <Attribut_Propriete_Associee("SetNbCoulVerso", True)> Private m_Nb_Couleur_Verso As Integer
    <Attribut_Index(1, 29)> <Attribut_Propriete_Associee("SetNoirVerso", True)> Private m_Noir_Verso As Boolean
    <Attribut_Index(1, 30)> <Attribut_Propriete_Associee("SetQuadriVerso", True)> Private m_Quadri_Verso As Boolean
    <Attribut_Index(1, 31)> <Attribut_Propriete_Associee("SetPrctEncreVerso", True)> Private m_Prct_Encre_Verso As Double
    <Attribut_Index(1, 32)> <Attribut_Propriete_Associee("SetNbPantones", True)> Private m_Nb_Pantones As Integer
    <Attribut_Index(1, 33)> <Attribut_Propriete_Associee("SetNbCoulBascul", True)> Private m_Nb_Coul_Bascul As Integer
    <Attribut_Index(1, 34)> <Attribut_Propriete_Associee("SetBascule", True)> Private m_Bascule As String
    <Attribut_Index(1, 35)> <Attribut_Propriete_Associee("SetNbChangePlaque", True)> Private m_Nb_Change_Plaque As Integer
    <Attribut_Index(1, 36)> <Attribut_Propriete_Associee("SetTypeCompoCarnet", True)> Private m_Type_Composante_Carnet As String
    <Attribut_Index(1, 37)> <Attribut_Propriete_Associee("SetMntPhotoGravureInterne", True)> Private m_Mnt_Photo_Gravure_Interne As Double
    <Attribut_Index(1, 38)> <Attribut_Propriete_Associee("SetMntPhotoGravureExterne", True)> Private m_Mnt_Photo_Gravure_Externe As Double
    <Attribut_Index(1, 39)> <Attribut_Propriete_Associee("SetEquerragePapier", True)> Private m_Equerrage_Papier As Boolean
    <Attribut_Index(1, 40)> <Attribut_Propriete_Associee("SetMntPhotoCompoInterne", True)> Private m_Mnt_Photo_Compo_Interne As Double
    <Attribut_Index(1, 41)> <Attribut_Propriete_Associee("SetMntPhotoCompoExterne", True)> Private m_Mnt_Photo_Compo_Externe As Double
    <Attribut_Index(1, 42)> <Attribut_Propriete_Associee("SetCodeMachineImposee", True)> Private m_Code_Machine_Imposee As String
    <Attribut_Index(1, 43)> <Attribut_Propriete_Associee("SetImpositionForceeGC", True)> Private m_Impos_Force_Grd_Cote As String
    <Attribut_Index(1, 44)> <Attribut_Propriete_Associee("SetImpositionForceePC", True)> Private m_Impos_Force_Pti_Cote As String
    <Attribut_Index(1, 45)> <Attribut_Propriete_Associee("SetSensPoses", True)> Private m_Sens_Poses As String
    <Attribut_Index(1, 46)> <Attribut_Propriete_Associee("SetEpaisCompoCarnet", True)> Private m_Epais_Composante_Carnet As Double
    <Attribut_Index(1, 47)> <Attribut_Propriete_Associee("SetMassicot", True)> Private m_Massicot As Boolean
    <Attribut_Index(1, 48)> <Attribut_Propriete_Associee("SetNumCompoTemp", True)> Private m_Num_Composante_Tempo As Boolean
    <Attribut_Index(1, 49)> <Attribut_Propriete_Associee("SetNbChangeVerso", True)> Private m_Nb_Change_Verso As Integer
    <Attribut_Index(1, 50)> <Attribut_Propriete_Associee("SetNbChangeIndent", True)> Private m_Nb_Change_Indentique As Integer
    <Attribut_Index(1, 51)> <Attribut_Propriete_Associee("SetNbChangeQuadriRecto", True)> Private m_Nb_Change_Quadri_Recto As Integer
    <Attribut_Index(1, 52)> <Attribut_Propriete_Associee("SetNbChangeQuadriVerso", True)> Private m_Nb_Change_Quadri_Verso As Integer
    <Attribut_Index(1, 53)> <Attribut_Propriete_Associee("SetVernisPelliculage", True)> Private m_Vernis_Pelliculage As Integer
    <Attribut_Index(1, 54)> <Attribut_Propriete_Associee("SetTalonComposanteCarnet", True)> Private m_Talon_Composante_Carnet As String
    <Attribut_Index(1, 55)> <Attribut_Propriete_Associee("SetLibelleQualite", True)> Private m_Libelle_Qualite As String
    <Attribut_Index(1, 56)> <Attribut_Propriete_Associee("SetLibelleDesignation", True)> Private m_Libelle_Designation As String
    <Attribut_Index(1, 57)> <Attribut_Propriete_Associee("SetPapierDispo", True)> Private m_Papier_Disponible As Boolean
    <Attribut_Index(1, 58)> <Attribut_Propriete_Associee("SetUnitePrix", True)> Private m_Unite_Prix As String
    <Attribut_Index(1, 59)> <Attribut_Propriete_Associee("SetMntPhotoGravureInterneDetail", True)> Private m_Mnt_Photo_Gravure_Interne_Detail As Double
    ''' <summary>
    ''' Indexes 65 to 69 all name SetVide1, whose body is empty. The text at these positions is read
    ''' and dropped, and the Boolean fields keep their default False. They only hold the slot so
    ''' later indexes keep their numbers.
    ''' </summary>
    <Attribut_Index(1, 60)> <Attribut_Propriete_Associee("SetMntPhotoGravureExterneDetail", True)> Private m_Mnt_Photo_Gravure_Externe_Detail As Double
    <Attribut_Index(1, 61)> <Attribut_Propriete_Associee("SetMntPhotoCompoInterneDetail", True)> Private m_Mnt_Photo_Composition_Interne_Detail As Double
    <Attribut_Index(1, 62)> <Attribut_Propriete_Associee("SetMntPhotoCompoExterneDetail", True)> Private m_Mnt_Photo_Composition_Externe_Detail As Double
    <Attribut_Index(1, 63)> <Attribut_Propriete_Associee("SetMachineSansImpression", True)> Private m_Machine_Sans_Impression As Boolean
    <Attribut_Index(1, 64)> <Attribut_Propriete_Associee("SetBasculeImposee", True)> Private m_Bascule_Imposee As Boolean
    <Attribut_Index(1, 65)> <Attribut_Propriete_Associee("SetVide1", True)> Private m_Vide1 As Boolean
    <Attribut_Index(1, 66)> <Attribut_Propriete_Associee("SetVide1", True)> Private m_Vide2 As Boolean
    <Attribut_Index(1, 67)> <Attribut_Propriete_Associee("SetVide1", True)> Private m_Vide3 As Boolean
    <Attribut_Index(1, 68)> <Attribut_Propriete_Associee("SetVide1", True)> Private m_Vide4 As Boolean
    <Attribut_Index(1, 69)> <Attribut_Propriete_Associee("SetVide1", True)> Private m_Vide5 As Boolean
    <Attribut_Index(1, 70)> <Attribut_Propriete_Associee("SetOzalid", True)> Private m_Ozalid As Boolean
    <Attribut_Index(1, 71)> <Attribut_Propriete_Associee("SetDupli", True)> Private m_Dupli As Boolean
    <Attribut_Index(1, 72)> <Attribut_Propriete_Associee("SetMontage", True)> Private m_Montage As Boolean
    <Attribut_Index(1, 73)> <Attribut_Propriete_Associee("SetCopie_Plaque", True)> Private m_Copie_Plaques As Boolean
    <Attribut_Index(1, 74)> <Attribut_Propriete_Associee("SetPlaque_Speciale", True)> Private m_Plaque_Speciale As String
    <Attribut_Index(1, 75)> <Attribut_Propriete_Associee("SetMntSoustStraitDMP", True)> Private m_MntSoustStraitDMP As Double
    ''' <summary>
    ''' Like indexes 65 to 69, positions 81 to 83 go to the empty SetVide1 and store nothing.
    ''' </summary>
    <Attribut_Index(1, 76)> <Attribut_Propriete_Associee("SetPelliVernis", True)> Private m_Pelliculage_Vernis As String
    <Attribut_Index(1, 77)> <Attribut_Propriete_Associee("SetVernisMachineRecto", True)> Private m_Vernis_Machine_Recto As String
    <Attribut_Index(1, 78)> <Attribut_Propriete_Associee("SetVernisMachineVerso", True)> Private m_Vernis_Machine_Verso As String
    <Attribut_Index(1, 79)> <Attribut_Propriete_Associee("SetVerniRSRecto", True)> Private m_Verni_RS_Recto As String
    <Attribut_Index(1, 80)> <Attribut_Propriete_Associee("SetVerniRSVerso", True)> Private m_Verni_RS_Verso As String
    <Attribut_Index(1, 81)> <Attribut_Propriete_Associee("SetVide1", True)> Private m_Vide6 As Boolean
    <Attribut_Index(1, 82)> <Attribut_Propriete_Associee("SetVide1", True)> Private m_Vide7 As Boolean
    <Attribut_Index(1, 83)> <Attribut_Propriete_Associee("SetVide1", True)> Private m_Vide8 As Boolean
    <Attribut_Index(1, 84)> <Attribut_Propriete_Associee("SetRetiration", True)> Private m_Retiration As Boolean
    <Attribut_Index(1, 85)> <Attribut_Propriete_Associee("SetVernisMachineRectoAnc", True)> Private m_Vernis_Machine_Recto_Anc As String
    <Attribut_Index(1, 86)> <Attribut_Propriete_Associee("SetVernisMachineVersoAnc", True)> Private m_Vernis_Machine_Verso_Anc As String
    <Attribut_Index(1, 87)> <Attribut_Propriete_Associee("SetConsoArrdPaquet", True)> Private m_Consommation_Arrondie_Paquet As Integer
    <Attribut_Index(1, 88)> <Attribut_Propriete_Associee("SetVerniRSVersoAnc", True)> Private m_Verni_RS_Verso_Anc As String
    <Attribut_Index(1, 89)> <Attribut_Propriete_Associee("SetNbNumeroteur", True)> Private m_Nb_Numeroteur As Integer
    <Attribut_Index(1, 90)> <Attribut_Propriete_Associee("SetNbVolets", True)> Private m_Nb_Volets As Integer
    <Attribut_Index(1, 91)> <Attribut_Propriete_Associee("SetNbPliPara", True)> Private m_Nb_Plis_Paralleles As Integer
    <Attribut_Index(1, 92)> <Attribut_Propriete_Associee("SetQteCompo", True)> Private m_Qte_Composante As Integer
    <Attribut_Index(1, 93)> <Attribut_Propriete_Associee("SetNbPliPortefeuilles", True)> Private m_Nb_Plis_Portefeuilles As Integer
    <Attribut_Index(1, 94)> <Attribut_Propriete_Associee("SetNbPliRoules", True)> Private m_Nb_Plis_Roules As Integer
    <Attribut_Index(1, 95)> <Attribut_Propriete_Associee("SetPrixMoyEncreKg", True)> Private m_Prix_Moyen_Encre_Kg As Double
    <Attribut_Index(1, 96)> <Attribut_Propriete_Associee("SetRogne", True)> Private m_Rogne As Integer
    <Attribut_Index(1, 97)> <Attribut_Propriete_Associee("SetDepassant", True)> Private m_Depassant As Integer
    <Attribut_Index(1, 98)> <Attribut_Propriete_Associee("SetDoubleCoupe", True)> Private m_Double_Coupe As Integer
    <Attribut_Index(1, 99)> <Attribut_Propriete_Associee("SetGrecage", True)> Private m_Grecage As Integer
    <Attribut_Index(1, 100)> <Attribut_Propriete_Associee("SetFormatPapierXMaxDispo", True)> Private m_Format_Papier_X_Max_Dispo As Integer
    <Attribut_Index(1, 101)> <Attribut_Propriete_Associee("SetFormatPapierYMaxDispo", True)> Private m_Format_Papier_Y_Max_Dispo As Integer
    ''' <summary>
    ''' The recto plate list is filled by the Set_Infos_Plaques_Recto overloads rather than by a
    ''' single-argument setter. Unlike the scalar fields, its Attribut_Propriete_Associee has no
    ''' True flag. Each element is a Memo_Devis_Info_Composante_Plaque, as Attribut_Structure
    ''' states.
    ''' </summary>
    <Attribut_Bloc(Type_Bloc_Memo.Repetable_Fixe)> <Attribut_Type_Champ(Type_Champ_Memo.Tableau_Ligne)> <Attribut_Separateur(Type_Champ_Separateur.Virgule)> <Attribut_Longueur(1)> <Attribut_Structure(GetType(Memo_Devis_Info_Composante_Plaque))> <Attribut_Index(1, 102)> <Attribut_Propriete_Associee("Set_Infos_Plaques_Recto")> Private m_info_Plaques_Recto As New List(Of Memo_Devis_Info_Composante_Plaque)
    ''' <summary>
    ''' Index 103 sits between the two plate lists and is discarded by SetVide1, so m_VidePlaque is
    ''' never set.
    ''' </summary>
    <Attribut_Index(1, 103)> <Attribut_Propriete_Associee("SetVide1", True)> Private m_VidePlaque As Boolean
    ''' <summary>
    ''' Mirror of the recto list at index 104, filled through the Set_Infos_Plaques_Verso overloads.
    ''' Changing one list's attributes without the other makes the two sides read differently.
    ''' </summary>
    <Attribut_Bloc(Type_Bloc_Memo.Repetable_Fixe)> <Attribut_Type_Champ(Type_Champ_Memo.Tableau_Ligne)> <Attribut_Separateur(Type_Champ_Separateur.Virgule)> <Attribut_Longueur(1)> <Attribut_Structure(GetType(Memo_Devis_Info_Composante_Plaque))> <Attribut_Index(1, 104)> <Attribut_Propriete_Associee("Set_Infos_Plaques_Verso")> Private m_info_Plaques_Verso As New List(Of Memo_Devis_Info_Composante_Plaque)

    ''' <summary>
    ''' This field carries an extra condition that compares Numero_Version with 124 using "&gt;=".
    ''' Of all the fields here, only this one is tied to that comparison, so whether it receives a
    ''' value depends on the condition's outcome rather than only on its index.
    ''' </summary>
    <Attribut_Index(1, 105)> <Attribut_Propriete_Associee("SetCoeffPoids", True)> <Attribut_Operateur(">=")> <Attribut_Condition_Validateur("Numero_Version", "124")> Private m_Coeff_Poids As Integer
    ''' <summary>
    ''' Filled at index 106, just before the list it sizes. The Nb_Type_Cahier_Dispo property
    ''' exposes it under the name used by the repetition attribute on the next field.
    ''' </summary>
    <Attribut_Index(1, 106)> <Attribut_Propriete_Associee("SetNbTypeCahierDispo", True)> Private m_Nb_Type_Cahier_Dispo As Integer
    ''' <summary>
    ''' Marked Repetable with length -1 and a repetition condition naming Nb_Type_Cahier_Dispo. The
    ''' number of entries is thus linked to the count read at index 106, unlike the plate lists,
    ''' which are Repetable_Fixe with length 1.
    ''' </summary>
    <Attribut_Bloc(Type_Bloc_Memo.Repetable)> <Attribut_Type_Champ(Type_Champ_Memo.Tableau_Ligne)> <Attribut_Separateur(Type_Champ_Separateur.Virgule)> <Attribut_Longueur(-1)> <Attribut_Structure(GetType(String))> <Attribut_Condition_Repetition("Nb_Type_Cahier_Dispo")> <Attribut_Index(1, 107)> <Attribut_Propriete_Associee("Set_Infos_Type_Cahier")> Private m_Info_Type_Cahier As New List(Of String)

    ''' <summary>
    ''' Returns the live list, not a copy. Callers that add or remove items change this block's
    ''' state, and Reset clears the same list they hold.
    ''' </summary>
    Public ReadOnly Property Infos_Plaques_Recto() As List(Of Memo_Devis_Info_Composante_Plaque)
        Get
            Return m_info_Plaques_Recto
        End Get
    End Property
    ''' <summary>
    ''' Lookup form: reads the element stored at the given position. An empty string returns a
    ''' fresh, unattached plate instead of touching the list.
    ''' </summary>
    Public Function Set_Infos_Plaques_Recto(ByVal s As String) As Memo_Devis_Info_Composante_Plaque
        If s = "" Then
            Return New Memo_Devis_Info_Composante_Plaque()
        End If
        ' Integer.Parse throws FormatException on non-numeric text. An index equal to or above
        ' Count throws ArgumentOutOfRangeException, so reads must follow the matching inserts.
        Dim ind As Integer = Integer.Parse(s)
        Return m_info_Plaques_Recto(ind)
    End Function
    ''' <summary>
    ''' Store form: inserts m at the parsed position and always returns Nothing. Because List.Insert
    ''' shifts later items, inserting "0" then "1" gives [first, second], while inserting "0" twice
    ''' puts the second item in front.
    ''' </summary>
    Public Function Set_Infos_Plaques_Recto(ByVal s As String, ByVal m As Memo_Devis_Info_Composante_Plaque) As Memo_Devis_Info_Composante_Plaque
        If s <> "" Then
            Dim Ind As Integer = Integer.Parse(s)
            ' Insert accepts any index from 0 to Count. Text like "2" on an empty list throws
            ' ArgumentOutOfRangeException, so positions must arrive in rising order starting at 0.
            m_info_Plaques_Recto.Insert(Ind, m)
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Same as the previous overload, but takes the base Memo_Bloc type. The list holds
    ''' Memo_Devis_Info_Composante_Plaque, so m is converted at run time and must really be a plate
    ''' instance, otherwise InvalidCastException is raised.
    ''' </summary>
    Public Function Set_Infos_Plaques_Recto(ByVal s As String, ByVal m As Memo_Bloc) As Memo_Devis_Info_Composante_Plaque
        If s <> "" Then
            Dim Ind As Integer = Integer.Parse(s)
            m_info_Plaques_Recto.Insert(Ind, m)
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the live verso list. The same sharing and Reset rules apply as for
    ''' Infos_Plaques_Recto.
    ''' </summary>
    Public ReadOnly Property Infos_Plaques_Verso() As List(Of Memo_Devis_Info_Composante_Plaque)
        Get
            Return m_info_Plaques_Verso
        End Get
    End Property
    ''' <summary>
    ''' Verso lookup: an empty string yields a new empty plate. Otherwise it returns the element at
    ''' the parsed index, with the same FormatException and range rules as the recto lookup.
    ''' </summary>
    Public Function Set_Infos_Plaques_Verso(ByVal s As String) As Memo_Devis_Info_Composante_Plaque
        If s = "" Then
            Return New Memo_Devis_Info_Composante_Plaque()
        End If
        Dim ind As Integer = Integer.Parse(s)
        Return m_info_Plaques_Verso(ind)
    End Function
    ''' <summary>
    ''' Verso store: inserts at the parsed index and returns Nothing. An empty string skips the
    ''' insert silently.
    ''' </summary>
    Public Function Set_Infos_Plaques_Verso(ByVal s As String, ByVal m As Memo_Devis_Info_Composante_Plaque) As Memo_Devis_Info_Composante_Plaque
        If s <> "" Then
            Dim Ind As Integer = Integer.Parse(s)
            m_info_Plaques_Verso.Insert(Ind, m)
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Base-type overload for verso. m is converted to Memo_Devis_Info_Composante_Plaque when
    ''' inserted and must be one.
    ''' </summary>
    Public Function Set_Infos_Plaques_Verso(ByVal s As String, ByVal m As Memo_Bloc) As Memo_Devis_Info_Composante_Plaque
        If s <> "" Then
            Dim Ind As Integer = Integer.Parse(s)
            m_info_Plaques_Verso.Insert(Ind, m)
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Lookup form for the string list. Empty input returns an empty string rather than reading the
    ''' list, and a numeric s returns the entry at that position.
    ''' </summary>
    Public Function Set_Infos_Type_Cahier(ByVal s As String) As String
        If s = "" Then
            Return ""
        End If
        Dim ind As Integer = Integer.Parse(s)
        Return m_Info_Type_Cahier(ind)
    End Function
    ''' <summary>
    ''' The argument roles differ from the plate overloads: here s is the value to store and m is
    ''' the position. For example, ("A", 0) then ("B", 1) gives ["A", "B"], and an empty s inserts
    ''' nothing.
    ''' </summary>
    Public Function Set_Infos_Type_Cahier(ByVal s As String, ByVal m As Integer) As String
        If s <> "" Then
            ' m must be between 0 and the current Count, or Insert throws
            ' ArgumentOutOfRangeException.
            m_Info_Type_Cahier.Insert(m, s)
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Read by name through the repetition attribute on m_Info_Type_Cahier. Renaming it without
    ''' updating that attribute string breaks the link.
    ''' </summary>
    Public ReadOnly Property Nb_Type_Cahier_Dispo() As Integer
        Get
            Return m_Nb_Type_Cahier_Dispo
        End Get
    End Property

    ''' <summary>
    ''' Removes every double-quote character anywhere in the text, not only around it. For example,
    ''' the input with quotes around ABC becomes ABC.
    ''' </summary>
    Public Sub SetDesignation(ByVal value As String)
        m_Designation = value.Replace("""", "")
    End Sub

    Public Sub SetTypeComposante(ByVal value As String)
        m_Type_Compo = value.Replace("""", "")
    End Sub

    ''' <summary>
    ''' Page count. Empty or non-integer text stores 0, following the TryParse rule noted on
    ''' m_Nb_Page.
    ''' </summary>
    Public Sub SetNombrePage(ByVal value As String)
        Integer.TryParse(value, m_Nb_Page)
    End Sub

    Public Sub SetFormatFiniX(ByVal value As String)
        Double.TryParse(value, m_FormatFini_X)
    End Sub

    Public Sub SetFormatFiniY(ByVal value As String)
        Double.TryParse(value, m_FormatFini_Y)
    End Sub

    Public Sub SetAmalgameX(ByVal value As String)
        Double.TryParse(value, m_Amalgame_X)
    End Sub

    Public Sub SetAmalgameY(ByVal value As String)
        Double.TryParse(value, m_Amalgame_Y)
    End Sub

    Public Sub SetFormatOuvertL(ByVal value As String)
        Double.TryParse(value, m_Format_Ouvert_L)
    End Sub

    Public Sub SetFormatOuvertH(ByVal value As String)
        Double.TryParse(value, m_Format_Ouvert_H)
    End Sub

    ''' <summary>
    ''' Quality code is quote-stripped with Replace, while the matching label at index 55 goes
    ''' through ParseString. The two may treat the same text differently.
    ''' </summary>
    Public Sub SetCodeQualite(ByVal value As String)
        m_Code_Qualite = value.Replace("""", "")
    End Sub

    Public Sub SetCodeDesignation(ByVal value As String)
        m_Code_Designation = value.Replace("""", "")
    End Sub

    ''' <summary>
    ''' String fields from here on go through Memo_Bloc.ParseString, not Replace. How quotes or
    ''' Nothing are handled is decided there.
    ''' </summary>
    Public Sub SetCouleurPap(ByVal value As String)
        m_Couleur_Pap = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetNbFaces(ByVal value As String)
        Byte.TryParse(value, m_Nb_Faces)
    End Sub

    Public Sub SetGrammage(ByVal value As String)
        Integer.TryParse(value, m_Grammage)
    End Sub

    Public Sub SetSensPapierIndif(ByVal value As String)
        m_Sens_Papier_Indif = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetPapierFourni(ByVal value As String)
        m_Papier_Fourni = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetPoidsTheorique(ByVal value As String)
        Double.TryParse(value, m_Poids_Theorique)
    End Sub

    Public Sub SetFabrication(ByVal value As String)
        m_Fabrication = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetFormatImposerX(ByVal value As String)
        Double.TryParse(value, m_Format_Imposer_X)
    End Sub

    Public Sub SetFormatImposerY(ByVal value As String)
        Double.TryParse(value, m_Format_Imposer_Y)
    End Sub

    Public Sub SetPrixPapier(ByVal value As String)
        Double.TryParse(value, m_Prix_Papier)
    End Sub

    ''' <summary>
    ''' Fills m_Quantite_Prix at index 22. The method name in the attribute must match this spelling
    ''' exactly.
    ''' </summary>
    Public Sub SetQuanitePrix(ByVal value As String)
        Integer.TryParse(value, m_Quantite_Prix)
    End Sub

    Public Sub SetNbCoulRecto(ByVal value As String)
        Integer.TryParse(value, m_Nb_Couleur_Recto)
    End Sub

    Public Sub SetNoirRecto(ByVal value As String)
        m_Noir_Recto = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetQuadriRecto(ByVal value As String)
        m_Quadri_Recto = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetPrctEncreRecto(ByVal value As String)
        Double.TryParse(value, m_Prct_Encre_Recto)
    End Sub

    Public Sub SetEpaiPapMicron(ByVal value As String)
        Double.TryParse(value, m_Epais_Pap_Micron)
    End Sub

    Public Sub SetNbCoulVerso(ByVal value As String)
        Integer.TryParse(value, m_Nb_Couleur_Verso)
    End Sub

    Public Sub SetNoirVerso(ByVal value As String)
        m_Noir_Verso = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetQuadriVerso(ByVal value As String)
        m_Quadri_Verso = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetPrctEncreVerso(ByVal value As String)
        Double.TryParse(value, m_Prct_Encre_Verso)
    End Sub

    Public Sub SetNbPantones(ByVal value As String)
        Integer.TryParse(value, m_Nb_Pantones)
    End Sub

    Public Sub SetNbCoulBascul(ByVal value As String)
        Integer.TryParse(value, m_Nb_Coul_Bascul)
    End Sub

    Public Sub SetBascule(ByVal value As String)
        m_Bascule = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetNbChangePlaque(ByVal value As String)
        Integer.TryParse(value, m_Nb_Change_Plaque)
    End Sub

    Public Sub SetTypeCompoCarnet(ByVal value As String)
        m_Type_Composante_Carnet = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetMntPhotoGravureInterne(ByVal value As String)
        Double.TryParse(value, m_Mnt_Photo_Gravure_Interne)
    End Sub

    Public Sub SetMntPhotoGravureExterne(ByVal value As String)
        Double.TryParse(value, m_Mnt_Photo_Gravure_Externe)
    End Sub

    Public Sub SetEquerragePapier(ByVal value As String)
        m_Equerrage_Papier = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetMntPhotoCompoInterne(ByVal value As String)
        Double.TryParse(value, m_Mnt_Photo_Compo_Interne)
    End Sub

    Public Sub SetMntPhotoCompoExterne(ByVal value As String)
        Double.TryParse(value, m_Mnt_Photo_Compo_Externe)
    End Sub

    Public Sub SetCodeMachineImposee(ByVal value As String)
        m_Code_Machine_Imposee = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetImpositionForceeGC(ByVal value As String)
        m_Impos_Force_Grd_Cote = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetImpositionForceePC(ByVal value As String)
        m_Impos_Force_Pti_Cote = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetSensPoses(ByVal value As String)
        m_Sens_Poses = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetEpaisCompoCarnet(ByVal value As String)
        Double.TryParse(value, m_Epais_Composante_Carnet)
    End Sub

    Public Sub SetMassicot(ByVal value As String)
        m_Massicot = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetNumCompoTemp(ByVal value As String)
        m_Num_Composante_Tempo = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetNbChangeVerso(ByVal value As String)
        Integer.TryParse(value, m_Nb_Change_Verso)
    End Sub

    Public Sub SetNbChangeIndent(ByVal value As String)
        Integer.TryParse(value, m_Nb_Change_Indentique)
    End Sub

    Public Sub SetNbChangeQuadriRecto(ByVal value As String)
        Integer.TryParse(value, m_Nb_Change_Quadri_Recto)
    End Sub

    Public Sub SetNbChangeQuadriVerso(ByVal value As String)
        Integer.TryParse(value, m_Nb_Change_Quadri_Verso)
    End Sub

    ''' <summary>
    ''' m_Vernis_Pelliculage is an Integer filled by TryParse, while m_Pelliculage_Vernis at index
    ''' 76 is a String. Do not swap their setters.
    ''' </summary>
    Public Sub SetVernisPelliculage(ByVal value As String)
        Integer.TryParse(value, m_Vernis_Pelliculage)
    End Sub

    Public Sub SetTalonComposanteCarnet(ByVal value As String)
        m_Talon_Composante_Carnet = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetLibelleQualite(ByVal value As String)
        m_Libelle_Qualite = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetLibelleDesignation(ByVal value As String)
        m_Libelle_Designation = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetPapierDispo(ByVal value As String)
        m_Papier_Disponible = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetUnitePrix(ByVal value As String)
        m_Unite_Prix = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetMntPhotoGravureInterneDetail(ByVal value As String)
        Double.TryParse(value, m_Mnt_Photo_Gravure_Interne_Detail)
    End Sub

    Public Sub SetMntPhotoGravureExterneDetail(ByVal value As String)
        Double.TryParse(value, m_Mnt_Photo_Gravure_Externe_Detail)
    End Sub

    Public Sub SetMntPhotoCompoInterneDetail(ByVal value As String)
        Double.TryParse(value, m_Mnt_Photo_Composition_Interne_Detail)
    End Sub

    Public Sub SetMntPhotoCompoExterneDetail(ByVal value As String)
        Double.TryParse(value, m_Mnt_Photo_Composition_Externe_Detail)
    End Sub

    Public Sub SetMachineSansImpression(ByVal value As String)
        m_Machine_Sans_Impression = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetBasculeImposee(ByVal value As String)
        m_Bascule_Imposee = Memo_Bloc.ParseBoolean(value)
    End Sub

    ''' <summary>
    ''' Empty on purpose for the placeholder indexes. Giving it a body would affect all nine fields
    ''' that name it.
    ''' </summary>
    Public Sub SetVide1(ByVal value As String)
    End Sub

    Public Sub SetOzalid(ByVal value As String)
        m_Ozalid = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetDupli(ByVal value As String)
        m_Dupli = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetMontage(ByVal value As String)
        m_Montage = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetCopie_Plaque(ByVal value As String)
        m_Copie_Plaques = Memo_Bloc.ParseBoolean(value)
    End Sub

    Public Sub SetPlaque_Speciale(ByVal value As String)
        m_Plaque_Speciale = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetMntSoustStraitDMP(ByVal value As String)
        Double.TryParse(value, m_MntSoustStraitDMP)
    End Sub

    Public Sub SetPelliVernis(ByVal value As String)
        m_Pelliculage_Vernis = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetVernisMachineRecto(ByVal value As String)
        m_Vernis_Machine_Recto = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetVernisMachineVerso(ByVal value As String)
        m_Vernis_Machine_Verso = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetVerniRSRecto(ByVal value As String)
        m_Verni_RS_Recto = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetVerniRSVerso(ByVal value As String)
        m_Verni_RS_Verso = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetRetiration(ByVal value As String)
        m_Retiration = Memo_Bloc.ParseBoolean(value)
    End Sub

    ''' <summary>
    ''' The "Anc" setters fill separate fields. There is no SetVerniRSRectoAnc, so only the verso RS
    ''' varnish has this extra copy.
    ''' </summary>
    Public Sub SetVernisMachineRectoAnc(ByVal value As String)
        m_Vernis_Machine_Recto_Anc = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetVernisMachineVersoAnc(ByVal value As String)
        m_Vernis_Machine_Verso_Anc = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetConsoArrdPaquet(ByVal value As String)
        Integer.TryParse(value, m_Consommation_Arrondie_Paquet)
    End Sub

    Public Sub SetVerniRSVersoAnc(ByVal value As String)
        m_Verni_RS_Verso_Anc = Memo_Bloc.ParseString(value)
    End Sub

    Public Sub SetNbNumeroteur(ByVal value As String)
        Integer.TryParse(value, m_Nb_Numeroteur)
    End Sub

    Public Sub SetNbVolets(ByVal value As String)
        Integer.TryParse(value, m_Nb_Volets)
    End Sub

    Public Sub SetNbPliPara(ByVal value As String)
        Integer.TryParse(value, m_Nb_Plis_Paralleles)
    End Sub

    Public Sub SetQteCompo(ByVal value As String)
        Integer.TryParse(value, m_Qte_Composante)
    End Sub

    Public Sub SetNbPliPortefeuilles(ByVal value As String)
        Integer.TryParse(value, m_Nb_Plis_Portefeuilles)
    End Sub

    Public Sub SetNbPliRoules(ByVal value As String)
        Integer.TryParse(value, m_Nb_Plis_Roules)
    End Sub

    Public Sub SetPrixMoyEncreKg(ByVal value As String)
        Double.TryParse(value, m_Prix_Moyen_Encre_Kg)
    End Sub

    Public Sub SetRogne(ByVal value As String)
        Integer.TryParse(value, m_Rogne)
    End Sub

    Public Sub SetDepassant(ByVal value As String)
        Integer.TryParse(value, m_Depassant)
    End Sub

    Public Sub SetDoubleCoupe(ByVal value As String)
        Integer.TryParse(value, m_Double_Coupe)
    End Sub

    Public Sub SetGrecage(ByVal value As String)
        Integer.TryParse(value, m_Grecage)
    End Sub

    ''' <summary>
    ''' Maximum paper format values are Integers, unlike the finished and imposed formats, which are
    ''' Doubles. A decimal value such as "64.5" fails and stores 0 here.
    ''' </summary>
    Public Sub SetFormatPapierXMaxDispo(ByVal value As String)
        Integer.TryParse(value, m_Format_Papier_X_Max_Dispo)
    End Sub

    Public Sub SetFormatPapierYMaxDispo(ByVal value As String)
        Integer.TryParse(value, m_Format_Papier_Y_Max_Dispo)
    End Sub

    ''' <summary>
    ''' Sets the count that m_Info_Type_Cahier's repetition condition refers to. It is reached at
    ''' index 106, before the list at 107.
    ''' </summary>
    Public Sub SetNbTypeCahierDispo(ByVal value As String)
        Integer.TryParse(value, m_Nb_Type_Cahier_Dispo)
    End Sub

    ''' <summary>
    ''' Only sets the field. Any version check comes from the attributes on m_Coeff_Poids, not from
    ''' this method.
    ''' </summary>
    Public Sub SetCoeffPoids(ByVal value As String)
        Integer.TryParse(value, m_Coeff_Poids)
    End Sub

    ''' <summary>
    ''' Only calls the base constructor. The three lists are created by their field initialisers,
    ''' and the other fields start at their type defaults.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Clearing the lists is required because they are filled with Insert. Without it, a second
    ''' fill would insert new plates in front of the old ones, so index 0 would hold the new first
    ''' plate and the previous entries would follow.
    ''' </summary>
    Public Overrides Sub Reset()
        ' The base reset runs first. This class's scalar fields are not cleared here and keep
        ' their last values until their setters run again.
        MyBase.Reset()
        m_info_Plaques_Recto.Clear()
        m_info_Plaques_Verso.Clear()
        ' Clears the list in place, so references obtained earlier now see an empty list.
        m_Info_Type_Cahier.Clear()
    End Sub
End Class
