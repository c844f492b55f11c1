''' <summary>
''' Holds one detailed cost line of a quote: a label, whole-number quantity and speed, and decimal
''' time, hourly rate and costs, each with a twin value from before modification, plus a total and
''' three text fields. Each private field carries attributes that name, as a string, the public
''' setter that turns a text value into that field, together with a two-part index and, for the
''' paired numeric fields, a fixed length of 12. Numeric setters rely on TryParse, so unreadable
''' text becomes zero rather than raising an exception, while text setters pass through the
''' inherited ParseString. The public properties give typed read and write access to the same fields
''' without any parsing, and Reset clears everything after the base reset.
''' </summary>
Public Class Memo_Devis_Cout_Detaille
    Inherits Memo_Bloc

#Region "Déclarations"
    ''' <summary>
    ''' The only link between a field and its setter is the text in Attribut_Propriete_Associee, so
    ''' renaming one of the setter methods below means editing the matching string here as well.
    ''' </summary>
    <Attribut_Propriete_Associee("SetLibelle"), Attribut_Index(1, 1)> Private m_Libelle As String
    ''' <summary>
    ''' Each current value sits at index (1, n) and its before-modification twin at (2, n) with the
    ''' same n, here 2. Both are declared fixed length 12, while label, total, flag, code and group
    ''' use only (1, n) and carry no length.
    ''' </summary>
    <Attribut_Propriete_Associee("SetQte"), Attribut_Index(1, 2), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Qte As Integer
    <Attribut_Propriete_Associee("SetQteAvModif"), Attribut_Index(2, 2), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Qte_Av_Modif As Integer
    <Attribut_Propriete_Associee("SetVitesse"), Attribut_Index(1, 3), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Vitesse As Integer
    <Attribut_Propriete_Associee("SetVitesseAvModif"), Attribut_Index(2, 3), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Vitesse_Av_Modif As Integer
    <Attribut_Propriete_Associee("SetTemps"), Attribut_Index(1, 4), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Temps As Double
    <Attribut_Propriete_Associee("SetTempsAvModif"), Attribut_Index(2, 4), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Temps_Av_Modif As Double
    <Attribut_Propriete_Associee("SetTauxHoraire"), Attribut_Index(1, 5), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Taux_Horaire As Double
    <Attribut_Propriete_Associee("SetTauxHoraireAvModif"), Attribut_Index(2, 5), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Taux_Horaire_Av_Modif As Double
    <Attribut_Propriete_Associee("SetCoutFixe"), Attribut_Index(1, 6), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Cout_Fixe As Double
    <Attribut_Propriete_Associee("SetCoutFixeAvModif"), Attribut_Index(2, 6), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Cout_Fixe_Av_Modif As Double
    <Attribut_Propriete_Associee("SetCourVar"), Attribut_Index(1, 7), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Cout_Variable As Double
    <Attribut_Propriete_Associee("SetCoutVarAvModif"), Attribut_Index(2, 7), Attribut_Longueur(12), Attribut_Type_Champ(Type_Champ_Memo.Longueur_Fixe)> Private m_Cout_Variable_Av_Modif As Double
    ''' <summary>
    ''' The total is stored as given by SetCoutTotal or the Cout_Total property; nothing in this
    ''' class derives it from the fixed and variable costs.
    ''' </summary>
    <Attribut_Propriete_Associee("SetCoutTotal"), Attribut_Index(1, 8)> Private m_Cout_Total As Double
    <Attribut_Propriete_Associee("SetFlag"), Attribut_Index(1, 9)> Private m_Flag As String
    <Attribut_Propriete_Associee("SetCode"), Attribut_Index(1, 10)> Private m_Code As String
    <Attribut_Propriete_Associee("SetGroupeSynth"), Attribut_Index(1, 11)> Private m_Grp_Synth As String
#End Region 'Déclarations

#Region "Propriétés Publiques"
    Public Property Libelle() As String
        Get
            Return m_Libelle
        End Get
        Set(ByVal value As String)
            m_Libelle = value
        End Set
    End Property

    ''' <summary>
    ''' The properties read and write the already typed fields directly, so assigning through them
    ''' skips the TryParse and ParseString steps of the setters.
    ''' </summary>
    Public Property Quantite() As Integer
        Get
            Return m_Qte
        End Get
        Set(ByVal value As Integer)
            m_Qte = value
        End Set
    End Property

    ''' <summary>
    ''' The _Avant_Modification properties expose the index-2 twin of each value. Nothing in this
    ''' class copies the current value into its twin, so callers keep the two in step themselves.
    ''' </summary>
    Public Property Quantite_Avant_Modification() As Integer
        Get
            Return m_Qte_Av_Modif
        End Get
        Set(ByVal value As Integer)
            m_Qte_Av_Modif = value
        End Set
    End Property

    Public Property Vitesse() As Integer
        Get
            Return m_Vitesse
        End Get
        Set(ByVal value As Integer)
            m_Vitesse = value
        End Set
    End Property

    Public Property Vitesse_Avant_Modification() As Integer
        Get
            Return m_Vitesse_Av_Modif
        End Get
        Set(ByVal value As Integer)
            m_Vitesse_Av_Modif = value
        End Set
    End Property

    Public Property Temps() As Double
        Get
            Return m_Temps
        End Get
        Set(ByVal value As Double)
            m_Temps = value
        End Set
    End Property

    Public Property Temps_Avant_Modification() As Double
        Get
            Return m_Temps_Av_Modif
        End Get
        Set(ByVal value As Double)
            m_Temps_Av_Modif = value
        End Set
    End Property

    Public Property Taux_Horaire() As Double
        Get
            Return m_Taux_Horaire
        End Get
        Set(ByVal value As Double)
            m_Taux_Horaire = value
        End Set
    End Property

    Public Property Taux_Horaire_Avant_Modification() As Double
        Get
            Return m_Taux_Horaire_Av_Modif
        End Get
        Set(ByVal value As Double)
            m_Taux_Horaire_Av_Modif = value
        End Set
    End Property

    Public Property Cout_Fixe() As Double
        Get
            Return m_Cout_Fixe
        End Get
        Set(ByVal value As Double)
            m_Cout_Fixe = value
        End Set
    End Property

    Public Property Cout_Fixe_Avant_Modification() As Double
        Get
            Return m_Cout_Fixe_Av_Modif
        End Get
        Set(ByVal value As Double)
            m_Cout_Fixe_Av_Modif = value
        End Set
    End Property

    Public Property Cout_Variable() As Double
        Get
            Return m_Cout_Variable
        End Get
        Set(ByVal value As Double)
            m_Cout_Variable = value
        End Set
    End Property

    Public Property Cout_Variable_Avant_Modification() As Double
        Get
            Return m_Cout_Variable_Av_Modif
        End Get
        Set(ByVal value As Double)
            m_Cout_Variable_Av_Modif = value
        End Set
    End Property

    Public Property Cout_Total() As Double
        Get
            Return m_Cout_Total
        End Get
        Set(ByVal value As Double)
            m_Cout_Total = value
        End Set
    End Property

    Public Property Flag() As String
        Get
            Return m_Flag
        End Get
        Set(ByVal value As String)
            m_Flag = value
        End Set
    End Property

    Public Property Code() As String
        Get
            Return m_Code
        End Get
        Set(ByVal value As String)
            m_Code = value
        End Set
    End Property

    Public Property Groupe_Synthese() As String
        Get
            Return m_Grp_Synth
        End Get
        Set(ByVal value As String)
            m_Grp_Synth = value
        End Set
    End Property
#End Region 'Propriétés Publiques

#Region "Sub New"
    Public Sub New()

    End Sub
#End Region 'Sub New

#Region "Méthodes Publiques"
    ''' <summary>
    ''' The base reset runs first, then every field of this class is cleared. Numbers return to 0,
    ''' as on a new object, but strings become "" rather than the Nothing a freshly built object
    ''' holds.
    ''' </summary>
    Public Overrides Sub Reset()
        MyBase.Reset()
        m_Code = ""
        m_Cout_Fixe = 0
        m_Cout_Fixe_Av_Modif = 0
        m_Cout_Total = 0
        m_Cout_Variable = 0
        m_Cout_Variable_Av_Modif = 0
        m_Flag = ""
        m_Grp_Synth = ""
        m_Libelle = ""
        m_Qte = 0
        m_Qte_Av_Modif = 0
        m_Taux_Horaire = 0
        m_Taux_Horaire_Av_Modif = 0
        m_Temps = 0
        m_Temps_Av_Modif = 0
        m_Vitesse = 0
        m_Vitesse_Av_Modif = 0
    End Sub
#End Region 'Méthodes Publiques

#Region "Méthodes privées"

#Region "Setter"

    ''' <summary>
    ''' Text fields go through the inherited ParseString, whereas every numeric setter below uses
    ''' TryParse instead.
    ''' </summary>
    Public Sub SetLibelle(ByVal value As String)
        m_Libelle = ParseString(value)
    End Sub

    ''' <summary>
    ''' Integer.TryParse writes straight into the field and its Boolean result is ignored, so a
    ''' failed parse stores 0 rather than keeping the previous value. For example, "12" gives 12,
    ''' while "12.5" or "" gives 0, because the integer style accepts no decimal point.
    ''' </summary>
    Public Sub SetQte(ByVal value As String)
        Integer.TryParse(value, m_Qte)
    End Sub

    Public Sub SetQteAvModif(ByVal value As String)
        Integer.TryParse(value, m_Qte_Av_Modif)
    End Sub

    Public Sub SetVitesse(ByVal value As String)
        Integer.TryParse(value, m_Vitesse)
    End Sub

    Public Sub SetVitesseAvModif(ByVal value As String)
        Integer.TryParse(value, m_Vitesse_Av_Modif)
    End Sub

    ''' <summary>
    ''' Double.TryParse reads the text with the current culture's number format, so whether "3.5" or
    ''' "3,5" is accepted depends on that culture; any failed parse stores 0.
    ''' </summary>
    Public Sub SetTemps(ByVal value As String)
        Double.TryParse(value, m_Temps)
    End Sub

    Public Sub SetTempsAvModif(ByVal value As String)
        Double.TryParse(value, m_Temps_Av_Modif)
    End Sub

    Public Sub SetTauxHoraire(ByVal value As String)
        Double.TryParse(value, m_Taux_Horaire)
    End Sub

    Public Sub SetTauxHoraireAvModif(ByVal value As String)
        Double.TryParse(value, m_Taux_Horaire_Av_Modif)
    End Sub

    Public Sub SetCoutFixe(ByVal value As String)
        Double.TryParse(value, m_Cout_Fixe)
    End Sub

    Public Sub SetCoutFixeAvModif(ByVal value As String)
        Double.TryParse(value, m_Cout_Fixe_Av_Modif)
    End Sub

    ''' <summary>
    ''' The attribute on m_Cout_Variable names this setter SetCourVar, so the two spellings must
    ''' stay identical.
    ''' </summary>
    Public Sub SetCourVar(ByVal value As String)
        Double.TryParse(value, m_Cout_Variable)
    End Sub

    Public Sub SetCoutVarAvModif(ByVal value As String)
        Double.TryParse(value, m_Cout_Variable_Av_Modif)
    End Sub

    Public Sub SetCoutTotal(ByVal value As String)
        Double.TryParse(value, m_Cout_Total)
    End Sub

    ''' <summary>
    ''' Flag, code and group are kept as whatever ParseString returns; no further check is made on
    ''' their content.
    ''' </summary>
    Public Sub SetFlag(ByVal value As String)
        m_Flag = ParseString(value)
    End Sub

    Public Sub SetCode(ByVal value As String)
        m_Code = ParseString(value)
    End Sub

    Public Sub SetGroupeSynth(ByVal value As String)
        m_Grp_Synth = ParseString(value)
    End Sub
#End Region 'Setter

#End Region 'Méthodes privées

End Class 'Memo_Devis_Cout_Detaille
