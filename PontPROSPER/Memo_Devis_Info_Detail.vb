''' <summary>
''' Quote details read field by field from the saved text. Each field names its setter through
''' Attribut_Propriete_Associee, and that setter receives the raw text of the field.
''' </summary>
Public Class Memo_Devis_Info_Detail
    Inherits Memo_Bloc

    ''' <summary>
    ''' The setter name is a string, so the compiler does not check it. Renaming SetNBCarnets
    ''' without updating this attribute raises no build error.
    ''' </summary>
    <Attribut_Index(1)> _
    <Attribut_Propriete_Associee("SetNBCarnets", True)> _
    Private m_NbCarnets As Integer

    ''' <summary>
    ''' Like every non-array setter named in this class, SetNBLiasses takes a single String, while
    ''' the four array fields further down name setters that also take a slot index.
    ''' </summary>
    <Attribut_Index(2)> _
    <Attribut_Propriete_Associee("SetNBLiasses", True)> _
    Private m_NbLiasses As Integer

    ''' <summary>
    ''' Filled through Integer.TryParse, so text with a decimal part such as "40.5" leaves this
    ''' field at 0 rather than rounding it.
    ''' </summary>
    <Attribut_Index(3)> _
    <Attribut_Propriete_Associee("SetQteCalageFaco", True)> _
    Private m_Qte_Cal_Faco As Integer

    ''' <summary>
    ''' Read with Double.TryParse under the current culture, so the separator rules described at
    ''' SetTauxMargeGlob apply to this rate as well.
    ''' </summary>
    <Attribut_Index(4)> _
    <Attribut_Propriete_Associee("SetTauxPasseFaco", True)> _
    Private m_Taux_Passe_Faco As Double

    <Attribut_Index(5)> _
    <Attribut_Propriete_Associee("SetQteFaco", True)> _
    Private m_Qte_Faco As Integer

    '/////// Champs devis info //////////
    <Attribut_Index(6)> _
    <Attribut_Propriete_Associee("SetAJour", True)> _
    Private m_A_Jour As Byte

    ''' <summary>
    ''' Kept as a Double internally even though TotalGene1 hands it out as a rounded Integer;
    ''' TotalGene2 to 4 return their Doubles unchanged.
    ''' </summary>
    <Attribut_Index(7)> _
    <Attribut_Propriete_Associee("SetTotalGene1", True)> _
    Private m_Total_Gene_1 As Double

    <Attribut_Index(8)> _
    <Attribut_Propriete_Associee("SetTotalGene2", True)> _
    Private m_Total_Gene_2 As Double

    <Attribut_Index(9)> _
    <Attribut_Propriete_Associee("SetTotalGene3", True)> _
    Private m_Total_Gene_3 As Double

    <Attribut_Index(10)> _
    <Attribut_Propriete_Associee("SetTotalGene4", True)> _
    Private m_Total_Gene_4 As Double

    ''' <summary>
    ''' Declared Double but filled by Integer.TryParse in SetQteSup1: VB parses into a temporary
    ''' Integer and copies it back, so this field only ever receives whole numbers from loading.
    ''' </summary>
    <Attribut_Index(11)> _
    <Attribut_Propriete_Associee("SetQteSup1", True)> _
    Private m_Qte_Sup_1 As Double
    '///////////////////////////////////////


    <Attribut_Index(12)> _
    <Attribut_Propriete_Associee("SetNumDevisRappel", True)> _
    Private m_Num_Devi_Rappel As String
    '////// Champs version 3.0 //////
    '///////////////////////////////////
    <Attribut_Index(1, 2)> _
    <Attribut_Propriete_Associee("SetQteSup2", True)> _
Private m_Qte_Sup_2 As Double

    ''' <summary>
    ''' From the field above onward the index carries a second argument; the first argument restarts
    ''' at 1 for each second value, which is 2 for this group and 3 to 8 for the groups further
    ''' down.
    ''' </summary>
    <Attribut_Index(2, 2)> _
    <Attribut_Propriete_Associee("SetQteSup3", True)> _
    Private m_Qte_Sup_3 As Double

    <Attribut_Index(3, 2)> _
    <Attribut_Propriete_Associee("SetTauxMargeGlob", True)> _
    Private m_Taux_Marge_Global As Double

    <Attribut_Index(4, 2)> _
    <Attribut_Propriete_Associee("SetFraisFinance", True)> _
    Private m_Frais_Financiers As Double

    <Attribut_Index(5, 2)> _
    <Attribut_Propriete_Associee("SetNDEVPP", True)> _
    Private m_NDEVPP As String

    <Attribut_Index(6, 2)> _
    <Attribut_Propriete_Associee("SetTypeFab1", True)> _
    Private m_Type_Fab_1 As Integer

    <Attribut_Index(7, 2)> _
    <Attribut_Propriete_Associee("SetTypeFab2", True)> _
    Private m_Type_Fab_2 As Integer

    <Attribut_Index(8, 2)> _
    <Attribut_Propriete_Associee("SetTypeFab3", True)> _
    Private m_Type_Fab_3 As Integer

    ''' <summary>
    ''' Set only by SetDevisTTC, which turns the stored marker text into True or False and never
    ''' leaves a previous value in place.
    ''' </summary>
    <Attribut_Index(9, 2)> _
    <Attribut_Propriete_Associee("SetDevisTTC", True)> _
    Private m_Devis_TTC As Boolean

    ''' <summary>
    ''' Filled by SetCptImput with every double quote removed, and set to "" by Reset.
    ''' </summary>
    <Attribut_Index(10, 2)> _
    <Attribut_Propriete_Associee("SetCptImput", True)> _
    Private m_Compte_Imput As String

    <Attribut_Index(11, 2)> _
    <Attribut_Propriete_Associee("SetTTC", True)> _
    Private m_TTC As Double

    ''' <summary>
    ''' The properties in this class have no setters; field values change only through the Set
    ''' methods and Reset, apart from the finishing arrays, whose contents callers can write.
    ''' </summary>
    Public ReadOnly Property NBCarnets() As Integer
        Get
            Return Me.m_NbCarnets
        End Get
    End Property

    Public ReadOnly Property NBLiasses() As Integer
        Get
            Return Me.m_NbLiasses
        End Get
    End Property

    Public ReadOnly Property QteCalageFaco() As Integer
        Get
            Return Me.m_Qte_Cal_Faco
        End Get
    End Property

    Public ReadOnly Property TauxPasseFaco() As Double
        Get
            Return Me.m_Taux_Passe_Faco
        End Get
    End Property

    Public ReadOnly Property QteFaco() As Integer
        Get
            Return Me.m_Qte_Faco
        End Get
    End Property

    Public ReadOnly Property AJour() As Byte
        Get
            Return Me.m_A_Jour
        End Get
    End Property

    ''' <summary>
    ''' CInt rounds to the nearest whole number, with halves going to the even one: 2.5 gives 2 and
    ''' 3.5 gives 4. A total outside the Integer range throws OverflowException.
    ''' </summary>
    Public ReadOnly Property TotalGene1() As Integer
        Get
            Return CInt(Me.m_Total_Gene_1)
        End Get
    End Property

    ''' <summary>
    ''' Unlike TotalGene1, this returns the stored Double as is, so a loaded 2.5 reads back as 2.5
    ''' here.
    ''' </summary>
    Public ReadOnly Property TotalGene2() As Double
        Get
            Return Me.m_Total_Gene_2
        End Get
    End Property

    Public ReadOnly Property TotalGene3() As Double
        Get
            Return Me.m_Total_Gene_3
        End Get
    End Property

    Public ReadOnly Property TotalGene4() As Double
        Get
            Return Me.m_Total_Gene_4
        End Get
    End Property

    ''' <summary>
    ''' Rounds with CInt in the same way as TotalGene1. QteSup2 and QteSup3 below do the same.
    ''' </summary>
    Public ReadOnly Property QteSup1() As Integer
        Get
            ' SetQteSup1 stores whole numbers only, so for values loaded through it this CInt
            ' never actually rounds; it only matters if the field gets a fractional value some
            ' other way.
            Return CInt(Me.m_Qte_Sup_1)
        End Get
    End Property

    Public ReadOnly Property NumDevisRappel() As String
        Get
            Return Me.m_Num_Devi_Rappel
        End Get
    End Property

    Public ReadOnly Property QteSup2() As Integer
        Get
            ' m_Qte_Sup_2 is also filled through Integer.TryParse, so, as with QteSup1, a loaded
            ' value converts without change unless it is beyond the Integer range.
            Return CInt(Me.m_Qte_Sup_2)
        End Get
    End Property

    Public ReadOnly Property QteSup3() As Integer
        Get
            Return CInt(Me.m_Qte_Sup_3)
        End Get
    End Property

    Public ReadOnly Property TauxMargeGlob() As Double
        Get
            Return Me.m_Taux_Marge_Global
        End Get
    End Property

    Public ReadOnly Property FraisFinance() As Double
        Get
            Return Me.m_Frais_Financiers
        End Get
    End Property

    ''' <summary>
    ''' True only when the loaded text was the #TRUE# marker; a fresh instance and Reset both give
    ''' False.
    ''' </summary>
    Public ReadOnly Property Devis_TTC() As Boolean
        Get
            Return Me.m_Devis_TTC
        End Get
    End Property

    Public ReadOnly Property Compte_Imputation() As String
        Get
            Return Me.m_Compte_Imput
        End Get
    End Property

    Public ReadOnly Property Montant_TTC() As Double
        Get
            Return Me.m_TTC
        End Get
    End Property

    ''' <summary>
    ''' CStr of an Integer field, so an unset or unparsed value reads "0" and never an empty string.
    ''' The same holds for types 2 and 3.
    ''' </summary>
    Public ReadOnly Property Type_Fabrication_1() As String
        Get
            Return CStr(Me.m_Type_Fab_1)
        End Get
    End Property

    Public ReadOnly Property Type_Fabrication_2() As String
        Get
            Return CStr(Me.m_Type_Fab_2)
        End Get
    End Property

    Public ReadOnly Property Type_Fabrication_3() As String
        Get
            Return CStr(Me.m_Type_Fab_3)
        End Get
    End Property


    '///////// Pour version 4 //////////
    <Attribut_Index(1, 3)> _
    <Attribut_Propriete_Associee("SetQuantite", True)> _
    Private m_Qte As Integer

    ''' <summary>
    ''' Filled by SetQuantite through Integer.TryParse; Reset sets it back to 0.
    ''' </summary>
    Public ReadOnly Property Quantite() As Integer
        Get
            Return Me.m_Qte
        End Get
    End Property

    <Attribut_Index(2, 3)> _
    <Attribut_Propriete_Associee("SetFormatFini_X", True)> _
    Private m_Format_Fini_X As Double

    Public ReadOnly Property FormatFini_X() As Double
        Get
            Return Me.m_Format_Fini_X
        End Get
    End Property

    <Attribut_Index(3, 3)> _
    <Attribut_Propriete_Associee("SetFormatFini_Y", True)> _
    Private m_Format_Fini_Y As Double

    Public ReadOnly Property FormatFini_Y() As Double
        Get
            Return Me.m_Format_Fini_Y
        End Get
    End Property

    <Attribut_Index(4, 3)> _
    <Attribut_Propriete_Associee("SetTauxComm", True)> _
    Private m_Taux_Commision As Double

    Public ReadOnly Property Taux_Commission() As Double
        Get
            Return Me.m_Taux_Commision
        End Get
    End Property

    <Attribut_Index(5, 3)> _
    <Attribut_Propriete_Associee("SetTauxChargeComm", True)> _
    Private m_Taux_Charge_Comm As Double

    Public ReadOnly Property Taux_Charge_Commission() As Double
        Get
            Return Me.m_Taux_Charge_Comm
        End Get
    End Property

    <Attribut_Index(6, 3)> _
    <Attribut_Propriete_Associee("SetPoidsExempl", True)> _
Private m_Poids_Exemplaire As Double

    ''' <summary>
    ''' Late binding converts the Double to text using the current culture, so a weight of 1.5 reads
    ''' "1,5" under fr-FR and "1.5" under en-US, and the value after Reset reads "0".
    ''' </summary>
    Public ReadOnly Property Poids_Exemplaire() As String
        Get
            Return Me.m_Poids_Exemplaire
        End Get
    End Property

    <Attribut_Index(7, 3)> _
    <Attribut_Propriete_Associee("SetChargesComm_Fixe", True)> _
    Private m_Charge_Comm_Fixe As Double

    Public ReadOnly Property Charges_Commission_Fixe() As Double
        Get
            Return Me.m_Charge_Comm_Fixe
        End Get
    End Property

    <Attribut_Index(8, 3)> _
    <Attribut_Propriete_Associee("SetChargesComm_Var", True)> _
    Private m_Charge_Comm_Var As Double

    Public ReadOnly Property Charges_Commission_Variable() As Double
        Get
            Return Me.m_Charge_Comm_Var
        End Get
    End Property

    <Attribut_Index(9, 3)> _
    <Attribut_Propriete_Associee("SetDevisEuro", True)> _
    Private m_Devis_Euro As Boolean

    Public ReadOnly Property Devis_En_Euro() As Boolean
        Get
            Return Me.m_Devis_Euro
        End Get
    End Property

    ''' <summary>
    ''' Byte field, so SetQteSupp1_Supprime stores 0 for anything outside 0 to 255 or not a whole
    ''' number.
    ''' </summary>
    <Attribut_Index(10, 3)> _
    <Attribut_Propriete_Associee("SetQteSupp1_Supprime", True)> _
    Private m_Qte_Suppl1_Suppr As Byte

    ''' <summary>
    ''' The Byte is widened to Double, so the result is always a whole number from 0 to 255.
    ''' </summary>
    Public ReadOnly Property Quantite_Supplementaire_1_Supprimée() As Double
        Get
            Return Me.m_Qte_Suppl1_Suppr
        End Get
    End Property

    ''' <summary>
    ''' New String(6) makes seven slots, indices 0 to 6. Reset walks Length, so changing this bound
    ''' needs no matching change there.
    ''' </summary>
    <Attribut_Index(1, 4)> _
<Attribut_Propriete_Associee("SetFinitionCarnet1", True)> _
<Attribut_Longueur(6)> _
<Attribut_Type_Champ(Type_Champ_Memo.Tableau)> _
Private m_Finitions_Carnets_1() As String = New String(6) {}

    ''' <summary>
    ''' Returns the array object itself, not a copy: a caller writing into it changes this instance,
    ''' and later SetFinitionCarnet1 calls or Reset show up in any reference the caller kept.
    ''' </summary>
    Public ReadOnly Property Finitions_Carnet_1() As String()
        Get
            Return Me.m_Finitions_Carnets_1
        End Get
    End Property

    <Attribut_Index(1, 5)> _
    <Attribut_Propriete_Associee("SetFinitionCarnet2", True)> _
    <Attribut_Longueur(6)> _
    <Attribut_Type_Champ(Type_Champ_Memo.Tableau)> _
    Private m_Finitions_Carnets_2() As String = New String(6) {}

    ''' <summary>
    ''' Same reference behaviour as Finitions_Carnet_1, over the second array.
    ''' </summary>
    Public ReadOnly Property Finitions_Carnet_2() As String()
        Get
            Return Me.m_Finitions_Carnets_2
        End Get
    End Property

    <Attribut_Index(1, 6)> _
  <Attribut_Propriete_Associee("SetFinitionCarnet3", True)> _
  <Attribut_Longueur(6)> _
  <Attribut_Type_Champ(Type_Champ_Memo.Tableau)> _
  Private m_Finitions_Carnets_3() As String = New String(6) {}

    Public ReadOnly Property Finitions_Carnet_3() As String()
        Get
            Return Me.m_Finitions_Carnets_3
        End Get
    End Property

    <Attribut_Index(1, 7)> _
<Attribut_Propriete_Associee("SetFinitionCarnet4", True)> _
<Attribut_Longueur(6)> _
<Attribut_Type_Champ(Type_Champ_Memo.Tableau)> _
Private m_Finitions_Carnets_4() As String = New String(6) {}

    Public ReadOnly Property Finitions_Carnet_4() As String()
        Get
            Return Me.m_Finitions_Carnets_4
        End Get
    End Property

    <Attribut_Index(1, 8)> _
<Attribut_Propriete_Associee("SetCalculCoutFinition", True)> _
Private m_Calcul_Cout_Finit As Byte

    ''' <summary>
    ''' Byte filled by Byte.TryParse, so "3" gives 3 while "3.0", "-1" or "300" give 0.
    ''' </summary>
    Public ReadOnly Property Calcul_Cout_Finition() As Byte
        Get
            Return Me.m_Calcul_Cout_Finit
        End Get
    End Property

    <Attribut_Index(2, 8)> _
<Attribut_Propriete_Associee("SetLargeurDosFinition", True)> _
Private m_Largeur_Dos_Finit As Double

    ''' <summary>
    ''' Read with Double.TryParse under the current culture, like the other Double fields.
    ''' </summary>
    Public ReadOnly Property Largeur_Dos_Finition() As Double
        Get
            Return Me.m_Largeur_Dos_Finit
        End Get
    End Property

    <Attribut_Index(3, 8)> _
    <Attribut_Propriete_Associee("SetCoutMetreFinition", True)> _
    Private m_Cout_Metre_Finit As Double

    Public ReadOnly Property Cout_Metre_Finition() As Double
        Get
            Return Me.m_Cout_Metre_Finit
        End Get
    End Property

    <Attribut_Index(4, 8)> _
    <Attribut_Propriete_Associee("SetModeCarnetBloc", True)> _
    Private m_Mode_Carnet_Bloc As Byte

    Public ReadOnly Property Mode_Carnet_Bloc() As Byte
        Get
            Return Me.m_Mode_Carnet_Bloc
        End Get
    End Property

    <Attribut_Index(5, 8)> _
    <Attribut_Propriete_Associee("SetLiasse_Fiche", True)> _
    Private m_Liasse_Fiche As String

    Public ReadOnly Property Libelle_Liasse_Fiche() As String
        Get
            Return m_Liasse_Fiche
        End Get
    End Property

    '//////////// Deserialisation ///////////////
#Region "Fonctions appelees lors de la deserialisation"
    ''' <summary>
    ''' Integer.TryParse writes through a temporary Integer that VB copies back into the Double
    ''' field, so " 7 " gives 7.0 (surrounding spaces are allowed) and "7.5" gives 0.0.
    ''' </summary>
    Public Sub SetQteSup2(ByVal value As String)
        Integer.TryParse(value, Me.m_Qte_Sup_2)
    End Sub

    Public Sub SetQteSup3(ByVal value As String)
        Integer.TryParse(value, Me.m_Qte_Sup_3)
    End Sub

    ''' <summary>
    ''' Double.TryParse reads with the current culture. Under fr-FR, "1.5" fails and stores 0. Under
    ''' en-US, "1,5" is read as 15 because group separators are accepted.
    ''' </summary>
    Public Sub SetTauxMargeGlob(ByVal value As String)
        Double.TryParse(value, Me.m_Taux_Marge_Global)
    End Sub

    Public Sub SetFraisFinance(ByVal value As String)
        ' Uses the same culture-dependent Double parsing as SetTauxMargeGlob, so a value saved
        ' under one culture can read differently under another.
        Double.TryParse(value, Me.m_Frais_Financiers)
    End Sub

    ''' <summary>
    ''' Every double quote is removed, including any inside the text. A Nothing value throws
    ''' NullReferenceException.
    ''' </summary>
    Public Sub SetNDEVPP(ByVal value As String)
        Me.m_NDEVPP = value.Replace("""", "")
    End Sub

    Public Sub SetTypeFab1(ByVal value As String)
        ' Example: " 3 " parses to 3 and Type_Fabrication_1 returns "3"; "3.0" or "" store 0 and
        ' it returns "0".
        Integer.TryParse(value, Me.m_Type_Fab_1)
    End Sub

    Public Sub SetTypeFab2(ByVal value As String)
        ' Same parsing and zero fallback as SetTypeFab1, for the second fabrication type.
        Integer.TryParse(value, Me.m_Type_Fab_2)
    End Sub

    Public Sub SetTypeFab3(ByVal value As String)
        Integer.TryParse(value, Me.m_Type_Fab_3)
    End Sub

    ''' <summary>
    ''' Only the exact marker #TRUE#, after surrounding spaces are trimmed, gives True. Empty text,
    ''' any other spelling or a number gives False. A later load therefore never keeps an earlier
    ''' True by accident.
    ''' </summary>
    Public Sub SetDevisTTC(ByVal value As String)
        If Trim(value) = "#TRUE#" Then
            Me.m_Devis_TTC = True
        Else
            Me.m_Devis_TTC = False
        End If
    End Sub


    Public Sub SetCptImput(ByVal value As String)
        ' Strips double quotes the same way SetNDEVPP does, so the quoted text "AB12" becomes
        ' AB12, and a Nothing value throws in the same way.
        Me.m_Compte_Imput = value.Replace("""", "")

    End Sub

    Public Sub SetTTC(ByVal value As String)
        ' A value that fails to parse stores 0.0, so Montant_TTC cannot tell a true zero amount
        ' from unreadable text.
        Double.TryParse(value, Me.m_TTC)
    End Sub

    ''' <summary>
    ''' On text that does not parse, TryParse writes 0 into its field. Empty or bad input replaces
    ''' an earlier value with 0 instead of leaving it in place. "12.5" fails Integer parsing and
    ''' also gives 0.
    ''' </summary>
    Public Sub SetNBCarnets(ByVal value As String)
        Integer.TryParse(value, Me.m_NbCarnets)
    End Sub

    Public Sub SetNBLiasses(ByVal value As String)
        Integer.TryParse(value, m_NbLiasses)
    End Sub

    Public Sub SetQteCalageFaco(ByVal value As String)
        Integer.TryParse(value, Me.m_Qte_Cal_Faco)
    End Sub

    Public Sub SetTauxPasseFaco(ByVal value As String)
        ' Culture-dependent like the other Double setters; a failed parse leaves 0.0 in the field.
        Double.TryParse(value, Me.m_Taux_Passe_Faco)
    End Sub

    Public Sub SetQteFaco(ByVal value As String)
        Integer.TryParse(value, Me.m_Qte_Faco)
    End Sub

    ''' <summary>
    ''' Byte.TryParse accepts 0 to 255 only, so "256" or "-1" stores 0.
    ''' </summary>
    Public Sub SetAJour(ByVal value As String)
        Byte.TryParse(value, Me.m_A_Jour)
    End Sub

    Public Sub SetTotalGene1(ByVal value As String)
        ' Example under fr-FR: "2,5" stores 2.5, TotalGene2 would return it as is, but TotalGene1
        ' returns 2 through CInt.
        Double.TryParse(value, Me.m_Total_Gene_1)
    End Sub

    Public Sub SetTotalGene2(ByVal value As String)
        Double.TryParse(value, Me.m_Total_Gene_2)
    End Sub

    Public Sub SetTotalGene3(ByVal value As String)
        Double.TryParse(value, Me.m_Total_Gene_3)
    End Sub

    Public Sub SetTotalGene4(ByVal value As String)
        Double.TryParse(value, Me.m_Total_Gene_4)
    End Sub

    Public Sub SetQteSup1(ByVal value As String)
        ' Example: "12.7" fails Integer parsing and stores 0, not 13; "12" stores 12.0 and QteSup1
        ' returns 12.
        Integer.TryParse(value, Me.m_Qte_Sup_1)
    End Sub

    ''' <summary>
    ''' Stored as given, with no quote stripping. Nothing stays Nothing.
    ''' </summary>
    Public Sub SetNumDevisRappel(ByVal value As String)
        Me.m_Num_Devi_Rappel = value
    End Sub

    Public Sub SetQuantite(ByVal value As String)
        ' Integer parsing only: "1000" gives 1000, while "1 000" with a space inside fails and
        ' stores 0.
        Integer.TryParse(value, Me.m_Qte)
    End Sub

    Public Sub SetFormatFini_X(ByVal value As String)
        Double.TryParse(value, Me.m_Format_Fini_X)
    End Sub

    Public Sub SetFormatFini_Y(ByVal value As String)
        Double.TryParse(value, Me.m_Format_Fini_Y)
    End Sub

    Public Sub SetTauxComm(ByVal value As String)
        Double.TryParse(value, Me.m_Taux_Commision)
    End Sub

    Public Sub SetTauxChargeComm(ByVal value As String)
        Double.TryParse(value, Me.m_Taux_Charge_Comm)
    End Sub

    Public Sub SetPoidsExempl(ByVal value As String)
        ' Culture-dependent Double parsing; the result later leaves through Poids_Exemplaire as
        ' culture-formatted text.
        Double.TryParse(value, Me.m_Poids_Exemplaire)
    End Sub

    Public Sub SetChargesComm_Fixe(ByVal value As String)
        Double.TryParse(value, Me.m_Charge_Comm_Fixe)
    End Sub

    Public Sub SetChargesComm_Var(ByVal value As String)
        ' A failed parse stores 0.0, as in every TryParse setter here.
        Double.TryParse(value, Me.m_Charge_Comm_Var)
    End Sub

    ''' <summary>
    ''' Follows the same #TRUE# rule as SetDevisTTC.
    ''' </summary>
    Public Sub SetDevisEuro(ByVal value As String)
        If Trim(value) = "#TRUE#" Then
            Me.m_Devis_Euro = True
        Else
            Me.m_Devis_Euro = False
        End If
    End Sub

    Public Sub SetQteSupp1_Supprime(ByVal value As String)
        ' Byte.TryParse keeps only whole numbers from 0 to 255, and everything else becomes 0.
        Byte.TryParse(value, Me.m_Qte_Suppl1_Suppr)
    End Sub

    Public Sub SetFinitionCarnet1(ByVal value As String, ByVal i As Integer)
        ' i must be 0 to 6, the bounds of the seven-slot array; i = 7 throws
        ' IndexOutOfRangeException. A Nothing value throws NullReferenceException in Replace
        ' before the assignment, so that slot keeps its earlier text.
        m_Finitions_Carnets_1(i) = value.Replace("""", "")
    End Sub

    Public Sub SetFinitionCarnet2(ByVal value As String, ByVal i As Integer)
        ' Same index range and quote stripping as SetFinitionCarnet1, writing into the second
        ' array.
        m_Finitions_Carnets_2(i) = value.Replace("""", "")
    End Sub

    Public Sub SetFinitionCarnet3(ByVal value As String, ByVal i As Integer)
        ' Same index range and quote stripping as SetFinitionCarnet1, writing into the third
        ' array.
        m_Finitions_Carnets_3(i) = value.Replace("""", "")
    End Sub

    Public Sub SetFinitionCarnet4(ByVal value As String, ByVal i As Integer)
        ' Same index range and quote stripping as SetFinitionCarnet1, writing into the fourth
        ' array.
        m_Finitions_Carnets_4(i) = value.Replace("""", "")
    End Sub

    Public Sub SetCalculCoutFinition(ByVal value As String)
        ' Byte parsing with 0 as the fallback, like SetModeCarnetBloc below.
        Byte.TryParse(value, Me.m_Calcul_Cout_Finit)
    End Sub

    Public Sub SetLargeurDosFinition(ByVal value As String)
        Double.TryParse(value, Me.m_Largeur_Dos_Finit)
    End Sub

    Public Sub SetCoutMetreFinition(ByVal value As String)
        ' Culture-dependent Double parsing; unreadable text stores 0.0.
        Double.TryParse(value, Me.m_Cout_Metre_Finit)
    End Sub

    Public Sub SetModeCarnetBloc(ByVal value As String)
        Byte.TryParse(value, Me.m_Mode_Carnet_Bloc)
    End Sub

    Public Sub SetLiasse_Fiche(ByVal value As String)
        ' Quote stripping and Nothing handling match SetNDEVPP; Libelle_Liasse_Fiche returns the
        ' result.
        Me.m_Liasse_Fiche = value.Replace("""", "")
    End Sub
#End Region

    ''' <summary>
    ''' Clears every field so the instance can hold another quote, after the base state is cleared
    ''' first. Text fields become "" here. A fresh instance holds Nothing in them until a setter or
    ''' Reset runs, so readers can meet either value.
    ''' </summary>
    Public Overrides Sub Reset()
        ' The base state is cleared before this class's own fields. Apart from that first call,
        ' the assignments below do not depend on one another, so their order carries no meaning.
        MyBase.Reset()
        Me.m_A_Jour = 0
        Me.m_Calcul_Cout_Finit = 0
        Me.m_Charge_Comm_Fixe = 0.0
        Me.m_Charge_Comm_Var = 0.0
        Me.m_Charge_Comm_Var = 0.0
        Me.m_Compte_Imput = ""
        Me.m_Cout_Metre_Finit = 0.0
        Me.m_Devis_Euro = False
        Me.m_Devis_TTC = False
        ' Slots are blanked in place, so each array keeps its length and identity. Arrays already
        ' taken through Finitions_Carnet_1 to 4 show the cleared values.
        For i As Integer = 0 To Me.m_Finitions_Carnets_1.Length - 1
            ' Writes "" into each slot, matching what SetFinitionCarnet1 stores for an empty
            ' quoted value, so a cleared slot and a loaded empty slot look the same.
            Me.m_Finitions_Carnets_1(i) = ""
        Next
        For i As Integer = 0 To Me.m_Finitions_Carnets_2.Length - 1
            Me.m_Finitions_Carnets_2(i) = ""
        Next
        For i As Integer = 0 To Me.m_Finitions_Carnets_3.Length - 1
            Me.m_Finitions_Carnets_3(i) = ""
        Next
        For i As Integer = 0 To Me.m_Finitions_Carnets_4.Length - 1
            Me.m_Finitions_Carnets_4(i) = ""
        Next
        Me.m_Format_Fini_X = 0.0
        Me.m_Format_Fini_Y = 0.0
        Me.m_Frais_Financiers = 0.0
        Me.m_Largeur_Dos_Finit = 0.0
        Me.m_Liasse_Fiche = ""
        Me.m_Mode_Carnet_Bloc = 0
        Me.m_NbCarnets = 0
        Me.m_NbLiasses = 0
        Me.m_NDEVPP = ""
        Me.m_Num_Devi_Rappel = ""
        ' After this, Poids_Exemplaire returns the text "0" rather than an empty string.
        Me.m_Poids_Exemplaire = 0.0
        Me.m_Qte = 0
        Me.m_Qte_Cal_Faco = 0
        Me.m_Qte_Faco = 0
        ' Zero is assigned as a Double literal because the three Qte_Sup fields are Doubles, even
        ' though their setters only ever store whole numbers.
        Me.m_Qte_Sup_1 = 0.0
        Me.m_Qte_Sup_2 = 0.0
        Me.m_Qte_Sup_3 = 0.0
        Me.m_Qte_Suppl1_Suppr = 0
        Me.m_Taux_Charge_Comm = 0.0
        Me.m_Taux_Commision = 0.0
        Me.m_Taux_Marge_Global = 0.0
        Me.m_Taux_Passe_Faco = 0.0
        Me.m_Total_Gene_1 = 0.0
        Me.m_Total_Gene_2 = 0.0
        Me.m_Total_Gene_3 = 0.0
        Me.m_Total_Gene_4 = 0.0
        Me.m_TTC = 0.0
        Me.m_Type_Fab_1 = 0
        Me.m_Type_Fab_2 = 0
        ' The Type_Fab fields return to 0, so Type_Fabrication_1 to 3 read "0" after Reset, just
        ' as they do on a fresh instance.
        Me.m_Type_Fab_3 = 0

    End Sub
End Class
